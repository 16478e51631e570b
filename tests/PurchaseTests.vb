Imports System.IO
Imports Mono.Data.Sqlite
Imports Inventory_Manager

' Purchase orders, goods-in, payables and payments made, landing cost, opening stock and
' purchase returns, through their forms opened with the menu's flags.
Public Class PurchaseTests

    Private Shared Sub Exec(ByVal vrDir As String, ByVal vrDb As String, ByVal vrSql As String, ByVal ParamArray vrValues As Object())
        ' Every call opens and closes its own connection, so each statement stands on its own
        ' before a form reads the same database file.
        Using cn As New SqliteConnection("Data Source=" & Path.Combine(vrDir, vrDb))
            cn.Open()
            Using cmd As New SqliteCommand(vrSql, cn)
                For i As Integer = 0 To vrValues.Length - 1
                    cmd.Parameters.AddWithValue("@p" & (i + 1), vrValues(i))
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Returns the first column of the first row, turned into text so tests can compare it with a
    ''' string; concatenated SELECTs let one call check several columns at once.
    ''' </summary>
    Private Shared Function Scalar(ByVal vrDir As String, ByVal vrDb As String, ByVal vrSql As String) As String
        Using cn As New SqliteConnection("Data Source=" & Path.Combine(vrDir, vrDb))
            cn.Open()
            Using cmd As New SqliteCommand(vrSql, cn)
                Return Convert.ToString(cmd.ExecuteScalar())
            End Using
        End Using
    End Function

    ' Vendor V-1 with products A-1 (stock 12, cost 2.50) and A-2 (stock 3, cost 10).
    Private Shared Function Seed() As String
        ' Every seeded test starts from new database files, and later calls address these files by
        ' the returned directory.
        Dim vrDir As String = TestSupport.FreshDatabases()
        Exec(vrDir, "dbMaster.sdf", "INSERT INTO tblVendors (VendorID, CpmpanyName, PaymentTerm, TermOfDelivery, Address1, Address2, Address3, Address4, PhoneNo, Holdbuying, RemindMe) VALUES ('V-1', 'Vend One', '30 days', 'Ex works', 'Street 1', 'Town', '', '', '555-1', 'No', 'Call first')")
        For Each a As String() In {New String() {"A-1", "12", "2.50"}, New String() {"A-2", "3", "10"}}
            ' The article code is passed once and used for the code and both descriptions through
            ' SQL concatenation, giving for example "Desc A-1".
            Exec(vrDir, "dbMaster.sdf", "INSERT INTO tblArticles (ProductCode, ProdBrand, PODesc, InvDesc, StorageLocation, CategoryMark, CurrentStock, CostPrice, SalesPrice, Vendor, MOQ, MxOQ, RemindMe, RemindIn, Discount, DiscountRate, SuspendBuying, SuspendSales) VALUES (@p1, 'Acme', 'Desc ' || @p1, 'Desc ' || @p1, 'Shelf', 'Cat', @p2, @p3, '20', 'V-1', '1', '100', '', '', '', '', 'No', 'No')", a(0), a(1), a(2))
        Next
        Return vrDir
    End Function

    ' An open PO no. 1001 to V-1 for 10 of A-1 at 2.50 and 4 of A-2 at 10, as frmPurchaseOrder saves it.
    Private Shared Sub SeedPO(ByVal vrDir As String)
        For Each l As String() In {New String() {"A-1", "10", "2.50", "25.00"}, New String() {"A-2", "4", "10", "40.00"}}
            ' Line totals are stored precomputed: 10 × 2.50 = 25.00 and 4 × 10 = 40.00, which
            ' together give the GrandTotal of 65.
            Exec(vrDir, "dbPOs.sdf", "INSERT INTO tblPOs (PONo, VendorID, VendorName, PODate, ProductID, ProductDesc, CatMark, Qnty, UPrice, TotalOfRow, TaxRate, GrandTotal, Currency, QntyIn, PaymentTerm, DeliveryTerm, Notes) VALUES ('1001', 'V-1', 'Vend One', @p5, @p1, 'Desc', 'Cat', @p2, @p3, @p4, '0', '65', '$', '0', '', '', '')", l(0), l(1), l(2), l(3), Today)
        Next
        ' The summary row marks the PO Open, which is the state goods-in and the PO views look
        ' for.
        Exec(vrDir, "dbPOs.sdf", "INSERT INTO tblPOSummary (PONo, PODate, VendorID, Status, VendorPhone, Currency, TotalValue) VALUES ('1001', @p1, 'V-1', 'Open', '555-1', '$', '65')", Today)
    End Sub

    ' Raises a mouse event (OnClick, OnDoubleClick) on a control, as the user's click would.
    Private Shared Sub Raise(ByVal c As Control, ByVal vrEvent As String)
        ' The protected On-methods are reached by reflection with empty event args, so the
        ' control's handlers run as they would after a real click.
        GetType(Control).GetMethod(vrEvent, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    ' Double-clicks the list row of the given ID in a picker.
    Private Shared Sub PickRow(ByVal lv As ListView, ByVal id As String)
        ' First throws if no row carries that ID, so a missing product or vendor fails the test at
        ' the pick.
        lv.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = id).Selected = True
        Raise(lv, "OnDoubleClick")
    End Sub

    ' Double-clicks the "Click Me" cell of the PO, picks the product in the list that opens and types its quantity.
    Private Shared Sub PickProduct(ByVal f As frmPurchaseOrder, ByVal vrCode As String, ByVal vrQty As String)
        ' The last grid row is the one that takes a new product, so successive calls fill one line
        ' after another.
        Dim vrRow As Integer = f.dgvPO.RowCount - 1
        f.dgvPO.CurrentCell = f.dgvPO.Item(1, vrRow)
        ' The handler for the article picker is set before the double click that opens it.
        WhenShown(Of frmViewArticles)(Sub(a) PickRow(a.lvVendors, vrCode))
        Raise(f.dgvPO, "OnDoubleClick")
        ' The pick leaves the quantity cell of that line open for typing.
        f.dgvPO.EditingControl.Text = vrQty
        ' EndEdit commits the typed quantity to the cell, which is what makes the form recompute
        ' the line.
        f.dgvPO.EndEdit()
    End Sub

    <Fact>
    Public Sub PurchaseOrderWithTwoLinesSavedAndReadBack()
        Dim vrDir As String = Seed()
        ' A zero in the shared flag opens the form for a new PO, which on fresh databases is
        ' numbered 1001.
        flgExistingPO = 0
        Dim f As New frmPurchaseOrder()
        f.Show()
        Assert.Equal("1001", f.txtPONo.Text)
        WhenShown(Of frmViewVendors)(Sub(v) PickRow(v.lvVendors, "V-1"))
        f.cmdVendor.PerformClick()
        Assert.Equal("30 days", f.txtPaymentTerm.Text)
        PickProduct(f, "A-1", "10")
        PickProduct(f, "A-2", "4")
        ' A quantity typed as letters is refused.
        f.dgvPO.Item(5, 1).Value = "four"
        ' A non-numeric quantity is replaced with "0" as soon as it is set, not only at save time.
        Assert.Equal("0", f.dgvPO.Item(5, 1).Value)
        f.dgvPO.Item(5, 1).Value = "4"
        ' 10 × 2.50 + 4 × 10 = 65.00.
        Assert.Equal("65.00", f.lblGrandTotal.Text)
        f.cmdSave.PerformClick()
        ' One row per grid line, each carrying the vendor's name.
        Assert.Equal("2", Scalar(vrDir, "dbPOs.sdf", "SELECT count(*) FROM tblPOs WHERE PONo = '1001' AND VendorName = 'Vend One'"))
        Assert.Equal("Open|65|555-1", Scalar(vrDir, "dbPOs.sdf", "SELECT Status || '|' || TotalValue || '|' || VendorPhone FROM tblPOSummary WHERE PONo = '1001'"))

        ' Edit > Purchase Order loads it back; a new PO gets the next number.
        flgExistingPO = 1 : vrPONoWrite = "1001"
        ' With the flag at 1 and the number set, the new form reads that PO back from the
        ' database.
        f = New frmPurchaseOrder()
        f.Show()
        Assert.Equal("A-2", f.dgvPO.Item(1, 1).Value)
        Assert.Equal("4", f.dgvPO.Item(5, 1).Value)
        Assert.Equal("Vendor ID: V-1", f.lblVendorID.Text)
        f.Dispose()
        ' Back to zero, so this form opens as a new PO and takes the number after the one saved.
        flgExistingPO = 0
        f = New frmPurchaseOrder()
        f.Show()
        Assert.Equal("1002", f.txtPONo.Text)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub GoodsReceivedUnderPORaiseStockAndWritePayable()
        Dim vrDir As String = Seed()
        SeedPO(vrDir)
        Dim f As New frmGoodsIn()
        f.Show()
        ' Choosing the PO loads its lines into the grid, A-1 first and A-2 second, in seeded
        ' order.
        f.cmbPONo.SelectedItem = "1001"
        ' Column 6 holds the quantity received now; only A-1 gets any this time.
        f.dgvGoodsIn.Item(6, 0).Value = "6"
        f.cmdSave.PerformClick()
        ' 12 in stock plus 6 received gives 18.
        Assert.Equal("18", Scalar(vrDir, "dbMaster.sdf", "SELECT CurrentStock FROM tblArticles WHERE ProductCode = 'A-1'"))
        Assert.Equal("6", Scalar(vrDir, "dbPOs.sdf", "SELECT QntyIn FROM tblPOs WHERE PONo = '1001' AND ProductID = 'A-1'"))
        Assert.Equal("6|V-1", Scalar(vrDir, "dbPOs.sdf", "SELECT Received || '|' || VendorID FROM tblGoodsIn WHERE PONo = '1001'"))
        ' The payable equals the received value, 6 × 2.50 = 15, and nothing is paid yet, so the
        ' balance is also 15.
        Assert.Equal("15|15|V-1", Scalar(vrDir, "dbPOs.sdf", "SELECT Amount || '|' || Balance || '|' || Vendor FROM tblPayables WHERE Reference = '1001'"))
        ' The PO stays Open while 4 of A-1 and all 4 of A-2 are still due.
        Assert.Equal("Open", Scalar(vrDir, "dbPOs.sdf", "SELECT Status FROM tblPOSummary WHERE PONo = '1001'"))

        ' The rest received: the same payable grows and the PO is closed.
        f.cmbPONo.SelectedItem = "1001"
        ' On reselection, column 4 shows what has already come in against the PO.
        Assert.Equal("6", CStr(f.dgvGoodsIn.Item(4, 0).Value))
        f.dgvGoodsIn.Item(6, 0).Value = "4"
        f.dgvGoodsIn.Item(6, 1).Value = "4"
        f.cmdSave.PerformClick()
        ' The payable grows by 4 × 2.50 + 4 × 10 = 50, so 15 becomes 65.
        Assert.Equal("65|65", Scalar(vrDir, "dbPOs.sdf", "SELECT Amount || '|' || Balance FROM tblPayables WHERE Reference = '1001'"))
        ' Receiving against the same PO adds to the existing payable row rather than writing a
        ' second one.
        Assert.Equal("1", Scalar(vrDir, "dbPOs.sdf", "SELECT count(*) FROM tblPayables"))
        Assert.Equal("Closed", Scalar(vrDir, "dbPOs.sdf", "SELECT Status FROM tblPOSummary WHERE PONo = '1001'"))
        ' A closed PO is no longer offered for goods-in.
        Assert.DoesNotContain("1001", f.cmbPONo.Items.Cast(Of Object).Select(Function(o) CStr(o)))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub PaymentLowersPayableBalance()
        Dim vrDir As String = Seed()
        ' The same parameter fills both the reference date and the payment date.
        Exec(vrDir, "dbPOs.sdf", "INSERT INTO tblPayables (Reference, RefDate, Amount, Paid, Balance, PaymentDate, PaymentRef, Vendor, Currency) VALUES ('1001', @p1, '65', '0', '65', @p1, '', 'V-1', '$')", Today)
        ' As frmPayables opens it on a double-clicked payable.
        vrRefPaymentMadeLoadCall = 1 : vrRefNoForPaymentMade = "1001"
        Dim f As New frmPaymentsMade()
        f.Show()
        ' The balance read from the payable is shown with two decimals.
        Assert.Equal("Balance: 65.00", f.lblBalance.Text)
        f.txtPaid.Text = "forty"
        f.cmdSave.PerformClick()
        ' Text in the paid box is refused with a message, and the database is not changed.
        Assert.Equal("Amount paid must be a numeric value only", TestSupport.LastMessage())
        f.txtPaid.Text = "40"
        f.cmbMode.Text = "Cash"
        f.cmdSave.PerformClick()
        ' 65 − 40 = 25 on the payable itself.
        Assert.Equal("40|25", Scalar(vrDir, "dbPOs.sdf", "SELECT Paid || '|' || Balance FROM tblPayables WHERE Reference = '1001'"))
        ' Each payment is also logged with its mode and the balance left after it.
        Assert.Equal("40|25|Cash|V-1", Scalar(vrDir, "dbPOs.sdf", "SELECT Paid || '|' || Balance || '|' || Mode || '|' || VendorID FROM tblPaymentsMade WHERE RefNo = '1001'"))
        Assert.Equal("Balance: 25.00", f.lblBalance.Text)
        f.Dispose()
        ' Shared flags outlive the test, so this one goes back to 0.
        vrRefPaymentMadeLoadCall = 0
    End Sub

    ' Accounts > Amount Payable: a double click on the payable pays 17.50; the screen shows it at once.
    <Fact>
    Public Sub PayablesShowPaymentRightAfterIt()
        Dim vrDir As String = Seed()
        Exec(vrDir, "dbPOs.sdf", "INSERT INTO tblPayables (Reference, RefDate, Amount, Paid, Balance, PaymentDate, PaymentRef, Vendor, Currency) VALUES ('1001', @p1, '65', '0', '65', @p1, '', 'V-1', '$')", Today)
        Dim f As New frmPayables()
        f.Show()
        ' The drop-down is clicked before V-1 is chosen, as a user would open it.
        Raise(f.cmbBName, "OnClick")
        f.cmbBName.SelectedItem = "V-1"
        ' The current cell sits on the only payable row, so the double click acts on it.
        f.dgvPayments.CurrentCell = f.dgvPayments(0, 0)
        ' Inside the payment window: 17.50 is paid in cash, saved, and the window is closed, which
        ' hands control back to the payables screen.
        WhenShown(Of frmPaymentsMade)(Sub(p)
                                          p.txtPaid.Text = "17.50"
                                          p.cmbMode.Text = "Cash"
                                          p.cmdSave.PerformClick()
                                          p.cmdClose.PerformClick()
                                      End Sub)
        Raise(f.dgvPayments, "OnDoubleClick")
        ' Columns 4 and 5 hold paid and balance: 65 − 17.50 = 47.50, shown without reopening the
        ' screen.
        Assert.Equal("17.50 47.50", f.dgvPayments(4, 0).Value & " " & f.dgvPayments(5, 0).Value)
        Assert.Equal("Total Paid: $  17.50|Balance Due: $  47.50", f.lblRec.Text & "|" & f.lblBal.Text)

        ' Under a culture with a decimal comma the program stores and shows 65,5 and 17,25.
        Exec(vrDir, "dbPOs.sdf", "UPDATE tblPayables SET Amount = '65,5', Paid = '17,25', Balance = '48,25'")
        ' The thread culture is saved and restored in Finally, so a failed assert cannot leave
        ' de-DE in place for later tests.
        Dim vrCulture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            ' Clearing the selection first makes choosing V-1 again a real change, so the grid
            ' reloads the updated row.
            f.cmbBName.SelectedIndex = -1
            f.cmbBName.SelectedItem = "V-1"
            ' Under de-DE the comma values are read as decimals and shown with two places, so 65,5
            ' becomes 65,50.
            Assert.Equal("65,50 17,25 48,25", f.dgvPayments(3, 0).Value & " " & f.dgvPayments(4, 0).Value & " " & f.dgvPayments(5, 0).Value)
            Assert.Equal("Total Value: $  65,50|Total Paid: $  17,25|Balance Due: $  48,25", f.lblTotal.Text & "|" & f.lblRec.Text & "|" & f.lblBal.Text)
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = vrCulture
        End Try
        f.Dispose()
    End Sub

    <Fact>
    Public Sub GoodsInWithoutPO()
        Dim vrDir As String = Seed()
        Dim f As New frmGoodsInNoPO()
        f.Show()
        ' Index 0 is V-1, the only vendor seeded.
        f.cmbVendor.SelectedIndex = 0
        f.cmbArticleNo.SelectedItem = "A-2"
        f.txtGoodsIn.Text = "5"
        f.cmdSave.PerformClick()
        ' 3 in stock plus 5 received gives 8.
        Assert.Equal("8", Scalar(vrDir, "dbMaster.sdf", "SELECT CurrentStock FROM tblArticles WHERE ProductCode = 'A-2'"))
        ' Goods received without a PO are filed under a reference made of "Direct Purchase-" and
        ' the vendor ID, together with the stock after receipt.
        Assert.Equal("5|8", Scalar(vrDir, "dbPOs.sdf", "SELECT Received || '|' || CurrentStock FROM tblGoodsIn WHERE PONo = 'Direct Purchase-V-1'"))
        ' The payable is 5 × 10 at A-2's cost price.
        Assert.Equal("50|50", Scalar(vrDir, "dbPOs.sdf", "SELECT Amount || '|' || Balance FROM tblPayables WHERE Reference = 'Direct Purchase-V-1'"))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub OpeningStockWritten()
        Dim vrDir As String = Seed()
        Dim f As New frmOpeningStock()
        f.Show()
        ' Column 2 of the first row is A-1's stock; "x" is not a number.
        f.dgvOpStock.Item(2, 0).Value = "x"
        f.cmdSave.PerformClick()
        ' The non-numeric entry leaves the stored stock unchanged at 12.
        Assert.Equal("12", Scalar(vrDir, "dbMaster.sdf", "SELECT CurrentStock FROM tblArticles WHERE ProductCode = 'A-1'"))
        f.dgvOpStock.Item(2, 0).Value = "40"
        f.cmdSave.PerformClick()
        ' The entered figure replaces the stock rather than adding to it, giving 40, not 52.
        Assert.Equal("40", Scalar(vrDir, "dbMaster.sdf", "SELECT CurrentStock FROM tblArticles WHERE ProductCode = 'A-1'"))
    End Sub

    <Fact>
    Public Sub PurchaseReturnLowersStockAndPayable()
        Dim vrDir As String = Seed()
        SeedPO(vrDir)
        Dim g As New frmGoodsIn()
        g.Show()
        g.cmbPONo.SelectedItem = "1001"
        ' All 10 of A-1 are received, so stock goes to 22 and a payable of 25 is written.
        g.dgvGoodsIn.Item(6, 0).Value = "10"
        g.cmdSave.PerformClick()
        g.Dispose()

        Dim f As New frmReturns()
        f.Show()
        ' Sales return with Cash Sales looked at first.
        f.rbSR.PerformClick()
        Raise(f.cmbBuyer, "OnClick")
        f.cmbBuyer.SelectedItem = "Cash Sales"
        f.rbPR.PerformClick()
        Raise(f.cmbVendor, "OnClick")
        f.cmbVendor.SelectedItem = "V-1"
        f.cmbArticleNo.SelectedItem = "A-1"
        f.txtGoodsIn.Text = "3"
        ' Find lists the goods-in rows for this vendor and article; the first row is then selected
        ' by a click.
        f.cmdFind.PerformClick()
        f.dgvPR.CurrentCell = f.dgvPR.Item(0, 0)
        Raise(f.dgvPR, "OnClick")
        f.cmdSave.PerformClick()
        ' 22 − 3 returned = 19.
        Assert.Equal("19", Scalar(vrDir, "dbMaster.sdf", "SELECT CurrentStock FROM tblArticles WHERE ProductCode = 'A-1'"))
        ' 25 − 3 × 2.50 = 17.5 on both amount and balance.
        Assert.Equal("17.5|17.5", Scalar(vrDir, "dbPOs.sdf", "SELECT Amount || '|' || Balance FROM tblPayables WHERE Reference = '1001'"))
        ' The return is also logged as a payment row carrying the new balance.
        Assert.Equal("17.5", Scalar(vrDir, "dbPOs.sdf", "SELECT Balance FROM tblPaymentsMade WHERE RefNo = '1001'"))

        ' A sales return of the whole first line of a two-line invoice: the line left keeps the
        ' invoice totals, less the returned value.
        Exec(vrDir, "dbMaster.sdf", "INSERT INTO tblCustomer (CustomerID, CompanyName, BalanceLimit) VALUES ('C-1', 'Buyer One', '1000')")
        ' Invoice 20201 has 2 of A-1 for 40 and 1 of A-2 for 20, so its stored totals are 60.
        For Each l As String() In {New String() {"A-1", "2", "40"}, New String() {"A-2", "1", "20"}}
            Exec(vrDir, "dbInvoices.sdf", "INSERT INTO tblInvoices (InvoiceNo, CustomerID, ProductId, Brand, CatMark, Qnty, UPrice, TotalOfRow, TaxAmnt, TotalAmnt, GrandTotal, Currency, InvDate) VALUES ('20201', 'C-1', @p1, 'Acme', 'Cat', @p2, '20', @p3, '0', '60', '60', '$', @p4)", l(0), l(1), l(2), Today)
        Next
        Exec(vrDir, "dbInvoices.sdf", "INSERT INTO tblInvSummary (InvNo, InvDate, CustomerID, Currency, TotalValue, AmntRec, Balance) VALUES ('20201', @p1, 'C-1', '$', '60', '0', '60')", Today)
        f = New frmReturns()
        f.Show()
        f.rbSR.PerformClick()
        Raise(f.cmbBuyer, "OnClick")
        f.cmbBuyer.SelectedItem = "C-1"
        f.cmbArticleNo.SelectedItem = "A-1"
        f.txtGoodsIn.Text = "2"
        f.cmdFind.PerformClick()
        f.dgvSr.CurrentCell = f.dgvSr.Item(0, 0)
        Raise(f.dgvSr, "OnClick")
        f.cmdSave.PerformClick()
        ' The sales return puts 2 back: 19 + 2 = 21.
        Assert.Equal("21", Scalar(vrDir, "dbMaster.sdf", "SELECT CurrentStock FROM tblArticles WHERE ProductCode = 'A-1'"))
        ' Only the A-2 line is left, and its totals become 60 − 40 = 20.
        Assert.Equal("A-2|20|20", Scalar(vrDir, "dbInvoices.sdf", "SELECT group_concat(ProductId || '|' || TotalAmnt || '|' || GrandTotal) FROM tblInvoices WHERE InvoiceNo = '20201'"))
    End Sub

    ' Opens View > Purchase Orders with the given choice and returns the PO numbers listed.
    Private Shared Function ListPOs(ByVal vrChoice As String, ByVal vrClosedToo As Boolean) As String
        Dim vrListed As String = ""
        ' These flags open the criteria form in view mode, not edit mode.
        vrPOViewCall = 1 : vrPOEditCall = 0
        Dim c As New frmCriteriaPO()
        c.Show()
        ' Only the named choice is checked; any other choice leaves the form's default.
        If vrChoice = "SV" Then c.rbSelectedVendor.Checked = True
        If vrChoice = "ABD" Then c.rbAllBWDates.Checked = True
        c.cmbVendorID.SelectedValue = "V-1"
        ' The range starts yesterday, so today's POs fall inside it and a PO from 30 days ago does
        ' not.
        c.dpkFrom.Value = Today.AddDays(-1)
        c.chkShowClosedAlso.Checked = vrClosedToo
        ' The first column of every listed row is collected, and then the list closes so control
        ' returns to the caller.
        WhenShown(Of frmViewPOs)(Sub(v)
                                     For Each r As DataGridViewRow In v.dgvPOs.Rows
                                         vrListed &= r.Cells(0).Value & " "
                                     Next
                                     v.cmdClose.PerformClick()
                                 End Sub)
        c.cmdShow.PerformClick()
        ' Trim removes the trailing space left after the last number.
        Return Trim(vrListed)
    End Function

    <Fact>
    Public Sub ViewPOsByVendorAndDatesOpenOrAlsoClosed()
        Dim vrDir As String = Seed()
        ' A second vendor, so that "all between dates" has a PO from another vendor to include.
        Exec(vrDir, "dbMaster.sdf", "INSERT INTO tblVendors (VendorID, CpmpanyName, Holdbuying) VALUES ('V-2', 'Vend Two', 'No')")
        For Each p As Object() In {New Object() {"1001", "V-1", "Open", Today}, New Object() {"1002", "V-1", "Closed", Today},
                                   New Object() {"1003", "V-2", "Open", Today}, New Object() {"1004", "V-1", "Open", Today.AddDays(-30)}}
            ' The row array is passed as the ParamArray itself, so its four elements bind to @p1
            ' through @p4.
            Exec(vrDir, "dbPOs.sdf", "INSERT INTO tblPOSummary (PONo, VendorID, Status, PODate, VendorPhone, Currency, TotalValue) VALUES (@p1, @p2, @p3, @p4, '', '$', '10')", p)
        Next
        ' By vendor, the 30-day-old 1004 is still listed, so this choice ignores the dates; closed
        ' 1002 shows only with the box checked.
        Assert.Equal("1001 1004", ListPOs("SV", False))
        Assert.Equal("1001 1002 1004", ListPOs("SV", True))
        ' Between dates, V-2's 1003 is included and the older 1004 is left out.
        Assert.Equal("1001 1003", ListPOs("ABD", False))
        Assert.Equal("1001 1002 1003", ListPOs("ABD", True))
    End Sub

    <Fact>
    Public Sub LandingCostOfOneProduct()
        Dim vrDir As String = Seed()
        Dim f As New frmLandingCost()
        f.Show()
        ' Choosing the code fills the article's fields, such as its brand.
        f.cmbProductCode.SelectedItem = "A-1"
        Assert.Equal("Acme", f.txtBrand.Text)
        f.txtPrice.Text = "10" : f.txtCurrency.Text = "USD" : f.txtConvRate.Text = "280"
        f.txtDuty.Text = "10" : f.txtOtherCost.Text = "120"
        ' 10 × 280 = 2800, 10% duty brings it to 3080, and 120 of other cost gives 3200.
        f.cmdCalculate.PerformClick()
        Assert.Equal("3200.00", f.lblTotalPrice.Text)
        f.cmdSave.PerformClick()
        ' Each stage of the calculation is stored with two decimals against the product code.
        Assert.Equal("2800.00|3080.00|3200.00", Scalar(vrDir, "dbMaster.sdf", "SELECT CostRs || '|' || CostAfterDuty || '|' || TotalPrice FROM tblLandingCost WHERE ProductCode = 'A-1'"))
        f.Dispose()
    End Sub

End Class
