Namespace Inventory_Manager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddProduct
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAddProduct))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.cmbProBrand = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtStoredAt = New System.Windows.Forms.TextBox
        Me.txtCostPrice = New System.Windows.Forms.TextBox
        Me.txtProductID = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtSalesPrice = New System.Windows.Forms.TextBox
        Me.TblArticlesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbMasterDataSet5 = New Inventory_Manager.dbMasterDataSet5
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.txtPODesc = New System.Windows.Forms.TextBox
        Me.txtInvDesc = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtMaxQty = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtMinQty = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.cmbCategoryMark = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.lblTaxRate1 = New System.Windows.Forms.Label
        Me.txtTaxRate1 = New System.Windows.Forms.TextBox
        Me.txtTaxType1 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.txtNotes = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.cmbVendor = New System.Windows.Forms.ComboBox
        Me.TblVendorsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbMasterDataSet = New Inventory_Manager.dbMasterDataSet
        Me.Label16 = New System.Windows.Forms.Label
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtReminder = New System.Windows.Forms.TextBox
        Me.rbInvoice = New System.Windows.Forms.RadioButton
        Me.rbPO = New System.Windows.Forms.RadioButton
        Me.bsSaveArticles = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsSaveArticles = New Inventory_Manager.dsSaveArticles
        Me.taSaveArticles = New Inventory_Manager.dsSaveArticlesTableAdapters.tblArticlesTableAdapter
        Me.TblVendorsTableAdapter = New Inventory_Manager.dbMasterDataSetTableAdapters.tblVendorsTableAdapter
        Me.bsGetCatMark = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetCatMark = New Inventory_Manager.dsGetCatMark
        Me.taGetCatMark = New Inventory_Manager.dsGetCatMarkTableAdapters.tblArticlesTableAdapter
        Me.rbBoth = New System.Windows.Forms.RadioButton
        Me.bsEditProductID = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsLoadForEditing = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsLoadForEditing = New Inventory_Manager.dsLoadForEditing
        Me.taLoadForEditing = New Inventory_Manager.dsLoadForEditingTableAdapters.tblArticlesTableAdapter
        Me.TblArticlesTableAdapter = New Inventory_Manager.dbMasterDataSet5TableAdapters.tblArticlesTableAdapter
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.picProductPic = New System.Windows.Forms.PictureBox
        Me.cmdImage = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.Panel1.SuspendLayout()
        CType(Me.TblArticlesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbMasterDataSet5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.TblVendorsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbMasterDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsSaveArticles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSaveArticles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGetCatMark, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetCatMark, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEditProductID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsLoadForEditing, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsLoadForEditing, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.picProductPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.cmbProBrand)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.txtStoredAt)
        Me.Panel1.Controls.Add(Me.txtCostPrice)
        Me.Panel1.Controls.Add(Me.txtProductID)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.txtSalesPrice)
        Me.Panel1.Location = New System.Drawing.Point(3, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(639, 51)
        Me.Panel1.TabIndex = 0
        '
        'cmbProBrand
        '
        Me.cmbProBrand.FormattingEnabled = True
        Me.cmbProBrand.ItemHeight = 13
        Me.cmbProBrand.Location = New System.Drawing.Point(175, 23)
        Me.cmbProBrand.Name = "cmbProBrand"
        Me.cmbProBrand.Size = New System.Drawing.Size(110, 21)
        Me.cmbProBrand.TabIndex = 8
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(397, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Sales Price"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(295, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 13)
        Me.Label2.TabIndex = 80
        Me.Label2.Text = "Cost Price (Rs.)"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(172, 9)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(35, 13)
        Me.Label14.TabIndex = 14
        Me.Label14.Text = "Brand"
        '
        'txtStoredAt
        '
        Me.txtStoredAt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStoredAt.Location = New System.Drawing.Point(507, 24)
        Me.txtStoredAt.Name = "txtStoredAt"
        Me.txtStoredAt.Size = New System.Drawing.Size(127, 20)
        Me.txtStoredAt.TabIndex = 13
        '
        'txtCostPrice
        '
        Me.txtCostPrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCostPrice.Location = New System.Drawing.Point(298, 24)
        Me.txtCostPrice.MaxLength = 10
        Me.txtCostPrice.Name = "txtCostPrice"
        Me.txtCostPrice.Size = New System.Drawing.Size(87, 20)
        Me.txtCostPrice.TabIndex = 10
        Me.txtCostPrice.Text = "0.00"
        '
        'txtProductID
        '
        Me.txtProductID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtProductID.Location = New System.Drawing.Point(6, 25)
        Me.txtProductID.MaxLength = 20
        Me.txtProductID.Name = "txtProductID"
        Me.txtProductID.Size = New System.Drawing.Size(161, 20)
        Me.txtProductID.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(504, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(51, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Stored At"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(3, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Product ID"
        '
        'txtSalesPrice
        '
        Me.txtSalesPrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSalesPrice.Location = New System.Drawing.Point(400, 25)
        Me.txtSalesPrice.MaxLength = 10
        Me.txtSalesPrice.Name = "txtSalesPrice"
        Me.txtSalesPrice.Size = New System.Drawing.Size(96, 20)
        Me.txtSalesPrice.TabIndex = 11
        Me.txtSalesPrice.Text = "0.00"
        '
        'TblArticlesBindingSource
        '
        Me.TblArticlesBindingSource.DataMember = "tblArticles"
        Me.TblArticlesBindingSource.DataSource = Me.DbMasterDataSet5
        '
        'DbMasterDataSet5
        '
        Me.DbMasterDataSet5.DataSetName = "dbMasterDataSet5"
        Me.DbMasterDataSet5.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.txtPODesc)
        Me.Panel2.Controls.Add(Me.txtInvDesc)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Location = New System.Drawing.Point(3, 61)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(639, 127)
        Me.Panel2.TabIndex = 1
        '
        'txtPODesc
        '
        Me.txtPODesc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPODesc.Location = New System.Drawing.Point(323, 20)
        Me.txtPODesc.MaxLength = 100
        Me.txtPODesc.Multiline = True
        Me.txtPODesc.Name = "txtPODesc"
        Me.txtPODesc.Size = New System.Drawing.Size(311, 102)
        Me.txtPODesc.TabIndex = 25
        '
        'txtInvDesc
        '
        Me.txtInvDesc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInvDesc.Location = New System.Drawing.Point(6, 18)
        Me.txtInvDesc.MaxLength = 100
        Me.txtInvDesc.Multiline = True
        Me.txtInvDesc.Name = "txtInvDesc"
        Me.txtInvDesc.Size = New System.Drawing.Size(307, 102)
        Me.txtInvDesc.TabIndex = 24
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(320, 2)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(78, 13)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "PO Description"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(3, 2)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(98, 13)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "Invoice Description"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(152, 107)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(36, 13)
        Me.Label11.TabIndex = 32
        Me.Label11.Text = "Units"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(152, 62)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(36, 13)
        Me.Label10.TabIndex = 31
        Me.Label10.Text = "Units"
        '
        'txtMaxQty
        '
        Me.txtMaxQty.Location = New System.Drawing.Point(6, 104)
        Me.txtMaxQty.MaxLength = 8
        Me.txtMaxQty.Name = "txtMaxQty"
        Me.txtMaxQty.Size = New System.Drawing.Size(140, 20)
        Me.txtMaxQty.TabIndex = 30
        Me.txtMaxQty.Text = "10000000"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Maroon
        Me.Label9.Location = New System.Drawing.Point(6, 88)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 13)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "Max. Stock Qty"
        '
        'txtMinQty
        '
        Me.txtMinQty.Location = New System.Drawing.Point(6, 62)
        Me.txtMinQty.MaxLength = 8
        Me.txtMinQty.Name = "txtMinQty"
        Me.txtMinQty.Size = New System.Drawing.Size(140, 20)
        Me.txtMinQty.TabIndex = 28
        Me.txtMinQty.Text = "0"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Maroon
        Me.Label8.Location = New System.Drawing.Point(6, 46)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(98, 13)
        Me.Label8.TabIndex = 27
        Me.Label8.Text = "Min. Order Quantity"
        '
        'cmbCategoryMark
        '
        Me.cmbCategoryMark.FormattingEnabled = True
        Me.cmbCategoryMark.Location = New System.Drawing.Point(6, 22)
        Me.cmbCategoryMark.Name = "cmbCategoryMark"
        Me.cmbCategoryMark.Size = New System.Drawing.Size(182, 21)
        Me.cmbCategoryMark.Sorted = True
        Me.cmbCategoryMark.TabIndex = 26
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(3, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 13)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "Group"
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.lblTaxRate1)
        Me.Panel3.Controls.Add(Me.txtTaxRate1)
        Me.Panel3.Controls.Add(Me.txtTaxType1)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Location = New System.Drawing.Point(3, 188)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(639, 47)
        Me.Panel3.TabIndex = 2
        '
        'lblTaxRate1
        '
        Me.lblTaxRate1.AutoSize = True
        Me.lblTaxRate1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblTaxRate1.Location = New System.Drawing.Point(253, 22)
        Me.lblTaxRate1.Name = "lblTaxRate1"
        Me.lblTaxRate1.Size = New System.Drawing.Size(20, 17)
        Me.lblTaxRate1.TabIndex = 13
        Me.lblTaxRate1.Text = "%"
        Me.lblTaxRate1.Visible = False
        '
        'txtTaxRate1
        '
        Me.txtTaxRate1.Location = New System.Drawing.Point(213, 21)
        Me.txtTaxRate1.MaxLength = 4
        Me.txtTaxRate1.Name = "txtTaxRate1"
        Me.txtTaxRate1.Size = New System.Drawing.Size(34, 20)
        Me.txtTaxRate1.TabIndex = 12
        Me.txtTaxRate1.Text = "0"
        Me.txtTaxRate1.Visible = False
        '
        'txtTaxType1
        '
        Me.txtTaxType1.Location = New System.Drawing.Point(8, 21)
        Me.txtTaxType1.MaxLength = 20
        Me.txtTaxType1.Name = "txtTaxType1"
        Me.txtTaxType1.Size = New System.Drawing.Size(199, 20)
        Me.txtTaxType1.TabIndex = 11
        Me.txtTaxType1.Text = "Discount"
        Me.txtTaxType1.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(3, 2)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(149, 13)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "Type / Rate of Tax applicable"
        Me.Label12.Visible = False
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.txtNotes)
        Me.Panel4.Controls.Add(Me.Label13)
        Me.Panel4.Controls.Add(Me.cmbVendor)
        Me.Panel4.Controls.Add(Me.Label16)
        Me.Panel4.Location = New System.Drawing.Point(7, 338)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(635, 95)
        Me.Panel4.TabIndex = 3
        '
        'txtNotes
        '
        Me.txtNotes.Location = New System.Drawing.Point(6, 45)
        Me.txtNotes.MaxLength = 249
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.Size = New System.Drawing.Size(613, 44)
        Me.txtNotes.TabIndex = 19
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.Maroon
        Me.Label13.Location = New System.Drawing.Point(552, 29)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(67, 13)
        Me.Label13.TabIndex = 7
        Me.Label13.Text = "Info. / Notes"
        '
        'cmbVendor
        '
        Me.cmbVendor.DataSource = Me.TblVendorsBindingSource
        Me.cmbVendor.DisplayMember = "VendorID"
        Me.cmbVendor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbVendor.FormattingEnabled = True
        Me.cmbVendor.Location = New System.Drawing.Point(7, 18)
        Me.cmbVendor.Name = "cmbVendor"
        Me.cmbVendor.Size = New System.Drawing.Size(327, 21)
        Me.cmbVendor.TabIndex = 18
        Me.cmbVendor.ValueMember = "VendorID"
        '
        'TblVendorsBindingSource
        '
        Me.TblVendorsBindingSource.DataMember = "tblVendors"
        Me.TblVendorsBindingSource.DataSource = Me.DbMasterDataSet
        '
        'DbMasterDataSet
        '
        Me.DbMasterDataSet.DataSetName = "dbMasterDataSet"
        Me.DbMasterDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 2)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(87, 13)
        Me.Label16.TabIndex = 5
        Me.Label16.Text = "Preferred Vendor"
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(721, 399)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(123, 34)
        Me.cmdCancel.TabIndex = 21
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdSave
        '
        Me.cmdSave.Enabled = False
        Me.cmdSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.Image = CType(resources.GetObject("cmdSave.Image"), System.Drawing.Image)
        Me.cmdSave.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdSave.Location = New System.Drawing.Point(721, 338)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(123, 55)
        Me.cmdSave.TabIndex = 20
        Me.cmdSave.Text = "   Save"
        Me.cmdSave.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Maroon
        Me.Label18.Location = New System.Drawing.Point(7, 254)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(360, 17)
        Me.Label18.TabIndex = 9
        Me.Label18.Text = "Give following reminder when this product is selected in:"
        '
        'txtReminder
        '
        Me.txtReminder.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtReminder.Location = New System.Drawing.Point(7, 283)
        Me.txtReminder.MaxLength = 99
        Me.txtReminder.Multiline = True
        Me.txtReminder.Name = "txtReminder"
        Me.txtReminder.Size = New System.Drawing.Size(635, 49)
        Me.txtReminder.TabIndex = 17
        '
        'rbInvoice
        '
        Me.rbInvoice.AutoSize = True
        Me.rbInvoice.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbInvoice.ForeColor = System.Drawing.Color.Maroon
        Me.rbInvoice.Location = New System.Drawing.Point(391, 252)
        Me.rbInvoice.Name = "rbInvoice"
        Me.rbInvoice.Size = New System.Drawing.Size(70, 21)
        Me.rbInvoice.TabIndex = 11
        Me.rbInvoice.Text = "Invoice"
        Me.rbInvoice.UseVisualStyleBackColor = True
        '
        'rbPO
        '
        Me.rbPO.AutoSize = True
        Me.rbPO.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbPO.ForeColor = System.Drawing.Color.Maroon
        Me.rbPO.Location = New System.Drawing.Point(511, 253)
        Me.rbPO.Name = "rbPO"
        Me.rbPO.Size = New System.Drawing.Size(46, 21)
        Me.rbPO.TabIndex = 12
        Me.rbPO.Text = "PO"
        Me.rbPO.UseVisualStyleBackColor = True
        '
        'bsSaveArticles
        '
        Me.bsSaveArticles.DataMember = "tblArticles"
        Me.bsSaveArticles.DataSource = Me.DsSaveArticles
        '
        'DsSaveArticles
        '
        Me.DsSaveArticles.DataSetName = "dsSaveArticles"
        Me.DsSaveArticles.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taSaveArticles
        '
        Me.taSaveArticles.ClearBeforeFill = True
        '
        'TblVendorsTableAdapter
        '
        Me.TblVendorsTableAdapter.ClearBeforeFill = True
        '
        'bsGetCatMark
        '
        Me.bsGetCatMark.DataMember = "tblArticles"
        Me.bsGetCatMark.DataSource = Me.DsGetCatMark
        '
        'DsGetCatMark
        '
        Me.DsGetCatMark.DataSetName = "dsGetCatMark"
        Me.DsGetCatMark.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetCatMark
        '
        Me.taGetCatMark.ClearBeforeFill = True
        '
        'rbBoth
        '
        Me.rbBoth.AutoSize = True
        Me.rbBoth.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbBoth.ForeColor = System.Drawing.Color.Maroon
        Me.rbBoth.Location = New System.Drawing.Point(572, 253)
        Me.rbBoth.Name = "rbBoth"
        Me.rbBoth.Size = New System.Drawing.Size(55, 21)
        Me.rbBoth.TabIndex = 22
        Me.rbBoth.Text = "Both"
        Me.rbBoth.UseVisualStyleBackColor = True
        '
        'bsLoadForEditing
        '
        Me.bsLoadForEditing.DataMember = "tblArticles"
        Me.bsLoadForEditing.DataSource = Me.DsLoadForEditing
        '
        'DsLoadForEditing
        '
        Me.DsLoadForEditing.DataSetName = "dsLoadForEditing"
        Me.DsLoadForEditing.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taLoadForEditing
        '
        Me.taLoadForEditing.ClearBeforeFill = True
        '
        'TblArticlesTableAdapter
        '
        Me.TblArticlesTableAdapter.ClearBeforeFill = True
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Label4)
        Me.Panel5.Controls.Add(Me.Label11)
        Me.Panel5.Controls.Add(Me.txtMinQty)
        Me.Panel5.Controls.Add(Me.cmbCategoryMark)
        Me.Panel5.Controls.Add(Me.Label9)
        Me.Panel5.Controls.Add(Me.Label10)
        Me.Panel5.Controls.Add(Me.Label8)
        Me.Panel5.Controls.Add(Me.txtMaxQty)
        Me.Panel5.Location = New System.Drawing.Point(648, 200)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(197, 132)
        Me.Panel5.TabIndex = 33
        '
        'picProductPic
        '
        Me.picProductPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picProductPic.Location = New System.Drawing.Point(649, 4)
        Me.picProductPic.Name = "picProductPic"
        Me.picProductPic.Size = New System.Drawing.Size(195, 160)
        Me.picProductPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picProductPic.TabIndex = 34
        Me.picProductPic.TabStop = False
        '
        'cmdImage
        '
        Me.cmdImage.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdImage.Location = New System.Drawing.Point(750, 168)
        Me.cmdImage.Name = "cmdImage"
        Me.cmdImage.Size = New System.Drawing.Size(94, 26)
        Me.cmdImage.TabIndex = 35
        Me.cmdImage.Text = "Image"
        Me.cmdImage.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'frmAddProduct
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(849, 438)
        Me.Controls.Add(Me.cmdImage)
        Me.Controls.Add(Me.picProductPic)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.rbBoth)
        Me.Controls.Add(Me.rbPO)
        Me.Controls.Add(Me.rbInvoice)
        Me.Controls.Add(Me.txtReminder)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAddProduct"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inventory Manager"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TblArticlesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbMasterDataSet5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.TblVendorsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbMasterDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsSaveArticles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSaveArticles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsGetCatMark, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetCatMark, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEditProductID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsLoadForEditing, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsLoadForEditing, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.picProductPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtProductID As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtStoredAt As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtSalesPrice As System.Windows.Forms.TextBox
    Friend WithEvents txtCostPrice As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtPODesc As System.Windows.Forms.TextBox
    Friend WithEvents txtInvDesc As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbCategoryMark As System.Windows.Forms.ComboBox
    Friend WithEvents txtMinQty As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents lblTaxRate1 As System.Windows.Forms.Label
    Friend WithEvents txtTaxRate1 As System.Windows.Forms.TextBox
    Friend WithEvents txtTaxType1 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents cmbVendor As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtNotes As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents bsSaveArticles As System.Windows.Forms.BindingSource
    Friend WithEvents DsSaveArticles As Inventory_Manager.dsSaveArticles
    Friend WithEvents taSaveArticles As Inventory_Manager.dsSaveArticlesTableAdapters.tblArticlesTableAdapter
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtReminder As System.Windows.Forms.TextBox
    Friend WithEvents rbInvoice As System.Windows.Forms.RadioButton
    Friend WithEvents rbPO As System.Windows.Forms.RadioButton
    Friend WithEvents DbMasterDataSet As Inventory_Manager.dbMasterDataSet
    Friend WithEvents TblVendorsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblVendorsTableAdapter As Inventory_Manager.dbMasterDataSetTableAdapters.tblVendorsTableAdapter
    Friend WithEvents bsGetCatMark As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetCatMark As Inventory_Manager.dsGetCatMark
    Friend WithEvents taGetCatMark As Inventory_Manager.dsGetCatMarkTableAdapters.tblArticlesTableAdapter
    Friend WithEvents rbBoth As System.Windows.Forms.RadioButton
    Friend WithEvents bsLoadForEditing As System.Windows.Forms.BindingSource
    Friend WithEvents DsLoadForEditing As Inventory_Manager.dsLoadForEditing
    Friend WithEvents taLoadForEditing As Inventory_Manager.dsLoadForEditingTableAdapters.tblArticlesTableAdapter
    Friend WithEvents bsEditProductID As System.Windows.Forms.BindingSource
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtMaxQty As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmbProBrand As System.Windows.Forms.ComboBox
    Friend WithEvents DbMasterDataSet5 As Inventory_Manager.dbMasterDataSet5
    Friend WithEvents TblArticlesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblArticlesTableAdapter As Inventory_Manager.dbMasterDataSet5TableAdapters.tblArticlesTableAdapter
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents picProductPic As System.Windows.Forms.PictureBox
    Friend WithEvents cmdImage As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
End Namespace
