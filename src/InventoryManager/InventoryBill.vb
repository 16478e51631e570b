' Runs the sales-bill screen of the inventory form. Each item added becomes a row of a
' TempContents table, which the bill grid shows, and totals are recomputed as lines come and go.
' Button7_Click writes one line into TempContents and reloads the grid. Button8_Click pushes grid
' edits back, then copies the bill into the Common, TempCommon, Daybook, Ledjure and SalesReport
' tables, lowers stock, and prints or previews. Button10_Click empties the temporary tables and
' reopens the screen. The handlers share form-level state: one OleDb connection opened and closed
' around each step, the set5/dataadapter5 pair behind the grid, and fields such as billno, totals
' and client address.
Imports System.Data.OleDb
Namespace InventoryManager
Partial Public Class Inventory
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Saves the current bill, so the order of steps matters. Grid edits reach TempContents first,
    ''' the totals are recomputed, and the guards run before any insert. Every copy below then
    ''' selects from TempContents, so they all see the same lines.
    ''' </summary>
    Public Sub Button8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button8.Click
        connection.Close()
        ' From here on, a statement that fails stops the save and shows the error, except where a
        ' step below skips its own failures.
        On Error GoTo SaveFailed
        ' Writes pending grid edits, including deletions, through the commands that the
        ' OleDbCommandBuilder in Button7_Click attached to dataadapter5.
        dataadapter5.Update(set5, "TempContents")
        totalamountcalc()
        actualtotamountcalc()
        cess()
        TextBox7.Text = actualtotalamount
        ' Val reads the leading number of the box text, e.g. "1250.5" gives 1250.5 and an empty
        ' box gives 0.
        stramtcalc(Val(TextBox7.Text))
        ' A minimized report window means a bill is already shown. Both windows are restored and
        ' the save stops here, before any database write.
        If SalesReport.WindowState = FormWindowState.Minimized Or SalesReportInvoice.WindowState = FormWindowState.Minimized Then
            MsgBox("Already Opened", MsgBoxStyle.Critical, "Error")
            If SalesReport.WindowState = FormWindowState.Minimized Then
                SalesReport.WindowState = FormWindowState.Normal
            End If
            If SalesReportInvoice.WindowState = FormWindowState.Minimized Then
                SalesReportInvoice.WindowState = FormWindowState.Normal
            End If
            Exit Sub
        End If
        If dtpicker.Text = "" Then
            MsgBox("Please enter Date", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If
        ' Re-enabled only at SaveCleanup, which both the normal path and SaveFailed reach, so the
        ' button comes back even after an error.
        Button8.Enabled = False
        ProgressBar1.Value = 5
        ' Fixes the number of bill lines for the stock loop further down.
        count = DataGridView3.RowCount
        totalclc()

        '############### Calculations and Entering records to database are completed

        Dim sql1, sql2, sql3, sql4, sql5 As String
        Dim cmd2, cmd3 As OleDbCommand
        Dim insert1, insert2 As OleDbCommandBuilder
        Dim cmd4, cmd5 As OleDbCommand
        ' Each numeric box goes through Val, so text that is not a number becomes 0 and a trailing
        ' suffix is dropped, e.g. "abc" gives 0 and "12x" gives 12.
        sql1 = "insert into Common values( '" & dtpicker.Value & " ','" & Val(TextBox5.Text) & "','" & Val(TextBox6.Text) & "','" & Val(TextBox7.Text) & "','" & Val(TextBox9.Text) & "')"
        cmd2 = New OleDbCommand(sql1, connection)
        connection.Open()
        cmd2.ExecuteNonQuery()
        connection.Close()
        ProgressBar1.Value = 10
        '####################### Entering Records Common for Updating Search Result
        sql2 = "insert into TempCommon values( '" + dtpicker.Value.ToString() + " ',?,'" & Val(TextBox5.Text) & "','" & Val(TextBox6.Text) & "','" & Val(TextBox7.Text) & "','" & Val(TextBox9.Text) & "')"
        cmd3 = New OleDbCommand(sql2, connection)
        cmd3.Parameters.AddWithValue("?", TextBox8.Text.ToString())
        connection.Open()
        cmd3.ExecuteNonQuery()
        connection.Close()
        '########################################################################################
        ProgressBar1.Value = 20
        '###########################################Deletion of Records from daybook 
        sql4 = "delete * from daybook where billno=?"
        ' cmd3 is reused for the delete. Its parameters are cleared so that only the bill number
        ' in TextBox10 is bound, and existing daybook rows for that number are removed before the
        ' rows are inserted again below.
        cmd3.CommandText = sql4
        cmd3.Parameters.Clear()
        cmd3.Parameters.AddWithValue("?", TextBox10.Text)
        connection.Open()
        cmd3.Connection = connection
        cmd3.ExecuteNonQuery()
        connection.Close()
        '############################################Select the Record which is inserted later
        Call invoiceread()
        ' billcheck sets billvalue. When it is 1 the Daybook rows get invoice number 0 and the
        ' SalesReport form is used later; any other value stores the invoice field and uses
        ' SalesReportInvoice.
        Call billcheck()
        If billvalue = 1 Then
            ' amtinword and total are written into the SELECT as literals, so every copied line
            ' carries the same bill-wide words and total.
            sql2 = "insert into Daybook select DATE as Date1,ItemName,ClintName,Address,Place,Phno,Quantity,UnitPrice,Amount,tax,taxamount,cess,cessamount,billno,Slno,'" & amtinword & "' as amtinword," & total & " as total,0 as invoiceno,Tin,Pin from Tempcontents"
            cmd4 = New OleDbCommand(sql2, connection)
            connection.Open()
            cmd4.ExecuteNonQuery()
            connection.Close()
        Else
            sql3 = "insert into Daybook select DATE as Date1,ItemName,ClintName,Address,Place,Phno,Quantity,UnitPrice,Amount,tax,taxamount,cess,cessamount,billno,Slno,'" & amtinword & "' as amtinword," & total & " as total," & invoice & " as invoiceno,Tin,Pin from Tempcontents"
            cmd5 = New OleDbCommand(sql3, connection)
            connection.Open()
            cmd5.ExecuteNonQuery()
            connection.Close()
        End If
        connection.Open()
        Command5.Connection = connection
        ' A failure of this one insert, whatever its cause, is skipped and the save goes on.
        Command5.CommandText = "insert into Billno values (" & billno & ")"
        On Error Resume Next
        Command5.ExecuteNonQuery()
        On Error GoTo SaveFailed
        ' Each TempContents line becomes a Sales row with its Amount as credit. After that, a
        ' single Tax row and a single Cess row follow, built from the text of TextBox12 and
        ' TextBox13.
        Command5.CommandText = "insert into Ledjure select DATE,Slno,ItemName,Quantity,UnitPrice,'Sales' as Type,0 as Debit,Amount as Credit,0 as Balance,'' as Account from tempcontents"
        Command5.ExecuteNonQuery()
        Command5.CommandText = "insert into Ledjure values('" & dtpicker.Value & "' ,'','',0,0,'Tax',0,?,0,'')"
        Command5.Parameters.Clear()
        Command5.Parameters.AddWithValue("?", TextBox12.Text)
        Command5.ExecuteNonQuery()
        Command5.CommandText = "insert into Ledjure values('" & dtpicker.Value & "' ,'','',0,0,'Cess',0,?,0,'')"
        Command5.Parameters.Clear()
        Command5.Parameters.AddWithValue("?", TextBox13.Text)
        Command5.ExecuteNonQuery()
        ' The discount in TextBox5 is booked as a debit, unlike the credits above.
        Command5.CommandText = "insert into Ledjure values('" & dtpicker.Value & "' ,'','',0,0,'Discount',?,0,0,'')"
        Command5.Parameters.Clear()
        Command5.Parameters.AddWithValue("?", TextBox5.Text)
        ' The discount box is empty until a discount is given; that row is skipped.
        On Error Resume Next
        Command5.ExecuteNonQuery()
        On Error GoTo SaveFailed
        ' Leaves Command5 with no parameters, so the discount value is not carried into any later
        ' use.
        Command5.Parameters.Clear()
        connection.Close()

        ProgressBar1.Value = 25
        ' TextBox16 and TextBox17 supply the last two TempContents values, which these copies read
        ' as Tin and Pin. Both empty gives "Form No 8B"; either one filled gives "Form No 8".
        If TextBox16.Text = "" And TextBox17.Text = "" Then
            formno = "Form No 8B"
        Else
            formno = "Form No 8"
        End If
        ' Unlike the Daybook copy, SalesReport always receives the invoice field, whatever
        ' billvalue is.
        sql2 = "insert into SalesReport select  ItemName,ClintName,Address,Place,Phno,Quantity,UnitPrice,Amount,tax,taxamount,cess,cessamount,billno,Slno,'" & amtinword & "' as amtinword," & total & " as total," & invoice & " as invoiceno,Tin,Pin,'" & formno & "' as formno from Tempcontents"
        cmd3 = New OleDbCommand(sql2, connection)
        connection.Open()
        cmd3.ExecuteNonQuery()
        connection.Close()
        Call Update()
        ProgressBar1.Value = 30
        '###########################################Updating inventory
        For I = 0 To count - 1
            sql5 = "select * from Inventory where ItemName=?"
            cmd3 = New OleDbCommand(sql5, connection)
            cmd3.Parameters.AddWithValue("?", DataGridView3.Item(5, I).Value)
            dataadapter4 = New OleDbDataAdapter(cmd3)
            dataTableDataSet2 = New DataTable
            dataset4 = New DataSet
            ProgressBar1.Value = 35
            connection.Open()
            ' The builder must exist before Update, because it derives the UPDATE command from the
            ' select.
            insert2 = New OleDbCommandBuilder(dataadapter4)
            dataadapter4.Fill(dataTableDataSet2)
            ' If no Inventory row matches the item, Rows(0) fails, the subtraction is skipped, and
            ' Update then has nothing to write.
            On Error Resume Next
            dataTableDataSet2.Rows(0).Item("Quantity") = dataTableDataSet2.Rows(0).Item("Quantity") - Val(DataGridView3.Item(7, I).Value)
            On Error GoTo SaveFailed
            dataadapter4.Update(dataTableDataSet2)
            connection.Close()
        Next
        ProgressBar1.Value = 40

        ' billvalue is read again just before the printing path is chosen.
        Call billcheck()
        '###########################################Main Printing Segment
        ProgressBar1.Value = 50
        If billvalue = 1 Then
            ' Preview shows the report as a maximized MDI child and leaves the temporary tables in
            ' place. Printing runs the background worker and then clears the bill through
            ' Button10_Click.
            If preview = 1 Then
                SalesReport.MdiParent = InventoryManager1
                ProgressBar1.Value = 100
                SalesReport.Show()
                SalesReport.WindowState = FormWindowState.Maximized
                SalesReport.Focus()
            Else
                BackgroundWorker1.RunWorkerAsync()
                ' The worker reads the bill tables; Button10 and the delete below empty them, so
                ' they wait for it.
                Do While BackgroundWorker1.IsBusy
                    ' Keeps the window painting while waiting. Button8 stays disabled, so the save
                    ' cannot start again meanwhile.
                    Application.DoEvents()
                Loop
                Call Button10_Click(sender, e)
            End If
        Else
            If preview = 1 Then
                SalesReportInvoice.MdiParent = InventoryManager1
                ProgressBar1.Value = 100
                SalesReportInvoice.Show()
                SalesReportInvoice.WindowState = FormWindowState.Maximized
                SalesReportInvoice.Focus()
            Else
                BackgroundWorker2.RunWorkerAsync()
                ' The worker reads the bill tables; Button10 and the delete below empty them, so
                ' they wait for it.
                Do While BackgroundWorker2.IsBusy
                    Application.DoEvents()
                Loop
                Call Button10_Click(sender, e)
            End If
        End If
SaveCleanup:
        ' The report table is emptied and the autosave started even after a failed save.
        On Error Resume Next
        Dim command As OleDbCommand
        command = New OleDbCommand
        connection.Open()
        command.Connection = connection
        command.CommandText = "delete * from SalesReport"
        command.ExecuteNonQuery()
        connection.Close()
        InventoryManager1.BackgroundWorker1.RunWorkerAsync()
        ProgressBar1.Value = 100
        Button8.Enabled = True
        Exit Sub
' Closes the connection in case the failing step left it open, then shows the error.
SaveFailed:
        connection.Close()
        MsgBox(Err.Description, MsgBoxStyle.Critical, "Error")
        ' Resume clears the error state and continues at SaveCleanup, which resets the button and
        ' progress bar.
        Resume SaveCleanup
    End Sub

    ''' <summary>
    ''' Recomputes the totals and numbers the last grid row in column 14 with the row count, e.g.
    ''' with 3 rows the last gets 3. When there are no rows the index is -1, and that exception,
    ''' like any other here, is swallowed.
    ''' </summary>
    Private Sub DataGridView3_RowsAdded(ByVal sender As Object, _
ByVal e As _
System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles DataGridView3.RowsAdded
        totalamountcalc()
        actualtotamountcalc()
        TextBox7.Text = actualtotalamount
        Try

            DataGridView3.Item(14, DataGridView3.RowCount - 1).Value = DataGridView3.RowCount - 1 + 1

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Pushes the user's row deletion into TempContents at once and refreshes the totals. Removing
    ''' the last row offers to clear the whole bill.
    ''' </summary>
    Private Sub DataGridView3_UserDeletedRow(ByVal sender As Object, _
ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles DataGridView3.UserDeletedRow
        connection.Close()
        '###########################################To Enter Values to TempContents
        dataadapter5.Update(set5, "TempContents")
     
        totalamountcalc()
        actualtotamountcalc()
        TextBox7.Text = actualtotalamount
        If DataGridView3.RowCount = 0 Then
            If MsgBox("Do you want to clear this bill", _
MsgBoxStyle.YesNo, "Optional") = MsgBoxResult.Yes Then
                Call Button10_Click(sender, e)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Existing-client mode: the client comes from ComboBox8, and the discount shown in TextBox3 is
    ''' looked up for that client.
    ''' </summary>
    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        If RadioButton7.Checked = True Then
            Label3.Visible = True
            Label4.Visible = True
            Button7.Enabled = True
            ComboBox8.Visible = True
            TextBox3.Visible = True
            TextBox4.Visible = False
            Button9.Visible = True
            value = ComboBox8.Text.ToString
            Call valuechange()
            Call discountcheck(ComboBox8.Text)
            TextBox3.Text = discountvalue
        End If
    End Sub



    ''' <summary>
    ''' New-client mode: the name is typed into TextBox4 and the discount box starts empty.
    ''' </summary>
    Private Sub RadioButton8_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged
        If RadioButton8.Checked = True Then
            Label3.Visible = True
            Label4.Visible = True
            Button7.Enabled = True
            ComboBox8.Visible = False
            TextBox4.Visible = True
            TextBox3.Visible = True
            TextBox3.Text = ""
            Button9.Visible = True

        End If
    End Sub

  
    ''' <summary>
    ''' Any change of the chosen client refreshes its discount and shows its address in TextBox11.
    ''' </summary>
    Private Sub ComboBox8_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox8.TextChanged
        
        

        Call valuechange()
        Call discountcheck(ComboBox8.Text)
        TextBox3.Text = discountvalue
        TextBox11.Text = clintaddress
    End Sub

    Private Sub TextBox6_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox6.GotFocus

    End Sub

    ''' <summary>
    ''' KeyPress fires before the pressed character reaches TextBox6, so any value calculated from
    ''' that box still reflects its earlier text.
    ''' </summary>
    Private Sub TextBox6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox6.KeyPress
        
            quantity = Val(TextBox1.Text.ToString)
            Call amountcalc()
            '############################################Calulcation of amount
            TextBox7.Text = currentamount


    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' TrapKey's result decides whether the key is suppressed.
        e.Handled = TrapKey(Asc(e.KeyChar))
        itemname = combobox7.Text.ToString

        If Asc(e.KeyChar) = Keys.Enter Then
            
            ' Both client-mode handlers enable Button7, so Enter adds an item only after a mode
            ' has been chosen.
            If Button7.Enabled = True Then
                Call Button7_Click(sender, e)

            End If
        End If
    End Sub

    ''' <summary>
    ''' Adds the item on screen to the bill as one TempContents line for the chosen client, then
    ''' shows the bill lines again.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim clintname As String
        ' The client name comes from the combo in existing-client mode, and otherwise from the
        ' typed box.
        If RadioButton7.Checked = True Then
            clintname = ComboBox8.Text.ToString
        Else
            clintname = TextBox4.Text.ToString
        End If

        ' Price and serial number are read for the item, then the amount for the quantity and the
        ' client's address.
        itemname = combobox7.Text.ToString
        currentamountcalc()
        quantity = Val(TextBox1.Text.ToString)
        amountcalc()
        Address()

        Dim strsql As String
        ' The 17 values follow the columns of TempContents in count and order.
        strsql = "insert into TempContents values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"
        Dim command As New OleDbCommand(strsql, connection)
        command.Parameters.AddWithValue("?", dtpicker.Value)
        command.Parameters.AddWithValue("?", clintname)
        ' When a client field is Nothing, e.g. no address was entered, an empty string is stored
        ' in its place.
        command.Parameters.AddWithValue("?", If(clintaddress, ""))
        command.Parameters.AddWithValue("?", If(clintplace, ""))
        command.Parameters.AddWithValue("?", If(clintphno, ""))
        command.Parameters.AddWithValue("?", itemname)
        command.Parameters.AddWithValue("?", currentamount)
        command.Parameters.AddWithValue("?", quantity)
        command.Parameters.AddWithValue("?", amount)
        command.Parameters.AddWithValue("?", Val(TextBox6.Text.ToString))
        command.Parameters.AddWithValue("?", taxamount)
        command.Parameters.AddWithValue("?", Val(TextBox9.Text.ToString))
        command.Parameters.AddWithValue("?", cessamount)
        command.Parameters.AddWithValue("?", billno)
        command.Parameters.AddWithValue("?", If(slno, ""))
        command.Parameters.AddWithValue("?", TextBox16.Text)
        command.Parameters.AddWithValue("?", TextBox17.Text)
        connection.Open()
        Try
            command.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox("Same Item Cannot be added", MsgBoxStyle.Exclamation, "Error")
        End Try
        connection.Close()

        ' The grid shows TempContents; the builder gives dataadapter5 the commands that push grid
        ' edits back before a save.
        set5.Clear()
        Dim builder As New OleDbCommandBuilder(dataadapter5)
        dataadapter5.Fill(set5, "TempContents")
        DataGridView3.DataSource = set5
        DataGridView3.DataMember = "TempContents"
        ' The totals and the line number follow the new line, as RowsAdded does (Mono raises no
        ' RowsAdded for rows that come from the data source).
        Call DataGridView3_RowsAdded(DataGridView3, New DataGridViewRowsAddedEventArgs(0, DataGridView3.RowCount))
    End Sub

    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus
    End Sub

    ''' <summary>
    ''' Rejects a quantity above the value in TextBox15. For example, 7 against 5 shows the message
    ''' and resets the box to 0. That reset raises TextChanged again and passes unless TextBox15 is
    ''' below 0.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles TextBox1.TextChanged

        If Val(TextBox15.Text) < Val(TextBox1.Text) Then
            MsgBox("Out of Stock", MsgBoxStyle.OkOnly, vbNullString)
            TextBox1.Text = 0
            Exit Sub
        End If
        quantity = Val(TextBox1.Text.ToString)

    End Sub

    Private Sub TextBox3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.GotFocus
        
    End Sub

    Private Sub TextBox3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox3.KeyPress

        e.Handled = TrapKey(Asc(e.KeyChar))
        
        
    End Sub

    ''' <summary>
    ''' Each change recomputes the discount into TextBox5, the value later saved, and then the total
    ''' into TextBox7.
    ''' </summary>
    Private Sub TextBox3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        Call discountcalc()
        TextBox5.Text = discount
        Call actualtotamountcalc()
        TextBox7.Text = actualtotalamount

    End Sub

    ''' <summary>
    ''' Offers the item menu entry only on column 1 of the item grid.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        If DataGridView1.CurrentCell.ColumnIndex = 1 Then
            ToolStripMenuItem1.Enabled = True
        Else
            ToolStripMenuItem1.Enabled = False
        End If
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        If DataGridView1.CurrentCell.ColumnIndex = 1 Then
            ' Copies the clicked item into the item combo.
            combobox7.Text = DataGridView1.CurrentCell.Value
        End If
    End Sub

    Private Sub AddToSalesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddToSalesToolStripMenuItem.Click
        ' The client name goes to the combo or the typed box to match the client mode. With
        ' neither mode chosen, nothing changes.
        If DataGridView2.CurrentCell.ColumnIndex = 1 Then
            If RadioButton7.Checked = True Then
                ComboBox8.Text = DataGridView2.CurrentCell.Value
            ElseIf RadioButton8.Checked = True Then
                TextBox4.Text = DataGridView2.CurrentCell.Value
            End If
        End If
    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        If DataGridView1.CurrentCell.ColumnIndex = 2 Then
            TextBox1.Text = 4
        End If
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        If DataGridView1.CurrentCell.ColumnIndex = 2 Then
            TextBox1.Text = 2
        End If
    End Sub

    ''' <summary>
    ''' Quantity menu entries 1 to 5 (items 7, 3, 4, 5, 6) are enabled only up to the value in the
    ''' current column-2 cell. For example, a value of 3 enables 1, 2 and 3 and disables 4 and 5.
    ''' Any other column disables them all.
    ''' </summary>
    Private Sub ContextMenuStrip3_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip3.Opening
        If DataGridView1.CurrentCell.ColumnIndex = 2 Then
            If DataGridView1.CurrentCell.Value >= 1 Then
                ToolStripMenuItem7.Enabled = True
            Else
                ToolStripMenuItem7.Enabled = False
            End If
            If DataGridView1.CurrentCell.Value >= 2 Then
                ToolStripMenuItem3.Enabled = True
            Else
                ToolStripMenuItem3.Enabled = False
            End If
            If DataGridView1.CurrentCell.Value >= 3 Then
                ToolStripMenuItem4.Enabled = True
            Else
                ToolStripMenuItem4.Enabled = False
            End If
            If DataGridView1.CurrentCell.Value >= 4 Then
                ToolStripMenuItem5.Enabled = True
            Else
                ToolStripMenuItem5.Enabled = False
            End If
            If DataGridView1.CurrentCell.Value >= 5 Then
                ToolStripMenuItem6.Enabled = True
            Else
                ToolStripMenuItem6.Enabled = False
            End If
        Else
            ToolStripMenuItem7.Enabled = False
            ToolStripMenuItem3.Enabled = False
            ToolStripMenuItem4.Enabled = False
            ToolStripMenuItem5.Enabled = False
            ToolStripMenuItem6.Enabled = False
        End If
    End Sub

    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        If DataGridView1.CurrentCell.ColumnIndex = 2 Then
            ' Setting TextBox1 raises its TextChanged, so the stock check also applies to
            ' menu-chosen quantities.
            TextBox1.Text = 1
        End If
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        If DataGridView1.CurrentCell.ColumnIndex = 2 Then
            TextBox1.Text = 3
        End If
    End Sub

    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        If DataGridView1.CurrentCell.ColumnIndex = 2 Then
            TextBox1.Text = 5
        End If
    End Sub

    Private Sub ContextMenuStrip2_Opening(ByVal sender As Object, _
ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip2.Opening
        If DataGridView2.CurrentCell.ColumnIndex = 1 Then
            AddToSalesToolStripMenuItem.Enabled = True
        Else
            AddToSalesToolStripMenuItem.Enabled = False
        End If
    End Sub

    Private Sub TextBox4_KeyPress(ByVal sender As Object, _
ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox4.KeyPress
        ' The emptiness test sees the text from before the pressed key.
        If TextBox4.Text = "" Then
            Exit Sub
        End If
        If Asc(e.KeyChar) = Keys.Enter Then
            AddressEntry.ShowDialog()
        End If
    End Sub

    Private Sub TextBox4_LostFocus(ByVal sender As Object, _
ByVal e As System.EventArgs) Handles TextBox4.LostFocus

    End Sub

    ''' <summary>
    ''' Ends the bill: it clears the client fields and empties TempContents, Common and TempCommon.
    ''' Each failing step is skipped, and the screen is then closed and reopened through the main
    ''' form's menu handler.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim command0 As OleDbCommand

        Dim sql0 As String
        sql0 = "delete * from TempContents"
        command0 = New OleDbCommand(sql0, connection)

        On Error Resume Next

        clintaddress = ""
        clintplace = ""
        clintphno = ""
        connection.Open()
        command0.ExecuteNonQuery()
        command0.Connection = connection
        command0.CommandText = "delete * from Common"
        command0.ExecuteNonQuery()
        command0.CommandText = "delete * from TempCommon"
        command0.ExecuteNonQuery()
        connection.Close()

        Me.Close()
        InventoryManager1.TmpToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        AddressEntry.ShowDialog()
    End Sub

    Private Sub Button8_MouseClick(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button8.MouseClick
        ' Swaps the button image on click, hover and leave.
        Button8.BackgroundImage = My.Resources.tick__1_
    End Sub

    Private Sub Button8_MouseEnter(ByVal sender As Object, _
ByVal e As System.EventArgs) Handles Button8.MouseEnter
        Button8.BackgroundImage = My.Resources.tickactive
    End Sub

    Private Sub Button8_MouseLeave(ByVal sender As Object, _
ByVal e As System.EventArgs) Handles Button8.MouseLeave
        Button8.BackgroundImage = My.Resources.tick__1_
    End Sub

    ''' <summary>
    ''' Enter fills ListView1 with serial number and item name pairs. An empty box lists every item;
    ''' otherwise the text is used as a prefix, e.g. "12" matches 12, 120 and 12A. The connection is
    ''' opened on every key, so it is closed on every path out.
    ''' </summary>
    Private Sub TextBox2_KeyPress(ByVal sender As System.Object, _
ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress
        Dim command As OleDbCommand
        Dim dataadapter As OleDbDataAdapter
        Dim datatable As DataTable
        command = New OleDbCommand
        dataadapter = New OleDbDataAdapter
        datatable = New DataTable
        On Error Resume Next
        connection.Open()

        If Asc(e.KeyChar) = Keys.Enter Then
            ListView1.Visible = True
            ListView1.Items.Clear()
            ListView1.Focus()
            If TextBox2.Text = "" Then

                command.Connection = connection
                command.CommandText = "select slno,itemname from inventory order by slno"
                dataadapter.SelectCommand = command
                datatable.Clear()
                dataadapter.Fill(datatable)
                For i = 0 To datatable.Rows.Count - 1
                    ListView1.Items.Add(datatable.Rows(i)("slno"))
                    ListView1.Items(i).SubItems.Add(datatable.Rows(i)("itemname"))
                Next
                connection.Close()
                Exit Sub
            End If
            command.Connection = connection
            command.CommandText = "select slno,itemname from inventory where slno like ? order by slno"
            command.Parameters.AddWithValue("?", TextBox2.Text & "%")
            dataadapter.SelectCommand = command
            datatable.Clear()
            dataadapter.Fill(datatable)
            For i = 0 To datatable.Rows.Count - 1
                ListView1.Items.Add(datatable.Rows(i)("slno"))
                ListView1.Items(i).SubItems.Add(datatable.Rows(i)("itemname"))
            Next
            connection.Close()
        End If
        connection.Close()
    End Sub

End Class
End Namespace
