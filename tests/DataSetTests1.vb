Imports Inventory_Manager

' The typed DataSets and TableAdapters over tblPreferences, tblLoginData, tblRegData, tblRegister and
' tblMasterData, filled and updated with the calls their forms make.
Public Class DataSetTests1
    ' tblPreferences: the preferences saved through dsSaveMyInfo's TableAdapterManager are what the
    ' invoice form and the report letterheads read; the trial counter is left as it was.
    <Fact>
    Public Sub PreferencesSavedAreReadByTheForms()
        ' This runs before any adapter is made, so every fill below reads the databases it leaves.
        TestSupport.FreshDatabases()
        Dim DsSaveMyInfo As New dsSaveMyInfo
        Dim taSaveMyInfo As New dsSaveMyInfoTableAdapters.tblPreferencesTableAdapter
        ' Rows(0) below needs the fill to bring back at least one row, because on an empty table
        ' the DataRowCollection indexer throws IndexOutOfRangeException.
        taSaveMyInfo.Fill(DsSaveMyInfo.tblPreferences)
        DsSaveMyInfo.tblPreferences.Rows(0).Item("CompanyName") = "Acme Tools"
        DsSaveMyInfo.tblPreferences.Rows(0).Item("Currency") = "EUR"
        DsSaveMyInfo.tblPreferences.Rows(0).Item("InvNotes") = "Thank you"
        ' UpdateAll only writes through adapters assigned to the manager, so the preferences
        ' adapter is set on it first; three columns edited on one row count as one updated row,
        ' hence the expected 1.
        Dim mgr As New dsSaveMyInfoTableAdapters.TableAdapterManager
        mgr.tblPreferencesTableAdapter = taSaveMyInfo
        Assert.Equal(1, mgr.UpdateAll(DsSaveMyInfo))

        ' Separate datasets and adapters read the row back, so the assertions see what reached the
        ' database and not the edited rows still in memory.
        Dim DsGetMyInfo As New dsGetMyInfo
        Dim taGetMyInfo As New dsGetMyInfoTableAdapters.tblPreferencesTableAdapter
        taGetMyInfo.Fill(DsGetMyInfo.tblPreferences)
        Assert.Equal("EUR", DsGetMyInfo.tblPreferences.Rows(0).Item("Currency"))
        Assert.Equal("Thank you", DsGetMyInfo.tblPreferences.Rows(0).Item("InvNotes"))
        ' Logo must come back as a Byte array; a DBNull or any other type fails here.
        Assert.IsType(Of Byte())(DsGetMyInfo.tblPreferences.Rows(0).Item("Logo"))

        Dim DsGetCompanyInfo As New dsGetCompanyInfo
        Dim taGetCompanyInfo As New dsGetCompanyInfoTableAdapters.tblPreferencesTableAdapter
        taGetCompanyInfo.Fill(DsGetCompanyInfo.tblPreferences)
        Assert.Equal("Acme Tools", DsGetCompanyInfo.tblPreferences.Rows(0).Item("CompanyName"))

        Dim DsGetLogAttFromPref As New dsGetLogAttFromPref
        Dim taGetLogAttFromPref As New dsGetLogAttFromPrefTableAdapters.tblPreferencesTableAdapter
        taGetLogAttFromPref.Fill(DsGetLogAttFromPref.tblPreferences)
        Assert.Equal("", DsGetLogAttFromPref.tblPreferences.Rows(0).Item("MemoSymbol"))
    End Sub

    ' tblLoginData: add a user (frmAddUsers), change the password (frmChangePWD), delete the user
    ' (frmDeleteUser), each seen in the all-rows fill the login uses.
    <Fact>
    Public Sub UserIsAddedChangedAndDeleted()
        TestSupport.FreshDatabases()
        Dim DsAddUsers As New dsAddUsers
        Dim taAddUsers As New dsAddUsersTableAdapters.tblLoginDataTableAdapter
        ' The name is the fill's filter, so no row comes back before the user is added.
        taAddUsers.Fill(DsAddUsers.tblLoginData, "Clerk")
        Assert.Equal(0, DsAddUsers.tblLoginData.Rows.Count)
        ' NewRow only builds a row with the table's schema; it takes part in Update only after
        ' Rows.Add marks it Added, which makes the adapter insert it.
        Dim CurrentDataRow As DataRow = DsAddUsers.tblLoginData.NewRow
        CurrentDataRow("Name") = "Clerk"
        CurrentDataRow("PWD") = "one"
        CurrentDataRow("Status") = "Operator"
        DsAddUsers.tblLoginData.Rows.Add(CurrentDataRow)
        taAddUsers.Update(DsAddUsers.tblLoginData)
        ' Refilling after the Update gives 1 rather than 2 because generated TableAdapters clear
        ' the table before filling unless ClearBeforeFill is turned off.
        taAddUsers.Fill(DsAddUsers.tblLoginData, "Clerk")
        Assert.Equal(1, DsAddUsers.tblLoginData.Rows.Count)

        Dim DsChangePWD As New dsChangePWD
        Dim taChangePWD As New dsChangePWDTableAdapters.tblLoginDataTableAdapter
        taChangePWD.Fill(DsChangePWD.tblLoginData, "Clerk")
        ' Editing a filled row marks it Modified, so Update sends an UPDATE for that row alone.
        DsChangePWD.tblLoginData.Rows(0).Item("PWD") = "two"
        taChangePWD.Update(DsChangePWD.tblLoginData)

        Dim DsLoginData As New dsLoginData
        Dim taLoginData As New dsLoginDataTableAdapters.tblLoginDataTableAdapter
        taLoginData.Fill(DsLoginData.tblLoginData)
        Assert.Equal("two", DsLoginData.tblLoginData.Select("Name = 'Clerk'")(0).Item("PWD"))
        ' Assert.Single requires exactly one Admin row, so adding and changing Clerk must not have
        ' added another Admin row.
        Assert.Single(DsLoginData.tblLoginData.Select("Name = 'Admin'"))

        Dim DsDelUser As New dsDelUser
        Dim taDelUser As New dsDelUserTableAdapters.tblLoginDataTableAdapter
        taDelUser.Fill(DsDelUser.tblLoginData, "Clerk")
        ' Delete only marks the row Deleted so that Update can send a DELETE; removing it from
        ' Rows instead would drop it from the table with nothing sent to the database.
        DsDelUser.tblLoginData.Rows(0).Delete()
        taDelUser.Update(DsDelUser.tblLoginData)
        Dim DsLoadComboDel As New dsLoadComboDel
        Dim taLoadComboDel As New dsLoadComboDelTableAdapters.tblLoginDataTableAdapter
        taLoadComboDel.Fill(DsLoadComboDel.tblLoginData)
        Assert.Empty(DsLoadComboDel.tblLoginData.Select("Name = 'Clerk'"))
        Assert.Single(DsLoadComboDel.tblLoginData.Select("Name = 'Admin'"))
    End Sub

    ' tblRegData: a fill and an update of another column leave Bought and KeyP as they were; the
    ' columns the mail (frmMenu) and the main-computer check (frmRepinvoice) read come back.
    <Fact>
    Public Sub RegDataUpdateKeepsBoughtAndKeyP()
        TestSupport.FreshDatabases()
        Dim DsGetKey As New dsGetKey
        Dim taGetKey As New dsGetKeyTableAdapters.tblRegDataTableAdapter
        taGetKey.Fill(DsGetKey.tblRegData)
        Dim vrBought As Object = DsGetKey.tblRegData.Rows(0).Item("Bought")
        Dim vrKeyP As Object = DsGetKey.tblRegData.Rows(0).Item("KeyP")
        ' CObj makes both arguments Object for the comparison; Bought is captured before the
        ' update so it can be compared after it.
        Assert.NotEqual(CObj("Bought"), vrBought)
        DsGetKey.tblRegData.Rows(0).Item("CPUID") = "CPU-TEST-1"
        ' Only the CPUID column of one row changed, so Update reports one row.
        Assert.Equal(1, taGetKey.Update(DsGetKey.tblRegData))

        Dim DsGetCPUInfoID As New dsGetCPUInfoID
        Dim taGetCPUInfoID As New dsGetCPUInfoIDTableAdapters.tblRegDataTableAdapter
        taGetCPUInfoID.Fill(DsGetCPUInfoID.tblRegData)
        Assert.Equal("CPU-TEST-1", DsGetCPUInfoID.tblRegData.Rows(0).Item("CPUID"))

        Dim DsGetKeyREgDT As New dsGetKeyREgDT
        Dim taGetKeyREgDT As New dsGetKeyREgDTTableAdapters.tblRegDataTableAdapter
        taGetKeyREgDT.Fill(DsGetKeyREgDT.tblRegData)
        Dim rw As DataRow = DsGetKeyREgDT.tblRegData.Rows(0)
        ' A different dataset reads the row after the update, and Bought and KeyP must equal the
        ' values captured before it.
        Assert.Equal(vrBought, rw.Item("Bought"))
        Assert.Equal(vrKeyP, rw.Item("KeyP"))
        ' IsType needs an exact Date, so a DBNull or a date stored as a string fails.
        Assert.IsType(Of Date)(rw.Item("DateActivated"))
        Assert.True(Len(rw.Item("ProductKey")) > 0)

        Dim DsMasterRegMatch As New dsMasterRegMatch
        Dim taMasterRegMatch As New dsMasterRegMatchTableAdapters.tblRegDataTableAdapter
        taMasterRegMatch.Fill(DsMasterRegMatch.tblRegData)
        Assert.Equal(vrKeyP, DsMasterRegMatch.tblRegData.Rows(0).Item("KeyP"))
    End Sub

    ' tblRegister (dbInvoices) gives the same key half to the trial mail, the menu mail, the key
    ' entry and the login; tblMasterData (dbMaster) fills for the menu and the trial form.
    <Fact>
    Public Sub RegisterAndMasterDataFill()
        TestSupport.FreshDatabases()
        Dim DsConnectWithInv As New dsConnectWithInv
        Dim taConnectWithInv As New dsConnectWithInvTableAdapters.tblRegisterTableAdapter
        taConnectWithInv.Fill(DsConnectWithInv.tblRegister)
        ' Assigning the cell to a String converts it, and a DBNull here throws
        ' InvalidCastException before the assertion is reached.
        Dim vrKeyInv As String = DsConnectWithInv.tblRegister.Rows(0).Item("ProductKey")
        Assert.True(Len(vrKeyInv) > 0)

        Dim DsGetKeyP2 As New dsGetKeyP2
        Dim taGetKeyP2 As New dsGetKeyP2TableAdapters.tblRegisterTableAdapter
        taGetKeyP2.Fill(DsGetKeyP2.tblRegister)
        Dim DsReadKeyFromInv As New dsReadKeyFromInv
        Dim taReadKeyFromInv As New dsReadKeyFromInvTableAdapters.tblRegisterTableAdapter
        taReadKeyFromInv.Fill(DsReadKeyFromInv.tblRegister)
        Dim DsRegInvoicesMatch As New dsRegInvoicesMatch
        Dim taRegInvoicesMatch As New dsRegInvoicesMatchTableAdapters.tblRegisterTableAdapter
        taRegInvoicesMatch.Fill(DsRegInvoicesMatch.tblRegister)
        ' Each of the other three adapters over tblRegister must return the same ProductKey as the
        ' first.
        Assert.True(vrKeyInv = DsGetKeyP2.tblRegister.Rows(0).Item("ProductKey"))
        Assert.True(vrKeyInv = DsReadKeyFromInv.tblRegister.Rows(0).Item("ProductKey"))
        Assert.True(vrKeyInv = DsRegInvoicesMatch.tblRegister.Rows(0).Item("ProductKey"))

        Dim DsLoginTimes As New dsLoginTimes
        Dim taLoginTimes As New dsLoginTimesTableAdapters.tblMasterDataTableAdapter
        Dim DsGetLoginNo As New dsGetLoginNo
        Dim taGetLoginNo As New dsGetLoginNoTableAdapters.tblMasterDataTableAdapter
        ' Fill returns the number of rows it loaded, so only the two counts are compared and not
        ' the rows' contents.
        Assert.Equal(taLoginTimes.Fill(DsLoginTimes.tblMasterData), taGetLoginNo.Fill(DsGetLoginNo.tblMasterData))
    End Sub
End Class
