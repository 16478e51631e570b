Namespace Inventory_Manager
''' <summary>
''' Lists tblPOSummary by the criteria code that frmCriteriaPO leaves in vrCriteriaPO: A (all), SV
''' (one vendor), ABD (all between dates), SVBD (one vendor between dates), PONO (one PO), each
''' followed by 0 (open only) or 1 (closed ones too). From Edit > Purchase Order (vrPOEditCall = 1)
''' the selected PO opens in frmPurchaseOrder.
''' </summary>
Public Class frmViewPOs

    Private Sub frmViewPOs_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both dates are read and stripped of their time part up front, whatever the criteria
        ' code, and serve both the queries and the heading.
        Dim vrFrom, vrTo As Date
        vrFrom = CDate(vrFromDatePOView).Date
        vrTo = CDate(vrToDatePOView).Date

        ' The four date codes use queries that already filter by range, with "Closed" passed to
        ' the open-only ones. ListLoader still reapplies its checks, which for SVBD codes repeats
        ' the vendor match.
        Select Case vrCriteriaPO
            Case "ABD0"
                taAllBetweenDTSNotClosed.Fill(DsAllBetweenDTSNotClosed.tblPOSummary, vrFrom, vrTo, "Closed")
                ListLoader(DsAllBetweenDTSNotClosed.tblPOSummary)
                lblCriteria.Text = "Open POs from " & Format(vrFrom, "dd-MMM-yyyy") & " to " & Format(vrTo, "dd-MMM-yyyy")
            Case "ABD1"
                taAllBtweenDatesAlsoClosed.Fill(DsAllBtweenDatesAlsoClosed.tblPOSummary, vrFrom, vrTo)
                ListLoader(DsAllBtweenDatesAlsoClosed.tblPOSummary)
                lblCriteria.Text = "All POs from " & Format(vrFrom, "dd-MMM-yyyy") & " to " & Format(vrTo, "dd-MMM-yyyy")
            Case "SVBD0"
                taSelectedVendorsBtwnDatesNotClosed.Fill(DsSelectedVendorsBtwnDatesNotClosed.tblPOSummary, vrVendorIDViewPO, vrFrom, vrTo, "Closed")
                ListLoader(DsSelectedVendorsBtwnDatesNotClosed.tblPOSummary)
                lblCriteria.Text = "Open POs of " & vrVendorIDViewPO & " from " & Format(vrFrom, "dd-MMM-yyyy") & " to " & Format(vrTo, "dd-MMM-yyyy")
            Case "SVBD1"
                taSelectedVendorsBtwnDatesAlsoClosed.Fill(DsSelectedVendorsBtwnDatesAlsoClosed.tblPOSummary, vrVendorIDViewPO, vrFrom, vrTo)
                ListLoader(DsSelectedVendorsBtwnDatesAlsoClosed.tblPOSummary)
                lblCriteria.Text = "All POs of " & vrVendorIDViewPO & " from " & Format(vrFrom, "dd-MMM-yyyy") & " to " & Format(vrTo, "dd-MMM-yyyy")
            Case Else
                ' A0, A1, SV0, SV1 and PONO0 read the whole summary and keep the rows that match.
                TblPOSummaryTableAdapter.Fill(DbPOsDataSet.tblPOSummary)
                ListLoader(DbPOsDataSet.tblPOSummary)
                If vrCriteriaPO = "A0" Then lblCriteria.Text = "All open POs"
                If vrCriteriaPO = "A1" Then lblCriteria.Text = "All POs"
                If vrCriteriaPO = "SV0" Then lblCriteria.Text = "Open POs of " & vrVendorIDViewPO
                If vrCriteriaPO = "SV1" Then lblCriteria.Text = "All POs of " & vrVendorIDViewPO
                If vrCriteriaPO = "PONO0" Then lblCriteria.Text = "PO No. " & vrPONoWrite
        End Select

        ' Edit is offered only when vrPOEditCall is 1; otherwise a double-click prints instead.
        cmdEdit.Visible = (vrPOEditCall = 1)
    End Sub

    Private Sub ListLoader(ByVal vrTable As DataTable)
        Dim i As Integer = 0
        Dim n As Integer = 0
        Dim vrTotal As Double = 0
        ' The grid is cleared first, so n is both the count of rows added and the index of the row
        ' just added.
        dgvPOs.Rows.Clear()
        While vrTable.Rows.Count > i
            With vrTable.Rows(i)
                ' The empty branches skip a row, and their order matters. The first test never
                ' applies to PONO0, so a PO looked up by number shows even when closed. With SV0,
                ' a Closed row is dropped by the first test and a row of another vendor by the
                ' second.
                If Microsoft.VisualBasic.Right(vrCriteriaPO, 1) = "0" And .Item("Status") = "Closed" And vrCriteriaPO <> "PONO0" Then
                ElseIf Microsoft.VisualBasic.Left(vrCriteriaPO, 2) = "SV" And .Item("VendorID") <> vrVendorIDViewPO Then
                ElseIf vrCriteriaPO = "PONO0" And .Item("PONo") <> vrPONoWrite Then
                Else
                    dgvPOs.Rows.Add()
                    dgvPOs.Item(0, n).Value = .Item("PONo")
                    dgvPOs.Item(1, n).Value = Format(.Item("PODate"), "dd-MMM-yyyy")
                    dgvPOs.Item(2, n).Value = .Item("VendorID")
                    dgvPOs.Item(3, n).Value = .Item("Status")
                    dgvPOs.Item(4, n).Value = .Item("Currency")
                    dgvPOs.Item(5, n).Value = .Item("TotalValue")
                    ' The grid shows TotalValue as stored, while Val reads it for the running
                    ' total. The footer gives count and sum, for example "3 PO(s), total value
                    ' 1250.50".
                    vrTotal = vrTotal + Val(.Item("TotalValue"))
                    n += 1
                End If
            End With
            i += 1
        End While
        lblTotal.Text = n & " PO(s), total value " & Format(vrTotal, "########0.00")
    End Sub

    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
        If dgvPOs.CurrentRow Is Nothing Then Exit Sub
        ' The PO number and flgExistingPO are both set before frmPurchaseOrder opens.
        vrPONoWrite = dgvPOs.Item(0, dgvPOs.CurrentRow.Index).Value
        flgExistingPO = 1
        ' Hidden, not disposed, while the PO is open: a dialog opened from a disposed dialog
        ' returns at once under Mono.
        Me.Hide()
        frmPurchaseOrder.ShowDialog()
        ' When the PO dialog returns, this list closes and is disposed instead of being reloaded.
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        If dgvPOs.CurrentRow Is Nothing Then Exit Sub
        vrPONoReport = dgvPOs.Item(0, dgvPOs.CurrentRow.Index).Value
        frmRepPO.ShowDialog()
    End Sub

    Private Sub dgvPOs_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvPOs.DoubleClick
        If vrPOEditCall = 1 Then
            ' Double-click reuses the button handlers, including their guard against having no
            ' current row.
            cmdEdit_Click(sender, e)
        Else
            cmdPrint_Click(sender, e)
        End If
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

End Class
End Namespace
