Imports System.Data.SqlServerCe
Namespace Inventory_Manager
Public Class frmDeleteUser
    ''' <summary>
    ''' Clicking the combo box reloads every login row and lists each Name except "Admin", so the
    ''' admin account is never offered for deletion. It also hides lblShow.
    ''' </summary>
    Private Sub cmbDeleteUser_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbDeleteUser.Click

        Dim I As Integer = 0
        Me.taLoadComboDel.Fill(Me.DsLoadComboDel.tblLoginData)
        cmbDeleteUser.Items.Clear()
        While DsLoadComboDel.tblLoginData.Rows.Count > I
            If Not (DsLoadComboDel.tblLoginData.Rows(I)("Name") = "Admin") Then
                cmbDeleteUser.Items.Add(DsLoadComboDel.tblLoginData.Rows(I)("Name"))
            End If

            I = I + 1

        End While

        lblShow.Visible = False
    End Sub

    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        ' Looks up login rows for the name in the combo box text. If nothing matches, the method
        ' returns without prompting.
        Me.taDelUser.Fill(Me.DsDelUser.tblLoginData, cmbDeleteUser.Text)
        If Me.DsDelUser.tblLoginData.Rows.Count = 0 Then
            Exit Sub
        End If
        If MessageBox.Show("Do you really want to Delete this Record?", "Delete?", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.No Then
            Exit Sub
        Else
            ' Only the first matching row is marked deleted, and Update sends that deletion to the
            ' database. Clearing the list forces a fresh reload on the next click.
            Me.DsDelUser.tblLoginData.Rows(0).Delete()
            Me.taDelUser.Update(Me.DsDelUser.tblLoginData)
            cmbDeleteUser.Items.Clear()
            lblShow.Visible = True

        End If
    End Sub

    Private Sub cmbDeleteUser_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDeleteUser.SelectedIndexChanged

    End Sub
End Class
End Namespace
