Namespace Inventory_Manager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReturns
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.lblActionHeader = New System.Windows.Forms.Label()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.txtGoodsIn = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbArticleNo = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.rbSR = New System.Windows.Forms.RadioButton()
        Me.rbPR = New System.Windows.Forms.RadioButton()
        Me.bsArticleNoRet = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsArticleNoRet = New Inventory_Manager.dsArticleNoRet()
        Me.taArticleNoRet = New Inventory_Manager.dsArticleNoRetTableAdapters.tblArticlesTableAdapter()
        Me.lblCurrentStock = New System.Windows.Forms.Label()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.DsSRInInvoice = New Inventory_Manager.dsSRInInvoice()
        Me.TblInvoicesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblInvoicesTableAdapter = New Inventory_Manager.dsSRInInvoiceTableAdapters.tblInvoicesTableAdapter()
        Me.DbInvoicesDataSet3 = New Inventory_Manager.dbInvoicesDataSet3()
        Me.TblInvSummaryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblInvSummaryTableAdapter = New Inventory_Manager.dbInvoicesDataSet3TableAdapters.tblInvSummaryTableAdapter()
        Me.DbMasterDataSet8 = New Inventory_Manager.dbMasterDataSet8()
        Me.TblCustomerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblCustomerTableAdapter = New Inventory_Manager.dbMasterDataSet8TableAdapters.tblCustomerTableAdapter()
        Me.txtBrand = New System.Windows.Forms.TextBox()
        Me.bsRecordReturns = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsRecordReturns = New Inventory_Manager.dsRecordReturns()
        Me.taRecordReturns = New Inventory_Manager.dsRecordReturnsTableAdapters.tblArticlesTableAdapter()
        Me.dgvSr = New System.Windows.Forms.DataGridView()
        Me.InvNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dated = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Brand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Group = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QntySold = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Price = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.cmbVendor = New System.Windows.Forms.ComboBox()
        Me.lblVenBuyer = New System.Windows.Forms.Label()
        Me.cmbBuyer = New System.Windows.Forms.ComboBox()
        Me.TblVendorsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbMasterDataSet10 = New Inventory_Manager.dbMasterDataSet10()
        Me.TblCustomerBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbMasterDataSet11 = New Inventory_Manager.dbMasterDataSet11()
        Me.TblVendorsTableAdapter = New Inventory_Manager.dbMasterDataSet10TableAdapters.tblVendorsTableAdapter()
        Me.TblCustomerTableAdapter1 = New Inventory_Manager.dbMasterDataSet11TableAdapters.tblCustomerTableAdapter()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.dgvPR = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bsUpdDateInInvoice = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsUpdDateInInvoice = New Inventory_Manager.dsUpdDateInInvoice()
        Me.taUpdDateInInvoice = New Inventory_Manager.dsUpdDateInInvoiceTableAdapters.tblInvoicesTableAdapter()
        Me.bsUpdRA = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsUpdRA = New Inventory_Manager.dsUpdRA()
        Me.taUpdRA = New Inventory_Manager.dsUpdRATableAdapters.tblInvPaymentsTableAdapter()
        Me.bsUpdInvSum = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsUpdInvSum = New Inventory_Manager.dsUpdInvSum()
        Me.taUpdInvSum = New Inventory_Manager.dsUpdInvSumTableAdapters.tblInvSummaryTableAdapter()
        Me.bsBalLimitInc = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsBalLimitInc = New Inventory_Manager.dsBalLimitInc()
        Me.taBalLimitInc = New Inventory_Manager.dsBalLimitIncTableAdapters.tblCustomerTableAdapter()
        Me.bsUpdPAAfterRet = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsUpdPAAfterRet = New Inventory_Manager.dsUpdPAAfterRet()
        Me.taUpdPAAfterRet = New Inventory_Manager.dsUpdPAAfterRetTableAdapters.tblPayablesTableAdapter()
        Me.bsPMade = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsPMade = New Inventory_Manager.dsPMade()
        Me.taPMade = New Inventory_Manager.dsPMadeTableAdapters.tblPaymentsMadeTableAdapter()
        Me.cmdFind = New System.Windows.Forms.Button()
        Me.bsFixInvTotals = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFixInvTotals = New Inventory_Manager.dbInvoicesDataSet4()
        Me.taFixInvTotals = New Inventory_Manager.dbInvoicesDataSet4TableAdapters.tblInvoicesTableAdapter()
        Me.bsGetPurchData = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetPurchData = New Inventory_Manager.dsGetPurchData()
        Me.taGetPurchData = New Inventory_Manager.dsGetPurchDataTableAdapters.tblGoodsInTableAdapter()
        Me.bsGetPurchItems = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetPurchItems = New Inventory_Manager.dsGetPurchItems()
        Me.taGetPurchItems = New Inventory_Manager.dsGetPurchItemsTableAdapters.tblGoodsInTableAdapter()
        Me.bsGetSoldData = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetSoldData = New Inventory_Manager.dsGetSoldData()
        Me.taGetSoldData = New Inventory_Manager.dsGetSoldDataTableAdapters.tblInvoicesTableAdapter()
        CType(Me.bsArticleNoRet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsArticleNoRet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSRInInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblInvoicesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbInvoicesDataSet3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblInvSummaryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbMasterDataSet8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblCustomerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsRecordReturns, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsRecordReturns, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.TblVendorsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbMasterDataSet10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblCustomerBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbMasterDataSet11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvPR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsUpdDateInInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsUpdDateInInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsUpdRA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsUpdRA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsUpdInvSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsUpdInvSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsBalLimitInc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsBalLimitInc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsUpdPAAfterRet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsUpdPAAfterRet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPMade, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPMade, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsFixInvTotals, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFixInvTotals, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGetPurchData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetPurchData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGetPurchItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetPurchItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGetSoldData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetSoldData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblActionHeader
        '
        Me.lblActionHeader.AutoSize = True
        Me.lblActionHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActionHeader.ForeColor = System.Drawing.Color.Teal
        Me.lblActionHeader.Location = New System.Drawing.Point(430, 66)
        Me.lblActionHeader.Name = "lblActionHeader"
        Me.lblActionHeader.Size = New System.Drawing.Size(124, 17)
        Me.lblActionHeader.TabIndex = 15
        Me.lblActionHeader.Text = "Quantity Returned"
        '
        'cmdSave
        '
        Me.cmdSave.Enabled = False
        Me.cmdSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.ForeColor = System.Drawing.Color.Teal
        Me.cmdSave.Location = New System.Drawing.Point(536, 376)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(97, 47)
        Me.cmdSave.TabIndex = 13
        Me.cmdSave.Text = "Record"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'txtGoodsIn
        '
        Me.txtGoodsIn.Enabled = False
        Me.txtGoodsIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGoodsIn.Location = New System.Drawing.Point(433, 86)
        Me.txtGoodsIn.Name = "txtGoodsIn"
        Me.txtGoodsIn.Size = New System.Drawing.Size(149, 23)
        Me.txtGoodsIn.TabIndex = 12
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Teal
        Me.Label2.Location = New System.Drawing.Point(222, 66)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 17)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Brand"
        '
        'cmbArticleNo
        '
        Me.cmbArticleNo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbArticleNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbArticleNo.FormattingEnabled = True
        Me.cmbArticleNo.Location = New System.Drawing.Point(15, 86)
        Me.cmbArticleNo.Name = "cmbArticleNo"
        Me.cmbArticleNo.Size = New System.Drawing.Size(195, 24)
        Me.cmbArticleNo.TabIndex = 10
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Teal
        Me.Label1.Location = New System.Drawing.Point(12, 67)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(116, 17)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Select Article No."
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Teal
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(12, 1)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(622, 28)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "Record Purchase / Sales Returns"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rbSR
        '
        Me.rbSR.AutoSize = True
        Me.rbSR.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbSR.Location = New System.Drawing.Point(166, 2)
        Me.rbSR.Name = "rbSR"
        Me.rbSR.Size = New System.Drawing.Size(108, 21)
        Me.rbSR.TabIndex = 18
        Me.rbSR.Text = "Sales Return"
        Me.rbSR.UseVisualStyleBackColor = True
        '
        'rbPR
        '
        Me.rbPR.AutoSize = True
        Me.rbPR.Checked = True
        Me.rbPR.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbPR.Location = New System.Drawing.Point(3, 3)
        Me.rbPR.Name = "rbPR"
        Me.rbPR.Size = New System.Drawing.Size(133, 21)
        Me.rbPR.TabIndex = 19
        Me.rbPR.TabStop = True
        Me.rbPR.Text = "Purchase Return"
        Me.rbPR.UseVisualStyleBackColor = True
        '
        'bsArticleNoRet
        '
        Me.bsArticleNoRet.DataMember = "tblArticles"
        Me.bsArticleNoRet.DataSource = Me.DsArticleNoRet
        '
        'DsArticleNoRet
        '
        Me.DsArticleNoRet.DataSetName = "dsArticleNoRet"
        Me.DsArticleNoRet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taArticleNoRet
        '
        Me.taArticleNoRet.ClearBeforeFill = True
        '
        'lblCurrentStock
        '
        Me.lblCurrentStock.AutoSize = True
        Me.lblCurrentStock.Font = New System.Drawing.Font("Marlett", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentStock.ForeColor = System.Drawing.Color.Maroon
        Me.lblCurrentStock.Location = New System.Drawing.Point(12, 382)
        Me.lblCurrentStock.Name = "lblCurrentStock"
        Me.lblCurrentStock.Size = New System.Drawing.Size(157, 16)
        Me.lblCurrentStock.TabIndex = 21
        Me.lblCurrentStock.Text = "Stock Before Updating :"
        '
        'lblMessage
        '
        Me.lblMessage.AutoSize = True
        Me.lblMessage.Font = New System.Drawing.Font("Marlett", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage.ForeColor = System.Drawing.Color.Maroon
        Me.lblMessage.Location = New System.Drawing.Point(12, 407)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(198, 16)
        Me.lblMessage.TabIndex = 20
        Me.lblMessage.Text = "Stock Updated  ! New stock is:"
        '
        'DsSRInInvoice
        '
        Me.DsSRInInvoice.DataSetName = "dsSRInInvoice"
        Me.DsSRInInvoice.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblInvoicesBindingSource
        '
        Me.TblInvoicesBindingSource.DataMember = "tblInvoices"
        Me.TblInvoicesBindingSource.DataSource = Me.DsSRInInvoice
        '
        'TblInvoicesTableAdapter
        '
        Me.TblInvoicesTableAdapter.ClearBeforeFill = True
        '
        'DbInvoicesDataSet3
        '
        Me.DbInvoicesDataSet3.DataSetName = "dbInvoicesDataSet3"
        Me.DbInvoicesDataSet3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblInvSummaryBindingSource
        '
        Me.TblInvSummaryBindingSource.DataMember = "tblInvSummary"
        Me.TblInvSummaryBindingSource.DataSource = Me.DbInvoicesDataSet3
        '
        'TblInvSummaryTableAdapter
        '
        Me.TblInvSummaryTableAdapter.ClearBeforeFill = True
        '
        'DbMasterDataSet8
        '
        Me.DbMasterDataSet8.DataSetName = "dbMasterDataSet8"
        Me.DbMasterDataSet8.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblCustomerBindingSource
        '
        Me.TblCustomerBindingSource.DataMember = "tblCustomer"
        Me.TblCustomerBindingSource.DataSource = Me.DbMasterDataSet8
        '
        'TblCustomerTableAdapter
        '
        Me.TblCustomerTableAdapter.ClearBeforeFill = True
        '
        'txtBrand
        '
        Me.txtBrand.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBrand.Enabled = False
        Me.txtBrand.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBrand.Location = New System.Drawing.Point(225, 86)
        Me.txtBrand.Name = "txtBrand"
        Me.txtBrand.ReadOnly = True
        Me.txtBrand.Size = New System.Drawing.Size(191, 23)
        Me.txtBrand.TabIndex = 22
        '
        'bsRecordReturns
        '
        Me.bsRecordReturns.DataMember = "tblArticles"
        Me.bsRecordReturns.DataSource = Me.DsRecordReturns
        '
        'DsRecordReturns
        '
        Me.DsRecordReturns.DataSetName = "dsRecordReturns"
        Me.DsRecordReturns.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taRecordReturns
        '
        Me.taRecordReturns.ClearBeforeFill = True
        '
        'dgvSr
        '
        Me.dgvSr.AllowUserToAddRows = False
        Me.dgvSr.BackgroundColor = System.Drawing.Color.White
        Me.dgvSr.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSr.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.InvNo, Me.Dated, Me.Brand, Me.Group, Me.QntySold, Me.Price})
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Azure
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvSr.DefaultCellStyle = DataGridViewCellStyle1
        Me.dgvSr.GridColor = System.Drawing.Color.Teal
        Me.dgvSr.Location = New System.Drawing.Point(16, 138)
        Me.dgvSr.Name = "dgvSr"
        Me.dgvSr.ReadOnly = True
        Me.dgvSr.RowHeadersWidth = 10
        Me.dgvSr.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvSr.Size = New System.Drawing.Size(617, 232)
        Me.dgvSr.TabIndex = 23
        Me.dgvSr.Visible = False
        '
        'InvNo
        '
        Me.InvNo.HeaderText = "Invoice No."
        Me.InvNo.Name = "InvNo"
        Me.InvNo.ReadOnly = True
        '
        'Dated
        '
        Me.Dated.HeaderText = "Dated"
        Me.Dated.Name = "Dated"
        Me.Dated.ReadOnly = True
        Me.Dated.Width = 90
        '
        'Brand
        '
        Me.Brand.HeaderText = "Brand"
        Me.Brand.Name = "Brand"
        Me.Brand.ReadOnly = True
        Me.Brand.Width = 105
        '
        'Group
        '
        Me.Group.HeaderText = "Group"
        Me.Group.Name = "Group"
        Me.Group.ReadOnly = True
        Me.Group.Width = 95
        '
        'QntySold
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.QntySold.DefaultCellStyle = DataGridViewCellStyle2
        Me.QntySold.HeaderText = "Qnty. Sold"
        Me.QntySold.Name = "QntySold"
        Me.QntySold.ReadOnly = True
        Me.QntySold.Width = 90
        '
        'Price
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.Price.DefaultCellStyle = DataGridViewCellStyle3
        Me.Price.HeaderText = "Price"
        Me.Price.Name = "Price"
        Me.Price.ReadOnly = True
        Me.Price.Width = 90
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.cmbVendor)
        Me.Panel1.Controls.Add(Me.lblVenBuyer)
        Me.Panel1.Controls.Add(Me.rbPR)
        Me.Panel1.Controls.Add(Me.cmbBuyer)
        Me.Panel1.Controls.Add(Me.rbSR)
        Me.Panel1.Location = New System.Drawing.Point(12, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(621, 28)
        Me.Panel1.TabIndex = 24
        '
        'cmbVendor
        '
        Me.cmbVendor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbVendor.FormattingEnabled = True
        Me.cmbVendor.Location = New System.Drawing.Point(402, 1)
        Me.cmbVendor.Name = "cmbVendor"
        Me.cmbVendor.Size = New System.Drawing.Size(214, 21)
        Me.cmbVendor.TabIndex = 25
        '
        'lblVenBuyer
        '
        Me.lblVenBuyer.AutoSize = True
        Me.lblVenBuyer.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVenBuyer.ForeColor = System.Drawing.Color.Teal
        Me.lblVenBuyer.Location = New System.Drawing.Point(299, 5)
        Me.lblVenBuyer.Name = "lblVenBuyer"
        Me.lblVenBuyer.Size = New System.Drawing.Size(97, 17)
        Me.lblVenBuyer.TabIndex = 26
        Me.lblVenBuyer.Text = "Select Vendor"
        '
        'cmbBuyer
        '
        Me.cmbBuyer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBuyer.Enabled = False
        Me.cmbBuyer.FormattingEnabled = True
        Me.cmbBuyer.Location = New System.Drawing.Point(402, 1)
        Me.cmbBuyer.Name = "cmbBuyer"
        Me.cmbBuyer.Size = New System.Drawing.Size(214, 21)
        Me.cmbBuyer.TabIndex = 27
        '
        'TblVendorsBindingSource
        '
        Me.TblVendorsBindingSource.DataMember = "tblVendors"
        Me.TblVendorsBindingSource.DataSource = Me.DbMasterDataSet10
        '
        'DbMasterDataSet10
        '
        Me.DbMasterDataSet10.DataSetName = "dbMasterDataSet10"
        Me.DbMasterDataSet10.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblCustomerBindingSource1
        '
        Me.TblCustomerBindingSource1.DataMember = "tblCustomer"
        Me.TblCustomerBindingSource1.DataSource = Me.DbMasterDataSet11
        '
        'DbMasterDataSet11
        '
        Me.DbMasterDataSet11.DataSetName = "dbMasterDataSet11"
        Me.DbMasterDataSet11.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblVendorsTableAdapter
        '
        Me.TblVendorsTableAdapter.ClearBeforeFill = True
        '
        'TblCustomerTableAdapter1
        '
        Me.TblCustomerTableAdapter1.ClearBeforeFill = True
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Teal
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(14, 113)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(617, 22)
        Me.Label4.TabIndex = 25
        Me.Label4.Text = "Select Referenc Below To Which Given Article Belongs"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dgvPR
        '
        Me.dgvPR.AllowUserToAddRows = False
        Me.dgvPR.BackgroundColor = System.Drawing.Color.White
        Me.dgvPR.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPR.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Azure
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvPR.DefaultCellStyle = DataGridViewCellStyle4
        Me.dgvPR.GridColor = System.Drawing.Color.Teal
        Me.dgvPR.Location = New System.Drawing.Point(15, 138)
        Me.dgvPR.Name = "dgvPR"
        Me.dgvPR.ReadOnly = True
        Me.dgvPR.RowHeadersWidth = 10
        Me.dgvPR.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvPR.Size = New System.Drawing.Size(617, 232)
        Me.dgvPR.TabIndex = 28
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Ref. No."
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Dated"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 90
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Brand"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 105
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "Group"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 95
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn5.HeaderText = "Qnty.  Bought"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 90
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn6.HeaderText = "Price"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 90
        '
        'bsUpdDateInInvoice
        '
        Me.bsUpdDateInInvoice.DataMember = "tblInvoices"
        Me.bsUpdDateInInvoice.DataSource = Me.DsUpdDateInInvoice
        '
        'DsUpdDateInInvoice
        '
        Me.DsUpdDateInInvoice.DataSetName = "dsUpdDateInInvoice"
        Me.DsUpdDateInInvoice.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taUpdDateInInvoice
        '
        Me.taUpdDateInInvoice.ClearBeforeFill = True
        '
        'bsUpdRA
        '
        Me.bsUpdRA.DataMember = "tblInvPayments"
        Me.bsUpdRA.DataSource = Me.DsUpdRA
        '
        'DsUpdRA
        '
        Me.DsUpdRA.DataSetName = "dsUpdRA"
        Me.DsUpdRA.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taUpdRA
        '
        Me.taUpdRA.ClearBeforeFill = True
        '
        'bsUpdInvSum
        '
        Me.bsUpdInvSum.DataMember = "tblInvSummary"
        Me.bsUpdInvSum.DataSource = Me.DsUpdInvSum
        '
        'DsUpdInvSum
        '
        Me.DsUpdInvSum.DataSetName = "dsUpdInvSum"
        Me.DsUpdInvSum.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taUpdInvSum
        '
        Me.taUpdInvSum.ClearBeforeFill = True
        '
        'bsBalLimitInc
        '
        Me.bsBalLimitInc.DataMember = "tblCustomer"
        Me.bsBalLimitInc.DataSource = Me.DsBalLimitInc
        '
        'DsBalLimitInc
        '
        Me.DsBalLimitInc.DataSetName = "dsBalLimitInc"
        Me.DsBalLimitInc.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taBalLimitInc
        '
        Me.taBalLimitInc.ClearBeforeFill = True
        '
        'bsUpdPAAfterRet
        '
        Me.bsUpdPAAfterRet.DataMember = "tblPayables"
        Me.bsUpdPAAfterRet.DataSource = Me.DsUpdPAAfterRet
        '
        'DsUpdPAAfterRet
        '
        Me.DsUpdPAAfterRet.DataSetName = "dsUpdPAAfterRet"
        Me.DsUpdPAAfterRet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taUpdPAAfterRet
        '
        Me.taUpdPAAfterRet.ClearBeforeFill = True
        '
        'bsPMade
        '
        Me.bsPMade.DataMember = "tblPaymentsMade"
        Me.bsPMade.DataSource = Me.DsPMade
        '
        'DsPMade
        '
        Me.DsPMade.DataSetName = "dsPMade"
        Me.DsPMade.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taPMade
        '
        Me.taPMade.ClearBeforeFill = True
        '
        'cmdFind
        '
        Me.cmdFind.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFind.ForeColor = System.Drawing.Color.Maroon
        Me.cmdFind.Location = New System.Drawing.Point(587, 86)
        Me.cmdFind.Name = "cmdFind"
        Me.cmdFind.Size = New System.Drawing.Size(46, 22)
        Me.cmdFind.TabIndex = 29
        Me.cmdFind.Text = "Find"
        Me.cmdFind.UseVisualStyleBackColor = True
        '
        'bsFixInvTotals
        '
        Me.bsFixInvTotals.DataMember = "tblInvoices"
        Me.bsFixInvTotals.DataSource = Me.dsFixInvTotals
        '
        'dsFixInvTotals
        '
        Me.dsFixInvTotals.DataSetName = "dsFixInvTotals"
        Me.dsFixInvTotals.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taFixInvTotals
        '
        Me.taFixInvTotals.ClearBeforeFill = True
        '
        'bsGetPurchData
        '
        Me.bsGetPurchData.DataMember = "tblGoodsIn"
        Me.bsGetPurchData.DataSource = Me.DsGetPurchData
        '
        'DsGetPurchData
        '
        Me.DsGetPurchData.DataSetName = "dsGetPurchData"
        Me.DsGetPurchData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetPurchData
        '
        Me.taGetPurchData.ClearBeforeFill = True
        '
        'bsGetPurchItems
        '
        Me.bsGetPurchItems.DataMember = "tblGoodsIn"
        Me.bsGetPurchItems.DataSource = Me.DsGetPurchItems
        '
        'DsGetPurchItems
        '
        Me.DsGetPurchItems.DataSetName = "dsGetPurchItems"
        Me.DsGetPurchItems.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetPurchItems
        '
        Me.taGetPurchItems.ClearBeforeFill = True
        '
        'bsGetSoldData
        '
        Me.bsGetSoldData.DataMember = "tblInvoices"
        Me.bsGetSoldData.DataSource = Me.DsGetSoldData
        '
        'DsGetSoldData
        '
        Me.DsGetSoldData.DataSetName = "dsGetSoldData"
        Me.DsGetSoldData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetSoldData
        '
        Me.taGetSoldData.ClearBeforeFill = True
        '
        'frmReturns
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(646, 430)
        Me.Controls.Add(Me.cmdFind)
        Me.Controls.Add(Me.dgvPR)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.dgvSr)
        Me.Controls.Add(Me.txtBrand)
        Me.Controls.Add(Me.lblCurrentStock)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblActionHeader)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.txtGoodsIn)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmbArticleNo)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmReturns"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inventory Manager"
        CType(Me.bsArticleNoRet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsArticleNoRet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSRInInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblInvoicesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbInvoicesDataSet3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblInvSummaryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbMasterDataSet8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblCustomerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsRecordReturns, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsRecordReturns, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TblVendorsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbMasterDataSet10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblCustomerBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbMasterDataSet11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvPR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsUpdDateInInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsUpdDateInInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsUpdRA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsUpdRA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsUpdInvSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsUpdInvSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsBalLimitInc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsBalLimitInc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsUpdPAAfterRet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsUpdPAAfterRet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPMade, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPMade, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsFixInvTotals, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFixInvTotals, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsGetPurchData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetPurchData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsGetPurchItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetPurchItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsGetSoldData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetSoldData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblActionHeader As System.Windows.Forms.Label
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents txtGoodsIn As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbArticleNo As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents rbSR As System.Windows.Forms.RadioButton
    Friend WithEvents rbPR As System.Windows.Forms.RadioButton
    Friend WithEvents bsRecordReturns As System.Windows.Forms.BindingSource
    Friend WithEvents DsRecordReturns As Inventory_Manager.dsRecordReturns
    Friend WithEvents taRecordReturns As Inventory_Manager.dsRecordReturnsTableAdapters.tblArticlesTableAdapter
    Friend WithEvents bsArticleNoRet As System.Windows.Forms.BindingSource
    Friend WithEvents DsArticleNoRet As Inventory_Manager.dsArticleNoRet
    Friend WithEvents taArticleNoRet As Inventory_Manager.dsArticleNoRetTableAdapters.tblArticlesTableAdapter
    Friend WithEvents lblCurrentStock As System.Windows.Forms.Label
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents DsSRInInvoice As Inventory_Manager.dsSRInInvoice
    Friend WithEvents TblInvoicesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblInvoicesTableAdapter As Inventory_Manager.dsSRInInvoiceTableAdapters.tblInvoicesTableAdapter
    Friend WithEvents DbInvoicesDataSet3 As Inventory_Manager.dbInvoicesDataSet3
    Friend WithEvents TblInvSummaryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblInvSummaryTableAdapter As Inventory_Manager.dbInvoicesDataSet3TableAdapters.tblInvSummaryTableAdapter
    Friend WithEvents DbMasterDataSet8 As Inventory_Manager.dbMasterDataSet8
    Friend WithEvents TblCustomerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblCustomerTableAdapter As Inventory_Manager.dbMasterDataSet8TableAdapters.tblCustomerTableAdapter
    Friend WithEvents txtBrand As System.Windows.Forms.TextBox
    Friend WithEvents dgvSr As System.Windows.Forms.DataGridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents cmbVendor As System.Windows.Forms.ComboBox
    Friend WithEvents lblVenBuyer As System.Windows.Forms.Label
    Friend WithEvents cmbBuyer As System.Windows.Forms.ComboBox
    Friend WithEvents DbMasterDataSet10 As Inventory_Manager.dbMasterDataSet10
    Friend WithEvents TblVendorsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblVendorsTableAdapter As Inventory_Manager.dbMasterDataSet10TableAdapters.tblVendorsTableAdapter
    Friend WithEvents DbMasterDataSet11 As Inventory_Manager.dbMasterDataSet11
    Friend WithEvents TblCustomerBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents TblCustomerTableAdapter1 As Inventory_Manager.dbMasterDataSet11TableAdapters.tblCustomerTableAdapter
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents InvNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dated As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Brand As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Group As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QntySold As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Price As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bsGetSoldData As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetSoldData As Inventory_Manager.dsGetSoldData
    Friend WithEvents taGetSoldData As Inventory_Manager.dsGetSoldDataTableAdapters.tblInvoicesTableAdapter
    Friend WithEvents dgvPR As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bsGetPurchItems As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetPurchItems As Inventory_Manager.dsGetPurchItems
    Friend WithEvents taGetPurchItems As Inventory_Manager.dsGetPurchItemsTableAdapters.tblGoodsInTableAdapter
    Friend WithEvents bsUpdDateInInvoice As System.Windows.Forms.BindingSource
    Friend WithEvents DsUpdDateInInvoice As Inventory_Manager.dsUpdDateInInvoice
    Friend WithEvents taUpdDateInInvoice As Inventory_Manager.dsUpdDateInInvoiceTableAdapters.tblInvoicesTableAdapter
    Friend WithEvents bsUpdRA As System.Windows.Forms.BindingSource
    Friend WithEvents DsUpdRA As Inventory_Manager.dsUpdRA
    Friend WithEvents taUpdRA As Inventory_Manager.dsUpdRATableAdapters.tblInvPaymentsTableAdapter
    Friend WithEvents bsUpdInvSum As System.Windows.Forms.BindingSource
    Friend WithEvents DsUpdInvSum As Inventory_Manager.dsUpdInvSum
    Friend WithEvents taUpdInvSum As Inventory_Manager.dsUpdInvSumTableAdapters.tblInvSummaryTableAdapter
    Friend WithEvents bsBalLimitInc As System.Windows.Forms.BindingSource
    Friend WithEvents DsBalLimitInc As Inventory_Manager.dsBalLimitInc
    Friend WithEvents taBalLimitInc As Inventory_Manager.dsBalLimitIncTableAdapters.tblCustomerTableAdapter
    Friend WithEvents bsUpdPAAfterRet As System.Windows.Forms.BindingSource
    Friend WithEvents DsUpdPAAfterRet As Inventory_Manager.dsUpdPAAfterRet
    Friend WithEvents taUpdPAAfterRet As Inventory_Manager.dsUpdPAAfterRetTableAdapters.tblPayablesTableAdapter
    Friend WithEvents bsGetPurchData As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetPurchData As Inventory_Manager.dsGetPurchData
    Friend WithEvents taGetPurchData As Inventory_Manager.dsGetPurchDataTableAdapters.tblGoodsInTableAdapter
    Friend WithEvents bsPMade As System.Windows.Forms.BindingSource
    Friend WithEvents DsPMade As Inventory_Manager.dsPMade
    Friend WithEvents taPMade As Inventory_Manager.dsPMadeTableAdapters.tblPaymentsMadeTableAdapter
    Friend WithEvents cmdFind As System.Windows.Forms.Button
    Friend WithEvents bsFixInvTotals As System.Windows.Forms.BindingSource
    Friend WithEvents dsFixInvTotals As Inventory_Manager.dbInvoicesDataSet4
    Friend WithEvents taFixInvTotals As Inventory_Manager.dbInvoicesDataSet4TableAdapters.tblInvoicesTableAdapter
End Class
End Namespace
