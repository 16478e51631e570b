Imports System.IO
Imports Inventory_Manager

' The SQL Server Compact stand-in (stubs/SqlServerCe) under the program's own TableAdapters.
Public Class SqlCeTests

    <Fact>
    Public Sub TableAdapterRoundTrip()
        TestSupport.FreshDatabases()
        Dim ta As New dsSaveInvSummaryTableAdapters.tblInvSummaryTableAdapter()
        ' Changes only this adapter instance's connection string.
        ta.Connection.ConnectionString &= ";Password=YOUR_DB_PASSWORD"
        Dim ds As New dsSaveInvSummary()
        Dim rw As DataRow = ds.tblInvSummary.NewRow()
        rw("InvNo") = "20201" : rw("CustomerID") = "C-1" : rw("Status") = "Open"
        rw("InvDate") = New Date(2026, 3, 15, 10, 30, 0)
        ds.tblInvSummary.Rows.Add(rw)
        ' Update returns the number of rows it wrote: here one insert.
        Assert.Equal(1, ta.Update(ds.tblInvSummary))

        ds.Clear()
        Assert.Equal(1, ta.Fill(ds.tblInvSummary, "20201"))
        ' Date and time of day come back equal to what was written.
        Assert.Equal(New Date(2026, 3, 15, 10, 30, 0), ds.tblInvSummary.Rows(0)("InvDate"))
        ds.tblInvSummary.Rows(0)("Status") = "Closed"
        ' The same Update call now sends the changed row as an update.
        Assert.Equal(1, ta.Update(ds.tblInvSummary))

        ' Dates compare as dates: BETWEEN finds the invoice only in its month.
        Dim taDates As New dsAllBtweenDatesAlsoClosedInvTableAdapters.tblInvSummaryTableAdapter()
        Dim dsDates As New DsAllBtweenDatesAlsoClosedInv()
        Assert.Equal(1, taDates.Fill(dsDates.tblInvSummary, New Date(2026, 3, 1), New Date(2026, 3, 31)))
        Assert.Equal("Closed", dsDates.tblInvSummary.Rows(0)("Status"))
        ' A February range finds nothing, so BETWEEN compares the dates rather than only matching
        ' any date at all.
        Assert.Equal(0, taDates.Fill(dsDates.tblInvSummary, New Date(2026, 2, 1), New Date(2026, 2, 28)))

        ds.Clear()
        ta.Fill(ds.tblInvSummary, "20201")
        ' Delete only marks the row; the next Update sends the delete, after which Fill finds zero
        ' rows.
        ds.tblInvSummary.Rows(0).Delete()
        Assert.Equal(1, ta.Update(ds.tblInvSummary))
        Assert.Equal(0, ta.Fill(ds.tblInvSummary, "20201"))
    End Sub

    <Fact>
    Public Sub MissingDatabaseFails()
        Dim vrDir As String = TestSupport.FreshDatabases()
        File.Delete(Path.Combine(vrDir, "dbMaster.sdf"))
        Dim ta As New dsGetCustInfoTableAdapters.tblCustomerTableAdapter()
        Dim ds As New dsGetCustInfo()
        ' Any exception type is accepted. The file check after it shows that Fill did not create a
        ' new empty database.
        Assert.ThrowsAny(Of Exception)(Sub() ta.Fill(ds.tblCustomer, "C-1"))
        Assert.False(File.Exists(Path.Combine(vrDir, "dbMaster.sdf")))
    End Sub
End Class
