' Runs the purchase window. Bill lines are staged in the PurchaseTMP table, shown in DataGridView1
' and totalled in TextBox14. Saving copies the staged rows into purchase, adds or increases each
' item in Inventory, writes one Ledjure row per item, and then empties the staging table. The
' return side edits staged lines in PurchaseRtTMP by reducing their quantity and amount. Every
' database handler reuses the form-level connection, command and adapter, so each one resets
' CommandText and Parameters before it runs. The rest of the code gives the borderless form hover
' images, a custom-drawn tab strip, and dragging and edge resizing through native window messages.
Imports System.Windows
Imports System.Data
Imports System.Data.OleDb
Namespace InventoryManager
Partial Public Class Purchase
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Restores the normal tick image when the pointer leaves the button, matching the hover
    ''' pattern the other buttons use.
    ''' </summary>
    Private Sub Button5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.MouseLeave
        Me.Cursor = Cursors.Arrow
        Button5.BackgroundImage = My.Resources.tick__1_
    End Sub

    ''' <summary>
    ''' Saves the staged bill. It needs at least one PurchaseTMP row, otherwise it only reports
    ''' "Empty Bill". It then copies the rows into purchase and updates Inventory and Ledjure for
    ''' each grid row. Any exception inside the Try is swallowed, and the code after End Try still
    ''' closes the form and reopens it through the main window's menu handler, whether or not the
    ''' save finished.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            ' The shared command may still carry parameters from an earlier handler, so they are
            ' cleared before the first query.
            connection.Open()
            Command.Connection = connection
            Command.Parameters.Clear()

            Command.CommandText = "select * from PurchaseTMP"
            Dim DT As New DataTable
            DT.Clear()
            dataadapter.SelectCommand = Command
            dataadapter.Fill(DT)
            ' With zero staged rows nothing is written to purchase, Inventory or Ledjure, and the
            ' staging table is not cleared.
            If DT.Rows.Count > 0 Then
                ' dealer is 1 for a registered dealer chosen from ComboBox1 and 0 for a name typed
                ' in TextBox17. If neither radio button is checked, dealer keeps whatever value it
                ' already had.
                If RadioButton2.Checked Then
                    dealer = 1
                ElseIf RadioButton1.Checked Then
                    dealer = 0
                End If
                ' OLE DB binds "?" placeholders by position and ignores parameter names. So the
                ' three values added below fill Total, GTotal and Dealer in that order, and
                ' TextBox14's bill total is stamped onto every copied row as both Total and
                ' GTotal.
                selectstatement = "insert into purchase select Billno,Date,DealerName,Address,Place,Phno,Slno,ItemName,Prise,Qty,Amount,Dis,DisAmt,Tax,TaxAmt,Cess,CessAmt,? as Total,? as GTotal,? as Dealer from PurchaseTMP"
                Command.CommandText = selectstatement
                Command.Parameters.Clear()
                Command.Parameters.AddWithValue("@Total", TextBox14.Text)
                Command.Parameters.AddWithValue("@GTotal", TextBox14.Text)
                Command.Parameters.AddWithValue("@Dealer", dealer)
                Command.ExecuteNonQuery()
                ' The grid holds the columns Slno, ItemName, Prise, Qty and Amount (indexes 0 to
                ' 4), as filled by Button1_Click. Each row is looked up in Inventory by ItemName
                ' to decide between an insert and an update.
                For i As Integer = 0 To DataGridView1.RowCount - 1
                    selectstatement = "select ItemName from Inventory where ItemName=?"
                    Command.CommandText = selectstatement
                    Command.Parameters.Clear()
                    Command.Parameters.AddWithValue("@ItemName", DataGridView1.Item(1, i).Value)
                    Dim DT2 As New DataTable
                    DT2.Clear()
                    dataadapter.SelectCommand = Command
                    dataadapter.Fill(DT2)
                    If DT2.Rows.Count = 0 Then
                        ' New item: the five values are bound in the table's column order. The
                        ' Amount parameter takes grid column 2 (Prise), and TotalAmount takes
                        ' column 4 (the line Amount).
                        selectstatement = "insert into Inventory values(?,?,?,?,?)"
                        Command.CommandText = selectstatement
                        Command.Parameters.Clear()
                        Command.Parameters.AddWithValue("@Slno", DataGridView1.Item(0, i).Value)
                        Command.Parameters.AddWithValue("@ItemName", DataGridView1.Item(1, i).Value)
                        Command.Parameters.AddWithValue("@Quantity", DataGridView1.Item(3, i).Value)
                        Command.Parameters.AddWithValue("@Amount", DataGridView1.Item(2, i).Value)
                        Command.Parameters.AddWithValue("@TotalAmount", DataGridView1.Item(4, i).Value)
                        Command.ExecuteNonQuery()
                        ' The date is concatenated into the SQL text as today's short date string,
                        ' not passed as a parameter. The five placeholders take Slno, ItemName,
                        ' Qty, Prise and line Amount, and the remaining columns get the literals
                        ' 'Purchase', 0, 0 and an empty string.
                        Command.CommandText = "insert into Ledjure values('" & Date.Today.ToShortDateString & "',?,?,?,?,'Purchase',?,0,0,'')"
                        Command.Parameters.Clear()
                        Command.Parameters.AddWithValue("@Slno", DataGridView1.Item(0, i).Value)
                        Command.Parameters.AddWithValue("@ItemName", DataGridView1.Item(1, i).Value)
                        Command.Parameters.AddWithValue("@Quantity", DataGridView1.Item(3, i).Value)
                        Command.Parameters.AddWithValue("@Amount", DataGridView1.Item(2, i).Value)
                        Command.Parameters.AddWithValue("@TotalAmount", DataGridView1.Item(4, i).Value)
                        Command.ExecuteNonQuery()
                    Else
                        ' Existing item: Quantity is increased rather than replaced, while the
                        ' other columns are overwritten. For example, stock of 10 plus a purchased
                        ' Qty of 4 gives 14. The sixth parameter, added last, binds the WHERE
                        ' ItemName placeholder.
                        selectstatement = "update Inventory set Slno=?,ItemName=?,Quantity=Quantity+?,Amount=?,TotalAmount=? where ItemName=?"
                        Command.CommandText = selectstatement
                        Command.Parameters.Clear()
                        Command.Parameters.AddWithValue("@Slno", DataGridView1.Item(0, i).Value)
                        Command.Parameters.AddWithValue("@ItemName", DataGridView1.Item(1, i).Value)
                        Command.Parameters.AddWithValue("@Quantity", DataGridView1.Item(3, i).Value)
                        Command.Parameters.AddWithValue("@Amount", DataGridView1.Item(2, i).Value)
                        Command.Parameters.AddWithValue("@TotalAmount", DataGridView1.Item(4, i).Value)
                        Command.Parameters.AddWithValue("@WhereItemName", DataGridView1.Item(1, i).Value)
                        Command.ExecuteNonQuery()
                        ' Both branches write the same ledger row, so every saved bill line leaves
                        ' one 'Purchase' entry no matter whether the item was new.
                        Command.CommandText = "insert into Ledjure values('" & Date.Today.ToShortDateString & "',?,?,?,?,'Purchase',?,0,0,'')"
                        Command.Parameters.Clear()
                        Command.Parameters.AddWithValue("@Slno", DataGridView1.Item(0, i).Value)
                        Command.Parameters.AddWithValue("@ItemName", DataGridView1.Item(1, i).Value)
                        Command.Parameters.AddWithValue("@Quantity", DataGridView1.Item(3, i).Value)
                        Command.Parameters.AddWithValue("@Amount", DataGridView1.Item(2, i).Value)
                        Command.Parameters.AddWithValue("@TotalAmount", DataGridView1.Item(4, i).Value)
                        Command.ExecuteNonQuery()
                    End If
                Next
                ' The staging table is emptied only after the message box is dismissed. Either
                ' button of the OkCancel box continues the same way.
                MsgBox("Successfully Purchased", MsgBoxStyle.Information + MsgBoxStyle.OkCancel, "Success")

                Command.Parameters.Clear()
                Command.CommandText = "delete * from purchaseTMP"
                Command.ExecuteNonQuery()
            Else
                MsgBox("Empty Bill", MsgBoxStyle.Exclamation, "Error")
            End If
            connection.Close()
            ' Starts the main window's background worker once the connection is closed. This line
            ' runs only if nothing before it threw.
            InventoryManager1.BackgroundWorker1.RunWorkerAsync()
        Catch

        End Try
        ' This runs outside the Try, so the window is closed and reopened even when the save
        ' failed partway through.
        Me.Close()
        InventoryManager1.PurchaseToolStripMenuItem1_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Clicking puts back the normal tick image, because the hover image set on MouseEnter would
    ''' otherwise stay shown.
    ''' </summary>
    Private Sub Button2_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button2.MouseClick
        Me.Cursor = Cursors.Arrow
        Button2.BackgroundImage = My.Resources.tick__1_
    End Sub

    Private Sub Button2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseEnter
        Me.Cursor = Cursors.Arrow
        Button2.BackgroundImage = My.Resources.tickactive
    End Sub
    Private Sub Button2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseLeave
        Me.Cursor = Cursors.Arrow
        Button2.BackgroundImage = My.Resources.tick__1_
    End Sub

    ''' <summary>
    ''' Adds one line to the staged bill. Slno and ItemName must be non-empty, and price (TextBox5)
    ''' and quantity (TextBox7) must be above zero. The text is compared numerically through
    ''' implicit conversion, and Or evaluates every operand.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox3.Text = "" Or TextBox4.Text = "" Or TextBox5.Text <= 0 Or TextBox7.Text <= 0 Then
            MsgBox("Empty Fields , Check Fields and Try again", MsgBoxStyle.Exclamation, "Error")
        Else
            connection.Open()
            Try
                ' Seventeen placeholders take the values below in order, and the two trailing
                ' columns are written as 0. The Total and GTotal values are only filled in when
                ' the bill is saved by Button2_Click.
                selectstatement = "insert into PurchaseTMP values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,0,0)"
                Command.Parameters.Clear()
                Command.Parameters.AddWithValue("@Billno", TextBox1.Text)
                Command.Parameters.AddWithValue("@Date", CStr(DateTimePicker1.Value))
                ' The dealer name comes from the same radio choice Button2_Click uses: the combo
                ' for a registered dealer, otherwise the free-text box.
                If RadioButton2.Checked Then
                    Command.Parameters.AddWithValue("@DealerName", ComboBox1.Text)
                Else
                    Command.Parameters.AddWithValue("@DealerName", TextBox17.Text)
                End If
                ' Concatenating with an empty string turns a Nothing address, place or phone into
                ' an empty string before it is bound.
                Command.Parameters.AddWithValue("@Address", "" & clintaddress)
                Command.Parameters.AddWithValue("@Place", "" & clintplace)
                Command.Parameters.AddWithValue("@Phno", "" & clintphno)
                Command.Parameters.AddWithValue("@Slno", TextBox3.Text)
                Command.Parameters.AddWithValue("@ItemName", TextBox4.Text)
                Command.Parameters.AddWithValue("@Prise", TextBox5.Text)
                Command.Parameters.AddWithValue("@Qty", TextBox7.Text)
                Command.Parameters.AddWithValue("@Amount", TextBox8.Text)
                Command.Parameters.AddWithValue("@Dis", TextBox9.Text)
                Command.Parameters.AddWithValue("@DisAmt", TextBox15.Text)
                Command.Parameters.AddWithValue("@Tax", TextBox10.Text)
                Command.Parameters.AddWithValue("@TaxAmt", TextBox11.Text)
                Command.Parameters.AddWithValue("@Cess", TextBox12.Text)
                Command.Parameters.AddWithValue("@CessAmt", TextBox13.Text)

                Command.Connection = connection
                Command.CommandText = selectstatement
                Command.ExecuteNonQuery()
                Command.Parameters.Clear()
                ' The grid is rebound to the staged rows after each add, so it always shows the
                ' whole table and not only the new line.
                Command.CommandText = "Select Slno,ItemName,Prise,Qty,Amount from PurchaseTMP"
                dataadapter.SelectCommand = Command
                dt2.Clear()
                ' The command builder attached to the adapter is not used anywhere below.
                Dim MyCB As New OleDbCommandBuilder(dataadapter)
                dataadapter.Fill(dt2)
                DataGridView1.DataSource = dt2
                TextBox3.Text = ""
                TextBox4.Text = ""
                TextBox5.Text = "0"
                TextBox7.Text = "0"
                TextBox8.Text = "0"
                TextBox9.Text = "0"
                TextBox15.Text = "0.0"
                TextBox10.Text = "0"
                TextBox11.Text = "0.0"
                TextBox12.Text = "0"
                TextBox13.Text = "0.0"
                ' The bill total is rebuilt from scratch as the sum of grid column 4 (Amount). For
                ' example, lines of 100 and 250 give 350. Val treats a non-numeric cell as 0.
                TextBox14.Text = 0
                For i As Integer = 0 To DataGridView1.RowCount - 1
                    TextBox14.Text = Val(TextBox14.Text) + Val(DataGridView1.Item(4, i).Value)
                Next
            Catch ex As Exception
                Command.Parameters.Clear()
                MsgBox("Same Item Cannot be added", MsgBoxStyle.Exclamation, "Error")
            End Try
            connection.Close()

        End If

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

    End Sub

    ''' <summary>
    ''' Button7 and Button10 swap between the plain and active refresh images on click, enter and
    ''' leave.
    ''' </summary>
    Private Sub Button7_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button7.MouseClick
        Button7.BackgroundImage = My.Resources.Refresh
    End Sub

    Private Sub Button7_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.MouseEnter
        Button7.BackgroundImage = My.Resources.Refreshactive
    End Sub

    Private Sub Button7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.MouseLeave
        Button7.BackgroundImage = My.Resources.Refresh
    End Sub

    ''' <summary>
    ''' Discards the staged bill by emptying PurchaseTMP, then closes the form and reopens it
    ''' through the main window's menu handler, so the user gets a blank purchase form. Nothing here
    ''' handles a failing delete.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button10.Click

        connection.Open()
        Command.Connection = connection
        Command.CommandText = "delete * from purchaseTMP"
        Command.ExecuteNonQuery()
        connection.Close()
        Me.Close()
        InventoryManager1.PurchaseToolStripMenuItem1_Click(sender, e)
    End Sub

    Private Sub Button10_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button10.MouseClick
        Button10.BackgroundImage = My.Resources.Refresh
    End Sub
    Private Sub Button10_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button10.MouseEnter
        Button10.BackgroundImage = My.Resources.Refreshactive
    End Sub
    Private Sub Button10_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button10.MouseLeave
        Button10.BackgroundImage = My.Resources.Refresh
    End Sub


    ''' <summary>
    ''' Hover feedback for the add button: the active image on enter, the normal image on click and
    ''' leave.
    ''' </summary>
    Private Sub Button1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseClick
        Button1.BackgroundImage = My.Resources.addButton
    End Sub

    Private Sub Button1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseEnter
        Button1.BackgroundImage = My.Resources.addButtonactive
    End Sub

    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Button1.BackgroundImage = My.Resources.addButton
    End Sub
    ''' <summary>
    ''' Changes one staged return line, found by its Slno in TextBox21. Prise, discount, tax and
    ''' cess are replaced. For example, a line with Qty 10 and Amount 500, after a return of 3 worth
    ''' 150, becomes Qty 7 and Amount 350.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If TextBox21.Text = "" Or TextBox20.Text = "" Or TextBox19.Text <= 0 Or TextBox18.Text <= 0 Then
            ' The message style combines the question and critical icons with OK/Cancel buttons.
            ' The button chosen does not change anything, and the method simply ends.
            MsgBox("Field Missing", MsgBoxStyle.Question + MsgBoxStyle.Critical + MsgBoxStyle.OkCancel, "Error")
        Else
            connection.Open()
            Command.Connection = connection
            ' Qty and Amount are reduced by the entered quantity and its amount, not replaced.
            ' The other columns are overwritten.
            selectstatement = "update PurchaseRtTMP set Prise=?,Qty=Qty-?,Amount=Amount-?,Dis=?,DisAmt=?,Tax=?,TaxAmt=?,Cess=?,CessAmt=? where Slno=?"
            Command.CommandText = selectstatement
            Command.Parameters.Clear()
            Command.Parameters.AddWithValue("@Prise", TextBox19.Text)
            Command.Parameters.AddWithValue("@Qty", TextBox18.Text)
            Command.Parameters.AddWithValue("@Amount", TextBox6.Text)
            Command.Parameters.AddWithValue("@Dis", TextBox30.Text)
            Command.Parameters.AddWithValue("@DisAmt", TextBox22.Text)
            Command.Parameters.AddWithValue("@Tax", TextBox26.Text)
            Command.Parameters.AddWithValue("@TaxAmt", TextBox25.Text)
            Command.Parameters.AddWithValue("@Cess", TextBox24.Text)
            Command.Parameters.AddWithValue("@CessAmt", TextBox23.Text)
            ' Added last to match the final "?" in the WHERE clause, because the placeholders are
            ' bound by position.
            Command.Parameters.AddWithValue("@Slno", TextBox21.Text)
            Command.ExecuteNonQuery()
            Command.Parameters.Clear()
            Command.CommandText = "Select Slno,ItemName,Prise,Qty,Amount,Dis,DisAmt,Tax,TaxAmt,Cess,CessAmt from PurchaseRtTMP"
            Dim dt As New DataTable
            ' Detaching the grid before filling the fresh table makes it pick up the new column
            ' set and rows cleanly when it is reassigned.
            DataGridView2.DataSource = Nothing
            dt.Clear()
            dataadapter.SelectCommand = Command
            dataadapter.Fill(dt)
            DataGridView2.DataSource = dt
            ' The return total is the sum of grid column 4 (Amount), recomputed after each change
            ' in the same way as the purchase total.
            TextBox29.Text = 0
            For i = 0 To DataGridView2.RowCount - 1
                TextBox29.Text = Val(TextBox29.Text) + Val(DataGridView2.Item(4, i).Value)
            Next
            ' Resets the return entry boxes. The decimal fields are shown as "0" because 0.0
            ' converts to that text.
            TextBox21.Text = ""
            TextBox20.Text = ""
            TextBox19.Text = 0
            TextBox18.Text = 0
            TextBox6.Text = 0
            TextBox30.Text = 0
            TextBox22.Text = 0.0
            TextBox26.Text = 0
            TextBox25.Text = 0.0
            TextBox24.Text = 0
            TextBox23.Text = 0.0
            connection.Close()
        End If
    End Sub

    ''' <summary>
    ''' Hover feedback for the update button: the active icon on enter, the plain icon on click and
    ''' leave.
    ''' </summary>
    Private Sub Button6_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button6.MouseClick
        Button6.BackgroundImage = My.Resources.Update_Icon
    End Sub

    Private Sub Button6_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.MouseEnter
        Button6.BackgroundImage = My.Resources.Update_Iconactive
    End Sub

    Private Sub Button6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.MouseLeave
        Button6.BackgroundImage = My.Resources.Update_Icon

    End Sub
    ''' <summary>
    ''' Stores the edge or corner the pointer is over and shows the matching sizing cursor. Opposite
    ''' edges share a cursor, and each diagonal pair shares one, so TopLeft and BottomRight both
    ''' show the NW-SE arrow. Any other value, including None, restores the default cursor.
    ''' </summary>
    Public Property resizeDir() As ResizeDirection
        Get
            Return _resizeDir
        End Get

        Set(ByVal value As ResizeDirection)
            _resizeDir = value
            Select Case value
                Case ResizeDirection.Left
                    Cursor = Cursors.SizeWE
                    Exit Select
                Case ResizeDirection.Right
                    Cursor = Cursors.SizeWE
                    Exit Select
                Case ResizeDirection.Top
                    Cursor = Cursors.SizeNS
                    Exit Select
                Case ResizeDirection.Bottom
                    Cursor = Cursors.SizeNS
                    Exit Select
                Case ResizeDirection.BottomLeft
                    Cursor = Cursors.SizeNESW
                    Exit Select
                Case ResizeDirection.TopRight
                    Cursor = Cursors.SizeNESW
                    Exit Select
                Case ResizeDirection.BottomRight
                    Cursor = Cursors.SizeNWSE
                    Exit Select
                Case ResizeDirection.TopLeft
                    Cursor = Cursors.SizeNWSE
                    Exit Select
                Case Else
                    Cursor = Cursors.[Default]
                    Exit Select
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Releasing mouse capture first lets the system take over the drag. Sending the non-client
    ''' button-down message makes Windows run its own move loop for this borderless window, so the
    ''' form follows the pointer without tracking coordinates itself.
    ''' </summary>
    Private Sub MoveForm()
        ReleaseCapture()
        SendMessage(Me.Handle, WM_NCLBUTTONDOWN, 2, 0)
    End Sub

    ''' <summary>
    ''' Converts the stored direction into the hit-test value that Windows' own resize loop expects.
    ''' None and any direction not listed leave dir at -1, so no message is sent.
    ''' </summary>
    Private Sub ResizeForm(ByVal direction As ResizeDirection)
        Dim dir As Integer = -1

        Select Case direction
            Case ResizeDirection.Left
                dir = HTLEFT
                Exit Select
            Case ResizeDirection.TopLeft
                dir = HTTOPLEFT
                Exit Select
            Case ResizeDirection.Top
                dir = HTTOP
                Exit Select
            Case ResizeDirection.TopRight
                dir = HTTOPRIGHT
                Exit Select
            Case ResizeDirection.Right
                dir = HTRIGHT
                Exit Select
            Case ResizeDirection.BottomRight
                dir = HTBOTTOMRIGHT
                Exit Select
            Case ResizeDirection.Bottom
                dir = HTBOTTOM
                Exit Select
            Case ResizeDirection.BottomLeft
                dir = &H10
                Exit Select
        End Select

        If dir <> -1 Then
            ReleaseCapture()
            SendMessage(Me.Handle, WM_NCLBUTTONDOWN, dir, 0)
        End If
    End Sub


    Private Sub pnlCaption_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Dragging is ignored while the window is maximised, since a maximised window has no
        ' position to move.
        If e.Button = System.Windows.Forms.MouseButtons.Left And Me.WindowState <> FormWindowState.Maximized Then
            MoveForm()
        End If
    End Sub

    Private Sub pnlCaption_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Over the caption the pointer is never treated as being on a border, so the sizing cursor
        ' is cleared.
        resizeDir = ResizeDirection.None
    End Sub

    ''' <summary>
    ''' Fills both dealer combos from the Clint table, sorted by name. The connection is not opened
    ''' here, because DataAdapter.Fill opens a closed connection and closes it again.
    ''' </summary>
    Private Sub Purchase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RadioButton2.Checked = True
        ' The registered dealers are the clients; both tabs list them.
        Command.Connection = connection
        Command.CommandText = "select name from Clint order by name"
        dataadapter.SelectCommand = Command
        Dim dealers As New DataTable
        dataadapter.Fill(dealers)
        ComboBox1.DataSource = dealers
        ComboBox1.DisplayMember = "name"
        ' ComboBox2 gets a copy of the table so the two combos keep separate current positions.
        ' Bound to the same table, choosing a dealer in one would move the other.
        ComboBox2.DataSource = dealers.Copy()
        ComboBox2.DisplayMember = "name"
    End Sub
    ''' <summary>
    ''' Starts a native resize in the direction that the last MouseMove recorded. It does nothing
    ''' for None and nothing while maximised.
    ''' </summary>
    Private Sub Form1_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MyBase.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Left And Me.WindowState <> FormWindowState.Maximized Then
            ResizeForm(resizeDir)
        End If
    End Sub

    Private Sub Form1_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MyBase.MouseMove
        ' Holding the left button while moving over the form body drags the window before the
        ' border is tested.
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            MoveForm()
        End If
        ' Corners are tested before edges so that a point near two edges gets the diagonal. With a
        ' 6-pixel band on an 800 by 600 form, the point (798, 3) matches X greater than 794 and Y
        ' less than 6, so it resolves to TopRight rather than Right or Top.
        If e.Location.X < 6 And e.Location.Y < 6 Then
            resizeDir = ResizeDirection.TopLeft
        ElseIf e.Location.X < 6 And e.Location.Y > Me.Height - 6 Then
            resizeDir = ResizeDirection.BottomLeft
        ElseIf e.Location.X > Me.Width - 6 And e.Location.Y > Me.Height - 6 Then
            resizeDir = ResizeDirection.BottomRight
        ElseIf e.Location.X > Me.Width - 6 And e.Location.Y < 6 Then
            resizeDir = ResizeDirection.TopRight
        ElseIf e.Location.X < 6 Then
            resizeDir = ResizeDirection.Left
        ElseIf e.Location.X > Me.Width - 6 Then
            resizeDir = ResizeDirection.Right
        ElseIf e.Location.Y < 6 Then
            resizeDir = ResizeDirection.Top
        ElseIf e.Location.Y > Me.Height - 6 Then
            resizeDir = ResizeDirection.Bottom
        Else
            resizeDir = ResizeDirection.[None]
        End If
    End Sub

    ''' <summary>
    ''' Resets the cursor when the pointer enters a tab page, so a sizing arrow set near a border
    ''' does not stay shown.
    ''' </summary>
    Private Sub TabPage2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage2.MouseEnter
        Me.Cursor = Cursors.Arrow
    End Sub
    Private Sub TabPage1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage1.MouseEnter
        Me.Cursor = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' Owner-draws each tab header against the form's back colour: the selected tab has WhiteSmoke
    ''' text, the others black text. Every brush and the string format created here are disposed
    ''' before returning. The font belongs to the control and is left alone.
    ''' </summary>
    Private Sub TabControl1_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles TabControl1.DrawItem
        Dim graphic As Graphics = e.Graphics
        Dim myTab As TabPage = TabControl1.TabPages(e.Index)

        Dim myBrush As Brush
        Dim backgroundBrush As Brush
        Dim sFormat As New StringFormat()
        Dim myTabRect As New RectangleF()
        Dim myPanelRect As New RectangleF(TabControl1.Left, TabControl1.Top, TabControl1.Width, TabControl1.Height)
        sFormat.Alignment = StringAlignment.Center
        Dim strTitle As String = myTab.Text

        ' In the None state, fills the strip from the control's top down to just above the tab
        ' with the back colour, hiding the default header background.
        If e.State = DrawItemState.None Then
            Dim r1 As New RectangleF(TabControl1.Left, TabControl1.Top, TabControl1.Width, myTab.Bounds.Top - 2)
            backgroundBrush = New SolidBrush(Me.BackColor)
            graphic.FillRectangle(backgroundBrush, r1)
            backgroundBrush.Dispose()
        End If


        If TabControl1.SelectedIndex = e.Index Then
            ' The selected tab's text area starts 2 pixels lower and is then shifted down 1 more,
            ' so its title sits slightly apart from the unselected titles.
            myTabRect = New RectangleF(e.Bounds.X, e.Bounds.Y + 2, e.Bounds.Width, e.Bounds.Height - 2)

            'brushes  
            myBrush = New SolidBrush(Color.WhiteSmoke)
            backgroundBrush = New SolidBrush(Me.BackColor)

            'Clear  
            graphic.FillRectangle(backgroundBrush, e.Bounds)
            backgroundBrush.Dispose()

            'drawings  
            myTabRect.Offset(0, 1)
            backgroundBrush = New SolidBrush(Me.BackColor)
            ' Fills the rectangle given by the control's position in its parent's coordinates with
            ' the back colour, clearing the area around the selected header.
            graphic.FillRectangle(backgroundBrush, myPanelRect)
            backgroundBrush.Dispose()

            'Draw string  
            Dim regularFont As Font = TabControl1.Font
            graphic.DrawString(strTitle, regularFont, myBrush, myTabRect, sFormat)
            'Clean  
            myBrush.Dispose()

        Else
            'background  
            backgroundBrush = New SolidBrush(Me.BackColor)
            ' An unselected tab is cleared 2 pixels taller than its bounds, and its title is drawn
            ' 3 pixels lower inside that rectangle.
            myTabRect = New RectangleF(e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height + 2)
            Dim mPanelRect As New RectangleF(TabControl1.Left + 1, TabControl1.Top + e.Bounds.Y + e.Bounds.Height + 3, TabControl1.Width - 3, TabControl1.Height - (e.Bounds.Y + e.Bounds.Height + 4))

            graphic.FillRectangle(backgroundBrush, myTabRect)
            backgroundBrush.Dispose()
            myBrush = New SolidBrush(Color.Black)
            myTabRect.Offset(0, 3)
            graphic.DrawString(strTitle, TabControl1.Font, myBrush, myTabRect, sFormat)
            myBrush.Dispose()
        End If
        sFormat.Dispose()
    End Sub


    Private Sub TabControl1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.MouseEnter
        Me.Cursor = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' Label35 switches to the second tab (index 1) and Label37 to the first (index 0), matching
    ''' the two menu items at the end.
    ''' </summary>
    Private Sub Label35_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label35.Click
        TabControl1.SelectTab(1)
    End Sub

    Private Sub Label37_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label37.Click
        TabControl1.SelectTab(0)
    End Sub

    ''' <summary>
    ''' The tab pages, the tab control and both labels also drag the window while the left button is
    ''' held, so the whole surface acts as a caption.
    ''' </summary>
    Private Sub TabPage2_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles TabPage2.MouseMove
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            MoveForm()
        End If
    End Sub

    Private Sub TabPage1_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles TabPage1.MouseMove
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            MoveForm()
        End If
    End Sub

    Private Sub TabControl1_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles TabControl1.MouseMove
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            MoveForm()
        End If
    End Sub

    Private Sub Label35_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label35.MouseMove
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            MoveForm()
        End If
    End Sub

    Private Sub Label37_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Label37.MouseMove
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            MoveForm()
        End If
    End Sub

    ''' <summary>
    ''' Opens the return tab, index 1.
    ''' </summary>
    Private Sub PurchaseReturnToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurchaseReturnToolStripMenuItem.Click
        TabControl1.SelectTab(1)

    End Sub

    ''' <summary>
    ''' Opens the purchase tab, index 0.
    ''' </summary>
    Private Sub PurchaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurchaseToolStripMenuItem.Click
        TabControl1.SelectTab(0)

    End Sub
End Class
End Namespace
