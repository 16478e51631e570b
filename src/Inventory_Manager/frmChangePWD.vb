Namespace Inventory_Manager
''' <summary>
''' Lets a user set a new login password. A non-Admin login, compared case-insensitively, sees only
''' its own name in a label, while Admin picks any user from a combo box that is refilled from the
''' login table on each click. Recording loads that user's row, writes the new password when both
''' boxes match, saves it and closes the form.
''' </summary>
Public Class frmChangePWD
    Dim vrPasswordChange As String

    Private Sub cmdRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRecord.Click
        Dim drow As DataRow
        ' The check fails only when both name sources are empty, so a name from either the combo
        ' box or the label is enough.
        If Len(Me.cmbUsers.Text) = 0 And Len(Me.lblNameNotAdmin.Text) = 0 Then
            MsgBox("User name not selected !", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' This is the same Admin test as in Load, so the name is read from whichever control is
        ' visible.
        If (UCase(vrLoginName) <> UCase("Admin")) Then
            Me.taChangePWD.Fill(Me.DsChangePWD.tblLoginData, Me.lblNameNotAdmin.Text)
        Else
            Me.taChangePWD.Fill(Me.DsChangePWD.tblLoginData, Me.cmbUsers.Text)
        End If

        If Me.txtNPWD.Text = Me.txtRPWD.Text Then
            drow = Me.DsChangePWD.tblLoginData.Rows(0)

            drow.BeginEdit()
            drow.Item("PWD") = Me.txtRPWD.Text
            drow.EndEdit()

            Me.taChangePWD.Update(Me.DsChangePWD.tblLoginData)
            ' Closed before it is disposed: under Mono, Dispose alone ends ShowDialog but leaves the
            ' form that opened this one disabled.
            Me.Close()
            Me.Dispose()
        Else
            MsgBox("Passwords Mismatched !", MsgBoxStyle.Critical)
            Me.txtRPWD.Clear()
            ' Only the retype box is cleared, so the new password stays entered for another try.
            Me.txtRPWD.Focus()
        End If
    End Sub

    Private Sub cmbUsers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbUsers.Click
        Dim icount As Integer = 0

        Me.taGetNamesPWD.Fill(Me.DsGetNamesPWD.tblLoginData)


        ' Clearing first stops repeated clicks from listing each name more than once.
        Me.cmbUsers.Items.Clear()
        Do While Me.DsGetNamesPWD.tblLoginData.Rows.Count > icount
            Me.cmbUsers.Items.Add(Me.DsGetNamesPWD.tblLoginData.Rows(icount)("Name"))
            icount += 1
        Loop
    End Sub

    Private Sub frmChangePWD_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If (UCase(vrLoginName) <> UCase("Admin")) Then
            Me.cmbUsers.Text = vrLoginName
            Me.cmbUsers.Visible = False

            Me.lblNameNotAdmin.Text = vrLoginName
            Me.lblNameNotAdmin.Visible = True
        Else
            Me.cmbUsers.Visible = True
        End If

    End Sub
End Class
End Namespace
