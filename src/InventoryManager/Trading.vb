' Shows a borderless trading-account window that the user drags and resizes by hand, and that
' reports ledger totals for one April-to-March year. Mouse handlers work out from the pointer
' position which frame edge is under it and set resizeDir, which also picks the cursor. On button
' down they hand the move or resize to Windows through WM_NCLBUTTONDOWN. The Load handler and
' Button2 run the same sequence on the one shared connection: bind the year's Trading or
' unassigned Ledjure rows to the grid, rebuild the rpttrading table from the same rows, then sum
' credits and debits into the three text boxes and the profit or loss labels. Button4 then opens
' InventoryTrading as an MDI child.
Imports System.Data.OleDb
Namespace InventoryManager
Public Class Trading
    ''' <summary>
    ''' Runs as the form starts closing and puts a minimized or maximized window back to Normal; the
    ''' close itself is not cancelled.
    ''' </summary>
    Private Sub Manage_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Me.WindowState = FormWindowState.Normal
    End Sub

    ''' <summary>
    ''' Edges and corners of the frame that a mouse press can resize from. None means the pointer is
    ''' inside the form away from every border, and ResizeForm then sends nothing.
    ''' </summary>
    Public Enum ResizeDirection
        [None] = 0
        Left = 1
        TopLeft = 2
        Top = 3
        TopRight = 4
        Right = 5
        BottomRight = 6
        Bottom = 7
        BottomLeft = 8
    End Enum

    ''' <summary>
    ''' Width in pixels of the band along each side of the form that Note_MouseMove treats as a
    ''' resize border.
    ''' </summary>
    Private Const BorderWidth As Integer = 6

    Private _resizeDir As ResizeDirection = ResizeDirection.None
    ''' <summary>
    ''' Holds the edge found by the last mouse move and, on every set, changes the cursor to match
    ''' so the user sees which resize a press will start. Opposite edges share a cursor: Left and
    ''' Right give SizeWE, TopRight and BottomLeft give SizeNESW, and None falls to the default
    ''' cursor.
    ''' </summary>
    Public Property resizeDir() As ResizeDirection
        Get
            Return _resizeDir
        End Get
        Set(ByVal value As ResizeDirection)
            _resizeDir = value

            Select Case value
                Case ResizeDirection.Left, ResizeDirection.Right
                    Me.Cursor = Cursors.SizeWE
                    Exit Select

                Case ResizeDirection.Top, ResizeDirection.Bottom
                    Me.Cursor = Cursors.SizeNS
                    Exit Select
                Case ResizeDirection.BottomLeft, ResizeDirection.TopRight
                    Me.Cursor = Cursors.SizeNESW

                    Exit Select
                Case ResizeDirection.BottomRight, ResizeDirection.TopLeft
                    Me.Cursor = Cursors.SizeNWSE
                    Exit Select
                Case Else
                    Me.Cursor = Cursors.[Default]
                    Exit Select
            End Select
        End Set
    End Property

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub btnMinimize_Click(sender As System.Object, e As System.EventArgs)
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' The connection is built once from the application settings when the form is created, and
    ''' each report refresh opens and closes it rather than holding it open.
    ''' </summary>
    Private connectionstring As String = My.Settings.InventoryManagerConnectionString1
    Private connection As New OleDbConnection(connectionstring)


    Private selectstatement As String = "select * from Inventory"
    Private selectstatement2 As String = "select * from Clint"

    ''' <summary>
    ''' Command is also the SelectCommand of dataadapter, and Command2 that of dataadapter2, so
    ''' setting their CommandText and parameters before a Fill changes what each adapter reads.
    ''' </summary>
    Private Command As New OleDbCommand(selectstatement, connection)
    Private Command2 As New OleDbCommand(selectstatement2, connection)

    Private dataadapter As New OleDbDataAdapter(Command)
    Private dataadapter2 As New OleDbDataAdapter(Command2)

    ''' <summary>
    ''' dataset2 receives the single row of summed debit and credit; set1 holds the Ledjure table
    ''' that the grid is bound to.
    ''' </summary>
    Private dataset As New DataTable
    Private dataset2 As New DataTable
    Private set1 As New DataSet

    Private set2 As New DataSet
    Private add1 As Integer

    Private sdate As Date
    Private edate As Date
    Private tdate As Date
    ''' <summary>
    ''' Captured at load so Button2 can give the label back its original colour after a loss has
    ''' turned it dark red.
    ''' </summary>
    Private label8Color As Color

    ''' <summary>
    ''' Sending WM_NCLBUTTONDOWN with one of these HT codes as wParam makes Windows act as if the
    ''' left button went down on that part of a normal frame. Windows then runs its own move or size
    ''' loop for this borderless form.
    ''' </summary>
    Private Const WM_NCLBUTTONDOWN As Integer = &HA1
    Private Const HTBORDER As Integer = 18
    Private Const HTBOTTOM As Integer = 15
    Private Const HTBOTTOMLEFT As Integer = 16
    Private Const HTBOTTOMRIGHT As Integer = 17
    Private Const HTCAPTION As Integer = 2
    Private Const HTLEFT As Integer = 10
    Private Const HTRIGHT As Integer = 11
    Private Const HTTOP As Integer = 12
    Private Const HTTOPLEFT As Integer = 13
    Private Const HTTOPRIGHT As Integer = 14
    Public Declare Function ReleaseCapture Lib "user32.dll" () As Boolean
    Public Declare Function SendMessage Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal Msg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer

    ''' <summary>
    ''' The form holds the mouse capture after a button down, so it is released first or Windows
    ''' will not start its drag; HTCAPTION makes the drag move the whole window.
    ''' </summary>
    Private Sub MoveForm()
        ReleaseCapture()
        SendMessage(Me.Handle, WM_NCLBUTTONDOWN, HTCAPTION, 0)
    End Sub

    ''' <summary>
    ''' Maps the direction to its hit-test code. For None, or any value not listed, func stays -1
    ''' and no message is sent, so a press away from the borders resizes nothing.
    ''' </summary>
    Private Sub ResizeForm(direction As ResizeDirection)
        Dim func As Integer = -1

        Select Case direction
            Case ResizeDirection.Left
                func = HTLEFT
            Case ResizeDirection.TopLeft
                func = HTTOPLEFT
            Case ResizeDirection.Top
                func = HTTOP
            Case ResizeDirection.TopRight
                func = HTTOPRIGHT
            Case ResizeDirection.Right
                func = HTRIGHT
            Case ResizeDirection.BottomRight
                func = HTBOTTOMRIGHT
            Case ResizeDirection.Bottom
                func = HTBOTTOM
            Case ResizeDirection.BottomLeft
                func = HTBOTTOMLEFT
        End Select

        If func <> -1 Then
            ReleaseCapture()
            SendMessage(Me.Handle, WM_NCLBUTTONDOWN, func, 0)
        End If
    End Sub

    ''' <summary>
    ''' Any left-button drag starts a window move. The rest of the handler works out which border
    ''' the pointer is over, so the next press knows what to resize.
    ''' </summary>
    Private Sub Note_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove
        If e.Button = MouseButtons.Left Then
            MoveForm()
        End If

        ' Corners are tested before single edges, so a point inside two bands counts as the
        ' corner. On a 400 by 300 form, X 397 and Y 2 give X > 394 and Y < 6, so TopRight. X 200
        ' and Y 298 only meet Y > 294, so Bottom.
        If e.Location.X < BorderWidth And e.Location.Y < BorderWidth Then
            resizeDir = ResizeDirection.TopLeft
        ElseIf e.Location.X < BorderWidth And e.Location.Y > Me.Height - BorderWidth Then
            resizeDir = ResizeDirection.BottomLeft
        ElseIf e.Location.X > Me.Width - BorderWidth And e.Location.Y > Me.Height - BorderWidth Then
            resizeDir = ResizeDirection.BottomRight
        ElseIf e.Location.X > Me.Width - BorderWidth And e.Location.Y < BorderWidth Then
            resizeDir = ResizeDirection.TopRight
        ElseIf e.Location.X < BorderWidth Then
            resizeDir = ResizeDirection.Left
        ElseIf e.Location.X > Me.Width - BorderWidth Then
            resizeDir = ResizeDirection.Right
        ElseIf e.Location.Y < BorderWidth Then
            resizeDir = ResizeDirection.Top
        ElseIf e.Location.Y > Me.Height - BorderWidth Then
            resizeDir = ResizeDirection.Bottom
        Else
            resizeDir = ResizeDirection.None
        End If
    End Sub

    Private Sub Note_MouseDown(sender As Object, e As MouseEventArgs) Handles Me.MouseDown
        ' The direction comes from the latest MouseMove; presses are ignored while maximized.
        If e.Button = MouseButtons.Left And Me.WindowState <> FormWindowState.Maximized Then
            ResizeForm(resizeDir)
        End If
    End Sub

    Private Sub btnminimize_Click_1(sender As System.Object, e As System.EventArgs) Handles btnminimize.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub


    Private Sub btnminimize_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnminimize.MouseClick
        btnminimize.BackgroundImage = My.Resources.Resources._2024895475923021781
    End Sub


    ''' <summary>
    ''' The title-bar style buttons swap to an active image on mouse enter and back to the normal
    ''' image on leave and on click. They also set the arrow cursor, because resizeDir may have left
    ''' a resize cursor on the form.
    ''' </summary>
    Private Sub btnminimize_MouseEnter(sender As System.Object, e As System.EventArgs) Handles btnminimize.MouseEnter
        Me.Cursor = Cursors.Arrow
        btnminimize.BackgroundImage = My.Resources.Resources._2024895475923021781active
    End Sub


    ''' <summary>
    ''' Toggles between maximized and normal; from minimized it goes to maximized.
    ''' </summary>
    Private Sub btnmaximize_Click(sender As System.Object, e As System.EventArgs) Handles btnmaximize.Click
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
        Else
            Me.WindowState = FormWindowState.Maximized
        End If
    End Sub


    Private Sub btnmaximize_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnmaximize.MouseClick
        btnmaximize.BackgroundImage = My.Resources.Resources.maximize_button
    End Sub


    Private Sub btnmaximize_MouseEnter(sender As System.Object, e As System.EventArgs) Handles btnmaximize.MouseEnter
        Me.Cursor = Cursors.Arrow
        btnmaximize.BackgroundImage = My.Resources.Resources.maximize_buttonacctive
    End Sub

    Private Sub btnclose_Click_1(sender As System.Object, e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub

    Private Sub Button1_MouseClick(sender As Object, e As MouseEventArgs)
        Button1.BackgroundImage = My.Resources.Resources.tick__1_
    End Sub

    Private Sub Button1_MouseEnter(sender As Object, e As EventArgs)

    End Sub

    Private Sub btnclose_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnclose.MouseClick
        btnclose.BackgroundImage = My.Resources.Resources.closebutton
    End Sub

    Private Sub btnclose_MouseEnter(sender As System.Object, e As System.EventArgs) Handles btnclose.MouseEnter
        Me.Cursor = Cursors.Arrow
        btnclose.BackgroundImage = My.Resources.Resources.closebutton1
    End Sub

    Private Sub btnclose_MouseLeave(sender As Object, e As EventArgs) Handles btnclose.MouseLeave
        btnclose.BackgroundImage = My.Resources.Resources.closebutton
    End Sub

    Private Sub btnminimize_MouseLeave(sender As Object, e As EventArgs) Handles btnminimize.MouseLeave
        btnminimize.BackgroundImage = My.Resources.Resources._2024895475923021781
    End Sub

    Private Sub btnmaximize_MouseLeave(sender As Object, e As EventArgs) Handles btnmaximize.MouseLeave
        btnmaximize.BackgroundImage = My.Resources.Resources.maximize_button
    End Sub

    Private Sub Button1_MouseLeave(sender As System.Object, e As System.EventArgs)
        Button1.BackgroundImage = My.Resources.Resources.tick__1_
    End Sub

    Private Sub Ledjure_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The period runs from 1 April of the current year to 31 March of the year after. tdate is
        ' a year ahead only to supply that second year, so a current year Y gives 1 April Y to 31
        ' March Y+1.
        sdate = New Date(System.DateTime.Now.Year, 4, 1)

        tdate = System.DateTime.Now.AddYears(1)

        edate = New Date(tdate.Year, 3, 31)
        Label2.Visible = True
        Label2.Text = "Trading Account for " + sdate.ToShortDateString + " To " + edate.ToShortDateString
        label8Color = Label8.ForeColor
        ' The connection opens outside the Try. The Catch handles every error, so the Close after
        ' the Try is always reached once the Open succeeds.
        connection.Open()

        Try
            '''Filling the DataGridView
            Command.CommandText = "select DATE,SLNO,ITEMNAME,QUANTITY,UNITPRICE,TYPE,CREDIT,DEBIT from Ledjure where date between ? and ? and (Account='' or Account='Trading')"
            ' OleDb matches ? placeholders by position, not by name. The parameters are therefore
            ' cleared first and added in the order the placeholders appear, and the two dates
            ' bound the between test inclusively.
            Command.Parameters.Clear()
            Command.Parameters.AddWithValue("?", sdate)
            Command.Parameters.AddWithValue("?", edate)
            ' Clearing first stops a repeated refresh from appending the same rows again. The
            ' command builder attaches to dataadapter so that Update in Button3_Click can generate
            ' its write commands from the select.
            set1.Clear()
            Dim Builder1 As New OleDbCommandBuilder(dataadapter)
            dataadapter.Fill(set1, "Ledjure")
            DataGridView1.DataSource = set1
            DataGridView1.DataMember = "Ledjure"

            ' rpttrading is emptied and refilled on each refresh, so it holds only the period
            ' currently on screen.
            Command.CommandText = "delete * from rpttrading"
            Command.Parameters.Clear()
            Command.ExecuteNonQuery()
            ' This insert takes four positional parameters. The first two write the period bounds
            ' into every copied row as short date text; the last two are Date values for the same
            ' filter the grid query uses.
            Command.CommandText = "insert into rpttrading select ? as sdate,? as edate,SLNO,ITEMNAME,QUANTITY,UNITPRICE,TYPE,CREDIT,DEBIT from Ledjure where date between ? and ? and (Account='' or Account='Trading')"
            Command.Parameters.AddWithValue("?", sdate.ToShortDateString)
            Command.Parameters.AddWithValue("?", edate.ToShortDateString)
            Command.Parameters.AddWithValue("?", sdate)
            Command.Parameters.AddWithValue("?", edate)
            Command.ExecuteNonQuery()

            'Summing the total credits and debits
            Command2.CommandText = "select sum(debit) as sdebit,sum(credit) as scredit from Ledjure where date between ? and ? and (Account='' or Account='Trading')"
            Command2.Parameters.Clear()
            Command2.Parameters.AddWithValue("?", sdate)
            Command2.Parameters.AddWithValue("?", edate)
            dataset2.Clear()
            dataadapter2.Fill(dataset2)


            TextBox1.Text = dataset2.Rows(0)("scredit")
            TextBox2.Text = dataset2.Rows(0)("sdebit")

            ' TextBox3 holds credit minus debit, and the smaller side is then topped up by the
            ' difference so both totals balance. With credit 500 and debit 300 the difference is
            ' 200, and TextBox2 becomes 500 - 300 + 300 = 500. With credit 300 and debit 500 it is
            ' -200, and TextBox1 becomes 500 - 300 + 300 = 500.
            TextBox3.Text = Val(TextBox1.Text) - Val(TextBox2.Text)

            If Val(TextBox3.Text) < 0 Then
                TextBox1.Text = Val(dataset2.Rows(0)("sdebit")) - Val(dataset2.Rows(0)("scredit")) + Val(TextBox1.Text)
            Else
                TextBox2.Text = Val(dataset2.Rows(0)("scredit")) - Val(dataset2.Rows(0)("sdebit")) + Val(TextBox2.Text)


            End If
            Label7.Visible = True
            Label8.Visible = True

            ' A positive difference is shown as gross profit. Zero and negatives take the loss
            ' branch, which shows debit minus credit so the amount reads positive: Rs 200 for the
            ' second case above, and Rs 0 when the sides are equal.
            If Convert.ToDouble(TextBox3.Text) > 0 Then
                Label7.Text = "GROSS PROFFIT :"
                Label8.Text = "Rs " + TextBox3.Text.ToString
            Else
                Label7.Text = "GROSS LOSS :"
                Label8.Text = "Rs " + ((Val(dataset2.Rows(0)("sdebit")) - Val(dataset2.Rows(0)("scredit"))).ToString)
                Label8.ForeColor = Color.DarkRed
            End If
        Catch ex As Exception
            ' Only database errors are shown to the user. Any other failure, such as a conversion
            ' of the summed values, just clears the grid and zeroes the three totals.
            If TypeOf ex Is OleDbException Then
                MessageBox.Show(ex.Message)
            End If
            DataGridView1.DataSource = Nothing
            TextBox1.Text = 0
            TextBox2.Text = 0
            TextBox3.Text = 0

        End Try
        connection.Close()

    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As System.Object, e As System.EventArgs) Handles DateTimePicker1.ValueChanged

    End Sub

    Private Sub DataGridView1_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' The same refresh as the Load handler, except the year comes from DateTimePicker1, so any
        ' date picked in year Y selects 1 April Y to 31 March Y+1.
        sdate = New Date(DateTimePicker1.Value.Year, 4, 1)

        tdate = DateTimePicker1.Value.AddYears(1)

        edate = New Date(tdate.Year, 3, 31)
        Label2.Visible = True
        Label2.Text = "Trading Account for " + sdate.ToShortDateString + " To " + edate.ToShortDateString
        connection.Open()

        Try
            '''Filling the DataGridView
            Command.CommandText = "select DATE,SLNO,ITEMNAME,QUANTITY,UNITPRICE,TYPE,CREDIT,DEBIT from Ledjure where date between ? and ?  and (Account='' or Account='Trading')"
            Command.Parameters.Clear()
            Command.Parameters.AddWithValue("?", sdate)
            Command.Parameters.AddWithValue("?", edate)
            set1.Clear()
            Dim Builder1 As New OleDbCommandBuilder(dataadapter)
            dataadapter.Fill(set1, "Ledjure")
            DataGridView1.DataSource = set1
            DataGridView1.DataMember = "Ledjure"

            Command.CommandText = "delete * from rpttrading"
            Command.Parameters.Clear()
            Command.ExecuteNonQuery()
            Command.CommandText = "insert into rpttrading select ? as sdate,? as edate,SLNO,ITEMNAME,QUANTITY,UNITPRICE,TYPE,CREDIT,DEBIT from Ledjure where date between ? and ?  and (Account='' or Account='Trading')"
            Command.Parameters.AddWithValue("?", sdate.ToShortDateString)
            Command.Parameters.AddWithValue("?", edate.ToShortDateString)
            Command.Parameters.AddWithValue("?", sdate)
            Command.Parameters.AddWithValue("?", edate)
            Command.ExecuteNonQuery()

            'Summing the total credits and debits
            Command2.CommandText = "select sum(debit) as sdebit,sum(credit) as scredit from Ledjure where date between ? and ? and (Account='' or Account='Trading')"
            Command2.Parameters.Clear()
            Command2.Parameters.AddWithValue("?", sdate)
            Command2.Parameters.AddWithValue("?", edate)
            dataset2.Clear()
            dataadapter2.Fill(dataset2)


            TextBox1.Text = dataset2.Rows(0)("scredit")
            TextBox2.Text = dataset2.Rows(0)("sdebit")

            TextBox3.Text = Val(TextBox1.Text) - Val(TextBox2.Text)

            If Val(TextBox3.Text) < 0 Then
                TextBox1.Text = Val(dataset2.Rows(0)("sdebit")) - Val(dataset2.Rows(0)("scredit")) + Val(TextBox1.Text)
            Else
                TextBox2.Text = Val(dataset2.Rows(0)("scredit")) - Val(dataset2.Rows(0)("sdebit")) + Val(TextBox2.Text)


            End If
            Label7.Visible = True
            Label8.Visible = True

            If Convert.ToDouble(TextBox3.Text) > 0 Then
                Label7.Text = "GROSS PROFFIT :"
                Label8.Text = "Rs " + TextBox3.Text.ToString
                ' Gives the label back its captured colour, so a profit shown after an earlier
                ' loss is not left dark red.
                Label8.ForeColor = label8Color
            Else
                Label7.Text = "GROSS LOSS :"
                Label8.Text = "Rs " + ((Val(dataset2.Rows(0)("sdebit")) - Val(dataset2.Rows(0)("scredit"))).ToString)
                Label8.ForeColor = Color.DarkRed

            End If
        Catch
            ' Unlike the Load handler, this Catch shows no message for any error; it only clears
            ' the grid and the totals.
            DataGridView1.DataSource = Nothing
            TextBox1.Text = 0
            TextBox2.Text = 0
            TextBox3.Text = 0
        End Try
        connection.Close()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Me.Close()

    End Sub

    Private Sub Label4_Click(sender As System.Object, e As System.EventArgs) Handles Label4.Click

    End Sub

    Private Sub TextBox2_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub

    Private Sub Button1_MouseClick1(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseClick
        Button1.BackgroundImage = My.Resources.Resources.tick__1_
    End Sub

    Private Sub Button1_MouseEnter1(sender As System.Object, e As System.EventArgs) Handles Button1.MouseEnter
        Button1.BackgroundImage = My.Resources.Resources.tickactive
    End Sub

    Private Sub Button1_MouseLeave1(sender As System.Object, e As System.EventArgs) Handles Button1.MouseLeave
        Button1.BackgroundImage = My.Resources.Resources.tick__1_
    End Sub

    Private Sub Label1_Click(sender As System.Object, e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub Label2_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub Label3_Click(sender As System.Object, e As System.EventArgs) Handles Label3.Click

    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs)
        ' Writes edits made in the grid's Ledjure table back through the commands from the
        ' OleDbCommandBuilder created during a refresh.
        dataadapter.Update(set1, "Ledjure")

    End Sub

    ''' <summary>
    ''' Copies the current cell's text. Empty text is skipped because Clipboard.SetText throws on an
    ''' empty string, and Convert.ToString turns a DBNull cell into empty text.
    ''' </summary>
    Private Sub CopyToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        If DataGridView1.CurrentCell IsNot Nothing Then
            Dim cellText As String = Convert.ToString(DataGridView1.CurrentCell.Value)
            If cellText <> "" Then
                Clipboard.SetText(cellText)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles the same form MouseMove event as Note_MouseMove, so a left-button drag on the form
    ''' starts a move from either handler.
    ''' </summary>
    Private Sub Ledjure_MouseMove(sender As Object, e As MouseEventArgs) Handles MyBase.MouseMove
        If e.Button = MouseButtons.Left Then
            MoveForm()
        End If
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        ' Shows InventoryTrading as a maximized MDI child of InventoryManager1. Closing the
        ' connection does nothing when it is already closed, as it is after each refresh.
        InventoryTrading.MdiParent = InventoryManager1
        InventoryTrading.Show()
        InventoryTrading.WindowState = FormWindowState.Maximized
        InventoryTrading.Focus()

        connection.Close()

    End Sub

    Private Sub Button4_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Button4.MouseClick
        Button4.BackgroundImage = My.Resources.Resources.Printer_icon
    End Sub

    Private Sub Button4_MouseEnter(sender As System.Object, e As System.EventArgs) Handles Button4.MouseEnter
        Button4.BackgroundImage = My.Resources.Resources.Printer_iconactive
    End Sub

    Private Sub Button4_MouseLeave(sender As System.Object, e As System.EventArgs) Handles Button4.MouseLeave
        Button4.BackgroundImage = My.Resources.Resources.Printer_icon
    End Sub

    ''' <summary>
    ''' Inside the group box the cursor goes back to the arrow, and a left-button drag there moves
    ''' the window just like a drag on the form.
    ''' </summary>
    Private Sub GroupBox1_MouseEnter(sender As System.Object, e As System.EventArgs) Handles GroupBox1.MouseEnter
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub GroupBox1_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles GroupBox1.MouseMove
        If e.Button = MouseButtons.Left Then
            MoveForm()
        End If
    End Sub

End Class
End Namespace
