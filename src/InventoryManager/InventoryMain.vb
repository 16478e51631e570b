' Runs a window that moves and resizes itself from its own edges, paints its own tab headers and
' caption buttons, and looks up inventory items by serial number or name through OleDb. Mouse
' moves over the outer 6-pixel band set resizeDir, which also sets the cursor; a later left press
' passes that direction to ResizeForm, which hands the drag to the system with a non-client
' button-down message. Double-clicking the serial or name box, or pressing Enter in the name box,
' fills ListView1 with prefix matches, and picking a row copies it back. Each text change in those
' two boxes runs an exact-match query that fills price and quantity, and on a miss each handler
' briefly detaches the other box's handler so one lookup does not set off the other. Every query
' opens and closes the shared connection itself.
Imports System.Data.OleDb
Namespace InventoryManager
Partial Public Class Inventory
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' TabControl1 is owner-drawn through its DrawItem handler, and a left-button drag on it or its
    ''' pages moves the window.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Holds the item name; it is declared as a TextBox, so its lookups run from KeyPress,
    ''' double-click and TextChanged.
    ''' </summary>
    Friend WithEvents combobox7 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Pop-up result list: each item's text is slno and its first sub-item is itemname; it hides
    ''' when it loses focus or a row is chosen.
    ''' </summary>
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    ''' <summary>
    ''' TextBox14 receives the Amount column and TextBox15 the Quantity column of the matched row,
    ''' or 0 when nothing matches.
    ''' </summary>
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents btnminimize As System.Windows.Forms.Button
    Friend WithEvents btnclose As System.Windows.Forms.Button
    Friend WithEvents btnmaximize As System.Windows.Forms.Button

#Region "Varibales"
    'Database Connection
#Region "Form Resizing"
    ''' <summary>
    ''' Backing store for resizeDir; only the property setter should write it so the cursor stays in
    ''' step with the direction.
    ''' </summary>
    Private _resizeDir As ResizeDirection

    ''' <summary>
    ''' The setter is the one place the cursor shape is chosen: opposite edges share a two-way arrow
    ''' and opposite corners share a diagonal one, e.g. TopRight and BottomLeft both give SizeNESW,
    ''' while None or any other value restores the default cursor.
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

    ''' <summary>
    ''' Window message and hit-test codes from the Win32 API; sending the message with one of these
    ''' codes makes the system run its own move or resize loop as if that part of the border had
    ''' been pressed.
    ''' </summary>
    Private Const WM_NCLBUTTONDOWN As Integer = &HA1
    Private Const HTBOTTOM As Integer = &HF
    Private Const HTBOTTOMRIGHT As Integer = &H11
    Private Const HTLEFT As Integer = &HA
    Private Const HTRIGHT As Integer = &HB
    Private Const HTTOP As Integer = &HC
    Private Const HTTOPLEFT As Integer = &HD
    Private Const HTTOPRIGHT As Integer = &HE

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub btnMinimize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' Releasing capture first lets the system take the mouse; the hit-test value 2 is the caption
    ''' code, so the system drags the window until the button is released.
    ''' </summary>
    Private Sub MoveForm()
        ReleaseCapture()
        SendMessage(Me.Handle, WM_NCLBUTTONDOWN, 2, 0)
    End Sub

    ''' <summary>
    ''' Maps a direction to its hit-test code; sc stays -1 for None, so no message is sent and a
    ''' press away from the edges does nothing.
    ''' </summary>
    Private Sub ResizeForm(ByVal direction As ResizeDirection)
        Dim sc As Integer = -1
        Select Case direction
            Case ResizeDirection.Left
                sc = HTLEFT
            Case ResizeDirection.TopLeft
                sc = HTTOPLEFT
            Case ResizeDirection.Top
                sc = HTTOP
            Case ResizeDirection.TopRight
                sc = HTTOPRIGHT
            Case ResizeDirection.Right
                sc = HTRIGHT
            Case ResizeDirection.BottomRight
                sc = HTBOTTOMRIGHT
            Case ResizeDirection.Bottom
                sc = HTBOTTOM
            Case ResizeDirection.BottomLeft
                ' Bottom-left has no named constant here: 15 + 1 gives 16 (&H10), the bottom-left
                ' hit-test code in the same series.
                sc = HTBOTTOM + 1
        End Select

        If Not sc = -1 Then
            ReleaseCapture()
            SendMessage(Me.Handle, WM_NCLBUTTONDOWN, sc, 0)
        End If
    End Sub

    Private Sub pnlCaption_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Left And Not Me.WindowState = FormWindowState.Maximized Then
            MoveForm()

        End If
    End Sub

    Private Sub pnlCaption_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        resizeDir = ResizeDirection.None
    End Sub

    ''' <summary>
    ''' Uses the direction left by the last mouse move, so a resize starts only if the pointer was
    ''' already within 6 pixels of an edge; a maximized window is not resized.
    ''' </summary>
    Private Sub Form1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And Not Me.WindowState = FormWindowState.Maximized Then
            ResizeForm(resizeDir)
        End If
    End Sub
    Private Sub Inventory_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseEnter
        Me.Cursor = Cursors.Arrow
    End Sub
    Private Sub Inventory_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseHover
    End Sub

    ''' <summary>
    ''' A drag with the left button held moves the window from anywhere on the form; without a
    ''' button the pointer position only selects a resize direction.
    ''' </summary>
    Private Sub Form1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            MoveForm()
        End If

        ' Corners are tested before single edges, so a point in both bands gets the diagonal; e.g.
        ' on an 800 by 600 form, (3, 597) has X < 6 and Y > 594 and becomes BottomLeft, not Left.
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
            ' Inside the band the direction is cleared, which also restores the default cursor
            ' through the property setter.
            resizeDir = ResizeDirection.None

        End If

    End Sub
    Private Sub btnclose_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
#End Region
    
    'Supportfunctions
    Private Sub btnminimize_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnminimize.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' Toggles between maximized and normal; while maximized, the mouse-down handlers skip moving
    ''' and resizing.
    ''' </summary>
    Private Sub btnmaximize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnmaximize.Click
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
        Else
            Me.WindowState = FormWindowState.Maximized
        End If

    End Sub

    Private Sub btnclose_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Paints each tab header in the form's back color with black centered text, so the tabs blend
    ''' into the window instead of using the system tab look.
    ''' </summary>
    Private Sub TabControl1_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles TabControl1.DrawItem

        Dim graphic As Graphics = e.Graphics
        Dim tabPage As TabPage = TabControl1.TabPages(e.Index)
        Dim stringFormat As New StringFormat
        Dim tabTextArea As New RectangleF()
        Dim tabArea As New RectangleF(TabControl1.Left, TabControl1.Top, TabControl1.Width, TabControl1.Height)
        stringFormat.Alignment = StringAlignment.Center
        Dim tabTextDocenti As RectangleF
        Dim tabText = tabPage.Text

        Dim br As Brush
        Dim br1 As Brush

        ' With no state flags, the strip from the control's top down to 2 pixels above the page
        ' bounds is repainted in the back color.
        If (e.State = DrawItemState.None) Then
            Dim rec As New RectangleF(TabControl1.Left, TabControl1.Top, TabControl1.Width, tabPage.Bounds.Top - 2)
            br = New SolidBrush(Me.BackColor)
            graphic.FillRectangle(br, rec)
            br.Dispose()
        End If

        ' Selected tab: the text rectangle starts 2 pixels lower and is 2 shorter, then shifts 1
        ' more, e.g. bounds Y 2 and height 20 give text at Y 5 with height 18.
        If (TabControl1.SelectedIndex = e.Index) Then
            tabTextArea = New RectangleF(e.Bounds.X, e.Bounds.Y + 2, e.Bounds.Width, e.Bounds.Height - 2)
            br1 = New SolidBrush(Color.WhiteSmoke)
            br = New SolidBrush(Me.BackColor)
            graphic.FillRectangle(br, e.Bounds)
            br.Dispose()
            tabTextArea.Offset(0, 1)
            br = New SolidBrush(Me.BackColor)
            ' tabArea spans the whole control rectangle, taken from its position on the form, and
            ' is painted before the selected tab's text is drawn.
            graphic.FillRectangle(br, tabArea)
            graphic.DrawString(tabText, TabControl1.Font, Brushes.Black, tabTextArea, stringFormat)
            br1.Dispose()
            br.Dispose()
        Else
            br = New SolidBrush(Me.BackColor)
            ' Unselected tab: the fill reaches 2 pixels past the bounds' bottom, and after the
            ' offset below the text also sits 3 pixels under the bounds' top, as on the selected
            ' tab.
            tabTextArea = New RectangleF(e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height + 2)
            tabTextDocenti = New RectangleF(TabControl1.Left + 1, TabControl1.Top + e.Bounds.Y + e.Bounds.Height + 3, TabControl1.Width - 3, TabControl1.Height - (e.Bounds.Y + e.Bounds.Height + 4))
            graphic.FillRectangle(br, tabTextArea)
            br.Dispose()
            br = New SolidBrush(Color.Black)
            tabTextArea.Offset(0, 3)
            graphic.DrawString(tabText, TabControl1.Font, br, tabTextArea, stringFormat)
            br.Dispose()
        End If

        stringFormat.Dispose()

    End Sub
    ''' <summary>
    ''' The three labels act as navigation buttons selecting tab pages 0, 1 and 2 by index, so
    ''' adding or reordering pages changes what each opens.
    ''' </summary>
    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.Click
        TabControl1.SelectTab(0)
    End Sub

    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click
        TabControl1.SelectTab(1)
    End Sub

    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.Click
        TabControl1.SelectTab(2)
    End Sub
    ''' <summary>
    ''' These MouseEnter handlers reset the cursor to an arrow, since edge detection may have left a
    ''' resize cursor when the pointer crossed the border.
    ''' </summary>
    Private Sub TabControl1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.MouseEnter
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub TabPage1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage1.MouseEnter
        Me.Cursor = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' Each caption button swaps its background image: the active image on enter, the normal one on
    ''' leave and on click.
    ''' </summary>
    Private Sub btnminimize_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnminimize.MouseClick
        btnminimize.BackgroundImage = My.Resources._2024895475923021781
    End Sub

    Private Sub btnminimize_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnminimize.MouseEnter
        Me.Cursor = Cursors.Arrow
        btnminimize.BackgroundImage = My.Resources._2024895475923021781active
    End Sub

    Private Sub btnmaximize_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnmaximize.MouseClick
        btnmaximize.BackgroundImage = My.Resources.maximize_button
    End Sub

    Private Sub btnmaximize_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnmaximize.MouseEnter
        Me.Cursor = Cursors.Arrow
        btnmaximize.BackgroundImage = My.Resources.maximize_buttonacctive
    End Sub
    Private Sub btnclose_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnclose.MouseClick
        btnclose.BackgroundImage = My.Resources.closebutton
    End Sub

    Private Sub btnclose_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.MouseEnter
        Me.Cursor = Cursors.Arrow
        btnclose.BackgroundImage = My.Resources.closebutton1
    End Sub

    Private Sub TabPage2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage2.MouseEnter
        Me.Cursor = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' RadioButton8 is checked again each time the third page is selected, replacing the last
    ''' choice (not on Enter: Mono raises that again as focus moves inside the page).
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        If TabControl1.SelectedTab Is TabPage3 Then RadioButton8.Checked = True
    End Sub

    Private Sub TabPage3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage3.MouseEnter
        Me.Cursor = Cursors.Arrow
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

    ''' <summary>
    ''' Dragging with the left button on the tab control or any of the three pages moves the window
    ''' the same way as a drag on the form.
    ''' </summary>
    Private Sub CheckBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabControl1.MouseMove, TabPage1.MouseMove, TabPage2.MouseMove, TabPage3.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            MoveForm()
        End If


    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub
    ''' <summary>
    ''' Lists serial numbers starting with the typed text, or every item when the box is empty; the
    ''' ? placeholder is filled positionally, e.g. "12" is sent as "12%" and matches 12, 120 and
    ''' 12B, ordered by slno.
    ''' </summary>
    Private Sub TextBox2_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox2.MouseDoubleClick


        Dim myConnection As OleDbCommand
        Dim da As OleDbDataAdapter
        Dim dt As DataTable
        Dim a As Integer
        Dim dr As DataRow
        myConnection = New OleDbCommand
        da = New OleDbDataAdapter
        dt = New DataTable

        ListView1.Visible = True
        ListView1.Items.Clear()
        ListView1.Focus()


        ' From here a failing statement is skipped and the next one runs, so a failed Open or
        ' query leaves the list empty or partly filled and still reaches Close.
        On Error Resume Next
        connection.Open()

        If TextBox2.Text = "" Then

            myConnection.Connection = connection
            myConnection.CommandText = "select slno,itemname from inventory order by slno"
            da.SelectCommand = myConnection
            dt.Clear()
            da.Fill(dt)
            For a = 0 To dt.Rows.Count - 1

                dr = dt.Rows(a)
                ' Items(a) is the item just added because the list was cleared above, so row a and
                ' list item a stay paired when the name is attached.
                ListView1.Items.Add(dr("slno"))
                dr = dt.Rows(a)
                ListView1.Items(a).SubItems.Add(dr("itemname"))

            Next a
        Else


            myConnection.Connection = connection
            myConnection.CommandText = "select slno,itemname from inventory where slno like ? order by slno"
            myConnection.Parameters.AddWithValue("?", TextBox2.Text & "%")
            da.SelectCommand = myConnection
            dt.Clear()
            da.Fill(dt)
            For a = 0 To dt.Rows.Count - 1

                dr = dt.Rows(a)
                ListView1.Items.Add(dr("slno"))
                dr = dt.Rows(a)
                ListView1.Items(a).SubItems.Add(dr("itemname"))

            Next a


        End If

        connection.Close()
    End Sub
    ''' <summary>
    ''' Enter (character code 13) copies the highlighted row's serial and name into the two boxes;
    ''' with nothing selected, SelectedItems(0) throws and the empty Catch ignores the key.
    ''' </summary>
    Private Sub ListView1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ListView1.KeyPress

        Try
            If Asc(e.KeyChar) = Keys.Enter Then

                ' Setting these texts raises both boxes' TextChanged lookups, which fill price and
                ' quantity for the chosen item.
                TextBox2.Text = (ListView1.SelectedItems(0).Text)
                combobox7.Text = (ListView1.SelectedItems(0).SubItems(1).Text)
                ListView1.Visible = False

            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' The list closes as soon as focus moves elsewhere, including when a lookup handler takes
    ''' focus after a row is written back.
    ''' </summary>
    Private Sub ListView1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.LostFocus
        ListView1.Visible = False
    End Sub

    ''' <summary>
    ''' Runs on every key press, opening and closing the connection each time, but only Enter fills
    ''' the list; an empty box lists all items, otherwise names starting with the text, ordered by
    ''' itemname.
    ''' </summary>
    Private Sub combobox7_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles combobox7.KeyPress

        Dim myConnection As OleDbCommand
        Dim da As OleDbDataAdapter
        Dim dt As DataTable
        Dim a As Integer
        Dim dr As DataRow
        myConnection = New OleDbCommand
        da = New OleDbDataAdapter
        dt = New DataTable


        On Error Resume Next
        connection.Open()
        If Asc(e.KeyChar) = Keys.Enter Then
            ListView1.Visible = True
            ListView1.Items.Clear()
            ListView1.Focus()
            If combobox7.Text = "" Then
                On Error Resume Next

                myConnection.Connection = connection
                myConnection.CommandText = "select slno,itemname from inventory order by itemname"
                da.SelectCommand = myConnection
                dt.Clear()
                da.Fill(dt)
                For a = 0 To dt.Rows.Count - 1

                    dr = dt.Rows(a)
                    ListView1.Items.Add(dr("slno"))
                    dr = dt.Rows(a)
                    ListView1.Items(a).SubItems.Add(dr("itemname"))

                Next a

            Else


                myConnection.Connection = connection
                myConnection.CommandText = "select slno,itemname from inventory where itemname like ? order by itemname"
                myConnection.Parameters.AddWithValue("?", combobox7.Text & "%")
                da.SelectCommand = myConnection
                dt.Clear()
                da.Fill(dt)
                For a = 0 To dt.Rows.Count - 1

                    dr = dt.Rows(a)
                    ListView1.Items.Add(dr("slno"))
                    dr = dt.Rows(a)
                    ListView1.Items(a).SubItems.Add(dr("itemname"))

                Next a
            End If
        End If
        connection.Close()

    End Sub
    ''' <summary>
    ''' Same listing as Enter in the name box, started by a double-click; errors are skipped the
    ''' same way.
    ''' </summary>
    Private Sub combobox7_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles combobox7.MouseDoubleClick

        Dim myConnection As OleDbCommand
        Dim da As OleDbDataAdapter
        Dim dt As DataTable
        Dim a As Integer
        Dim dr As DataRow
        myConnection = New OleDbCommand
        da = New OleDbDataAdapter
        dt = New DataTable

        ListView1.Visible = True
        ListView1.Items.Clear()
        ListView1.Focus()


        On Error Resume Next
        connection.Open()
        If combobox7.Text = "" Then

            myConnection.Connection = connection
            myConnection.CommandText = "select slno,itemname from inventory order by itemname"
            da.SelectCommand = myConnection
            dt.Clear()
            da.Fill(dt)
            For a = 0 To dt.Rows.Count - 1

                dr = dt.Rows(a)
                ListView1.Items.Add(dr("slno"))
                dr = dt.Rows(a)
                ListView1.Items(a).SubItems.Add(dr("itemname"))

            Next a

        Else


            myConnection.Connection = connection
            myConnection.CommandText = "select slno,itemname from inventory where itemname like ? order by itemname"
            myConnection.Parameters.AddWithValue("?", combobox7.Text & "%")
            da.SelectCommand = myConnection
            dt.Clear()
            da.Fill(dt)
            For a = 0 To dt.Rows.Count - 1

                dr = dt.Rows(a)
                ListView1.Items.Add(dr("slno"))
                dr = dt.Rows(a)
                ListView1.Items(a).SubItems.Add(dr("itemname"))

            Next a
        End If
        connection.Close()

    End Sub
    ''' <summary>
    ''' Same effect as Enter in the list: the chosen row's serial and name go into the two boxes and
    ''' the list hides.
    ''' </summary>
    Private Sub ListView1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListView1.MouseDoubleClick

        TextBox2.Text = (ListView1.SelectedItems(0).Text)
        combobox7.Text = (ListView1.SelectedItems(0).SubItems(1).Text)
        ListView1.Visible = False
    End Sub

    
    Private Sub ComboBox8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox8.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Focus is a method call: it moves input focus to the box and returns whether that worked, so
    ''' the lookup runs whenever the box can take focus, not only while the user is typing in it.
    ''' </summary>
    Private Sub combobox7_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles combobox7.TextChanged
        If combobox7.Focus Then

            ' Any failure, such as a null column that cannot become text, is swallowed by the
            ' empty Catch, leaving the boxes as far as they were filled.
            Try

                ' Looks for an exact name match; the text is bound to the positional ? parameter
                ' rather than joined into the SQL.
                Dim sqlcheck As String = "select * from Inventory where Itemname=?"
                Dim cmdcheck As New OleDb.OleDbCommand(sqlcheck, connection)
                cmdcheck.Parameters.AddWithValue("?", combobox7.Text)
                Dim adapter As New OleDbDataAdapter(cmdcheck)
                Dim builder As OleDbCommandBuilder
                Dim datatab As New DataTable
                Dim mydataset As New DataSet
                ' Closing before opening lets Open succeed whether or not the connection was left
                ' open, since Open on an already open OleDbConnection throws.
                connection.Close()
                connection.Open()

                builder = New OleDbCommandBuilder(adapter)
                datatab.Clear()
                adapter.Fill(datatab)

                ' Only the first matching row is used; writing TextBox2.Text here raises
                ' TextBox2_TextChanged, which looks the item up again by serial number.
                If datatab.Rows.Count > 0 Then
                    TextBox14.Text = datatab.Rows(0).Item("Amount")
                    combobox7.Text = datatab.Rows(0).Item("Itemname")
                    TextBox2.Text = datatab.Rows(0).Item("Slno")
                    TextBox15.Text = datatab.Rows(0).Item("Quantity")
                Else

                    ' No exact match: price and quantity show 0 and the serial box is emptied
                    ' without running its TextChanged lookup, so the typed name is kept.
                    TextBox14.Text = 0
                    TextBox15.Text = 0
                    RemoveHandler TextBox2.TextChanged, AddressOf TextBox2_TextChanged
                    TextBox2.Text = ""
                    AddHandler TextBox2.TextChanged, AddressOf TextBox2_TextChanged
                    ' TextBox1 is also reset to 0 on a miss.
                    TextBox1.Text = 0

                End If


                connection.Close()

            Catch
            End Try
        End If
    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged

    End Sub

    ''' <summary>
    ''' Mirrors combobox7_TextChanged with the serial number as the key; the same Focus call and
    ''' empty Catch apply.
    ''' </summary>
    Private Sub TextBox2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        If TextBox2.Focus Then

            Try

                Dim sqlcheck As String = "select * from Inventory where Slno=?"
                Dim cmdcheck As New OleDb.OleDbCommand(sqlcheck, connection)
                cmdcheck.Parameters.AddWithValue("?", TextBox2.Text)
                Dim adapter As New OleDbDataAdapter(cmdcheck)
                Dim builder As OleDbCommandBuilder
                Dim datatab As New DataTable
                Dim mydataset As New DataSet
                connection.Close()
                connection.Open()

                builder = New OleDbCommandBuilder(adapter)
                datatab.Clear()
                adapter.Fill(datatab)

                If datatab.Rows.Count > 0 Then
                    ' On a hit the serial box is rewritten with the stored value, and writing
                    ' combobox7.Text raises the name lookup for that item.
                    TextBox2.Text = datatab.Rows(0).Item("Slno")
                    TextBox14.Text = datatab.Rows(0).Item("Amount")
                    combobox7.Text = datatab.Rows(0).Item("Itemname")
                    TextBox15.Text = datatab.Rows(0).Item("Quantity")

                Else

                    TextBox14.Text = 0
                    TextBox15.Text = 0
                    ' On a miss the name box is emptied with its handler detached, so the empty
                    ' name does not start a second lookup that would clear the serial just typed.
                    RemoveHandler combobox7.TextChanged, AddressOf combobox7_TextChanged
                    combobox7.Text = ""
                    AddHandler combobox7.TextChanged, AddressOf combobox7_TextChanged
                    TextBox1.Text = 0

                End If


                connection.Close()

            Catch
            End Try
        End If
    End Sub

    Private Sub DataGridView3_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellContentClick

    End Sub
#End Region
End Class
End Namespace
