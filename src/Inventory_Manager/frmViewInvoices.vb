Namespace Inventory_Manager
''' <summary>
''' Lists the invoice summaries picked in frmInvoiceCriteria (vrCriteriaInvoice: A, SV, ABD, SVBD
''' or InvNO, then 1 to show closed invoices too or 0 not to). A listed invoice can be edited,
''' printed or paid; in sales-report mode the list goes to tblPrintSalesReport for
''' frmRepSalesReport.
''' </summary>
Public Class frmViewInvoices
    ''' <summary>
    ''' d counts the rows placed in dgvInvoices and is also the index of the next grid row. The
    ''' three Doubles sum TotalValue, AmntRec and Balance over those rows, and vrCrn keeps the
    ''' currency of the last row listed. Loader resets all five before each fill, so a reload after
    ''' an edit or a payment starts its totals from zero.
    ''' </summary>
    Dim d As Integer = 0, vrTotalAmnt, vrAmntRec, vrBalance As Double, vrCrn As String

    Private Sub frmViewInvoices_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblHeader.Text = "Invoices"
        ' The heading follows vrIndicatorHeader, while Loader reads vrCriteriaInvoice. A value
        ' that matches no case keeps the plain "Invoices" heading set just above.
        Select Case vrIndicatorHeader
            Case "A0" : lblHeader.Text = "All Open Invoices"
            Case "A1" : lblHeader.Text = "All Invoices"
            Case "SV0" : lblHeader.Text = "Open Invoices Of " & vrCustomerIDViewInvoice
            Case "SV1" : lblHeader.Text = "All Invoices Of " & vrCustomerIDViewInvoice
            Case "ABD0" : lblHeader.Text = "Open Invoices From " & Format(CDate(vrFromDateInvoiceView), "dd-MMM-yyyy") & " To " & Format(CDate(vrToDateInvoiceView), "dd-MMM-yyyy")
            Case "ABD1" : lblHeader.Text = "All Invoices From " & Format(CDate(vrFromDateInvoiceView), "dd-MMM-yyyy") & " To " & Format(CDate(vrToDateInvoiceView), "dd-MMM-yyyy")
            Case "SVBD0" : lblHeader.Text = "Open Invoices Of " & vrCustomerIDViewInvoice & " From " & Format(CDate(vrFromDateInvoiceView), "dd-MMM-yyyy") & " To " & Format(CDate(vrToDateInvoiceView), "dd-MMM-yyyy")
            Case "SVBD1" : lblHeader.Text = "All Invoices Of " & vrCustomerIDViewInvoice & " From " & Format(CDate(vrFromDateInvoiceView), "dd-MMM-yyyy") & " To " & Format(CDate(vrToDateInvoiceView), "dd-MMM-yyyy")
            Case "InvNO0" : lblHeader.Text = "Invoice No. " & vrInvNoWrite
        End Select
        ' The sales report is printed from here; editing and payments are for the invoice view.
        cmdSalesReport.Visible = (vrCallForSalesReport = 1)
        Loader()
    End Sub

    ''' <summary>
    ''' Fills the grid for the chosen criteria. Where no query fits exactly, the nearest one is
    ''' read and its rows are sifted here.
    ''' </summary>
    Private Sub Loader()
        Dim tbl As DataTable = Nothing
        Dim vrOnlyCustomer As String = ""
        Try
            ' Each criteria code picks the nearest query: A codes read every summary, SV codes
            ' read by customer, and ABD0 and SVBD0 pass "Closed" to the query. ABD1 and SVBD1
            ' share one date-range query, so SVBD1 gets its customer filter in the loop through
            ' vrOnlyCustomer. Any other code, InvNO0 included, falls to the lookup by
            ' vrInvNoWrite.
            Select Case vrCriteriaInvoice
                Case "A0", "A1"
                    taViewInvoices.Fill(DbInvoicesDataSet3.tblInvSummary)
                    tbl = DbInvoicesDataSet3.tblInvSummary
                Case "SV0", "SV1"
                    taGetPaidData.Fill(DsGetPaidData.tblInvSummary, vrCustomerIDViewInvoice)
                    tbl = DsGetPaidData.tblInvSummary
                Case "ABD0"
                    taAllBetweenDTSNotClosedInv.Fill(DsAllBetweenDTSNotClosedInv.tblInvSummary, CDate(vrFromDateInvoiceView).Date, CDate(vrToDateInvoiceView).Date, "Closed")
                    tbl = DsAllBetweenDTSNotClosedInv.tblInvSummary
                Case "ABD1", "SVBD1"
                    taAllBtweenDatesAlsoClosedInv.Fill(DsAllBtweenDatesAlsoClosedInv.tblInvSummary, CDate(vrFromDateInvoiceView).Date, CDate(vrToDateInvoiceView).Date)
                    tbl = DsAllBtweenDatesAlsoClosedInv.tblInvSummary
                    If vrCriteriaInvoice = "SVBD1" Then vrOnlyCustomer = vrCustomerIDViewInvoice
                Case "SVBD0"
                    taSelectedCustomersBtwnDatesNotClosed.Fill(DsSelectedCustomersBtwnDatesNotClosed.tblInvSummary, vrCustomerIDViewInvoice, CDate(vrFromDateInvoiceView).Date, CDate(vrToDateInvoiceView).Date, "Closed")
                    tbl = DsSelectedCustomersBtwnDatesNotClosed.tblInvSummary
                Case Else
                    taGetDataToGrid.Fill(DsGetDataToGrid.tblInvSummary, vrInvNoWrite)
                    tbl = DsGetDataToGrid.tblInvSummary
            End Select

            d = 0 : vrTotalAmnt = 0 : vrAmntRec = 0 : vrBalance = 0 : vrCrn = ""
            dgvInvoices.RowCount = 0
            Dim r As Integer = 0
            Do Until tbl.Rows.Count = r
                ' Closed invoices are left out when the code ends in 0.
                If Not (Microsoft.VisualBasic.Right(vrCriteriaInvoice, 1) = "0" And tbl.Rows(r).Item("Status") & "" = "Closed") And (vrOnlyCustomer = "" Or tbl.Rows(r).Item("CustomerID") & "" = vrOnlyCustomer) Then
                    ' Reaching here means the row passed both tests. With A0 a Closed row is
                    ' skipped, and with SVBD1 a row whose CustomerID differs from vrOnlyCustomer
                    ' is skipped. InvNO0 also ends in 0, so a closed invoice looked up by number
                    ' is not listed. r walks the table while d advances only here, so the grid has
                    ' no gaps.
                    dgvInvoices.RowCount = d + 1
                    dgvInvoices.Item(0, d).Value = tbl.Rows(r).Item("InvNo")
                    dgvInvoices.Item(1, d).Value = Format(CDate(tbl.Rows(r).Item("InvDate")), "dd-MMM-yyyy")
                    dgvInvoices.Item(2, d).Value = tbl.Rows(r).Item("CustomerID")
                    dgvInvoices.Item(3, d).Value = tbl.Rows(r).Item("Currency")
                    vrCrn = tbl.Rows(r).Item("Currency") & ""
                    ' Val turns an empty or null amount (made text by & "") into 0. The grid shows
                    ' the amounts formatted to two decimals, while the totals add the unformatted
                    ' values.
                    dgvInvoices.Item(4, d).Value = Format(Val(tbl.Rows(r).Item("TotalValue") & ""), "######0.00")
                    dgvInvoices.Item(5, d).Value = Format(Val(tbl.Rows(r).Item("AmntRec") & ""), "######0.00")
                    dgvInvoices.Item(6, d).Value = Format(Val(tbl.Rows(r).Item("Balance") & ""), "######0.00")
                    dgvInvoices.Item(7, d).Value = tbl.Rows(r).Item("Status")
                    vrTotalAmnt = vrTotalAmnt + Val(tbl.Rows(r).Item("TotalValue") & "")
                    vrAmntRec = vrAmntRec + Val(tbl.Rows(r).Item("AmntRec") & "")
                    vrBalance = vrBalance + Val(tbl.Rows(r).Item("Balance") & "")
                    d = d + 1
                End If
                r = r + 1
            Loop
            ' All three totals carry vrCrn, the currency of the last listed row. With no rows it
            ' is empty and each total reads 0.00.
            lblTotal.Text = "Total Value: " + vrCrn + "  " + Format(vrTotalAmnt, "######0.00")
            lblRec.Text = "Total Received: " + vrCrn + "  " + Format(vrAmntRec, "######0.00")
            lblBal.Text = "Balance Due: " + vrCrn + "  " + Format(vrBalance, "######0.00")
            If d = 0 Then
                MsgBox("Record not found for the given criteria!", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            ' Any failure in the fill or the loop, such as a date CDate cannot read, shows the
            ' same message as an empty result. Rows already added stay in the grid.
            MsgBox("Record not found for the given criteria!", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub dgvInvoices_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvInvoices.Click
        Try
            ' A single click only records the invoice number. With no current row the error is
            ' swallowed and vrInvNoForPaymentRec keeps its previous value.
            vrInvNoForPaymentRec = dgvInvoices.Item(0, dgvInvoices.CurrentRow.Index).Value
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click, dgvInvoices.DoubleClick
        If dgvInvoices.CurrentRow Is Nothing Then Exit Sub
        ' frmInvoices edits the invoice held in vrInvNoWrite when flgExistingInv is 1.
        flgExistingInv = 1
        vrInvNoWrite = dgvInvoices.Item(0, dgvInvoices.CurrentRow.Index).Value
        frmInvoices.ShowDialog()
        ' The flag is cleared once the dialog closes. Loader then reloads with the same criteria
        ' so edited values show.
        flgExistingInv = 0
        Loader()
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        If dgvInvoices.CurrentRow Is Nothing Then Exit Sub
        vrInvNoReport = dgvInvoices.Item(0, dgvInvoices.CurrentRow.Index).Value
        frmRepinvoice.ShowDialog()
    End Sub

    Private Sub cmdPayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPayment.Click
        If dgvInvoices.CurrentRow Is Nothing Then Exit Sub
        ' vrCallFromInvPaymentView is 1 only while the payment dialog is open from here. After it
        ' closes, the flag returns to 0 and Loader reloads so new AmntRec and Balance values
        ' appear.
        vrCallFromInvPaymentView = 1
        vrInvNoForPaymentRec = dgvInvoices.Item(0, dgvInvoices.CurrentRow.Index).Value
        frmPaymentReceived.ShowDialog()
        vrCallFromInvPaymentView = 0
        Loader()
    End Sub

    ''' <summary>
    ''' The listed rows replace the previous content of tblPrintSalesReport, which
    ''' frmRepSalesReport then shows with the dates and the criteria as header.
    ''' </summary>
    Private Sub cmdSalesReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalesReport.Click
        Dim i As Integer = 0
        ' Fill reads the current rows so each can be marked Deleted. Update then sends those
        ' deletes before any new row is written.
        taReptSaveForSalesReport.Fill(DsReptSaveForSalesReport.tblPrintSalesReport)
        While DsReptSaveForSalesReport.tblPrintSalesReport.Rows.Count > i
            DsReptSaveForSalesReport.tblPrintSalesReport.Rows(i).Delete()
            i = i + 1
        End While
        taReptSaveForSalesReport.Update(DsReptSaveForSalesReport.tblPrintSalesReport)
        i = 0
        While dgvInvoices.RowCount > i
            ' Insert writes straight to the database, one call per grid row, taking grid columns
            ' 0, 1, 3, 2, 4, 5 and 6 in that order. The amounts are passed as formatted text, and
            ' column 1's date text is parsed back with CDate and passed twice.
            taReptSaveForSalesReport.Insert(dgvInvoices.Item(0, i).Value, CDate(dgvInvoices.Item(1, i).Value), dgvInvoices.Item(3, i).Value, dgvInvoices.Item(2, i).Value, dgvInvoices.Item(4, i).Value, dgvInvoices.Item(5, i).Value, dgvInvoices.Item(6, i).Value, CDate(dgvInvoices.Item(1, i).Value))
            i = i + 1
        End While
        frmRepSalesReport.ShowDialog()
    End Sub
End Class
End Namespace
