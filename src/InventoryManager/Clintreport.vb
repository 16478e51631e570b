' Shows a report in a viewer after filling its dataset table through a table adapter on load, and
' gives the window its own close, minimize and maximize buttons plus mouse-driven moving and
' resizing. Mouse movement near the form's edges sets a resize direction, which also picks the
' cursor. A left-button press then hands the drag to Windows by sending a non-client button-down
' message carrying the matching hit-test code. Moving works the same way with the caption code.
' The button handlers swap background images for hover feedback.
Imports Microsoft.Reporting.WinForms


Namespace InventoryManager
Public Class Clintreport
    Private Sub Clintreport_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Puts the window back to its normal state as it closes, so it is not left minimized or
        ' maximized at that point.
        Me.WindowState = FormWindowState.Normal
    End Sub

    Private Sub Clintreport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The table must be filled before RefreshReport so the viewer renders the loaded rows
        ' rather than an empty data source.
        Me.ClintReportTableAdapter.Fill(Me.InventoryManagerDataSet.ClintReport)

        ' An estimated page count lets the viewer show pages without first working out the
        ' report's exact total.
        Me.ReportViewer1.PageCountMode = PageCountMode.Estimate
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub btnclose_Click(sender As System.Object, e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub

    Private Sub btnminimize_Click(sender As System.Object, e As System.EventArgs) Handles btnminimize.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub btnmaximize_Click(sender As System.Object, e As System.EventArgs) Handles btnmaximize.Click
        ' Toggles between maximized and normal, so repeated clicks alternate the two states.
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
        Else
            Me.WindowState = FormWindowState.Maximized
        End If
    End Sub

    ''' <summary>
    ''' Each member except None maps to one hit-test code in ResizeForm. None means the pointer is
    ''' on no edge.
    ''' </summary>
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
    ''' Width in pixels of the band along each edge that counts as a resize grip.
    ''' </summary>
    Private Const BorderWidth As Integer = 6

    Private _resizeDir As ResizeDirection = ResizeDirection.None

    ''' <summary>
    ''' Posting this message with a hit-test code as wParam makes Windows act as if the user pressed
    ''' that part of a standard window frame, running its own move or size loop.
    ''' </summary>
    Private Const WM_NCLBUTTONDOWN As Integer = &HA1
    Private Const HTBORDER As Integer = &H12
    Private Const HTBOTTOM As Integer = &HF
    Private Const HTBOTTOMLEFT As Integer = &H10
    Private Const HTBOTTOMRIGHT As Integer = &H11
    Private Const HTCAPTION As Integer = &H2
    Private Const HTLEFT As Integer = &HA
    Private Const HTRIGHT As Integer = &HB
    Private Const HTTOP As Integer = &HC
    Private Const HTTOPLEFT As Integer = &HD
    Private Const HTTOPRIGHT As Integer = &HE

    ''' <summary>
    ''' Besides storing the direction, the setter picks the matching cursor, so the user sees which
    ''' way a drag will resize. Opposite corners share a diagonal cursor.
    ''' </summary>
    Public Property resizeDir As ResizeDirection
        Get
            Return _resizeDir
        End Get
        Set(ByVal value As ResizeDirection)
            _resizeDir = value

            Select Case value
                Case ResizeDirection.Left, ResizeDirection.Right
                    Cursor = Cursors.SizeWE
                Case ResizeDirection.Top, ResizeDirection.Bottom
                    Cursor = Cursors.SizeNS
                Case ResizeDirection.BottomLeft, ResizeDirection.TopRight
                    Cursor = Cursors.SizeNESW
                Case ResizeDirection.BottomRight, ResizeDirection.TopLeft
                    Cursor = Cursors.SizeNWSE
                Case Else
                    Cursor = Cursors.Default
            End Select

        End Set
    End Property

    Private Sub MoveForm()
        ' Releasing mouse capture first lets Windows take over the drag that the following message
        ' starts.
        ReleaseCapture()
        SendMessage(Handle, WM_NCLBUTTONDOWN, HTCAPTION, 0)
    End Sub

    Private Sub ResizeForm(direction As ResizeDirection)

        ' Stays at -1 for None or any unlisted value, in which case no message is sent and nothing
        ' resizes.
        Dim Token As Integer = -1

        Select Case direction
            Case ResizeDirection.Left
                Token = HTLEFT
            Case ResizeDirection.TopLeft
                Token = HTTOPLEFT
            Case ResizeDirection.Top
                Token = HTTOP
            Case ResizeDirection.TopRight
                Token = HTTOPRIGHT
            Case ResizeDirection.Right
                Token = HTRIGHT
            Case ResizeDirection.BottomRight
                Token = HTBOTTOMRIGHT
            Case ResizeDirection.Bottom
                Token = HTBOTTOM
            Case ResizeDirection.BottomLeft
                Token = HTBOTTOMLEFT
        End Select

        If Token <> -1 Then
            ReleaseCapture()
            SendMessage(Handle, WM_NCLBUTTONDOWN, Token, 0)
        End If

    End Sub

    Private Sub pnlCaption_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs)

        ' Moving is skipped while maximized, so a maximized window cannot be dragged off its
        ' full-screen position.
        If e.Button = MouseButtons.Left And Not WindowState = FormWindowState.Maximized Then
            MoveForm()
        End If

    End Sub

    Private Sub pnlCaption_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs)
        ' Over the caption panel no edge applies, so this resets the direction and the cursor to
        ' default.
        resizeDir = ResizeDirection.None
    End Sub


    ''' <summary>
    ''' Windows API declarations used by MoveForm and ResizeForm to start system move and size
    ''' loops.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("user32.dll")> _
    Public Shared Function ReleaseCapture() As Boolean
    End Function

    <System.Runtime.InteropServices.DllImport("user32.dll")> _
    Public Shared Function SendMessage(ByVal hWnd As IntPtr, ByVal Msg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    End Function


    Private Sub Inventory_MouseHover(sender As System.Object, e As System.EventArgs) Handles Me.MouseHover

    End Sub

    Private Sub Clintreport_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        ' Corners are tested before single edges so a point near two edges gets the diagonal. For
        ' example, with Width 800 and Height 600, the point (3, 598) has X < 6 and Y > 594 and
        ' becomes BottomLeft, while (400, 598) falls through to Bottom. The comparisons are
        ' strict, so X = 6 is not on the left edge.
        If e.Location.X < BorderWidth And e.Location.Y < BorderWidth Then
            resizeDir = ResizeDirection.TopLeft
        ElseIf e.Location.X < BorderWidth And e.Location.Y > Height - BorderWidth Then
            resizeDir = ResizeDirection.BottomLeft
        ElseIf e.Location.X > Width - BorderWidth And e.Location.Y > Height - BorderWidth Then
            resizeDir = ResizeDirection.BottomRight
        ElseIf e.Location.X > Width - BorderWidth And e.Location.Y < BorderWidth Then
            resizeDir = ResizeDirection.TopRight
        ElseIf e.Location.X < BorderWidth Then
            resizeDir = ResizeDirection.Left
        ElseIf e.Location.X > Width - BorderWidth Then
            resizeDir = ResizeDirection.Right
        ElseIf e.Location.Y < BorderWidth Then
            resizeDir = ResizeDirection.Top
        ElseIf e.Location.Y > Height - BorderWidth Then
            resizeDir = ResizeDirection.Bottom
        Else
            resizeDir = ResizeDirection.None
        End If
    End Sub

    Private Sub ReportViewer1_Load(sender As System.Object, e As System.EventArgs) Handles ReportViewer1.Load

    End Sub

    Private Sub ReportViewer1_MouseEnter(sender As Object, e As System.EventArgs) Handles ReportViewer1.MouseEnter
        ' Restores the default cursor when the pointer enters the viewer, so an edge cursor set by
        ' the form does not remain over the report.
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Clintreport_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        ' Uses the direction last set by the mouse-move handler. If it is None, ResizeForm sends
        ' nothing.
        If e.Button = MouseButtons.Left And Not WindowState = FormWindowState.Maximized Then
            ResizeForm(resizeDir)
        End If
    End Sub

    Private Sub btnclose_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnclose.MouseClick
        ' After a click the normal image replaces the hover image.
        btnclose.BackgroundImage = My.Resources.closebutton
    End Sub

    Private Sub btnclose_MouseEnter(sender As Object, e As System.EventArgs) Handles btnclose.MouseEnter
        btnclose.BackgroundImage = My.Resources.closebutton1
    End Sub

    Private Sub btnclose_MouseLeave(sender As Object, e As System.EventArgs) Handles btnclose.MouseLeave
        btnclose.BackgroundImage = My.Resources.closebutton
    End Sub

    Private Sub btnminimize_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnminimize.MouseClick
        btnminimize.BackgroundImage = My.Resources._2024895475923021781
    End Sub

    Private Sub btnminimize_MouseEnter(sender As Object, e As System.EventArgs) Handles btnminimize.MouseEnter
        btnminimize.BackgroundImage = My.Resources._2024895475923021781active
    End Sub

    Private Sub btnminimize_MouseLeave(sender As Object, e As System.EventArgs) Handles btnminimize.MouseLeave
        btnminimize.BackgroundImage = My.Resources._2024895475923021781
    End Sub

    Private Sub btnmaximize_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnmaximize.MouseClick
        btnmaximize.BackgroundImage = My.Resources.maximize_button
    End Sub

    Private Sub btnmaximize_MouseEnter(sender As Object, e As System.EventArgs) Handles btnmaximize.MouseEnter
        btnmaximize.BackgroundImage = My.Resources.maximize_buttonacctive
    End Sub

    Private Sub btnmaximize_MouseLeave(sender As Object, e As System.EventArgs) Handles btnmaximize.MouseLeave
        btnmaximize.BackgroundImage = My.Resources.maximize_button
    End Sub

    Private Sub ReportViewer1_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles ReportViewer1.MouseMove
        ' Holding the left button while moving over the viewer drags the whole form. Unlike the
        ' caption handler, this does not check whether the window is maximized.
        If e.Button = MouseButtons.Left Then
            MoveForm()
        End If
    End Sub
End Class
End Namespace
