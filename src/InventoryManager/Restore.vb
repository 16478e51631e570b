' Lets the user pick a file and copies it over InventoryManager.accdb in the application's startup
' folder, reporting any failure in a message box. The window is dragged by holding the left button
' over the form or some of its controls. MoveForm does the dragging by simulating a caption press.
' The buttons swap their background images on mouse enter, leave and click.
Imports System.IO
Namespace InventoryManager
Public Class Restore
    ''' <summary>
    ''' WM_NCLBUTTONDOWN sent with HTCAPTION tells Windows the left button went down on the title
    ''' bar, so the system itself moves the window.
    ''' </summary>
    Private Const WM_NCLBUTTONDOWN = &HA1
    Private Const HTCAPTION = 2
    Declare Function ReleaseCapture Lib "user32.dll" Alias "ReleaseCapture" () As Boolean
    Declare Function SendMessage Lib "user32.dll" Alias "SendMessage" (ByVal hWnd As IntPtr, ByVal Msg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    Private Sub OpenFileDialog1_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
       
    End Sub
    Private Sub Restore_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
       
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Only a confirmed choice is copied into the box; on Cancel it keeps its previous contents.
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TextBox1.Text = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Any error in the copy, such as an empty or nonexistent path in the box, jumps to L0 and
        ' shows a message instead of throwing.
        On Error GoTo L0

        ' The destination name is fixed, so whatever file was chosen ends up as
        ' InventoryManager.accdb beside the executable.
        FileSystem.FileCopy(TextBox1.Text.ToString(), Application.StartupPath & "\InventoryManager.accdb")
        ' Without this exit, a successful copy would fall through into the error message.
        Exit Sub
L0:

        MsgBox("Please select a valid file", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
    End Sub

    Private Sub btnclose_Click(sender As System.Object, e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub

    Private Sub btnclose_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnclose.MouseClick
        ' Click and MouseLeave set the normal image and MouseEnter the highlighted one, so the
        ' button looks active only while hovered.
        btnclose.BackgroundImage = My.Resources.closebutton
    End Sub

    Private Sub btnclose_MouseEnter(sender As System.Object, e As System.EventArgs) Handles btnclose.MouseEnter
        btnclose.BackgroundImage = My.Resources.closebutton1
    End Sub

    Private Sub btnclose_MouseLeave(sender As System.Object, e As System.EventArgs) Handles btnclose.MouseLeave
        btnclose.BackgroundImage = My.Resources.closebutton
    End Sub
    Private Sub MoveForm()
        ' The mouse capture is released first so that the simulated caption press starts a normal
        ' system drag.
        ReleaseCapture()
        SendMessage(Me.Handle, WM_NCLBUTTONDOWN, HTCAPTION, 0)
    End Sub

    Private Sub Restore_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        ' Only a move with the left button held starts a drag.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            MoveForm()
        End If
    End Sub

    ''' <summary>
    ''' Also handles Label1, and GroupBox1 repeats the same check, so dragging works when the mouse
    ''' is over these controls.
    ''' </summary>
    Private Sub TextBox1_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox1.MouseMove, Label1.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            MoveForm()
        End If
    End Sub

    Private Sub GroupBox1_Enter(sender As System.Object, e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub GroupBox1_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles GroupBox1.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            MoveForm()
        End If
    End Sub

    Private Sub Button2_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button2.MouseClick
        ' Same hover image pattern as the close button, with the tick images.
        Button2.BackgroundImage = My.Resources.tick__1_
    End Sub

    Private Sub Button2_MouseEnter(sender As System.Object, e As System.EventArgs) Handles Button2.MouseEnter
        Button2.BackgroundImage = My.Resources.tickactive
    End Sub

    Private Sub Button2_MouseLeave(sender As System.Object, e As System.EventArgs) Handles Button2.MouseLeave
        Button2.BackgroundImage = My.Resources.tick__1_
    End Sub

    Private Sub Button1_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseClick
        ' Same hover image pattern, with the folder icons.
        Button1.BackgroundImage = My.Resources.Folder_icon
    End Sub

    Private Sub Button1_MouseEnter(sender As System.Object, e As System.EventArgs) Handles Button1.MouseEnter
        Button1.BackgroundImage = My.Resources.Folder_iconactive
    End Sub

    Private Sub Button1_MouseLeave(sender As System.Object, e As System.EventArgs) Handles Button1.MouseLeave
        Button1.BackgroundImage = My.Resources.Folder_icon
    End Sub

    Private Sub Label4_Click(sender As System.Object, e As System.EventArgs) Handles Label4.Click
      
    End Sub
End Class
End Namespace
