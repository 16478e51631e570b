Imports System.Data.SqlServerCe
Namespace Inventory_Manager
''' <summary>
''' Pays a vendor against one payable (a PO number or "Direct Purchase-" reference): each payment
''' is a tblPaymentsMade row, and the tblPayables row gets its Paid, Balance, PaymentDate and
''' PaymentRef updated. From frmPayables (vrRefPaymentMadeLoadCall = 1) the reference comes in
''' vrRefNoForPaymentMade.
''' </summary>
Public Class frmPaymentsMade

    Private Sub frmPaymentsMade_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer = 0
        dpkPaidDate.Value = Today.Date
        taPaymentSummary.Fill(DsPaymentSummary.tblPayables)
        ' Several payable rows can share one Reference; the Contains test keeps each reference in
        ' the list only once.
        While DsPaymentSummary.tblPayables.Rows.Count > i
            If Not cmbRefNo.Items.Contains(DsPaymentSummary.tblPayables.Rows(i).Item("Reference")) Then
                cmbRefNo.Items.Add(DsPaymentSummary.tblPayables.Rows(i).Item("Reference"))
            End If
            i += 1
        End While
        ' The reference is set as text and Loader is called directly, and the combo is locked so
        ' the payable cannot be switched.
        If vrRefPaymentMadeLoadCall = 1 Then
            cmbRefNo.Text = vrRefNoForPaymentMade
            cmbRefNo.Enabled = False
            Loader()
        End If
    End Sub

    Private Sub cmbRefNo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbRefNo.SelectedIndexChanged
        Loader()
    End Sub

    Private Sub Loader()
        Dim i As Integer = 0
        ' Loader rebuilds the labels and the history grid from the database each time. With no
        ' matching payable, Save is disabled, so no payment can go against an unknown reference.
        dgvPayments.Rows.Clear()
        taGetTotalFigures.Fill(DsGetTotalFigures.tblPayables, cmbRefNo.Text)
        If DsGetTotalFigures.tblPayables.Rows.Count = 0 Then
            cmdSave.Enabled = False
            Exit Sub
        End If
        ' Only the first payable row for the reference is shown and, in cmdSave_Click, updated.
        With DsGetTotalFigures.tblPayables.Rows(0)
            lblVendorID.Text = "Vendor ID: " & .Item("Vendor")
            lblAmount.Text = "Amount: " & .Item("Currency") & " " & Format(Val(.Item("Amount")), "########0.00")
            lblPaid.Text = "Paid: " & Format(Val(.Item("Paid")), "########0.00")
            lblBalance.Text = "Balance: " & Format(Val(.Item("Balance")), "########0.00")
        End With
        taPaymentMadeAC.Fill(DsPaymentMadeAC.tblPaymentsMade, cmbRefNo.Text)
        ' Grid row i always matches data row i, because the grid was cleared at the top.
        While DsPaymentMadeAC.tblPaymentsMade.Rows.Count > i
            With DsPaymentMadeAC.tblPaymentsMade.Rows(i)
                dgvPayments.Rows.Add()
                dgvPayments.Item(0, i).Value = Format(.Item("PaidDate"), "dd-MMM-yyyy")
                dgvPayments.Item(1, i).Value = .Item("Paid")
                dgvPayments.Item(2, i).Value = .Item("Mode")
                dgvPayments.Item(3, i).Value = .Item("Bank")
                dgvPayments.Item(4, i).Value = .Item("PaidBy")
                dgvPayments.Item(5, i).Value = .Item("Balance")
            End With
            i += 1
        End While
        cmdSave.Enabled = True
    End Sub

    ''' <summary>
    ''' A payment of 40 against a balance of 110 leaves 70, in both the new payment row and the
    ''' payable.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Dim vrNewBalance As Double
        Dim NewPaymentRow As DataRow
        ' The figures are read again right after this check, so the new balance comes from the
        ' stored Balance and not from the label on screen.
        If Not IsNumeric(txtPaid.Text) Then
            MsgBox("Amount paid must be a numeric value only", MsgBoxStyle.Critical)
            txtPaid.Focus()
            Exit Sub
        End If
        taGetTotalFigures.Fill(DsGetTotalFigures.tblPayables, cmbRefNo.Text)
        If DsGetTotalFigures.tblPayables.Rows.Count = 0 Then Exit Sub

        With DsGetTotalFigures.tblPayables.Rows(0)
            ' One new balance is computed and written to both the payment row and the payable, so
            ' the two stay equal.
            vrNewBalance = Val(.Item("Balance")) - Val(txtPaid.Text)
            NewPaymentRow = DsPaymentMadeAC.tblPaymentsMade.NewRow
            NewPaymentRow.Item("RefNo") = cmbRefNo.Text
            NewPaymentRow.Item("RefDate") = .Item("RefDate")
            ' Paid is stored as the text typed, while Balance is stored as the computed number.
            NewPaymentRow.Item("Paid") = txtPaid.Text
            NewPaymentRow.Item("PaidBy") = vrLoginName
            NewPaymentRow.Item("PaidDate") = dpkPaidDate.Value.Date
            NewPaymentRow.Item("Currency") = .Item("Currency")
            NewPaymentRow.Item("Mode") = cmbMode.Text
            NewPaymentRow.Item("Bank") = txtBank.Text
            NewPaymentRow.Item("VendorID") = .Item("Vendor")
            NewPaymentRow.Item("Balance") = vrNewBalance
            NewPaymentRow.Item("TotalValue") = .Item("Amount")
            DsPaymentMadeAC.tblPaymentsMade.Rows.Add(NewPaymentRow)
            ' The payment row is written before the payable is changed. If the second update
            ' fails, the payment is already on record.
            taPaymentMadeAC.Update(DsPaymentMadeAC.tblPaymentsMade)

            .BeginEdit()
            ' Paid accumulates. Example: Paid 50 plus a payment of 40 becomes 90.
            .Item("Paid") = Val(.Item("Paid")) + Val(txtPaid.Text)
            .Item("Balance") = vrNewBalance
            .Item("PaymentDate") = dpkPaidDate.Value.Date
            .Item("PaymentRef") = txtPaymentRef.Text
            .EndEdit()
            taGetTotalFigures.Update(DsGetTotalFigures.tblPayables)
        End With

        ' The inputs are cleared and Loader runs again, so the new payment shows in the grid.
        ' Unlike frmPaymentReceived, the form stays open for the next payment.
        txtPaid.Clear()
        txtBank.Clear()
        txtPaymentRef.Clear()
        Loader()
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

End Class
End Namespace
