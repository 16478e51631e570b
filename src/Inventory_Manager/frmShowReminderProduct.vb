' Shows a product reminder and product ID taken from shared variables, choosing between the
' purchase-order set and the invoice set by whether an invoice form is open.
Namespace Inventory_Manager
Public Class frmShowReminderProduct

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub frmShowReminderProduct_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The purchase-order values are written first as the default and are overwritten below
        ' whenever any frmInvoices instance is open, whichever form opened this one.
        lblProductID.Text = "Product ID: " & vrProductIDPublic
        lblMessageProduct.Text = vrReminderProductPO
        ' The invoice form's product pick comes back under the *Inv names.
        If Application.OpenForms.OfType(Of frmInvoices)().Any() Then
            lblProductID.Text = "Product ID: " & vrProductIDPublicInv
            lblMessageProduct.Text = vrReminderProductInv
        End If

    End Sub
End Class
End Namespace
