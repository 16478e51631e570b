' Lists a buyer's open invoices in a grid with summed totals, and hands those totals to a
' printable report. Clicking the buyer combo refills it with customer IDs, and choosing one runs
' Loader. Activation runs LoaderNoMsg, which does the same load without the not-found message.
' Both loaders reset and reuse the class-level counter and totals, which cmdPrint_Click later
' passes as report parameters, so a printout shows whatever was loaded last. Double-clicking a row
' sets shared flags and an invoice number, opens the payment dialog, then reloads.
Imports System.Data.SqlServerCe

Namespace Inventory_Manager
Public Class frmRepAmntRA

    ''' <summary>
    ''' d is a row index shared by every loop in this class. The three totals hold sums from the
    ''' most recent load. vrCrn keeps the currency of the last row read, and it becomes the prefix
    ''' of all three total labels.
    ''' </summary>
    Dim d As Integer = 0, vrTotalAmnt, vrAmntRec, vrBalance As Double, vrCrn As String
    Private Sub cmbBName_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbBName.Click

        ' Clearing first stops repeated clicks from appending duplicate IDs, and rebuilding from a
        ' fresh fill picks up customers added since the last click.
        cmbBName.Items.Clear()
        Me.taFillComboForBuyers.Fill(Me.DsFillComboForBuyers.tblCustomer)
        d = 0
        Do Until DsFillComboForBuyers.tblCustomer.Rows.Count = d
            ' Items are CustomerID values, so cmbBName.Text holds an ID, and the loaders pass that
            ' ID to the adapter as the buyer filter.
            cmbBName.Items.Add(DsFillComboForBuyers.tblCustomer.Rows(d).Item("CustomerID"))
            d = d + 1
        Loop

    End Sub

    Private Sub cmbBuyer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBName.SelectedIndexChanged

        Call Loader()
        ' Printing is enabled after any selection, even when the load found no rows, in which case
        ' the printed totals are zero.
        cmdPrint.Enabled = True

    End Sub

    ''' <summary>
    ''' Fills the grid with the buyer's rows whose status argument is "Open", formats dates and
    ''' amounts, and sums the three amount columns. For example, TotalValue rows of 100 and 50.5 in
    ''' USD give "Total Value: USD  150.50".
    ''' </summary>
    Private Sub Loader()
        'Loades records in datagrid

        d = 0 : vrTotalAmnt = 0 : vrAmntRec = 0 : vrBalance = 0

        ' Load the TableAdapter

        Me.taLoadGridPayments.Fill(Me.DsLoadGridPayments.tblInvSummary, cmbBName.Text, "Open")
        ' Only Loader records the buyer in vrCustIdForRARep; the reload on activation leaves it
        ' unchanged.
        vrCustIdForRARep = cmbBName.Text
        If DsLoadGridPayments.tblInvSummary.Rows.Count > 0 Then
            ' Setting RowCount to zero before the new count drops every old row, so no cells from
            ' a previous buyer survive.
            dgvPayments.RowCount = 0
            dgvPayments.RowCount = DsLoadGridPayments.tblInvSummary.Rows.Count
            Do Until DsLoadGridPayments.tblInvSummary.Rows.Count = d
                dgvPayments.Item(0, d).Value = DsLoadGridPayments.tblInvSummary.Rows(d).Item("InvNo")
                dgvPayments.Item(1, d).Value = Format(CDate(DsLoadGridPayments.tblInvSummary.Rows(d).Item("InvDate")), "dd-MMM-yyyy")
                dgvPayments.Item(2, d).Value = DsLoadGridPayments.tblInvSummary.Rows(d).Item("Currency")
                vrCrn = DsLoadGridPayments.tblInvSummary.Rows(d).Item("Currency")
                ' "######0.00" keeps at least one integer digit and exactly two decimals without
                ' group separators, so 1234.5 shows as "1234.50" and 0.456 as "0.46".
                dgvPayments.Item(3, d).Value = Format(CDbl(DsLoadGridPayments.tblInvSummary.Rows(d).Item("TotalValue")), "######0.00")
                dgvPayments.Item(4, d).Value = Format(CDbl(DsLoadGridPayments.tblInvSummary.Rows(d).Item("AmntRec")), "######0.00")
                dgvPayments.Item(5, d).Value = Format(CDbl(DsLoadGridPayments.tblInvSummary.Rows(d).Item("Balance")), "######0.00")
                ' Totals are summed with Val of each column value, separately from the CDbl
                ' conversion used for display.
                vrTotalAmnt = vrTotalAmnt + Val(DsLoadGridPayments.tblInvSummary.Rows(d).Item("TotalValue"))
                vrAmntRec = vrAmntRec + Val(DsLoadGridPayments.tblInvSummary.Rows(d).Item("AmntRec"))
                vrBalance = vrBalance + Val(DsLoadGridPayments.tblInvSummary.Rows(d).Item("Balance"))
                d = d + 1
            Loop
            ' All rows are summed together whatever their Currency value, and the label shows only
            ' the last row's currency.
            lblTotal.Text = "Total Value: " + vrCrn + "  " + Format(vrTotalAmnt, "######0.00")
            lblRec.Text = "Total Received: " + vrCrn + "  " + Format(vrAmntRec, "######0.00")
            lblBal.Text = "Balance Due: " + vrCrn + "  " + Format(vrBalance, "######0.00")
            ' Clears the selection the grid gives the first row by default.
            dgvPayments.Rows(0).Selected = False
        Else
            dgvPayments.RowCount = 0
            ' No rows were found, so these totals are the zeros set at the start of the method.
            lblTotal.Text = "Total Value: " + Format(vrTotalAmnt, "######0.00")
            lblRec.Text = "Total Received: " + Format(vrAmntRec, "######0.00")
            lblBal.Text = "Balance Due: " + Format(vrBalance, "######0.00")
            ' The alert appears only when some buyer text is present, so an empty combo loads
            ' silently.
            If Len(cmbBName.Text) > 0 Then
                MsgBox("Record not found for the given buyer!", MsgBoxStyle.Critical)
            End If
            Exit Sub
        End If

    End Sub
    ''' <summary>
    ''' Same load as Loader, except that it shows no not-found message and does not update
    ''' vrCustIdForRARep. It runs on activation, when no buyer may be chosen yet.
    ''' </summary>
    Private Sub LoaderNoMsg()
        'Loades records in datagrid

        d = 0 : vrTotalAmnt = 0 : vrAmntRec = 0 : vrBalance = 0

        ' Load the TableAdapter

        Me.taLoadGridPayments.Fill(Me.DsLoadGridPayments.tblInvSummary, cmbBName.Text, "Open")

        'up to tbl.rows.count is the condition
        If DsLoadGridPayments.tblInvSummary.Rows.Count > 0 Then
            dgvPayments.RowCount = 0
            dgvPayments.RowCount = DsLoadGridPayments.tblInvSummary.Rows.Count
            Do Until DsLoadGridPayments.tblInvSummary.Rows.Count = d
                dgvPayments.Item(0, d).Value = DsLoadGridPayments.tblInvSummary.Rows(d).Item("InvNo")
                dgvPayments.Item(1, d).Value = Format(CDate(DsLoadGridPayments.tblInvSummary.Rows(d).Item("InvDate")), "dd-MMM-yyyy")
                dgvPayments.Item(2, d).Value = DsLoadGridPayments.tblInvSummary.Rows(d).Item("Currency")
                vrCrn = DsLoadGridPayments.tblInvSummary.Rows(d).Item("Currency")
                dgvPayments.Item(3, d).Value = Format(CDbl(DsLoadGridPayments.tblInvSummary.Rows(d).Item("TotalValue")), "######0.00")
                dgvPayments.Item(4, d).Value = Format(CDbl(DsLoadGridPayments.tblInvSummary.Rows(d).Item("AmntRec")), "######0.00")
                dgvPayments.Item(5, d).Value = Format(CDbl(DsLoadGridPayments.tblInvSummary.Rows(d).Item("Balance")), "######0.00")
                vrTotalAmnt = vrTotalAmnt + Val(DsLoadGridPayments.tblInvSummary.Rows(d).Item("TotalValue"))
                vrAmntRec = vrAmntRec + Val(DsLoadGridPayments.tblInvSummary.Rows(d).Item("AmntRec"))
                vrBalance = vrBalance + Val(DsLoadGridPayments.tblInvSummary.Rows(d).Item("Balance"))
                d = d + 1
            Loop
            lblTotal.Text = "Total Value: " + vrCrn + "  " + Format(vrTotalAmnt, "######0.00")
            lblRec.Text = "Total Received: " + vrCrn + "  " + Format(vrAmntRec, "######0.00")
            lblBal.Text = "Balance Due: " + vrCrn + "  " + Format(vrBalance, "######0.00")
            dgvPayments.Rows(0).Selected = False
        Else
            dgvPayments.RowCount = 0
            lblTotal.Text = "Total Value: " + Format(vrTotalAmnt, "######0.00")
            lblRec.Text = "Total Received: " + Format(vrAmntRec, "######0.00")
            lblBal.Text = "Balance Due: " + Format(vrBalance, "######0.00")
            Exit Sub
        End If

    End Sub


   
    Private Sub dgvPayments_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvPayments.Click
        Try
            ' The empty Catch absorbs the failure when there is no current row, and the previous
            ' invoice number is kept.
            vrInvNoForPaymentRec = dgvPayments.Item(0, dgvPayments.CurrentRow.Index).Value
        Catch ex As Exception
        End Try
    End Sub

    Private Sub dgvPayments_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvPayments.DoubleClick
        ' Both flags are set before the dialog opens. They are reset after the Try block, so they
        ' return to zero even if opening the dialog fails.
        vrCallFromRA = 1 : vrInvPaymentLoadCall = 1
        Try
            vrInvNoForPaymentRec = dgvPayments.Item(0, dgvPayments.CurrentRow.Index).Value
            frmPaymentReceived.ShowDialog()
            ' Without a window manager Mono raises no Activated when the dialog closes.
            frmRepAmntRA_Activated(Me, EventArgs.Empty)
        Catch ex As Exception
        End Try
        vrInvPaymentLoadCall = 0
        vrCallFromRA = 0
    End Sub
    ''' <summary>
    ''' Runs on every activation and on the return from the payment dialog, so the grid and
    ''' totals show payments just entered. It uses the silent loader so that activating with no
    ''' buyer chosen shows no message.
    ''' </summary>
    Private Sub frmRepAmntRA_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Call LoaderNoMsg()
    End Sub

    Private Sub frmRepAmntRA_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'clear items here
        cmbBName.Items.Clear()
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        ' Each parameter is set with its own call, and the values are the totals from the most
        ' recent load.
        Dim rpVal As New Microsoft.Reporting.WinForms.ReportParameter("TotalVal", vrTotalAmnt)
        frmPrintRepRA.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {rpVal})
        Dim rpRec As New Microsoft.Reporting.WinForms.ReportParameter("Rec", vrAmntRec)
        frmPrintRepRA.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {rpRec})
        Dim rpBal As New Microsoft.Reporting.WinForms.ReportParameter("Bal", vrBalance)
        frmPrintRepRA.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {rpBal})
        ' The form hides while the report is shown modally, then disposes itself after the report
        ' closes, so this instance is not shown again.
        Me.Hide()
        frmPrintRepRA.ShowDialog()
        Dispose()
    End Sub

    

    Private Sub dgvPayments_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvPayments.CellContentClick

    End Sub
End Class
End Namespace
