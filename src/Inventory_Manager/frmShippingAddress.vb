' Lets the user view and edit three shipping-address lines held in shared variables: loading
' copies the variables into the text boxes, and OK copies the boxes back before closing.
Namespace Inventory_Manager
Public Class frmShippingAddress

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' Edits reach the shared variables only through OK, so closing the form any other way
        ' leaves the stored address unchanged.
        vrShippingAddress1 = txtShAdd1.Text
        vrShippingAddress2 = txtShAdd2.Text
        vrShippingAddress3 = txtShAdd3.Text
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub frmShippingAddress_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtShAdd1.Text = vrShippingAddress1
        txtShAdd2.Text = vrShippingAddress2
        txtShAdd3.Text = vrShippingAddress3

    End Sub

End Class
End Namespace
