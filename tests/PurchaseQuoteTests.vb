Imports System.IO
Imports System.Reflection
Imports Mono.Data.Sqlite
Imports InventoryManager

' InventoryManager's purchase and purchase return, quotation and estimate, types and vouchers, through
' their forms as the program opens them (My.Forms' default instances, which the forms also use for one another).
Public Class PurchaseQuoteTests

    Private Shared Function Db() As String
        Return Path.Combine(CStr(AppDomain.CurrentDomain.GetData("DataDirectory")), "InventoryManager.accdb")
    End Function

    Private Shared Sub Exec(ByVal vrSql As String)
        Using cn As New SqliteConnection("Data Source=" & Db())
            cn.Open()
            Using cmd As New SqliteCommand(vrSql, cn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Private Shared Function Scalar(ByVal vrSql As String) As String
        Using cn As New SqliteConnection("Data Source=" & Db())
            cn.Open()
            Using cmd As New SqliteCommand(vrSql, cn)
                Return Convert.ToString(cmd.ExecuteScalar())
            End Using
        End Using
    End Function

    ' Fresh databases with Pen (stock 5) and Ink (stock 2) in Inventory and the client Dealer A.
    Private Shared Sub Seed()
        TestSupport.FreshDatabases()
        Module1.preview = 0
        Exec("insert into Inventory values('1','Pen',5,10,50)")
        Exec("insert into Inventory values('2','Ink',2,4,8)")
        Exec("insert into Clint (Name, Address, Place, PhNo, Discount) values('Dealer A','Street 1','Town','555',0)")
        ' The main window, whose MDI children the reports are.
        Open(Of InventoryManager1)()
    End Sub

    ' The program's own instance of form T (My.Forms).
    Private Shared Function Instance(Of T As Form)() As T
        Dim vrMy As Type = GetType(Module1).Assembly.GetType("My.MyProject")
        Dim vrForms As Object = vrMy.GetProperty("Forms", BindingFlags.Static Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(Nothing)
        Return CType(vrForms.GetType().GetProperty(GetType(T).Name).GetValue(vrForms), T)
    End Function

    Private Shared Function Open(Of T As Form)() As T
        Dim f As T = Instance(Of T)()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ' Raises an event of a control through its On... method, as the user's key or click would.
    Private Shared Sub Raise(ByVal c As Control, ByVal vrOn As String, ByVal e As EventArgs)
        c.GetType().GetMethod(vrOn, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, New Type() {e.GetType()}, Nothing).Invoke(c, New Object() {e})
    End Sub

    Private Shared Sub Enter(ByVal c As Control)
        Raise(c, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
    End Sub

    ' Enter in the box opens its list; Enter on the row with that text picks it.
    Private Shared Sub PickFromList(ByVal tb As Control, ByVal lv As ListView, ByVal vrText As String)
        Enter(tb)
        lv.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = vrText).Selected = True
        Enter(lv)
    End Sub

    ' A purchase bill from Dealer A, one line per (slno, item, price, qty), posted with the tick button.
    Private Shared Sub PurchaseBill(ByVal vrBill As String, ByVal ParamArray vrLines As String()())
        Dim f As Purchase = Open(Of Purchase)()
        f.TextBox1.Text = vrBill
        f.ComboBox1.Text = "Dealer A"
        For Each l As String() In vrLines
            f.TextBox3.Text = l(0)
            f.TextBox4.Text = l(1)
            f.TextBox5.Text = l(2)
            f.TextBox7.Text = l(3)
            f.TextBox8.Text = CStr(Val(l(2)) * Val(l(3)))
            f.Button1.PerformClick()
        Next
        Assert.Equal(vrLines.Length, f.DataGridView1.RowCount)
        f.Button2.PerformClick()
    End Sub

    <Fact>
    Public Sub PurchaseOfTwoItemsRaisesStockAndWritesLedger()
        Seed()
        PurchaseBill("B-1", {"1", "Pen", "9", "10"}, {"2", "Ink", "4", "3"})
        Assert.Equal("15", Scalar("select Quantity from Inventory where ItemName='Pen'"))
        Assert.Equal("5", Scalar("select Quantity from Inventory where ItemName='Ink'"))
        Assert.Equal("2", Scalar("select count(*) from Purchase where Billno='B-1' and Dealer=1 and DealerName='Dealer A'"))
        Assert.Equal("2", Scalar("select count(*) from Ledjure where Type='Purchase'"))
        Assert.Equal("90", Scalar("select Debit from Ledjure where ItemName='Pen'"))
        Assert.Equal("0", Scalar("select count(*) from PurchaseTMP"))
    End Sub

    <Fact>
    Public Sub PurchaseOfNewItemAddsItToInventory()
        Seed()
        PurchaseBill("B-2", {"7", "Stapler", "30", "4"})
        Assert.Equal("4", Scalar("select Quantity from Inventory where ItemName='Stapler'"))
        Assert.Equal("30", Scalar("select Amount from Inventory where ItemName='Stapler'"))
    End Sub

    ' A past bill picked by number and date fills the grid and the total again, also after a draft line was added.
    <Fact>
    Public Sub PurchaseBillRecalled()
        Seed()
        PurchaseBill("B-3", {"1", "Pen", "9", "10"}, {"2", "Ink", "4", "3"})
        Dim f As Purchase = Open(Of Purchase)()
        f.TextBox3.Text = "2"
        f.TextBox4.Text = "Ink"
        f.TextBox5.Text = "4"
        f.TextBox7.Text = "1"
        f.TextBox8.Text = "4"
        f.Button1.PerformClick()
        PickFromList(f.TextBox1, f.ListView5, "B-3")
        Assert.Equal(2, f.DataGridView1.RowCount)
        Assert.Equal("102", f.TextBox14.Text)
        Assert.Equal("Dealer A", f.ComboBox1.Text)
    End Sub

    ' The whole of bill B-4 (10 Pen) is taken back, less the 7 kept by correcting the line: stock 15 -> 12.
    <Fact>
    Public Sub PurchaseReturnLowersStock()
        Seed()
        PurchaseBill("B-4", {"1", "Pen", "9", "10"})
        Dim f As Purchase = Open(Of Purchase)()
        f.TabControl1.SelectTab(1)
        f.TextBox36.Text = "R-1"
        PickFromList(f.TextBox32, f.ListView3, "B-4")
        Assert.Equal("10", Scalar("select Qty from PurchaseRtTMP where ItemName='Pen'"))
        Enter(f.DataGridView2)
        f.TextBox18.Text = "7"
        f.Button6.PerformClick()
        f.Button5.PerformClick()
        Assert.Equal("12", Scalar("select Quantity from Inventory where ItemName='Pen'"))
        Assert.Equal("3|27.0|27.0", Scalar("select Qty || '|' || Amount || '|' || Total from PurchaseRt where Returnno='R-1'"))
        Assert.Equal("27", Scalar("select Credit from Ledjure where Type='Purchase Return'"))
        Assert.Equal("0", Scalar("select count(*) from PurchaseRtTMP"))
    End Sub

    ' Two lines saved as quotation 1 and printed, then recalled by number and date.
    <Fact>
    Public Sub QuotationSavedAndRecalled()
        Seed()
        Dim f As Quote = Open(Of Quote)()
        Assert.Equal("1", f.TextBox1.Text)
        f.ComboBox1.Text = "Dealer A"
        For Each l As String() In {New String() {"1", "Pen", "3"}, New String() {"2", "Ink", "2"}}
            f.TextBox3.Text = l(0)
            f.TextBox4.Text = l(1)
            f.TextBox7.Text = l(2)
            f.Button1.PerformClick()
        Next
        f.Button2.PerformClick()
        Assert.Equal("2", Scalar("select count(*) from Quote where Quoteno='1' and Amtinwrd<>'a'"))
        Dim r As QuoteReport = Instance(Of QuoteReport)()
        Assert.True(r.Visible)
        Assert.Equal(2, r.InventoryManagerDataSet6.QuoteTMP.Rows.Count)
        PickFromList(f.TextBox1, f.ListView5, "1")
        Assert.Equal(2, f.DataGridView1.RowCount)
        Assert.Equal("38", f.TextBox14.Text)
    End Sub

    ' A 10 % discount on a line of 100 is taken once: the grand total is 90.
    <Fact>
    Public Sub QuotationDiscountTakenOnce()
        Seed()
        Dim f As Quote = Open(Of Quote)()
        f.ComboBox1.Text = "Dealer A"
        f.TextBox9.Text = "10"
        f.TextBox3.Text = "1"
        f.TextBox4.Text = "Pen"
        f.TextBox5.Text = "100"
        f.TextBox7.Text = "1"
        f.Button1.PerformClick()
        Assert.Equal("10", f.TextBox15.Text)
        Assert.Equal("90", f.TextBox14.Text)
    End Sub

    ' Approve turns the quotation into sales bill 1: the stock of Pen goes from 5 to 2.
    <Fact>
    Public Sub ApprovedQuotationBecomesBill()
        Seed()
        Dim f As Quote = Open(Of Quote)()
        f.ComboBox1.Text = "Dealer A"
        f.TextBox3.Text = "1"
        f.TextBox4.Text = "Pen"
        f.TextBox7.Text = "3"
        f.Button1.PerformClick()
        f.Button4.PerformClick()
        Assert.Equal("2", Scalar("select Quantity from Inventory where ItemName='Pen'"))
        Assert.Equal("1", Scalar("select max(Billno) from Billno"))
        Assert.Equal("1", Scalar("select count(*) from Daybook where billno=1 and ItemName='Pen'"))
        Assert.Equal("1", Scalar("select count(*) from Ledjure where Type='Sales' and Credit=30"))
    End Sub

    <Fact>
    Public Sub EstimateSavedAndShown()
        Seed()
        Dim f As Estimate = Open(Of Estimate)()
        f.RadioButton1.Checked = True
        f.TextBox17.Text = "Walk In"
        f.TextBox3.Text = "2"
        f.TextBox4.Text = "Ink"
        f.TextBox7.Text = "5"
        f.Button1.PerformClick()
        f.Button2.PerformClick()
        Assert.Equal("20", Scalar("select Amount from Estimate where Estimateno='1' and DealerName='Walk In' and Dealer=0"))
        Dim r As EstimateReport = Instance(Of EstimateReport)()
        Assert.True(r.Visible)
        Assert.Equal("Ink", r.InventoryManagerDataSet6.EstimateTMP.Rows(0)("ItemName"))
        Assert.Equal("2", Scalar("select Quantity from Inventory where ItemName='Ink'"))
    End Sub

    <Fact>
    Public Sub TypeAddedThroughAddtypeAppearsInVoucher()
        Seed()
        Dim v As Voucher = Open(Of Voucher)()
        Dim a As Addtype = Open(Of Addtype)()
        a.TextBox1.Text = "Rent"
        a.Button1.PerformClick()
        Assert.Contains("Rent", v.ComboBox1.Items.Cast(Of Object)().Select(Function(i) v.ComboBox1.GetItemText(i)))
    End Sub

    ' A P&L voucher of type Rent: one Ledjure row that the P&L account reads.
    <Fact>
    Public Sub VoucherWritesLedgerRowUnderItsAccount()
        Seed()
        Exec("insert into Type values('Rent')")
        Dim v As Voucher = Open(Of Voucher)()
        v.ComboBox2.SelectedItem = "P&L"
        v.ComboBox1.SelectedIndex = 0
        v.TextBox1.Text = "V-1"
        v.TextBox2.Text = "Office rent"
        v.TextBox3.Text = "500"
        v.Button1.PerformClick()
        Assert.Equal("500", Scalar("select Debit from Ledjure where Account='P&L' and Type='Rent' and Slno='V-1' and DATE=date('now','localtime')"))
    End Sub
End Class
