' Shows a customer reminder message and the customer ID, both read from shared variables when the
' form loads, and Close closes and disposes the form.
Namespace Inventory_Manager
Public Class frmShowReminderCustomer

    Private Sub frmShowReminderCustomer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        lblMessage.Text = vrReminderBuyerInv
        ' The ID is shown as read, so an empty value leaves only the label prefix.
        lblCustomerID.Text = "Customer ID: " & vrCustomerIDPublic
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

End Class
End Namespace
