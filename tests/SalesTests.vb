Imports System.IO
Imports System.Reflection
Imports Mono.Data.Sqlite
Imports Inventory_Manager

' Invoices, retail bills, invoice views, payments received and sales history, through
' their forms as the menu opens them.
Public Class SalesTests

    Private Shared Sub Exec(ByVal vrDir As String, ByVal vrDb As String, ByVal vrSql As String)
        Using cn As New SqliteConnection("Data Source=" & Path.Combine(vrDir, vrDb))
            cn.Open()
            Using cmd As New SqliteCommand(vrSql, cn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Private Shared Function Scalar(ByVal vrDir As String, ByVal vrDb As String, ByVal vrSql As String) As String
        Using cn As New SqliteConnection("Data Source=" & Path.Combine(vrDir, vrDb))
            cn.Open()
            Using cmd As New SqliteCommand(vrSql, cn)
                Return Convert.ToString(cmd.ExecuteScalar())
            End Using
        End Using
    End Function

    ' A buyer with 1000 of credit and two products in stock.
    Private Shared Function Shop() As String
        Dim vrDir As String = TestSupport.FreshDatabases()
        Exec(vrDir, "dbMaster.sdf", "INSERT INTO tblCustomer (CustomerID, CompanyName, PaymentTerm, TermOfDelivery, BAddress1, BAddress2, BAddress3, DAddress1, DAddress2, DAddress3, PhoneNo, MobileNo, EmailAddress, CreditLimit, CreditWarning, HoldSales, Notes, RemindMe, BalanceLimit) VALUES ('C-1', 'Buyer One', '30 days', 'Ex works', 'St 1', 'Town', 'Land', 'St 1', 'Town', 'Land', '1', '2', 'b@x', '1000', 'No', 'No', '', '', '1000')")
        Exec(vrDir, "dbMaster.sdf", "INSERT INTO tblArticles (ProductCode, ProdBrand, PODesc, InvDesc, StorageLocation, CategoryMark, CurrentStock, CostPrice, SalesPrice, Vendor, SuspendSales, SuspendBuying, RemindMe, RemindIn, Discount, DiscountRate) VALUES ('A-1', 'Acme', 'Bolt', 'Bolt', 'Shelf', 'Cat', '10', '2', '4', 'V-1', 'No', 'No', '', '', 'No', '0'), ('A-2', 'Zeta', 'Nut', 'Nut', 'Shelf', 'Cat', '5', '10', '15', 'V-1', 'No', 'No', '', '', 'No', '0')")
        Return vrDir
    End Function

    ' A double click on the picker's row of the given ID.
    Private Shared Sub Pick(ByVal lv As ListView, ByVal id As String)
        lv.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = id).Selected = True
        Raise(lv, "OnDoubleClick")
    End Sub

    Private Shared Sub Raise(ByVal c As Control, ByVal vrEvent As String)
        GetType(Control).GetMethod(vrEvent, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    ' A click on the row header of the invoice line, then the Delete key. Mono's grid removes the row without
    ' raising UserDeletingRow and UserDeletedRow, so they are raised here around it as .NET's grid does.
    Private Shared Sub DeleteLine(ByVal g As DataGridView, ByVal vrRow As Integer)
        Dim y As Integer = g.GetRowDisplayRectangle(vrRow, False).Top + 5
        For Each vrOn As String In {"OnMouseDown", "OnMouseUp"}
            GetType(DataGridView).GetMethod(vrOn, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, New Object() {New MouseEventArgs(MouseButtons.Left, 1, 5, y, 0)})
        Next
        Dim r As DataGridViewRow = g.SelectedRows(0)
        GetType(DataGridView).GetMethod("OnUserDeletingRow", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, New Object() {New DataGridViewRowCancelEventArgs(r)})
        GetType(DataGridView).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, New Object() {New KeyEventArgs(Keys.Delete)})
        GetType(DataGridView).GetMethod("OnUserDeletedRow", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, New Object() {New DataGridViewRowEventArgs(r)})
    End Sub

    ' New > Invoice for C-1: two of A-1 at 4 and three of A-2 at 15, saved.
    Private Shared Sub MakeInvoice()
        flgExistingInv = 0
        Dim f As New frmInvoices()
        f.Show()
        WhenShown(Of frmViewCustomers)(Sub(c) Pick(c.lvVendors, "C-1"))
        Raise(f.cmdCustomer, "OnClick")
        Dim vrLines As String()() = {New String() {"A-1", "2"}, New String() {"A-2", "3"}}
        For i As Integer = 0 To 1
            Dim vrPID As String = vrLines(i)(0)
            f.dgvInvoice.CurrentCell = f.dgvInvoice(1, i)
            WhenShown(Of frmViewArticles)(Sub(c) Pick(c.lvVendors, vrPID))
            Raise(f.dgvInvoice, "OnClick")
            f.dgvInvoice(5, i).Value = vrLines(i)(1)
        Next
        Assert.Equal("53.00", f.lblGrandTotal.Text)
        Raise(f.cmdSave, "OnClick")
    End Sub

    <Fact>
    Public Sub InvoiceSavedTakesStockChargesBuyerAndReadsBackInEdit()
        Dim vrDir As String = Shop()
        MakeInvoice()
        Assert.Equal("8", Scalar(vrDir, "dbMaster.sdf", "SELECT CurrentStock FROM tblArticles WHERE ProductCode='A-1'"))
        Assert.Equal("2", Scalar(vrDir, "dbMaster.sdf", "SELECT CurrentStock FROM tblArticles WHERE ProductCode='A-2'"))
        ' The buyer's available limit drops by the invoice total.
        Assert.Equal("947", Scalar(vrDir, "dbMaster.sdf", "SELECT BalanceLimit FROM tblCustomer WHERE CustomerID='C-1'"))
        Assert.Equal("53", Scalar(vrDir, "dbInvoices.sdf", "SELECT Balance FROM tblInvSummary WHERE InvNo='20201'"))
        ' The three delivery lines of the buyer are kept.
        Assert.Equal("St 1|Town|Land", Scalar(vrDir, "dbInvoices.sdf", "SELECT DAddress1 || '|' || DAddress2 || '|' || DAddress3 FROM tblInvoices WHERE InvoiceNo='20201'"))
        Assert.Equal("False", Scalar(vrDir, "dbInvoices.sdf", "SELECT group_concat(DISTINCT TaxIT) FROM tblInvoices WHERE InvoiceNo='20201'"))

        ' Edit > Invoice opens it with its lines.
        flgExistingInv = 1 : vrInvNoWrite = "20201"
        Dim f As New frmInvoices()
        f.Show()
        Assert.Equal("C-1", f.lblCustomerID.Text)
        Assert.Equal("A-1", f.dgvInvoice(1, 0).Value)
        Assert.Equal("2", f.dgvInvoice(5, 0).Value)
        Assert.Equal("A-2", f.dgvInvoice(1, 1).Value)
        Assert.Equal("Click Me", f.dgvInvoice(1, 2).Value)
        Assert.Equal("53.00", f.lblGrandTotal.Text)
        ' The A-2 line deleted while the cursor is on the A-1 line: its 3 go back to A-2's stock.
        DeleteLine(f.dgvInvoice, 1)
        Assert.Equal("8|5", Scalar(vrDir, "dbMaster.sdf", "SELECT group_concat(CurrentStock, '|') FROM (SELECT CurrentStock FROM tblArticles ORDER BY ProductCode)"))
        ' The "Click Me" line deleted moves no stock; closed unsaved, the invoice keeps A-2's 3.
        DeleteLine(f.dgvInvoice, 1)
        f.Close()
        Assert.Equal("8|2", Scalar(vrDir, "dbMaster.sdf", "SELECT group_concat(CurrentStock, '|') FROM (SELECT CurrentStock FROM tblArticles ORDER BY ProductCode)"))
        f.Dispose()
        ' Taken off with the menu's Delete Row and saved, the A-2 line gives its 3 back too.
        flgExistingInv = 1
        f = New frmInvoices()
        f.Show()
        f.dgvInvoice.CurrentCell = f.dgvInvoice(1, 1)
        f.DeleteRowToolStripMenuItem.PerformClick()
        Raise(f.cmdSave, "OnClick")
        Assert.Equal("8|5", Scalar(vrDir, "dbMaster.sdf", "SELECT group_concat(CurrentStock, '|') FROM (SELECT CurrentStock FROM tblArticles ORDER BY ProductCode)"))
    End Sub

    <Fact>
    Public Sub NextInvoiceNumberIsOneUp()
        Dim vrDir As String = Shop()
        ' The number is kept with selling prices left as they are.
        Exec(vrDir, "dbMaster.sdf", "UPDATE tblPreferences SET UpdSellingPrice='No'")
        MakeInvoice()
        flgExistingInv = 0
        Dim f As New frmInvoices()
        f.Show()
        Assert.Equal("20202", f.txtInvNo.Text)
        ' Saved with no lines, it opens in Edit with its buyer.
        WhenShown(Of frmViewCustomers)(Sub(c) Pick(c.lvVendors, "C-1"))
        Raise(f.cmdCustomer, "OnClick")
        Raise(f.cmdSave, "OnClick")
        flgExistingInv = 1 : vrInvNoWrite = "20202"
        f = New frmInvoices()
        f.Show()
        Assert.Equal("C-1", f.lblCustomerID.Text)
        f.Dispose()
        ' With no last-number row a new invoice cannot be numbered, and says so.
        Exec(vrDir, "dbInvoices.sdf", "DELETE FROM tblLastInvNo")
        flgExistingInv = 0
        f = New frmInvoices()
        f.Show()
        Assert.Contains("position 0", TestSupport.LastMessage())
        f.Dispose()
    End Sub

    ' Retail > Billing: one line added by product ID, then Print (which saves and shows the bill).
    Private Shared Sub Bill(ByVal f As frmInvoiceRetail, ByVal vrPID As String, ByVal vrQnty As String, ByVal vrReceived As String)
        f.cmbProductID.SelectedItem = vrPID
        f.txtQnty.Text = vrQnty
        Raise(f.cmdAddToGrid, "OnClick")
        f.txtReceived.Text = vrReceived
        WhenShown(Of frmInvoiceRetailView)(Sub(v) v.Close())
        Raise(f.cmdPrint, "OnClick")
    End Sub

    <Fact>
    Public Sub RetailCashBillAndCreditBill()
        Dim vrDir As String = Shop()
        Dim f As New frmInvoiceRetail()
        f.Show()
        Assert.Equal("1", f.txtInvNo.Text)
        Bill(f, "A-1", "2", "10")
        Assert.Equal("Cash Sales", Scalar(vrDir, "dbInvoices.sdf", "SELECT CustomerID FROM tblInvSummary WHERE InvNo='RT-1'"))
        Assert.Equal("0", Scalar(vrDir, "dbInvoices.sdf", "SELECT Balance FROM tblInvSummary WHERE InvNo='RT-1'"))
        Assert.Equal("-2", Scalar(vrDir, "dbInvoices.sdf", "SELECT PaidBack FROM tblInvoices WHERE InvoiceNo='RT-1'"))
        Assert.Equal("8", Scalar(vrDir, "dbMaster.sdf", "SELECT CurrentStock FROM tblArticles WHERE ProductCode='A-1'"))
        Assert.Equal("2", f.txtInvNo.Text)
        ' No tax applies to a retail line.
        Assert.Equal("False", Scalar(vrDir, "dbInvoices.sdf", "SELECT TaxIT FROM tblInvoices WHERE InvoiceNo='RT-1'"))
        ' A line added with no product, then deleted: nothing happens to stock.
        Raise(f.cmdAddToGrid, "OnClick")
        DeleteLine(f.dgvInvoice, 0)
        Assert.Equal(0, f.dgvInvoice.RowCount)
        ' Credit, then back to cash before a buyer is picked: Print works again and the buyer prompt goes.
        f.rbCredit.Checked = True
        Raise(f.rbCredit, "OnClick")
        f.rbCash.Checked = True
        Raise(f.rbCash, "OnClick")
        Assert.True(f.cmdPrint.Enabled)
        Assert.False(f.lblCustomer.Visible)

        ' A credit bill for the buyer picked: owed in full, taken off the buyer's limit.
        f.rbCredit.Checked = True
        Raise(f.rbCredit, "OnClick")
        WhenShown(Of frmViewCustomers)(Sub(c) Pick(c.lvVendors, "C-1"))
        Raise(f.cmdCustomer, "OnClick")
        Assert.True(f.cmdPrint.Enabled)
        Bill(f, "A-2", "1", "0")
        Assert.Equal("15", Scalar(vrDir, "dbInvoices.sdf", "SELECT Balance FROM tblInvSummary WHERE InvNo='RT-2' AND CustomerID='C-1'"))
        Assert.Equal("985", Scalar(vrDir, "dbMaster.sdf", "SELECT BalanceLimit FROM tblCustomer WHERE CustomerID='C-1'"))
        ' Print before the next buyer is picked is refused, and the box keeps the bare number.
        Raise(f.cmdPrint, "OnClick")
        Assert.Contains("Please select a customer !", TestSupport.Messages)
        Assert.Equal("3", f.txtInvNo.Text)
        ' A cash bill with the number box emptied is refused.
        f.rbCash.Checked = True
        Raise(f.rbCash, "OnClick")
        f.txtInvNo.Clear()
        Raise(f.cmdPrint, "OnClick")
        Assert.Contains("You must give Invoice No. to proceed!", TestSupport.Messages)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub RetailBillTrackedByNumber()
        Shop()
        Dim f As New frmInvoiceRetail()
        f.Show()
        Bill(f, "A-1", "3", "12")
        f.Dispose()
        ' Retail > Track Old Bill with the number, then with one that does not exist.
        vrInvNoRetail = "RT-1"
        Dim v As New frmInvoiceRetailView()
        v.Show()
        Assert.Equal(1, v.DsRepInvRetail.tblInvoices.Rows.Count)
        Assert.Equal("3", v.DsRepInvRetail.tblInvoices.Rows(0).Item("Qnty"))
        v.Dispose()
        vrInvNoRetail = "RT-99"
        v = New frmInvoiceRetailView()
        v.ShowDialog()
        Assert.Equal("Record for given Invoice No. not found!", TestSupport.LastMessage())
    End Sub

    <Fact>
    Public Sub ViewInvoicesByBuyerAndByDates()
        Shop()
        MakeInvoice()
        Dim vrShown As New List(Of String)
        For Each vrRadio As String In {"rbSelectedCustomers", "rbAllBWDates"}
            vrCallForSalesReport = 0
            Dim c As New frmInvoiceCriteria()
            c.Show()
            If vrRadio = "rbSelectedCustomers" Then c.rbSelectedCustomers.Checked = True Else c.rbAllBWDates.Checked = True
            c.cmbCustomerID.SelectedItem = "C-1"
            WhenShown(Of frmViewInvoices)(Sub(v)
                                              vrShown.Add(v.lblHeader.Text & ": " & v.dgvInvoices.RowCount & " " & v.dgvInvoices(0, 0).Value & " " & v.dgvInvoices(6, 0).Value)
                                              v.Close()
                                          End Sub)
            Raise(c.cmdShow, "OnClick")
        Next
        Assert.Equal("Open Invoices Of C-1: 1 20201 53.00", vrShown(0))
        Assert.EndsWith(": 1 20201 53.00", vrShown(1))
    End Sub

    <Fact>
    Public Sub EditInvoiceListsTheChosenInvoiceAndOpensIt()
        Shop()
        MakeInvoice()
        Dim vrShown As String = ""
        ' Edit > Invoice opens the criteria with ShowDialog; Show opens the list, Edit the invoice.
        vrCallForSalesReport = 0 : vrInvEditCall = 1
        WhenShown(Of frmInvoiceCriteria)(Sub(c)
                                             c.rbInvoiceNo.Checked = True
                                             c.cmbInvoiceNo.Text = "20201"
                                             Raise(c.cmdShow, "OnClick")
                                         End Sub)
        WhenShown(Of frmViewInvoices)(Sub(v)
                                          vrShown = v.lblHeader.Text & ": " & v.dgvInvoices(0, 0).Value
                                          v.dgvInvoices.CurrentCell = v.dgvInvoices(0, 0)
                                          WhenShown(Of frmInvoices)(Sub(i)
                                                                        vrShown &= " " & i.lblCustomerID.Text
                                                                        i.Close()
                                                                    End Sub)
                                          Raise(v.cmdEdit, "OnClick")
                                          v.Close()
                                      End Sub)
        ' A criteria window that closes itself before the list never shows it, and this ShowDialog
        ' then waits for good (Mono's modal loop of a destroyed window).
        Dim f As New frmInvoiceCriteria()
        f.ShowDialog()
        vrInvEditCall = 0
        Assert.Equal("Invoice No. 20201: 20201 C-1", vrShown)
    End Sub

    ' Accounts > Amounts Receivable: a double click on the invoice pays 20; the screen shows it at once.
    <Fact>
    Public Sub ReceivableShowsPaymentRightAfterIt()
        Shop()
        MakeInvoice()
        Dim f As New frmRepAmntRA()
        f.Show()
        Raise(f.cmbBName, "OnClick")
        f.cmbBName.SelectedItem = "C-1"
        f.dgvPayments.CurrentCell = f.dgvPayments(0, 0)
        WhenShown(Of frmPaymentReceived)(Sub(p)
                                             p.txtAmount.Text = "20"
                                             Raise(p.cmdSave, "OnClick")
                                         End Sub)
        Raise(f.dgvPayments, "OnDoubleClick")
        Assert.Equal("20.00 33.00", f.dgvPayments(4, 0).Value & " " & f.dgvPayments(5, 0).Value)
        Assert.EndsWith("33.00", f.lblBal.Text)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub PaymentLowersBalanceAndClosesWhenPaid()
        Dim vrDir As String = Shop()
        MakeInvoice()
        For Each vrAmount As String In {"20", "33"}
            ' Amount Receivable: double click on the invoice opens the payment for it.
            vrInvPaymentLoadCall = 1 : vrInvNoForPaymentRec = "20201"
            Dim f As New frmPaymentReceived()
            f.Show()
            f.txtAmount.Text = vrAmount
            Raise(f.cmdSave, "OnClick")
            vrInvPaymentLoadCall = 0
            If vrAmount = "20" Then
                Assert.Equal("33 Open", Scalar(vrDir, "dbInvoices.sdf", "SELECT Balance || ' ' || Status FROM tblInvSummary WHERE InvNo='20201'"))
            End If
        Next
        Assert.Equal("0 53 Closed", Scalar(vrDir, "dbInvoices.sdf", "SELECT Balance || ' ' || AmntRec || ' ' || Status FROM tblInvSummary WHERE InvNo='20201'"))
        Assert.Equal("1000", Scalar(vrDir, "dbMaster.sdf", "SELECT BalanceLimit FROM tblCustomer WHERE CustomerID='C-1'"))
    End Sub

    <Fact>
    Public Sub SalesHistoryListsProductInvoices()
        Shop()
        MakeInvoice()
        Dim f As New frmSalesHistoryByArt()
        f.Show()
        f.cmbArticleNo.SelectedItem = "A-2"
        Assert.Equal(1, f.DsGetArtDataSales.tblInvoices.Rows.Count)
        Assert.Equal("20201", f.DsGetArtDataSales.tblInvoices.Rows(0).Item("InvoiceNo"))
        f.Dispose()
    End Sub
End Class
