Imports System.IO
Imports System.Reflection
Imports Mono.Data.Sqlite
Imports Inventory_Manager

' Issue 7: invoices, retail bills, invoice views, payments received and sales history, through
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

    ' Acts on the dialog of type T once the program has shown it (the caller then opens it modally).
    Private Shared Sub WhenShown(Of T As Form)(ByVal act As Action(Of T))
        Dim tmr As New Timer With {.Interval = 50}
        AddHandler tmr.Tick, Sub()
                                 Dim f As T = Application.OpenForms.OfType(Of T)().FirstOrDefault()
                                 If f Is Nothing OrElse Not f.Visible Then Return
                                 tmr.Stop()
                                 act(f)
                             End Sub
        tmr.Start()
    End Sub

    ' A double click on the picker's row of the given ID.
    Private Shared Sub Pick(ByVal lv As ListView, ByVal id As String)
        lv.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = id).Selected = True
        Raise(lv, "OnDoubleClick")
    End Sub

    Private Shared Sub Raise(ByVal c As Control, ByVal vrEvent As String)
        GetType(Control).GetMethod(vrEvent, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub Explore()
        Dim vrDir As String = Shop()
        flgExistingInv = 0
        Dim f As New frmInvoices()
        f.Show()
        Console.WriteLine("InvNo=" & f.txtInvNo.Text & " rows=" & f.dgvInvoice.RowCount & " new=" & f.dgvInvoice.Rows(0).IsNewRow)
        WhenShown(Of frmViewCustomers)(Sub(c) Pick(c.lvVendors, "C-1"))
        f.cmdCustomer.PerformClick()
        Application.DoEvents()
        Console.WriteLine("cust=" & f.lblCustomerID.Text & " limit=" & f.lblCreditLimit.Text)
        f.dgvInvoice.CurrentCell = f.dgvInvoice(1, 0)
        WhenShown(Of frmViewArticles)(Sub(c) Pick(c.lvVendors, "A-1"))
        Raise(f.dgvInvoice, "OnClick")
        Application.DoEvents()
        Console.WriteLine("row0=" & f.dgvInvoice(1, 0).Value & " rows=" & f.dgvInvoice.RowCount & " msgs=" & String.Join("|", TestSupport.Messages))
        f.dgvInvoice(5, 0).Value = "2"
        Console.WriteLine("row0 total=" & f.dgvInvoice(7, 0).Value & " rows=" & f.dgvInvoice.RowCount & " GT=" & f.lblGrandTotal.Text)
        f.Dispose()
    End Sub
End Class
