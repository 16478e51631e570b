' Collects the criteria for an invoice list or a sales report and passes them to the list through
' shared variables rather than parameters. Load fills the customer combo and the invoice data.
' Each radio button's CheckedChanged handler records a criterion code in vrCriteriaInvoice and
' enables only the inputs that criterion uses, while the checkbox sets vrShowClosedAlso.
' cmdShow_Click appends the closed flag to the code, copies the inputs and opens frmViewInvoices
' modally. vrCallForSalesReport must be set before this form loads, since Load reads it.
Imports System.Data.SqlServerCe
Namespace Inventory_Manager
Public Class frmInvoiceCriteria

    Private Sub frmInvoiceCriteria_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer = 0

        'Fill Customer ID in Combo Box
        Me.TblCustomerTableAdapter.Fill(Me.DbMasterDataSet1.tblCustomer)
        ' "Cash Sales" is always item 0, ahead of the customer IDs, so with an empty customer
        ' table it is the only entry.
        cmbCustomerID.Items.Add("Cash Sales")
        While DbMasterDataSet1.tblCustomer.Rows.Count > i
            cmbCustomerID.Items.Add(DbMasterDataSet1.tblCustomer.Rows(i).Item("CustomerID"))
            i = i + 1
        End While

        'Fill Invoice Numbers in Combo Box
        Me.TblInvSummaryTableAdapter.Fill(Me.DbInvoicesDataSet.tblInvSummary)

        'Variables Initialization
        vrCriteriaInvoice = "A"     'For All
        vrShowClosedAlso = 0        'Not to show closed invoices

        'If this form is called for Sales Reports
        If vrCallForSalesReport = 1 Then
            rbInvoiceNo.Enabled = False
            Me.GroupBox1.Text = "View Sales Report For"
            ' Sales reports always include closed invoices, and hiding the checkbox keeps the user
            ' from changing that; disabling rbInvoiceNo also stops its handler from unchecking the
            ' box.
            vrShowClosedAlso = 1
            chkShowClosedAlso.Visible = False
        End If
    End Sub

    Private Sub rbSelectedVendor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbSelectedCustomers.CheckedChanged
        If rbSelectedCustomers.Checked = True Then
            vrCriteriaInvoice = "SV"
            cmbCustomerID.Enabled = True
        Else
            cmbCustomerID.Enabled = False
        End If
    End Sub
    
    Private Sub rbAllBWDates_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbAllBWDates.CheckedChanged
        If rbAllBWDates.Checked = True Then
            vrCriteriaInvoice = "ABD"
            dpkFrom.Enabled = True
            ' Both pickers reset to today each time this criterion is chosen, so the default range
            ' covers a single day.
            dpkFrom.Value = DateTime.Today
            dpkTo.Enabled = True
            dpkTo.Value = DateTime.Today

            cmbCustomerID.Enabled = False
            cmbInvoiceNo.Enabled = False
        Else
            dpkFrom.Enabled = False
            dpkTo.Enabled = False
        End If
    End Sub

    Private Sub rbSelectedBWDates_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbSelectedBWDates.CheckedChanged
        If rbSelectedBWDates.Checked = True Then
            vrCriteriaInvoice = "SVBD"
            cmbCustomerID.Enabled = True
            dpkFrom.Enabled = True
            dpkFrom.Value = DateTime.Today
            dpkTo.Enabled = True
            dpkTo.Value = DateTime.Today
            cmbInvoiceNo.Enabled = False
        Else
            dpkFrom.Enabled = False
            dpkTo.Enabled = False
            cmbCustomerID.Enabled = False
        End If
    End Sub

    Private Sub chkShowClosedAlso_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkShowClosedAlso.CheckedChanged
        If chkShowClosedAlso.CheckState = CheckState.Checked Then
            vrShowClosedAlso = 1
        Else
            vrShowClosedAlso = 0
        End If
    End Sub


    Private Sub cmdShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdShow.Click

        ' The 0/1 flag is appended as text: with closed invoices shown, "SVBD" becomes "SVBD1",
        ' and an untouched form sends "A0".
        vrCriteriaInvoice = vrCriteriaInvoice & vrShowClosedAlso
        vrVendorCallFromPOorInv = cmbCustomerID.Text
        vrFromDateInvoiceView = dpkFrom.Value
        vrToDateInvoiceView = dpkTo.Value
        vrInvNoWrite = cmbInvoiceNo.Text
        ' This value can be "Cash Sales", the item added on load, rather than a customer ID.
        vrCustomerIDViewInvoice = cmbCustomerID.Text
        vrIndicatorHeader = vrCriteriaInvoice ' to remember the type of criteria for view in Data Grid 13 Dec 2007

        ' Every choice is copied into the shared variables above, so the invoice list reads them
        ' while this form is hidden; closed first, under Mono it would end the list at once.
        Hide()
        frmViewInvoices.ShowDialog()
        ' Runs only after the invoice list closes, so this criteria form is released once the list
        ' is finished with the shared values.
        Close()
        Dispose()


    End Sub

    Private Sub rbPONo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbInvoiceNo.CheckedChanged
        If rbInvoiceNo.Checked = True Then
            vrInvNoWrite = cmbInvoiceNo.Text
            vrCriteriaInvoice = "InvNO"

            'For the Show Invoice after Save
            chkShowClosedAlso.CheckState = CheckState.Unchecked
            chkShowClosedAlso.Enabled = False
            cmbInvoiceNo.Enabled = True
            cmbCustomerID.Enabled = False
        Else
            ' The checkbox is enabled again for every other criterion, since only a lookup by
            ' invoice number forces it off.
            chkShowClosedAlso.Enabled = True
        End If
    End Sub

    Private Sub rbAllInvoices_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbAllInvoices.CheckedChanged
        If rbAllInvoices.Checked = True Then
            vrCriteriaInvoice = "A"
            cmbCustomerID.Enabled = False
            cmbInvoiceNo.Enabled = False
            dpkFrom.Enabled = False
            dpkTo.Enabled = False

        Else
            ' Leaving "all invoices" re-enables every input, and the other handlers disable
            ' whatever their criterion doesn't use.
            cmbCustomerID.Enabled = True
            cmbInvoiceNo.Enabled = True
            dpkFrom.Enabled = True
            dpkTo.Enabled = True
        End If
    End Sub

End Class
End Namespace
