Imports System.IO
Imports System.Reflection
Imports Mono.Data.Sqlite
Imports InventoryManager

' The billing, stock and client window of the second program (Inventory), through the form the program
' opens (its default instance, which Module1 also reads).
Public Class BillingTests

    Private Shared Sub Sql(ByVal vrDir As String, ByVal ParamArray vrStatements As String())
        Using cn As New SqliteConnection("Data Source=" & Path.Combine(vrDir, "InventoryManager.accdb"))
            cn.Open()
            For Each s As String In vrStatements
                Using cmd As New SqliteCommand(s, cn)
                    cmd.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub

    Private Shared Function Scalar(ByVal vrDir As String, ByVal vrSql As String) As Object
        Using cn As New SqliteConnection("Data Source=" & Path.Combine(vrDir, "InventoryManager.accdb"))
            cn.Open()
            Using cmd As New SqliteCommand(vrSql, cn)
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ' A form as the program opens it: its default instance (My.Forms) in the program's assembly.
    Private Shared Function DefaultInstance(ByVal vrName As String) As Form
        Dim vrForms As Object = GetType(Inventory).Assembly.GetType("My.MyProject").GetProperty("Forms", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
        Return CType(vrForms.GetType().GetProperty(vrName).GetValue(vrForms), Form)
    End Function

    ' The bill window opened from the main window's menu, on fresh data.
    Private Shared Function OpenInventory() As Inventory
        For Each vrOld As Inventory In Application.OpenForms.OfType(Of Inventory)().ToList()
            vrOld.Close()
        Next
        Dim vrMain As InventoryManager1 = CType(DefaultInstance("InventoryManager1"), InventoryManager1)
        vrMain.Show()
        vrMain.TmpToolStripMenuItem_Click(vrMain, EventArgs.Empty)
        Application.DoEvents()
        Return CType(DefaultInstance("Inventory"), Inventory)
    End Function

    Private Shared Sub Seed(ByVal vrDir As String)
        Sql(vrDir, "insert into Inventory values('S1','Soap',10,20,200)", "insert into Inventory values('S2','Salt',5,12.5,62.5)",
            "insert into Inventory values('S3','Sugar',0,40,0)")
    End Sub

    ' Types an item's serial number and a quantity on the billing tab, then adds the line.
    Private Shared Sub AddLine(ByVal f As Inventory, ByVal vrSlno As String, ByVal vrQty As String)
        f.TextBox2.Text = vrSlno
        f.TextBox1.Text = vrQty
        f.Button7.PerformClick()
    End Sub

    <Fact>
    Public Sub BillOfTwoItemsLowersStockAndWritesBooks()
        Dim vrDir As String = TestSupport.FreshDatabases()
        Seed(vrDir)
        Dim f As Inventory = OpenInventory()
        f.RadioButton8.Checked = True
        f.TextBox4.Text = "Ravi"
        AddLine(f, "S1", "3")
        AddLine(f, "S2", "2")
        Assert.Equal(2, f.DataGridView3.RowCount)
        Assert.Equal("85", f.TextBox7.Text)
        f.Button8.PerformClick()
        Assert.Equal(7L, Scalar(vrDir, "select Quantity from Inventory where Slno='S1'"))
        Assert.Equal(3L, Scalar(vrDir, "select Quantity from Inventory where Slno='S2'"))
        Assert.Equal(2L, Scalar(vrDir, "select count(*) from Daybook where billno=1 and ClintName='Ravi'"))
        Assert.Equal(2L, Scalar(vrDir, "select count(*) from Ledjure where Type='Sales'"))
        Assert.Equal(85.0, Scalar(vrDir, "select sum(Credit) from Ledjure where Type='Sales'"))
        Assert.Equal(1L, Scalar(vrDir, "select max(Billno) from Billno"))
        ' The bill form is opened afresh, with the next number.
        Dim vrNext As Inventory = CType(DefaultInstance("Inventory"), Inventory)
        Assert.Equal("2", vrNext.TextBox10.Text)
        vrNext.Close()
    End Sub

    ' EXISTING, once chosen, stays while the user works on the page (Mono raises the page's Enter again
    ' when focus moves inside it), so the bill keeps the client.
    <Fact>
    Public Sub BillForExistingClientKeepsClient()
        Dim vrDir As String = TestSupport.FreshDatabases()
        Seed(vrDir)
        Sql(vrDir, "insert into Clint (Name, Address, Place, PhNo, Discount, Tin, Pin) values('Ravi','Old Street','Kochi','123',0,'','')")
        Dim f As Inventory = OpenInventory()
        Assert.True(f.RadioButton8.Checked)
        f.RadioButton7.PerformClick()
        f.ComboBox8.Text = "Ravi"
        AddLine(f, "S1", "3")
        AddLine(f, "S2", "2")
        f.Button8.PerformClick()
        Assert.Equal(2L, Scalar(vrDir, "select count(*) from Daybook where billno=1 and ClintName='Ravi'"))
    End Sub

    <Fact>
    Public Sub TaxAboveThresholdOnlyWithCess()
        Dim vrDir As String = TestSupport.FreshDatabases()
        Seed(vrDir)
        Sql(vrDir, "update Tax set Amount=60, Percentage=10, cessenable=1")
        Dim f As Inventory = OpenInventory()
        f.RadioButton8.Checked = True
        f.TextBox4.Text = "Ravi"
        AddLine(f, "S1", "3")
        Assert.Equal("0", f.TextBox12.Text)
        AddLine(f, "S2", "2")
        Assert.Equal("8.5", f.TextBox12.Text)
        Module1.cess()
        Assert.Equal("0.085", f.TextBox13.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub AmountInWords()
        Module1.stramtcalc(1234.5)
        Assert.Equal(" One Thousand Two Hundred Thirty Four And Fifty Paise Only", Module1.amtinword)
        Module1.stramtcalc(5.09)
        Assert.Equal(" Five And Nine Paise Only", Module1.amtinword)
    End Sub

    <Fact>
    Public Sub QuantityAboveStockRefused()
        Dim vrDir As String = TestSupport.FreshDatabases()
        Seed(vrDir)
        Dim f As Inventory = OpenInventory()
        f.TextBox2.Text = "S2"
        Assert.Equal("5", f.TextBox15.Text)
        f.TextBox1.Text = "6"
        Assert.Equal("0", f.TextBox1.Text)
        Assert.Contains("Out of Stock", TestSupport.Messages)
        f.Close()
    End Sub

    <Fact>
    Public Sub StockFilteredByName()
        Dim vrDir As String = TestSupport.FreshDatabases()
        Seed(vrDir)
        Dim f As Inventory = OpenInventory()
        Assert.Equal(3, f.DataGridView1.RowCount)
        Assert.Equal(Drawing.Color.Red, f.DataGridView1.Rows(2).DefaultCellStyle.ForeColor)
        f.RadioButton1.Checked = True
        f.ComboBox1.Text = "Salt"
        Assert.Equal(1, f.DataGridView1.RowCount)
        Assert.Equal("S2", f.DataGridView1.Item(0, 0).Value)
        f.Close()
    End Sub

    <Fact>
    Public Sub ClientSavedFromClientTab()
        Dim vrDir As String = TestSupport.FreshDatabases()
        Sql(vrDir, "insert into Clint (Name, Address, Place, PhNo, Discount, Tin, Pin) values('Ravi','Old Street','Kochi','123',0,'','')")
        Module1.admin = 1
        Dim f As Inventory = OpenInventory()
        f.TabControl1.SelectTab(1)
        f.CheckBox2.Checked = True
        f.DataGridView2.CurrentCell = f.DataGridView2.Item("Address", 0)
        f.DataGridView2.Item("Address", 0).Value = "New Street"
        f.Button5.PerformClick()
        Module1.admin = 0
        Assert.Equal("New Street", Scalar(vrDir, "select Address from Clint where Name='Ravi'"))
        Assert.Contains("Successfully Saved", TestSupport.Messages)
        f.Close()
    End Sub

    ' Types rows into a grid of Master > Item and Client as a user does: the given column of the new row is
    ' clicked, each value typed in the current cell and committed by going on to the next cell, and each row
    ' left for the next one down.
    Private Shared Sub TypeRows(ByVal g As DataGridView, ByVal vrColumn As Integer, ByVal ParamArray vrRows As String()())
        g.CurrentCell = g.Item(vrColumn, g.NewRowIndex)
        For Each vrRow As String() In vrRows
            For c As Integer = 0 To vrRow.Length - 1
                If c > 0 Then g.CurrentCell = g.Item(g.CurrentCell.ColumnIndex + 1, g.CurrentCell.RowIndex)
                g.BeginEdit(True)
                g.EditingControl.Text = vrRow(c)
            Next
            g.CurrentCell = g.Item(vrColumn, g.CurrentCell.RowIndex + 1)
        Next
    End Sub

    ' Under Mono the grids started a new row only once a visit, so the second row typed was lost.
    <Fact>
    Public Sub ManageSavesEveryRowTypedInOneVisit()
        Dim vrDir As String = TestSupport.FreshDatabases()
        Dim vrMain As InventoryManager1 = CType(DefaultInstance("InventoryManager1"), InventoryManager1)
        vrMain.Show()
        vrMain.ManageToolStripMenuItem.PerformClick()
        Dim f As Manage = CType(DefaultInstance("Manage"), Manage)
        f.TabControl1.SelectTab(1)
        TypeRows(f.DataGridView2, 1, {"Ravi", "Main", "Kochi", "123", "5", "T1", "682001"}, {"Anu", "Park", "Pune", "456", "0", "T2", "411001"})
        f.Button2.PerformClick()
        f.TabControl1.SelectTab(0)
        TypeRows(f.DataGridView1, 0, {"P1", "Pen", "50", "10"}, {"P2", "Book", "20", "45"})
        f.Button1.PerformClick()
        Assert.Equal("Anu,Ravi", Scalar(vrDir, "select group_concat(ifnull(Name, '')) from (select Name from Clint order by Name)"))
        Assert.Equal("Book,Pen", Scalar(vrDir, "select group_concat(ItemName) from (select ItemName from Inventory order by ItemName)"))
        Assert.Equal(2L, Scalar(vrDir, "select count(*) from Ledjure where Type='Purchase'"))
    End Sub
End Class
