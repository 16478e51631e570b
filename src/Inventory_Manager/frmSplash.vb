Namespace Inventory_Manager
Public Class frmSplash

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Disposing the form also disposes Timer1 through its component container, so this tick
        ' runs once, four seconds after Load.
        ' Under Mono a form that disposes itself before ShowDialog hangs, so the splash hides
        ' and stops its timer, and is disposed when the menu closes.
        Me.Timer1.Stop()
        Me.Hide()
        frmMenu.ShowDialog()
        Me.Dispose()
    End Sub

    Private Sub frmSplash_Load(sender As Object, e As EventArgs) Handles Me.Load
        lblName.Text = "This product is licensed to: " & vrRegName

        If vrBought = "info@vendor.example" Then
            lblProductKey.Text = "This is a licensed product: purchased under copy right laws"
        Else
            lblProductKey.Text = "This is a trial version: validation is pending."
        End If

        Me.Timer1.Start()
    End Sub

End Class
End Namespace
