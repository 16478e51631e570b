Imports System.IO
Imports System.Reflection
Imports Mono.Data.Sqlite
Imports Inventory_Manager

' Products, vendors and buyers, through their forms opened with the menu's flags.
Public Class ProductTests

    ' A mouse click (or double click) on the list row of the given ID.
    Friend Shared Sub ClickRow(ByVal lv As ListView, ByVal id As String, Optional ByVal vrEvent As String = "OnClick")
        ' First throws if no item's Text (its first column) equals id. Selecting the item before
        ' invoking the event is what lets the list's click handlers find the row.
        lv.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = id).Selected = True
        ' The protected On… method is found on Control and invoked on the list, so the list's
        ' Click or DoubleClick handlers run as for a mouse action.
        GetType(Control).GetMethod(vrEvent, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(lv, New Object() {EventArgs.Empty})
    End Sub

    Private Shared Sub Sql(ByVal vrDir As String, ByVal vrSql As String)
        ' The file is written straight through SQLite, so rows can be set in ways the forms do not
        ' offer.
        Using cn As New SqliteConnection("Data Source=" & Path.Combine(vrDir, "dbMaster.sdf"))
            cn.Open()
            Using cmd As New SqliteCommand(vrSql, cn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Private Shared Function Row(ByVal lv As ListView, ByVal id As String) As ListViewItem
        ' FirstOrDefault gives Nothing when no row has that ID, which the delete checks assert
        ' with Assert.Null.
        Return lv.Items.Cast(Of ListViewItem)().FirstOrDefault(Function(i) i.Text = id)
    End Function

    Private Shared Sub NewProduct(ByVal f As frmAddProduct, ByVal id As String)
        f.txtProductID.Text = id
        f.cmbProBrand.Text = "Acme"
        f.txtInvDesc.Text = "Hex bolt M8"
        f.txtCostPrice.Text = "2.50"
        f.txtSalesPrice.Text = "4.00"
        f.txtMinQty.Text = "5"
        f.txtMaxQty.Text = "50"
        ' The form stays open after saving; callers either cancel it or save again.
        f.cmdSave.PerformClick()
    End Sub

    <Fact>
    Public Sub ProductAddedListedEditedDeleted()
        TestSupport.FreshDatabases()
        ' View > Products
        vrCallForEditProductID = 0 : vrCallComesFromPO = 0 : vrCallComesFromInvoice = 0 : vrCallFromView = 1
        Dim lst As New frmViewArticles()
        lst.Show()
        ' The handler is registered before ToolStripButton1 is clicked, since that click opens the
        ' form. The handler saves and then cancels to close it.
        WhenShown(Of frmAddProduct)(Sub(f)
                                        NewProduct(f, "P-100")
                                        f.cmdCancel.PerformClick()
                                    End Sub)
        lst.ToolStripButton1.PerformClick()
        ' Column 3 shows 0 for the new product and column 1 its brand.
        Assert.Equal("0", Row(lst.lvVendors, "P-100").SubItems(3).Text)
        Assert.Equal("Acme", Row(lst.lvVendors, "P-100").SubItems(1).Text)

        ' Edit: the row clicked, then the form opens on it with its prices loaded.
        ClickRow(lst.lvVendors, "P-100")
        Dim vrPrices As String = ""
        WhenShown(Of frmAddProduct)(Sub(f)
                                        vrPrices = f.txtCostPrice.Text & "/" & f.txtSalesPrice.Text
                                        f.txtInvDesc.Text = "Hex bolt M10"
                                        f.cmdSave.PerformClick()
                                        f.cmdCancel.PerformClick()
                                    End Sub)
        lst.ToolStripButton2.PerformClick()
        ' The prices come back exactly as typed, with two decimals.
        Assert.Equal("2.50/4.00", vrPrices)
        lst.Dispose()
        ' A new list is opened so the edited description is read from the database again.
        lst = New frmViewArticles()
        lst.Show()
        Assert.Equal("Hex bolt M10", Row(lst.lvVendors, "P-100").SubItems(2).Text)
        lst.Dispose()

        ' A storage place longer than the 100 the table keeps: the save fails and the product stays.
        vrCallForEditProductID = 1 : vrEditProductCode = "P-100"
        Dim p As New frmAddProduct()
        p.Show()
        ' At 101 characters the text is one more than the 100 kept, so the save throws. The list
        ' below still shows M10, so no part of the failed save is kept.
        p.txtStoredAt.Text = New String("s"c, 101)
        Assert.ThrowsAny(Of Exception)(Sub() p.cmdSave.PerformClick())
        p.Dispose()
        lst = New frmViewArticles()
        lst.Show()
        Assert.Equal("Hex bolt M10", Row(lst.lvVendors, "P-100").SubItems(2).Text)

        ' Yes is set as the reply to the confirmation the delete asks for.
        TestSupport.Answer(DialogResult.Yes)
        ClickRow(lst.lvVendors, "P-100")
        lst.ToolStripButton3.PerformClick()
        Assert.Null(Row(lst.lvVendors, "P-100"))
        lst.Dispose()
    End Sub

    <Fact>
    Public Sub DuplicateProductAndVendorIDsRefused()
        TestSupport.FreshDatabases()
        vrCallForEditProductID = 0
        Dim p As New frmAddProduct()
        p.Show()
        ' Save is disabled until fields are entered.
        Assert.False(p.cmdSave.Enabled)
        NewProduct(p, "P-1")
        ' The second save of P-1 reports that the ID exists. The list count of 1 below shows that
        ' the duplicate was not stored.
        NewProduct(p, "P-1")
        Assert.Contains("already exists", TestSupport.LastMessage())
        p.Dispose()

        vrVendorEditCall = 0
        Dim v As New frmAddVendor()
        v.Show()
        ' V-1 is saved twice; the second save reports "already exisits", and the vendor list below
        ' holds one row.
        For i As Integer = 1 To 2
            v.txtVendorID.Text = "V-1"
            v.cmdSave.PerformClick()
        Next
        Assert.Contains("already exisits", TestSupport.LastMessage())
        v.Dispose()

        vrCallFromView = 1
        Dim lst As New frmViewArticles()
        lst.Show()
        Assert.Equal(1, lst.lvVendors.Items.Count)
        lst.Dispose()
        Dim lv As New frmViewVendors()
        lv.Show()
        Assert.Equal(1, lv.lvVendors.Items.Count)
        lv.Dispose()
    End Sub

    <Fact>
    Public Sub VendorAddedPhoneEditedDeleted()
        TestSupport.FreshDatabases()
        ' New > Vendor
        vrVendorEditCall = 0
        Dim v As New frmAddVendor()
        v.Show()
        v.txtVendorID.Text = "V-7"
        v.txtCompanyName.Text = "Seven Supplies"
        v.txtAddress1.Text = "1 Mill Road"
        v.txtPhoneNo.Text = "555-0100"
        v.cmdSave.PerformClick()
        v.Dispose()

        ' Edit > Vendor
        vrVendorEditCall = 1 : vrCallComesFromPO = 0
        Dim lst As New frmViewVendors()
        lst.Show()
        Assert.Equal("Seven Supplies", Row(lst.lvVendors, "V-7").SubItems(1).Text)
        ClickRow(lst.lvVendors, "V-7")
        WhenShown(Of frmAddVendor)(Sub(f)
                                       f.txtPhoneNo.Text = "555-0199"
                                       f.cmdSave.PerformClick()
                                   End Sub)
        ' The double-click opens the edit form on the selected V-7; the handler changes only the
        ' phone.
        ClickRow(lst.lvVendors, "V-7", "OnDoubleClick")
        ' Column 3 holds the phone, column 1 the company and column 4 the status, which is Open
        ' for a vendor not suspended.
        Assert.Equal("555-0199", Row(lst.lvVendors, "V-7").SubItems(3).Text)
        Assert.Equal("Seven Supplies", Row(lst.lvVendors, "V-7").SubItems(1).Text)
        Assert.Equal("Open", Row(lst.lvVendors, "V-7").SubItems(4).Text)

        TestSupport.Answer(DialogResult.Yes)
        ClickRow(lst.lvVendors, "V-7")
        lst.DeleteVendorToolStripMenuItem.PerformClick()
        Assert.Null(Row(lst.lvVendors, "V-7"))
        lst.Dispose()
    End Sub

    <Fact>
    Public Sub SuspendedVendorShownSuspended()
        TestSupport.FreshDatabases()
        vrVendorEditCall = 0
        Dim v As New frmAddVendor()
        v.Show()
        v.txtVendorID.Text = "V-9"
        v.cmdSave.PerformClick()
        v.Dispose()

        Dim s As New frmSuspendVendor()
        s.Show()
        ' Only one vendor exists, so row 0 is V-9; ticking its chkSuspend cell selects it for
        ' cmdSuspendSelected.
        s.dgvSuspendVendor.Rows(0).Cells("chkSuspend").Value = True
        s.cmdSuspendSelected.PerformClick()

        vrCallComesFromPO = 0
        Dim lst As New frmViewVendors()
        lst.Show()
        Assert.Equal("Suspended", Row(lst.lvVendors, "V-9").SubItems(4).Text)
        lst.Dispose()
    End Sub

    <Fact>
    Public Sub BuyerAddedCreditLimitEdited()
        Dim vrDir As String = TestSupport.FreshDatabases()
        ' New > Buyer
        vrCustomerEditCall = 0
        Dim b As New frmAddCustomers()
        b.Show()
        b.txtCustomerID.Text = "B-1"
        b.txtCustomerName.Text = "First Buyer"
        b.chkCreditLimitWarning.Checked = True
        b.txtCreditLimit.Text = "500"
        b.cmdSave.PerformClick()
        b.Dispose()

        ' Edit > Buyers
        vrCustomerEditCall = 1 : vrCallComesFromInvoice = 0 : vrCallComesFromPO = 0
        Dim lst As New frmViewCustomers()
        lst.Show()
        ClickRow(lst.lvVendors, "B-1")
        WhenShown(Of frmAddCustomers)(Sub(f)
                                          f.txtCreditLimit.Text = "800"
                                          f.cmdSave.PerformClick()
                                      End Sub)
        ClickRow(lst.lvVendors, "B-1", "OnDoubleClick")
        ' With nothing used yet, both the limit (column 2) and the balance (column 3) follow the
        ' new 800.
        Assert.Equal("800", Row(lst.lvVendors, "B-1").SubItems(2).Text)
        Assert.Equal("800", Row(lst.lvVendors, "B-1").SubItems(3).Text)

        ' An invoice of 53 leaves 747; raising the limit to 1000 keeps the 53 used.
        Sql(vrDir, "UPDATE tblCustomer SET BalanceLimit = '747' WHERE CustomerID = 'B-1'")
        ClickRow(lst.lvVendors, "B-1")
        WhenShown(Of frmAddCustomers)(Sub(f)
                                          f.txtCreditLimit.Text = "1000"
                                          f.cmdSave.PerformClick()
                                      End Sub)
        ClickRow(lst.lvVendors, "B-1", "OnDoubleClick")
        Assert.Equal("947", Row(lst.lvVendors, "B-1").SubItems(3).Text)
        lst.Dispose()
    End Sub

    ' Notes longer than the 200 the buyer table keeps: the save fails and the buyer stays as it was.
    <Fact>
    Public Sub BuyerKeptWhenEditCannotBeSaved()
        Dim vrDir As String = TestSupport.FreshDatabases()
        ' The buyer is inserted straight into the table with a limit and balance of 500, so the
        ' form can open on it for editing.
        Sql(vrDir, "INSERT INTO tblCustomer (CustomerID, CompanyName, PaymentTerm, TermOfDelivery, BAddress1, BAddress2, BAddress3, DAddress1, DAddress2, DAddress3, PhoneNo, MobileNo, EmailAddress, CreditLimit, CreditWarning, HoldSales, Notes, RemindMe, BalanceLimit) VALUES ('B-2', 'Second Buyer', '', '', '', '', '', '', '', '', '', '', '', '500', 'Yes', 'No', '', '', '500')")
        vrCustomerEditCall = 1 : vrCustomerIDToEdit = "B-2"
        Dim f As New frmAddCustomers()
        f.Show()
        ' At 220 characters the notes exceed the 200 the table keeps, so the save throws.
        f.txtNotes.Text = New String("n"c, 220)
        Assert.ThrowsAny(Of Exception)(Sub() f.cmdSave.PerformClick())
        f.Dispose()
        ' The flags are reset so the buyer list opens plainly, and the unchanged name shows that
        ' the failed save left the row as it was.
        vrCustomerEditCall = 0 : vrCallComesFromInvoice = 0 : vrCallComesFromPO = 0
        Dim lst As New frmViewCustomers()
        lst.Show()
        Assert.Equal("Second Buyer", Row(lst.lvVendors, "B-2").SubItems(1).Text)
        lst.Dispose()
    End Sub
End Class
