Namespace InventoryManager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InventoryManager1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(InventoryManager1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.BillingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TmpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuatationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EstimateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesbyVehicleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurchaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurchaseToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ManageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddtypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VoucherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CurrentstockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClintreportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DaybookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LedgerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PreviousBillToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TradingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProfitAndLossToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BalanceSheetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackupToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.right1 = New System.Windows.Forms.ToolStripButton()
        Me.page = New System.Windows.Forms.ToolStripTextBox()
        Me.left1 = New System.Windows.Forms.ToolStripButton()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BillingToolStripMenuItem, Me.PurchaseToolStripMenuItem, Me.MasterToolStripMenuItem, Me.ReportsToolStripMenuItem, Me.AccountsToolStripMenuItem, Me.BackupToolStripMenuItem, Me.left1, Me.page, Me.right1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1008, 27)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'BillingToolStripMenuItem
        '
        Me.BillingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TmpToolStripMenuItem, Me.StockToolStripMenuItem, Me.ClientsToolStripMenuItem, Me.QuatationToolStripMenuItem, Me.EstimateToolStripMenuItem, Me.SalesbyVehicleToolStripMenuItem})
        Me.BillingToolStripMenuItem.Name = "BillingToolStripMenuItem"
        Me.BillingToolStripMenuItem.Size = New System.Drawing.Size(68, 23)
        Me.BillingToolStripMenuItem.Text = "&Billing"
        '
        'TmpToolStripMenuItem
        '
        Me.TmpToolStripMenuItem.Image = My.Resources.Resources.taxinvoice
        Me.TmpToolStripMenuItem.Name = "TmpToolStripMenuItem"
        Me.TmpToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.TmpToolStripMenuItem.Text = "Sales Bill"
        '
        'StockToolStripMenuItem
        '
        Me.StockToolStripMenuItem.Name = "StockToolStripMenuItem"
        Me.StockToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.StockToolStripMenuItem.Text = "Stock"
        '
        'ClientsToolStripMenuItem
        '
        Me.ClientsToolStripMenuItem.Name = "ClientsToolStripMenuItem"
        Me.ClientsToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.ClientsToolStripMenuItem.Text = "Clients"
        '
        'QuatationToolStripMenuItem
        '
        Me.QuatationToolStripMenuItem.Image = My.Resources.Resources.Notepad_icon
        Me.QuatationToolStripMenuItem.Name = "QuatationToolStripMenuItem"
        Me.QuatationToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.QuatationToolStripMenuItem.Text = "Quotation"
        '
        'EstimateToolStripMenuItem
        '
        Me.EstimateToolStripMenuItem.Image = My.Resources.Resources.taxnoninvoice
        Me.EstimateToolStripMenuItem.Name = "EstimateToolStripMenuItem"
        Me.EstimateToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.EstimateToolStripMenuItem.Text = "Estimate"
        '
        'SalesbyVehicleToolStripMenuItem
        '
        Me.SalesbyVehicleToolStripMenuItem.Name = "SalesbyVehicleToolStripMenuItem"
        Me.SalesbyVehicleToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.SalesbyVehicleToolStripMenuItem.Text = "Sales by Vehicle"
        '
        'PurchaseToolStripMenuItem
        '
        Me.PurchaseToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PurchaseToolStripMenuItem1})
        Me.PurchaseToolStripMenuItem.Name = "PurchaseToolStripMenuItem"
        Me.PurchaseToolStripMenuItem.Size = New System.Drawing.Size(75, 23)
        Me.PurchaseToolStripMenuItem.Text = "&Purchase"
        '
        'PurchaseToolStripMenuItem1
        '
        Me.PurchaseToolStripMenuItem1.Image = My.Resources.Resources.imagesCA0C59UH
        Me.PurchaseToolStripMenuItem1.Name = "PurchaseToolStripMenuItem1"
        Me.PurchaseToolStripMenuItem1.Size = New System.Drawing.Size(170, 22)
        Me.PurchaseToolStripMenuItem1.Text = "Purchase"
        '
        'MasterToolStripMenuItem
        '
        Me.MasterToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ManageToolStripMenuItem, Me.AddtypeToolStripMenuItem, Me.VoucherToolStripMenuItem})
        Me.MasterToolStripMenuItem.Name = "MasterToolStripMenuItem"
        Me.MasterToolStripMenuItem.Size = New System.Drawing.Size(61, 23)
        Me.MasterToolStripMenuItem.Text = "&Master"
        '
        'ManageToolStripMenuItem
        '
        Me.ManageToolStripMenuItem.Name = "ManageToolStripMenuItem"
        Me.ManageToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.ManageToolStripMenuItem.Text = "Item and Client"
        '
        'AddtypeToolStripMenuItem
        '
        Me.AddtypeToolStripMenuItem.Name = "AddtypeToolStripMenuItem"
        Me.AddtypeToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.AddtypeToolStripMenuItem.Text = "Type Entry"
        '
        'VoucherToolStripMenuItem
        '
        Me.VoucherToolStripMenuItem.Name = "VoucherToolStripMenuItem"
        Me.VoucherToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.VoucherToolStripMenuItem.Text = "Voucher"
        '
        'ReportsToolStripMenuItem
        '
        Me.ReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CurrentstockToolStripMenuItem, Me.ClintreportToolStripMenuItem, Me.DaybookToolStripMenuItem, Me.LedgerToolStripMenuItem, Me.PreviousBillToolStripMenuItem})
        Me.ReportsToolStripMenuItem.Name = "ReportsToolStripMenuItem"
        Me.ReportsToolStripMenuItem.Size = New System.Drawing.Size(68, 23)
        Me.ReportsToolStripMenuItem.Text = "&Reports"
        '
        'CurrentstockToolStripMenuItem
        '
        Me.CurrentstockToolStripMenuItem.Name = "CurrentstockToolStripMenuItem"
        Me.CurrentstockToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.CurrentstockToolStripMenuItem.Text = "Current Stock"
        '
        'ClintreportToolStripMenuItem
        '
        Me.ClintreportToolStripMenuItem.Name = "ClintreportToolStripMenuItem"
        Me.ClintreportToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.ClintreportToolStripMenuItem.Text = "Client Report"
        '
        'DaybookToolStripMenuItem
        '
        Me.DaybookToolStripMenuItem.Name = "DaybookToolStripMenuItem"
        Me.DaybookToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.DaybookToolStripMenuItem.Text = "Daybook"
        '
        'LedgerToolStripMenuItem
        '
        Me.LedgerToolStripMenuItem.Name = "LedgerToolStripMenuItem"
        Me.LedgerToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.LedgerToolStripMenuItem.Text = "Ledger"
        '
        'PreviousBillToolStripMenuItem
        '
        Me.PreviousBillToolStripMenuItem.Name = "PreviousBillToolStripMenuItem"
        Me.PreviousBillToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.PreviousBillToolStripMenuItem.Text = "Previous Bill"
        '
        'AccountsToolStripMenuItem
        '
        Me.AccountsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TradingToolStripMenuItem, Me.ProfitAndLossToolStripMenuItem, Me.BalanceSheetToolStripMenuItem})
        Me.AccountsToolStripMenuItem.Name = "AccountsToolStripMenuItem"
        Me.AccountsToolStripMenuItem.Size = New System.Drawing.Size(75, 23)
        Me.AccountsToolStripMenuItem.Text = "&Accounts"
        '
        'TradingToolStripMenuItem
        '
        Me.TradingToolStripMenuItem.Name = "TradingToolStripMenuItem"
        Me.TradingToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.TradingToolStripMenuItem.Text = "Trading Account"
        '
        'ProfitAndLossToolStripMenuItem
        '
        Me.ProfitAndLossToolStripMenuItem.Name = "ProfitAndLossToolStripMenuItem"
        Me.ProfitAndLossToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.ProfitAndLossToolStripMenuItem.Text = "Profit and Loss"
        '
        'BalanceSheetToolStripMenuItem
        '
        Me.BalanceSheetToolStripMenuItem.Name = "BalanceSheetToolStripMenuItem"
        Me.BalanceSheetToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.BalanceSheetToolStripMenuItem.Text = "Balance Sheet"
        '
        'BackupToolStripMenuItem
        '
        Me.BackupToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BackupToolStripMenuItem1, Me.RestoreToolStripMenuItem})
        Me.BackupToolStripMenuItem.Name = "BackupToolStripMenuItem"
        Me.BackupToolStripMenuItem.Size = New System.Drawing.Size(61, 23)
        Me.BackupToolStripMenuItem.Text = "B&ackup"
        '
        'BackupToolStripMenuItem1
        '
        Me.BackupToolStripMenuItem1.Image = My.Resources.Resources.applications_internet
        Me.BackupToolStripMenuItem1.Name = "BackupToolStripMenuItem1"
        Me.BackupToolStripMenuItem1.Size = New System.Drawing.Size(170, 22)
        Me.BackupToolStripMenuItem1.Text = "Backup"
        '
        'RestoreToolStripMenuItem
        '
        Me.RestoreToolStripMenuItem.Name = "RestoreToolStripMenuItem"
        Me.RestoreToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.RestoreToolStripMenuItem.Text = "Restore"
        '
        'right1
        '
        Me.right1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.right1.Image = My.Resources.Resources.right
        Me.right1.Name = "right1"
        Me.right1.Size = New System.Drawing.Size(23, 20)
        Me.right1.Text = "Next Bill"
        Me.right1.Visible = False
        '
        'page
        '
        Me.page.Name = "page"
        Me.page.Size = New System.Drawing.Size(60, 23)
        Me.page.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.page.ToolTipText = "Bill No"
        Me.page.Visible = False
        '
        'left1
        '
        Me.left1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.left1.Image = My.Resources.Resources.left
        Me.left1.Name = "left1"
        Me.left1.Size = New System.Drawing.Size(23, 20)
        Me.left1.Text = "Previous Bill"
        Me.left1.Visible = False
        '
        'BackgroundWorker1
        '
        '
        'InventoryManager1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.desktop1
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "InventoryManager1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inventory Manager"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents BillingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TmpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StockToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClientsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuatationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EstimateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalesbyVehicleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PurchaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PurchaseToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MasterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ManageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddtypeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VoucherToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CurrentstockToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClintreportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DaybookToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LedgerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PreviousBillToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AccountsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TradingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProfitAndLossToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BalanceSheetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackupToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RestoreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents right1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents page As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents left1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
End Class
End Namespace
