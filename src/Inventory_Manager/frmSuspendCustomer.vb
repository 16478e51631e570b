Namespace Inventory_Manager
Public Class frmSuspendCustomer
    ''' <summary>
    ''' Row index for the load loop; it is reset to 0 after the loop so that a later load starts
    ''' again at the first row.
    ''' </summary>
    Dim n As Integer = 0
    Dim vrAddressCombined As String
    ''' <summary>
    ''' Row index for the save loop; it is reset to 0 after Update in the same way.
    ''' </summary>
    Dim r As Integer = 0
    Private Sub frmSuspendCustomer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        taGetCustomers.Fill(DsGetCustomers.tblCustomer)
        taGetCustomers.Fill(DsGetCustomers.tblCustomer)

        ' Each grid row keeps its table row in Tag, and the click handler writes back through that
        ' Tag, so grid rows may be sorted.
        dgvSuspendCustomers.RowCount = DsGetCustomers.tblCustomer.Rows.Count
        While DsGetCustomers.tblCustomer.Rows.Count > n
            ' Joins the three billing address parts with single spaces, so "1 High St", "Flat 2"
            ' and "Leeds" become "1 High St Flat 2 Leeds".
            vrAddressCombined = (DsGetCustomers.tblCustomer.Rows(n)("BAddress1") + " " + DsGetCustomers.tblCustomer.Rows(n)("BAddress2") + " " + DsGetCustomers.tblCustomer.Rows(n)("BAddress3"))
            dgvSuspendCustomers.Item(0, n).Value = DsGetCustomers.tblCustomer.Rows(n).Item(0)
            dgvSuspendCustomers.Rows(n).Tag = DsGetCustomers.tblCustomer.Rows(n)
            dgvSuspendCustomers.Item(1, n).Value = vrAddressCombined
            dgvSuspendCustomers.Item(2, n).Value = DsGetCustomers.tblCustomer.Rows(n).Item(2)
            ' Only the exact value "Yes" ticks the suspend box; any other value leaves column 3
            ' unset.
            If DsGetCustomers.tblCustomer.Rows(n)("HoldSales") = "Yes" Then
                dgvSuspendCustomers.Item(3, n).Value = True
            End If
            n += 1
        End While
        n = 0
    End Sub

    Private Sub cmdSuspendSelected_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSuspendSelected.Click
        While DsGetCustomers.tblCustomer.Rows.Count > r
            With CType(dgvSuspendCustomers.Rows(r).Tag, System.Data.DataRow)
                .BeginEdit()
                ' A ticked box writes "Yes" and every other value writes "No", so each row's
                ' HoldSales is rewritten whether or not the user changed it.
                If dgvSuspendCustomers.Rows(r).Cells("chkSuspend").Value = True Then
                    .Item("HoldSales") = "Yes"
                Else
                    .Item("HoldSales") = "No"
                End If
                .EndEdit()
            End With
            r += 1
        End While

        taGetCustomers.Update(DsGetCustomers.tblCustomer)
        r = 0
        ' Closes the form once the changes have been sent through the adapter.
        Me.Dispose()
    End Sub
End Class
End Namespace
