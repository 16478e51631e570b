Imports System.Data.SqlServerCe
Namespace Inventory_Manager
Public Class frmAddUsers
    Private Sub frmAddUsers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub txtName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.TextChanged

    End Sub

    ''' <summary>
    ''' Adds a user only when the name lookup returns no rows and both password boxes match; every
    ''' new user gets the Operator status.
    ''' </summary>
    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        Dim CurrentDataRow As DataRow

        ' Passes the typed name to the adapter's fill, and the row count that follows decides
        ' whether the name is treated as taken.
        taAddUsers.Fill(DsAddUsers.tblLoginData, txtName.Text)
        If DsAddUsers.tblLoginData.Rows.Count = 0 Then
            If txtPWD.Text = txtPWDMatch.Text Then
                CurrentDataRow = DsAddUsers.tblLoginData.NewRow
                CurrentDataRow("Name") = txtName.Text
                CurrentDataRow("PWD") = txtPWD.Text
                CurrentDataRow("Status") = "Operator"
                DsAddUsers.tblLoginData.Rows.Add(CurrentDataRow)
                ' Writes the new row back through the same adapter before the form is reset.
                taAddUsers.Update(DsAddUsers.tblLoginData)
                txtPWD.Clear()
                txtPWDMatch.Clear()
                txtName.Clear()
                txtName.Focus()
                cmdAdd.Enabled = False
            Else
                MsgBox("Password mismatched ! Please enter again.", MsgBoxStyle.Critical)
                ' Only the confirm box is cleared, so it is retyped against the kept first
                ' password; clearing it also disables Add.
                txtPWDMatch.Clear()
                txtPWDMatch.Focus()
            End If
        Else
            MsgBox("User with given name is already in the system !", MsgBoxStyle.Critical)
            txtName.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enables Add only while the confirm box has text, so any clear, including those in the add
    ''' handler, leaves the button disabled.
    ''' </summary>
    Private Sub txtPWDMatch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPWDMatch.TextChanged
        If Len(txtPWDMatch.Text) > 0 Then
            cmdAdd.Enabled = True
        Else
            cmdAdd.Enabled = False
        End If
    End Sub
End Class
End Namespace
