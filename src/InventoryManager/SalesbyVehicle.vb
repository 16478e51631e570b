' Gives the sales-by-vehicle form pop-up lookup lists for picking inventory items. Pressing Enter
' or double-clicking an entry box shows a ListView and gives it focus, and the list hides itself
' again when it loses focus. The slno and item-name boxes fill ListView1 from the inventory table,
' either with every row or with the rows whose column starts with the typed text. The connection,
' Command, dataadapter and dt objects are shared by every lookup handler, so each handler resets
' the command text, parameters and table before it runs its query.
Namespace InventoryManager
Partial Public Class SalesbyVehicle
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SalesByVehicleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalesByVehicleSalesReturnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DirectSalesReturnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' TextBox1 is a MaskedTextBox despite its name; its Enter key and double-click handlers below
    ''' only reveal ListView5 and run no query.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label

    ''' <summary>
    ''' Each time focus moves into the tab control, the radio choice is set back to RadioButton2.
    ''' </summary>
    Private Sub TabControl1_Enter(sender As Object, e As System.EventArgs) Handles TabControl1.Enter
        Me.RadioButton2.Checked = True
    End Sub

    Private Sub TextBox1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' Asc of the typed character is compared with Keys.Enter (13), so only a carriage return
        ' opens the list; every other key is typed into the box as usual.
        If Asc(e.KeyChar) = Keys.Enter Then
            Me.ListView5.Visible = True
            Me.ListView5.Focus()
        End If
    End Sub

    ''' <summary>
    ''' A double-click gives the same result as Enter: ListView5 is shown with whatever it already
    ''' holds.
    ''' </summary>
    Private Sub TextBox1_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox1.MouseDoubleClick
        Me.ListView5.Visible = True
        Me.ListView5.Focus()
    End Sub

    ''' <summary>
    ''' Empty handler, so the lists do not refresh while the user types; they refresh only on Enter
    ''' or double-click.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As Object, e As System.EventArgs) Handles TextBox1.TextChanged
    End Sub

    ''' <summary>
    ''' Hiding the list on LostFocus makes it act like a drop-down, which is why every handler that
    ''' shows a list also calls Focus on it right after.
    ''' </summary>
    Private Sub ListView5_LostFocus(sender As Object, e As System.EventArgs) Handles ListView5.LostFocus
        Me.ListView5.Visible = False
    End Sub

    Private Sub TextBox3_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox3.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            ' An empty box lists every inventory item ordered by slno; any text switches to a
            ' prefix search on slno.
            If Me.TextBox3.Text = "" Then
                connection.Open()
                Command.Connection = connection
                Command.CommandText = "select slno,itemname from inventory order by slno"
                dataadapter.SelectCommand = Command
                ' Both the shared table and the list are emptied before Fill, so rows from an
                ' earlier lookup do not pile up.
                dt.Clear()
                Me.ListView1.Items.Clear()
                dataadapter.Fill(dt)
                Dim I As Integer
                For I = 0 To dt.Rows.Count - 1
                    ' Items(I) is the item just added because the list was cleared first, so row
                    ' index and item index stay equal; each item shows slno with itemname as its
                    ' sub-item.
                    Me.ListView1.Items.Add(dt.Rows(I)("slno"))
                    Me.ListView1.Items(I).SubItems.Add(dt.Rows(I)("itemname"))
                Next
                Me.ListView1.Visible = True
                Me.ListView1.Focus()
            Else
                Command.Connection = connection
                Command.Parameters.Clear()
                ' For example, typing 12 sends the pattern 12%, which matches slno values such as
                ' 12, 120 or 12B. The text is passed as a parameter rather than joined into the
                ' SQL string.
                Command.Parameters.AddWithValue("@slno", Me.TextBox3.Text & "%")
                Command.CommandText = "select slno,itemname from inventory where slno like @slno order by slno"
                dataadapter.SelectCommand = Command
                dt.Clear()
                Me.ListView1.Items.Clear()
                dataadapter.Fill(dt)
                ' Clearing again after Fill leaves the shared Command without a stale @slno for
                ' the next query that uses it.
                Command.Parameters.Clear()
                Dim I As Integer
                For I = 0 To dt.Rows.Count - 1
                    Me.ListView1.Items.Add(dt.Rows(I)("slno"))
                    Me.ListView1.Items(I).SubItems.Add(dt.Rows(I)("itemname"))
                Next
                Me.ListView1.Visible = True
                Me.ListView1.Focus()
            End If
        End If
        ' This Close runs after either branch and also when the key was not Enter.
        connection.Close()
    End Sub

    ''' <summary>
    ''' Runs the same two lookups as the Enter key handler, with no key check. The connection is
    ''' opened before the branch, so both queries run with it open.
    ''' </summary>
    Private Sub TextBox3_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox3.MouseDoubleClick
        connection.Open()
        If Me.TextBox3.Text = "" Then
            Command.Connection = connection
            Command.CommandText = "select slno,itemname from inventory order by slno"
            dataadapter.SelectCommand = Command
            dt.Clear()
            Me.ListView1.Items.Clear()
            dataadapter.Fill(dt)
            Dim I As Integer
            For I = 0 To dt.Rows.Count - 1
                Me.ListView1.Items.Add(dt.Rows(I)("slno"))
                Me.ListView1.Items(I).SubItems.Add(dt.Rows(I)("itemname"))
            Next
            Me.ListView1.Visible = True
            Me.ListView1.Focus()

        Else
            Command.Connection = connection
            Command.Parameters.Clear()
            Command.Parameters.AddWithValue("@slno", Me.TextBox3.Text & "%")
            Command.CommandText = "select slno,itemname from inventory where slno like @slno order by slno"
            dataadapter.SelectCommand = Command
            dt.Clear()
            Me.ListView1.Items.Clear()
            dataadapter.Fill(dt)
            Command.Parameters.Clear()
            Dim I As Integer
            For I = 0 To dt.Rows.Count - 1
                Me.ListView1.Items.Add(dt.Rows(I)("slno"))
                Me.ListView1.Items(I).SubItems.Add(dt.Rows(I)("itemname"))
            Next
            Me.ListView1.Visible = True
            Me.ListView1.Focus()
        End If
        connection.Close()
    End Sub

    ''' <summary>
    ''' Empty handler; no lookup happens on each keystroke.
    ''' </summary>
    Private Sub TextBox3_TextChanged(sender As Object, e As System.EventArgs) Handles TextBox3.TextChanged
    End Sub

    ''' <summary>
    ''' ListView1 is shared by the slno and item-name lookups, so it hides on focus loss no matter
    ''' which box filled it.
    ''' </summary>
    Private Sub ListView1_LostFocus(sender As Object, e As System.EventArgs) Handles ListView1.LostFocus
        Me.ListView1.Visible = False
    End Sub

    ''' <summary>
    ''' Runs the same lookup as the slno box but filters and sorts on itemname. Its results also go
    ''' into ListView1, replacing whatever the slno lookup put there.
    ''' </summary>
    Private Sub TextBox4_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox4.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            If Me.TextBox4.Text = "" Then
                Command.Connection = connection
                ' With an empty box, every item is listed in item-name order instead of slno
                ' order.
                Command.CommandText = "select slno,itemname from inventory order by itemname"
                dataadapter.SelectCommand = Command
                dt.Clear()
                Me.ListView1.Items.Clear()
                dataadapter.Fill(dt)
                Dim I As Integer
                For I = 0 To dt.Rows.Count - 1
                    Me.ListView1.Items.Add(dt.Rows(I)("slno"))
                    Me.ListView1.Items(I).SubItems.Add(dt.Rows(I)("itemname"))
                Next
                Me.ListView1.Visible = True
                Me.ListView1.Focus()

            Else
                Command.Connection = connection
                Command.Parameters.Clear()
                ' For example, typing Bo sends Bo%, which matches item names starting with Bo,
                ' such as Bolt or Bonnet.
                Command.Parameters.AddWithValue("@itemname", Me.TextBox4.Text & "%")
                Command.CommandText = "select slno,itemname from inventory where itemname like @itemname order by itemname"
                dataadapter.SelectCommand = Command
                dt.Clear()
                Me.ListView1.Items.Clear()
                dataadapter.Fill(dt)
                Command.Parameters.Clear()
                Dim I As Integer
                For I = 0 To dt.Rows.Count - 1
                    Me.ListView1.Items.Add(dt.Rows(I)("slno"))
                    Me.ListView1.Items(I).SubItems.Add(dt.Rows(I)("itemname"))
                Next
                Me.ListView1.Visible = True
                Me.ListView1.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Double-click counterpart of the item-name Enter handler, with the same two queries and no
    ''' key check.
    ''' </summary>
    Private Sub TextBox4_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox4.MouseDoubleClick
        If Me.TextBox4.Text = "" Then
            Command.Connection = connection
            Command.CommandText = "select slno,itemname from inventory order by itemname"
            dataadapter.SelectCommand = Command
            dt.Clear()
            Me.ListView1.Items.Clear()
            dataadapter.Fill(dt)
            Dim I As Integer
            For I = 0 To dt.Rows.Count - 1
                Me.ListView1.Items.Add(dt.Rows(I)("slno"))
                Me.ListView1.Items(I).SubItems.Add(dt.Rows(I)("itemname"))
            Next
            Me.ListView1.Visible = True
            Me.ListView1.Focus()
        Else
            Command.Connection = connection
            Command.Parameters.Clear()
            Command.Parameters.AddWithValue("@itemname", Me.TextBox4.Text & "%")
            Command.CommandText = "select slno,itemname from inventory where itemname like @itemname order by itemname"
            dataadapter.SelectCommand = Command
            dt.Clear()
            Me.ListView1.Items.Clear()
            dataadapter.Fill(dt)
            Command.Parameters.Clear()
            Dim I As Integer
            For I = 0 To dt.Rows.Count - 1
                Me.ListView1.Items.Add(dt.Rows(I)("slno"))
                Me.ListView1.Items(I).SubItems.Add(dt.Rows(I)("itemname"))
            Next
            Me.ListView1.Visible = True
            Me.ListView1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Empty handler, so item-name results change only on Enter or double-click.
    ''' </summary>
    Private Sub TextBox4_TextChanged(sender As Object, e As System.EventArgs) Handles TextBox4.TextChanged
    End Sub
End Class
End Namespace
