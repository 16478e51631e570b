' Implements a borderless sales-entry window with its own move and resize handling, pop-up pick
' lists, owner-drawn tabs and a save of one entry row into the TempContentVH table through OleDb.
' Mouse moves near the form edges set resizeDir, which also swaps the cursor, and a later
' left-button press hands that direction to ResizeForm, which asks Windows to start its native
' resize drag. Text boxes show and focus a ListView on Enter or double-click, and each such list
' hides itself again when it loses focus. TabPage1_Enter works out the next bill number into the
' billno field, and Button1_Click later writes it with the entered amounts; both open and close
' the one shared connection.
Imports System.Drawing.SystemColors
Imports System.Drawing
Imports System.Windows.Forms
Imports System
Imports System.Data.OleDb

Namespace InventoryManager
Partial Public Class SalesbyVehicle
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Designer-style control fields; WithEvents lets the Handles clauses below attach to them.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' ListView1 is filled by other code and feeds TextBox3 and TextBox4 when a row is picked.
    ''' </summary>
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ListView2 As System.Windows.Forms.ListView
    Friend WithEvents ListView3 As System.Windows.Forms.ListView
    Friend WithEvents ListView4 As System.Windows.Forms.ListView
    Friend WithEvents ListView6 As System.Windows.Forms.ListView
    Friend WithEvents ListView7 As System.Windows.Forms.ListView
    Friend WithEvents ListView8 As System.Windows.Forms.ListView
    Friend WithEvents btnmaximize As System.Windows.Forms.Button
    Friend WithEvents btnminimize As System.Windows.Forms.Button
    Friend WithEvents btnclose As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button

    ''' <summary>
    ''' Backing field for resizeDir; it holds the edge or corner the pointer was last over, and
    ''' Form1_MouseDown reads it.
    ''' </summary>
    Private _resizeDir As ResizeDirection

    ''' <summary>
    ''' The setter also changes the cursor, so assigning this property is how the mouse-move code
    ''' gives the user feedback about which resize a press would start.
    ''' </summary>
    Public Property resizeDir() As ResizeDirection
        Get
            Return _resizeDir
        End Get
        Set(ByVal value As ResizeDirection)
            _resizeDir = value

            ' Opposite edges share a cursor: left and right get the horizontal arrow, top and
            ' bottom the vertical one, and each pair of opposite corners shares a diagonal.
            Select Case value

                Case ResizeDirection.Left
                    Me.Cursor = System.Windows.Forms.Cursors.SizeWE

                Case ResizeDirection.Right
                    Me.Cursor = System.Windows.Forms.Cursors.SizeWE

                Case ResizeDirection.Top
                    Me.Cursor = System.Windows.Forms.Cursors.SizeNS

                Case ResizeDirection.Bottom
                    Me.Cursor = System.Windows.Forms.Cursors.SizeNS

                Case ResizeDirection.BottomLeft
                    Me.Cursor = System.Windows.Forms.Cursors.SizeNESW

                Case ResizeDirection.TopRight
                    Me.Cursor = System.Windows.Forms.Cursors.SizeNESW

                Case ResizeDirection.BottomRight
                    Me.Cursor = System.Windows.Forms.Cursors.SizeNWSE

                Case ResizeDirection.TopLeft
                    Me.Cursor = System.Windows.Forms.Cursors.SizeNWSE

                ' None and any other value fall back to the default cursor, which is what clears
                ' the resize hint when the pointer leaves the border band.
                Case Else
                    Me.Cursor = System.Windows.Forms.Cursors.Default

            End Select
        End Set
    End Property
    ''' <summary>
    ''' Starts a native window drag from the current press instead of tracking mouse offsets by
    ''' hand.
    ''' </summary>
    Private Sub MoveForm()

        ' Capture has to be released first, or the non-client button-down message that follows
        ' would not start a system move loop.
        ReleaseCapture()
        ' wParam carries the hit-test code that tells Windows which part of the frame was pressed;
        ' lParam is left at 0.
        SendMessage(Me.Handle, WM_NCLBUTTONDOWN, 2, 0)

    End Sub

    ''' <summary>
    ''' Maps a ResizeDirection to the matching Win32 hit-test code and posts it as a non-client
    ''' left-button press, so Windows runs the resize loop for that edge or corner.
    ''' </summary>
    Private Sub ResizeForm(ByVal direction As ResizeDirection)

        ' -1 marks no mapping; ResizeDirection.None and any unlisted value keep it, and then no
        ' message is sent.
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
                ' BottomLeft is the only case that passes a literal instead of one of the named
                ' constants below.
                sc = 16

        End Select

        ' With no mapping the press does nothing, so a click inside the form body never starts a
        ' resize.
        If sc <> -1 Then

            ReleaseCapture()
            SendMessage(Me.Handle, WM_NCLBUTTONDOWN, sc, 0)
        End If

    End Sub
    ''' <summary>
    ''' Platform-invoke declarations into user32; SendMessage blocks until the drag or resize loop
    ''' that the message starts has finished.
    ''' </summary>
    Public Declare Function ReleaseCapture Lib "user32" () As Boolean
    Public Declare Function SendMessage Lib "user32" (ByVal hWnd As IntPtr, ByVal Msg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    ''' <summary>
    ''' Standard Win32 non-client left-button-down message; the HT constants below are the standard
    ''' hit-test codes it is paired with.
    ''' </summary>
    Const WM_NCLBUTTONDOWN As Int32 = &HA1
    Const HTBORDER As Integer = 18
    Const HTBOTTOM As Integer = 15
    Const HTBOTTOMRIGHT As Integer = 17
    Const HTLEFT As Integer = 10
    Const HTRIGHT As Integer = 11
    Const HTTOP As Integer = 12
    Const HTTOPLEFT As Integer = 13
    Const HTTOPRIGHT As Integer = 14
    ''' <summary>
    ''' Enter in TextBox34 opens ListView3 as a pick list; Enter arrives as character 13, which
    ''' equals Keys.Enter.
    ''' </summary>
    Private Sub TextBox34_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox34.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            ListView3.Visible = True
            ' Focus is moved to the list so its LostFocus handler can hide it again once the user
            ' moves away.
            ListView3.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Double-click opens the same list as Enter.
    ''' </summary>
    Private Sub TextBox34_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox34.MouseDoubleClick
        ListView3.Visible = True
        ListView3.Focus()
    End Sub

    Private Sub TextBox34_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox34.TextChanged

    End Sub

    Private Sub TextBox35_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox35.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            ListView4.Visible = True
            ListView4.Focus()
        End If
    End Sub

    Private Sub TextBox35_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox35.MouseDoubleClick
        ListView4.Visible = True
        ListView4.Focus()
    End Sub

    Private Sub TextBox35_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox35.TextChanged

    End Sub

    ''' <summary>
    ''' Hides the pick list whenever focus leaves it, which pairs with the Focus calls that open it.
    ''' </summary>
    Private Sub ListView3_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView3.LostFocus
        ListView3.Visible = False
    End Sub

    Private Sub ListView4_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView4.LostFocus
        ListView4.Visible = False
    End Sub

    ''' <summary>
    ''' TextBox32 and TextBox31 both open ListView2, so the one list serves both boxes.
    ''' </summary>
    Private Sub TextBox32_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox32.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            ListView2.Visible = True
            ListView2.Focus()
        End If
    End Sub

    Private Sub TextBox32_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox32.MouseDoubleClick
        ListView2.Visible = True
        ListView2.Focus()
    End Sub

    Private Sub TextBox32_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox32.TextChanged

    End Sub

    Private Sub ListView2_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView2.LostFocus
        ListView2.Visible = False
    End Sub

    Private Sub TextBox37_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox37.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            ListView7.Visible = True
            ListView7.Focus()
        End If
    End Sub

    Private Sub TextBox37_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox37.MouseDoubleClick
        ListView7.Visible = True
        ListView7.Focus()
    End Sub

    Private Sub TextBox37_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox37.TextChanged

    End Sub

    Private Sub ListView7_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView7.LostFocus
        ListView7.Visible = False
    End Sub

    Private Sub TextBox36_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox36.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            ListView6.Visible = True
            ListView6.Focus()
        End If
    End Sub

    Private Sub TextBox36_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox36.MouseDoubleClick
        ListView6.Visible = True
        ListView6.Focus()
    End Sub

    Private Sub TextBox36_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox36.TextChanged

    End Sub

    Private Sub ListView6_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView6.LostFocus
        ListView6.Visible = False
    End Sub

    ''' <summary>
    ''' Same list as TextBox32; see ListView2_LostFocus for how it closes.
    ''' </summary>
    Private Sub TextBox31_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox31.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            ListView2.Visible = True
            ListView2.Focus()
        End If
    End Sub

    Private Sub TextBox31_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox31.MouseDoubleClick
        ListView2.Visible = True
        ListView2.Focus()
    End Sub

    Private Sub TextBox31_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox31.TextChanged

    End Sub

    ''' <summary>
    ''' TextBox52 and TextBox51 both open ListView8.
    ''' </summary>
    Private Sub TextBox52_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox52.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            ListView8.Visible = True
            ListView8.Focus()
        End If
    End Sub

    Private Sub TextBox52_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox52.MouseDoubleClick
        ListView8.Visible = True
        ListView8.Focus()
    End Sub

    Private Sub TextBox52_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox52.TextChanged

    End Sub

    Private Sub TextBox51_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox51.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            ListView8.Visible = True
            ListView8.Focus()
        End If
    End Sub

    Private Sub TextBox51_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox51.MouseDoubleClick
        ListView8.Visible = True
        ListView8.Focus()
    End Sub

    Private Sub TextBox51_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox51.TextChanged

    End Sub

    ''' <summary>
    ''' Closes ListView8 for both TextBox51 and TextBox52.
    ''' </summary>
    Private Sub ListView8_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView8.LostFocus
        ListView8.Visible = False
    End Sub

    Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Click

    End Sub
    ''' <summary>
    ''' Closing the form ends it as a whole; no save happens here.
    ''' </summary>
    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Toggles between maximized and normal; while maximized the mouse-down handlers refuse to move
    ''' or resize.
    ''' </summary>
    Private Sub btnmaximize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnmaximize.Click
        If Me.WindowState = Windows.Forms.FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
        Else
            Me.WindowState = Windows.Forms.FormWindowState.Maximized
        End If
    End Sub

    Private Sub btnminimize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnminimize.Click
        Me.WindowState = Windows.Forms.FormWindowState.Minimized
    End Sub
    ''' <summary>
    ''' One connection shared by Button1_Click and TabPage1_Enter; each opens it and closes it in a
    ''' Finally, so it is expected to be closed between calls.
    ''' </summary>
    Dim connection As New OleDbConnection(My.Settings.InventoryManagerConnectionString1)
    Dim Command As New OleDbCommand
    Dim dataadapter As New OleDbDataAdapter
    Dim dt As New DataTable
    ''' <summary>
    ''' Customer name for the row being saved, taken from ComboBox1 or TextBox17 depending on
    ''' RadioButton2.
    ''' </summary>
    Dim clintname As String
    ''' <summary>
    ''' Saves one line of the current sale into TempContentVH, combining the text boxes with values
    ''' held in shared fields.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' RadioButton2 checked means the name comes from the combo box; otherwise the free-text
        ' box is used, matching which control the radio handlers make visible.
        If RadioButton2.Checked = True Then
            clintname = ComboBox1.Text.ToString
        Else
            clintname = TextBox17.Text.ToString
        End If

        ' itemname and value are assigned from the text boxes just before currentamountcalc and
        ' amountcalc run, and Address runs before the insert, which then reads currentamount,
        ' amount, taxamount, cessamount and the clint fields, so these steps must stay ahead of
        ' the parameter list.
        itemname = TextBox4.Text.ToString
        currentamountcalc()
        value = TextBox3.Text.ToString
        amountcalc()
        Address()

        Dim strsql As String
        ' Positional insert with 17 placeholders and no column list, so the values must match the
        ' table's column order and count exactly.
        strsql = "insert into TempContentVH values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"
        ' VB names are case-insensitive, so this local command hides the class-level Command field
        ' inside this method.
        Dim command As New OleDbCommand(strsql, connection)
        ' OleDb ignores the parameter names and binds strictly by the order of these AddWithValue
        ' calls; reordering any line moves a value into another column.
        command.Parameters.AddWithValue("?", CStr(DateTimePicker1.Value))
        command.Parameters.AddWithValue("?", clintname)
        ' If(x, "") substitutes an empty string when the field is Nothing, so the insert never
        ' sends a null for these three columns or for slno.
        command.Parameters.AddWithValue("?", If(clintaddress, ""))
        command.Parameters.AddWithValue("?", If(clintplace, ""))
        command.Parameters.AddWithValue("?", If(clintphno, ""))
        command.Parameters.AddWithValue("?", TextBox4.Text.ToString)
        command.Parameters.AddWithValue("?", CStr(currentamount))
        ' Val reads leading digits and stops at the first character it cannot parse, so "12kg"
        ' gives 12 and an empty box gives 0.
        command.Parameters.AddWithValue("?", CStr(Val(TextBox7.Text.ToString)))
        command.Parameters.AddWithValue("?", CStr(amount))
        ' Unlike its neighbours, this value and the one two lines down are sent as a Double rather
        ' than as text.
        command.Parameters.AddWithValue("?", Val(TextBox10.Text.ToString))
        command.Parameters.AddWithValue("?", CStr(taxamount))
        command.Parameters.AddWithValue("?", Val(TextBox12.Text.ToString))
        command.Parameters.AddWithValue("?", CStr(cessamount))
        command.Parameters.AddWithValue("?", billno)
        command.Parameters.AddWithValue("?", If(slno, ""))
        command.Parameters.AddWithValue("?", TextBox54.Text)
        command.Parameters.AddWithValue("?", TextBox55.Text)
        ' The connection is opened before the Try, so if Open throws, the Finally is not reached
        ' and there is nothing to close.
        connection.Open()
        Try
        ' Timeout in seconds for this single insert.
        command.CommandTimeout = 1000
        command.ExecuteNonQuery()
        Finally
        ' Closes the shared connection whether or not the insert threw, leaving it ready for the
        ' next Open.
        connection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The MouseClick, MouseEnter and MouseLeave handlers swap each button's image between a normal
    ''' and an active resource; the click handler restores the normal one.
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
    ''' The Click handler only returns, so the button's visible effect is the image swap done by its
    ''' mouse handlers.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Return
    End Sub

    Private Sub Button2_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button2.MouseClick
        ' The cursor is reset to an arrow because the form's mouse-move code may have left a
        ' resize cursor set.
        Me.Cursor = Cursors.Arrow
        Button2.BackgroundImage = My.Resources.tick__1_
    End Sub

    Private Sub Button2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.MouseEnter
        Me.Cursor = Cursors.Arrow
        Button2.BackgroundImage = My.Resources.tickactive
    End Sub

    Private Sub Button2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.MouseLeave
        Me.Cursor = Cursors.Arrow
        Button2.BackgroundImage = My.Resources.tick__1_
    End Sub

    ''' <summary>
    ''' Like Button2, the Click handler only returns.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Return
    End Sub

    Private Sub Button12_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button12.MouseClick
        Button12.BackgroundImage = My.Resources.Refresh
    End Sub

    Private Sub Button12_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button12.MouseEnter
        Button12.BackgroundImage = My.Resources.Refreshactive
    End Sub

    Private Sub Button12_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button12.MouseLeave
        Button12.BackgroundImage = My.Resources.Refresh
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Return
    End Sub

    Private Sub Button5_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button5.MouseClick
        Me.Cursor = Cursors.Arrow
        Button5.BackgroundImage = My.Resources.tick__1_
    End Sub

    Private Sub Button5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.MouseEnter
        Me.Cursor = Cursors.Arrow
        Button5.BackgroundImage = My.Resources.tickactive
    End Sub

    Private Sub Button5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.MouseLeave
        Me.Cursor = Cursors.Arrow
        Button5.BackgroundImage = My.Resources.tick__1_
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Return
    End Sub

    Private Sub Button8_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button8.MouseClick
        Me.Cursor = Cursors.Arrow
        Button8.BackgroundImage = My.Resources.tick__1_
    End Sub

    Private Sub Button8_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button8.MouseEnter
        Me.Cursor = Cursors.Arrow
        Button8.BackgroundImage = My.Resources.tickactive
    End Sub

    Private Sub Button8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button8.MouseLeave
        Me.Cursor = Cursors.Arrow
        Button8.BackgroundImage = My.Resources.tick__1_
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Return
    End Sub

    Private Sub Button11_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button11.MouseClick
        Button11.BackgroundImage = My.Resources.Refresh
    End Sub

    Private Sub Button11_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button11.MouseEnter
        Button11.BackgroundImage = My.Resources.Refreshactive
    End Sub

    Private Sub Button11_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button11.MouseLeave
        Button11.BackgroundImage = My.Resources.Refresh
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Return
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
    ''' Same image swap as the other buttons, using the close-button resources.
    ''' </summary>
    Private Sub btnclose_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnclose.MouseClick
        Me.Cursor = Cursors.Arrow
        btnclose.BackgroundImage = My.Resources.closebutton
    End Sub

    Private Sub btnclose_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnclose.MouseEnter
        Me.Cursor = Cursors.Arrow
        btnclose.BackgroundImage = My.Resources.closebutton1
    End Sub

    Private Sub btnclose_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnclose.MouseLeave
        Me.Cursor = Cursors.Arrow
        btnclose.BackgroundImage = My.Resources.closebutton
    End Sub

    Private Sub btnmaximize_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnmaximize.MouseClick
        Me.Cursor = Cursors.Arrow
        btnmaximize.BackgroundImage = My.Resources.maximize_button

    End Sub

    Private Sub btnmaximize_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnmaximize.MouseEnter

        Me.Cursor = Cursors.Arrow
        btnmaximize.BackgroundImage = My.Resources.maximize_buttonacctive

    End Sub

    Private Sub btnmaximize_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnmaximize.MouseLeave
        Me.Cursor = Cursors.Arrow
        btnmaximize.BackgroundImage = My.Resources.maximize_button

    End Sub

    Private Sub btnminimize_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnminimize.MouseClick
        Me.Cursor = Cursors.Arrow
        btnminimize.BackgroundImage = My.Resources._2024895475923021781

    End Sub

    Private Sub btnminimize_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnminimize.MouseEnter
        Me.Cursor = Cursors.Arrow
        btnminimize.BackgroundImage = My.Resources._2024895475923021781active

    End Sub

    Private Sub btnminimize_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnminimize.MouseLeave
        Me.Cursor = Cursors.Arrow
        btnminimize.BackgroundImage = My.Resources._2024895475923021781

    End Sub

    ''' <summary>
    ''' A left press on the caption panel moves the window unless it is maximized.
    ''' </summary>
    Private Sub pnlCaption_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        If e.Button = MouseButtons.Left And Me.WindowState <> FormWindowState.Maximized Then
            MoveForm()
        End If

    End Sub

    ''' <summary>
    ''' Moving over the caption clears any pending resize direction, so a press there moves the form
    ''' instead of resizing it.
    ''' </summary>
    Private Sub pnlCaption_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        resizeDir = ResizeDirection.None

    End Sub

    Private Sub SalesbyVehicle_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Dispose removes the page from the control, so the former second page moves up to index 0
        ' and the second call removes it as well; the form starts with the first two pages gone.
        Me.TabControl1.TabPages.Item(0).Dispose()
        Me.TabControl1.TabPages.Item(0).Dispose()
    End Sub
    ''' <summary>
    ''' Starts a resize only when a direction was recorded by the last mouse move; with None,
    ''' ResizeForm sends nothing.
    ''' </summary>
    Private Sub Form1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown

        ' And evaluates both sides; the maximized check stops a resize of a window that fills the
        ' screen.
        If e.Button = MouseButtons.Left And Me.WindowState <> FormWindowState.Maximized Then
            ResizeForm(resizeDir)
        End If

    End Sub

    ''' <summary>
    ''' Dragging with the left button moves the window, and every move also updates resizeDir from a
    ''' 6-pixel band along the edges.
    ''' </summary>
    Private Sub Form1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        If e.Button = MouseButtons.Left Then
            MoveForm()
        End If

        ' Corners are tested before plain edges so that a point near both edges becomes a corner;
        ' with Width 800, X = 797 and Y = 3 the TopRight branch is taken, not Right.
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
            ' Anything away from the border clears the direction, which also resets the cursor
            ' through the property setter.
            resizeDir = ResizeDirection.None

        End If

    End Sub

    ''' <summary>
    ''' Owner-draws each tab header: the selected tab gets WhiteSmoke text on the form colour and
    ''' the others black text, so the tabs blend into the borderless form.
    ''' </summary>
    Private Sub TabControl1_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles TabControl1.DrawItem
        Dim g As Graphics = e.Graphics
        Dim oBrush As Brush

        Dim rtTabHeader As RectangleF
        Dim rtAllTabs As RectangleF
        Dim rtPage As RectangleF
        Dim sHeaderText As String
        Dim oTabPage As TabPage
        Dim b As Brush

        oTabPage = TabControl1.TabPages(e.Index)
        Dim oStringFormat As New StringFormat
        rtTabHeader = New RectangleF
        ' Rectangle covering the whole tab control, filled when the selected tab is drawn.
        rtAllTabs = New RectangleF(CSng(TabControl1.Left), CSng(TabControl1.Top), CSng(TabControl1.Width), CSng(TabControl1.Height))
        oStringFormat.Alignment = StringAlignment.Center
        sHeaderText = oTabPage.Text
        ' State 0 means no special draw state; in that case the strip above the page area is
        ' painted with the form colour before the header is drawn.
        If e.State = 0 Then Dim rect As New RectangleF(TabControl1.Left, TabControl1.Top, TabControl1.Width, oTabPage.Bounds.Top - 2) : oBrush = New SolidBrush(Me.BackColor) : g.FillRectangle(oBrush, rect) : oBrush.Dispose()
        If TabControl1.SelectedIndex = e.Index Then
            ' The selected header starts 2 pixels lower and is later offset 1 more pixel, so its
            ' text sits slightly below the unselected ones.
            rtTabHeader = New RectangleF(e.Bounds.X, e.Bounds.Y + 2, e.Bounds.Width, e.Bounds.Height - 2)
            b = New SolidBrush(Color.WhiteSmoke)
            oBrush = New SolidBrush(Me.BackColor)
            g.FillRectangle(oBrush, e.Bounds)
            oBrush.Dispose()
            rtTabHeader.Offset(0, 1)
            oBrush = New SolidBrush(Me.BackColor)
            g.FillRectangle(oBrush, rtAllTabs)
            oBrush.Dispose()
            ' Text is centred horizontally by oStringFormat within the header rectangle.
            g.DrawString(sHeaderText, TabControl1.Font, b, rtTabHeader, oStringFormat)
            ' Each brush is disposed right after use because a new one is created for every fill
            ' or string on every redraw.
            b.Dispose()
        Else
            oBrush = New SolidBrush(Me.BackColor)
            ' Unselected headers are painted 2 pixels taller to cover the area under the tab, and
            ' their text is offset 3 pixels down.
            rtTabHeader = New RectangleF(e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height + 2)
            rtPage = New RectangleF(TabControl1.Left + 1, TabControl1.Top + e.Bounds.Y + e.Bounds.Height + 3, TabControl1.Width - 3, TabControl1.Height - (e.Bounds.Y + e.Bounds.Height + 4))
            g.FillRectangle(oBrush, rtTabHeader)
            oBrush.Dispose()
            oBrush = New SolidBrush(Color.Black)
            rtTabHeader.Offset(0, 3)
            g.DrawString(sHeaderText, TabControl1.Font, oBrush, rtTabHeader, oStringFormat)
            oBrush.Dispose()
        End If
        oStringFormat.Dispose()
    End Sub

    ''' <summary>
    ''' Edge or corner being resized; None is 0 and the others follow in declaration order, and only
    ''' None makes ResizeForm skip sending a message.
    ''' </summary>
    Public Enum ResizeDirection

        None = 0
        Left
        TopLeft
        Top
        TopRight
        Right
        BottomRight
        Bottom
        BottomLeft

    End Enum

    Private Sub TabControl1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.MouseEnter
        Me.Cursor = Cursors.Arrow
    End Sub
    Private Sub SalesbyVehicle_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.MouseEnter
        Me.Cursor = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' Dragging over the tab control moves the window, just like dragging over the form body.
    ''' </summary>
    Private Sub TabControl1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabControl1.MouseMove
        If e.Button = MouseButtons.Left Then
            MoveForm()
        End If
    End Sub

    ''' <summary>
    ''' Over tab page content the cursor is always reset to an arrow, so no resize cursor lingers
    ''' inside the pages.
    ''' </summary>
    Private Sub TabPage1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabPage1.MouseMove
        Cursor = Cursors.Arrow
    End Sub

    Private Sub TabPage3_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabPage3.MouseMove
        Cursor = Cursors.Arrow
    End Sub

    Private Sub TabPage2_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabPage2.MouseMove
        Cursor = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' Label57 and Label59 both select the first tab and Label58 the second.
    ''' </summary>
    Private Sub Label57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label57.Click
        TabControl1.SelectTab(0)
    End Sub

    Private Sub Label58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label58.Click
        TabControl1.SelectTab(1)
    End Sub

    Private Sub Label59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label59.Click
        TabControl1.SelectTab(0)
    End Sub

    Private Sub SalesByVehicleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalesByVehicleToolStripMenuItem.Click
        TabControl1.SelectTab(0)
    End Sub

    Private Sub SalesByVehicleSalesReturnToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalesByVehicleSalesReturnToolStripMenuItem.Click
        TabControl1.SelectTab(1)
    End Sub

    ''' <summary>
    ''' Tab indexes here count the pages that remain after the Load handler has removed two.
    ''' </summary>
    Private Sub DirectSalesReturnToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DirectSalesReturnToolStripMenuItem.Click
        TabControl1.SelectTab(2)
    End Sub

    ''' <summary>
    ''' RadioButton2 and RadioButton1 toggle the same pair in opposite senses, so whichever fires
    ''' leaves exactly one of ComboBox1 and TextBox17 visible.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked = True Then
            ComboBox1.Visible = True
            TextBox17.Visible = False
        Else
            ComboBox1.Visible = False
            TextBox17.Visible = True
        End If
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then
            ComboBox1.Visible = False
            TextBox17.Visible = True
        Else
            ComboBox1.Visible = True
            TextBox17.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Enter copies the selected row into the two text boxes and hides the list.
    ''' </summary>
    Private Sub ListView1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ListView1.KeyPress
        If Asc(e.KeyChar) = Keys.Enter AndAlso ListView1.SelectedItems.Count > 0 Then
            ' Enter does nothing when no row is selected.
            ' Sub-item 0 goes to TextBox3 and sub-item 1 to TextBox4, so the list columns
            ' must keep that order.
            TextBox3.Text = ListView1.SelectedItems(0).SubItems.Item(0).Text
            TextBox4.Text = ListView1.SelectedItems(0).SubItems.Item(1).Text
            ListView1.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Double-click copies the selected row just as Enter does, reading sub-item 0 into TextBox3
    ''' and sub-item 1 into TextBox4.
    ''' </summary>
    Private Sub ListView1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListView1.MouseDoubleClick
        TextBox3.Text = ListView1.SelectedItems(0).SubItems.Item(0).Text
        TextBox4.Text = ListView1.SelectedItems(0).SubItems.Item(1).Text
        ListView1.Visible = False

    End Sub

    ''' <summary>
    ''' Each time the first page is entered, the next bill number is read from the Billno table and
    ''' written into TextBox1.
    ''' </summary>
    Private Sub TabPage1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Enter
        connection.Open()
        Try
        Dim tempadapter As New OleDb.OleDbDataAdapter
        Dim tempdatatable As New DataTable
        Dim tempadapterCommand As New OleDb.OleDbCommand
        tempadapterCommand.Connection = connection
        tempadapterCommand.CommandText = "select * from Billno"
        tempadapter.SelectCommand = tempadapterCommand
        tempdatatable.Clear()
        tempadapter.Fill(tempdatatable)
        If tempdatatable.Rows.Count > 0 Then
            ' The new number is one more than the Billno column of the row the adapter placed
            ' last; an empty table starts at 1.
            billno = tempdatatable.Rows(tempdatatable.Rows.Count - 1)("Billno") + 1
        Else
            billno = 1
        End If
        ' Selects the last n characters of the first four, where n is the digit count, and
        ' replaces them; billno 27 selects positions 2 and 3 and writes "27" there, leaving the
        ' first two characters of TextBox1 as they were.
        TextBox1.Select(4 - billno.ToString.Length, billno.ToString.Length)
        TextBox1.SelectedText = billno
        Finally
        ' Closes the shared connection even if the query or the text update throws.
        connection.Close()
        End Try

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' Opens the address entry form modally through its default instance; this code waits until
        ' it is closed.
        AddressEntry.ShowDialog()
    End Sub

    ''' <summary>
    ''' With an empty name box no key opens the address form; otherwise Enter opens it modally.
    ''' </summary>
    Private Sub TextBox17_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox17.KeyPress
        If TextBox17.Text = "" Then
            Return
        End If
        If Asc(e.KeyChar) = Keys.Enter Then
            AddressEntry.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Leaving a non-empty name box also opens the address form.
    ''' </summary>
    Private Sub TextBox17_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox17.LostFocus
        If TextBox17.Text = "" Then
            Return
        End If
        ' On Error Resume Next discards any exception from ShowDialog, so focus can leave the box
        ' without the error reaching the user.
        On Error Resume Next

        AddressEntry.ShowDialog()

    End Sub
End Class
End Namespace
