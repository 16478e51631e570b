Imports System.Data.OleDb

Namespace InventoryManager
''' <summary>
''' Voucher entry. Each voucher is one Ledjure row filed under the account chosen in ComboBox2
''' (Trading, P&amp;L or Balance Sheet), which the account reports read, with a Type from the Type
''' list that Addtype adds to.
''' </summary>
Public Class Voucher
    Dim connectionstring As String = My.Settings.InventoryManagerConnectionString1
    Dim connection As New OleDbConnection(connectionstring)
    Dim Command As New OleDbCommand

    Private Sub Voucher_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.TypeTableAdapter.Fill(Me.InventoryManagerDataSet8.Type)
        ComboBox2.SelectedIndex = 0
        TextBox1.Focus()
    End Sub

    ''' <summary>
    ''' Writes the voucher as a Ledjure row: date, voucher number as Slno, particulars as ItemName,
    ''' no quantity or price, the type, the debit and credit amounts, and the account. Balance sheet
    ''' rows read Debit as assets and Credit as liabilities.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If ComboBox1.Text = "" Or ComboBox2.Text = "" Or (Val(TextBox3.Text) <= 0 And Val(TextBox4.Text) <= 0) Then
            MsgBox("Empty Fields , Check Fields and Try again", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If
        Try
            connection.Open()
            Command.Connection = connection
            Command.CommandText = "insert into Ledjure values(?,?,?,0,0,?,?,?,0,?)"
            Command.Parameters.Clear()
            Command.Parameters.AddWithValue("?", DateTimePicker1.Value.Date)
            Command.Parameters.AddWithValue("?", TextBox1.Text)
            Command.Parameters.AddWithValue("?", TextBox2.Text)
            Command.Parameters.AddWithValue("?", ComboBox1.Text)
            Command.Parameters.AddWithValue("?", Val(TextBox3.Text))
            Command.Parameters.AddWithValue("?", Val(TextBox4.Text))
            Command.Parameters.AddWithValue("?", ComboBox2.Text)
            Command.ExecuteNonQuery()
            Command.Parameters.Clear()
            MsgBox("Successfully Added", MsgBoxStyle.Information, "Success")
            TextBox1.Text = ""
            TextBox2.Text = ""
            TextBox3.Text = "0"
            TextBox4.Text = "0"
        Catch
            MsgBox("Voucher Not Saved", MsgBoxStyle.Critical, "Failed")
        Finally
            connection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' A new type is added through Addtype, which refreshes the Type list here.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Addtype.ShowDialog()
    End Sub

    Private Sub TextBox3_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox3.KeyPress, TextBox4.KeyPress
        e.Handled = TrapKey(Asc(e.KeyChar))
    End Sub

    Private Sub btnclose_Click(sender As System.Object, e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub
    Private Sub btnclose_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnclose.MouseClick
        btnclose.BackgroundImage = My.Resources.closebutton
    End Sub
    Private Sub btnclose_MouseEnter(sender As System.Object, e As System.EventArgs) Handles btnclose.MouseEnter
        btnclose.BackgroundImage = My.Resources.closebutton1
    End Sub
    Private Sub btnclose_MouseLeave(sender As System.Object, e As System.EventArgs) Handles btnclose.MouseLeave
        btnclose.BackgroundImage = My.Resources.closebutton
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

#Region "Formmove"
    Public Declare Function ReleaseCapture Lib "user32.dll" Alias "ReleaseCapture" () As Boolean

    Public Declare Function SendMessage Lib "user32.dll" Alias "SendMessage" _
        (ByVal hWnd As IntPtr, ByVal Msg As Integer,
         ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    Const WM_NCLBUTTONDOWN As Integer = &HA1
    Const HTCAPTION As Integer = 2

    Private Sub Voucher_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove, GroupBox1.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Call MoveForm()
        End If
    End Sub

    Private Sub MoveForm()
        ReleaseCapture()
        SendMessage(Me.Handle, WM_NCLBUTTONDOWN, HTCAPTION, 0)
    End Sub
#End Region
End Class
End Namespace
