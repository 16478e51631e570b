' Activates the application by checking a typed product key. The expected key is the first 21
' characters of the stored key joined to the last 20 characters of the invoice register's key. On
' a match, the registration row is marked as bought, written back, and the program ends.
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Namespace Inventory_Manager
Public Class frmKeyEntry

    Private Sub cmdValidate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdValidate.Click
        Dim strKeySec, strKey, strInvKey As String
        Dim rw As DataRow
        Me.taGetKey.Connection.ConnectionString = Me.taGetKey.Connection.ConnectionString & ";Password=YOUR_DB_PASSWORD"
        Me.taGetKey.Fill(Me.DsGetKey.tblRegData)
        Me.taReadKeyFromInv.Connection.ConnectionString = Me.taReadKeyFromInv.Connection.ConnectionString & ";Password=YOUR_DB_PASSWORD"
        Me.taReadKeyFromInv.Fill(Me.DsReadKeyFromInv.tblRegister)
        strKeySec = DsGetKey.tblRegData.Rows(0).Item("ProductKey")
        strInvKey = DsReadKeyFromInv.tblRegister.Rows(0).Item("ProductKey")
        ' Left and Right return the whole string when it is shorter than the requested length.
        strKey = Strings.Left(strKeySec, 21) & Strings.Right(strInvKey, 20)
        ' Only the typed key is uppercased, so a stored key that contains lowercase letters can
        ' never match.
        If UCase(txtKey.Text) = strKey Then
            rw = Me.DsGetKey.tblRegData.Rows(0)
            rw.BeginEdit()
            rw.Item("Bought") = "Bought"
            rw.Item("KeyP") = "info@vendor.example"
            rw.EndEdit()
            Me.taGetKey.Update(Me.DsGetKey.tblRegData)
            ' End terminates the process at once, so the user must start the application again.
            MsgBox("You have successfully activated the application.  Please re-login to continue.", MsgBoxStyle.Information)
            End
        Else
            MsgBox("Invalid key ! Please re-check.", MsgBoxStyle.Critical)
        End If
    End Sub
End Class
End Namespace
