' Lists a chosen vendor's payables in a grid with totals and sends those totals to a report viewer
' form for printing. Choosing a vendor in the combo box runs Loader. Loader fills the payables
' table for that vendor and copies each row into the grid. It also sums the amounts, payments and
' balances into form fields, which cmdPrint_Click later passes as report parameters. Each
' activation, including the return from the payment details dialog, reruns LoaderNoMsg so edits
' show up. Clicking or double-clicking a row stores its reference in vrRefNoForPaymentMade for the
' payment details form.
Imports Microsoft.Reporting.WinForms

Namespace Inventory_Manager
Public Class frmPayables
    ''' <summary>
    ''' d is the row index used by every loop in the form, and each loop resets it to 0 before
    ''' starting.
    ''' </summary>
    Dim d As Integer = 0
    ''' <summary>
    ''' These running totals are left from the last load and are read by cmdPrint_Click, so printing
    ''' reflects whatever vendor was last loaded.
    ''' </summary>
    Dim vrTotalAmnt, vrAmntRec, vrBalance As Double
    ''' <summary>
    ''' vrCrn ends up holding the currency of the last row read, so the total labels show one
    ''' currency even if rows differ.
    ''' </summary>
    Dim vrCrn As String
    Private Sub cmbBuyer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBName.SelectedIndexChanged
        Loader()
        cmdPrint.Enabled = True
    End Sub
    Private Sub cmbBName_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbBName.Click
        ' The list is cleared before refilling so repeated clicks on the combo box do not add the
        ' vendor IDs again.
        cmbBName.Items.Clear()
        taLoadComboWithhBuyers.Fill(DsLoadComboWithhBuyers.tblVendors)
        d = 0
        Do Until DsLoadComboWithhBuyers.tblVendors.Rows.Count <= d
            cmbBName.Items.Add(DsLoadComboWithhBuyers.tblVendors.Rows(d).Item("VendorID"))
            d = d + 1
        Loop
    End Sub
    Private Sub Loader()
        Dim vrBal As Double
        Try
            d = 0
            vrTotalAmnt = 0
            vrAmntRec = 0
            vrBalance = 0
            taGetPAStatus.Fill(DsGetPAStatus.tblPayables, cmbBName.Text)
            ' The vendor ID is also stored in vrVendIDForPARep for the report.
            vrVendIDForPARep = cmbBName.Text
            If DsGetPAStatus.tblPayables.Rows.Count > 0 Then
                ' Resetting RowCount to 0 first drops every old row, so no values from the
                ' previous vendor remain before the grid is resized to the new row count.
                dgvPayments.RowCount = 0
                dgvPayments.RowCount = DsGetPAStatus.tblPayables.Rows.Count
                Do Until DsGetPAStatus.tblPayables.Rows.Count <= d
                    dgvPayments(0, d).Value = DsGetPAStatus.tblPayables.Rows(d).Item("Reference")
                    dgvPayments(1, d).Value = Format(CDate(DsGetPAStatus.tblPayables.Rows(d).Item("RefDate")), "dd-MMM-yyyy")
                    dgvPayments(2, d).Value = DsGetPAStatus.tblPayables.Rows(d).Item("Currency")
                    vrCrn = DsGetPAStatus.tblPayables.Rows(d).Item("Currency")
                    dgvPayments(3, d).Value = Format(CDbl(DsGetPAStatus.tblPayables.Rows(d).Item("Amount")), "######0.00")
                    dgvPayments(4, d).Value = Format(CDbl(DsGetPAStatus.tblPayables.Rows(d).Item("Paid")), "######0.00")
                    ' The row balance is computed from the formatted grid text rather than from
                    ' the table, for example "150.00" minus "40.50" gives 109.50. LoaderNoMsg
                    ' instead reads the Balance column.
                    vrBal = CDbl(dgvPayments(3, d).Value) - CDbl(dgvPayments(4, d).Value)
                    dgvPayments(5, d).Value = Format(vrBal, "######0.00")
                    vrTotalAmnt = vrTotalAmnt + CDbl(DsGetPAStatus.tblPayables.Rows(d).Item("Amount"))
                    vrAmntRec = vrAmntRec + CDbl(DsGetPAStatus.tblPayables.Rows(d).Item("Paid"))
                    vrBalance = vrBalance + vrBal
                    d = d + 1
                Loop
                lblTotal.Text = "Total Value: " & vrCrn & "  " & Format(vrTotalAmnt, "######0.00")
                lblRec.Text = "Total Paid: " & vrCrn & "  " & Format(vrAmntRec, "######0.00")
                lblBal.Text = "Balance Due: " & vrCrn & "  " & Format(vrBalance, "######0.00")
                ' Setting the first row to unselected means no row appears chosen until the user
                ' clicks one.
                dgvPayments.Rows(0).Selected = False
            Else
                dgvPayments.RowCount = 0
                ' The warning appears only when some vendor text is entered, so an empty combo box
                ' clears the grid without a message.
                If Len(cmbBName.Text) > 0 Then MsgBox("Record not found for the given vendor!", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' This runs on every activation and on the return from the payment details dialog, so the
    ''' grid picks up changes. It shows no message, so activating the form with no vendor chosen
    ''' stays quiet.
    ''' </summary>
    Private Sub LoaderNoMsg()
        Try
            d = 0
            vrTotalAmnt = 0
            vrAmntRec = 0
            vrBalance = 0
            taGetPAStatus.Fill(DsGetPAStatus.tblPayables, cmbBName.Text)

            If DsGetPAStatus.tblPayables.Rows.Count > 0 Then
                dgvPayments.RowCount = 0
                dgvPayments.RowCount = DsGetPAStatus.tblPayables.Rows.Count
                Do Until DsGetPAStatus.tblPayables.Rows.Count <= d
                    dgvPayments(0, d).Value = DsGetPAStatus.tblPayables.Rows(d).Item("Reference")
                    dgvPayments(1, d).Value = Format(CDate(DsGetPAStatus.tblPayables.Rows(d).Item("RefDate")), "dd-MMM-yyyy")
                    dgvPayments(2, d).Value = DsGetPAStatus.tblPayables.Rows(d).Item("Currency")
                    vrCrn = DsGetPAStatus.tblPayables.Rows(d).Item("Currency")
                    dgvPayments(3, d).Value = Format(CDbl(DsGetPAStatus.tblPayables.Rows(d).Item("Amount")), "######0.00")
                    dgvPayments(4, d).Value = Format(CDbl(DsGetPAStatus.tblPayables.Rows(d).Item("Paid")), "######0.00")
                    dgvPayments(5, d).Value = Format(CDbl(DsGetPAStatus.tblPayables.Rows(d).Item("Balance")), "######0.00")
                    vrTotalAmnt = vrTotalAmnt + CDbl(DsGetPAStatus.tblPayables.Rows(d).Item("Amount"))
                    vrAmntRec = vrAmntRec + CDbl(DsGetPAStatus.tblPayables.Rows(d).Item("Paid"))
                    ' Here the balance is total amount minus total paid after each row, rather
                    ' than a sum of the row Balance values shown in the grid.
                    vrBalance = vrTotalAmnt - vrAmntRec
                    d = d + 1
                Loop
                lblTotal.Text = "Total Value: " & vrCrn & "  " & Format(vrTotalAmnt, "######0.00")
                lblRec.Text = "Total Paid: " & vrCrn & "  " & Format(vrAmntRec, "######0.00")
                lblBal.Text = "Balance Due: " & vrCrn & "  " & Format(vrBalance, "######0.00")
                dgvPayments.Rows(0).Selected = False
            Else
                ' With no rows found the grid is emptied, but the labels and totals keep the
                ' values from the previous load.
                dgvPayments.RowCount = 0
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub dgvPayments_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvPayments.CellEnter
    End Sub
    Private Sub dgvPayments_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvPayments.Click
        Try
            ' If no row is current, the exception is swallowed and the previously stored reference
            ' stays.
            vrRefNoForPaymentMade = dgvPayments(0, dgvPayments.CurrentRow.Index).Value
        Catch ex As Exception

        End Try
    End Sub
    Private Sub dgvPayments_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvPayments.DoubleClick
        Try
            ' These flags are set before the dialog opens so it can read them, and
            ' vrRefPaymentMadeLoadCall is set back to 0 once the dialog closes.
            vrCallFromPA = 1
            vrRefPaymentMadeLoadCall = 1
            vrRefNoForPaymentMade = dgvPayments(0, dgvPayments.CurrentRow.Index).Value
            frmPaymentsMade.ShowDialog()
            ' Without a window manager Mono raises no Activated when the dialog closes.
            frmRepAmntRA_Activated(Me, EventArgs.Empty)
            vrRefPaymentMadeLoadCall = 0
            vrCallFromPA = 1
        Catch ex As Exception

        End Try
    End Sub
    Private Sub frmRepAmntRA_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Activation reloads with the vendor text currently in the combo box, and an empty or
        ' unknown vendor just empties the grid.
        LoaderNoMsg()
    End Sub
    Private Sub frmRepAmntRA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        cmbBName.Items.Clear()
    End Sub
    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        ' Each parameter is set in its own SetParameters call, and both "PTesting" and "rpTotal"
        ' receive the same total amount.
        Dim param1 As New Microsoft.Reporting.WinForms.ReportParameter("PTesting", vrTotalAmnt)
        frmPrintRepPA.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {param1})
        Dim param2 As New Microsoft.Reporting.WinForms.ReportParameter("rpTotal", vrTotalAmnt)
        frmPrintRepPA.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {param2})
        Dim param3 As New Microsoft.Reporting.WinForms.ReportParameter("rpPaid", vrAmntRec)
        frmPrintRepPA.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {param3})
        Dim param4 As New Microsoft.Reporting.WinForms.ReportParameter("rpBal", vrBalance)
        frmPrintRepPA.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {param4})
        ' The form is hidden while the report dialog is modal, then closed and disposed once it
        ' returns, so it is not reused after printing.
        Me.Hide()
        frmPrintRepPA.ShowDialog()
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub dgvPayments_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvPayments.CellContentClick

    End Sub
End Class
End Namespace
