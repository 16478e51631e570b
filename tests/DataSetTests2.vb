Imports Inventory_Manager

' The typed DataSets and TableAdapters over tblVendors, tblMachineParts, tblLastInvNo / tblLastInvNoRet
' and the single ones beside existing DataSets, filled and updated with the calls their forms make.
Public Class DataSetTests2
    ' tblVendors: a vendor saved as frmAddVendor does is listed by frmSuspendVendor (Vendor ID and
    ' PhoneNo read by position), read by frmViewVendors' reminder, and deleted through dsGetVendorData.
    <Fact>
    Public Sub VendorIsListedRemindedAndDeleted()
        ' This comes before any adapter is created, because the checks below read Rows(0) and
        ' exact counts and so assume the tables hold only what this method writes.
        TestSupport.FreshDatabases()
        Dim DsAddVendors As New dsAddVendors
        Dim taAddVendors As New dsAddVendorsTableAdapters.tblVendorsTableAdapter
        ' The table is filled with the ID about to be saved, as the form does; it is expected to
        ' find nothing here, so the row added next is the only one Update sends.
        taAddVendors.Fill(DsAddVendors.tblVendors, "V1")
        ' NewRow gives a detached row with the typed table's columns; each name written below,
        ' CpmpanyName included, must match a column of that table exactly, since the DataRow
        ' indexer throws on an unknown name.
        Dim DRSaveVendors As DataRow = DsAddVendors.tblVendors.NewRow
        DRSaveVendors("VendorID") = "V1"
        DRSaveVendors("CpmpanyName") = "Vendor One"
        DRSaveVendors("PaymentTerm") = "30 days"
        DRSaveVendors("TermOfDelivery") = "FOB"
        DRSaveVendors("PhoneNo") = "555-1"
        DRSaveVendors("RemindMe") = "Call first"
        DRSaveVendors("HoldBuying") = "No"
        DsAddVendors.tblVendors.Rows.Add(DRSaveVendors)
        ' Update sends the one Added row as an insert; once it succeeds, the row is accepted and
        ' becomes Unchanged.
        taAddVendors.Update(DsAddVendors.tblVendors)

        Dim DsSuspendVendor As New dsSuspendVendor
        Dim taSuspendVendor As New dsSuspendVendorTableAdapters.tblVendorsTableAdapter
        ' With no parameter this fill lists every vendor, so V1 is expected as row 0.
        taSuspendVendor.Fill(DsSuspendVendor.tblVendors)
        ' The values are read by position: index 1 must be VendorID and index 2 PhoneNo.
        ' Reordering the typed table's columns would break these checks as it would the form's
        ' reading.
        Assert.Equal("V1", DsSuspendVendor.tblVendors.Rows(0)(1))
        Assert.Equal("555-1", DsSuspendVendor.tblVendors.Rows(0)(2))

        Dim DsGetReminderMessageVendor As New dsGetReminderMessageVendor
        Dim taGetReminderMessageVendor As New dsGetReminderMessageVendorTableAdapters.tblVendorsTableAdapter
        ' The reminder fill is keyed by vendor ID and read by column name, so its three values
        ' come back from the single matching row.
        taGetReminderMessageVendor.Fill(DsGetReminderMessageVendor.tblVendors, "V1")
        Assert.Equal("Call first", DsGetReminderMessageVendor.tblVendors.Rows(0).Item("RemindMe"))
        Assert.Equal("30 days", DsGetReminderMessageVendor.tblVendors.Rows(0).Item("PaymentTerm"))
        Assert.Equal("FOB", DsGetReminderMessageVendor.tblVendors.Rows(0).Item("TermOfDelivery"))

        Dim DsGetVendorData As New dsGetVendorData
        Dim taGetVendorData As New dsGetVendorDataTableAdapters.tblVendorsTableAdapter
        taGetVendorData.Fill(DsGetVendorData.tblVendors, "V1")
        ' Delete on a freshly filled, Unchanged row only marks it Deleted, which is what lets the
        ' Update after it send a delete to the database.
        DsGetVendorData.tblVendors.Rows(0).Delete()
        taGetVendorData.Update(DsGetVendorData.tblVendors)
        ' A separate dataset is filled afterwards, so a count of 0 shows that the row is gone from
        ' the database, not just from the local table.
        Dim DsGetVendors As New dsGetVendors
        Dim taGetVendors As New dsGetVendorsTableAdapters.tblVendorsTableAdapter
        taGetVendors.Fill(DsGetVendors.tblVendors)
        Assert.Equal(0, DsGetVendors.tblVendors.Rows.Count)
    End Sub

    ' tblMachineParts: parts saved twice as frmMachinePartDetail does (delete the machine's rows of that
    ' sub folder, add the grid's) are shown by frmPartsTree's machine, sub-folder and part fills.
    <Fact>
    Public Sub MachinePartsSavedAreShownInTheTree()
        TestSupport.FreshDatabases()
        Dim DsMachineParts As New dsMachineParts
        Dim taMachineParts As New dsMachinePartsTableAdapters.tblMachinePartsTableAdapter
        ' There are two rounds. The first saves P-9 and P-2; the second deletes the machine's rows
        ' and saves P-1 and P-2. Only P-1 and P-2 should remain.
        For Each vrPartNo As String In {"P-9", "P-1"}
            taMachineParts.Fill(DsMachineParts.tblMachineParts, "Lathe", "Spindle")
            ' Indexed deletion inside the loop works because Delete on Unchanged rows only marks
            ' them, so the rows stay in place and indexes do not shift. On the first round the
            ' table is empty and 0 To -1 runs no pass.
            For m As Integer = 0 To DsMachineParts.tblMachineParts.Rows.Count - 1
                DsMachineParts.tblMachineParts.Rows(m).Delete()
            Next
            ' The marked rows are sent as deletes; once that is accepted they leave the table, so
            ' it is empty before the new rows are added.
            taMachineParts.Update(DsMachineParts.tblMachineParts)
            For Each vrNo As String In {vrPartNo, "P-2"}
                Dim dr As DataRow = DsMachineParts.tblMachineParts.NewRow
                dr("Name") = "Lathe"
                dr("Folder") = "Spindle"
                dr("PartName") = "Part " & vrNo
                dr("PartNo") = vrNo
                DsMachineParts.tblMachineParts.Rows.Add(dr)
                ' Update runs after each added row. Rows already sent are Unchanged, so each call
                ' inserts only the newest one.
                taMachineParts.Update(DsMachineParts.tblMachineParts)
            Next
        Next

        Dim DsLoadMainMachine As New dsLoadMainMachine
        Dim taLoadMainMachine As New dsLoadMainMachineTableAdapters.tblMachinePartsTableAdapter
        taLoadMainMachine.Fill(DsLoadMainMachine.tblMachineParts)
        ' Two part rows exist for Lathe, yet one row is expected, so this fill gives one row per
        ' machine name.
        Assert.Equal(1, DsLoadMainMachine.tblMachineParts.Rows.Count)
        Assert.Equal("Lathe", DsLoadMainMachine.tblMachineParts.Rows(0).Item("Name"))
        Dim DsLoadSubFolder As New dsLoadSubFolder
        Dim taLoadSubFolder As New dsLoadSubFolderTableAdapters.tblMachinePartsTableAdapter
        taLoadSubFolder.Fill(DsLoadSubFolder.tblMachineParts, "Lathe")
        Assert.Equal("Spindle", DsLoadSubFolder.tblMachineParts.Rows(0).Item("Folder"))
        Dim DsLoadParts As New dsLoadParts
        Dim taLoadParts As New dsLoadPartsTableAdapters.tblMachinePartsTableAdapter
        ' The parameters here are the folder first and then the machine, the reverse of the
        ' sub-folder fill's single machine argument order.
        taLoadParts.Fill(DsLoadParts.tblMachineParts, "Spindle", "Lathe")
        ' Select with an empty filter and a PartNo sort orders the rows, so the check does not
        ' depend on fill order. P-9 is absent because the second round deleted it.
        Assert.Equal({"P-1", "P-2"}, DsLoadParts.tblMachineParts.Select("", "PartNo").Select(Function(r) CStr(r.Item("PartNo"))))
        Assert.Equal("Part P-1", DsLoadParts.tblMachineParts.Select("", "PartNo")(0).Item("PartName"))
    End Sub

    ' tblLastInvNo and tblLastInvNoRet: the single row that frmInvoices and frmInvoiceRetail overwrite with
    ' the number just saved, each in its own table.
    <Fact>
    Public Sub LastInvoiceNumbersAreOverwritten()
        TestSupport.FreshDatabases()
        Dim DsPickLastInvNo As New dsPickLastInvNo
        Dim taPickLastInvNo As New dsPickLastInvNoTableAdapters.tblLastInvNoTableAdapter
        taPickLastInvNo.Fill(DsPickLastInvNo.tblLastInvNo)
        ' Rows(0) relies on the table already holding a row; on an empty table this line throws.
        Dim CurrentInvNoPick As DataRow = DsPickLastInvNo.tblLastInvNo.Rows(0)
        ' The number is stored and later compared as the string "20207", so the column is read as
        ' text.
        CurrentInvNoPick.Item("LastInvNo") = "20207"
        taPickLastInvNo.Update(DsPickLastInvNo.tblLastInvNo)

        Dim DsGetLastInvRetail As New dsGetLastInvRetail
        Dim taGetLastInvRetail As New dsGetLastInvRetailTableAdapters.tblLastInvNoRetTableAdapter
        taGetLastInvRetail.Fill(DsGetLastInvRetail.tblLastInvNoRet)
        DsGetLastInvRetail.tblLastInvNoRet.Rows(0)("LastInvNo") = "31"
        taGetLastInvRetail.Update(DsGetLastInvRetail.tblLastInvNoRet)

        ' A different dataset over the same tblLastInvNo is filled here. It should still show one
        ' row with the wholesale number, untouched by the retail write to tblLastInvNoRet.
        Dim DsPickLastInvNoRR As New dsPickLastInvNoRR
        Dim taPickLastInvNoRR As New dsPickLastInvNoRRTableAdapters.tblLastInvNoTableAdapter
        taPickLastInvNoRR.Fill(DsPickLastInvNoRR.tblLastInvNo)
        Assert.Equal(1, DsPickLastInvNoRR.tblLastInvNo.Rows.Count)
        Assert.Equal("20207", DsPickLastInvNoRR.tblLastInvNo.Rows(0).Item("LastInvNo"))
        ' The retail table is refilled from the database, so the check reads the stored "31"
        ' rather than only the value edited locally.
        taGetLastInvRetail.Fill(DsGetLastInvRetail.tblLastInvNoRet)
        Assert.Equal("31", DsGetLastInvRetail.tblLastInvNoRet.Rows(0).Item("LastInvNo"))
    End Sub

    ' Single TableAdapters: a retail invoice summary saved as frmInvoiceRetail does (dsSaveInvSummaryRR)
    ' is offered by frmInvoiceCriteria's invoice list (dbInvoicesDataSet) with its date.
    <Fact>
    Public Sub RetailSummaryIsListedForCriteria()
        TestSupport.FreshDatabases()
        Dim DsSaveInvSummaryRR As New dsSaveInvSummaryRR
        Dim taSaveInvSummaryRR As New dsSaveInvSummaryRRTableAdapters.tblInvSummaryTableAdapter
        ' As the form does, the summary table is first filled with the invoice number; none is
        ' expected, so the row below is inserted.
        taSaveInvSummaryRR.Fill(DsSaveInvSummaryRR.tblInvSummary, "RT-5")
        Dim NewRec As DataRow = DsSaveInvSummaryRR.tblInvSummary.NewRow()
        NewRec("InvNo") = "RT-5"
        NewRec("InvDate") = New Date(2026, 3, 4)
        NewRec("CustomerID") = "Cash Sales"
        ' TotalValue is written and compared as the string "120", so the column holds text.
        NewRec("TotalValue") = "120"
        NewRec("Status") = "Closed"
        NewRec("RecDate") = New Date(2026, 3, 4)
        DsSaveInvSummaryRR.tblInvSummary.Rows.Add(NewRec)
        taSaveInvSummaryRR.Update(DsSaveInvSummaryRR.tblInvSummary)

        Dim DbInvoicesDataSet As New dbInvoicesDataSet
        Dim TblInvSummaryTableAdapter As New dbInvoicesDataSetTableAdapters.tblInvSummaryTableAdapter
        TblInvSummaryTableAdapter.Fill(DbInvoicesDataSet.tblInvSummary)
        ' The unfiltered fill lists every summary. Select picks RT-5, and (0) throws if the saved
        ' summary is missing.
        Dim vrRow As DataRow = DbInvoicesDataSet.tblInvSummary.Select("InvNo = 'RT-5'")(0)
        Assert.Equal(New Date(2026, 3, 4), vrRow.Item("InvDate"))
        Assert.Equal("120", vrRow.Item("TotalValue"))
    End Sub
End Class
