' Collects purchase-order filter choices into shared mdlVariables fields, then opens frmViewPOs to
' show the matching orders. Load fills the PO and vendor lists and resets the criteria code to "A"
' and the closed flag to 0. Each radio handler sets vrCriteriaPO to its own code and enables the
' inputs that option uses, while the checkbox sets vrShowClosedAlso. cmdShow combines the code and
' flag, copies the current inputs into shared fields, and hands control to the viewer.
Namespace Inventory_Manager
Public Class frmCriteriaPO

    Private Sub frmCriteriaPO_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TblPOSummaryTableAdapter.Fill(Me.DbPOsDataSet.tblPOSummary)
        Me.TblVendorsTableAdapter.Fill(Me.DsGetVendorsViewPO.tblVendors)
        ' These module-level values outlive the form, so they are reset here to keep earlier
        ' criteria from carrying over.
        mdlVariables.vrCriteriaPO = "A"
        mdlVariables.vrShowClosedAlso = 0
    End Sub

    Private Sub rbSelectedVendor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbSelectedVendor.CheckedChanged

        ' Unchecking leaves vrCriteriaPO alone, because the newly checked option's handler sets
        ' its own code.
        If rbSelectedVendor.Checked = True Then
            mdlVariables.vrCriteriaPO = "SV"
            cmbVendorID.Enabled = True
        Else
            cmbVendorID.Enabled = False
        End If

    End Sub

    Private Sub rbAllBWDates_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbAllBWDates.CheckedChanged
        If rbAllBWDates.Checked = True Then
            mdlVariables.vrCriteriaPO = "ABD"
            dpkFrom.Enabled = True
            ' Both dates reset to today each time this option is chosen, so the range starts as a
            ' single day.
            dpkFrom.Value = Today
            dpkTo.Enabled = True
            dpkTo.Value = Today
            cmbVendorID.Enabled = False
            cmbPONo.Enabled = False
            
        Else
            dpkFrom.Enabled = False
            dpkTo.Enabled = False
            
        End If
    End Sub

    Private Sub rbSelectedBWDates_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbSelectedBWDates.CheckedChanged
        If rbSelectedBWDates.Checked = True Then
            mdlVariables.vrCriteriaPO = "SVBD"
            cmbVendorID.Enabled = True
            dpkFrom.Enabled = True
            dpkFrom.Value = Today
            dpkTo.Enabled = True
            dpkTo.Value = Today
            cmbPONo.Enabled = False
        Else
            dpkFrom.Enabled = False
            dpkTo.Enabled = False
            cmbVendorID.Enabled = False
        End If
    End Sub

    Private Sub chkShowClosedAlso_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkShowClosedAlso.CheckedChanged
        If chkShowClosedAlso.CheckState = CheckState.Checked Then
            mdlVariables.vrShowClosedAlso = 1
        Else
            mdlVariables.vrShowClosedAlso = 0

        End If
    End Sub

    Private Sub cmdShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdShow.Click

        ' The closed flag is appended as a digit, so "SVBD" with closed POs included becomes
        ' "SVBD1".
        mdlVariables.vrCriteriaPO = mdlVariables.vrCriteriaPO & CStr(mdlVariables.vrShowClosedAlso)
        mdlVariables.vrVendorCallFromPOorInv = Me.cmbVendorID.Text
        ' CStr formats the dates in the current culture.
        mdlVariables.vrFromDatePOView = CStr(Me.dpkFrom.Value)
        mdlVariables.vrToDatePOView = CStr(Me.dpkTo.Value)
        mdlVariables.vrPONoWrite = Me.cmbPONo.Text
        mdlVariables.vrVendorIDViewPO = Me.cmbVendorID.Text
        ' ShowDialog blocks, so Close and Dispose run only after the viewer form is closed.
        Me.Hide()
        My.Forms.frmViewPOs.ShowDialog()
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub rbPONo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbPONo.CheckedChanged
        If rbPONo.Checked = True Then
            mdlVariables.vrPONoWrite = Me.cmbPONo.Text
            mdlVariables.vrCriteriaPO = "PONO"
            ' Unchecking fires the checkbox handler, which sets the flag to 0, so a PO-number
            ' search always ends up as "PONO0".
            chkShowClosedAlso.CheckState = CheckState.Unchecked
            chkShowClosedAlso.Enabled = False
            cmbPONo.Enabled = True
            cmbVendorID.Enabled = False

        Else
            chkShowClosedAlso.Enabled = True
        End If
    End Sub

    Private Sub rbAllPOs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbAllPOs.CheckedChanged
        If rbAllPOs.Checked = True Then
            mdlVariables.vrCriteriaPO = "A"
            cmbVendorID.Enabled = False
            cmbPONo.Enabled = False
            dpkFrom.Enabled = False
            dpkTo.Enabled = False
        Else
            ' Leaving all-POs re-enables all four inputs at once.
            cmbVendorID.Enabled = True
            cmbPONo.Enabled = True
            dpkFrom.Enabled = True
            dpkTo.Enabled = True
        End If
    End Sub
End Class
End Namespace
