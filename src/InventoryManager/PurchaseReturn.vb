' Records a purchase return against an earlier purchase bill. Lookup lists for return numbers,
' purchase bills and inventory items appear on double-click or Enter, and hide again when they
' lose focus. Choosing a bill stages its lines in PurchaseRtTMP, fills the dealer fields and the
' grid, and sums the grid's Amount column into TextBox29. Button5 copies the staged rows into
' PurchaseRt, lowers each item's Inventory quantity by the returned Qty, writes one Ledjure row
' per line, empties the staging table, then closes the form. All handlers share one Command,
' connection, data adapter and table dt. OleDb binds each ? placeholder by position, not by its
' @name, so every query resets CommandText and Parameters first.
Imports System.Data.OleDb

Namespace InventoryManager
Partial Public Class Purchase
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds SQL text that Button5_Click builds and then assigns to Command.
    ''' </summary>
    Dim selectstatement As String
    ''' <summary>
    ''' Set to 1 for RadioButton3 and 0 for RadioButton4, then concatenated into the PurchaseRt
    ''' insert. If neither button is checked, it keeps its previous value.
    ''' </summary>
    Dim dealer As Integer

    Private Const HTTOPLEFT As Integer = 13

    Friend WithEvents ListView2 As System.Windows.Forms.ListView
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents ListView3 As System.Windows.Forms.ListView
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents btnmaximize As System.Windows.Forms.Button
    Friend WithEvents btnminimize As System.Windows.Forms.Button
    Friend WithEvents btnclose As System.Windows.Forms.Button

    ''' <summary>
    ''' Lists every existing return number with its date in ListView6. DataAdapter.Fill appends rows
    ''' to the table, so dt and the list are cleared first to avoid duplicate entries.
    ''' </summary>
    Private Sub TextBox36_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox36.MouseDoubleClick

        Command.Connection = connection
        Command.CommandText = "select distinct Returnno,Date from PurchaseRt order by Returnno"
        dataadapter.SelectCommand = Command
        dt.Clear()
        ListView6.Items.Clear()
        dataadapter.Fill(dt)
        Dim i As Integer = 0
        ' Item index i matches the row index only because the list was emptied above. SubItems(1)
        ' is the second column, the date.
        While i <= dt.Rows.Count - 1
            ListView6.Items.Add(dt.Rows(i).Item("Returnno"))
            ListView6.Items(i).SubItems.Add(dt.Rows(i).Item("Date"))
            i = i + 1
        End While
        ' Shown and focused here; ListView6_LostFocus hides it again once the user moves
        ' elsewhere.
        ListView6.Visible = True
        ListView6.Focus()

    End Sub

    Private Sub ListView6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView6.LostFocus
        ListView6.Visible = False
    End Sub

    ''' <summary>
    ''' Enter produces the same bill list as a double-click. Keys.Enter is 13, the character code of
    ''' the carriage return a KeyPress delivers.
    ''' </summary>
    Private Sub TextBox32_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox32.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then

            Command.Connection = connection
            ' Purchase holds one row per bill line, so DISTINCT collapses each bill to one entry.
            ' The same bill number on two dates shows as two entries.
            Command.CommandText = "select distinct Billno,Date from Purchase order by Billno"
            dataadapter.SelectCommand = Command
            dt.Clear()
            ListView3.Items.Clear()
            dataadapter.Fill(dt)
            Dim i As Integer = 0
            While i <= dt.Rows.Count - 1
                ListView3.Items.Add(dt.Rows(i).Item("Billno"))
                ListView3.Items(i).SubItems.Add(dt.Rows(i).Item("Date"))
                i = i + 1
            End While
            ListView3.Visible = True
            ListView3.Focus()


        End If
    End Sub

    Private Sub TextBox32_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox32.MouseDoubleClick

        Command.Connection = connection
        Command.CommandText = "select distinct Billno,Date from Purchase order by Billno"
        dataadapter.SelectCommand = Command
        dt.Clear()
        ListView3.Items.Clear()
        dataadapter.Fill(dt)
        Dim i As Integer = 0
        While i <= dt.Rows.Count - 1
            ListView3.Items.Add(dt.Rows(i).Item("Billno"))
            ListView3.Items(i).SubItems.Add(dt.Rows(i).Item("Date"))
            i = i + 1
        End While
        ListView3.Visible = True
        ListView3.Focus()

    End Sub

    Private Sub ListView3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView3.LostFocus
        ListView3.Visible = False
    End Sub

    ''' <summary>
    ''' Picking a purchase bill for return copies its lines into PurchaseRtTMP under the return
    ''' number in TextBox36. Button6 then corrects a line and Button5 posts the return.
    ''' </summary>
    Private Sub ListView3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ListView3.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            ListView3_MouseDoubleClick(sender, Nothing)
        End If
    End Sub

    Private Sub ListView3_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListView3.MouseDoubleClick
        ' With nothing selected it exits before the connection is opened, so no staging work
        ' happens.
        If ListView3.SelectedItems.Count = 0 Then Exit Sub
        TextBox32.Text = ListView3.SelectedItems(0).Text
        ' The date text is converted to Date under the current culture. It is needed because the
        ' bill is identified by number and date together.
        Dim billdate As Date = ListView3.SelectedItems(0).SubItems(1).Text
        connection.Open()
        Command.Connection = connection
        Command.Parameters.Clear()
        ' The staging table is emptied first so it holds only this bill's lines. Button5 later
        ' posts everything found in it.
        Command.CommandText = "delete * from PurchaseRtTMP"
        Command.ExecuteNonQuery()
        ' Placeholders bind in order: return number from TextBox36, then bill number, then date.
        ' The three AddWithValue calls must stay in that order.
        Command.CommandText = "insert into PurchaseRtTMP select ? as Returnno,Billno,Date,DealerName,Address,Place,Phno,Slno,ItemName,Prise,Qty,Amount,Dis,DisAmt,Tax,TaxAmt,Cess,CessAmt,Total,GTotal from Purchase where Billno=? and Date=?"
        Command.Parameters.AddWithValue("@Returnno", TextBox36.Text)
        Command.Parameters.AddWithValue("@Billno", TextBox32.Text)
        Command.Parameters.AddWithValue("@Date", billdate)
        Command.ExecuteNonQuery()
        ' Cleared before reuse; otherwise the insert's three values would be bound to this
        ' select's two placeholders.
        Command.Parameters.Clear()
        Command.CommandText = "select * from Purchase where Billno=? and Date=?"
        Command.Parameters.AddWithValue("@Billno", TextBox32.Text)
        Command.Parameters.AddWithValue("@Date", billdate)
        Dim Table As New DataTable
        dataadapter.SelectCommand = Command
        dataadapter.Fill(Table)
        Command.Parameters.Clear()
        ' Header fields come from the bill's first line. For example, Dealer = 1 checks
        ' RadioButton3, and any other value checks RadioButton4.
        If Table.Rows.Count > 0 Then
            If Table.Rows(0)("Dealer") = 1 Then
                RadioButton3.Checked = True
            Else
                RadioButton4.Checked = True
            End If
            ComboBox2.Text = Table.Rows(0)("DealerName")
            TextBox31.Text = Table.Rows(0)("Address")
        End If
        ' This select has no placeholders, which works only because Parameters was cleared after
        ' the previous Fill.
        Command.CommandText = "Select Slno,ItemName,Prise,Qty,Amount,Dis,DisAmt,Tax,TaxAmt,Cess,CessAmt from PurchaseRtTMP"
        Dim DTABLE As New DataTable
        dataadapter.SelectCommand = Command
        dataadapter.Fill(DTABLE)
        ' Grid columns follow this select: 0 Slno, 1 ItemName, 2 Prise, 3 Qty, 4 Amount.
        ' Button5_Click reads cells by these indexes.
        DataGridView2.DataSource = DTABLE
        ' Running total of column 4 (Amount). Val turns text into a number, and non-numeric text
        ' counts as 0. For example, amounts 150 and 250.5 give 400.5.
        TextBox29.Text = 0
        For T As Integer = 0 To DataGridView2.RowCount - 1
            TextBox29.Text = Val(TextBox29.Text) + Val(DataGridView2.Item(4, T).Value)
        Next
        connection.Close()
        ListView3.Visible = False
    End Sub

    ''' <summary>
    ''' With TextBox21 empty, Enter lists all items by slno. Otherwise % is appended for a prefix
    ''' match, so "10" matches 10, 101 and 10A.
    ''' </summary>
    Private Sub TextBox21_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox21.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            If TextBox21.Text = "" Then
                Command.Connection = connection
                Command.CommandText = "select slno,itemname from inventory order by slno"
                dataadapter.SelectCommand = Command
                dt.Clear()
                ListView2.Items.Clear()
                dataadapter.Fill(dt)
                Dim i As Integer = 0
                While i <= dt.Rows.Count - 1
                    ListView2.Items.Add(dt.Rows(i).Item("slno"))
                    ListView2.Items(i).SubItems.Add(dt.Rows(i).Item("itemname"))
                    i = i + 1
                End While
                ListView2.Visible = True
                ListView2.Focus()
            Else
                Command.Connection = connection
                Command.CommandText = "select slno,itemname from inventory where slno like ? order by slno"
                Command.Parameters.Clear()
                Command.Parameters.AddWithValue("@slno", TextBox21.Text & "%")
                dataadapter.SelectCommand = Command
                dt.Clear()
                ListView2.Items.Clear()
                dataadapter.Fill(dt)
                ' Cleared right after Fill so the next query on the shared Command starts with no
                ' leftover value.
                Command.Parameters.Clear()
                Dim i As Integer = 0
                While i <= dt.Rows.Count - 1
                    ListView2.Items.Add(dt.Rows(i).Item("slno"))
                    ListView2.Items(i).SubItems.Add(dt.Rows(i).Item("itemname"))
                    i = i + 1
                End While
                ListView2.Visible = True
                ListView2.Focus()

            End If

        End If

    End Sub

    ''' <summary>
    ''' Same lookup as pressing Enter in TextBox21, triggered by a double-click instead.
    ''' </summary>
    Private Sub TextBox21_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox21.MouseDoubleClick
        If TextBox21.Text = "" Then
            Command.Connection = connection
            Command.CommandText = "select slno,itemname from inventory order by slno"
            dataadapter.SelectCommand = Command
            dt.Clear()
            ListView2.Items.Clear()
            dataadapter.Fill(dt)
            Dim i As Integer = 0
            While i <= dt.Rows.Count - 1
                ListView2.Items.Add(dt.Rows(i).Item("slno"))
                ListView2.Items(i).SubItems.Add(dt.Rows(i).Item("itemname"))
                i = i + 1
            End While
            ListView2.Visible = True
            ListView2.Focus()
        Else
            Command.Connection = connection
            Command.CommandText = "select slno,itemname from inventory where slno like ? order by slno"
            Command.Parameters.Clear()
            Command.Parameters.AddWithValue("@slno", TextBox21.Text & "%")
            dataadapter.SelectCommand = Command
            dt.Clear()
            ListView2.Items.Clear()
            dataadapter.Fill(dt)
            Command.Parameters.Clear()
            Dim i As Integer = 0
            While i <= dt.Rows.Count - 1
                ListView2.Items.Add(dt.Rows(i).Item("slno"))
                ListView2.Items(i).SubItems.Add(dt.Rows(i).Item("itemname"))
                i = i + 1
            End While
            ListView2.Visible = True
            ListView2.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Choosing an item copies its slno into TextBox21 and its name into TextBox20, then hides the
    ''' list.
    ''' </summary>
    Private Sub ListView2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ListView2.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            If ListView2.SelectedItems.Count > 0 Then
                TextBox21.Text = ListView2.SelectedItems(0).Text
                TextBox20.Text = ListView2.SelectedItems(0).SubItems(1).Text
                ListView2.Visible = False
            End If
        End If
    End Sub

    Private Sub ListView2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView2.LostFocus
        ListView2.Visible = False
    End Sub

    ''' <summary>
    ''' Reshows whatever ListView2 last held, without running a new query.
    ''' </summary>
    Private Sub TextBox20_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox20.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            ListView2.Visible = True
            ListView2.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the slno lookup, but it matches and sorts by item name.
    ''' </summary>
    Private Sub TextBox20_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox20.MouseDoubleClick
        If TextBox20.Text = "" Then
            Command.Connection = connection
            Command.CommandText = "select slno,itemname from inventory order by itemname"
            dataadapter.SelectCommand = Command
            dt.Clear()
            ListView2.Items.Clear()
            dataadapter.Fill(dt)
            Dim i As Integer = 0
            While i <= dt.Rows.Count - 1
                ListView2.Items.Add(dt.Rows(i).Item("slno"))
                ListView2.Items(i).SubItems.Add(dt.Rows(i).Item("itemname"))
                i = i + 1
            End While
            ListView2.Visible = True
            ListView2.Focus()
        Else
            Command.Connection = connection
            Command.CommandText = "select slno,itemname from inventory where itemname like ? order by itemname"
            Command.Parameters.Clear()
            Command.Parameters.AddWithValue("@itemname", TextBox20.Text & "%")
            dataadapter.SelectCommand = Command
            dt.Clear()
            ListView2.Items.Clear()
            dataadapter.Fill(dt)
            Command.Parameters.Clear()
            Dim i As Integer = 0
            While i <= dt.Rows.Count - 1
                ListView2.Items.Add(dt.Rows(i).Item("slno"))
                ListView2.Items(i).SubItems.Add(dt.Rows(i).Item("itemname"))
                i = i + 1
            End While
            ListView2.Visible = True
            ListView2.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The close, maximize and minimize buttons replace the window frame. Their mouse handlers only
    ''' swap background images for the hover and pressed looks.
    ''' </summary>
    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()

    End Sub


    Private Sub btnclose_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnclose.MouseClick
        Me.Cursor = Cursors.Arrow
        btnclose.BackgroundImage = My.Resources.closebutton

    End Sub

    Private Sub btnclose_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.MouseEnter
        Me.Cursor = Cursors.Arrow
        btnclose.BackgroundImage = My.Resources.closebutton1

    End Sub

    Private Sub btnclose_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnclose.MouseLeave
        Me.Cursor = Cursors.Arrow
        btnclose.BackgroundImage = My.Resources.closebutton

    End Sub

    Private Sub btnmaximize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnmaximize.Click
        ' Toggles between maximized and normal size.
        If Me.WindowState = FormWindowState.Maximized Then

            Me.WindowState = FormWindowState.Normal

        Else
            Me.WindowState = FormWindowState.Maximized
        End If
    End Sub


    Private Sub btnmaximize_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnmaximize.MouseClick
        Me.Cursor = Cursors.Arrow
        btnmaximize.BackgroundImage = My.Resources.maximize_button

    End Sub

    Private Sub btnmaximize_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnmaximize.MouseEnter
        Me.Cursor = Cursors.Arrow
        btnmaximize.BackgroundImage = My.Resources.maximize_buttonacctive

    End Sub

    Private Sub btnmaximize_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnmaximize.MouseLeave
        Me.Cursor = Cursors.Arrow
        btnmaximize.BackgroundImage = My.Resources.maximize_button

    End Sub

    Private Sub btnminimize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnminimize.Click
        Me.WindowState = FormWindowState.Minimized

    End Sub


    Private Sub btnminimize_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnminimize.MouseClick
        Me.Cursor = Cursors.Arrow
        btnminimize.BackgroundImage = My.Resources._2024895475923021781

    End Sub

    Private Sub btnminimize_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnminimize.MouseEnter
        Me.Cursor = Cursors.Arrow
        btnminimize.BackgroundImage = My.Resources._2024895475923021781active
    End Sub

    Private Sub btnminimize_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnminimize.MouseLeave
        Me.Cursor = Cursors.Arrow
        btnminimize.BackgroundImage = My.Resources._2024895475923021781

    End Sub

    Private Sub Button5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.Click
        Try
            connection.Open()
            Command.Connection = connection
            ' Staged rows are read only to check that something is there to post. The per-item
            ' inventory work below is driven by the grid rows.
            Command.CommandText = ("select * from PurchaseRtTMP")
            Dim dataTableTP As New DataTable
            dataTableTP.Clear()
            dataadapter.SelectCommand = Command
            dataadapter.Fill(dataTableTP)
            If dataTableTP.Rows.Count > 0 Then
                If RadioButton3.Checked = True Then
                    dealer = 1
                ElseIf RadioButton4.Checked = True Then
                    dealer = 0
                End If
                ' Copies every staged line into PurchaseRt. Each line gets the grand sum from
                ' TextBox29 as both Total and GTotal, and the dealer flag is written in as a
                ' literal column value.
                selectstatement = "insert into purchaseRt select Returnno,Billno,Date,DealerName,Address,Place,Phno,Slno,ItemName,Prise,Qty,Amount,Dis,DisAmt,Tax,TaxAmt,Cess,CessAmt,? as Total,? as GTotal," & dealer & " as Dealer from PurchaseRtTMP"
                Command.CommandText = selectstatement
                Command.Parameters.Clear()
                ' The two placeholders bind in order, Total then GTotal, and both receive the same
                ' text value.
                Command.Parameters.AddWithValue("@Total", TextBox29.Text)
                Command.Parameters.AddWithValue("@GTotal", TextBox29.Text)
                Command.ExecuteNonQuery()
                Command.Parameters.Clear()
                Dim k As Integer = 0
                Dim dt1 As DataTable
                ' One pass per grid row, using the column indexes set up when the bill was loaded.
                While k <= DataGridView2.RowCount - 1
                    selectstatement = "select ItemName,Quantity from Inventory where ItemName=?"
                    Command.CommandText = selectstatement
                    Command.Parameters.Clear()
                    Command.Parameters.AddWithValue("@ItemName", DataGridView2.Item(1, k).Value)
                    dt1 = New DataTable
                    dt1.Clear()
                    dataadapter.SelectCommand = Command
                    dataadapter.Fill(dt1)
                    Command.Parameters.Clear()
                    ' New stock equals the current Quantity minus the returned Qty, so 40 in stock
                    ' with 5 returned gives 35. Rows(0) needs a matching Inventory row. Without
                    ' one an exception jumps to the Catch, and the remaining lines are not posted.
                    quantity = Val(dt1.Rows(0)("Quantity")) - Val(DataGridView2.Item(3, k).Value)
                    ' Matches the item by name and also rewrites Slno, ItemName, Amount (from
                    ' Prise) and TotalAmount (from the line Amount). The six placeholders bind in
                    ' order, with the last one feeding the WHERE clause.
                    selectstatement = "update Inventory set Slno=?,ItemName=?,Quantity=?,Amount=?,TotalAmount=? where ItemName=?"
                    Command.CommandText = selectstatement
                    Command.Parameters.AddWithValue("@Slno", DataGridView2.Item(0, k).Value)
                    Command.Parameters.AddWithValue("@ItemName", DataGridView2.Item(1, k).Value)
                    Command.Parameters.AddWithValue("@Quantity", quantity)
                    Command.Parameters.AddWithValue("@Amount", DataGridView2.Item(2, k).Value)
                    Command.Parameters.AddWithValue("@TotalAmount", DataGridView2.Item(4, k).Value)
                    Command.Parameters.AddWithValue("@WhereItemName", DataGridView2.Item(1, k).Value)
                    Command.ExecuteNonQuery()
                    Command.Parameters.Clear()
                    ' Ledger row: today's date as short-date text, then Slno and ItemName. The
                    ' quantity written is the new stock level, not the returned count, placed
                    ' inline as a literal. It is followed by Prise, the 'Purchase Return' label,
                    ' and the line Amount, all bound by position to the Ledjure column order.
                    Command.CommandText = "insert into Ledjure values('" & Date.Today.ToShortDateString & "',?,?," & quantity & ",?,'Purchase Return',0,?,0,'')"
                    Command.Parameters.AddWithValue("@Slno", DataGridView2.Item(0, k).Value)
                    Command.Parameters.AddWithValue("@ItemName", DataGridView2.Item(1, k).Value)
                    Command.Parameters.AddWithValue("@Amount", DataGridView2.Item(2, k).Value)
                    Command.Parameters.AddWithValue("@TotalAmount", DataGridView2.Item(4, k).Value)
                    Command.ExecuteNonQuery()
                    Command.Parameters.Clear()
                    k = k + 1
                End While
                MsgBox("Successfully Returned", vbInformation + 1, "Success")
                ' The staging table is emptied only after all lines are posted, so the next return
                ' starts clean.
                Command.CommandText = ("delete * from purchaseRtTMP")
                Command.ExecuteNonQuery()
            Else
                MsgBox("Empty Bill", vbExclamation, "Error")
            End If
            ' The connection is closed before InventoryManager1's BackgroundWorker1 is started.
            connection.Close()
            InventoryManager1.BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception

        End Try
        ' This runs in every case, including after a caught exception. The form closes and then
        ' InventoryManager1's Purchase menu handler is called with the same sender and arguments.
        Me.Close()
        InventoryManager1.PurchaseToolStripMenuItem1_Click(sender, e)

    End Sub

    ''' <summary>
    ''' Shows the tick image when the button is clicked; MouseEnter shows the highlighted version.
    ''' </summary>
    Private Sub Button5_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button5.MouseClick
        Me.Cursor = Cursors.Arrow
        Button5.BackgroundImage = My.Resources.tick__1_

    End Sub

    Private Sub Button5_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.MouseEnter
        Me.Cursor = Cursors.Arrow
        Button5.BackgroundImage = My.Resources.tickactive

    End Sub


End Class
End Namespace
