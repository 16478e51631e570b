' Runs a balance-sheet window that moves and resizes itself through Win32 messages and totals a
' ledger table through one shared OleDb connection. A refresh runs on Load, using today's date,
' and again on Button2, using the two date pickers. It derives a financial year that runs from 1
' April to 31 March. It then sums debit and credit over that year for Label8, loads the 'Balance
' Sheet' rows for a date range into the grid, and fills two total boxes. Last, it empties
' rptbalancesheet and refills it with an opening-balance row and the same rows. Every refresh
' reuses the same command, adapter and table fields, and opens the connection before these steps
' and closes it after them.
Imports System.Data.OleDb

Namespace InventoryManager
''' <summary>
''' Handles its own dragging and edge resizing: MouseMove records which edge the pointer is on, and
''' MouseDown hands that edge to Windows as a sizing operation.
''' </summary>
Public Class Balancesheet
    ''' <summary>
    ''' Releases the mouse capture the form holds after a click, so the non-client button press sent
    ''' next is handled by the window manager and not by this form's own mouse events.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("user32.dll")> _
    Public Shared Function ReleaseCapture() As Boolean
    End Function

    ''' <summary>
    ''' Posts a window message synchronously; here it is only used to fake a press on a frame area,
    ''' so Windows runs its own move or size loop until the button is released.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("user32.dll")> _
    Public Shared Function SendMessage(ByVal hWnd As IntPtr, ByVal Msg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    End Function

    ''' <summary>
    ''' A non-client left-button press carrying one of the hit-test codes below tells Windows which
    ''' part of the frame was pressed, and so whether to move the window or size it from a given
    ''' side or corner.
    ''' </summary>
    Const WM_NCLBUTTONDOWN As Integer = &HA1
    Const HTBORDER As Integer = 18
    Const HTBOTTOM As Integer = 15
    Const HTBOTTOMLEFT As Integer = 16
    Const HTBOTTOMRIGHT As Integer = 17
    Const HTCAPTION As Integer = 2
    Const HTLEFT As Integer = 10
    Const HTRIGHT As Integer = 11
    Const HTTOP As Integer = 12
    Const HTTOPLEFT As Integer = 13
    Const HTTOPRIGHT As Integer = 14

    ''' <summary>
    ''' Each close request first returns the window to Normal state, so a maximized or minimized
    ''' window leaves that state before closing goes on.
    ''' </summary>
    Private Sub Manage_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.WindowState = FormWindowState.Normal
    End Sub

    ''' <summary>
    ''' Width in pixels of the band along each edge that counts as a resize border; with a form
    ''' width of 800, any X above 794 is on the right edge.
    ''' </summary>
    Const BorderWidth As Integer = 6

    ''' <summary>
    ''' Written by Note_MouseMove on every move and read by Note_MouseDown, so a press always acts
    ''' on the edge found by the most recent move.
    ''' </summary>
    Private _resizeDir As ResizeDirection = ResizeDirection.None

    Public Enum ResizeDirection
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
    ''' Setting the direction also sets the matching sizing cursor. Opposite sides share a cursor,
    ''' and so do diagonal corners, such as TopLeft and BottomRight. None falls into Case Else and
    ''' restores the default cursor.
    ''' </summary>
    Public Property resizeDir() As ResizeDirection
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
#Region "Control Box Button"
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub btnMinimize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.WindowState = FormWindowState.Minimized
    End Sub
#End Region
#Region "Move And Resize Form"
    ''' <summary>
    ''' Releases the capture and fakes a press on the caption, so Windows drags the window for as
    ''' long as the left button stays down. Called from the MouseMove handlers while the left button
    ''' is held.
    ''' </summary>
    Private Sub MoveForm()
        ReleaseCapture()
        SendMessage(Me.Handle, WM_NCLBUTTONDOWN, HTCAPTION, 0)
    End Sub

    ''' <summary>
    ''' Maps the direction to its hit-test code. The -1 start value is kept for None, so a press
    ''' away from every edge sends no message and the window is not resized.
    ''' </summary>
    Private Sub ResizeForm(ByVal direction As ResizeDirection)
        Dim sizingDirection As Integer = -1
        Select Case direction
            Case ResizeDirection.Left
                sizingDirection = HTLEFT
            Case ResizeDirection.TopLeft
                sizingDirection = HTTOPLEFT
            Case ResizeDirection.Top
                sizingDirection = HTTOP
            Case ResizeDirection.TopRight
                sizingDirection = HTTOPRIGHT
            Case ResizeDirection.Right
                sizingDirection = HTRIGHT
            Case ResizeDirection.BottomRight
                sizingDirection = HTBOTTOMRIGHT
            Case ResizeDirection.Bottom
                sizingDirection = HTBOTTOM
            Case ResizeDirection.BottomLeft
                sizingDirection = HTBOTTOMLEFT
        End Select
        If sizingDirection <> -1 Then
            ReleaseCapture()
            SendMessage(Me.Handle, WM_NCLBUTTONDOWN, sizingDirection, 0)
        End If
    End Sub

    ''' <summary>
    ''' Both this handler and Ledjure_MouseMove handle the form's MouseMove, so a left-button move
    ''' calls MoveForm from each. The edge tests then run whether or not a button is down.
    ''' </summary>
    Private Sub Note_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If e.Button = MouseButtons.Left Then MoveForm()
        ' Corners are tested before single sides, so a point such as (3, 2) inside both the left
        ' and top bands gets TopLeft and not Left. With a height of 600, any Y above 594 counts as
        ' bottom.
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
    ''' Resizing is skipped while maximized. If the last move found no edge, resizeDir is None and
    ''' ResizeForm sends nothing.
    ''' </summary>
    Private Sub Note_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        If e.Button = MouseButtons.Left And Not Me.WindowState = FormWindowState.Maximized Then
            ResizeForm(resizeDir)
        End If
    End Sub
#End Region
    ''' <summary>
    ''' One connection is shared by every query in this form; each refresh opens it at the start and
    ''' closes it at the end.
    ''' </summary>
    Private connectionstring As String = My.Settings.InventoryManagerConnectionString1
    Private connection As OleDbConnection = New OleDbConnection(connectionstring)
    ''' <summary>
    ''' These starting texts are replaced by SetQuery before each command is run. Command serves
    ''' both the grid adapter and the delete and insert statements for the report table.
    ''' </summary>
    Dim selectstatement As String = "select * from Inventory"
    Dim selectstatement2 As String = "select * from Clint"
    Dim Command As OleDbCommand = New OleDbCommand(selectstatement, connection)
    Dim Command2 As OleDbCommand = New OleDbCommand(selectstatement2, connection)
    Dim Command3 As OleDbCommand = New OleDbCommand(selectstatement2, connection)
    Dim dataadapter As OleDbDataAdapter = New OleDbDataAdapter(Command)
    Dim dataadapter2 As OleDbDataAdapter = New OleDbDataAdapter(Command2)
    Dim dataadapter3 As OleDbDataAdapter = New OleDbDataAdapter(Command3)
    ''' <summary>
    ''' Despite their names these are DataTables: dataset2 holds the year totals row (sdebit,
    ''' scredit), dataset3 holds the Balance Sheet totals row (sbdebit, sbcredit), and set1 holds
    ''' the grid rows under the table name "Ledjure".
    ''' </summary>
    Dim dataset As DataTable = New DataTable
    Dim dataset2 As DataTable = New DataTable
    Dim dataset3 As DataTable = New DataTable
    Dim set1 As DataSet = New DataSet
    Dim set2 As DataSet = New DataSet
    Dim add1 As Integer
    Private sdate As Date
    Private edate As Date
    Private tdate As Date

    ''' <summary>
    ''' Replaces a command's text and parameters in one step. OleDb binds "?" placeholders by
    ''' position, not by name, so values must come in the same order as the "?" marks in the text.
    ''' Clearing first stops parameters from an earlier query being bound again. The adapters keep a
    ''' reference to these same command objects, so their next Fill runs the new text.
    ''' </summary>
    Private Sub SetQuery(ByVal cmd As OleDbCommand, ByVal text As String, ByVal ParamArray values() As Object)
        cmd.Parameters.Clear()
        cmd.CommandText = text
        For Each value As Object In values
            cmd.Parameters.AddWithValue("?", value)
        Next
    End Sub

    ''' <summary>
    ''' Toggles between maximized and normal; a minimized window goes to maximized.
    ''' </summary>
    Private Sub btnmaximize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnmaximize.Click
        If (Me.WindowState = FormWindowState.Maximized) Then
            Me.WindowState = FormWindowState.Normal
        Else
            Me.WindowState = FormWindowState.Maximized
        End If

    End Sub

    ''' <summary>
    ''' Today's financial year ends on the next 31 March on or after today; the year before is the
    ''' one that ended last 31 March. On 15 Feb 2024: tdate is 15 Feb 2023, so sdate is 1 Apr 2023
    ''' and edate is 31 Mar 2024. On 10 Jun 2024 the range is still 1 Apr 2023 to 31 Mar 2024, but
    ''' today is past edate, so the Else branch runs.
    ''' </summary>
    Private Sub Ledjure_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        tdate = Date.Now.AddYears(-1)
        sdate = New Date(tdate.Year, 4, 1)
        edate = New Date(Date.Now.Year, 3, 31)
        ' This is true only from January up to 31 March itself. The time of day is dropped before
        ' the comparison, so all of 31 March stays in this branch.
        If Date.Now.Date <= edate Then
            ' Open is outside every Try, so a connection failure leaves Load through an exception.
            connection.Open()
            Try

                ' Net of the year for blank, Trading and P&L accounts, shown as credit minus
                ' debit: credit 5000 and debit 3200 show "Rs 1800". Any exception in this block
                ' leaves "Rs 0". If the Fill itself fails, dataset2 stays cleared with no row, and
                ' every later Rows(0) read goes to its Catch.
                SetQuery(Command2, "select sum(debit) as sdebit,sum(credit) as scredit from Ledjure where date between ? and ? and (Account='' or Account='Trading' or Account='P&L')", sdate, edate)
                dataset2.Clear()
                dataadapter2.Fill(dataset2)
                Label8.Text = "Rs " + (Val(dataset2.Rows(0)("scredit")) - Val(dataset2.Rows(0)("sdebit"))).ToString()

            Catch
                Label8.Text = "Rs " + "0"

            End Try
            Try
                ' Both bounds are today's date, so on load the grid shows only today's Balance
                ' Sheet rows, with CREDIT renamed LIABILITIES and DEBIT renamed ASSETS. The
                ' command builder attaches to dataadapter, so Update can create write statements
                ' from its select.
                SetQuery(Command, "select DATE,SLNO,TYPE,CREDIT as LIABILITIES,DEBIT as ASSETS from Ledjure where date between ? and ? and Account='Balance Sheet'", Date.Now.Date, Date.Now.Date)
                set1.Clear()
                Dim commandbuilder1 As OleDbCommandBuilder = New OleDbCommandBuilder(dataadapter)
                dataadapter.Fill(set1, "Ledjure")
                DataGridView1.DataSource = set1
                DataGridView1.DataMember = "Ledjure"
                ' Command3 sums the same rows as the grid for the two totals.
                SetQuery(Command3, "select sum(debit) as sbdebit,sum(credit) as sbcredit from Ledjure where date between ? and ? and Account='Balance Sheet'", Date.Now.Date, Date.Now.Date)
                dataset3.Clear()
                dataadapter3.Fill(dataset3)

                ' TextBox1 gets the Balance Sheet credit total plus the year net, and TextBox2 the
                ' debit total, in either outcome of the test. With sbcredit 10000 and a net of
                ' 1800, TextBox1 shows 11800; a net of -500 shows 9500. The numbers reach Text
                ' through Visual Basic's implicit conversion to String.
                If Val(dataset2.Rows(0)("scredit")) - Val(dataset2.Rows(0)("sdebit")) > 0 Then
                    Me.TextBox1.Text = Val(dataset3.Rows(0)("sbcredit")) + (Val(dataset2.Rows(0)("scredit")) - Val(dataset2.Rows(0)("sdebit")))
                    Me.TextBox2.Text = dataset3.Rows(0)("sbdebit")
                Else
                    Me.TextBox1.Text = Val(dataset3.Rows(0)("sbcredit")) + (Val(dataset2.Rows(0)("scredit")) - Val(dataset2.Rows(0)("sdebit")))
                    Me.TextBox2.Text = dataset3.Rows(0)("sbdebit")
                End If
            Catch
                ' Fallback chain. If the totals step throws, TextBox1 shows the year net alone and
                ' TextBox2 shows 0. If dataset2 has no row either, the raw Balance Sheet totals
                ' are tried. Failing that, both boxes show 0.
                Try
                    If Val(dataset2.Rows(0)("scredit")) - Val(dataset2.Rows(0)("sdebit")) > 0 Then
                        Me.TextBox1.Text = Val(dataset2.Rows(0)("scredit")) - Val(dataset2.Rows(0)("sdebit"))
                        Me.TextBox2.Text = 0
                    Else
                        Me.TextBox1.Text = Val(dataset2.Rows(0)("scredit")) - Val(dataset2.Rows(0)("sdebit"))
                        Me.TextBox2.Text = 0
                    End If
                Catch

                    Try
                        Me.TextBox1.Text = dataset3.Rows(0)("sbcredit")
                        Me.TextBox2.Text = dataset3.Rows(0)("sbdebit")
                    Catch
                        Me.TextBox1.Text = 0
                        Me.TextBox2.Text = 0
                    End Try

                End Try

            End Try
            Try
                ' The report table is emptied on every refresh, so it holds only the latest run.
                ' The delete is not undone if a later insert fails, so the table can be left empty
                ' or partly filled.
                SetQuery(Command, "delete * from rptbalancesheet")
                Command.ExecuteNonQuery()
                ' A positive net goes in the last column (liabilities). Otherwise the amount is
                ' flipped to debit minus credit and goes in the assets column: a net of -500
                ' inserts 500 as assets and 0 as liabilities.
                If Val(dataset2.Rows(0)("scredit")) - Val(dataset2.Rows(0)("sdebit")) > 0 Then
                    ' Values are inserted in column order: start date, end date, blank SLNO, TYPE,
                    ' assets, then liabilities. The dates are stored as short date strings in the
                    ' current culture format.
                    SetQuery(Command, "insert into rptbalancesheet values(?,?,'','Opening Balance',0,?)", Date.Now.ToShortDateString, Date.Now.ToShortDateString, Val(dataset2.Rows(0)("scredit")) - Val(dataset2.Rows(0)("sdebit")))
                    Command.ExecuteNonQuery()
                Else
                    SetQuery(Command, "insert into rptbalancesheet values(?,?,'','Opening Balance',?,0)", Date.Now.ToShortDateString, Date.Now.ToShortDateString, Val(dataset2.Rows(0)("sdebit")) - Val(dataset2.Rows(0)("scredit")))
                    Command.ExecuteNonQuery()
                End If
                ' Copies the same rows shown in the grid into the report. The two date strings
                ' fill the select list and the two Date values bound the WHERE clause, in that
                ' order.
                SetQuery(Command, "insert into rptbalancesheet select ? as sdate,? as edate,SLNO,TYPE,CREDIT as LIABILITIES,DEBIT as ASSETS from Ledjure where date between ? and ? and Account='Balance Sheet'", Date.Now.ToShortDateString, Date.Now.ToShortDateString, Date.Now.Date, Date.Now.Date)
                Command.ExecuteNonQuery()
            Catch
                ' Any failure while rebuilding the report unbinds the grid, even when the grid
                ' load above had succeeded.
                DataGridView1.DataSource = Nothing
            End Try
            connection.Close()
        Else
            ' Same steps as the branch above. The only difference is the year sum, which has no
            ' account filter.
            connection.Open()
            Try

                ' Without the account clause this sum takes in every account in the year range,
                ' including 'Balance Sheet' rows.
                SetQuery(Command2, "select sum(debit) as sdebit,sum(credit) as scredit from Ledjure where date between ? and ?", sdate, edate)
                dataset2.Clear()
                dataadapter2.Fill(dataset2)
                Label8.Text = "Rs " + (Val(dataset2.Rows(0)("scredit")) - Val(dataset2.Rows(0)("sdebit"))).ToString()

            Catch
                Label8.Text = "Rs " + "0"

            End Try

            Try
                ' As on the other branch, the grid and its totals cover today's date only.
                SetQuery(Command, "select DATE,SLNO,TYPE,CREDIT as LIABILITIES,DEBIT as ASSETS from Ledjure where date between ? and ? and Account='Balance Sheet'", Date.Now.Date, Date.Now.Date)
                set1.Clear()
                Dim commandbuilder1 As OleDbCommandBuilder = New OleDbCommandBuilder(dataadapter)
                dataadapter.Fill(set1, "Ledjure")
                DataGridView1.DataSource = set1
                DataGridView1.DataMember = "Ledjure"
                SetQuery(Command3, "select sum(debit) as sbdebit,sum(credit) as sbcredit from Ledjure where date between ? and ? and Account='Balance Sheet'", Date.Now.Date, Date.Now.Date)
                dataset3.Clear()
                dataadapter3.Fill(dataset3)

                If Val(dataset2.Rows(0)("scredit")) - Val(dataset2.Rows(0)("sdebit")) > 0 Then
                    Me.TextBox1.Text = Val(dataset3.Rows(0)("sbcredit")) + (Val(dataset2.Rows(0)("scredit")) - Val(dataset2.Rows(0)("sdebit")))
                    Me.TextBox2.Text = dataset3.Rows(0)("sbdebit")
                Else
                    Me.TextBox1.Text = Val(dataset3.Rows(0)("sbcredit")) + (Val(dataset2.Rows(0)("scredit")) - Val(dataset2.Rows(0)("sdebit")))
                    Me.TextBox2.Text = dataset3.Rows(0)("sbdebit")
                End If
            Catch
                Try
                    If Val(dataset2.Rows(0)("scredit")) - Val(dataset2.Rows(0)("sdebit")) > 0 Then
                        Me.TextBox1.Text = Val(dataset2.Rows(0)("scredit")) - Val(dataset2.Rows(0)("sdebit"))
                        Me.TextBox2.Text = 0
                    Else
                        Me.TextBox1.Text = Val(dataset2.Rows(0)("scredit")) - Val(dataset2.Rows(0)("sdebit"))
                        Me.TextBox2.Text = 0
                    End If
                Catch

                    Try
                        Me.TextBox1.Text = dataset3.Rows(0)("sbcredit")
                        Me.TextBox2.Text = dataset3.Rows(0)("sbdebit")
                    Catch
                        Me.TextBox1.Text = 0
                        Me.TextBox2.Text = 0
                    End Try

                End Try


            End Try
            ' Same report rebuild as the first branch: clear, one opening-balance row chosen by
            ' the sign of the net, then today's Balance Sheet rows.
            Try
                SetQuery(Command, "delete * from rptbalancesheet")
                Command.ExecuteNonQuery()
                If Val(dataset2.Rows(0)("scredit")) - Val(dataset2.Rows(0)("sdebit")) > 0 Then
                    SetQuery(Command, "insert into rptbalancesheet values(?,?,'','Opening Balance',0,?)", Date.Now.ToShortDateString, Date.Now.ToShortDateString, Val(dataset2.Rows(0)("scredit")) - Val(dataset2.Rows(0)("sdebit")))
                    Command.ExecuteNonQuery()
                Else
                    SetQuery(Command, "insert into rptbalancesheet values(?,?,'','Opening Balance',?,0)", Date.Now.ToShortDateString, Date.Now.ToShortDateString, Val(dataset2.Rows(0)("sdebit")) - Val(dataset2.Rows(0)("scredit")))
                    Command.ExecuteNonQuery()
                End If
                SetQuery(Command, "insert into rptbalancesheet select ? as sdate,? as edate,SLNO,TYPE,CREDIT as LIABILITIES,DEBIT as ASSETS from Ledjure where date between ? and ? and Account='Balance Sheet'", Date.Now.ToShortDateString, Date.Now.ToShortDateString, Date.Now.Date, Date.Now.Date)
                Command.ExecuteNonQuery()
            Catch
                DataGridView1.DataSource = Nothing
            End Try
            connection.Close()
        End If
    End Sub

    Private Sub btnminimize_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnminimize.Click
        Me.WindowState = FormWindowState.Minimized

    End Sub

    ''' <summary>
    ''' The window buttons swap between a normal and an "active" image: MouseEnter shows the active
    ''' image, and MouseLeave or a click puts the normal one back.
    ''' </summary>
    Private Sub btnminimize_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnminimize.MouseClick
        btnminimize.BackgroundImage = My.Resources._2024895475923021781

    End Sub

    Private Sub btnminimize_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnminimize.MouseEnter
        ' The arrow is set here because the resize cursor chosen by resizeDir can still be showing
        ' when the pointer moves from the form's edge onto a button.
        Me.Cursor = Cursors.Arrow
        btnminimize.BackgroundImage = My.Resources._2024895475923021781active
    End Sub

    Private Sub btnmaximize_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnmaximize.MouseClick
        btnmaximize.BackgroundImage = My.Resources.maximize_button
    End Sub

    Private Sub btnmaximize_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnmaximize.MouseEnter
        Me.Cursor = Cursors.Arrow
        btnmaximize.BackgroundImage = My.Resources.maximize_buttonacctive
    End Sub

    Private Sub btnclose_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()

    End Sub

    Private Sub Button1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Button1.BackgroundImage = My.Resources.tick__1_
    End Sub

    Private Sub Button1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnclose_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnclose.MouseClick
        btnclose.BackgroundImage = My.Resources.closebutton

    End Sub

    Private Sub btnclose_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.MouseEnter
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
    ''' Changing a picker does not refresh anything; Button2 applies the picker values.
    ''' </summary>
    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged


    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' Same refresh as Load, driven by the pickers. DateTimePicker1 picks the financial year, and
    ''' DateTimePicker1 to DateTimePicker2 bounds the grid, the totals and the report rows. A picker
    ''' value of 20 Jan 2024 gives 1 Apr 2023 to 31 Mar 2024, and the account-filtered branch.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        tdate = DateTimePicker1.Value.AddYears(-1)
        sdate = New Date(tdate.Year, 4, 1)
        edate = New Date(DateTimePicker1.Value.Year, 3, 31)
        ' Comparing the Date part lets a picker value of 31 March, at any time of day, still take
        ' this branch.
        If DateTimePicker1.Value.Date <= edate Then
            connection.Open()
            Try

                SetQuery(Command2, "select sum(debit) as sdebit,sum(credit) as scredit from Ledjure where date between ? and ? and (Account='' or Account='Trading' or Account='P&L')", sdate, edate)
                dataset2.Clear()
                dataadapter2.Fill(dataset2)
                Label8.Text = "Rs " + (Val(dataset2.Rows(0)("scredit")) - Val(dataset2.Rows(0)("sdebit"))).ToString()

            Catch
                Label8.Text = "Rs " + "0"

            End Try
            Try
                ' Both bounds use the Date part, so the range runs from the start date to the end
                ' date inclusive of whole days.
                SetQuery(Command, "select DATE,SLNO,TYPE,CREDIT as LIABILITIES,DEBIT as ASSETS from Ledjure where date between ? and ? and Account='Balance Sheet'", DateTimePicker1.Value.Date, DateTimePicker2.Value.Date)
                set1.Clear()
                Dim commandbuilder1 As OleDbCommandBuilder = New OleDbCommandBuilder(dataadapter)
                dataadapter.Fill(set1, "Ledjure")
                DataGridView1.DataSource = set1
                DataGridView1.DataMember = "Ledjure"
                SetQuery(Command3, "select sum(debit) as sbdebit,sum(credit) as sbcredit from Ledjure where date between ? and ? and Account='Balance Sheet'", DateTimePicker1.Value.Date, DateTimePicker2.Value.Date)
                dataset3.Clear()
                dataadapter3.Fill(dataset3)

                If Val(dataset2.Rows(0)("scredit")) - Val(dataset2.Rows(0)("sdebit")) > 0 Then
                    Me.TextBox1.Text = Val(dataset3.Rows(0)("sbcredit")) + (Val(dataset2.Rows(0)("scredit")) - Val(dataset2.Rows(0)("sdebit")))
                    Me.TextBox2.Text = dataset3.Rows(0)("sbdebit")
                Else
                    Me.TextBox1.Text = Val(dataset3.Rows(0)("sbcredit")) + (Val(dataset2.Rows(0)("scredit")) - Val(dataset2.Rows(0)("sdebit")))
                    Me.TextBox2.Text = dataset3.Rows(0)("sbdebit")
                End If
            Catch
                Try
                    If Val(dataset2.Rows(0)("scredit")) - Val(dataset2.Rows(0)("sdebit")) > 0 Then
                        Me.TextBox1.Text = Val(dataset2.Rows(0)("scredit")) - Val(dataset2.Rows(0)("sdebit"))
                        Me.TextBox2.Text = 0
                    Else
                        Me.TextBox1.Text = Val(dataset2.Rows(0)("scredit")) - Val(dataset2.Rows(0)("sdebit"))
                        Me.TextBox2.Text = 0
                    End If
                Catch

                    Try
                        Me.TextBox1.Text = dataset3.Rows(0)("sbcredit")
                        Me.TextBox2.Text = dataset3.Rows(0)("sbdebit")
                    Catch
                        Me.TextBox1.Text = 0
                        Me.TextBox2.Text = 0
                    End Try

                End Try

            End Try
            Try
                SetQuery(Command, "delete * from rptbalancesheet")
                Command.ExecuteNonQuery()
                If Val(dataset2.Rows(0)("scredit")) - Val(dataset2.Rows(0)("sdebit")) > 0 Then
                    ' The report's date columns get the picker values as short-date strings in the
                    ' current culture, not the Date values used for filtering.
                    SetQuery(Command, "insert into rptbalancesheet values(?,?,'','Opening Balance',0,?)", DateTimePicker1.Value.ToShortDateString, DateTimePicker2.Value.ToShortDateString, Val(dataset2.Rows(0)("scredit")) - Val(dataset2.Rows(0)("sdebit")))
                    Command.ExecuteNonQuery()
                Else
                    SetQuery(Command, "insert into rptbalancesheet values(?,?,'','Opening Balance',?,0)", DateTimePicker1.Value.ToShortDateString, DateTimePicker2.Value.ToShortDateString, Val(dataset2.Rows(0)("sdebit")) - Val(dataset2.Rows(0)("scredit")))
                    Command.ExecuteNonQuery()
                End If
                SetQuery(Command, "insert into rptbalancesheet select ? as sdate,? as edate,SLNO,TYPE,CREDIT as LIABILITIES,DEBIT as ASSETS from Ledjure where date between ? and ? and Account='Balance Sheet'", DateTimePicker1.Value.ToShortDateString, DateTimePicker2.Value.ToShortDateString, DateTimePicker1.Value.Date, DateTimePicker2.Value.Date)
                Command.ExecuteNonQuery()
            Catch
                DataGridView1.DataSource = Nothing
            End Try
            connection.Close()
        Else
            connection.Open()
            Try

                ' Year totals without the account filter, as on Load's second branch.
                SetQuery(Command2, "select sum(debit) as sdebit,sum(credit) as scredit from Ledjure where date between ? and ?", sdate, edate)
                dataset2.Clear()
                dataadapter2.Fill(dataset2)
                Label8.Text = "Rs " + (Val(dataset2.Rows(0)("scredit")) - Val(dataset2.Rows(0)("sdebit"))).ToString()

            Catch
                Label8.Text = "Rs " + "0"

            End Try

            Try
                ' Grid range comes from the pickers on this branch too; only the year sum differs
                ' between the two branches.
                SetQuery(Command, "select DATE,SLNO,TYPE,CREDIT as LIABILITIES,DEBIT as ASSETS from Ledjure where date between ? and ? and Account='Balance Sheet'", DateTimePicker1.Value.Date, DateTimePicker2.Value.Date)
                set1.Clear()
                Dim commandbuilder1 As OleDbCommandBuilder = New OleDbCommandBuilder(dataadapter)
                dataadapter.Fill(set1, "Ledjure")
                DataGridView1.DataSource = set1
                DataGridView1.DataMember = "Ledjure"
                SetQuery(Command3, "select sum(debit) as sbdebit,sum(credit) as sbcredit from Ledjure where date between ? and ? and Account='Balance Sheet'", DateTimePicker1.Value.Date, DateTimePicker2.Value.Date)
                dataset3.Clear()
                dataadapter3.Fill(dataset3)

                If Val(dataset2.Rows(0)("scredit")) - Val(dataset2.Rows(0)("sdebit")) > 0 Then
                    Me.TextBox1.Text = Val(dataset3.Rows(0)("sbcredit")) + (Val(dataset2.Rows(0)("scredit")) - Val(dataset2.Rows(0)("sdebit")))
                    Me.TextBox2.Text = dataset3.Rows(0)("sbdebit")
                Else
                    Me.TextBox1.Text = Val(dataset3.Rows(0)("sbcredit")) + (Val(dataset2.Rows(0)("scredit")) - Val(dataset2.Rows(0)("sdebit")))
                    Me.TextBox2.Text = dataset3.Rows(0)("sbdebit")
                End If
            Catch
                Try
                    If Val(dataset2.Rows(0)("scredit")) - Val(dataset2.Rows(0)("sdebit")) > 0 Then
                        Me.TextBox1.Text = Val(dataset2.Rows(0)("scredit")) - Val(dataset2.Rows(0)("sdebit"))
                        Me.TextBox2.Text = 0
                    Else
                        Me.TextBox1.Text = Val(dataset2.Rows(0)("scredit")) - Val(dataset2.Rows(0)("sdebit"))
                        Me.TextBox2.Text = 0
                    End If
                Catch

                    Try
                        Me.TextBox1.Text = dataset3.Rows(0)("sbcredit")
                        Me.TextBox2.Text = dataset3.Rows(0)("sbdebit")
                    Catch
                        Me.TextBox1.Text = 0
                        Me.TextBox2.Text = 0
                    End Try

                End Try


            End Try
            Try
                ' Report rebuild for the picker range; same order and sign rule as above.
                SetQuery(Command, "delete * from rptbalancesheet")
                Command.ExecuteNonQuery()
                If Val(dataset2.Rows(0)("scredit")) - Val(dataset2.Rows(0)("sdebit")) > 0 Then
                    SetQuery(Command, "insert into rptbalancesheet values(?,?,'','Opening Balance',0,?)", DateTimePicker1.Value.ToShortDateString, DateTimePicker2.Value.ToShortDateString, Val(dataset2.Rows(0)("scredit")) - Val(dataset2.Rows(0)("sdebit")))
                    Command.ExecuteNonQuery()
                Else
                    SetQuery(Command, "insert into rptbalancesheet values(?,?,'','Opening Balance',?,0)", DateTimePicker1.Value.ToShortDateString, DateTimePicker2.Value.ToShortDateString, Val(dataset2.Rows(0)("sdebit")) - Val(dataset2.Rows(0)("scredit")))
                    Command.ExecuteNonQuery()
                End If
                SetQuery(Command, "insert into rptbalancesheet select ? as sdate,? as edate,SLNO,TYPE,CREDIT as LIABILITIES,DEBIT as ASSETS from Ledjure where date between ? and ? and Account='Balance Sheet'", DateTimePicker1.Value.ToShortDateString, DateTimePicker2.Value.ToShortDateString, DateTimePicker1.Value.Date, DateTimePicker2.Value.Date)
                Command.ExecuteNonQuery()
            Catch
                DataGridView1.DataSource = Nothing
            End Try
            connection.Close()
        End If

    End Sub


    ''' <summary>
    ''' The tick button closes the form, which runs Manage_FormClosing first.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()

    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub

    Private Sub Button1_MouseClick1(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseClick
        Button1.BackgroundImage = My.Resources.tick__1_
    End Sub

    Private Sub Button1_MouseEnter1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.MouseEnter
        Button1.BackgroundImage = My.Resources.tickactive
    End Sub

    Private Sub Button1_MouseLeave1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Button1.BackgroundImage = My.Resources.tick__1_
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub

    ''' <summary>
    ''' Writes edits made in set1's "Ledjure" table back through dataadapter, using the statements
    ''' from the OleDbCommandBuilder created during a refresh.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        dataadapter.Update(set1, "Ledjure")

    End Sub

    ''' <summary>
    ''' Convert.ToString turns Nothing and DBNull into an empty string, so empty cells leave the
    ''' clipboard untouched.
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
    ''' Second handler for the form's MouseMove; a left-button drag anywhere on the form moves the
    ''' window.
    ''' </summary>
    Private Sub Ledjure_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If e.Button = MouseButtons.Left Then MoveForm()

    End Sub

    ''' <summary>
    ''' Shows the Inventorybalancesheet default instance maximized, as an MDI child of
    ''' InventoryManager1. Each refresh already closes the connection, and closing an
    ''' OleDbConnection again does not throw.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Inventorybalancesheet.MdiParent = InventoryManager1
        Inventorybalancesheet.Show()
        Inventorybalancesheet.WindowState = FormWindowState.Maximized
        Inventorybalancesheet.Focus()
        connection.Close()
    End Sub

    Private Sub Button4_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button4.MouseClick
        Button4.BackgroundImage = My.Resources.Printer_icon
    End Sub

    Private Sub Button4_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.MouseEnter
        Button4.BackgroundImage = My.Resources.Printer_iconactive
    End Sub

    Private Sub Button4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.MouseLeave
        Button4.BackgroundImage = My.Resources.Printer_icon
    End Sub

    ''' <summary>
    ''' Restores the arrow when the pointer enters the group box, since a resize cursor set at the
    ''' form's edge would otherwise stay.
    ''' </summary>
    Private Sub GroupBox1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.MouseEnter
        Me.Cursor = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' Lets a left-button drag on the group box move the whole window too, as on the form.
    ''' </summary>
    Private Sub GroupBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GroupBox1.MouseMove
        If e.Button = MouseButtons.Left Then MoveForm()

    End Sub

End Class
End Namespace
