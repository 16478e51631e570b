Namespace Inventory_Manager
Public Class frmAbout

    Private Sub frmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The label shows the application's assembly version, formatted by Version.ToString with
        ' all of its components.
        lblVersion.Text = "Version " & My.Application.Info.Version.ToString
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' The form is disposed straight after closing, so this instance is not kept for another
        ' showing.
        Me.Close()
        Me.Dispose()
    End Sub
End Class
End Namespace
