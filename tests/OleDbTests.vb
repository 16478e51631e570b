Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite
Imports InventoryManager

' The Access engine's stand-in (stubs/OleDb, compiled into InventoryManager) running the program's own SQL
' against src/Database/InventoryManager.sql. The stand-in's types are reached late-bound, because this project
' also sees Mono's System.Data.OleDb types of the same names.
Public Class OleDbTests

    Private Const vrConnection As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\InventoryManager.accdb;Jet OLEDB:Database Password=YOUR_DATABASE_PASSWORD"

    ' The program's way: New OleDbCommand(sql, connection), then Parameters.AddWithValue("?", value) in order.
    Private Function Command(ByVal vrSql As String, ByVal ParamArray vrValues() As Object) As Object
        Dim vrAssembly = GetType(Module1).Assembly
        Dim cn As Object = Activator.CreateInstance(vrAssembly.GetType("System.Data.OleDb.OleDbConnection"), vrConnection)
        Dim cmd As Object = Activator.CreateInstance(vrAssembly.GetType("System.Data.OleDb.OleDbCommand"), vrSql, cn)
        For Each v As Object In vrValues
            cmd.Parameters.AddWithValue("?", v)
        Next
        Return cmd
    End Function

    Private Function Execute(ByVal vrSql As String, ByVal ParamArray vrValues() As Object) As Integer
        Dim cmd As Object = Command(vrSql, vrValues)
        cmd.Connection.Open()
        Try
            Return cmd.ExecuteNonQuery()
        Finally
            cmd.Connection.Close()
        End Try
    End Function

    ' Checks read the file straight through SQLite.
    Private Function Scalar(ByVal vrSql As String) As Object
        Dim vrFile As String = Path.Combine(CStr(AppDomain.CurrentDomain.GetData("DataDirectory")), "InventoryManager.accdb")
        Using cn As New SqliteConnection("Data Source=" & vrFile)
            cn.Open()
            Using cmd As New SqliteCommand(vrSql, cn)
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ' Module1.invoicesave: "Delete * from Invoice", then the new number; invoiceread reads it back.
    <Fact>
    Public Sub InvoiceNumberSaved()
        TestSupport.FreshDatabases()
        Module1.invoice = 7
        Module1.invoicesave()
        Module1.invoice = 0
        Module1.invoiceread()
        Assert.Equal(7, Module1.invoice)
        Assert.Equal(1L, Scalar("select count(*) from Invoice"))
    End Sub

    ' Quote: a line with sixteen "?" (Quote.vb Button1), saved into Quote by name (Button2), recalled by #date#.
    <Fact>
    Public Sub QuoteSavedAndRecalledByDate()
        TestSupport.FreshDatabases()
        Dim vrDate As Date = New Date(2026, 3, 5, 10, 15, 0)
        Execute("insert into QuoteTMP values(?,'" & vrDate & "',?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,0,0,1,'a')",
                "Q7", "Dealer", "Street 1", "Town", "555", "S1", "Bolt", 2.5, 4, 10, 0, 0, 12, 1.2, 1, 0.01)
        Execute("insert into Quote select Quoteno,Date,DealerName,Address,Place,Phno,Slno,ItemName,Prise,Qty,Amount,Dis,DisAmt,Tax,TaxAmt,Cess,CessAmt,? as Total,? as GTotal,1 as Dealer,'Eleven Only' as Amtinwrd from QuoteTMP", 10, 11.21)
        Execute("delete * from QuoteTMP")
        Assert.Equal(1, Execute("insert into QuoteTMP select * from Quote where Quoteno=? and Date=#" & vrDate & "#", "Q7"))
        Assert.Equal(0, Execute("insert into QuoteTMP select * from Quote where Quoteno=? and Date=#" & vrDate.AddDays(1) & "#", "Q7"))
        Assert.Equal("Bolt|4|11.21|Eleven Only", Scalar("select ItemName||'|'||Qty||'|'||GTotal||'|'||Amtinwrd from QuoteTMP"))
    End Sub

    ' Quote.vb Approve: the quote's lines go into TempContents, 15 of its 17 columns, matched by name.
    <Fact>
    Public Sub ApprovedQuoteFillsBillLines()
        TestSupport.FreshDatabases()
        Execute("insert into QuoteTMP values(?,'" & Date.Today & "',?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,0,0,0,'a')",
                "Q8", "Walk-in", "", "", "", "S9", "Nut", 1.5, 10, 15, 0, 0, 0, 0, 0, 0)
        Dim billno As Double = 3
        Execute("insert into TempContents select Date,DealerName as ClintName,Address,Place,Phno,ItemName,Prise as UnitPrice,Qty as Quantity,Amount,Tax as tax,TaxAmt as taxamount,Cess as cess,CessAmt as cessamount," & billno & " as Billno,Slno from QuoteTMP")
        Module1.totalamountcalc()
        Assert.Equal(15.0, Module1.totalamount)
        Assert.Equal("Walk-in|Nut|10|3|S9|1", Scalar("select ClintName||'|'||ItemName||'|'||Quantity||'|'||billno||'|'||Slno||'|'||(Tin is null) from TempContents"))
    End Sub

    ' The bill's ledger rows carry the date as the culture writes it (InventoryBill.vb); Trading sums a year by date.
    <Fact>
    Public Sub TradingYearSumsByDate()
        TestSupport.FreshDatabases()
        For Each vrDay As Date In {New Date(2025, 3, 31, 18, 0, 0), New Date(2025, 12, 20, 9, 30, 0), New Date(2026, 3, 31), New Date(2026, 4, 1)}
            Execute("insert into Ledjure values('" & vrDay & "' ,'','',0,0,'Tax',0,?,0,'')", 100)
        Next
        Dim cmd As Object = Command("select sum(debit) as sdebit,sum(credit) as scredit from Ledjure where date between ? and ? and (Account='' or Account='Trading')", New Date(2025, 4, 1), New Date(2026, 3, 31))
        Dim da As DbDataAdapter = CType(Activator.CreateInstance(GetType(Module1).Assembly.GetType("System.Data.OleDb.OleDbDataAdapter"), cmd), DbDataAdapter)
        Dim dataset2 As New DataTable
        da.Fill(dataset2)
        Assert.Equal(200.0, dataset2.Rows(0).Item("scredit"))
    End Sub

    ' Stock decrease of a saved bill (InventoryBill.vb): the item is found whatever its case, and the command builder
    ' writes the new quantity back.
    <Fact>
    Public Sub StockLoweredThroughCommandBuilder()
        TestSupport.FreshDatabases()
        Execute("insert into Inventory values(?,?,?,?,?)", "S1", "Bolt", 10, 2.5, 25)
        Dim vrAssembly = GetType(Module1).Assembly
        Dim dataadapter4 As Object = Activator.CreateInstance(vrAssembly.GetType("System.Data.OleDb.OleDbDataAdapter"), Command("select * from Inventory where ItemName=?", "BOLT"))
        dataadapter4.SelectCommand.Connection.Open()
        Activator.CreateInstance(vrAssembly.GetType("System.Data.OleDb.OleDbCommandBuilder"), dataadapter4)
        Dim dataTableDataSet2 As New DataTable
        dataadapter4.Fill(dataTableDataSet2)
        dataTableDataSet2.Rows(0).Item("Quantity") = dataTableDataSet2.Rows(0).Item("Quantity") - Val("3")
        Assert.Equal(1, dataadapter4.Update(dataTableDataSet2))
        dataadapter4.SelectCommand.Connection.Close()
        Assert.Equal(7L, Scalar("select Quantity from Inventory where ItemName='Bolt'"))
    End Sub
End Class
