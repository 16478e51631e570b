Namespace Inventory_Manager
Partial Class frmInvoices
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInvoices))
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.cmdRefresh = New System.Windows.Forms.Button
        Me.lblGrandTotal = New System.Windows.Forms.Label
        Me.lblGT = New System.Windows.Forms.Label
        Me.lblTotalAmount = New System.Windows.Forms.Label
        Me.lblAmount = New System.Windows.Forms.Label
        Me.cmdSave = New System.Windows.Forms.Button
        Me.dgvInvoice = New System.Windows.Forms.DataGridView
        Me.Serial = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProductID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Description = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Category = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Qty = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UPrice = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TotalAmount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Old = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.lblThree = New System.Windows.Forms.Label
        Me.lblFour = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.lblOne = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblTwo = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.lblFive = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.lblSix = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.dgvStockView = New System.Windows.Forms.DataGridView
        Me.PID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StorageLocation = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StockinHands = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StockAfterSales = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VendorName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CostPrice = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtNotesOnInv = New System.Windows.Forms.TextBox
        Me.rsReminder = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.cmdProductReminder = New System.Windows.Forms.Button
        Me.cmdCustomerReminder = New System.Windows.Forms.Button
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtInvNo = New System.Windows.Forms.TextBox
        Me.dpkInv = New System.Windows.Forms.DateTimePicker
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblCustomerID = New System.Windows.Forms.Label
        Me.tmrReminder = New System.Windows.Forms.Timer(Me.components)
        Me.tmrMakeVisible = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdShippingAddress = New System.Windows.Forms.Button
        Me.txtPaymentTerm = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtDeliveryTerm = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblCreditLimit = New System.Windows.Forms.Label
        Me.cmdCustomer = New System.Windows.Forms.Button
        Me.bsGetinvoiceNo = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetinvoiceNo = New Inventory_Manager.dsGetinvoiceNo
        Me.taGetinvoiceNo = New Inventory_Manager.dsGetinvoiceNoTableAdapters.tblInvSummaryTableAdapter
        Me.bsGetMyInfo = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetMyInfo = New Inventory_Manager.dsGetMyInfo
        Me.taGetMyInfo = New Inventory_Manager.dsGetMyInfoTableAdapters.tblPreferencesTableAdapter
        Me.bsGetInvForEdit = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetInvForEdit = New Inventory_Manager.dsGetInvForEdit
        Me.taGetInvForEdit = New Inventory_Manager.dsGetInvForEditTableAdapters.tblInvoicesTableAdapter
        Me.bsUpdPriceSelling = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsUpdPriceSelling = New Inventory_Manager.dsUpdPriceSelling
        Me.taUpdPriceSelling = New Inventory_Manager.dsUpdPriceSellingTableAdapters.tblArticlesTableAdapter
        Me.bsGetCustInfo = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetCustInfo = New Inventory_Manager.dsGetCustInfo
        Me.taGetCustInfo = New Inventory_Manager.dsGetCustInfoTableAdapters.tblCustomerTableAdapter
        Me.cmsInvoice = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.InsertRowAfterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InsdertRowBeforeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.DeleteRowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.bsSaveInvSummary = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsSaveInvSummary = New Inventory_Manager.dsSaveInvSummary
        Me.taSaveInvSummary = New Inventory_Manager.dsSaveInvSummaryTableAdapters.tblInvSummaryTableAdapter
        Me.bsSavePaymentRec = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsSavePaymentRec = New Inventory_Manager.dsSavePaymentRec
        Me.taSavePaymentRec = New Inventory_Manager.dsSavePaymentRecTableAdapters.tblInvPaymentsTableAdapter
        Me.bsGetCustomerInfo = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetCustomerInfo = New Inventory_Manager.dsGetCustomerInfo
        Me.taGetCustomerInfo = New Inventory_Manager.dsGetCustomerInfoTableAdapters.tblCustomerTableAdapter
        Me.picWarning = New System.Windows.Forms.PictureBox
        Me.bsPickLastInvNo = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsPickLastInvNo = New Inventory_Manager.dsPickLastInvNo
        Me.taPickLastInvNo = New Inventory_Manager.dsPickLastInvNoTableAdapters.tblLastInvNoTableAdapter
        Me.bsGetArticleInfoInvNow = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetArticleInfoInvNow = New Inventory_Manager.dsGetArticleInfoInvNow
        Me.taGetArticleInfoInvNow = New Inventory_Manager.dsGetArticleInfoInvNowTableAdapters.tblArticlesTableAdapter
        Me.bsGetArticleInfoInv = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetArticleInfoInv = New Inventory_Manager.dsGetArticleInfoInv
        Me.taGetArticleInfoInv = New Inventory_Manager.dsGetArticleInfoInvTableAdapters.tblArticlesTableAdapter
        Me.txtDiscount = New System.Windows.Forms.TextBox
        Me.bsGetInvForEditNow = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetInvForEditNow = New Inventory_Manager.dsGetInvForEditNow
        Me.taGetInvForEditNow = New Inventory_Manager.dsGetInvForEditNowTableAdapters.tblInvoicesTableAdapter
        Me.bsSaveInv = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsSaveInv = New Inventory_Manager.dsSaveInv
        Me.taSaveInv = New Inventory_Manager.dsSaveInvTableAdapters.tblInvoicesTableAdapter
        Me.Label3 = New System.Windows.Forms.Label
        Me.chkDirectSales = New System.Windows.Forms.CheckBox
        Me.lblCustomer = New System.Windows.Forms.Label
        Me.picSelectBuyer = New System.Windows.Forms.PictureBox
        Me.dgvHoldArts = New System.Windows.Forms.DataGridView
        Me.Art = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Qnty = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cmdPrint = New System.Windows.Forms.Button
        CType(Me.dgvInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgvStockView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.bsGetinvoiceNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetinvoiceNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGetMyInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetMyInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGetInvForEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetInvForEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsUpdPriceSelling, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsUpdPriceSelling, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGetCustInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetCustInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsInvoice.SuspendLayout()
        CType(Me.bsSaveInvSummary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSaveInvSummary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsSavePaymentRec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSavePaymentRec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGetCustomerInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetCustomerInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picWarning, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPickLastInvNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPickLastInvNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGetArticleInfoInvNow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetArticleInfoInvNow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGetArticleInfoInv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetArticleInfoInv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGetInvForEditNow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetInvForEditNow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsSaveInv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSaveInv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSelectBuyer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvHoldArts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdRefresh
        '
        Me.cmdRefresh.Enabled = False
        Me.cmdRefresh.Image = CType(resources.GetObject("cmdRefresh.Image"), System.Drawing.Image)
        Me.cmdRefresh.Location = New System.Drawing.Point(887, 501)
        Me.cmdRefresh.Name = "cmdRefresh"
        Me.cmdRefresh.Size = New System.Drawing.Size(39, 34)
        Me.cmdRefresh.TabIndex = 58
        Me.cmdRefresh.UseVisualStyleBackColor = True
        '
        'lblGrandTotal
        '
        Me.lblGrandTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrandTotal.ForeColor = System.Drawing.Color.Maroon
        Me.lblGrandTotal.Location = New System.Drawing.Point(769, 558)
        Me.lblGrandTotal.Name = "lblGrandTotal"
        Me.lblGrandTotal.Size = New System.Drawing.Size(108, 19)
        Me.lblGrandTotal.TabIndex = 56
        Me.lblGrandTotal.Text = "0.00"
        Me.lblGrandTotal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGT
        '
        Me.lblGT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGT.ForeColor = System.Drawing.Color.Maroon
        Me.lblGT.Location = New System.Drawing.Point(673, 558)
        Me.lblGT.Name = "lblGT"
        Me.lblGT.Size = New System.Drawing.Size(90, 19)
        Me.lblGT.TabIndex = 55
        Me.lblGT.Text = "Grand Total:"
        '
        'lblTotalAmount
        '
        Me.lblTotalAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalAmount.Location = New System.Drawing.Point(766, 504)
        Me.lblTotalAmount.Name = "lblTotalAmount"
        Me.lblTotalAmount.Size = New System.Drawing.Size(115, 22)
        Me.lblTotalAmount.TabIndex = 51
        Me.lblTotalAmount.Text = "0.00"
        Me.lblTotalAmount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAmount
        '
        Me.lblAmount.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAmount.AutoSize = True
        Me.lblAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmount.Location = New System.Drawing.Point(673, 507)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Size = New System.Drawing.Size(90, 16)
        Me.lblAmount.TabIndex = 50
        Me.lblAmount.Text = "Total Amount:"
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(839, 579)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(89, 31)
        Me.cmdSave.TabIndex = 44
        Me.cmdSave.Text = "Save"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'dgvInvoice
        '
        Me.dgvInvoice.AllowUserToAddRows = False
        Me.dgvInvoice.AllowUserToResizeRows = False
        Me.dgvInvoice.BackgroundColor = System.Drawing.SystemColors.Info
        Me.dgvInvoice.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvInvoice.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Serial, Me.ProductID, Me.Column1, Me.Description, Me.Category, Me.Qty, Me.UPrice, Me.TotalAmount, Me.Old})
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvInvoice.DefaultCellStyle = DataGridViewCellStyle9
        Me.dgvInvoice.Location = New System.Drawing.Point(13, 195)
        Me.dgvInvoice.MultiSelect = False
        Me.dgvInvoice.Name = "dgvInvoice"
        Me.dgvInvoice.RowHeadersWidth = 25
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        Me.dgvInvoice.RowsDefaultCellStyle = DataGridViewCellStyle8
        Me.dgvInvoice.RowTemplate.Height = 24
        Me.dgvInvoice.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvInvoice.Size = New System.Drawing.Size(915, 300)
        Me.dgvInvoice.TabIndex = 41
        '
        'Serial
        '
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Gray
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        Me.Serial.DefaultCellStyle = DataGridViewCellStyle1
        Me.Serial.HeaderText = "Sr#"
        Me.Serial.Name = "Serial"
        Me.Serial.ReadOnly = True
        Me.Serial.Width = 40
        '
        'ProductID
        '
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ProductID.DefaultCellStyle = DataGridViewCellStyle3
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
        Me.Description.Width = 330
        '
        'Category
        '
        Me.Category.HeaderText = "Group"
        Me.Category.Name = "Category"
        Me.Category.ReadOnly = True
        Me.Category.Width = 90
        '
        'Qty
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Qty.DefaultCellStyle = DataGridViewCellStyle4
        Me.Qty.HeaderText = "Quantity"
        Me.Qty.Name = "Qty"
        Me.Qty.Width = 60
        '
        'UPrice
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.UPrice.DefaultCellStyle = DataGridViewCellStyle5
        Me.UPrice.HeaderText = "U.Price"
        Me.UPrice.Name = "UPrice"
        Me.UPrice.ReadOnly = True
        Me.UPrice.Width = 70
        '
        'TotalAmount
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.TotalAmount.DefaultCellStyle = DataGridViewCellStyle6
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
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.lblThree)
        Me.GroupBox1.Controls.Add(Me.lblFour)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.lblOne)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.lblTwo)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.lblFive)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.lblSix)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox1.Location = New System.Drawing.Point(5, 66)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(872, 66)
        Me.GroupBox1.TabIndex = 64
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Stock Position"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(386, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(133, 17)
        Me.Label6.TabIndex = 107
        Me.Label6.Text = "Stock After Sales"
        '
        'lblThree
        '
        Me.lblThree.BackColor = System.Drawing.Color.Black
        Me.lblThree.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblThree.ForeColor = System.Drawing.Color.White
        Me.lblThree.Location = New System.Drawing.Point(225, 42)
        Me.lblThree.Name = "lblThree"
        Me.lblThree.Size = New System.Drawing.Size(109, 14)
        Me.lblThree.TabIndex = 94
        Me.lblThree.Text = "0"
        Me.lblThree.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblFour
        '
        Me.lblFour.BackColor = System.Drawing.Color.Black
        Me.lblFour.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFour.ForeColor = System.Drawing.Color.White
        Me.lblFour.Location = New System.Drawing.Point(389, 42)
        Me.lblFour.Name = "lblFour"
        Me.lblFour.Size = New System.Drawing.Size(130, 14)
        Me.lblFour.TabIndex = 95
        Me.lblFour.Text = "0"
        Me.lblFour.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(784, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(82, 17)
        Me.Label7.TabIndex = 106
        Me.Label7.Text = "Cost Price"
        '
        'lblOne
        '
        Me.lblOne.BackColor = System.Drawing.Color.Black
        Me.lblOne.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOne.ForeColor = System.Drawing.Color.White
        Me.lblOne.Location = New System.Drawing.Point(16, 42)
        Me.lblOne.Name = "lblOne"
        Me.lblOne.Size = New System.Drawing.Size(101, 16)
        Me.lblOne.TabIndex = 96
        Me.lblOne.Text = "ID"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(561, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 17)
        Me.Label8.TabIndex = 105
        Me.Label8.Text = "Vendor ID"
        '
        'lblTwo
        '
        Me.lblTwo.BackColor = System.Drawing.Color.Black
        Me.lblTwo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTwo.ForeColor = System.Drawing.Color.White
        Me.lblTwo.Location = New System.Drawing.Point(123, 42)
        Me.lblTwo.Name = "lblTwo"
        Me.lblTwo.Size = New System.Drawing.Size(96, 16)
        Me.lblTwo.TabIndex = 97
        Me.lblTwo.Text = "Store"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(217, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(117, 17)
        Me.Label9.TabIndex = 104
        Me.Label9.Text = "Stock in Hands"
        '
        'lblFive
        '
        Me.lblFive.BackColor = System.Drawing.Color.Black
        Me.lblFive.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFive.ForeColor = System.Drawing.Color.White
        Me.lblFive.Location = New System.Drawing.Point(562, 42)
        Me.lblFive.Name = "lblFive"
        Me.lblFive.Size = New System.Drawing.Size(191, 16)
        Me.lblFive.TabIndex = 99
        Me.lblFive.Text = "Vendor ID:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(123, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(47, 17)
        Me.Label10.TabIndex = 103
        Me.Label10.Text = "Store"
        '
        'lblSix
        '
        Me.lblSix.BackColor = System.Drawing.Color.Black
        Me.lblSix.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSix.ForeColor = System.Drawing.Color.White
        Me.lblSix.Location = New System.Drawing.Point(788, 42)
        Me.lblSix.Name = "lblSix"
        Me.lblSix.Size = New System.Drawing.Size(69, 16)
        Me.lblSix.TabIndex = 100
        Me.lblSix.Text = "Cost Price"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(13, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(84, 17)
        Me.Label11.TabIndex = 102
        Me.Label11.Text = "Product ID"
        '
        'dgvStockView
        '
        Me.dgvStockView.AllowUserToAddRows = False
        Me.dgvStockView.AllowUserToDeleteRows = False
        Me.dgvStockView.AllowUserToOrderColumns = True
        Me.dgvStockView.AllowUserToResizeRows = False
        Me.dgvStockView.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.dgvStockView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvStockView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PID, Me.StorageLocation, Me.StockinHands, Me.StockAfterSales, Me.VendorName, Me.CostPrice})
        Me.dgvStockView.Location = New System.Drawing.Point(709, 4)
        Me.dgvStockView.Name = "dgvStockView"
        Me.dgvStockView.ReadOnly = True
        Me.dgvStockView.RowHeadersVisible = False
        Me.dgvStockView.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgvStockView.Size = New System.Drawing.Size(25, 10)
        Me.dgvStockView.TabIndex = 19
        Me.dgvStockView.Visible = False
        '
        'PID
        '
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.Black
        Me.PID.DefaultCellStyle = DataGridViewCellStyle14
        Me.PID.HeaderText = "Product ID"
        Me.PID.Name = "PID"
        Me.PID.ReadOnly = True
        Me.PID.Width = 145
        '
        'StorageLocation
        '
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.Color.Black
        Me.StorageLocation.DefaultCellStyle = DataGridViewCellStyle15
        Me.StorageLocation.HeaderText = "Storage Location"
        Me.StorageLocation.Name = "StorageLocation"
        Me.StorageLocation.ReadOnly = True
        Me.StorageLocation.Width = 220
        '
        'StockinHands
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle10.NullValue = "0"
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.Black
        Me.StockinHands.DefaultCellStyle = DataGridViewCellStyle10
        Me.StockinHands.HeaderText = "Stock In Hands"
        Me.StockinHands.Name = "StockinHands"
        Me.StockinHands.ReadOnly = True
        Me.StockinHands.Width = 106
        '
        'StockAfterSales
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.Color.Black
        Me.StockAfterSales.DefaultCellStyle = DataGridViewCellStyle18
        Me.StockAfterSales.HeaderText = "Stock After Sales"
        Me.StockAfterSales.Name = "StockAfterSales"
        Me.StockAfterSales.ReadOnly = True
        Me.StockAfterSales.Width = 120
        '
        'VendorName
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.Color.Black
        Me.VendorName.DefaultCellStyle = DataGridViewCellStyle19
        Me.VendorName.HeaderText = "Vendor ID"
        Me.VendorName.Name = "VendorName"
        Me.VendorName.ReadOnly = True
        Me.VendorName.Width = 200
        '
        'CostPrice
        '
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.Color.Black
        Me.CostPrice.DefaultCellStyle = DataGridViewCellStyle20
        Me.CostPrice.HeaderText = "Cost Price"
        Me.CostPrice.Name = "CostPrice"
        Me.CostPrice.ReadOnly = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtNotesOnInv)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox3.Location = New System.Drawing.Point(5, 125)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(872, 70)
        Me.GroupBox3.TabIndex = 66
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Remarks to be shown on Invoice"
        '
        'txtNotesOnInv
        '
        Me.txtNotesOnInv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNotesOnInv.Location = New System.Drawing.Point(8, 13)
        Me.txtNotesOnInv.MaxLength = 249
        Me.txtNotesOnInv.Multiline = True
        Me.txtNotesOnInv.Name = "txtNotesOnInv"
        Me.txtNotesOnInv.Size = New System.Drawing.Size(858, 51)
        Me.txtNotesOnInv.TabIndex = 64
        '
        'rsReminder
        '
        Me.rsReminder.BorderWidth = 2
        Me.rsReminder.Location = New System.Drawing.Point(879, 122)
        Me.rsReminder.Name = "rsReminder"
        Me.rsReminder.Size = New System.Drawing.Size(46, 71)
        '
        'cmdProductReminder
        '
        Me.cmdProductReminder.Enabled = False
        Me.cmdProductReminder.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdProductReminder.Image = CType(resources.GetObject("cmdProductReminder.Image"), System.Drawing.Image)
        Me.cmdProductReminder.Location = New System.Drawing.Point(883, 158)
        Me.cmdProductReminder.Name = "cmdProductReminder"
        Me.cmdProductReminder.Size = New System.Drawing.Size(37, 32)
        Me.cmdProductReminder.TabIndex = 71
        Me.cmdProductReminder.UseVisualStyleBackColor = True
        '
        'cmdCustomerReminder
        '
        Me.cmdCustomerReminder.Enabled = False
        Me.cmdCustomerReminder.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdCustomerReminder.Image = CType(resources.GetObject("cmdCustomerReminder.Image"), System.Drawing.Image)
        Me.cmdCustomerReminder.Location = New System.Drawing.Point(883, 124)
        Me.cmdCustomerReminder.Name = "cmdCustomerReminder"
        Me.cmdCustomerReminder.Size = New System.Drawing.Size(37, 36)
        Me.cmdCustomerReminder.TabIndex = 70
        Me.cmdCustomerReminder.UseVisualStyleBackColor = True
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.rsReminder})
        Me.ShapeContainer1.Size = New System.Drawing.Size(943, 613)
        Me.ShapeContainer1.TabIndex = 68
        Me.ShapeContainer1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(391, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 17)
        Me.Label1.TabIndex = 73
        Me.Label1.Text = "Invoice No."
        '
        'txtInvNo
        '
        Me.txtInvNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvNo.Location = New System.Drawing.Point(475, 2)
        Me.txtInvNo.MaxLength = 20
        Me.txtInvNo.Name = "txtInvNo"
        Me.txtInvNo.Size = New System.Drawing.Size(204, 23)
        Me.txtInvNo.TabIndex = 74
        '
        'dpkInv
        '
        Me.dpkInv.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dpkInv.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dpkInv.Location = New System.Drawing.Point(796, 3)
        Me.dpkInv.Name = "dpkInv"
        Me.dpkInv.Size = New System.Drawing.Size(136, 23)
        Me.dpkInv.TabIndex = 75
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(740, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 17)
        Me.Label2.TabIndex = 76
        Me.Label2.Text = "Dated:"
        '
        'lblCustomerID
        '
        Me.lblCustomerID.BackColor = System.Drawing.Color.Black
        Me.lblCustomerID.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustomerID.ForeColor = System.Drawing.Color.White
        Me.lblCustomerID.Location = New System.Drawing.Point(101, 2)
        Me.lblCustomerID.Name = "lblCustomerID"
        Me.lblCustomerID.Size = New System.Drawing.Size(252, 30)
        Me.lblCustomerID.TabIndex = 77
        Me.lblCustomerID.Text = "Customer ID"
        '
        'tmrReminder
        '
        Me.tmrReminder.Interval = 400
        '
        'tmrMakeVisible
        '
        Me.tmrMakeVisible.Interval = 600
        '
        'cmdShippingAddress
        '
        Me.cmdShippingAddress.ForeColor = System.Drawing.Color.Navy
        Me.cmdShippingAddress.Image = CType(resources.GetObject("cmdShippingAddress.Image"), System.Drawing.Image)
        Me.cmdShippingAddress.Location = New System.Drawing.Point(543, 32)
        Me.cmdShippingAddress.Name = "cmdShippingAddress"
        Me.cmdShippingAddress.Size = New System.Drawing.Size(72, 31)
        Me.cmdShippingAddress.TabIndex = 78
        Me.cmdShippingAddress.UseVisualStyleBackColor = True
        '
        'txtPaymentTerm
        '
        Me.txtPaymentTerm.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPaymentTerm.Location = New System.Drawing.Point(207, 43)
        Me.txtPaymentTerm.MaxLength = 20
        Me.txtPaymentTerm.Name = "txtPaymentTerm"
        Me.txtPaymentTerm.Size = New System.Drawing.Size(121, 23)
        Me.txtPaymentTerm.TabIndex = 80
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(101, 46)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 17)
        Me.Label4.TabIndex = 79
        Me.Label4.Text = "Payment Term"
        '
        'txtDeliveryTerm
        '
        Me.txtDeliveryTerm.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDeliveryTerm.Location = New System.Drawing.Point(436, 40)
        Me.txtDeliveryTerm.MaxLength = 20
        Me.txtDeliveryTerm.Name = "txtDeliveryTerm"
        Me.txtDeliveryTerm.Size = New System.Drawing.Size(101, 23)
        Me.txtDeliveryTerm.TabIndex = 82
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(334, 46)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 17)
        Me.Label5.TabIndex = 81
        Me.Label5.Text = "Delivery Term"
        '
        'lblCreditLimit
        '
        Me.lblCreditLimit.BackColor = System.Drawing.Color.White
        Me.lblCreditLimit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCreditLimit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCreditLimit.ForeColor = System.Drawing.Color.Black
        Me.lblCreditLimit.Location = New System.Drawing.Point(621, 40)
        Me.lblCreditLimit.Name = "lblCreditLimit"
        Me.lblCreditLimit.Size = New System.Drawing.Size(250, 22)
        Me.lblCreditLimit.TabIndex = 83
        Me.lblCreditLimit.Text = "Available Limit"
        Me.lblCreditLimit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdCustomer
        '
        Me.cmdCustomer.Image = CType(resources.GetObject("cmdCustomer.Image"), System.Drawing.Image)
        Me.cmdCustomer.Location = New System.Drawing.Point(11, 4)
        Me.cmdCustomer.Name = "cmdCustomer"
        Me.cmdCustomer.Size = New System.Drawing.Size(83, 50)
        Me.cmdCustomer.TabIndex = 84
        Me.cmdCustomer.UseVisualStyleBackColor = True
        '
        'bsGetinvoiceNo
        '
        Me.bsGetinvoiceNo.DataMember = "tblInvSummary"
        Me.bsGetinvoiceNo.DataSource = Me.DsGetinvoiceNo
        '
        'DsGetinvoiceNo
        '
        Me.DsGetinvoiceNo.DataSetName = "dsGetinvoiceNo"
        Me.DsGetinvoiceNo.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetinvoiceNo
        '
        Me.taGetinvoiceNo.ClearBeforeFill = True
        '
        'bsGetMyInfo
        '
        Me.bsGetMyInfo.DataMember = "tblPreferences"
        Me.bsGetMyInfo.DataSource = Me.DsGetMyInfo
        '
        'DsGetMyInfo
        '
        Me.DsGetMyInfo.DataSetName = "dsGetMyInfo"
        Me.DsGetMyInfo.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetMyInfo
        '
        Me.taGetMyInfo.ClearBeforeFill = True
        '
        'bsGetInvForEdit
        '
        Me.bsGetInvForEdit.DataMember = "tblInvoices"
        Me.bsGetInvForEdit.DataSource = Me.DsGetInvForEdit
        '
        'DsGetInvForEdit
        '
        Me.DsGetInvForEdit.DataSetName = "dsGetInvForEdit"
        Me.DsGetInvForEdit.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetInvForEdit
        '
        Me.taGetInvForEdit.ClearBeforeFill = True
        '
        'bsUpdPriceSelling
        '
        Me.bsUpdPriceSelling.DataMember = "tblArticles"
        Me.bsUpdPriceSelling.DataSource = Me.DsUpdPriceSelling
        '
        'DsUpdPriceSelling
        '
        Me.DsUpdPriceSelling.DataSetName = "dsUpdPriceSelling"
        Me.DsUpdPriceSelling.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taUpdPriceSelling
        '
        Me.taUpdPriceSelling.ClearBeforeFill = True
        '
        'bsGetCustInfo
        '
        Me.bsGetCustInfo.DataMember = "tblCustomer"
        Me.bsGetCustInfo.DataSource = Me.DsGetCustInfo
        '
        'DsGetCustInfo
        '
        Me.DsGetCustInfo.DataSetName = "dsGetCustInfo"
        Me.DsGetCustInfo.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetCustInfo
        '
        Me.taGetCustInfo.ClearBeforeFill = True
        '
        'cmsInvoice
        '
        Me.cmsInvoice.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InsertRowAfterToolStripMenuItem, Me.InsdertRowBeforeToolStripMenuItem, Me.ToolStripSeparator1, Me.DeleteRowToolStripMenuItem})
        Me.cmsInvoice.Name = "cmsInvoice"
        Me.cmsInvoice.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.cmsInvoice.Size = New System.Drawing.Size(174, 76)
        '
        'InsertRowAfterToolStripMenuItem
        '
        Me.InsertRowAfterToolStripMenuItem.Name = "InsertRowAfterToolStripMenuItem"
        Me.InsertRowAfterToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.InsertRowAfterToolStripMenuItem.Text = "Insert Row After"
        '
        'InsdertRowBeforeToolStripMenuItem
        '
        Me.InsdertRowBeforeToolStripMenuItem.Name = "InsdertRowBeforeToolStripMenuItem"
        Me.InsdertRowBeforeToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.InsdertRowBeforeToolStripMenuItem.Text = "Insdert Row Before"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(170, 6)
        '
        'DeleteRowToolStripMenuItem
        '
        Me.DeleteRowToolStripMenuItem.Name = "DeleteRowToolStripMenuItem"
        Me.DeleteRowToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.DeleteRowToolStripMenuItem.Text = "Delete Row"
        '
        'bsSaveInvSummary
        '
        Me.bsSaveInvSummary.DataMember = "tblInvSummary"
        Me.bsSaveInvSummary.DataSource = Me.DsSaveInvSummary
        '
        'DsSaveInvSummary
        '
        Me.DsSaveInvSummary.DataSetName = "dsSaveInvSummary"
        Me.DsSaveInvSummary.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taSaveInvSummary
        '
        Me.taSaveInvSummary.ClearBeforeFill = True
        '
        'bsSavePaymentRec
        '
        Me.bsSavePaymentRec.DataMember = "tblInvPayments"
        Me.bsSavePaymentRec.DataSource = Me.DsSavePaymentRec
        '
        'DsSavePaymentRec
        '
        Me.DsSavePaymentRec.DataSetName = "dsSavePaymentRec"
        Me.DsSavePaymentRec.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taSavePaymentRec
        '
        Me.taSavePaymentRec.ClearBeforeFill = True
        '
        'bsGetCustomerInfo
        '
        Me.bsGetCustomerInfo.DataMember = "tblCustomer"
        Me.bsGetCustomerInfo.DataSource = Me.DsGetCustomerInfo
        '
        'DsGetCustomerInfo
        '
        Me.DsGetCustomerInfo.DataSetName = "dsGetCustomerInfo"
        Me.DsGetCustomerInfo.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetCustomerInfo
        '
        Me.taGetCustomerInfo.ClearBeforeFill = True
        '
        'picWarning
        '
        Me.picWarning.Enabled = False
        Me.picWarning.Image = CType(resources.GetObject("picWarning.Image"), System.Drawing.Image)
        Me.picWarning.InitialImage = CType(resources.GetObject("picWarning.InitialImage"), System.Drawing.Image)
        Me.picWarning.Location = New System.Drawing.Point(883, 32)
        Me.picWarning.Name = "picWarning"
        Me.picWarning.Size = New System.Drawing.Size(43, 34)
        Me.picWarning.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picWarning.TabIndex = 85
        Me.picWarning.TabStop = False
        '
        'bsPickLastInvNo
        '
        Me.bsPickLastInvNo.DataMember = "tblLastInvNo"
        Me.bsPickLastInvNo.DataSource = Me.DsPickLastInvNo
        '
        'DsPickLastInvNo
        '
        Me.DsPickLastInvNo.DataSetName = "dsPickLastInvNo"
        Me.DsPickLastInvNo.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taPickLastInvNo
        '
        Me.taPickLastInvNo.ClearBeforeFill = True
        '
        'bsGetArticleInfoInvNow
        '
        Me.bsGetArticleInfoInvNow.DataMember = "tblArticles"
        Me.bsGetArticleInfoInvNow.DataSource = Me.DsGetArticleInfoInvNow
        '
        'DsGetArticleInfoInvNow
        '
        Me.DsGetArticleInfoInvNow.DataSetName = "dsGetArticleInfoInvNow"
        Me.DsGetArticleInfoInvNow.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetArticleInfoInvNow
        '
        Me.taGetArticleInfoInvNow.ClearBeforeFill = True
        '
        'bsGetArticleInfoInv
        '
        Me.bsGetArticleInfoInv.DataMember = "tblArticles"
        Me.bsGetArticleInfoInv.DataSource = Me.DsGetArticleInfoInv
        '
        'DsGetArticleInfoInv
        '
        Me.DsGetArticleInfoInv.DataSetName = "dsGetArticleInfoInv"
        Me.DsGetArticleInfoInv.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetArticleInfoInv
        '
        Me.taGetArticleInfoInv.ClearBeforeFill = True
        '
        'txtDiscount
        '
        Me.txtDiscount.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDiscount.Location = New System.Drawing.Point(771, 523)
        Me.txtDiscount.MaxLength = 5
        Me.txtDiscount.Name = "txtDiscount"
        Me.txtDiscount.Size = New System.Drawing.Size(106, 23)
        Me.txtDiscount.TabIndex = 59
        Me.txtDiscount.Text = "0"
        Me.txtDiscount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'bsGetInvForEditNow
        '
        Me.bsGetInvForEditNow.DataMember = "tblInvoices"
        Me.bsGetInvForEditNow.DataSource = Me.DsGetInvForEditNow
        '
        'DsGetInvForEditNow
        '
        Me.DsGetInvForEditNow.DataSetName = "dsGetInvForEditNow"
        Me.DsGetInvForEditNow.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetInvForEditNow
        '
        Me.taGetInvForEditNow.ClearBeforeFill = True
        '
        'bsSaveInv
        '
        Me.bsSaveInv.DataMember = "tblInvoices"
        Me.bsSaveInv.DataSource = Me.DsSaveInv
        '
        'DsSaveInv
        '
        Me.DsSaveInv.DataSetName = "dsSaveInv"
        Me.DsSaveInv.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taSaveInv
        '
        Me.taSaveInv.ClearBeforeFill = True
        '
        'Label3
        '
        Me.Label3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(700, 530)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 16)
        Me.Label3.TabIndex = 86
        Me.Label3.Text = "Discount:"
        '
        'chkDirectSales
        '
        Me.chkDirectSales.AutoSize = True
        Me.chkDirectSales.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDirectSales.ForeColor = System.Drawing.Color.Maroon
        Me.chkDirectSales.Location = New System.Drawing.Point(11, 579)
        Me.chkDirectSales.Name = "chkDirectSales"
        Me.chkDirectSales.Size = New System.Drawing.Size(526, 28)
        Me.chkDirectSales.TabIndex = 87
        Me.chkDirectSales.Text = "This is a Direct-Sales Invoice.  Do not deduct from my stock."
        Me.chkDirectSales.UseVisualStyleBackColor = True
        '
        'lblCustomer
        '
        Me.lblCustomer.AutoSize = True
        Me.lblCustomer.BackColor = System.Drawing.Color.Black
        Me.lblCustomer.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustomer.ForeColor = System.Drawing.Color.White
        Me.lblCustomer.Location = New System.Drawing.Point(183, 8)
        Me.lblCustomer.Name = "lblCustomer"
        Me.lblCustomer.Size = New System.Drawing.Size(156, 24)
        Me.lblCustomer.TabIndex = 90
        Me.lblCustomer.Text = "Select Buyer First"
        Me.lblCustomer.Visible = False
        '
        'picSelectBuyer
        '
        Me.picSelectBuyer.Image = CType(resources.GetObject("picSelectBuyer.Image"), System.Drawing.Image)
        Me.picSelectBuyer.Location = New System.Drawing.Point(100, 2)
        Me.picSelectBuyer.Name = "picSelectBuyer"
        Me.picSelectBuyer.Size = New System.Drawing.Size(87, 40)
        Me.picSelectBuyer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSelectBuyer.TabIndex = 92
        Me.picSelectBuyer.TabStop = False
        Me.picSelectBuyer.Visible = False
        '
        'dgvHoldArts
        '
        Me.dgvHoldArts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvHoldArts.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Art, Me.Qnty})
        Me.dgvHoldArts.Location = New System.Drawing.Point(901, 541)
        Me.dgvHoldArts.Name = "dgvHoldArts"
        Me.dgvHoldArts.Size = New System.Drawing.Size(19, 21)
        Me.dgvHoldArts.TabIndex = 93
        Me.dgvHoldArts.Visible = False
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
        'cmdPrint
        '
        Me.cmdPrint.Location = New System.Drawing.Point(736, 579)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(97, 31)
        Me.cmdPrint.TabIndex = 94
        Me.cmdPrint.Text = "Print"
        Me.cmdPrint.UseVisualStyleBackColor = True
        '
        'frmInvoices
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(943, 613)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.dgvStockView)
        Me.Controls.Add(Me.dgvHoldArts)
        Me.Controls.Add(Me.picSelectBuyer)
        Me.Controls.Add(Me.lblCustomer)
        Me.Controls.Add(Me.chkDirectSales)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtDiscount)
        Me.Controls.Add(Me.picWarning)
        Me.Controls.Add(Me.cmdCustomer)
        Me.Controls.Add(Me.lblCreditLimit)
        Me.Controls.Add(Me.txtDeliveryTerm)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtPaymentTerm)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cmdShippingAddress)
        Me.Controls.Add(Me.lblCustomerID)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.dpkInv)
        Me.Controls.Add(Me.txtInvNo)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdProductReminder)
        Me.Controls.Add(Me.cmdCustomerReminder)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmdRefresh)
        Me.Controls.Add(Me.lblGrandTotal)
        Me.Controls.Add(Me.lblGT)
        Me.Controls.Add(Me.lblTotalAmount)
        Me.Controls.Add(Me.lblAmount)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.dgvInvoice)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmInvoices"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inventory Manager"
        CType(Me.dgvInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dgvStockView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.bsGetinvoiceNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetinvoiceNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsGetMyInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetMyInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsGetInvForEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetInvForEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsUpdPriceSelling, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsUpdPriceSelling, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsGetCustInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetCustInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsInvoice.ResumeLayout(False)
        CType(Me.bsSaveInvSummary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSaveInvSummary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsSavePaymentRec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSavePaymentRec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsGetCustomerInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetCustomerInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWarning, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPickLastInvNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPickLastInvNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsGetArticleInfoInvNow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetArticleInfoInvNow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsGetArticleInfoInv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetArticleInfoInv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsGetInvForEditNow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetInvForEditNow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsSaveInv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSaveInv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSelectBuyer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvHoldArts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
End Namespace
