Namespace Inventory_Manager
Partial Class frmMenu
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMenu))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ItmeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.VendorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ClientToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.PurchaseOrderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InvoiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.GoodsInSheetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NonPOGoodsInToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.POBasedGoodsInToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpeningStockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.SalesPurchaseReturnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.LadingPriceCalculatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MachinePartDetailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ProductsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.VendorToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.BuyersToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.PurchaseOrderToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.InvoiceToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ProductsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VendorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BuyersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.PurchaseOrdersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InvoicesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.StockStatusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FullReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ByArticleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ProductHistorySalesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GoodInRecordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ByProductIDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PONoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ProductHistoryPurcahasingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.AmountReceivableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InvoicePaymentTrackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AmountPayableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SynchronizedAccountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.SalesReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BankStatementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator
        Me.PartsTreeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BackupDataFilesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RetrieveDataFromBackupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.WindowsCalculatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WindowsCalanderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.PreferncesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ChangePasswordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.AddNewUserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DeleteUserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ContactUsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EnterProductKeyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.SendUsEmailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.bsGetUniversalInfo = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetUniversalInfo = New Inventory_Manager.dsGetUniversalInfo
        Me.taGetUniversalInfo = New Inventory_Manager.dsGetUniversalInfoTableAdapters.tblPreferencesTableAdapter
        Me.bsLoginTimes = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsLoginTimes = New Inventory_Manager.dsLoginTimes
        Me.taLoginTimes = New Inventory_Manager.dsLoginTimesTableAdapters.tblMasterDataTableAdapter
        Me.bsReadPref = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsReadPref = New Inventory_Manager.dsReadPref
        Me.taReadPref = New Inventory_Manager.dsReadPrefTableAdapters.tblPreferencesTableAdapter
        Me.bsGetKeyP2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetKeyP2 = New Inventory_Manager.dsGetKeyP2
        Me.taGetKeyP2 = New Inventory_Manager.dsGetKeyP2TableAdapters.tblRegisterTableAdapter
        Me.bsGetKeyREgDT = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetKeyREgDT = New Inventory_Manager.dsGetKeyREgDT
        Me.taGetKeyREgDT = New Inventory_Manager.dsGetKeyREgDTTableAdapters.tblRegDataTableAdapter
        Me.bsFindByPID = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsFindByPID = New Inventory_Manager.dsFindByPID
        Me.taFindByPID = New Inventory_Manager.dsFindByPIDTableAdapters.tblArticlesTableAdapter
        Me.bsFindByInvDesc = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsFindByInvDesc = New Inventory_Manager.dsFindByInvDesc
        Me.taFindByInvDesc = New Inventory_Manager.dsFindByInvDescTableAdapters.tblArticlesTableAdapter
        Me.bsFindByPODesc = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsFindByPODesc = New Inventory_Manager.dsFindByPODesc
        Me.taFindByPODesc = New Inventory_Manager.dsFindByPODescTableAdapters.tblArticlesTableAdapter
        Me.dgvFindResults = New System.Windows.Forms.DataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Store = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.cmdSearch = New System.Windows.Forms.Button
        Me.txtFind = New System.Windows.Forms.TextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtNoPOInv = New System.Windows.Forms.TextBox
        Me.cmdPrintInv = New System.Windows.Forms.Button
        Me.cmdPrintPO = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblNewPO = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.RetailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BillingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TrackOldBillToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1.SuspendLayout()
        CType(Me.bsGetUniversalInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetUniversalInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsLoginTimes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsLoginTimes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsReadPref, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsReadPref, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGetKeyP2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetKeyP2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGetKeyREgDT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetKeyREgDT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsFindByPID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFindByPID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsFindByInvDesc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFindByInvDesc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsFindByPODesc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFindByPODesc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvFindResults, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.EditToolStripMenuItem, Me.ViewToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.UserToolStripMenuItem, Me.AboutToolStripMenuItem, Me.RetailToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1073, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ItmeToolStripMenuItem, Me.ToolStripSeparator1, Me.VendorToolStripMenuItem, Me.ClientToolStripMenuItem, Me.ToolStripSeparator2, Me.PurchaseOrderToolStripMenuItem, Me.InvoiceToolStripMenuItem, Me.ToolStripSeparator11, Me.GoodsInSheetToolStripMenuItem, Me.OpeningStockToolStripMenuItem, Me.ToolStripSeparator13, Me.SalesPurchaseReturnToolStripMenuItem, Me.ToolStripSeparator14, Me.LadingPriceCalculatorToolStripMenuItem, Me.MachinePartDetailToolStripMenuItem})
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(43, 20)
        Me.NewToolStripMenuItem.Text = "New"
        '
        'ItmeToolStripMenuItem
        '
        Me.ItmeToolStripMenuItem.Name = "ItmeToolStripMenuItem"
        Me.ItmeToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.ItmeToolStripMenuItem.Text = "Product"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(194, 6)
        '
        'VendorToolStripMenuItem
        '
        Me.VendorToolStripMenuItem.Name = "VendorToolStripMenuItem"
        Me.VendorToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.VendorToolStripMenuItem.Text = "Vendor"
        '
        'ClientToolStripMenuItem
        '
        Me.ClientToolStripMenuItem.Name = "ClientToolStripMenuItem"
        Me.ClientToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.ClientToolStripMenuItem.Text = "Buyer"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(194, 6)
        '
        'PurchaseOrderToolStripMenuItem
        '
        Me.PurchaseOrderToolStripMenuItem.Name = "PurchaseOrderToolStripMenuItem"
        Me.PurchaseOrderToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PurchaseOrderToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.PurchaseOrderToolStripMenuItem.Text = "Purchase Order"
        '
        'InvoiceToolStripMenuItem
        '
        Me.InvoiceToolStripMenuItem.Name = "InvoiceToolStripMenuItem"
        Me.InvoiceToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys)
        Me.InvoiceToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.InvoiceToolStripMenuItem.Text = "Invoice"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(194, 6)
        '
        'GoodsInSheetToolStripMenuItem
        '
        Me.GoodsInSheetToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NonPOGoodsInToolStripMenuItem, Me.POBasedGoodsInToolStripMenuItem})
        Me.GoodsInSheetToolStripMenuItem.Name = "GoodsInSheetToolStripMenuItem"
        Me.GoodsInSheetToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.GoodsInSheetToolStripMenuItem.Text = "Goods-In Sheet"
        '
        'NonPOGoodsInToolStripMenuItem
        '
        Me.NonPOGoodsInToolStripMenuItem.Name = "NonPOGoodsInToolStripMenuItem"
        Me.NonPOGoodsInToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.NonPOGoodsInToolStripMenuItem.Text = "Non-PO Goods-In"
        '
        'POBasedGoodsInToolStripMenuItem
        '
        Me.POBasedGoodsInToolStripMenuItem.Name = "POBasedGoodsInToolStripMenuItem"
        Me.POBasedGoodsInToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.POBasedGoodsInToolStripMenuItem.Text = "PO-Based Goods-In"
        '
        'OpeningStockToolStripMenuItem
        '
        Me.OpeningStockToolStripMenuItem.Name = "OpeningStockToolStripMenuItem"
        Me.OpeningStockToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.OpeningStockToolStripMenuItem.Text = "Opening Stock"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(194, 6)
        '
        'SalesPurchaseReturnToolStripMenuItem
        '
        Me.SalesPurchaseReturnToolStripMenuItem.Name = "SalesPurchaseReturnToolStripMenuItem"
        Me.SalesPurchaseReturnToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.SalesPurchaseReturnToolStripMenuItem.Text = "Sales / Purchase Return"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(194, 6)
        '
        'LadingPriceCalculatorToolStripMenuItem
        '
        Me.LadingPriceCalculatorToolStripMenuItem.Name = "LadingPriceCalculatorToolStripMenuItem"
        Me.LadingPriceCalculatorToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.LadingPriceCalculatorToolStripMenuItem.Text = "Lading Price Calculator"
        '
        'MachinePartDetailToolStripMenuItem
        '
        Me.MachinePartDetailToolStripMenuItem.Name = "MachinePartDetailToolStripMenuItem"
        Me.MachinePartDetailToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.MachinePartDetailToolStripMenuItem.Text = "Machine Part Detail"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProductsToolStripMenuItem1, Me.VendorToolStripMenuItem1, Me.BuyersToolStripMenuItem1, Me.ToolStripSeparator8, Me.PurchaseOrderToolStripMenuItem1, Me.InvoiceToolStripMenuItem1})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(39, 20)
        Me.EditToolStripMenuItem.Text = "Edit"
        '
        'ProductsToolStripMenuItem1
        '
        Me.ProductsToolStripMenuItem1.Name = "ProductsToolStripMenuItem1"
        Me.ProductsToolStripMenuItem1.Size = New System.Drawing.Size(155, 22)
        Me.ProductsToolStripMenuItem1.Text = "Products"
        '
        'VendorToolStripMenuItem1
        '
        Me.VendorToolStripMenuItem1.Name = "VendorToolStripMenuItem1"
        Me.VendorToolStripMenuItem1.Size = New System.Drawing.Size(155, 22)
        Me.VendorToolStripMenuItem1.Text = "Vendor"
        '
        'BuyersToolStripMenuItem1
        '
        Me.BuyersToolStripMenuItem1.Name = "BuyersToolStripMenuItem1"
        Me.BuyersToolStripMenuItem1.Size = New System.Drawing.Size(155, 22)
        Me.BuyersToolStripMenuItem1.Text = "Buyers"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(152, 6)
        '
        'PurchaseOrderToolStripMenuItem1
        '
        Me.PurchaseOrderToolStripMenuItem1.Name = "PurchaseOrderToolStripMenuItem1"
        Me.PurchaseOrderToolStripMenuItem1.Size = New System.Drawing.Size(155, 22)
        Me.PurchaseOrderToolStripMenuItem1.Text = "Purchase Order"
        '
        'InvoiceToolStripMenuItem1
        '
        Me.InvoiceToolStripMenuItem1.Name = "InvoiceToolStripMenuItem1"
        Me.InvoiceToolStripMenuItem1.Size = New System.Drawing.Size(155, 22)
        Me.InvoiceToolStripMenuItem1.Text = "Invoice"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProductsToolStripMenuItem, Me.VendorsToolStripMenuItem, Me.BuyersToolStripMenuItem, Me.ToolStripSeparator3, Me.PurchaseOrdersToolStripMenuItem, Me.InvoicesToolStripMenuItem, Me.ToolStripSeparator4, Me.StockStatusToolStripMenuItem, Me.ProductHistorySalesToolStripMenuItem, Me.GoodInRecordToolStripMenuItem, Me.ProductHistoryPurcahasingToolStripMenuItem, Me.ToolStripSeparator5, Me.AmountReceivableToolStripMenuItem, Me.InvoicePaymentTrackToolStripMenuItem, Me.AmountPayableToolStripMenuItem, Me.PayToolStripMenuItem, Me.SynchronizedAccountToolStripMenuItem, Me.ToolStripSeparator12, Me.SalesReportToolStripMenuItem, Me.BankStatementToolStripMenuItem, Me.ToolStripSeparator15, Me.PartsTreeToolStripMenuItem})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ViewToolStripMenuItem.Text = "View"
        '
        'ProductsToolStripMenuItem
        '
        Me.ProductsToolStripMenuItem.Name = "ProductsToolStripMenuItem"
        Me.ProductsToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.ProductsToolStripMenuItem.Text = "Products"
        '
        'VendorsToolStripMenuItem
        '
        Me.VendorsToolStripMenuItem.Name = "VendorsToolStripMenuItem"
        Me.VendorsToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.VendorsToolStripMenuItem.Text = "Vendors"
        '
        'BuyersToolStripMenuItem
        '
        Me.BuyersToolStripMenuItem.Name = "BuyersToolStripMenuItem"
        Me.BuyersToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.BuyersToolStripMenuItem.Text = "Buyers"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(220, 6)
        '
        'PurchaseOrdersToolStripMenuItem
        '
        Me.PurchaseOrdersToolStripMenuItem.Name = "PurchaseOrdersToolStripMenuItem"
        Me.PurchaseOrdersToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.PurchaseOrdersToolStripMenuItem.Text = "Purchase Orders"
        '
        'InvoicesToolStripMenuItem
        '
        Me.InvoicesToolStripMenuItem.Name = "InvoicesToolStripMenuItem"
        Me.InvoicesToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.InvoicesToolStripMenuItem.Text = "Invoices"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(220, 6)
        '
        'StockStatusToolStripMenuItem
        '
        Me.StockStatusToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FullReportToolStripMenuItem, Me.ByArticleToolStripMenuItem})
        Me.StockStatusToolStripMenuItem.Name = "StockStatusToolStripMenuItem"
        Me.StockStatusToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.StockStatusToolStripMenuItem.Text = "Stock Status"
        '
        'FullReportToolStripMenuItem
        '
        Me.FullReportToolStripMenuItem.Name = "FullReportToolStripMenuItem"
        Me.FullReportToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.FullReportToolStripMenuItem.Text = "Full Report"
        '
        'ByArticleToolStripMenuItem
        '
        Me.ByArticleToolStripMenuItem.Name = "ByArticleToolStripMenuItem"
        Me.ByArticleToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.ByArticleToolStripMenuItem.Text = " By Product"
        '
        'ProductHistorySalesToolStripMenuItem
        '
        Me.ProductHistorySalesToolStripMenuItem.Name = "ProductHistorySalesToolStripMenuItem"
        Me.ProductHistorySalesToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.ProductHistorySalesToolStripMenuItem.Text = "Product History (Sales)"
        '
        'GoodInRecordToolStripMenuItem
        '
        Me.GoodInRecordToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ByProductIDToolStripMenuItem, Me.PONoToolStripMenuItem})
        Me.GoodInRecordToolStripMenuItem.Name = "GoodInRecordToolStripMenuItem"
        Me.GoodInRecordToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.GoodInRecordToolStripMenuItem.Text = "Product History (Buying)"
        '
        'ByProductIDToolStripMenuItem
        '
        Me.ByProductIDToolStripMenuItem.Name = "ByProductIDToolStripMenuItem"
        Me.ByProductIDToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.ByProductIDToolStripMenuItem.Text = "By Product ID"
        '
        'PONoToolStripMenuItem
        '
        Me.PONoToolStripMenuItem.Name = "PONoToolStripMenuItem"
        Me.PONoToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.PONoToolStripMenuItem.Text = "By PO No."
        '
        'ProductHistoryPurcahasingToolStripMenuItem
        '
        Me.ProductHistoryPurcahasingToolStripMenuItem.Name = "ProductHistoryPurcahasingToolStripMenuItem"
        Me.ProductHistoryPurcahasingToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.ProductHistoryPurcahasingToolStripMenuItem.Text = "Product Ordering History"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(220, 6)
        '
        'AmountReceivableToolStripMenuItem
        '
        Me.AmountReceivableToolStripMenuItem.Name = "AmountReceivableToolStripMenuItem"
        Me.AmountReceivableToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.AmountReceivableToolStripMenuItem.Text = "Amount Receivable"
        '
        'InvoicePaymentTrackToolStripMenuItem
        '
        Me.InvoicePaymentTrackToolStripMenuItem.Name = "InvoicePaymentTrackToolStripMenuItem"
        Me.InvoicePaymentTrackToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.InvoicePaymentTrackToolStripMenuItem.Text = "Invoice Payment Account"
        '
        'AmountPayableToolStripMenuItem
        '
        Me.AmountPayableToolStripMenuItem.Name = "AmountPayableToolStripMenuItem"
        Me.AmountPayableToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.AmountPayableToolStripMenuItem.Text = "Amount Payable"
        '
        'PayToolStripMenuItem
        '
        Me.PayToolStripMenuItem.Name = "PayToolStripMenuItem"
        Me.PayToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.PayToolStripMenuItem.Text = "Vendor's Payments Account"
        '
        'SynchronizedAccountToolStripMenuItem
        '
        Me.SynchronizedAccountToolStripMenuItem.Name = "SynchronizedAccountToolStripMenuItem"
        Me.SynchronizedAccountToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.SynchronizedAccountToolStripMenuItem.Text = "Synchronized Account"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(220, 6)
        '
        'SalesReportToolStripMenuItem
        '
        Me.SalesReportToolStripMenuItem.Name = "SalesReportToolStripMenuItem"
        Me.SalesReportToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.SalesReportToolStripMenuItem.Text = "Sales Report"
        '
        'BankStatementToolStripMenuItem
        '
        Me.BankStatementToolStripMenuItem.Name = "BankStatementToolStripMenuItem"
        Me.BankStatementToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.BankStatementToolStripMenuItem.Text = "Bank Statement"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(220, 6)
        '
        'PartsTreeToolStripMenuItem
        '
        Me.PartsTreeToolStripMenuItem.Name = "PartsTreeToolStripMenuItem"
        Me.PartsTreeToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.PartsTreeToolStripMenuItem.Text = "Parts Tree"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BackupDataFilesToolStripMenuItem, Me.RetrieveDataFromBackupToolStripMenuItem, Me.ToolStripSeparator6, Me.WindowsCalculatorToolStripMenuItem, Me.WindowsCalanderToolStripMenuItem, Me.ToolStripSeparator7, Me.PreferncesToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'BackupDataFilesToolStripMenuItem
        '
        Me.BackupDataFilesToolStripMenuItem.Name = "BackupDataFilesToolStripMenuItem"
        Me.BackupDataFilesToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.BackupDataFilesToolStripMenuItem.Text = "Backup Data Files"
        '
        'RetrieveDataFromBackupToolStripMenuItem
        '
        Me.RetrieveDataFromBackupToolStripMenuItem.Name = "RetrieveDataFromBackupToolStripMenuItem"
        Me.RetrieveDataFromBackupToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.RetrieveDataFromBackupToolStripMenuItem.Text = "Retrieve Data From Backup"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(213, 6)
        '
        'WindowsCalculatorToolStripMenuItem
        '
        Me.WindowsCalculatorToolStripMenuItem.Name = "WindowsCalculatorToolStripMenuItem"
        Me.WindowsCalculatorToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.WindowsCalculatorToolStripMenuItem.Text = "Windows Calculator"
        '
        'WindowsCalanderToolStripMenuItem
        '
        Me.WindowsCalanderToolStripMenuItem.Name = "WindowsCalanderToolStripMenuItem"
        Me.WindowsCalanderToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.WindowsCalanderToolStripMenuItem.Text = "Windows Calander"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(213, 6)
        '
        'PreferncesToolStripMenuItem
        '
        Me.PreferncesToolStripMenuItem.Name = "PreferncesToolStripMenuItem"
        Me.PreferncesToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.PreferncesToolStripMenuItem.Text = "Options and Settings"
        '
        'UserToolStripMenuItem
        '
        Me.UserToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChangePasswordToolStripMenuItem, Me.ToolStripSeparator10, Me.AddNewUserToolStripMenuItem, Me.DeleteUserToolStripMenuItem})
        Me.UserToolStripMenuItem.Name = "UserToolStripMenuItem"
        Me.UserToolStripMenuItem.Size = New System.Drawing.Size(42, 20)
        Me.UserToolStripMenuItem.Text = "User"
        '
        'ChangePasswordToolStripMenuItem
        '
        Me.ChangePasswordToolStripMenuItem.Name = "ChangePasswordToolStripMenuItem"
        Me.ChangePasswordToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.ChangePasswordToolStripMenuItem.Text = "Change Password"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(165, 6)
        '
        'AddNewUserToolStripMenuItem
        '
        Me.AddNewUserToolStripMenuItem.Name = "AddNewUserToolStripMenuItem"
        Me.AddNewUserToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.AddNewUserToolStripMenuItem.Text = "Add New User"
        '
        'DeleteUserToolStripMenuItem
        '
        Me.DeleteUserToolStripMenuItem.Name = "DeleteUserToolStripMenuItem"
        Me.DeleteUserToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.DeleteUserToolStripMenuItem.Text = "Delete User"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContactUsToolStripMenuItem, Me.EnterProductKeyToolStripMenuItem, Me.ToolStripSeparator9, Me.SendUsEmailToolStripMenuItem})
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.AboutToolStripMenuItem.Text = "About "
        '
        'ContactUsToolStripMenuItem
        '
        Me.ContactUsToolStripMenuItem.Name = "ContactUsToolStripMenuItem"
        Me.ContactUsToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.ContactUsToolStripMenuItem.Text = "Contact Us"
        '
        'EnterProductKeyToolStripMenuItem
        '
        Me.EnterProductKeyToolStripMenuItem.Name = "EnterProductKeyToolStripMenuItem"
        Me.EnterProductKeyToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.EnterProductKeyToolStripMenuItem.Text = "Enter Product Key"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(190, 6)
        '
        'SendUsEmailToolStripMenuItem
        '
        Me.SendUsEmailToolStripMenuItem.Name = "SendUsEmailToolStripMenuItem"
        Me.SendUsEmailToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.SendUsEmailToolStripMenuItem.Text = "Email Registration Info"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'bsGetUniversalInfo
        '
        Me.bsGetUniversalInfo.DataMember = "tblPreferences"
        Me.bsGetUniversalInfo.DataSource = Me.DsGetUniversalInfo
        '
        'DsGetUniversalInfo
        '
        Me.DsGetUniversalInfo.DataSetName = "dsGetUniversalInfo"
        Me.DsGetUniversalInfo.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetUniversalInfo
        '
        Me.taGetUniversalInfo.ClearBeforeFill = True
        '
        'bsLoginTimes
        '
        Me.bsLoginTimes.DataMember = "tblMasterData"
        Me.bsLoginTimes.DataSource = Me.DsLoginTimes
        '
        'DsLoginTimes
        '
        Me.DsLoginTimes.DataSetName = "dsLoginTimes"
        Me.DsLoginTimes.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taLoginTimes
        '
        Me.taLoginTimes.ClearBeforeFill = True
        '
        'bsReadPref
        '
        Me.bsReadPref.DataMember = "tblPreferences"
        Me.bsReadPref.DataSource = Me.DsReadPref
        '
        'DsReadPref
        '
        Me.DsReadPref.DataSetName = "dsReadPref"
        Me.DsReadPref.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taReadPref
        '
        Me.taReadPref.ClearBeforeFill = True
        '
        'bsGetKeyP2
        '
        Me.bsGetKeyP2.DataMember = "tblRegister"
        Me.bsGetKeyP2.DataSource = Me.DsGetKeyP2
        '
        'DsGetKeyP2
        '
        Me.DsGetKeyP2.DataSetName = "dsGetKeyP2"
        Me.DsGetKeyP2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetKeyP2
        '
        Me.taGetKeyP2.ClearBeforeFill = True
        '
        'bsGetKeyREgDT
        '
        Me.bsGetKeyREgDT.DataMember = "tblRegData"
        Me.bsGetKeyREgDT.DataSource = Me.DsGetKeyREgDT
        '
        'DsGetKeyREgDT
        '
        Me.DsGetKeyREgDT.DataSetName = "dsGetKeyREgDT"
        Me.DsGetKeyREgDT.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetKeyREgDT
        '
        Me.taGetKeyREgDT.ClearBeforeFill = True
        '
        'bsFindByPID
        '
        Me.bsFindByPID.DataMember = "tblArticles"
        Me.bsFindByPID.DataSource = Me.DsFindByPID
        '
        'DsFindByPID
        '
        Me.DsFindByPID.DataSetName = "dsFindByPID"
        Me.DsFindByPID.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taFindByPID
        '
        Me.taFindByPID.ClearBeforeFill = True
        '
        'bsFindByInvDesc
        '
        Me.bsFindByInvDesc.DataMember = "tblArticles"
        Me.bsFindByInvDesc.DataSource = Me.DsFindByInvDesc
        '
        'DsFindByInvDesc
        '
        Me.DsFindByInvDesc.DataSetName = "dsFindByInvDesc"
        Me.DsFindByInvDesc.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taFindByInvDesc
        '
        Me.taFindByInvDesc.ClearBeforeFill = True
        '
        'bsFindByPODesc
        '
        Me.bsFindByPODesc.DataMember = "tblArticles"
        Me.bsFindByPODesc.DataSource = Me.DsFindByPODesc
        '
        'DsFindByPODesc
        '
        Me.DsFindByPODesc.DataSetName = "dsFindByPODesc"
        Me.DsFindByPODesc.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taFindByPODesc
        '
        Me.taFindByPODesc.ClearBeforeFill = True
        '
        'dgvFindResults
        '
        Me.dgvFindResults.AllowUserToAddRows = False
        Me.dgvFindResults.AllowUserToDeleteRows = False
        Me.dgvFindResults.BackgroundColor = System.Drawing.Color.Teal
        Me.dgvFindResults.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvFindResults.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Store})
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvFindResults.DefaultCellStyle = DataGridViewCellStyle1
        Me.dgvFindResults.GridColor = System.Drawing.Color.White
        Me.dgvFindResults.Location = New System.Drawing.Point(334, 199)
        Me.dgvFindResults.Name = "dgvFindResults"
        Me.dgvFindResults.ReadOnly = True
        Me.dgvFindResults.RowHeadersWidth = 4
        Me.dgvFindResults.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvFindResults.Size = New System.Drawing.Size(918, 433)
        Me.dgvFindResults.TabIndex = 30
        Me.dgvFindResults.Visible = False
        '
        'Column1
        '
        Me.Column1.HeaderText = "Product Code"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'Column2
        '
        Me.Column2.HeaderText = "Brand"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'Column3
        '
        Me.Column3.HeaderText = "Description"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 250
        '
        'Column4
        '
        Me.Column4.HeaderText = "Cost Price"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        '
        'Column5
        '
        Me.Column5.HeaderText = "Sales Price"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        '
        'Column6
        '
        Me.Column6.HeaderText = "Stock"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        '
        'Store
        '
        Me.Store.HeaderText = "Stored At"
        Me.Store.Name = "Store"
        Me.Store.ReadOnly = True
        Me.Store.Width = 115
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox6.Controls.Add(Me.cmdSearch)
        Me.GroupBox6.Controls.Add(Me.txtFind)
        Me.GroupBox6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox6.Location = New System.Drawing.Point(13, 454)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(201, 45)
        Me.GroupBox6.TabIndex = 29
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Search Product"
        '
        'cmdSearch
        '
        Me.cmdSearch.Enabled = False
        Me.cmdSearch.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmdSearch.Location = New System.Drawing.Point(153, 13)
        Me.cmdSearch.Name = "cmdSearch"
        Me.cmdSearch.Size = New System.Drawing.Size(41, 26)
        Me.cmdSearch.TabIndex = 21
        Me.cmdSearch.Text = "Find"
        Me.cmdSearch.UseVisualStyleBackColor = True
        '
        'txtFind
        '
        Me.txtFind.Location = New System.Drawing.Point(12, 16)
        Me.txtFind.Name = "txtFind"
        Me.txtFind.Size = New System.Drawing.Size(135, 20)
        Me.txtFind.TabIndex = 0
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.Label10)
        Me.GroupBox5.Controls.Add(Me.Label9)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox5.Location = New System.Drawing.Point(13, 505)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(201, 72)
        Me.GroupBox5.TabIndex = 28
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Stock Report"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label10.Location = New System.Drawing.Point(17, 46)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(105, 16)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "View By Product"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label9.Location = New System.Drawing.Point(17, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(105, 16)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "View Full Report"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox4.Location = New System.Drawing.Point(13, 583)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(201, 101)
        Me.GroupBox4.TabIndex = 27
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Accounts"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label15.Location = New System.Drawing.Point(16, 74)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(102, 16)
        Me.Label15.TabIndex = 10
        Me.Label15.Text = "Bank Statement"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label14.Location = New System.Drawing.Point(16, 47)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(158, 16)
        Me.Label14.TabIndex = 9
        Me.Label14.Text = "Invoice Payment Account"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(15, 33)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(0, 16)
        Me.Label12.TabIndex = 8
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label13.Location = New System.Drawing.Point(16, 21)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(133, 16)
        Me.Label13.TabIndex = 7
        Me.Label13.Text = "Amounts Receivable"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.txtNoPOInv)
        Me.GroupBox3.Controls.Add(Me.cmdPrintInv)
        Me.GroupBox3.Controls.Add(Me.cmdPrintPO)
        Me.GroupBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox3.Location = New System.Drawing.Point(13, 339)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(201, 113)
        Me.GroupBox3.TabIndex = 26
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Print"
        '
        'txtNoPOInv
        '
        Me.txtNoPOInv.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.txtNoPOInv.Location = New System.Drawing.Point(14, 19)
        Me.txtNoPOInv.Name = "txtNoPOInv"
        Me.txtNoPOInv.Size = New System.Drawing.Size(166, 20)
        Me.txtNoPOInv.TabIndex = 12
        '
        'cmdPrintInv
        '
        Me.cmdPrintInv.Enabled = False
        Me.cmdPrintInv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrintInv.ForeColor = System.Drawing.Color.Maroon
        Me.cmdPrintInv.Image = CType(resources.GetObject("cmdPrintInv.Image"), System.Drawing.Image)
        Me.cmdPrintInv.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdPrintInv.Location = New System.Drawing.Point(14, 45)
        Me.cmdPrintInv.Name = "cmdPrintInv"
        Me.cmdPrintInv.Size = New System.Drawing.Size(81, 55)
        Me.cmdPrintInv.TabIndex = 10
        Me.cmdPrintInv.Text = "Print Invoice"
        Me.cmdPrintInv.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdPrintInv.UseVisualStyleBackColor = True
        '
        'cmdPrintPO
        '
        Me.cmdPrintPO.Enabled = False
        Me.cmdPrintPO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrintPO.ForeColor = System.Drawing.Color.Maroon
        Me.cmdPrintPO.Image = CType(resources.GetObject("cmdPrintPO.Image"), System.Drawing.Image)
        Me.cmdPrintPO.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdPrintPO.Location = New System.Drawing.Point(101, 45)
        Me.cmdPrintPO.Name = "cmdPrintPO"
        Me.cmdPrintPO.Size = New System.Drawing.Size(81, 55)
        Me.cmdPrintPO.TabIndex = 11
        Me.cmdPrintPO.Text = "Print PO"
        Me.cmdPrintPO.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdPrintPO.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(13, 196)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(201, 134)
        Me.GroupBox2.TabIndex = 25
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "My Sales"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label11.Location = New System.Drawing.Point(12, 109)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(119, 16)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "View Sales Report"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label7.Location = New System.Drawing.Point(12, 29)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(101, 16)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "Add New Buyer"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label6.Location = New System.Drawing.Point(10, 82)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(137, 16)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Search Sales Record"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label5.Location = New System.Drawing.Point(12, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 16)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Make Invoice"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.lblNewPO)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(13, 48)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(201, 142)
        Me.GroupBox1.TabIndex = 24
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "My Purchases"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(12, 29)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(110, 16)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Add New Vendor"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(12, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(180, 16)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Goods Received Without PO"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(12, 86)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(173, 16)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Goods Received Under PO"
        '
        'lblNewPO
        '
        Me.lblNewPO.AutoSize = True
        Me.lblNewPO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblNewPO.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblNewPO.Location = New System.Drawing.Point(12, 57)
        Me.lblNewPO.Name = "lblNewPO"
        Me.lblNewPO.Size = New System.Drawing.Size(132, 16)
        Me.lblNewPO.TabIndex = 0
        Me.lblNewPO.Text = "New Purchase Order"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Lucida Sans Unicode", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(774, 140)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(270, 56)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "Pro With POS"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Lucida Sans Unicode", 60.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(467, 37)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(768, 107)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "EZi Inventory Manager"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Black
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(1231, 169)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(20, 20)
        Me.Label16.TabIndex = 31
        Me.Label16.Text = "X"
        Me.Label16.Visible = False
        '
        'RetailToolStripMenuItem
        '
        Me.RetailToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BillingToolStripMenuItem, Me.TrackOldBillToolStripMenuItem})
        Me.RetailToolStripMenuItem.Name = "RetailToolStripMenuItem"
        Me.RetailToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.RetailToolStripMenuItem.Text = "Retail"
        '
        'BillingToolStripMenuItem
        '
        Me.BillingToolStripMenuItem.Name = "BillingToolStripMenuItem"
        Me.BillingToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.BillingToolStripMenuItem.Text = "Billing"
        '
        'TrackOldBillToolStripMenuItem
        '
        Me.TrackOldBillToolStripMenuItem.Name = "TrackOldBillToolStripMenuItem"
        Me.TrackOldBillToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.TrackOldBillToolStripMenuItem.Text = "Track Old Bill"
        '
        'frmMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1073, 732)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.dgvFindResults)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmMenu"
        Me.Text = "Inventroy Manager"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.bsGetUniversalInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetUniversalInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsLoginTimes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsLoginTimes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsReadPref, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsReadPref, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsGetKeyP2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetKeyP2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsGetKeyREgDT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetKeyREgDT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsFindByPID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFindByPID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsFindByInvDesc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFindByInvDesc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsFindByPODesc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFindByPODesc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvFindResults, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
