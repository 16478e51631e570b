' Purchase entry form that looks up saved purchase bills, purchase returns and inventory items
' through one shared OLE DB connection, command, adapter and table. Pressing Enter or
' double-clicking a lookup text box runs a query, fills a hidden ListView picker, then shows and
' focuses it. Pressing Enter in the picker copies the chosen row back into the text boxes, and the
' picker hides again when it loses focus. Choosing a bill reloads its dealer, address and line
' items into the grid and totals their amounts. The query handlers all reuse Command, dataadapter
' and dt, so each one resets the command text, parameters and table before filling.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Drawing.Text

Namespace InventoryManager
Partial Public Class Purchase
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below can attach their event procedures to these
    ''' controls.
    ''' </summary>
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ListView5 As System.Windows.Forms.ListView
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents ListView6 As System.Windows.Forms.ListView
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents PurchaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

    ''' <summary>
    ''' One connection built from the application settings string, shared by every query in the
    ''' form.
    ''' </summary>
    Dim connection As New OleDbConnection(My.Settings.InventoryManagerConnectionString1)
    ''' <summary>
    ''' Shared by all lookups, so each handler must set its own CommandText and parameters and must
    ''' not rely on earlier ones.
    ''' </summary>
    Dim Command As New OleDbCommand
    Dim dataadapter As New OleDbDataAdapter
    ''' <summary>
    ''' Shared result table for the ListView pickers, cleared before each fill.
    ''' </summary>
    Dim dt As New DataTable
    Dim dt2 As New DataTable

    ''' <summary>
    ''' Starts as None, meaning no edge resize is in progress.
    ''' </summary>
    Private _resizeDir As ResizeDirection = ResizeDirection.None
    Public Declare Function ReleaseCapture Lib "user32" () As Boolean
    Public Declare Function SendMessage Lib "user32" (ByVal hWnd As IntPtr, ByVal Msg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    ''' <summary>
    ''' Win32 non-client mouse-down message and hit-test edge codes. After ReleaseCapture, sending
    ''' this message with one of these codes makes Windows start a resize from that edge, which lets
    ''' a borderless form be resized.
    ''' </summary>
    Private Const WM_NCLBUTTONDOWN As Integer = &HA1
    Private Const HTLEFT As Integer = 10
    Private Const HTRIGHT As Integer = 11
    Private Const HTTOP As Integer = 12
    Private Const HTTOPRIGHT As Integer = 14
    Private Const HTBOTTOM As Integer = 15
    Private Const HTBOTTOMRIGHT As Integer = 17

    ''' <summary>
    ''' On Enter, lists every distinct bill number and date pair in ListView5, ordered by bill
    ''' number, so the user can pick a saved bill.
    ''' </summary>
    Private Sub TextBox1_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' Asc of the Enter key's character is 13, the same value as Keys.Enter.
        If Asc(e.KeyChar) = Keys.Enter Then
            Command.Connection = connection
            Command.CommandText = "select distinct Billno,Date from Purchase order by Billno"
            dataadapter.SelectCommand = Command
            ' Fill appends rows to a table that already has some, so clearing first keeps earlier
            ' results from being listed twice.
            dt.Clear()
            ListView5.Items.Clear()
            ' The adapter opens a closed connection for the fill and closes it again, so this
            ' handler never opens the connection itself.
            dataadapter.Fill(dt)
            For i As Integer = 0 To dt.Rows.Count - 1
                ListView5.Items.Add(dt.Rows(i)("Billno"))
                ' Row i matches item i only because the list was cleared before the loop.
                ListView5.Items(i).SubItems.Add(dt.Rows(i)("Date"))
            Next
            ListView5.Visible = True
            ListView5.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Double-clicking runs the same bill listing as pressing Enter.
    ''' </summary>
    Private Sub TextBox1_MouseDoubleClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox1.MouseDoubleClick
        Command.Connection = connection
        Command.CommandText = "select distinct Billno,Date from Purchase order by Billno"
        dataadapter.SelectCommand = Command
        dt.Clear()
        ListView5.Items.Clear()
        dataadapter.Fill(dt)
        For i As Integer = 0 To dt.Rows.Count - 1
            ListView5.Items.Add(dt.Rows(i)("Billno"))
            ListView5.Items(i).SubItems.Add(dt.Rows(i)("Date"))
        Next
        ListView5.Visible = True
        ListView5.Focus()
    End Sub

    Private Sub ListView5_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles ListView5.KeyPress
        ' Acts only when an item is selected, so pressing Enter on an empty selection does
        ' nothing.
        If Asc(e.KeyChar) = Keys.Enter AndAlso ListView5.SelectedItems.Count > 0 Then
            TextBox1.Text = ListView5.SelectedItems(0).Text
            ' The date column's text is converted implicitly to a Date for the picker, which then
            ' supplies the second query parameter.
            DateTimePicker1.Value = ListView5.SelectedItems(0).SubItems(1).Text
            ' Opened by hand because two fills follow. The Finally block closes it even if a query
            ' or a row access throws.
            connection.Open()
            Try
            Command.Connection = connection
            Command.CommandText = "select * from Purchase where Billno=? and Date=?"
            ' OLE DB binds "?" placeholders by position, so parameters are cleared and then added
            ' in the order bill number, date.
            Command.Parameters.Clear()
            Command.Parameters.AddWithValue("?", TextBox1.Text)
            ' Typed as Date so the provider compares it as a date rather than as text.
            Command.Parameters.Add("?", OleDbType.Date).Value = DateTimePicker1.Value
            Dim Table As New DataTable()
            Dim T As Integer
            Table.Clear()
            dataadapter.SelectCommand = Command
            dataadapter.Fill(Table)
            ' Reads the bill's first row and assumes the bill has at least one. A Dealer value of
            ' 1 selects RadioButton2 and puts the name in ComboBox1. Any other value uses
            ' RadioButton1 and TextBox17.
            If Table.Rows(0)("Dealer") = 1 Then
                RadioButton2.Checked = True
                ComboBox1.Text = Table.Rows(0)("DealerName")
            Else
                RadioButton1.Checked = True
                TextBox17.Text = Table.Rows(0)("DealerName")
            End If
            TextBox2.Text = Table.Rows(0)("Address")
            Dim DTABLE As New DataTable()
            Command.Connection = connection
            ' Second query over the same bill gets only the line-item columns for the grid. Amount
            ' is column index 4, which the total loop reads.
            Command.CommandText = "Select Slno,ItemName,Prise,Qty,Amount from Purchase where Billno=? and Date=?"
            Command.Parameters.Clear()
            Command.Parameters.AddWithValue("?", TextBox1.Text)
            Command.Parameters.Add("?", OleDbType.Date).Value = DateTimePicker1.Value
            DTABLE.Clear()
            dataadapter.SelectCommand = Command
            dataadapter.Fill(DTABLE)
            ' Cleared after the fill so the shared command carries no leftover values into a later
            ' query that adds none.
            Command.Parameters.Clear()
            DataGridView1.DataSource = DTABLE
            TextBox14.Text = 0
            ' Sums the Amount column across the grid rows. For example, amounts 100 and 250.5 give
            ' 350.5. Val turns blank or non-numeric text into 0.
            For T = 0 To DataGridView1.RowCount - 1
                TextBox14.Text = Val(TextBox14.Text) + Val(DataGridView1.Item(4, T).Value)
            Next
            ' A loaded bill is shown with Button2 disabled and row deletion turned off in the
            ' grid.
            Button2.Enabled = False
            DataGridView1.AllowUserToDeleteRows = False
            Finally
                connection.Close()
            End Try
            ' Runs only after the Finally block, so if a query throws, the picker stays visible.
            ListView5.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Hides the picker as soon as focus moves away, whether or not a choice was made.
    ''' </summary>
    Private Sub ListView5_LostFocus(sender As System.Object, e As System.EventArgs) Handles ListView5.LostFocus
        ListView5.Visible = False
    End Sub

    Private Sub TextBox3_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox3.KeyPress
        ' The connection is opened for every key press, not only Enter, and is closed at the end
        ' of the handler.
        connection.Open()
        If Asc(e.KeyChar) = Keys.Enter Then

            ' Blank text lists all inventory items. Otherwise the text is used as a serial-number
            ' prefix.
            If TextBox3.Text = "" Then
                Command.Connection = connection
                Command.CommandText = "select slno,itemname from inventory order by slno"
                dataadapter.SelectCommand = Command
                dt.Clear()
                ListView1.Items.Clear()
                dataadapter.Fill(dt)
                For i As Integer = 0 To dt.Rows.Count - 1
                    ListView1.Items.Add(dt.Rows(i)("slno"))
                    ListView1.Items(i).SubItems.Add(dt.Rows(i)("itemname"))
                Next
                ListView1.Visible = True
                ListView1.Focus()
            Else
                Command.Connection = connection
                Command.CommandText = "select slno,itemname from inventory where slno like ? order by slno"
                Command.Parameters.Clear()
                ' Appending % makes this a prefix match. For example, "12" matches "12", "120" and
                ' "12A".
                Command.Parameters.AddWithValue("?", TextBox3.Text & "%")
                dataadapter.SelectCommand = Command
                dt.Clear()
                ListView1.Items.Clear()
                dataadapter.Fill(dt)
                Command.Parameters.Clear()
                For i As Integer = 0 To dt.Rows.Count - 1
                    ListView1.Items.Add(dt.Rows(i)("slno"))
                    ListView1.Items(i).SubItems.Add(dt.Rows(i)("itemname"))
                Next
                ListView1.Visible = True
                ListView1.Focus()
            End If
        End If
        connection.Close()
    End Sub

    ''' <summary>
    ''' Double-click version of the serial-number lookup. It relies on Fill to open and close the
    ''' connection.
    ''' </summary>
    Private Sub TextBox3_MouseDoubleClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox3.MouseDoubleClick
        If TextBox3.Text = "" Then
            Command.Connection = connection
            Command.CommandText = "select slno,itemname from inventory order by slno"
            dataadapter.SelectCommand = Command
            dt.Clear()
            ListView1.Items.Clear()
            dataadapter.Fill(dt)
            For i As Integer = 0 To dt.Rows.Count - 1
                ListView1.Items.Add(dt.Rows(i)("slno"))
                ListView1.Items(i).SubItems.Add(dt.Rows(i)("itemname"))
            Next
            ListView1.Visible = True
            ListView1.Focus()
        Else
            Command.Connection = connection
            Command.CommandText = "select slno,itemname from inventory where slno like ? order by slno"
            Command.Parameters.Clear()
            Command.Parameters.AddWithValue("?", TextBox3.Text & "%")
            dataadapter.SelectCommand = Command
            dt.Clear()
            ListView1.Items.Clear()
            dataadapter.Fill(dt)
            Command.Parameters.Clear()
            For i As Integer = 0 To dt.Rows.Count - 1
                ListView1.Items.Add(dt.Rows(i)("slno"))
                ListView1.Items(i).SubItems.Add(dt.Rows(i)("itemname"))
            Next
            ListView1.Visible = True
            ListView1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Copies the selected serial number and item name into TextBox3 and TextBox4. With no
    ''' selection, SelectedItems(0) throws, and the empty Catch makes Enter a no-op.
    ''' </summary>
    Private Sub ListView1_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles ListView1.KeyPress
        Try
            If Asc(e.KeyChar) = Keys.Enter Then
                TextBox3.Text = ListView1.SelectedItems(0).Text
                TextBox4.Text = ListView1.SelectedItems(0).SubItems(1).Text
                ListView1.Visible = False
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Hides the item picker when it loses focus.
    ''' </summary>
    Private Sub ListView1_LostFocus(sender As System.Object, e As System.EventArgs) Handles ListView1.LostFocus
        ListView1.Visible = False
    End Sub

    ''' <summary>
    ''' Name-based counterpart of the serial-number lookup. It fills the same ListView1 but orders
    ''' and filters by item name.
    ''' </summary>
    Private Sub TextBox4_KeyPress(Sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox4.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            If TextBox4.Text = "" Then
                Command.Connection = connection
                Command.CommandText = "select slno,itemname from inventory order by itemname"
                dataadapter.SelectCommand = Command
                dt.Clear()
                ListView1.Items.Clear()
                dataadapter.Fill(dt)
                For i As Integer = 0 To dt.Rows.Count - 1
                    ListView1.Items.Add(dt.Rows(i)("slno"))
                    ListView1.Items(i).SubItems.Add(dt.Rows(i)("itemname"))
                Next
                ListView1.Visible = True
                ListView1.Focus()
            Else
                Command.Connection = connection
                Command.CommandText = "select slno,itemname from inventory where itemname like ? order by itemname"
                Command.Parameters.Clear()
                ' Prefix match on item name. For example, "Pen" matches "Pen", "Pencil" and "Pen
                ' Drive".
                Command.Parameters.AddWithValue("?", TextBox4.Text & "%")
                dataadapter.SelectCommand = Command
                dt.Clear()
                ListView1.Items.Clear()
                dataadapter.Fill(dt)
                Command.Parameters.Clear()
                For i As Integer = 0 To dt.Rows.Count - 1
                    ListView1.Items.Add(dt.Rows(i)("slno"))
                    ListView1.Items(i).SubItems.Add(dt.Rows(i)("itemname"))
                Next
                ListView1.Visible = True
                ListView1.Focus()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Double-click version of the item-name lookup, with the same blank-versus-prefix rule as the
    ''' Enter handler.
    ''' </summary>
    Private Sub TextBox4_MouseDoubleClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox4.MouseDoubleClick

        If TextBox4.Text = "" Then
            Command.Connection = connection
            Command.CommandText = "select slno,itemname from inventory order by itemname"
            dataadapter.SelectCommand = Command
            dt.Clear()
            ListView1.Items.Clear()
            dataadapter.Fill(dt)
            For i As Integer = 0 To dt.Rows.Count - 1
                ListView1.Items.Add(dt.Rows(i)("slno"))
                ListView1.Items(i).SubItems.Add(dt.Rows(i)("itemname"))
            Next
            ListView1.Visible = True
            ListView1.Focus()
        Else
            Command.Connection = connection
            Command.CommandText = "select slno,itemname from inventory where itemname like ? order by itemname"
            Command.Parameters.Clear()
            Command.Parameters.AddWithValue("?", TextBox4.Text & "%")
            dataadapter.SelectCommand = Command
            dt.Clear()
            ListView1.Items.Clear()
            dataadapter.Fill(dt)
            Command.Parameters.Clear()
            For i As Integer = 0 To dt.Rows.Count - 1
                ListView1.Items.Add(dt.Rows(i)("slno"))
                ListView1.Items(i).SubItems.Add(dt.Rows(i)("itemname"))
            Next
            ListView1.Visible = True
            ListView1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' On Enter, lists every distinct return number and date pair from PurchaseRt in ListView6,
    ''' reusing the shared command and table as the bill lookup does.
    ''' </summary>
    Private Sub TextBox36_KeyPress(Sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox36.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            Command.Connection = connection
            Command.CommandText = "select distinct Returnno,Date from PurchaseRt order by Returnno"
            dataadapter.SelectCommand = Command
            dt.Clear()
            ListView6.Items.Clear()
            dataadapter.Fill(dt)
            For i As Integer = 0 To dt.Rows.Count - 1
                ListView6.Items.Add(dt.Rows(i)("Returnno"))
                ' The return date becomes the item's second column, so SubItems(1) holds it.
                ListView6.Items(i).SubItems.Add(dt.Rows(i)("Date"))
            Next
            ListView6.Visible = True
            ListView6.Focus()
        End If
    End Sub
End Class
End Namespace
