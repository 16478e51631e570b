Imports System.IO
Imports System.Reflection
Imports Mono.Data.Sqlite
Imports InventoryManager

' The second program's accounts (Trading, pandl, Balancesheet and their print forms), the daybook and
' ledger reports, backup and restore, opened from the main window's menu. Ledjure rows are written straight
' into the test's copy of InventoryManager.accdb, dates as the OleDb stand-in keeps them (yyyy-MM-dd).
Public Class AccountsTests

    Private Sub Sql(ByVal vrSql As String, ByVal ParamArray vrValues() As Object)
        Dim vrFile As String = Path.Combine(CStr(AppDomain.CurrentDomain.GetData("DataDirectory")), "InventoryManager.accdb")
        Using cn As New SqliteConnection("Data Source=" & vrFile)
            cn.Open()
            Using cmd As New SqliteCommand(vrSql, cn)
                For Each v As Object In vrValues
                    cmd.Parameters.Add(New SqliteParameter(DbType.Object, v))
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ' The program's own main window, My.Forms.InventoryManager1: the print forms take it as their MdiParent.
    Private Function MainWindow() As InventoryManager1
        Dim vrForms As Object = GetType(InventoryManager1).Assembly.GetType("My.MyProject").GetProperty("Forms", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
        Dim frmMain As InventoryManager1 = vrForms.InventoryManager1
        frmMain.Show()
        Return frmMain
    End Function

    Private Sub Ledger(ByVal vrDate As Date, ByVal vrType As String, ByVal vrAccount As String, ByVal vrDebit As Double, ByVal vrCredit As Double)
        Sql("insert into Ledjure values(?,'1',?,1,0,?,?,?,0,?)", vrDate.ToString("yyyy-MM-dd"), vrType, vrType, vrDebit, vrCredit, vrAccount)
    End Sub

    ' The year runs from 1 April to 31 March; purchases are debits, sales and purchase returns credits.
    <Fact>
    Public Sub TradingShowsGrossProfitThenLoss()
        TestSupport.FreshDatabases()
        Dim vrStart As New Date(Date.Now.Year, 4, 1)
        Ledger(vrStart, "Purchase", "", 1000, 0)
        Ledger(vrStart.AddMonths(2), "Sales", "", 0, 1500)
        Ledger(vrStart.AddMonths(3), "Purchase Return", "", 0, 100)
        Ledger(vrStart.AddDays(-1), "Sales", "", 0, 5000)
        Ledger(vrStart.AddMonths(4), "Rent", "P&L", 300, 0)
        Dim frmMain As InventoryManager1 = MainWindow()
        frmMain.TradingToolStripMenuItem.PerformClick()
        Dim frm As Trading = frmMain.MdiChildren.OfType(Of Trading).Single()
        Assert.Equal("GROSS PROFFIT :", frm.Label7.Text)
        Assert.Equal("Rs 600", frm.Label8.Text)
        Assert.Equal(3, frm.DataGridView1.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        frm.Button4.PerformClick()
        Dim frmPrint As InventoryTrading = frmMain.MdiChildren.OfType(Of InventoryTrading).Single()
        Assert.Equal(3, frmPrint.InventoryManagerLedger.rpttrading.Count)
        ' One more purchase outweighs the sales: the year picked again shows a loss.
        Ledger(vrStart.AddMonths(5), "Purchase", "", 1000, 0)
        frm.DateTimePicker1.Value = vrStart
        frm.Button2.PerformClick()
        Assert.Equal("GROSS LOSS :", frm.Label7.Text)
        Assert.Equal("Rs 400", frm.Label8.Text)
        frmMain.Close()
    End Sub

    ' P&L starts from the gross result and adds the year's 'P&L' rows.
    <Fact>
    Public Sub ProfitAndLossCarriesGrossResultAndAccounts()
        TestSupport.FreshDatabases()
        Dim vrStart As New Date(Date.Now.Year, 4, 1)
        Ledger(vrStart, "Purchase", "", 1500, 0)
        Ledger(vrStart.AddMonths(1), "Sales", "", 0, 2000)
        Ledger(vrStart.AddMonths(2), "Rent", "P&L", 200, 0)
        Ledger(vrStart.AddMonths(3), "Commission", "P&L", 0, 50)
        Dim frmMain As InventoryManager1 = MainWindow()
        frmMain.ProfitAndLossToolStripMenuItem.PerformClick()
        Dim frm As pandl = frmMain.MdiChildren.OfType(Of pandl).Single()
        Assert.Equal("Rs 500", frm.Label8.Text)
        Assert.Equal("NET PROFFIT :", frm.Label10.Text)
        Assert.Equal("Rs 350", frm.Label9.Text)
        frm.Button4.PerformClick()
        Dim frmPrint As Inventorypandl = frmMain.MdiChildren.OfType(Of Inventorypandl).Single()
        Assert.Equal("Gross Proffit|Rent|Commission", String.Join("|", frmPrint.InventoryManagerLedger.rptpandl.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("TYPE")))))
        frmMain.Close()
    End Sub

    ' The balance sheet opens with last year's result (trading and P&L), then today's 'Balance Sheet' rows.
    <Fact>
    Public Sub BalanceSheetOpensWithProfitAndLossResult()
        TestSupport.FreshDatabases()
        Dim vrStart As New Date(Date.Now.Year - 1, 4, 1)
        Ledger(vrStart, "Purchase", "", 1500, 0)
        Ledger(vrStart.AddMonths(1), "Sales", "", 0, 2000)
        Ledger(vrStart.AddMonths(2), "Rent", "P&L", 200, 0)
        Ledger(vrStart.AddDays(-1), "Sales", "", 0, 7000)
        Ledger(Date.Today, "Capital", "Balance Sheet", 0, 1000)
        Dim frmMain As InventoryManager1 = MainWindow()
        frmMain.BalanceSheetToolStripMenuItem.PerformClick()
        Dim frm As Balancesheet = frmMain.MdiChildren.OfType(Of Balancesheet).Single()
        Assert.Equal("Rs 300", frm.Label8.Text)
        Assert.Equal("1300", frm.TextBox1.Text)
        frm.Button4.PerformClick()
        Dim frmPrint As Inventorybalancesheet = frmMain.MdiChildren.OfType(Of Inventorybalancesheet).Single()
        Assert.Equal("Opening Balance 300|Capital 1000", String.Join("|", frmPrint.InventoryManagerLedger.rptbalancesheet.Rows.Cast(Of DataRow).Select(Function(r) r("TYPE") & " " & r("LIABILITIES"))))
        frmMain.Close()
    End Sub

    ' Daybook and ledger show the Daybook and Ledjure rows.
    <Fact>
    Public Sub DaybookAndLedgerShowTheirRows()
        TestSupport.FreshDatabases()
        Sql("insert into Daybook (Date1,ItemName,Quantity,Amount,billno) values(?,?,?,?,?)", Date.Today.ToString("yyyy-MM-dd"), "Bolt", 2, 20, 1)
        Ledger(Date.Today, "Sales", "", 0, 20)
        Dim frmMain As InventoryManager1 = MainWindow()
        frmMain.DaybookToolStripMenuItem.PerformClick()
        frmMain.LedgerToolStripMenuItem.PerformClick()
        Assert.Equal("Bolt", frmMain.MdiChildren.OfType(Of InventoryDaybook).Single().InventoryManagerLedger.rptdaybook.Rows.Cast(Of DataRow).Single()("ItemName"))
        Assert.Equal(20.0, frmMain.MdiChildren.OfType(Of InventoryLedger).Single().InventoryManagerLedger.rptledger.Rows.Cast(Of DataRow).Single()("Credit"))
        frmMain.Close()
    End Sub

    ' Backup copies the Backup row's File into its Dir as day-month-year.accdb (from the menu, and after a save
    ' when Autosave is on); Restore copies a chosen file over the program's InventoryManager.accdb.
    <Fact>
    Public Sub BackupWrittenAndRestored()
        Dim vrDir As String = TestSupport.FreshDatabases()
        Dim vrBackupDir As String = Path.Combine(vrDir, "backup") & Path.DirectorySeparatorChar
        Directory.CreateDirectory(vrBackupDir)
        Sql("update Backup set Dir=?, Autosave=1", vrBackupDir)
        Dim vrFile As String = vrBackupDir & Date.Today.Day & "-" & Date.Today.Month & "-" & Date.Today.Year & ".accdb"
        Dim frmMain As InventoryManager1 = MainWindow()
        frmMain.BackupToolStripMenuItem1.PerformClick()
        Assert.True(File.Exists(vrFile))
        Assert.Equal("Successfully Backuped", TestSupport.LastMessage())
        File.Delete(vrFile)
        frmMain.BackgroundWorker1.RunWorkerAsync()
        While frmMain.BackgroundWorker1.IsBusy
            Application.DoEvents()
        End While
        Assert.True(File.Exists(vrFile))
        frmMain.Close()

        Dim vrTarget As String = Path.Combine(Application.StartupPath, "InventoryManager.accdb")
        Dim vrKept As String = vrTarget & ".kept"
        If File.Exists(vrTarget) Then File.Move(vrTarget, vrKept)
        Try
            Dim frm As New Restore
            frm.Show()
            frm.TextBox1.Text = vrFile
            frm.Button2.PerformClick()
            frm.Close()
            Assert.Equal(File.ReadAllBytes(vrFile), File.ReadAllBytes(vrTarget))
        Finally
            File.Delete(vrTarget)
            If File.Exists(vrKept) Then File.Move(vrKept, vrTarget)
        End Try
    End Sub
End Class
