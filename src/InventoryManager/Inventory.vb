' Runs the stock and client screen. On load it works out the next bill number, binds the Inventory
' table to DataGridView1 through set1 and the Clint table to DataGridView2 through set2, marks
' rows whose column at index 2 is zero in red, and empties TempContents. On closing it empties
' TempContents, Common and TempCommon. Three radio buttons each enable one combo box whose text
' filters the stock grid into its own dataset (Itemset1 by item name, Itemset2 by quantity,
' Itemset3 by amount), and Button2 writes back whichever dataset the grid shows before reloading
' the full list into set1. The shared connection is opened and closed around each block, while
' each filter query uses a connection of its own, and the column at index 4 is refilled with
' column 2 times column 3 after every load or filter.
Imports System.Data
Imports System.Data.Oledb
Namespace InventoryManager
Partial Public Class Inventory
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button

    Private Sub ContextMenuStrip1_BackColorChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContextMenuStrip1.BackColorChanged

    End Sub
    ''' <summary>
    ''' Receives the next bill number in Load, written into the rightmost digits of its first four
    ''' positions.
    ''' </summary>
    Friend WithEvents TextBox10 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BackgroundWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    ''' <summary>
    ''' Clears the client address, place and phone globals and empties the three scratch tables, so
    ''' nothing in them carries over to the next time the form is used. There is no error handler
    ''' here, so a failure to open the connection or run a delete stops the remaining statements.
    ''' </summary>
    Private Sub Form1_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim com1 As OleDbCommand
        Dim query1 As String
        query1 = "delete * from TempContents"
        com1 = New OleDbCommand(query1, connection)
        connection.Open()

        clintaddress = ""
        clintplace = ""
        clintphno = ""
        com1.ExecuteNonQuery()

        com1.Connection = connection
        com1.CommandText = "delete * from Common"
        com1.ExecuteNonQuery()

        com1.CommandText = "delete * from TempCommon"
        com1.ExecuteNonQuery()
        connection.Close()


        Me.WindowState = FormWindowState.Normal

    End Sub

    ''' <summary>
    ''' Sets up both grids and the bill number, then clears TempContents. The error handling changes
    ''' part way through: Resume Next at first, GoTo L0 around the TempContents delete, then Resume
    ''' Next again for the totals.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Until the switch to GoTo L0 below, any failing statement is skipped and the next one
        ' runs, so a failed fill or a missing column leaves the form partly set up instead of
        ' stopping the load.
        On Error Resume Next

        ' With OwnerDrawFixed the tab control no longer paints its own headers; they are drawn by
        ' whatever handles its DrawItem event.
        Me.TabControl1.DrawMode = TabDrawMode.OwnerDrawFixed

        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.ClintTableAdapter.Fill(Me.InventoryManagerDataSet2.Clint)
        connection.Open()
        Dim com As OleDbCommand
        Dim da2 As New OleDbDataAdapter
        Dim dt As New DataTable
        com = New OleDbCommand
        com.Connection = connection
        com.CommandText = "select * from Billno"
        da2.SelectCommand = com
        dt.Clear()
        da2.Fill(dt)
        ' The next bill number is one past the Billno value of the last row the query returns,
        ' e.g. a last row of 41 gives 42; an empty Billno table starts numbering at 1.
        If dt.Rows.Count > 0 Then
            billno = dt.Rows(dt.Rows.Count - 1)("Billno") + 1
        Else
            billno = 1
        End If
        ' Selects as many positions as the number has digits, ending at the fourth, and replaces
        ' them with the number: 42 (length 2) selects from position 2 for 2 characters, 7 (length
        ' 1) selects position 3 only.
        Me.TextBox10.Select(4 - (billno.ToString.Length), billno.ToString.Length)
        Me.TextBox10.SelectedText = billno
        connection.Close()
        ' Only admin = 1 unlocks the two edit checkboxes and the two save buttons; every other
        ' value leaves the grids view-only.
        If (admin = 1) Then
            Me.CheckBox1.Enabled = True
            Me.Button2.Enabled = True
            Me.Button5.Enabled = True
            Me.CheckBox2.Enabled = True
        Else

            Me.CheckBox1.Enabled = False
            Me.Button2.Enabled = False
            Me.Button5.Enabled = False
            Me.CheckBox2.Enabled = False
        End If


        connection.Open()

        ' The builder supplies the insert, update and delete commands that dataadapter.Update uses
        ' when Button2 saves set1 or one of the filter datasets.
        Dim builder As OleDbCommandBuilder = New OleDbCommandBuilder(dataadapter)
        dataadapter.Fill(set1, "Inventory")
        ' dataset is the item list the three filter combo boxes are bound to in the radio button
        ' handlers.
        comboadapter.Fill(dataset)
        DataGridView1.DataSource = set1
        DataGridView1.DataMember = "Inventory"
        DataGridView1.Columns("ItemName").Width = 437
        DataGridView1.Columns("ItemName").HeaderText = "ITEM NAME"
        DataGridView1.Columns("Quantity").Width = 137
        DataGridView1.Columns("Quantity").HeaderText = "QUANTITY"
        DataGridView1.Columns("Slno").Width = 147
        DataGridView1.Columns("Slno").HeaderText = "SL NO"
        DataGridView1.Columns("Amount").Width = 200
        DataGridView1.Columns("Amount").HeaderText = "AMOUNT"
        DataGridView1.Columns("TotalAmount").Width = 200
        DataGridView1.Columns("TotalAmount").HeaderText = "TOTAL AMOUNT"
        DataGridView1.Columns("ItemName").ContextMenuStrip = Me.ContextMenuStrip1
        DataGridView1.Columns("Quantity").ContextMenuStrip = Me.ContextMenuStrip3
        Dim row, j As Integer

        Dim k As Integer = 0
        ' Counts rows whose column at index 2 is zero and colours them red; the count k drives the
        ' out-of-stock message after the TempContents delete.
        Dim x As Integer = DataGridView1.RowCount
        Dim t As Integer = 0
        For j = t To Val(x.ToString) - 1
            If DataGridView1.Item(2, j).Value = 0 Then
                DataGridView1.Rows(j).DefaultCellStyle.ForeColor = Color.Red
                k = k + 1
            End If
        Next
        ' This builder gives dataadapter2 the commands that Button5 uses to save set2.
        Dim builder2 As OleDbCommandBuilder = New OleDbCommandBuilder(dataadapter2)
        dataadapter2.Fill(set2, "Clint")
        comboadapter2.Fill(dataset2)
        DataGridView2.DataSource = set2
        DataGridView2.DataMember = "Clint"
        DataGridView2.Columns("ClintID").Width = 147
        DataGridView2.Columns("ClintID").HeaderText = "CLIENT ID"
        DataGridView2.Columns("Name").Width = 337
        DataGridView2.Columns("Name").HeaderText = "NAME"
        DataGridView2.Columns("Address").Width = 337
        DataGridView2.Columns("Address").HeaderText = "ADDRESS"
        DataGridView2.Columns("Place").Width = 250
        DataGridView2.Columns("Place").HeaderText = "PLACE"
        DataGridView2.Columns("PhNo").Width = 250
        DataGridView2.Columns("PhNo").HeaderText = "PH NO"
        DataGridView2.Columns("Discount").Width = 137
        DataGridView2.Columns("Discount").HeaderText = "DISCOUNT (%)"
        DataGridView2.Columns("Name").ContextMenuStrip = Me.ContextMenuStrip2
        Me.InventoryTableAdapter.Fill(Me.InventoryManagerDataSet1.Inventory)


        dtpicker.Text = (Date.Today)
        currentdate = dtpicker.Value
        connection.Close()
        Dim query As String
        Dim com1 As OleDbCommand

        query = "delete * from TempContents"
        com1 = New OleDbCommand(query, connection)

        ' From here a failure to open the connection or to clear TempContents jumps to L0, which
        ' reports that administrator rights are needed and ends the whole application with End.
        On Error GoTo L0
        connection.Open()
        On Error GoTo L0
        com1.ExecuteNonQuery()

        connection.Close()
        i = 1
        itemname = combobox7.Text.ToString
        ' Both branches continue at L1; only the message differs, so the totals below are filled
        ' whether or not any item is out of stock.
        If k > 0 Then
            MsgBox("'" & k.ToString & "' Items are Out of Stock", MsgBoxStyle.Information, "Information")
            GoTo L1
        Else
            GoTo L1
        End If
' Reached only through the error handler set just before the TempContents delete; End terminates
' the program, so nothing after it runs.
L0:
        MsgBox("Please set the Property of InventoryManager to Run as Administrator", MsgBoxStyle.Information, "Error")
        End

L1:
        ' Resume Next again, so a row whose cells cannot be multiplied is skipped and the loop
        ' goes on to the next one.
        On Error Resume Next
        For row = 0 To Me.DataGridView1.RowCount - 1
            ' The column at index 4 becomes column 2 times column 3, e.g. 5 and 20 give 100.
            DataGridView1.Item(4, row).Value = DataGridView1.Item(2, row).Value * DataGridView1.Item(3, row).Value

        Next


    End Sub

    ''' <summary>
    ''' Rebuilds the InventoryReport table from whatever rows the grid shows, so a filtered grid
    ''' gives a filtered report, then opens the report form maximised inside InventoryManager1.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' With Resume Next a failed delete or insert is skipped and the loop carries on, so the
        ' report can open with some rows missing.
        On Error Resume Next
        connection.Open()
        Dim query As String
        Dim com As OleDbCommand
        query = "delete * from InventoryReport"
        com = New OleDbCommand(query, connection)
        com.ExecuteNonQuery()
        Dim i, j As Integer
        j = Val(DataGridView1.RowCount.ToString)
        Dim query1 As String
        Dim com1 As OleDbCommand
        For i = 0 To j - 1
            ' The ? placeholders are positional: values bind in the order they are added, so
            ' columns 0 to 3 must match the column order of InventoryReport; "" & value turns a
            ' Nothing cell into an empty string.
            query1 = "insert into InventoryReport values(?,?,?,?)"
            com1 = New OleDbCommand(query1, connection)
            com1.Parameters.AddWithValue("?", "" & DataGridView1.Item(0, i).Value)
            com1.Parameters.AddWithValue("?", "" & DataGridView1.Item(1, i).Value)
            com1.Parameters.AddWithValue("?", "" & DataGridView1.Item(2, i).Value)
            com1.Parameters.AddWithValue("?", "" & DataGridView1.Item(3, i).Value)
            com1.ExecuteNonQuery()
        Next
        InventoryReport.MdiParent = InventoryManager1
        InventoryReport.Show()
        InventoryReport.WindowState = FormWindowState.Maximized
        InventoryReport.Focus()
        connection.Close()

    End Sub


    Private Sub DataGridView1_CellBeginEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles DataGridView1.CellBeginEdit
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick


    End Sub

    ''' <summary>
    ''' Column 4 is read-only in both states because it only ever holds the computed product of
    ''' columns 2 and 3.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            DataGridView1.EditMode = DataGridViewEditMode.EditOnKeystroke
            DataGridView1.Columns(4).ReadOnly = True
            DataGridView1.Focus()
        Else
            DataGridView1.EditMode = DataGridViewEditMode.EditProgrammatically
            DataGridView1.Columns(4).ReadOnly = True
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The row being edited is ended first (Mono keeps it pending when the button is clicked).
        Me.BindingContext(DataGridView1.DataSource, DataGridView1.DataMember).EndCurrentEdit()
        ' The grid is bound to whichever filter dataset the checked radio button last filled, so
        ' that dataset is the one written back; with no filter active, set1 is saved.
        If RadioButton1.Checked = True Then
            dataadapter.Update(Itemset1, "Inventory")
            save = ComboBox1.Text.ToString
            ' Refilling dataset refreshes the combo list with the saved values; the typed text is
            ' kept first and put back afterwards, and putting it back raises TextChanged if the
            ' text changed, which reruns that filter.
            dataset.Clear()
            comboadapter.Fill(dataset)
            ComboBox1.Text = save

        ElseIf RadioButton2.Checked = True Then
            dataadapter.Update(Itemset2, "Inventory")

            save = ComboBox2.Text.ToString
            dataset.Clear()
            comboadapter.Fill(dataset)

            ComboBox2.Text = save
        ElseIf RadioButton3.Checked = True Then
            dataadapter.Update(Itemset3, "Inventory")

            save = ComboBox3.Text.ToString
            dataset.Clear()
            comboadapter.Fill(dataset)

            ComboBox3.Text = save
        Else
            dataadapter.Update(set1, "Inventory")
        End If

        MsgBox("Successfully Saved", MsgBoxStyle.Information, "Success")
        ' set1 is emptied before the refill, otherwise Fill would add the new rows to the old
        ' ones.
        set1.Clear()


        connection.Open()

        Dim builder As OleDbCommandBuilder = New OleDbCommandBuilder(dataadapter)
        dataadapter.Fill(set1, "Inventory")
        ' Rebinding to set1 replaces any filtered view, so after every save the grid shows all
        ' items again.
        DataGridView1.DataSource = set1
        DataGridView1.DataMember = "Inventory"
        DataGridView1.Columns("ItemName").Width = 437
        DataGridView1.Columns("Quantity").Width = 137
        DataGridView1.Columns("Slno").Width = 147
        DataGridView1.Columns("Amount").Width = 200
        DataGridView1.Columns("TotalAmount").Width = 200

        connection.Close()
        ' Starts InventoryManager1's BackgroundWorker1 after the save; Button5 does the same after
        ' saving clients.
        InventoryManager1.BackgroundWorker1.RunWorkerAsync()
        gridcolour()


    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        ' Client editing works like the stock grid's: keystroke editing only while checked.
        If CheckBox2.Checked Then
            DataGridView2.EditMode = DataGridViewEditMode.EditOnKeystroke
            DataGridView2.Focus()
        Else
            DataGridView2.EditMode = DataGridViewEditMode.EditProgrammatically
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Saves the client grid through the command builder made in Load, as Manage saves its
        ' clients.
        On Error GoTo l
        ' An error while ending the edit or running Update jumps to l and shows the
        ' fill-all-fields message instead of the success message, and the worker is not started.
        Me.BindingContext(set2, "Clint").EndCurrentEdit()
        dataadapter2.Update(set2, "Clint")
        GoTo yu
l:
        MsgBox("Please fill all fields before Saving", MsgBoxStyle.Critical, "Error")
        GoTo v
yu:
        MsgBox("Successfully Saved", MsgBoxStyle.Information, "Success")
        InventoryManager1.BackgroundWorker1.RunWorkerAsync()
v:

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' The client report reads the saved clients and opens like the stock report.
        Clintreport.MdiParent = InventoryManager1
        Clintreport.Show()
        Clintreport.WindowState = FormWindowState.Maximized
        Clintreport.Focus()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Opens the item and client master on its client tab.
        Manage.MdiParent = InventoryManager1
        Manage.Show()
        Manage.TabControl1.SelectTab(1)
        Manage.Focus()
    End Sub

    Private Sub ComboBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.Click
    End Sub
    Private Sub ComboBox1_DisplayMemberChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.DisplayMemberChanged
    End Sub
    Private Sub ComboBox1_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.EnabledChanged
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
    End Sub
    Private Sub ComboBox1_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedValueChanged
    End Sub
    ''' <summary>
    ''' Reruns the item-name filter on each change of ComboBox1's text, replacing the grid's
    ''' contents with the matching rows of Itemset1.
    ''' </summary>
    Public Sub ComboBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.TextChanged



        ' Cleared first because Fill adds rows, so matches from the previous text would otherwise
        ' stay in the grid.
        Itemset1.Clear()

        ' Each filter opens and closes a connection of its own instead of the shared one; Finally
        ' closes it even when the query fails.
        Dim connection3 As New OleDbConnection(connectionstring)
        Dim command1 As New OleDbCommand
        Dim dataset3 As New OleDbDataAdapter
        Try
            connection3.Open()
            Dim builder As New OleDbCommandBuilder(dataset3)
            command1.Connection = connection3
            ' The combo text is passed unchanged as the LIKE pattern, with no wildcard added, so
            ' typed text without wildcard characters matches only equal item names.
            command1.CommandText = "select * from Inventory where ItemName like ?"
            command1.Parameters.AddWithValue("?", ComboBox1.Text.ToString)
            dataset3.SelectCommand = command1
            dataset3.Fill(Itemset1, "Inventory")
            DataGridView1.DataSource = Itemset1
            DataGridView1.DataMember = "Inventory"

            ' Totals are refilled here because the filter dataset is filled straight from the
            ' table, just as Load fills them for set1.
            For row As Integer = 0 To Me.DataGridView1.RowCount - 1
                DataGridView1.Item(4, row).Value = DataGridView1.Item(2, row).Value * DataGridView1.Item(3, row).Value
            Next
        Catch ex As OleDbException
            MsgBox(ex.ToString)
        Finally
            connection3.Close()
        End Try

        Dim i2 As Integer

        ' Runs after the Try block, so rows whose column at index 2 is zero are coloured red even
        ' when the query raised an OleDbException.
        For i2 = 0 To Val(DataGridView1.RowCount.ToString) - 1
            If DataGridView1.Item(2, i2).Value = 0 Then
                DataGridView1.Rows(i2).DefaultCellStyle.ForeColor = Color.Red
            End If
        Next
    End Sub
    Private Sub ComboBox2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox2.KeyPress
        ' Setting Handled to the result of TrapKey discards the typed character whenever TrapKey
        ' returns True.
        e.Handled = TrapKey(Asc(e.KeyChar))

    End Sub
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
    End Sub
    ''' <summary>
    ''' Unchecking also raises this event, but the body runs only for the button being checked.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then
            ComboBox1.Enabled = True
            ComboBox2.Enabled = False
            ComboBox3.Enabled = False

            ' Only the active combo box stays bound to dataset; the other two lose both DataSource
            ' and DisplayMember, so each of them has to be rebound by its own radio button before
            ' use.
            ComboBox1.DisplayMember = "ItemName"
            ComboBox1.DataSource = dataset

            ComboBox2.DisplayMember = Nothing
            ComboBox2.DataSource = Nothing

            ComboBox3.DisplayMember = Nothing
            ComboBox3.DataSource = Nothing

            Itemset1.Clear()

            Dim connection3 As New OleDbConnection(connectionstring)
            Dim command1 As New OleDbCommand
            Dim dataset3 As New OleDbDataAdapter
            Try
                connection3.Open()
                Dim builder As New OleDbCommandBuilder(dataset3)
                command1.Connection = connection3
                ' Same item-name query as ComboBox1_TextChanged, run at once so the grid switches
                ' to the filter as soon as the radio button is chosen.
                command1.CommandText = "select * from Inventory where ItemName like ?"
                command1.Parameters.AddWithValue("?", ComboBox1.Text.ToString)
                dataset3.SelectCommand = command1
                dataset3.Fill(Itemset1, "Inventory")
                DataGridView1.DataSource = Itemset1
                DataGridView1.DataMember = "Inventory"

                For row As Integer = 0 To Me.DataGridView1.RowCount - 1
                    DataGridView1.Item(4, row).Value = DataGridView1.Item(2, row).Value * DataGridView1.Item(3, row).Value
                Next
            Catch ex As OleDbException
                MsgBox(ex.ToString)
            Finally
                connection3.Close()
            End Try

        End If

    End Sub
    ''' <summary>
    ''' Switches filtering to the quantity column: ComboBox2 lists Quantity values from dataset, and
    ''' the grid is refilled from Itemset2 using the current ComboBox2 text.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged

        If RadioButton2.Checked = True Then
            ComboBox1.Enabled = False
            ComboBox2.Enabled = True
            ComboBox3.Enabled = False

            ComboBox2.DisplayMember = "Quantity"
            ComboBox2.DataSource = dataset

            ComboBox1.DisplayMember = Nothing
            ComboBox1.DataSource = Nothing

            ComboBox3.DisplayMember = Nothing
            ComboBox3.DataSource = Nothing

            Itemset2.Clear()

            Dim connection3 As New OleDbConnection(connectionstring)
            Dim command1 As New OleDbCommand
            Dim dataset3 As New OleDbDataAdapter
            Try
                connection3.Open()
                Dim builder As New OleDbCommandBuilder(dataset3)
                command1.Connection = connection3
                ' A LIKE on Quantity with the combo text as the pattern; no wildcard is added, so
                ' text without wildcard characters selects only rows whose quantity is written the
                ' same way.
                command1.CommandText = "select * from Inventory where Quantity like ?"
                command1.Parameters.AddWithValue("?", ComboBox2.Text.ToString)
                dataset3.SelectCommand = command1
                dataset3.Fill(Itemset2, "Inventory")
                DataGridView1.DataSource = Itemset2
                DataGridView1.DataMember = "Inventory"

                For row As Integer = 0 To Me.DataGridView1.RowCount - 1
                    DataGridView1.Item(4, row).Value = DataGridView1.Item(2, row).Value * DataGridView1.Item(3, row).Value
                Next
            Catch ex As OleDbException
                MsgBox(ex.ToString)
            Finally
                connection3.Close()
            End Try
        End If


    End Sub
    ''' <summary>
    ''' Switches filtering to the Amount column in the same way, with ComboBox3 bound to dataset and
    ''' the grid refilled from Itemset3.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked = True Then
            ComboBox1.Enabled = False
            ComboBox2.Enabled = False
            ComboBox3.Enabled = True

            ComboBox3.DisplayMember = "Amount"
            ComboBox3.DataSource = dataset

            ComboBox1.DisplayMember = Nothing
            ComboBox1.DataSource = Nothing

            ComboBox2.DisplayMember = Nothing
            ComboBox2.DataSource = Nothing
            Itemset3.Clear()

            Dim connection3 As New OleDbConnection(connectionstring)
            Dim command1 As New OleDbCommand
            Dim dataset3 As New OleDbDataAdapter
            Try
                connection3.Open()
                Dim builder As New OleDbCommandBuilder(dataset3)
                command1.Connection = connection3
                ' The Amount filter likewise uses the ComboBox3 text unchanged as its LIKE
                ' pattern.
                command1.CommandText = "select * from Inventory where Amount like ?"
                command1.Parameters.AddWithValue("?", ComboBox3.Text.ToString)
                dataset3.SelectCommand = command1
                dataset3.Fill(Itemset3, "Inventory")
                DataGridView1.DataSource = Itemset3
                DataGridView1.DataMember = "Inventory"

                For row As Integer = 0 To Me.DataGridView1.RowCount - 1
                    DataGridView1.Item(4, row).Value = DataGridView1.Item(2, row).Value * DataGridView1.Item(3, row).Value
                Next
            Catch ex As OleDbException
                MsgBox(ex.ToString)
            Finally
                connection3.Close()
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Quantity version of ComboBox1_TextChanged: on each text change Itemset2 is cleared, refilled
    ''' with the rows whose Quantity matches, totals are recomputed and zero-quantity rows are
    ''' coloured red.
    ''' </summary>
    Private Sub ComboBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.TextChanged
        Itemset2.Clear()

        Dim connection3 As New OleDbConnection(connectionstring)
        Dim command1 As New OleDbCommand
        Dim dataset3 As New OleDbDataAdapter
        Try
            connection3.Open()
            Dim builder As New OleDbCommandBuilder(dataset3)
            command1.Connection = connection3
            ' Without any wildcard in the typed text only quantities written the same way match,
            ' e.g. typing 5 does not select 50.
            command1.CommandText = "select * from Inventory where Quantity like ?"
            command1.Parameters.AddWithValue("?", ComboBox2.Text.ToString)
            dataset3.SelectCommand = command1
            dataset3.Fill(Itemset2, "Inventory")
            DataGridView1.DataSource = Itemset2
            DataGridView1.DataMember = "Inventory"

            For row As Integer = 0 To Me.DataGridView1.RowCount - 1
                DataGridView1.Item(4, row).Value = DataGridView1.Item(2, row).Value * DataGridView1.Item(3, row).Value
            Next
        Catch ex As OleDbException
            MsgBox(ex.ToString)
        Finally
            connection3.Close()
        End Try


        Dim i2 As Integer

        For i2 = 0 To Val(DataGridView1.RowCount.ToString) - 1
            If DataGridView1.Item(2, i2).Value = 0 Then
                DataGridView1.Rows(i2).DefaultCellStyle.ForeColor = Color.Red
            End If
        Next
    End Sub
    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged

    End Sub
End Class
End Namespace
