Namespace Inventory_Manager
Partial Class frmInvoiceRetail
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInvoiceRetail))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.chkDirectSales = New System.Windows.Forms.CheckBox
        Me.dgvInvoice = New System.Windows.Forms.DataGridView
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.txtTotal = New System.Windows.Forms.TextBox
        Me.txtUP = New System.Windows.Forms.TextBox
        Me.cmbProductID = New System.Windows.Forms.ComboBox
        Me.txtDesc = New System.Windows.Forms.TextBox
        Me.txtQnty = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.rbCredit = New System.Windows.Forms.RadioButton
        Me.rbCash = New System.Windows.Forms.RadioButton
        Me.lblSalesMode = New System.Windows.Forms.Label
        Me.dgvStockView = New System.Windows.Forms.DataGridView
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtInvNo = New System.Windows.Forms.TextBox
        Me.dpkInv = New System.Windows.Forms.DateTimePicker
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblCustomerID = New System.Windows.Forms.Label
        Me.cmdCustomer = New System.Windows.Forms.Button
        Me.lblCustomer = New System.Windows.Forms.Label
        Me.picSelectBuyer = New System.Windows.Forms.PictureBox
        Me.lblCreditLimit = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.lblMyCoName = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.dgvHoldArts = New System.Windows.Forms.DataGridView
        Me.txtDiscount = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmdRefresh = New System.Windows.Forms.Button
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.lblGrandTotal = New System.Windows.Forms.Label
        Me.lblGT = New System.Windows.Forms.Label
        Me.lblTotalAmount = New System.Windows.Forms.Label
        Me.lblAmount = New System.Windows.Forms.Label
        Me.cmdGetArtData = New System.Windows.Forms.Button
        Me.cmdAddToGrid = New System.Windows.Forms.Button
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.txtBalanceDue = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtReceived = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.picProdPic = New System.Windows.Forms.PictureBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtNoOfItems = New System.Windows.Forms.TextBox
        Me.Serial = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProductID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Description = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Category = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Qty = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UPrice = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TotalAmount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Old = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StorageLocation = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StockinHands = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StockAfterSales = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VendorName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CostPrice = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Art = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Qnty = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.bsGetinvoiceNoRR = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsGetinvoiceNoRRR = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsUpdPriceSellingRR = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsUpdPriceSellingRR = New Inventory_Manager.dsUpdPriceSellingRR
        Me.taUpdPriceSellingRR = New Inventory_Manager.dsUpdPriceSellingRRTableAdapters.tblArticlesTableAdapter
        Me.bsGetArticleInfoInvNowRR = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetArticleInfoInvNowRR = New Inventory_Manager.dsGetArticleInfoInvNowRR
        Me.taGetArticleInfoInvNowRR = New Inventory_Manager.dsGetArticleInfoInvNowRRTableAdapters.tblArticlesTableAdapter
        Me.bsPickLastInvNoRR = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsPickLastInvNoRR = New Inventory_Manager.dsPickLastInvNoRR
        Me.taPickLastInvNoRR = New Inventory_Manager.dsPickLastInvNoRRTableAdapters.tblLastInvNoTableAdapter
        Me.bsGetMyInfoRR = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetMyInfoRR = New Inventory_Manager.dsGetMyInfoRR
        Me.taGetMyInfoRR = New Inventory_Manager.dsGetMyInfoRRTableAdapters.tblPreferencesTableAdapter
        Me.bsSavePaymentRecRR = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsSavePaymentRecRR = New Inventory_Manager.dsSavePaymentRecRR
        Me.taSavePaymentRecRR = New Inventory_Manager.dsSavePaymentRecRRTableAdapters.tblInvPaymentsTableAdapter
        Me.bsSaveInvSummaryRR = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsSaveInvSummaryRR = New Inventory_Manager.dsSaveInvSummaryRR
        Me.taSaveInvSummaryRR = New Inventory_Manager.dsSaveInvSummaryRRTableAdapters.tblInvSummaryTableAdapter
        Me.bsSaveInvRR = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsSaveInvRR = New Inventory_Manager.dsSaveInvRR
        Me.taSaveInvRR = New Inventory_Manager.dsSaveInvRRTableAdapters.tblInvoicesTableAdapter
        Me.bsGetCustomerInfoRR = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetCustomerInfoRR = New Inventory_Manager.dsGetCustomerInfoRR
        Me.taGetCustomerInfoRR = New Inventory_Manager.dsGetCustomerInfoRRTableAdapters.tblCustomerTableAdapter
        Me.bsGetCustInfoRR = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetCustInfoRR = New Inventory_Manager.dsGetCustInfoRR
        Me.taGetCustInfoRR = New Inventory_Manager.dsGetCustInfoRRTableAdapters.tblCustomerTableAdapter
        Me.bsGetinvoiceNoRet = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetinvoiceNoRet = New Inventory_Manager.dsGetinvoiceNoRet
        Me.taGetinvoiceNoRet = New Inventory_Manager.dsGetinvoiceNoRetTableAdapters.tblInvSummaryTableAdapter
        Me.bsGetAllArtsRR = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetAllArtsRR = New Inventory_Manager.dsGetAllArtsRR
        Me.taGetAllArtsRR = New Inventory_Manager.dsGetAllArtsRRTableAdapters.tblArticlesTableAdapter
        Me.bsGetArticleDataRR = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetArticleDataRR = New Inventory_Manager.dsGetArticleDataRR
        Me.taGetArticleDataRR = New Inventory_Manager.dsGetArticleDataRRTableAdapters.tblArticlesTableAdapter
        Me.bsGetLastInvRetail = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetLastInvRetail = New Inventory_Manager.dsGetLastInvRetail
        Me.taGetLastInvRetail = New Inventory_Manager.dsGetLastInvRetailTableAdapters.tblLastInvNoRetTableAdapter
        Me.bsGetPicBytes = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetPicBytes = New Inventory_Manager.dsGetPicBytes
        Me.taGetPicBytes = New Inventory_Manager.dsGetPicBytesTableAdapters.tblArticlesTableAdapter
        CType(Me.dgvInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvStockView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvHoldArts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSelectBuyer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picProdPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.bsGetinvoiceNoRR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGetinvoiceNoRRR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsUpdPriceSellingRR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsUpdPriceSellingRR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGetArticleInfoInvNowRR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetArticleInfoInvNowRR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPickLastInvNoRR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPickLastInvNoRR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGetMyInfoRR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetMyInfoRR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsSavePaymentRecRR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSavePaymentRecRR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsSaveInvSummaryRR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSaveInvSummaryRR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsSaveInvRR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSaveInvRR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGetCustomerInfoRR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetCustomerInfoRR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGetCustInfoRR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetCustInfoRR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGetinvoiceNoRet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetinvoiceNoRet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGetAllArtsRR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetAllArtsRR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGetArticleDataRR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetArticleDataRR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGetLastInvRetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetLastInvRetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGetPicBytes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetPicBytes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblMyCoName
        '
        Me.lblMyCoName.AutoSize = True
        Me.lblMyCoName.Font = New System.Drawing.Font("Microsoft Sans Serif", 16!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMyCoName.Location = New System.Drawing.Point(12, 9)
        Me.lblMyCoName.Name = "lblMyCoName"
        Me.lblMyCoName.TabIndex = 0
        Me.lblMyCoName.Text = "Company Name"
        Me.lblMyCoName.ForeColor = System.Drawing.Color.Navy
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rbCredit)
        Me.GroupBox2.Controls.Add(Me.rbCash)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox2.Location = New System.Drawing.Point(640, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(290, 40)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Sales Mode"
        '
        'rbCash
        '
        Me.rbCash.AutoSize = True
        Me.rbCash.Checked = True
        Me.rbCash.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbCash.ForeColor = System.Drawing.Color.Black
        Me.rbCash.Location = New System.Drawing.Point(20, 15)
        Me.rbCash.Name = "rbCash"
        Me.rbCash.TabIndex = 0
        Me.rbCash.TabStop = True
        Me.rbCash.Text = "Cash"
        Me.rbCash.UseVisualStyleBackColor = True
        '
        'rbCredit
        '
        Me.rbCredit.AutoSize = True
        Me.rbCredit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbCredit.ForeColor = System.Drawing.Color.Black
        Me.rbCredit.Location = New System.Drawing.Point(150, 15)
        Me.rbCredit.Name = "rbCredit"
        Me.rbCredit.TabIndex = 1
        Me.rbCredit.Text = "Credit"
        Me.rbCredit.UseVisualStyleBackColor = True
        '
        'lblSalesMode
        '
        Me.lblSalesMode.AutoSize = True
        Me.lblSalesMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSalesMode.Location = New System.Drawing.Point(640, 55)
        Me.lblSalesMode.Name = "lblSalesMode"
        Me.lblSalesMode.TabIndex = 2
        Me.lblSalesMode.Text = "Cash Sales Invoice"
        Me.lblSalesMode.ForeColor = System.Drawing.Color.Maroon
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 58)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Invoice No."
        '
        'txtInvNo
        '
        Me.txtInvNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvNo.Location = New System.Drawing.Point(100, 55)
        Me.txtInvNo.MaxLength = 20
        Me.txtInvNo.Name = "txtInvNo"
        Me.txtInvNo.Size = New System.Drawing.Size(150, 23)
        Me.txtInvNo.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(270, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Dated:"
        '
        'dpkInv
        '
        Me.dpkInv.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dpkInv.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dpkInv.Location = New System.Drawing.Point(325, 55)
        Me.dpkInv.Name = "dpkInv"
        Me.dpkInv.Size = New System.Drawing.Size(136, 23)
        Me.dpkInv.TabIndex = 6
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.picSelectBuyer)
        Me.Panel2.Controls.Add(Me.lblCustomer)
        Me.Panel2.Controls.Add(Me.lblCustomerID)
        Me.Panel2.Controls.Add(Me.cmdCustomer)
        Me.Panel2.Controls.Add(Me.lblCreditLimit)
        Me.Panel2.Enabled = False
        Me.Panel2.Location = New System.Drawing.Point(12, 85)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(918, 56)
        Me.Panel2.TabIndex = 7
        '
        'cmdCustomer
        '
        Me.cmdCustomer.Image = CType(resources.GetObject("cmdCustomer.Image"), System.Drawing.Image)
        Me.cmdCustomer.Location = New System.Drawing.Point(3, 3)
        Me.cmdCustomer.Name = "cmdCustomer"
        Me.cmdCustomer.Size = New System.Drawing.Size(83, 50)
        Me.cmdCustomer.TabIndex = 0
        Me.cmdCustomer.UseVisualStyleBackColor = True
        '
        'picSelectBuyer
        '
        Me.picSelectBuyer.Image = CType(resources.GetObject("picSelectBuyer.Image"), System.Drawing.Image)
        Me.picSelectBuyer.Location = New System.Drawing.Point(92, 3)
        Me.picSelectBuyer.Name = "picSelectBuyer"
        Me.picSelectBuyer.Size = New System.Drawing.Size(87, 40)
        Me.picSelectBuyer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSelectBuyer.TabIndex = 1
        Me.picSelectBuyer.TabStop = False
        Me.picSelectBuyer.Visible = False
        '
        'lblCustomer
        '
        Me.lblCustomer.AutoSize = True
        Me.lblCustomer.BackColor = System.Drawing.Color.Black
        Me.lblCustomer.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustomer.ForeColor = System.Drawing.Color.White
        Me.lblCustomer.Location = New System.Drawing.Point(180, 10)
        Me.lblCustomer.Name = "lblCustomer"
        Me.lblCustomer.Size = New System.Drawing.Size(156, 24)
        Me.lblCustomer.TabIndex = 2
        Me.lblCustomer.Text = "Select Buyer First"
        Me.lblCustomer.Visible = False
        '
        'lblCustomerID
        '
        Me.lblCustomerID.BackColor = System.Drawing.Color.Black
        Me.lblCustomerID.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustomerID.ForeColor = System.Drawing.Color.White
        Me.lblCustomerID.Location = New System.Drawing.Point(92, 3)
        Me.lblCustomerID.Name = "lblCustomerID"
        Me.lblCustomerID.Size = New System.Drawing.Size(252, 30)
        Me.lblCustomerID.TabIndex = 3
        '
        'lblCreditLimit
        '
        Me.lblCreditLimit.BackColor = System.Drawing.Color.White
        Me.lblCreditLimit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCreditLimit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCreditLimit.ForeColor = System.Drawing.Color.Black
        Me.lblCreditLimit.Location = New System.Drawing.Point(360, 8)
        Me.lblCreditLimit.Name = "lblCreditLimit"
        Me.lblCreditLimit.Size = New System.Drawing.Size(250, 22)
        Me.lblCreditLimit.TabIndex = 4
        Me.lblCreditLimit.Text = "Available Limit"
        Me.lblCreditLimit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCreditLimit.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.cmbProductID)
        Me.Panel1.Controls.Add(Me.cmdGetArtData)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.txtDesc)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.txtQnty)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.txtUP)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.txtTotal)
        Me.Panel1.Controls.Add(Me.cmdAddToGrid)
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Location = New System.Drawing.Point(12, 150)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(790, 56)
        Me.Panel1.TabIndex = 8
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(3, 3)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Product ID"
        '
        'cmbProductID
        '
        Me.cmbProductID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbProductID.FormattingEnabled = True
        Me.cmbProductID.Location = New System.Drawing.Point(6, 22)
        Me.cmbProductID.Name = "cmbProductID"
        Me.cmbProductID.Size = New System.Drawing.Size(140, 24)
        Me.cmbProductID.TabIndex = 1
        '
        'cmdGetArtData
        '
        Me.cmdGetArtData.Location = New System.Drawing.Point(150, 21)
        Me.cmdGetArtData.Name = "cmdGetArtData"
        Me.cmdGetArtData.Size = New System.Drawing.Size(40, 25)
        Me.cmdGetArtData.TabIndex = 2
        Me.cmdGetArtData.Text = "Get"
        Me.cmdGetArtData.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(195, 3)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 3
        Me.Label13.Text = "Description"
        '
        'txtDesc
        '
        Me.txtDesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDesc.Location = New System.Drawing.Point(195, 23)
        Me.txtDesc.Name = "txtDesc"
        Me.txtDesc.Size = New System.Drawing.Size(300, 22)
        Me.txtDesc.TabIndex = 4
        Me.txtDesc.ReadOnly = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(500, 3)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Qnty"
        '
        'txtQnty
        '
        Me.txtQnty.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQnty.Location = New System.Drawing.Point(500, 23)
        Me.txtQnty.Name = "txtQnty"
        Me.txtQnty.Size = New System.Drawing.Size(50, 22)
        Me.txtQnty.TabIndex = 6
        Me.txtQnty.Text = "1"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(555, 3)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Unit Price"
        '
        'txtUP
        '
        Me.txtUP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUP.Location = New System.Drawing.Point(555, 23)
        Me.txtUP.Name = "txtUP"
        Me.txtUP.Size = New System.Drawing.Size(75, 22)
        Me.txtUP.TabIndex = 8
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(635, 3)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Total"
        '
        'txtTotal
        '
        Me.txtTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotal.Location = New System.Drawing.Point(635, 23)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Size = New System.Drawing.Size(80, 22)
        Me.txtTotal.TabIndex = 10
        Me.txtTotal.ReadOnly = True
        '
        'cmdAddToGrid
        '
        Me.cmdAddToGrid.Location = New System.Drawing.Point(720, 21)
        Me.cmdAddToGrid.Name = "cmdAddToGrid"
        Me.cmdAddToGrid.Size = New System.Drawing.Size(62, 25)
        Me.cmdAddToGrid.TabIndex = 11
        Me.cmdAddToGrid.Text = "Add"
        Me.cmdAddToGrid.UseVisualStyleBackColor = True
        '
        'picProdPic
        '
        Me.picProdPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picProdPic.Location = New System.Drawing.Point(810, 150)
        Me.picProdPic.Name = "picProdPic"
        Me.picProdPic.Size = New System.Drawing.Size(120, 100)
        Me.picProdPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picProdPic.TabIndex = 9
        Me.picProdPic.TabStop = False
        '
        'dgvInvoice
        '
        Me.dgvInvoice.AllowUserToAddRows = False
        Me.dgvInvoice.AllowUserToResizeRows = False
        Me.dgvInvoice.BackgroundColor = System.Drawing.SystemColors.Info
        Me.dgvInvoice.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvInvoice.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Serial, Me.ProductID, Me.Column1, Me.Description, Me.Category, Me.Qty, Me.UPrice, Me.TotalAmount, Me.Old})
        Me.dgvInvoice.Location = New System.Drawing.Point(12, 215)
        Me.dgvInvoice.MultiSelect = False
        Me.dgvInvoice.Name = "dgvInvoice"
        Me.dgvInvoice.RowHeadersWidth = 25
        Me.dgvInvoice.RowTemplate.Height = 24
        Me.dgvInvoice.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvInvoice.Size = New System.Drawing.Size(790, 270)
        Me.dgvInvoice.TabIndex = 10
        '
        'Serial
        '
        Me.Serial.HeaderText = "Sr#"
        Me.Serial.Name = "Serial"
        Me.Serial.ReadOnly = True
        Me.Serial.Width = 40
        '
        'ProductID
        '
        Me.ProductID.HeaderText = "Product ID"
        Me.ProductID.Name = "ProductID"
        Me.ProductID.ReadOnly = True
        Me.ProductID.Width = 90
        '
        'Column1
        '
        Me.Column1.HeaderText = "Brand"
        Me.Column1.Name = "Column1"
        '
        'Description
        '
        Me.Description.HeaderText = "Description"
        Me.Description.Name = "Description"
        Me.Description.Width = 300
        '
        'Category
        '
        Me.Category.HeaderText = "Group"
        Me.Category.Name = "Category"
        Me.Category.ReadOnly = True
        Me.Category.Width = 60
        '
        'Qty
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Qty.DefaultCellStyle = DataGridViewCellStyle1
        Me.Qty.HeaderText = "Quantity"
        Me.Qty.Name = "Qty"
        Me.Qty.Width = 60
        '
        'UPrice
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.UPrice.DefaultCellStyle = DataGridViewCellStyle2
        Me.UPrice.HeaderText = "U.Price"
        Me.UPrice.Name = "UPrice"
        Me.UPrice.ReadOnly = True
        Me.UPrice.Width = 70
        '
        'TotalAmount
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.TotalAmount.DefaultCellStyle = DataGridViewCellStyle3
        Me.TotalAmount.HeaderText = "Total"
        Me.TotalAmount.Name = "TotalAmount"
        Me.TotalAmount.ReadOnly = True
        Me.TotalAmount.Width = 70
        '
        'Old
        '
        Me.Old.HeaderText = "Old Qnty"
        Me.Old.Name = "Old"
        Me.Old.Visible = False
        '
        'PID
        '
        Me.PID.HeaderText = "Product ID"
        Me.PID.Name = "PID"
        Me.PID.ReadOnly = True
        Me.PID.Width = 145
        '
        'StorageLocation
        '
        Me.StorageLocation.HeaderText = "Storage Location"
        Me.StorageLocation.Name = "StorageLocation"
        Me.StorageLocation.ReadOnly = True
        Me.StorageLocation.Width = 220
        '
        'StockinHands
        '
        Me.StockinHands.HeaderText = "Stock In Hands"
        Me.StockinHands.Name = "StockinHands"
        Me.StockinHands.ReadOnly = True
        Me.StockinHands.Width = 106
        '
        'StockAfterSales
        '
        Me.StockAfterSales.HeaderText = "Stock After Sales"
        Me.StockAfterSales.Name = "StockAfterSales"
        Me.StockAfterSales.ReadOnly = True
        Me.StockAfterSales.Width = 120
        '
        'VendorName
        '
        Me.VendorName.HeaderText = "Vendor ID"
        Me.VendorName.Name = "VendorName"
        Me.VendorName.ReadOnly = True
        Me.VendorName.Width = 200
        '
        'CostPrice
        '
        Me.CostPrice.HeaderText = "Cost Price"
        Me.CostPrice.Name = "CostPrice"
        Me.CostPrice.ReadOnly = True
        '
        'Art
        '
        Me.Art.HeaderText = "Art"
        Me.Art.Name = "Art"
        '
        'Qnty
        '
        Me.Qnty.HeaderText = "Qnty"
        Me.Qnty.Name = "Qnty"
        '
        'dgvStockView
        '
        Me.dgvStockView.AllowUserToAddRows = False
        Me.dgvStockView.AllowUserToDeleteRows = False
        Me.dgvStockView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvStockView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PID, Me.StorageLocation, Me.StockinHands, Me.StockAfterSales, Me.VendorName, Me.CostPrice})
        Me.dgvStockView.Location = New System.Drawing.Point(900, 560)
        Me.dgvStockView.Name = "dgvStockView"
        Me.dgvStockView.ReadOnly = True
        Me.dgvStockView.RowHeadersVisible = False
        Me.dgvStockView.Size = New System.Drawing.Size(25, 10)
        Me.dgvStockView.TabIndex = 20
        Me.dgvStockView.Visible = False
        '
        'dgvHoldArts
        '
        Me.dgvHoldArts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvHoldArts.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Art, Me.Qnty})
        Me.dgvHoldArts.Location = New System.Drawing.Point(901, 541)
        Me.dgvHoldArts.Name = "dgvHoldArts"
        Me.dgvHoldArts.Size = New System.Drawing.Size(19, 21)
        Me.dgvHoldArts.TabIndex = 21
        Me.dgvHoldArts.Visible = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.lblAmount)
        Me.Panel3.Controls.Add(Me.lblTotalAmount)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.txtDiscount)
        Me.Panel3.Controls.Add(Me.lblGT)
        Me.Panel3.Controls.Add(Me.lblGrandTotal)
        Me.Panel3.Controls.Add(Me.cmdRefresh)
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Location = New System.Drawing.Point(560, 492)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(370, 80)
        Me.Panel3.TabIndex = 11
        '
        'lblAmount
        '
        Me.lblAmount.AutoSize = True
        Me.lblAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmount.Location = New System.Drawing.Point(5, 5)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.TabIndex = 0
        Me.lblAmount.Text = "Total Value:"
        '
        'lblTotalAmount
        '
        Me.lblTotalAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalAmount.Location = New System.Drawing.Point(130, 5)
        Me.lblTotalAmount.Name = "lblTotalAmount"
        Me.lblTotalAmount.Size = New System.Drawing.Size(115, 19)
        Me.lblTotalAmount.TabIndex = 1
        Me.lblTotalAmount.Text = "0.00"
        Me.lblTotalAmount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(5, 29)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Discount:"
        '
        'txtDiscount
        '
        Me.txtDiscount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDiscount.Location = New System.Drawing.Point(145, 27)
        Me.txtDiscount.Name = "txtDiscount"
        Me.txtDiscount.Size = New System.Drawing.Size(100, 22)
        Me.txtDiscount.TabIndex = 3
        Me.txtDiscount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblGT
        '
        Me.lblGT.AutoSize = True
        Me.lblGT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGT.Location = New System.Drawing.Point(5, 54)
        Me.lblGT.Name = "lblGT"
        Me.lblGT.TabIndex = 4
        Me.lblGT.Text = "Grand Total:"
        Me.lblGT.ForeColor = System.Drawing.Color.Maroon
        '
        'lblGrandTotal
        '
        Me.lblGrandTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrandTotal.ForeColor = System.Drawing.Color.Maroon
        Me.lblGrandTotal.Location = New System.Drawing.Point(130, 54)
        Me.lblGrandTotal.Name = "lblGrandTotal"
        Me.lblGrandTotal.Size = New System.Drawing.Size(115, 19)
        Me.lblGrandTotal.TabIndex = 5
        Me.lblGrandTotal.Text = "0.00"
        Me.lblGrandTotal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmdRefresh
        '
        Me.cmdRefresh.Enabled = False
        Me.cmdRefresh.Image = CType(resources.GetObject("cmdRefresh.Image"), System.Drawing.Image)
        Me.cmdRefresh.Location = New System.Drawing.Point(320, 20)
        Me.cmdRefresh.Name = "cmdRefresh"
        Me.cmdRefresh.Size = New System.Drawing.Size(39, 34)
        Me.cmdRefresh.TabIndex = 6
        Me.cmdRefresh.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label9)
        Me.Panel4.Controls.Add(Me.txtNoOfItems)
        Me.Panel4.Controls.Add(Me.Label6)
        Me.Panel4.Controls.Add(Me.txtReceived)
        Me.Panel4.Controls.Add(Me.Label8)
        Me.Panel4.Controls.Add(Me.txtBalanceDue)
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Location = New System.Drawing.Point(12, 492)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(540, 80)
        Me.Panel4.TabIndex = 12
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(5, 5)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "No. of Items"
        '
        'txtNoOfItems
        '
        Me.txtNoOfItems.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNoOfItems.Location = New System.Drawing.Point(140, 3)
        Me.txtNoOfItems.Name = "txtNoOfItems"
        Me.txtNoOfItems.Size = New System.Drawing.Size(80, 22)
        Me.txtNoOfItems.TabIndex = 1
        Me.txtNoOfItems.ReadOnly = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(5, 29)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Amount Received"
        '
        'txtReceived
        '
        Me.txtReceived.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReceived.Location = New System.Drawing.Point(140, 27)
        Me.txtReceived.Name = "txtReceived"
        Me.txtReceived.Size = New System.Drawing.Size(120, 22)
        Me.txtReceived.TabIndex = 3
        Me.txtReceived.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(5, 54)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "Balance Due"
        '
        'txtBalanceDue
        '
        Me.txtBalanceDue.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalanceDue.Location = New System.Drawing.Point(140, 51)
        Me.txtBalanceDue.Name = "txtBalanceDue"
        Me.txtBalanceDue.Size = New System.Drawing.Size(120, 22)
        Me.txtBalanceDue.TabIndex = 5
        Me.txtBalanceDue.ReadOnly = True
        Me.txtBalanceDue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkDirectSales
        '
        Me.chkDirectSales.AutoSize = True
        Me.chkDirectSales.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDirectSales.ForeColor = System.Drawing.Color.Maroon
        Me.chkDirectSales.Location = New System.Drawing.Point(12, 585)
        Me.chkDirectSales.Name = "chkDirectSales"
        Me.chkDirectSales.Size = New System.Drawing.Size(380, 20)
        Me.chkDirectSales.TabIndex = 13
        Me.chkDirectSales.Text = "This is a Direct-Sales Invoice.  Do not deduct from my stock."
        Me.chkDirectSales.UseVisualStyleBackColor = True
        '
        'cmdPrint
        '
        Me.cmdPrint.Location = New System.Drawing.Point(833, 579)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(97, 31)
        Me.cmdPrint.TabIndex = 14
        Me.cmdPrint.Text = "Print"
        Me.cmdPrint.UseVisualStyleBackColor = True
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 12
        Me.LineShape1.X2 = 930
        Me.LineShape1.Y1 = 1
        Me.LineShape1.Y2 = 1
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 12
        Me.LineShape2.X2 = 930
        Me.LineShape2.Y1 = 4
        Me.LineShape2.Y2 = 4
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 44)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(943, 6)
        Me.ShapeContainer1.TabIndex = 22
        Me.ShapeContainer1.TabStop = False
        '
        'bsUpdPriceSellingRR
        '
        Me.bsUpdPriceSellingRR.DataMember = "tblArticles"
        Me.bsUpdPriceSellingRR.DataSource = Me.DsUpdPriceSellingRR
        '
        'DsUpdPriceSellingRR
        '
        Me.DsUpdPriceSellingRR.DataSetName = "dsUpdPriceSellingRR"
        Me.DsUpdPriceSellingRR.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taUpdPriceSellingRR
        '
        Me.taUpdPriceSellingRR.ClearBeforeFill = True
        '
        'bsGetArticleInfoInvNowRR
        '
        Me.bsGetArticleInfoInvNowRR.DataMember = "tblArticles"
        Me.bsGetArticleInfoInvNowRR.DataSource = Me.DsGetArticleInfoInvNowRR
        '
        'DsGetArticleInfoInvNowRR
        '
        Me.DsGetArticleInfoInvNowRR.DataSetName = "dsGetArticleInfoInvNowRR"
        Me.DsGetArticleInfoInvNowRR.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetArticleInfoInvNowRR
        '
        Me.taGetArticleInfoInvNowRR.ClearBeforeFill = True
        '
        'bsPickLastInvNoRR
        '
        Me.bsPickLastInvNoRR.DataMember = "tblLastInvNo"
        Me.bsPickLastInvNoRR.DataSource = Me.DsPickLastInvNoRR
        '
        'DsPickLastInvNoRR
        '
        Me.DsPickLastInvNoRR.DataSetName = "dsPickLastInvNoRR"
        Me.DsPickLastInvNoRR.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taPickLastInvNoRR
        '
        Me.taPickLastInvNoRR.ClearBeforeFill = True
        '
        'bsGetMyInfoRR
        '
        Me.bsGetMyInfoRR.DataMember = "tblPreferences"
        Me.bsGetMyInfoRR.DataSource = Me.DsGetMyInfoRR
        '
        'DsGetMyInfoRR
        '
        Me.DsGetMyInfoRR.DataSetName = "dsGetMyInfoRR"
        Me.DsGetMyInfoRR.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetMyInfoRR
        '
        Me.taGetMyInfoRR.ClearBeforeFill = True
        '
        'bsSavePaymentRecRR
        '
        Me.bsSavePaymentRecRR.DataMember = "tblInvPayments"
        Me.bsSavePaymentRecRR.DataSource = Me.DsSavePaymentRecRR
        '
        'DsSavePaymentRecRR
        '
        Me.DsSavePaymentRecRR.DataSetName = "dsSavePaymentRecRR"
        Me.DsSavePaymentRecRR.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taSavePaymentRecRR
        '
        Me.taSavePaymentRecRR.ClearBeforeFill = True
        '
        'bsSaveInvSummaryRR
        '
        Me.bsSaveInvSummaryRR.DataMember = "tblInvSummary"
        Me.bsSaveInvSummaryRR.DataSource = Me.DsSaveInvSummaryRR
        '
        'DsSaveInvSummaryRR
        '
        Me.DsSaveInvSummaryRR.DataSetName = "dsSaveInvSummaryRR"
        Me.DsSaveInvSummaryRR.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taSaveInvSummaryRR
        '
        Me.taSaveInvSummaryRR.ClearBeforeFill = True
        '
        'bsSaveInvRR
        '
        Me.bsSaveInvRR.DataMember = "tblInvoices"
        Me.bsSaveInvRR.DataSource = Me.DsSaveInvRR
        '
        'DsSaveInvRR
        '
        Me.DsSaveInvRR.DataSetName = "dsSaveInvRR"
        Me.DsSaveInvRR.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taSaveInvRR
        '
        Me.taSaveInvRR.ClearBeforeFill = True
        '
        'bsGetCustomerInfoRR
        '
        Me.bsGetCustomerInfoRR.DataMember = "tblCustomer"
        Me.bsGetCustomerInfoRR.DataSource = Me.DsGetCustomerInfoRR
        '
        'DsGetCustomerInfoRR
        '
        Me.DsGetCustomerInfoRR.DataSetName = "dsGetCustomerInfoRR"
        Me.DsGetCustomerInfoRR.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetCustomerInfoRR
        '
        Me.taGetCustomerInfoRR.ClearBeforeFill = True
        '
        'bsGetCustInfoRR
        '
        Me.bsGetCustInfoRR.DataMember = "tblCustomer"
        Me.bsGetCustInfoRR.DataSource = Me.DsGetCustInfoRR
        '
        'DsGetCustInfoRR
        '
        Me.DsGetCustInfoRR.DataSetName = "dsGetCustInfoRR"
        Me.DsGetCustInfoRR.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetCustInfoRR
        '
        Me.taGetCustInfoRR.ClearBeforeFill = True
        '
        'bsGetinvoiceNoRet
        '
        Me.bsGetinvoiceNoRet.DataMember = "tblInvSummary"
        Me.bsGetinvoiceNoRet.DataSource = Me.DsGetinvoiceNoRet
        '
        'DsGetinvoiceNoRet
        '
        Me.DsGetinvoiceNoRet.DataSetName = "dsGetinvoiceNoRet"
        Me.DsGetinvoiceNoRet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetinvoiceNoRet
        '
        Me.taGetinvoiceNoRet.ClearBeforeFill = True
        '
        'bsGetAllArtsRR
        '
        Me.bsGetAllArtsRR.DataMember = "tblArticles"
        Me.bsGetAllArtsRR.DataSource = Me.DsGetAllArtsRR
        '
        'DsGetAllArtsRR
        '
        Me.DsGetAllArtsRR.DataSetName = "dsGetAllArtsRR"
        Me.DsGetAllArtsRR.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetAllArtsRR
        '
        Me.taGetAllArtsRR.ClearBeforeFill = True
        '
        'bsGetArticleDataRR
        '
        Me.bsGetArticleDataRR.DataMember = "tblArticles"
        Me.bsGetArticleDataRR.DataSource = Me.DsGetArticleDataRR
        '
        'DsGetArticleDataRR
        '
        Me.DsGetArticleDataRR.DataSetName = "dsGetArticleDataRR"
        Me.DsGetArticleDataRR.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetArticleDataRR
        '
        Me.taGetArticleDataRR.ClearBeforeFill = True
        '
        'bsGetLastInvRetail
        '
        Me.bsGetLastInvRetail.DataMember = "tblLastInvNoRet"
        Me.bsGetLastInvRetail.DataSource = Me.DsGetLastInvRetail
        '
        'DsGetLastInvRetail
        '
        Me.DsGetLastInvRetail.DataSetName = "dsGetLastInvRetail"
        Me.DsGetLastInvRetail.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetLastInvRetail
        '
        Me.taGetLastInvRetail.ClearBeforeFill = True
        '
        'bsGetPicBytes
        '
        Me.bsGetPicBytes.DataMember = "tblArticles"
        Me.bsGetPicBytes.DataSource = Me.DsGetPicBytes
        '
        'DsGetPicBytes
        '
        Me.DsGetPicBytes.DataSetName = "dsGetPicBytes"
        Me.DsGetPicBytes.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetPicBytes
        '
        Me.taGetPicBytes.ClearBeforeFill = True
        '
        'frmInvoiceRetail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(943, 613)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.chkDirectSales)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.dgvHoldArts)
        Me.Controls.Add(Me.dgvStockView)
        Me.Controls.Add(Me.dgvInvoice)
        Me.Controls.Add(Me.picProdPic)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.dpkInv)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtInvNo)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblSalesMode)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.lblMyCoName)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmInvoiceRetail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inventory Manager - Retail Billing"
        CType(Me.dgvInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvStockView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvHoldArts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSelectBuyer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picProdPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.bsGetinvoiceNoRR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsGetinvoiceNoRRR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsUpdPriceSellingRR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsUpdPriceSellingRR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsGetArticleInfoInvNowRR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetArticleInfoInvNowRR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPickLastInvNoRR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPickLastInvNoRR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsGetMyInfoRR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetMyInfoRR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsSavePaymentRecRR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSavePaymentRecRR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsSaveInvSummaryRR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSaveInvSummaryRR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsSaveInvRR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSaveInvRR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsGetCustomerInfoRR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetCustomerInfoRR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsGetCustInfoRR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetCustInfoRR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsGetinvoiceNoRet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetinvoiceNoRet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsGetAllArtsRR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetAllArtsRR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsGetArticleDataRR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetArticleDataRR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsGetLastInvRetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetLastInvRetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsGetPicBytes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetPicBytes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
