' Adds one row to the Type table from the text in TextBox1, then refills Voucher's Type table so
' the new entry shows up there. Button1_Click opens the shared connection, runs the insert through
' the shared command and closes the connection in every case. The form has no system title bar
' handling of its own. Left-button drags on the form or on GroupBox1 are passed to Windows so the
' window moves. The other mouse handlers only swap button images for hover and click feedback.
Imports System.Data.OleDb

Namespace InventoryManager
Public Class Addtype
    Dim connectionstring As String = My.Settings.InventoryManagerConnectionString1
    ''' <summary>
    ''' This one connection is opened only for the duration of a click and closed in Finally, so it
    ''' stays closed between clicks.
    ''' </summary>
    Dim connection As New OleDbConnection(connectionstring)
    Dim selectstatement As String = "select * from Tax"
    Dim Command As OleDbCommand = New OleDbCommand(selectstatement, connection)
    Dim dataadapter As New OleDbDataAdapter(Command)
    Dim dataadapter1 As New OleDbDataAdapter(Command)
    Dim dataadapter2 As New OleDbDataAdapter(Command)
    Dim dataset As New DataTable()
    Dim dataset1 As New DataTable()
    Dim dataset2 As New DataTable()
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Try
            connection.Open()
            ' The shared command is built with a select statement, but its text is replaced here
            ' before it runs. Clearing the parameters leaves exactly one value bound to the single
            ' positional placeholder, so repeated clicks don't add extra parameters.
            Command.CommandText = "insert into Type values(?)"
            Command.Parameters.Clear()
            ' OleDb binds parameters by position, not by name. The text is sent exactly as typed,
            ' so an empty box inserts an empty string.
            Command.Parameters.AddWithValue("?", TextBox1.Text)
            Command.ExecuteNonQuery()
            MsgBox("Successfully Added", MsgBoxStyle.Information, "Success")
            ' With ClearBeforeFill set, Fill replaces the Type rows instead of appending them, so
            ' existing types are not duplicated in Voucher's list.
            Voucher.TypeTableAdapter.ClearBeforeFill = True
            Voucher.TypeTableAdapter.Fill(Voucher.InventoryManagerDataSet8.Type)
        Catch ex As Exception
            ' Every exception from the open, insert or refresh comes here. A database error with the
            ' connection open is the insert's, refused for a type that is already there.
            MsgBox(If(TypeOf ex Is OleDbException AndAlso connection.State = ConnectionState.Open, "This Type Already Exists", ex.Message), MsgBoxStyle.Critical, "Failed")
        Finally
            ' Runs after both success and failure. Closing a connection that never opened does not
            ' throw, so an Open failure still ends cleanly here.
            connection.Close()
        End Try
    End Sub
    Private Sub btnclose_Click(sender As System.Object, e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub
    Private Sub btnclose_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnclose.MouseClick
        ' After a click the image goes back to the normal one, the same as on MouseLeave.
        btnclose.BackgroundImage = My.Resources.closebutton

    End Sub
    Private Sub btnclose_MouseEnter(sender As System.Object, e As System.EventArgs) Handles btnclose.MouseEnter
        btnclose.BackgroundImage = My.Resources.closebutton1
    End Sub
    Private Sub btnclose_MouseLeave(sender As System.Object, e As System.EventArgs) Handles btnclose.MouseLeave
        btnclose.BackgroundImage = My.Resources.closebutton
    End Sub
    Private Sub Addtype_Activated(sender As System.Object, e As System.EventArgs) Handles MyBase.Activated
        TextBox1.Focus()
    End Sub
#Region "Formmove"
    Public Declare Function ReleaseCapture Lib "user32.dll" Alias "ReleaseCapture" () As Boolean

    Public Declare Function SendMessage Lib "user32.dll" Alias "SendMessage" _
        (ByVal hWnd As IntPtr, ByVal Msg As Integer,
         ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    ''' <summary>
    ''' Posting a non-client left-button-down on the caption makes Windows start its own window
    ''' drag.
    ''' </summary>
    Const WM_NCLBUTTONDOWN As Integer = &HA1
    Const HTCAPTION As Integer = 2

    Private Sub Tax_Settings_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove

        If e.Button = Windows.Forms.MouseButtons.Left Then
            Call MoveForm()
        End If
    End Sub

    ''' <summary>
    ''' ReleaseCapture frees the mouse capture held by the pressed control first, so the posted
    ''' caption message can take over the drag.
    ''' </summary>
    Private Sub MoveForm()
        ReleaseCapture()
        SendMessage(Me.Handle, WM_NCLBUTTONDOWN, HTCAPTION, 0)
    End Sub

    Private Sub CheckBox1_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Call MoveForm()
        End If
    End Sub
#End Region
    Private Sub GroupBox1_Enter(sender As System.Object, e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    ''' <summary>
    ''' Forwards left-button drags on the group box, so the form can still be moved while the
    ''' pointer is over it.
    ''' </summary>
    Private Sub GroupBox1_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles GroupBox1.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Call MoveForm()
        End If
    End Sub

    Private Sub Button1_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseClick
        Button1.BackgroundImage = My.Resources.tick__1_
    End Sub

    Private Sub Button1_MouseEnter(sender As System.Object, e As System.EventArgs) Handles Button1.MouseEnter
        Button1.BackgroundImage = My.Resources.tickactive
    End Sub

    Private Sub Button1_MouseLeave(sender As System.Object, e As System.EventArgs) Handles Button1.MouseLeave
        Button1.BackgroundImage = My.Resources.tick__1_
    End Sub

    ''' <summary>
    ''' Activated also focuses TextBox1, so the box gets focus again each time the form is
    ''' reactivated.
    ''' </summary>
    Private Sub Addtype_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        TextBox1.Focus()
    End Sub
End Class
End Namespace
