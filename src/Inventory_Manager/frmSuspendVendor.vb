' Shows vendor rows in a grid, ticking a box where HoldBuying is Yes, and keeps each table row in
' its grid row's Tag. Clicking the button writes every box back as Yes or No, saves the table
' through the adapter and closes the form. The field counters n and r are reset to zero after
' their loops.
Namespace Inventory_Manager
Public Class frmSuspendVendor
    Dim n As Integer = 0
    Dim vrAddressCombined As String
    Private Sub frmSuspendVendor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        taSuspendVendor.Fill(DsSuspendVendor.tblVendors)
        ' Sizing the grid first creates the rows that the loop then fills by index.
        dgvSuspendVendor.RowCount = DsSuspendVendor.tblVendors.Rows.Count
        While DsSuspendVendor.tblVendors.Rows.Count > n
            ' Four address parts join with single spaces, so "1 Main St", "Apt 2" and two empty
            ' parts give "1 Main St Apt 2  ".
            vrAddressCombined = DsSuspendVendor.tblVendors.Rows(n)("Address1") + " " + DsSuspendVendor.tblVendors.Rows(n)("Address2") + " " + DsSuspendVendor.tblVendors.Rows(n)("Address3") + " " + DsSuspendVendor.tblVendors.Rows(n)("Address4")
            dgvSuspendVendor.Item(0, n).Value = DsSuspendVendor.tblVendors.Rows(n)(1)
            dgvSuspendVendor.Rows(n).Tag = DsSuspendVendor.tblVendors.Rows(n)
            dgvSuspendVendor.Item(1, n).Value = vrAddressCombined
            dgvSuspendVendor.Item(2, n).Value = DsSuspendVendor.tblVendors.Rows(n)(2)
            ' Only Yes ticks the box; any other value leaves it unset, and saving turns that into
            ' No.
            If (DsSuspendVendor.tblVendors.Rows(n)("HoldBuying") = "Yes") Then
                dgvSuspendVendor.Item(3, n).Value = True
            End If
            n += 1
        End While
        n = 0
    End Sub
    Dim r As Integer = 0

    Private Sub cmdSuspendSelected_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSuspendSelected.Click
        While DsSuspendVendor.tblVendors.Rows.Count > r
            With CType(dgvSuspendVendor.Rows(r).Tag, System.Data.DataRow)
                .BeginEdit()
                ' Grid row r writes back to the table row kept in its Tag, so the grid may be
                ' sorted; any cell not True is saved as No.
                If dgvSuspendVendor.Rows(r).Cells("chkSuspend").Value = True Then
                    .Item("HoldBuying") = "Yes"
                Else : .Item("HoldBuying") = "No"
                End If
                .EndEdit()
            End With
            r += 1
        End While
        ' Pushes the edited HoldBuying values back to the database before the form is disposed.
        taSuspendVendor.Update(DsSuspendVendor.tblVendors)
        r = 0
        Me.Dispose()
    End Sub
End Class
End Namespace
