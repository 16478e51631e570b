Namespace Inventory_Manager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGoodsInNoPO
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbArticleNo = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtGoodsIn = New System.Windows.Forms.TextBox
        Me.cmdSave = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.bsArticleNo = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsArticleNo = New Inventory_Manager.dsArticleNo
        Me.taArticleNo = New Inventory_Manager.dsArticleNoTableAdapters.tblArticlesTableAdapter
        Me.lblMessage = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblCurrentStock = New System.Windows.Forms.Label
        Me.txtBrand = New System.Windows.Forms.TextBox
        Me.cmbVendor = New System.Windows.Forms.ComboBox
        Me.TblVendorsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbMasterDataSet9 = New Inventory_Manager.dbMasterDataSet9
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtPrice = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.dpkRedCateNoPO = New System.Windows.Forms.DateTimePicker
        Me.bsAddNewStock = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsAddNewStock = New Inventory_Manager.dsAddNewStock
        Me.taAddNewStock = New Inventory_Manager.dsAddNewStockTableAdapters.tblArticlesTableAdapter
        Me.bsUpdGoodsInTable = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsUpdGoodsInTable = New Inventory_Manager.dsUpdGoodsInTable
        Me.taUpdGoodsInTable = New Inventory_Manager.dsUpdGoodsInTableTableAdapters.tblGoodsInTableAdapter
        Me.TblVendorsTableAdapter = New Inventory_Manager.dbMasterDataSet9TableAdapters.tblVendorsTableAdapter
        Me.bsAddPayableRecord = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsAddPayableRecord = New Inventory_Manager.dsAddPayableRecord
        Me.taAddPayableRecord = New Inventory_Manager.dsAddPayableRecordTableAdapters.tblPayablesTableAdapter
        Me.txtGroup = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.bsSavePaymentMadeNOPO = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsSavePaymentMadeNOPO = New Inventory_Manager.dsSavePaymentMadeNOPO
        Me.taSavePaymentMadeNOPO = New Inventory_Manager.dsSavePaymentMadeNOPOTableAdapters.tblPaymentsMadeTableAdapter
        Me.bsGTCrncy = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGTCrncy = New Inventory_Manager.dsGTCrncy
        Me.taGTCrncy = New Inventory_Manager.dsGTCrncyTableAdapters.tblPreferencesTableAdapter
        CType(Me.bsArticleNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsArticleNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblVendorsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbMasterDataSet9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsAddNewStock, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsAddNewStock, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsUpdGoodsInTable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsUpdGoodsInTable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsAddPayableRecord, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsAddPayableRecord, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsSavePaymentMadeNOPO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSavePaymentMadeNOPO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGTCrncy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGTCrncy, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Teal
        Me.Label1.Location = New System.Drawing.Point(14, 51)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(116, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Select Article No."
        '
        'cmbArticleNo
        '
        Me.cmbArticleNo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbArticleNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbArticleNo.FormattingEnabled = True
        Me.cmbArticleNo.Location = New System.Drawing.Point(17, 70)
        Me.cmbArticleNo.Name = "cmbArticleNo"
        Me.cmbArticleNo.Size = New System.Drawing.Size(214, 24)
        Me.cmbArticleNo.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Teal
        Me.Label2.Location = New System.Drawing.Point(249, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Brand"
        '
        'txtGoodsIn
        '
        Me.txtGoodsIn.Enabled = False
        Me.txtGoodsIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGoodsIn.Location = New System.Drawing.Point(412, 126)
        Me.txtGoodsIn.MaxLength = 20
        Me.txtGoodsIn.Name = "txtGoodsIn"
        Me.txtGoodsIn.Size = New System.Drawing.Size(142, 23)
        Me.txtGoodsIn.TabIndex = 4
        '
        'cmdSave
        '
        Me.cmdSave.Enabled = False
        Me.cmdSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.Location = New System.Drawing.Point(570, 164)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(97, 47)
        Me.cmdSave.TabIndex = 5
        Me.cmdSave.Text = "Save"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Teal
        Me.Label3.Location = New System.Drawing.Point(409, 106)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(124, 17)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Quantity Received"
        '
        'bsArticleNo
        '
        Me.bsArticleNo.DataMember = "tblArticles"
        Me.bsArticleNo.DataSource = Me.DsArticleNo
        '
        'DsArticleNo
        '
        Me.DsArticleNo.DataSetName = "dsArticleNo"
        Me.DsArticleNo.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taArticleNo
        '
        Me.taArticleNo.ClearBeforeFill = True
        '
        'lblMessage
        '
        Me.lblMessage.AutoSize = True
        Me.lblMessage.Font = New System.Drawing.Font("Marlett", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage.ForeColor = System.Drawing.Color.Maroon
        Me.lblMessage.Location = New System.Drawing.Point(14, 198)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(198, 16)
        Me.lblMessage.TabIndex = 8
        Me.lblMessage.Text = "Stock Updated  ! New stock is:"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Teal
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(19, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(652, 23)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Enter Quantities Received (Direct Purchases)"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCurrentStock
        '
        Me.lblCurrentStock.AutoSize = True
        Me.lblCurrentStock.Font = New System.Drawing.Font("Marlett", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentStock.ForeColor = System.Drawing.Color.Maroon
        Me.lblCurrentStock.Location = New System.Drawing.Point(14, 167)
        Me.lblCurrentStock.Name = "lblCurrentStock"
        Me.lblCurrentStock.Size = New System.Drawing.Size(153, 16)
        Me.lblCurrentStock.TabIndex = 10
        Me.lblCurrentStock.Text = "Stock Before Updating "
        '
        'txtBrand
        '
        Me.txtBrand.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBrand.Enabled = False
        Me.txtBrand.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBrand.Location = New System.Drawing.Point(252, 71)
        Me.txtBrand.MaxLength = 50
        Me.txtBrand.Name = "txtBrand"
        Me.txtBrand.Size = New System.Drawing.Size(142, 23)
        Me.txtBrand.TabIndex = 11
        '
        'cmbVendor
        '
        Me.cmbVendor.DataSource = Me.TblVendorsBindingSource
        Me.cmbVendor.DisplayMember = "VendorID"
        Me.cmbVendor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbVendor.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbVendor.FormattingEnabled = True
        Me.cmbVendor.Location = New System.Drawing.Point(17, 125)
        Me.cmbVendor.Name = "cmbVendor"
        Me.cmbVendor.Size = New System.Drawing.Size(214, 24)
        Me.cmbVendor.TabIndex = 13
        Me.cmbVendor.ValueMember = "VendorID"
        '
        'TblVendorsBindingSource
        '
        Me.TblVendorsBindingSource.DataMember = "tblVendors"
        Me.TblVendorsBindingSource.DataSource = Me.DbMasterDataSet9
        '
        'DbMasterDataSet9
        '
        Me.DbMasterDataSet9.DataSetName = "dbMasterDataSet9"
        Me.DbMasterDataSet9.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Teal
        Me.Label5.Location = New System.Drawing.Point(14, 106)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(54, 17)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Vendor"
        '
        'txtPrice
        '
        Me.txtPrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPrice.Enabled = False
        Me.txtPrice.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrice.Location = New System.Drawing.Point(252, 126)
        Me.txtPrice.MaxLength = 20
        Me.txtPrice.Name = "txtPrice"
        Me.txtPrice.Size = New System.Drawing.Size(142, 23)
        Me.txtPrice.TabIndex = 15
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Teal
        Me.Label6.Location = New System.Drawing.Point(249, 106)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 17)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Price"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Teal
        Me.Label7.Location = New System.Drawing.Point(569, 50)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(50, 17)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Dated:"
        '
        'dpkRedCateNoPO
        '
        Me.dpkRedCateNoPO.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dpkRedCateNoPO.Location = New System.Drawing.Point(572, 70)
        Me.dpkRedCateNoPO.Name = "dpkRedCateNoPO"
        Me.dpkRedCateNoPO.Size = New System.Drawing.Size(95, 20)
        Me.dpkRedCateNoPO.TabIndex = 17
        '
        'bsAddNewStock
        '
        Me.bsAddNewStock.DataMember = "tblArticles"
        Me.bsAddNewStock.DataSource = Me.DsAddNewStock
        '
        'DsAddNewStock
        '
        Me.DsAddNewStock.DataSetName = "dsAddNewStock"
        Me.DsAddNewStock.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taAddNewStock
        '
        Me.taAddNewStock.ClearBeforeFill = True
        '
        'bsUpdGoodsInTable
        '
        Me.bsUpdGoodsInTable.DataMember = "tblGoodsIn"
        Me.bsUpdGoodsInTable.DataSource = Me.DsUpdGoodsInTable
        '
        'DsUpdGoodsInTable
        '
        Me.DsUpdGoodsInTable.DataSetName = "dsUpdGoodsInTable"
        Me.DsUpdGoodsInTable.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taUpdGoodsInTable
        '
        Me.taUpdGoodsInTable.ClearBeforeFill = True
        '
        'TblVendorsTableAdapter
        '
        Me.TblVendorsTableAdapter.ClearBeforeFill = True
        '
        'bsAddPayableRecord
        '
        Me.bsAddPayableRecord.DataMember = "tblPayables"
        Me.bsAddPayableRecord.DataSource = Me.DsAddPayableRecord
        '
        'DsAddPayableRecord
        '
        Me.DsAddPayableRecord.DataSetName = "dsAddPayableRecord"
        Me.DsAddPayableRecord.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taAddPayableRecord
        '
        Me.taAddPayableRecord.ClearBeforeFill = True
        '
        'txtGroup
        '
        Me.txtGroup.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtGroup.Enabled = False
        Me.txtGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGroup.Location = New System.Drawing.Point(412, 70)
        Me.txtGroup.MaxLength = 50
        Me.txtGroup.Name = "txtGroup"
        Me.txtGroup.Size = New System.Drawing.Size(142, 23)
        Me.txtGroup.TabIndex = 19
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Teal
        Me.Label8.Location = New System.Drawing.Point(409, 50)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 17)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "Group"
        '
        'bsSavePaymentMadeNOPO
        '
        Me.bsSavePaymentMadeNOPO.DataMember = "tblPaymentsMade"
        Me.bsSavePaymentMadeNOPO.DataSource = Me.DsSavePaymentMadeNOPO
        '
        'DsSavePaymentMadeNOPO
        '
        Me.DsSavePaymentMadeNOPO.DataSetName = "dsSavePaymentMadeNOPO"
        Me.DsSavePaymentMadeNOPO.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taSavePaymentMadeNOPO
        '
        Me.taSavePaymentMadeNOPO.ClearBeforeFill = True
        '
        'bsGTCrncy
        '
        Me.bsGTCrncy.DataMember = "tblPreferences"
        Me.bsGTCrncy.DataSource = Me.DsGTCrncy
        '
        'DsGTCrncy
        '
        Me.DsGTCrncy.DataSetName = "dsGTCrncy"
        Me.DsGTCrncy.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGTCrncy
        '
        Me.taGTCrncy.ClearBeforeFill = True
        '
        'frmGoodsInNoPO
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(679, 223)
        Me.Controls.Add(Me.txtGroup)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.dpkRedCateNoPO)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtPrice)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cmbVendor)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtBrand)
        Me.Controls.Add(Me.lblCurrentStock)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.txtGoodsIn)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmbArticleNo)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "frmGoodsInNoPO"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inventory Manager"
        CType(Me.bsArticleNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsArticleNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblVendorsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbMasterDataSet9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsAddNewStock, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsAddNewStock, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsUpdGoodsInTable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsUpdGoodsInTable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsAddPayableRecord, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsAddPayableRecord, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsSavePaymentMadeNOPO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSavePaymentMadeNOPO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsGTCrncy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGTCrncy, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbArticleNo As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtGoodsIn As System.Windows.Forms.TextBox
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents bsArticleNo As System.Windows.Forms.BindingSource
    Friend WithEvents DsArticleNo As Inventory_Manager.dsArticleNo
    Friend WithEvents taArticleNo As Inventory_Manager.dsArticleNoTableAdapters.tblArticlesTableAdapter
    Friend WithEvents bsAddNewStock As System.Windows.Forms.BindingSource
    Friend WithEvents DsAddNewStock As Inventory_Manager.dsAddNewStock
    Friend WithEvents taAddNewStock As Inventory_Manager.dsAddNewStockTableAdapters.tblArticlesTableAdapter
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents bsUpdGoodsInTable As System.Windows.Forms.BindingSource
    Friend WithEvents DsUpdGoodsInTable As Inventory_Manager.dsUpdGoodsInTable
    Friend WithEvents taUpdGoodsInTable As Inventory_Manager.dsUpdGoodsInTableTableAdapters.tblGoodsInTableAdapter
    Friend WithEvents lblCurrentStock As System.Windows.Forms.Label
    Friend WithEvents txtBrand As System.Windows.Forms.TextBox
    Friend WithEvents cmbVendor As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtPrice As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents dpkRedCateNoPO As System.Windows.Forms.DateTimePicker
    Friend WithEvents DbMasterDataSet9 As Inventory_Manager.dbMasterDataSet9
    Friend WithEvents TblVendorsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblVendorsTableAdapter As Inventory_Manager.dbMasterDataSet9TableAdapters.tblVendorsTableAdapter
    Friend WithEvents bsAddPayableRecord As System.Windows.Forms.BindingSource
    Friend WithEvents DsAddPayableRecord As Inventory_Manager.dsAddPayableRecord
    Friend WithEvents taAddPayableRecord As Inventory_Manager.dsAddPayableRecordTableAdapters.tblPayablesTableAdapter
    Friend WithEvents txtGroup As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents bsSavePaymentMadeNOPO As System.Windows.Forms.BindingSource
    Friend WithEvents DsSavePaymentMadeNOPO As Inventory_Manager.dsSavePaymentMadeNOPO
    Friend WithEvents taSavePaymentMadeNOPO As Inventory_Manager.dsSavePaymentMadeNOPOTableAdapters.tblPaymentsMadeTableAdapter
    Friend WithEvents bsGTCrncy As System.Windows.Forms.BindingSource
    Friend WithEvents DsGTCrncy As Inventory_Manager.dsGTCrncy
    Friend WithEvents taGTCrncy As Inventory_Manager.dsGTCrncyTableAdapters.tblPreferencesTableAdapter
End Class
End Namespace
