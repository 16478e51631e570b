' Shows a profit and loss summary for one financial year in a borderless window that moves and
' resizes itself through Win32 messages. On load, and again when Button2 is clicked with a year
' picked, it sums the Ledjure rows for 1 April to 31 March. It works out a gross figure from rows
' whose Account is blank or 'Trading', lists the 'P&L' rows in DataGridView1, and derives a net
' profit or loss shown in Label9 and the three text boxes. The same pass empties the rptpandl
' table and refills it with one gross row followed by copies of the period's P&L rows. All queries
' share one OleDbConnection field that the Load and Button2 passes open before querying and close
' afterwards.
Imports System.Drawing.Printing
Imports System.Data.OleDb
Namespace InventoryManager
Public Class pandl

    Private Sub Manage_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        WindowState = FormWindowState.Normal
    End Sub

    ''' <summary>
    ''' Which edge or corner of the borderless form the pointer is over. Note_MouseMove sets it and
    ''' Note_MouseDown reads it to choose the hit-test code passed to ResizeForm; None means the
    ''' pointer is inside the border band, so no resize starts.
    ''' </summary>
    Enum ResizeDirection
        None
        Left
        TopLeft
        Top
        TopRight
        Right
        BottomRight
        Bottom
        BottomLeft
    End Enum
    ''' <summary>
    ''' Last edge found by the mouse-move hit test; it starts as None, so a press before any
    ''' movement resizes nothing.
    ''' </summary>
    Private _resizeDir As ResizeDirection = ResizeDirection.None
    ''' <summary>
    ''' Width in pixels of the band along each edge that counts as a resize grip; a point within
    ''' this band picks that edge.
    ''' </summary>
    Private Const BorderWidth As Integer = 6
    ''' <summary>
    ''' Setting this property also swaps the cursor so the user sees which resize will start.
    ''' Diagonals pair up as top-left/bottom-right (NWSE) and top-right/bottom-left (NESW), and None
    ''' restores the default cursor.
    ''' </summary>
    Property resizeDir() As ResizeDirection
        Get

            Return _resizeDir

        End Get
        Set(ByVal value As ResizeDirection)
            _resizeDir = value
            Select Case value
                Case ResizeDirection.Left
                    Me.Cursor = Cursors.SizeWE
                Case ResizeDirection.Right
                    Me.Cursor = Cursors.SizeWE
                Case ResizeDirection.Top
                    Me.Cursor = Cursors.SizeNS

                Case ResizeDirection.Bottom
                    Me.Cursor = Cursors.SizeNS
                Case ResizeDirection.BottomLeft
                    Me.Cursor = Cursors.SizeNESW
                Case ResizeDirection.TopRight
                    Me.Cursor = Cursors.SizeNESW
                Case ResizeDirection.BottomRight
                    Me.Cursor = Cursors.SizeNWSE
                Case ResizeDirection.TopLeft
                    Me.Cursor = Cursors.SizeNWSE
                Case Else
                    Me.Cursor = Cursors.Default
            End Select


        End Set
    End Property
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()

    End Sub

    Private Sub btnMinimize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' ReleaseCapture frees the mouse from this form, so the message sent next lets Windows take
    ''' over the drag with its own move or size handling.
    ''' </summary>
    Public Declare Function ReleaseCapture Lib "user32.dll" () As Boolean

    Public Declare Function SendMessage Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal Msg As Integer,
                                                           ByVal wParam As Integer, ByVal lParam As Integer) As Integer

    ''' <summary>
    ''' WM_NCLBUTTONDOWN reports a left press in the window's non-client area. The HT values that
    ''' follow are the standard hit-test codes that say where: HTCAPTION means the title bar, and
    ''' the others mean an edge or corner.
    ''' </summary>
    Private Const WM_NCLBUTTONDOWN As Integer = 161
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

    ''' <summary>
    ''' Fakes a title-bar press, so Windows moves the form while the button is held and the form
    ''' needs no drag state of its own.
    ''' </summary>
    Private Sub MoveForm()
        ReleaseCapture()
        SendMessage(Me.Handle, WM_NCLBUTTONDOWN, HTCAPTION, 0)
    End Sub

    ''' <summary>
    ''' Maps a ResizeDirection to the matching hit-test code and sends it as a non-client press, so
    ''' Windows sizes the form from that edge. -1 marks None or any unmapped value; then no message
    ''' is sent and capture is left alone.
    ''' </summary>
    Private Sub ResizeForm(ByVal direction As ResizeDirection)
        Dim wParam As Integer = -1
        Select Case direction

            Case ResizeDirection.Left
                wParam = HTLEFT
            Case ResizeDirection.TopLeft
                wParam = HTTOPLEFT
            Case ResizeDirection.Top
                wParam = HTTOP
            Case ResizeDirection.TopRight
                wParam = HTTOPRIGHT
            Case ResizeDirection.Right
                wParam = HTRIGHT
            Case ResizeDirection.BottomRight
                wParam = HTBOTTOMRIGHT
            Case ResizeDirection.Bottom
                wParam = HTBOTTOM
            Case ResizeDirection.BottomLeft
                wParam = HTBOTTOMLEFT
        End Select

        If wParam <> -1 Then
            ReleaseCapture()
            SendMessage(Me.Handle, WM_NCLBUTTONDOWN, wParam, 0)
        End If
    End Sub

    ''' <summary>
    ''' Runs on every pointer move over the form. With the left button held it starts a window move
    ''' first; the edge test then runs regardless and updates resizeDir and, through it, the cursor.
    ''' </summary>
    Private Sub Note_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            MoveForm()
        End If
        ' Corners are tested before single edges, so a point inside two bands takes the diagonal.
        ' Example: Width 400, Height 300, point (396, 2) gives X > 394 and Y < 6, so TopRight, not
        ' Right or Top. The comparisons are strict, so X = 6 or X = 394 counts as inside.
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

    ''' <summary>
    ''' A left press starts the resize chosen by the last mouse move. A maximized window is left
    ''' alone so its edges cannot be dragged, and with resizeDir None, ResizeForm sends nothing.
    ''' </summary>
    Private Sub Note_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And (Not (Me.WindowState = FormWindowState.Maximized)) Then
            ResizeForm(resizeDir)
        End If
    End Sub
    Private Sub btnminimize_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnminimize.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub


    Private Sub btnminimize_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnminimize.MouseClick
        btnminimize.BackgroundImage = My.Resources._2024895475923021781
    End Sub

    ''' <summary>
    ''' Hovering swaps in the highlighted image and forces the arrow cursor, because the form's edge
    ''' test may have left a resize cursor set; leaving or clicking puts the plain image back.
    ''' </summary>
    Private Sub btnminimize_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnminimize.MouseEnter
        Me.Cursor = Cursors.Arrow
        btnminimize.BackgroundImage = My.Resources._2024895475923021781active
    End Sub
    Private Sub btnmaximize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnmaximize.Click
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
        Else
            Me.WindowState = FormWindowState.Maximized
        End If
    End Sub


    Private Sub btnmaximize_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnmaximize.MouseClick
        btnmaximize.BackgroundImage = My.Resources.maximize_button
    End Sub

    Private Sub btnmaximize_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnmaximize.MouseEnter
        Me.Cursor = Cursors.Arrow
        btnmaximize.BackgroundImage = My.Resources.maximize_buttonacctive
    End Sub

    Private Sub btnclose_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub
    Private Sub Button1_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Button1.BackgroundImage = My.Resources.tick__1_
    End Sub

    Private Sub Button1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' For the close button, closebutton1 is the hover image; closebutton is restored on click and
    ''' on leave.
    ''' </summary>
    Private Sub btnclose_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnclose.MouseClick
        btnclose.BackgroundImage = My.Resources.closebutton
    End Sub

    Private Sub btnclose_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnclose.MouseEnter
        Me.Cursor = Cursors.Arrow
        btnclose.BackgroundImage = My.Resources.closebutton1
    End Sub
    Private Sub btnclose_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnclose.MouseLeave
        btnclose.BackgroundImage = My.Resources.closebutton
    End Sub
    Private Sub btnminimize_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnminimize.MouseLeave
        btnminimize.BackgroundImage = My.Resources._2024895475923021781
    End Sub
    Private Sub btnmaximize_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnmaximize.MouseLeave
        btnmaximize.BackgroundImage = My.Resources.maximize_button
    End Sub
    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        Button1.BackgroundImage = My.Resources.tick__1_
    End Sub
    ''' <summary>
    ''' Shared data-access state for the whole form: one connection built from the application
    ''' setting, and three command/adapter/table sets. Command backs the grid query and is then
    ''' reused for the rptpandl delete and inserts. Command2 fills dataset2 with the gross sums and
    ''' Command3 fills dataset3 with the P&amp;L sums; the select texts given here are replaced
    ''' before each fill.
    ''' </summary>
    Dim connectionstring As String = My.Settings.InventoryManagerConnectionString1
    Dim connection As New OleDbConnection(connectionstring)
    Dim selectstatement As String = "select * from Inventory"
    Dim selectstatement2 As String = "select * from Clint"
    Dim Command As New OleDb.OleDbCommand(selectstatement, connection)
    Dim Command2 As New OleDb.OleDbCommand(selectstatement2, connection)
    Dim Command3 As New OleDbCommand(selectstatement2, connection)
    Dim dataadapter As OleDbDataAdapter = New OleDbDataAdapter(Command)
    Dim dataadapter2 As OleDbDataAdapter = New OleDbDataAdapter(Command2)
    Dim dataadapter3 As OleDbDataAdapter = New OleDbDataAdapter(Command3)
    ''' <summary>
    ''' dataset2 and dataset3 each receive a single row of sums, and the net calculation reads
    ''' Rows(0) of both. Both must therefore be filled before the net figures are worked out.
    ''' </summary>
    Dim dataset As DataTable = New DataTable()
    Dim dataset2 As DataTable = New DataTable()
    Dim dataset3 As DataTable = New DataTable()
    ''' <summary>
    ''' set1 holds the grid rows under the table name Ledjure, which DataGridView1.DataMember must
    ''' match.
    ''' </summary>
    Dim set1 As DataSet = New DataSet()
    Dim set2 As DataSet = New DataSet()
    Dim add1 As Integer
    ''' <summary>
    ''' sdate and edate bound the financial year in every query; tdate only carries the following
    ''' year into edate.
    ''' </summary>
    Dim sdate As Date
    Dim edate As Date
    Dim tdate As Date
    ''' <summary>
    ''' Label8's designer colour, saved on load so that a gross profit can restore it after a gross
    ''' loss has painted the label dark red.
    ''' </summary>
    Dim label8Color As Color
    ''' <summary>
    ''' Builds the report for the current financial year when the form first loads. Button2_Click
    ''' repeats the same steps for a chosen year, so a change to either body usually belongs in
    ''' both.
    ''' </summary>
    Private Sub Ledjure_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The financial year runs 1 April to 31 March of the next year. Load always starts from
        ' April of the current calendar year, whatever today's month. The dates are built from
        ' their parts, so the culture does not change them.
        sdate = New Date(Date.Now.Year, 4, 1)
        ' On any day of calendar year Y the range becomes 1 April Y to 31 March Y+1.
        tdate = Date.Now.AddYears(1)
        edate = New Date(tdate.Year, 3, 31)
        label8Color = Label8.ForeColor

        Label2.Visible = True
        ' The doubled ampersand makes the label show a literal & rather than a mnemonic marker.
        ' ToShortDateString follows the current culture, so the header text varies by locale.
        Label2.Text = "P&&L Account for " & sdate.ToShortDateString & " To " & edate.ToShortDateString

        ' This one open connection serves every command below; it must be closed before another
        ' pass opens it again.
        connection.Open()


        Try
            ' Gross sums come from rows whose Account is blank or 'Trading'. OLE DB binds ?
            ' placeholders by position, so the start date must be added first; the parameter names
            ' are not matched to anything.
            Command2.CommandText = "select sum(debit) as sdebit,sum(credit) as scredit from Ledjure where date between ? and ? and (Account='' or Account='Trading')"
            Command2.Parameters.Clear()
            Command2.Parameters.Add("@sdate", OleDbType.Date).Value = sdate
            Command2.Parameters.Add("@edate", OleDbType.Date).Value = edate

            ' Clearing first stops the adapter from appending a second sums row on a repeat pass,
            ' since every later step reads only Rows(0).
            dataset2.Clear()

            dataadapter2.Fill(dataset2)
            ' The gross figure is total credit minus total debit. Example: credit 3000 and debit
            ' 5000 give -2000, shown as GROSS LOSS Rs 2000 in dark red; credit 8000 and debit 5000
            ' show GROSS PROFFIT Rs 3000 in the saved colour.
            If (Val(dataset2.Rows(0).Item("scredit")) - Val(dataset2.Rows(0).Item("sdebit"))) < 0 Then
                Label7.Text = "GROSS LOSS :"
                Label8.Text = "Rs " & (Val(dataset2.Rows(0).Item("sdebit")) - Val(dataset2.Rows(0).Item("scredit"))).ToString
                Label8.ForeColor = Color.DarkRed

            Else
                Label7.Text = "GROSS PROFFIT :"
                Label8.Text = "Rs " & (Val(dataset2.Rows(0).Item("scredit")) - Val(dataset2.Rows(0).Item("sdebit"))).ToString
                Label8.ForeColor = label8Color
            End If
        Catch
        End Try
        Try
            ' The grid lists only the period's 'P&L' rows, bound by the two date parameters added
            ' next.
            Command.CommandText = "select DATE,SLNO,ITEMNAME,QUANTITY,UNITPRICE,TYPE,CREDIT,DEBIT from Ledjure where date between ? and ?  and Account='P&L'"
            Command.Parameters.Clear()
            Command.Parameters.Add("@sdate", OleDbType.Date).Value = sdate
            Command.Parameters.Add("@edate", OleDbType.Date).Value = edate

            set1.Clear()

            ' The command builder attaches itself to dataadapter so the adapter can generate
            ' insert, update and delete commands from its select.
            Dim commandbuilder As OleDbCommandBuilder = New OleDbCommandBuilder(dataadapter)

            dataadapter.Fill(set1, "Ledjure")

            DataGridView1.DataSource = set1
            DataGridView1.DataMember = "Ledjure"
            ' rptpandl is rebuilt from scratch on each pass: it is emptied here, then given one
            ' gross row and the P&L rows. The parameters are cleared so the grid select's two
            ' dates do not carry over into the delete.
            Command.CommandText = "delete * from rptpandl"
            Command.Parameters.Clear()
            Command.ExecuteNonQuery()
            ' The gross row's nine values follow the column order of the later insert-select:
            ' start and end date as text, blank SLNO, item name, zero quantity and unit price,
            ' type, then CREDIT and DEBIT. A gross loss goes in the CREDIT column and a gross
            ' profit in DEBIT, each as a positive amount.
            If (Val(dataset2.Rows(0).Item("scredit")) - Val(dataset2.Rows(0).Item("sdebit"))) < 0 Then
                Command.CommandText = "insert into rptpandl values(?,?,'','Gross Loss',0,0,'Gross Loss',?,0)"
                ' In rptpandl the dates are stored as culture-formatted text, not as Date values.
                Command.Parameters.Add("@sdate", OleDbType.VarWChar).Value = (sdate).ToShortDateString
                Command.Parameters.Add("@edate", OleDbType.VarWChar).Value = (edate).ToShortDateString
                Command.Parameters.Add("@amount", OleDbType.Double).Value = Val(dataset2.Rows(0).Item("sdebit")) - Val(dataset2.Rows(0).Item("scredit"))
                Command.ExecuteNonQuery()
            Else
                Command.CommandText = "insert into rptpandl values(?,?,'','Gross Proffit',0,0,'Gross Proffit',0,?)"
                Command.Parameters.Add("@sdate", OleDbType.VarWChar).Value = (sdate).ToShortDateString
                Command.Parameters.Add("@edate", OleDbType.VarWChar).Value = (edate).ToShortDateString
                Command.Parameters.Add("@amount", OleDbType.Double).Value = Val(dataset2.Rows(0).Item("scredit")) - Val(dataset2.Rows(0).Item("sdebit"))
                Command.ExecuteNonQuery()
            End If
        Catch
            ' If the grid fill, the delete or the gross insert throws, a gross row with zero
            ' amounts and a combined label is written instead. If even that insert fails, the
            ' connection is closed and the error propagates out of Load.
            Command.CommandText = "insert into rptpandl values(?,?,'','Gross Proffit\Gross loss',0,0,'Gross Proffit\Gross loss',0,0)"
            Command.Parameters.Clear()
            Command.Parameters.Add("@sdate", OleDbType.VarWChar).Value = (sdate).ToShortDateString
            Command.Parameters.Add("@edate", OleDbType.VarWChar).Value = (edate).ToShortDateString
            Try
                Command.ExecuteNonQuery()
            Catch
                connection.Close()
                Throw
            End Try
        End Try

        Try
            ' Copies the period's P&L rows into rptpandl after the gross row. The four positional
            ' parameters are the two text dates, which become the first two output columns, then
            ' the two Date values that bound the where clause, in that order.
            Command.CommandText = "insert into rptpandl select ? as sdate,? as edate,SLNO,ITEMNAME,QUANTITY,UNITPRICE,TYPE,CREDIT,DEBIT from Ledjure where date between ? and ?  and Account='P&L'"
            Command.Parameters.Clear()
            Command.Parameters.Add("@sdatetext", OleDbType.VarWChar).Value = (sdate).ToShortDateString
            Command.Parameters.Add("@edatetext", OleDbType.VarWChar).Value = (edate).ToShortDateString
            Command.Parameters.Add("@sdate", OleDbType.Date).Value = sdate
            Command.Parameters.Add("@edate", OleDbType.Date).Value = edate
            Command.ExecuteNonQuery()

            ' The P&L sums for the same period feed the net calculation; when the period has no
            ' P&L rows, the sums come back null.
            Command3.CommandText = "select sum(debit) as spdebit,sum(credit) as spcredit from Ledjure where date between ? and ? and Account='P&L'"
            Command3.Parameters.Clear()
            Command3.Parameters.Add("@sdate", OleDbType.Date).Value = sdate
            Command3.Parameters.Add("@edate", OleDbType.Date).Value = edate
            dataset3.Clear()
            dataadapter3.Fill(dataset3)
            ' Gross loss branch. TextBox1 starts as the P&L credit, TextBox2 as the P&L debit plus
            ' the gross loss, and TextBox3 as their difference, the net result. The smaller side
            ' is then raised to match the other. Example: gross debit 5000, credit 3000, P&L
            ' credit 1000, debit 500 give TB1 1000, TB2 2500 and TB3 -1500; TB1 becomes 2500 and
            ' Label9 shows NET LOSS Rs 1500.
            If (Val(dataset2.Rows(0).Item("scredit")) - Val(dataset2.Rows(0).Item("sdebit"))) < 0 Then
                Try
                    ' The raw field is converted straight to text, so a null P&L credit sum throws
                    ' here and the Catch below reports the gross figures alone.
                    TextBox1.Text = dataset3.Rows(0).Item("spcredit")
                    TextBox2.Text = Val(dataset3.Rows(0).Item("spdebit")) + Val(dataset2.Rows(0).Item("sdebit")) - Val(dataset2.Rows(0).Item("scredit"))
                    TextBox3.Text = Val(TextBox1.Text) - Val(TextBox2.Text)
                    If Val(TextBox3.Text) < 0 Then
                        ' This expands to the P&L debit plus the gross loss, which equals
                        ' TextBox2, so the credit side is topped up to the debit total.
                        TextBox1.Text = Val(dataset3.Rows(0).Item("spdebit")) - Val(dataset3.Rows(0).Item("spcredit")) + Val(TextBox1.Text) + (Val(dataset2.Rows(0).Item("sdebit")) - Val(dataset2.Rows(0).Item("scredit")))
                    Else
                        ' On a net profit, TextBox3 + TextBox2 works out to the P&L credit, which
                        ' equals TextBox1, so the debit side is balanced instead.
                        TextBox2.Text = Val(TextBox3.Text) + Val(TextBox2.Text)
                        If Val(TextBox2.Text) < 0 Then
                            TextBox2.Text = Val(TextBox2.Text) - Val(TextBox3.Text)
                        End If
                    End If
                    ' Only a strictly positive TextBox3 counts as profit; zero falls to the NET
                    ' LOSS label. The loss is printed as a positive amount by subtracting in
                    ' whichever order gives a non-negative result.
                    If Val(TextBox3.Text) > 0 Then
                        Label10.Text = "NET PROFFIT :"
                        Label9.Text = "Rs " & TextBox3.Text
                        Label9.ForeColor = Color.LightGreen
                    Else
                        Label10.Text = "NET LOSS :"
                        If Val(dataset3.Rows(0).Item("spcredit")) - Val(TextBox2.Text) < 0 Then
                            Label9.Text = "Rs " & (Val(TextBox2.Text) - Val(dataset3.Rows(0).Item("spcredit"))).ToString
                        Else
                            Label9.Text = "Rs " & (Val(dataset3.Rows(0).Item("spcredit")) - Val(TextBox2.Text)).ToString
                        End If
                        Label9.ForeColor = Color.DarkRed
                    End If
                Catch
                    ' Used when the P&L sums cannot be read: both boxes show the gross loss and
                    ' Label9 reports it as the net loss. If even the gross sums are unreadable,
                    ' zeros are shown.
                    Try
                        TextBox1.Text = Val(dataset2.Rows(0).Item("sdebit")) - Val(dataset2.Rows(0).Item("scredit"))
                        TextBox2.Text = Val(dataset2.Rows(0).Item("sdebit")) - Val(dataset2.Rows(0).Item("scredit"))
                        Label10.Text = "NET LOSS :"
                        Label9.Text = "Rs " & TextBox1.Text
                    Catch
                        TextBox1.Text = 0
                        TextBox2.Text = 0
                        Label10.Text = "NET LOSS :"

                        Label9.Text = "Rs " & TextBox1.Text
                    End Try

                End Try
            Else
                ' Gross profit branch: here the gross profit is added to the P&L credit side.
                ' Example: gross credit 8000, debit 5000, P&L credit 200, debit 1200 give TB1
                ' 3200, TB2 1200 and TB3 2000; TB2 becomes 3200 and Label9 shows NET PROFFIT Rs
                ' 2000.
                Try
                    TextBox1.Text = Val(dataset3.Rows(0).Item("spcredit")) + Val(dataset2.Rows(0).Item("scredit")) - Val(dataset2.Rows(0).Item("sdebit"))
                    TextBox2.Text = dataset3.Rows(0).Item("spdebit")
                    TextBox3.Text = Val(TextBox1.Text) - Val(TextBox2.Text)
                    If Val(TextBox3.Text) < 0 Then
                        ' This simplifies to TextBox2's value, so the credit side is raised to the
                        ' debit total.
                        TextBox1.Text = Val(TextBox2.Text) - Val(TextBox1.Text) + Val(TextBox1.Text)
                    Else
                        TextBox2.Text = Val(TextBox3.Text) + Val(TextBox2.Text)
                        If Val(TextBox2.Text) < 0 Then
                            TextBox2.Text = Val(TextBox2.Text) - Val(TextBox3.Text)
                        End If
                    End If
                    If Val(TextBox3.Text) > 0 Then
                        Label10.Text = "NET PROFFIT :"
                        Label9.Text = "Rs " & TextBox3.Text
                        Label9.ForeColor = Color.LightGreen

                    Else
                        Label10.Text = "NET LOSS :"
                        If Val(dataset3.Rows(0).Item("spcredit")) - Val(TextBox2.Text) < 0 Then
                            ' At this point TextBox2 holds the P&L debit, so the amount is the P&L
                            ' debit minus the P&L credit and gross profit together. Example: gross
                            ' profit 300, P&L credit 100 and debit 1000 give TB3 -600 and Rs 600.
                            Label9.Text = "Rs " & (Val(TextBox2.Text) - (Val(dataset3.Rows(0).Item("spcredit")) + (Val(dataset2.Rows(0).Item("scredit")) - Val(dataset2.Rows(0).Item("sdebit"))))).ToString
                        Else
                            Label9.Text = "Rs " & (Val(dataset3.Rows(0).Item("spcredit")) - Val(TextBox2.Text)).ToString
                        End If
                        Label9.ForeColor = Color.DarkRed
                    End If
                Catch
                    ' Used when the P&L sums cannot be read: both boxes show the gross profit as
                    ' the net result, or zeros if the gross sums are unreadable too.
                    Try
                        TextBox1.Text = Val(dataset2.Rows(0).Item("scredit")) - Val(dataset2.Rows(0).Item("sdebit"))
                        TextBox2.Text = Val(dataset2.Rows(0).Item("scredit")) - Val(dataset2.Rows(0).Item("sdebit"))
                        Label10.Text = "NET PROFFIT :"
                        Label9.Text = "Rs " & TextBox2.Text
                        Label9.ForeColor = Color.LightGreen
                    Catch
                        TextBox1.Text = 0
                        TextBox2.Text = 0
                        Label10.Text = "NET PROFFIT :"

                        Label9.Text = "Rs " & TextBox2.Text
                    End Try

                End Try
            End If
        Catch
            ' A failure in the insert-select or the P&L sums clears the grid and zeroes all three
            ' boxes; Label9 and Label10 keep whatever they last showed.
            DataGridView1.DataSource = Nothing
            TextBox1.Text = 0
            TextBox2.Text = 0
            TextBox3.Text = 0
        End Try

        ' The connection is closed here so that the next pass can open it; Open on an already open
        ' connection throws.
        connection.Close()
    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged


    End Sub

   
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' Rebuilds the report for the financial year that starts in April of the year shown in
    ''' DateTimePicker1; the picked month and day do not matter. It repeats Ledjure_Load's steps,
    ''' except that a failed gross query blanks Label7 and Label8.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        sdate = New Date(DateTimePicker1.Value.Year, 4, 1)
        tdate = DateTimePicker1.Value.AddYears(1)
        edate = New Date(tdate.Year, 3, 31)

        Label2.Visible = True
        Label2.Text = "P&&L Account for " & sdate.ToShortDateString & " To " & edate.ToShortDateString

        connection.Open()


        Try
            Command2.CommandText = "select sum(debit) as sdebit,sum(credit) as scredit from Ledjure where date between ? and ? and (Account='' or Account='Trading')"
            Command2.Parameters.Clear()
            Command2.Parameters.Add("@sdate", OleDbType.Date).Value = sdate
            Command2.Parameters.Add("@edate", OleDbType.Date).Value = edate

            dataset2.Clear()

            dataadapter2.Fill(dataset2)
            If (Val(dataset2.Rows(0).Item("scredit")) - Val(dataset2.Rows(0).Item("sdebit"))) < 0 Then
                Label7.Text = "GROSS LOSS :"
                Label8.Text = "Rs " & (Val(dataset2.Rows(0).Item("sdebit")) - Val(dataset2.Rows(0).Item("scredit"))).ToString
                Label8.ForeColor = Color.DarkRed

            Else
                Label7.Text = "GROSS PROFFIT :"
                Label8.Text = "Rs " & (Val(dataset2.Rows(0).Item("scredit")) - Val(dataset2.Rows(0).Item("sdebit"))).ToString
                Label8.ForeColor = label8Color
            End If
        Catch
            Label7.Text = ""
            Label8.Text = ""
        End Try
        Try
            Command.CommandText = "select DATE,SLNO,ITEMNAME,QUANTITY,UNITPRICE,TYPE,CREDIT,DEBIT from Ledjure where date between ? and ?  and Account='P&L'"
            Command.Parameters.Clear()
            Command.Parameters.Add("@sdate", OleDbType.Date).Value = sdate
            Command.Parameters.Add("@edate", OleDbType.Date).Value = edate

            set1.Clear()

            Dim commandbuilder As OleDbCommandBuilder = New OleDbCommandBuilder(dataadapter)

            dataadapter.Fill(set1, "Ledjure")

            DataGridView1.DataSource = set1
            DataGridView1.DataMember = "Ledjure"
            Command.CommandText = "delete * from rptpandl"
            Command.Parameters.Clear()
            Command.ExecuteNonQuery()
            If (Val(dataset2.Rows(0).Item("scredit")) - Val(dataset2.Rows(0).Item("sdebit"))) < 0 Then
                Command.CommandText = "insert into rptpandl values(?,?,'','Gross Loss',0,0,'Gross Loss',?,0)"
                Command.Parameters.Add("@sdate", OleDbType.VarWChar).Value = (sdate).ToShortDateString
                Command.Parameters.Add("@edate", OleDbType.VarWChar).Value = (edate).ToShortDateString
                Command.Parameters.Add("@amount", OleDbType.Double).Value = Val(dataset2.Rows(0).Item("sdebit")) - Val(dataset2.Rows(0).Item("scredit"))
                Command.ExecuteNonQuery()
            Else
                Command.CommandText = "insert into rptpandl values(?,?,'','Gross Proffit',0,0,'Gross Proffit',0,?)"
                Command.Parameters.Add("@sdate", OleDbType.VarWChar).Value = (sdate).ToShortDateString
                Command.Parameters.Add("@edate", OleDbType.VarWChar).Value = (edate).ToShortDateString
                Command.Parameters.Add("@amount", OleDbType.Double).Value = Val(dataset2.Rows(0).Item("scredit")) - Val(dataset2.Rows(0).Item("sdebit"))
                Command.ExecuteNonQuery()
            End If
        Catch
            Command.CommandText = "insert into rptpandl values(?,?,'','Gross Proffit\Gross loss',0,0,'Gross Proffit\Gross loss',0,0)"
            Command.Parameters.Clear()
            Command.Parameters.Add("@sdate", OleDbType.VarWChar).Value = (sdate).ToShortDateString
            Command.Parameters.Add("@edate", OleDbType.VarWChar).Value = (edate).ToShortDateString
            Command.ExecuteNonQuery()
        End Try

        Try
            Command.CommandText = "insert into rptpandl select ? as sdate,? as edate,SLNO,ITEMNAME,QUANTITY,UNITPRICE,TYPE,CREDIT,DEBIT from Ledjure where date between ? and ?  and Account='P&L'"
            Command.Parameters.Clear()
            Command.Parameters.Add("@sdatetext", OleDbType.VarWChar).Value = (sdate).ToShortDateString
            Command.Parameters.Add("@edatetext", OleDbType.VarWChar).Value = (edate).ToShortDateString
            Command.Parameters.Add("@sdate", OleDbType.Date).Value = sdate
            Command.Parameters.Add("@edate", OleDbType.Date).Value = edate
            Command.ExecuteNonQuery()

            Command3.CommandText = "select sum(debit) as spdebit,sum(credit) as spcredit from Ledjure where date between ? and ? and Account='P&L'"
            Command3.Parameters.Clear()
            Command3.Parameters.Add("@sdate", OleDbType.Date).Value = sdate
            Command3.Parameters.Add("@edate", OleDbType.Date).Value = edate
            dataset3.Clear()
            dataadapter3.Fill(dataset3)
            If (Val(dataset2.Rows(0).Item("scredit")) - Val(dataset2.Rows(0).Item("sdebit"))) < 0 Then
                Try
                    TextBox1.Text = dataset3.Rows(0).Item("spcredit")
                    TextBox2.Text = Val(dataset3.Rows(0).Item("spdebit")) + Val(dataset2.Rows(0).Item("sdebit")) - Val(dataset2.Rows(0).Item("scredit"))
                    TextBox3.Text = Val(TextBox1.Text) - Val(TextBox2.Text)
                    If Val(TextBox3.Text) < 0 Then
                        TextBox1.Text = Val(dataset3.Rows(0).Item("spdebit")) - Val(dataset3.Rows(0).Item("spcredit")) + Val(TextBox1.Text) + (Val(dataset2.Rows(0).Item("sdebit")) - Val(dataset2.Rows(0).Item("scredit")))
                    Else
                        TextBox2.Text = Val(TextBox3.Text) + Val(TextBox2.Text)
                        If Val(TextBox2.Text) < 0 Then
                            TextBox2.Text = Val(TextBox2.Text) - Val(TextBox3.Text)
                        End If
                    End If
                    If Val(TextBox3.Text) > 0 Then
                        Label10.Text = "NET PROFFIT :"
                        Label9.Text = "Rs " & TextBox3.Text
                        Label9.ForeColor = Color.LightGreen
                    Else
                        Label10.Text = "NET LOSS :"
                        If Val(dataset3.Rows(0).Item("spcredit")) - Val(TextBox2.Text) < 0 Then
                            Label9.Text = "Rs " & (Val(TextBox2.Text) - Val(dataset3.Rows(0).Item("spcredit"))).ToString
                        Else
                            Label9.Text = "Rs " & (Val(dataset3.Rows(0).Item("spcredit")) - Val(TextBox2.Text)).ToString
                        End If
                        Label9.ForeColor = Color.DarkRed
                    End If
                Catch
                    Try
                        TextBox1.Text = Val(dataset2.Rows(0).Item("sdebit")) - Val(dataset2.Rows(0).Item("scredit"))
                        TextBox2.Text = Val(dataset2.Rows(0).Item("sdebit")) - Val(dataset2.Rows(0).Item("scredit"))
                        Label10.Text = "NET LOSS :"
                        Label9.Text = "Rs " & TextBox1.Text
                    Catch
                        TextBox1.Text = 0
                        TextBox2.Text = 0
                        Label10.Text = "NET LOSS :"

                        Label9.Text = "Rs " & TextBox1.Text
                    End Try

                End Try
            Else
                Try
                    TextBox1.Text = Val(dataset3.Rows(0).Item("spcredit")) + Val(dataset2.Rows(0).Item("scredit")) - Val(dataset2.Rows(0).Item("sdebit"))
                    TextBox2.Text = dataset3.Rows(0).Item("spdebit")
                    TextBox3.Text = Val(TextBox1.Text) - Val(TextBox2.Text)
                    If Val(TextBox3.Text) < 0 Then
                        TextBox1.Text = Val(TextBox2.Text) - Val(TextBox1.Text) + Val(TextBox1.Text)
                    Else
                        TextBox2.Text = Val(TextBox3.Text) + Val(TextBox2.Text)
                        If Val(TextBox2.Text) < 0 Then
                            TextBox2.Text = Val(TextBox2.Text) - Val(TextBox3.Text)
                        End If
                    End If
                    If Val(TextBox3.Text) > 0 Then
                        Label10.Text = "NET PROFFIT :"
                        Label9.Text = "Rs " & TextBox3.Text
                        Label9.ForeColor = Color.LightGreen

                    Else
                        Label10.Text = "NET LOSS :"
                        If Val(dataset3.Rows(0).Item("spcredit")) - Val(TextBox2.Text) < 0 Then
                            Label9.Text = "Rs " & (Val(TextBox2.Text) - (Val(dataset3.Rows(0).Item("spcredit")) + (Val(dataset2.Rows(0).Item("scredit")) - Val(dataset2.Rows(0).Item("sdebit"))))).ToString
                        Else
                            Label9.Text = "Rs " & (Val(dataset3.Rows(0).Item("spcredit")) - Val(TextBox2.Text)).ToString
                        End If
                        Label9.ForeColor = Color.DarkRed
                    End If
                Catch
                    Try
                        TextBox1.Text = Val(dataset2.Rows(0).Item("scredit")) - Val(dataset2.Rows(0).Item("sdebit"))
                        TextBox2.Text = Val(dataset2.Rows(0).Item("scredit")) - Val(dataset2.Rows(0).Item("sdebit"))
                        Label10.Text = "NET PROFFIT :"
                        Label9.Text = "Rs " & TextBox2.Text
                        Label9.ForeColor = Color.LightGreen
                    Catch
                        TextBox1.Text = 0
                        TextBox2.Text = 0
                        Label10.Text = "NET PROFFIT :"

                        Label9.Text = "Rs " & TextBox2.Text
                    End Try

                End Try
            End If
        Catch
            DataGridView1.DataSource = Nothing
            TextBox1.Text = 0
            TextBox2.Text = 0
            TextBox3.Text = 0
        End Try

        connection.Close()
    End Sub

    
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub

    Private Sub Button1_MouseClick1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseClick
        Button1.BackgroundImage = My.Resources.tick__1_
    End Sub

    ''' <summary>
    ''' Button1 shows the tickactive image while hovered and the plain tick image after a click or
    ''' leave.
    ''' </summary>
    Private Sub Button1_MouseEnter1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseEnter
        Button1.BackgroundImage = My.Resources.tickactive
    End Sub

    Private Sub Button1_MouseLeave1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Button1.BackgroundImage = My.Resources.tick__1_
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub
   
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
       
        dataadapter.Update(set1, "Ledjure")
    End Sub

    ''' <summary>
    ''' Copies the selected grid cell as text. An empty or null cell is skipped because
    ''' Clipboard.SetText rejects an empty string.
    ''' </summary>
    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        If DataGridView1.CurrentCell IsNot Nothing Then
            Dim cellText As String = Convert.ToString(DataGridView1.CurrentCell.Value)
            If cellText <> "" Then
                Clipboard.SetText(cellText)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Dragging the form background with the left button moves the window; Note_MouseMove also
    ''' handles this same event.
    ''' </summary>
    Private Sub Ledjure_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            MoveForm()
        End If

    End Sub

    ''' <summary>
    ''' Opens the Inventorypandl form inside InventoryManager1 as its MDI parent, then maximizes and
    ''' focuses it.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Inventorypandl.MdiParent = InventoryManager1
        Inventorypandl.Show()
        Inventorypandl.WindowState = FormWindowState.Maximized
        Inventorypandl.Focus()
        connection.Close()
    End Sub
    Private Sub Button4_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button4.MouseClick
        Button4.BackgroundImage = My.Resources.Printer_icon
    End Sub

    Private Sub Button4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.MouseEnter
        Button4.BackgroundImage = My.Resources.Printer_iconactive
    End Sub
    Private Sub Button4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.MouseLeave
        Button4.BackgroundImage = My.Resources.Printer_icon
    End Sub

    ''' <summary>
    ''' Child controls receive their own mouse events. Entering the group box therefore resets any
    ''' resize cursor left by the form's edge test, and dragging on it moves the form just like
    ''' dragging the background.
    ''' </summary>
    Private Sub GroupBox1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox1.MouseEnter
        Me.Cursor = Cursors.Arrow
    End Sub
    Private Sub GroupBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GroupBox1.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            MoveForm()
        End If
    End Sub
End Class
End Namespace
