' Shows a vendor reminder message and vendor ID read from shared variables on load, and Close
' closes and disposes the form.
Namespace Inventory_Manager
Public Class frmShowReminderVendor

    ''' <summary>
    ''' The handler's name differs from the form's, but Handles MyBase.Load ties it to this form's
    ''' Load event.
    ''' </summary>
    Private Sub frmShowReminderPO_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblMessage.Text = vrReminderVendorPO
        lblVendorID.Text = "Vendor ID: " & vrVendorIDPublic
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
        Me.Dispose()
    End Sub
End Class
End Namespace
