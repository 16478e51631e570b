' Saves the invoice on the form and keeps its totals in step with the grid. SaveInvoice checks the
' customer and invoice number, then replaces every stored line and the summary row of that number
' with the grid's rows. It adds or updates the payment record, adjusts article stock and, if
' chosen, selling prices, then writes the customer's remaining limit and the last invoice number.
' Calculations derives row totals, grand total and remaining credit into form-level variables, and
' SaveInvoice reads them, so it must run before rows are built. dgvInvoice_Click fills the stock
' panel that the cell-change handler checks quantities against.
Imports System.Data.SqlServerCe.SqlCeConnection
Imports System.Data
Imports System.Data.SqlClient

Namespace Inventory_Manager
Partial Public Class frmInvoices
    Inherits System.Windows.Forms.Form

    Private Sub SaveInvoice() 'No matter what, save the invoice, invoice number and all, Never be dumb to invoice numbers again....
        Dim i As Integer
        Dim newCustomer As DataRow
        Dim newRowSaveInvSum As DataRow
        Dim newRowSavePayment As DataRow
        Dim ArticleUpdPrice As String
        Dim rowUpdPrice As DataRow
        Dim CurrentInvNoPick As DataRow
        Dim newRowQntyUpdate As DataRow
        Dim UpdArticleQntyNow As String
        Dim RowQntyUpdNow As DataRow
        Dim rowUpdPriceVend As DataRow
        ' Both fills load whatever is already stored under this invoice number, so the steps below
        ' can delete the old lines and summary before writing new ones.
        taSaveInvSummary.Fill(DsSaveInvSummary.tblInvSummary, txtInvNo.Text)
        taSaveInv.Fill(DsSaveInv.tblInvoices, txtInvNo.Text)
        i = 0
        If Len(vrCustomerIDPublic) = 0 Then
            MsgBox("Please select a customer !", vbCritical, Nothing)
            Exit Sub
        End If
        If Len(txtInvNo.Text) = 0 Then
            MsgBox("You must give Invoice No. to proceed!", MsgBoxStyle.Critical, Nothing)
            txtInvNo.Focus()
            Exit Sub
        End If
        DsGetCustomerInfo.tblCustomer.Clear()
        taGetCustomerInfo.Fill(DsGetCustomerInfo.tblCustomer, vrCustomerIDPublic) 'Get data of selected custoemr to fill in the table
        i = 0
        ' Delete on rows loaded by Fill only marks them Deleted and leaves them in the collection,
        ' so the count stays fixed and index i still reaches each row.
        While DsSaveInv.tblInvoices.Rows.Count > i 'this will delete entries of same invoice no, in invoices table so updating it with new one will not annoy 'the user with key constraints error
            DsSaveInv.tblInvoices.Rows(i).Delete()
            i = i + 1
        End While
        ' The deletes are sent before any new line is added, so the old lines are gone from the
        ' database before rows with the same invoice number are inserted.
        taSaveInv.Update(DsSaveInv.tblInvoices)
        ' Refreshes vrTotalAmount, vrTotalDiscount, vrGrandTotal and vrBalLimitinvoiceSave from
        ' the grid; the lines, summary, payment and customer rows below copy these values.
        Calculations()
        i = 0
        While dgvInvoice.Rows.Count > i 'Saving the main invoices table here
            ' Rows showing "Click Me" in the product column hold no article and are skipped. Each
            ' other row becomes one stored line that repeats the customer, addresses, terms and
            ' invoice totals.
            If Not (dgvInvoice.Item(1, i).Value = "Click Me") Then
                newCustomer = DsSaveInv.tblInvoices.NewRow
                newCustomer.Item("InvoiceNo") = txtInvNo.Text
                newCustomer.Item("CustomerID") = vrCustomerIDPublic
                ' Relies on the selected customer ID matching a customer row; with an empty table
                ' Rows(0) throws.
                newCustomer.Item("CustomerName") = DsGetCustomerInfo.tblCustomer.Rows(0).Item("CompanyName")
                newCustomer.Item("BAddress1") = DsGetCustomerInfo.tblCustomer.Rows(0).Item("BAddress1")
                newCustomer.Item("BAddress2") = DsGetCustomerInfo.tblCustomer.Rows(0).Item("BAddress2")
                newCustomer.Item("BAddress3") = DsGetCustomerInfo.tblCustomer.Rows(0).Item("BAddress3")
                newCustomer.Item("DAddress1") = vrShippingAddress1
                newCustomer.Item("DAddress2") = vrShippingAddress2
                newCustomer.Item("DAddress3") = vrShippingAddress3
                newCustomer.Item("PaymentTerm") = txtPaymentTerm.Text
                newCustomer.Item("TermOfDelivery") = txtDeliveryTerm.Text
                ' Dates are stored as text with the day, the abbreviated month name and a
                ' four-digit year.
                newCustomer.Item("InvDate") = Format(dpkInv.Value, "dd-MMM-yyyy")
                newCustomer.Item("ProductID") = Me.dgvInvoice.Item(1, i).Value
                newCustomer.Item("Brand") = Me.dgvInvoice.Item(2, i).Value
                newCustomer.Item("ProductDesc") = Me.dgvInvoice.Item(3, i).Value
                newCustomer.Item("CatMark") = Me.dgvInvoice.Item(4, i).Value
                newCustomer.Item("Qnty") = Me.dgvInvoice.Item(5, i).Value
                newCustomer.Item("UPrice") = Me.dgvInvoice.Item(6, i).Value
                newCustomer.Item("TotalOfRow") = Me.dgvInvoice.Item(7, i).Value
                newCustomer.Item("Logo") = vrCompanyLogo
                ' The grid has no tax column (column 7 is the line total); a line is taxed only
                ' when the invoice has a taxable amount.
                If vrTotalOfTaxables > 0 Then
                    newCustomer.Item("TaxIt") = "True"
                Else
                    newCustomer.Item("TaxIt") = "False"
                End If
                ' The tax columns receive the discount: TaxRate gets the raw discount text and
                ' TaxAmnt the same amount as a number.
                newCustomer.Item("TaxRate") = txtDiscount.Text
                newCustomer.Item("TaxableAmnt") = vrTotalOfTaxables
                newCustomer.Item("TaxAmnt") = vrTotalDiscount
                newCustomer.Item("TotalAmnt") = vrTotalAmount
                newCustomer.Item("GrandTotal") = vrGrandTotal
                newCustomer.Item("NotesInv") = txtNotesOnInv.Text
                newCustomer.Item("Currency") = vrCrncySign
                DsSaveInv.tblInvoices.Rows.Add(newCustomer)
                ' Each line is sent to the database as soon as it is added, and flgIfSaved is set
                ' once at least one line has been written.
                taSaveInv.Update(DsSaveInv.tblInvoices)
                flgIfSaved = 1
            End If
            i = i + 1
        End While
        ' Only the first summary row loaded for this number is removed before the new one is
        ' added.
        If DsSaveInvSummary.tblInvSummary.Rows.Count > 0 Then
            DsSaveInvSummary.tblInvSummary.Rows(0).Delete()
            taSaveInvSummary.Update(DsSaveInvSummary.tblInvSummary)
        End If
        newRowSaveInvSum = DsSaveInvSummary.tblInvSummary.NewRow
        newRowSaveInvSum.Item("InvNo") = txtInvNo.Text
        newRowSaveInvSum.Item("InvDate") = Format(dpkInv.Value, "dd-MMM-yyyy")
        newRowSaveInvSum.Item("CustomerID") = vrCustomerIDPublic
        newRowSaveInvSum.Item("AmntRec") = "0"
        newRowSaveInvSum.Item("Currency") = vrCrncySign
        newRowSaveInvSum.Item("TotalValue") = vrGrandTotal
        ' For an invoice loaded for editing, the balance is the grand total less vrBalanceCalc
        ' (500 less 200 gives 300), and EditRec rewrites the existing payment rows instead of
        ' adding one.
        If flgExistingInv = 1 Then
            newRowSaveInvSum.Item("Balance") = vrGrandTotal - vrBalanceCalc
            EditRec()
        Else
            ' A new invoice gets one payment row with nothing received yet: Rec "0" and Balance
            ' equal to the full grand total.
            newRowSavePayment = DsSavePaymentRec.tblInvPayments.NewRow
            newRowSavePayment.Item("InvNo") = txtInvNo.Text
            newRowSavePayment.Item("InvDate") = Format(dpkInv.Value, "dd-MMM-yyyy")
            newRowSavePayment.Item("InvValue") = vrGrandTotal
            newRowSavePayment.Item("InvCurrency") = vrCurncy
            newRowSavePayment.Item("Balance") = vrGrandTotal
            newRowSavePayment.Item("Rec") = "0"
            newRowSavePayment.Item("RecDate") = Format(dpkInv.Value, "dd-MMM-yyyy")
            newRowSavePayment.Item("RecBy") = " "
            newRowSavePayment.Item("CustomerID") = vrCustomerIDPublic
            DsSavePaymentRec.tblInvPayments.Rows.Add(newRowSavePayment)
            taSavePaymentRec.Update(DsSavePaymentRec.tblInvPayments)
            newRowSaveInvSum.Item("Balance") = vrGrandTotal - vrBalanceCalc
        End If
        newRowSaveInvSum.Item("AvailableLimit") = vrBalLimitinvoiceSave
        newRowSaveInvSum.Item("Status") = vrStatusPickedInv
        newRowSaveInvSum.Item("RecBy") = vrPickRecBy
        ' Keeps the receive date picked with the invoice when there is one; otherwise the invoice
        ' date is used.
        If Len(vrPickRecDate) > 0 Then
            newRowSaveInvSum.Item("RecDate") = vrPickRecDate
        Else
            newRowSaveInvSum.Item("RecDate") = dpkInv.Value
        End If
        DsSaveInvSummary.tblInvSummary.Rows.Add(newRowSaveInvSum)
        taSaveInvSummary.Update(DsSaveInvSummary.tblInvSummary)
        i = 0
        ' Stock is changed only for invoices with vrDirectInvoice 0; invoices with any other value
        ' leave article stock untouched.
        If vrDirectInvoice = 0 Then
            While dgvInvoice.Rows.Count > i
                ArticleUpdPrice = dgvInvoice.Rows(i).Cells(1).Value 'Fetch artilce ids from invoice one by one for updating their stock in stock form
                taUpdPriceSelling.Fill(DsUpdPriceSelling.tblArticles, ArticleUpdPrice)
                If DsUpdPriceSelling.tblArticles.Rows.Count > 0 Then
                    rowUpdPriceVend = DsUpdPriceSelling.tblArticles.Rows(0)
                    rowUpdPriceVend.BeginEdit()
                    ' Column 8 is added back before column 5 is subtracted, so a line whose column
                    ' 8 holds quantity already taken changes stock only by the difference. Stock
                    ' 20, column 8 = 4, column 5 = 6: 24, then 18.
                    rowUpdPriceVend.Item("CurrentStock") = Val(DsUpdPriceSelling.tblArticles.Rows(0).Item("CurrentStock")) + Val(dgvInvoice.Item(8, i).Value)
                    rowUpdPriceVend.EndEdit()
                    taUpdPriceSelling.Update(DsUpdPriceSelling.tblArticles)
                    ' This is the same row just updated, so the subtraction starts from the value
                    ' after the add-back.
                    rowUpdPrice = DsUpdPriceSelling.tblArticles.Rows(0)
                    rowUpdPrice.BeginEdit()
                    rowUpdPrice.Item("CurrentStock") = Val(DsUpdPriceSelling.tblArticles.Rows(0).Item("CurrentStock")) - Val(dgvInvoice.Item(5, i).Value)
                    rowUpdPrice.EndEdit()
                    taUpdPriceSelling.Update(DsUpdPriceSelling.tblArticles)
                End If

                i = i + 1
            End While
        End If
        i = 0
        ' Reloads the customer so the row written back carries the new BalanceLimit:
        ' vrBalLimitinvoiceSave is the old limit less this grand total, e.g. 1000 less 300 gives
        ' 700.
        taGetCustomerInfo.Fill(DsGetCustomerInfo.tblCustomer, vrCustomerIDPublic) 'Get data of selected custoemr to fill in the table
        newRowQntyUpdate = DsGetCustomerInfo.tblCustomer.Rows(0)
        newRowQntyUpdate.BeginEdit()
        newRowQntyUpdate.Item("BalanceLimit") = vrBalLimitinvoiceSave
        newRowQntyUpdate.EndEdit()
        taGetCustomerInfo.Update(DsGetCustomerInfo.tblCustomer)
        ' Whether user want to change selling price or not.
        If vrIfUPDPrice = "Yes" Then
            ' Selling prices are written only when vrIfUPDPrice is exactly "Yes".
            While dgvInvoice.Rows.Count > i
                ' Each article found gets the unit price from column 6 as its new SalesPrice; rows
                ' whose product ID matches no article are passed over.
                UpdArticleQntyNow = dgvInvoice.Rows(i).Cells(1).Value
                taUpdPriceSelling.Fill(DsUpdPriceSelling.tblArticles, UpdArticleQntyNow)
                If DsUpdPriceSelling.tblArticles.Rows.Count > 0 Then
                    RowQntyUpdNow = DsUpdPriceSelling.tblArticles.Rows(0)
                    RowQntyUpdNow.BeginEdit()
                    RowQntyUpdNow.Item("SalesPrice") = dgvInvoice.Item(6, i).Value
                    RowQntyUpdNow.EndEdit()
                    taUpdPriceSelling.Update(DsUpdPriceSelling.tblArticles)
                End If
                i = i + 1
            End While
            i = 0
        End If
        ' The last number is kept whether or not prices are updated, so the next invoice does
        ' not reuse this number.
            taPickLastInvNo.Fill(DsPickLastInvNo.tblLastInvNo) 'PickLast invoice No. from table to compare it with future invoices no
            ' Requires tblLastInvNo to hold at least one row; its first row takes this invoice
            ' number as text.
            CurrentInvNoPick = DsPickLastInvNo.tblLastInvNo.Rows(0)
            CurrentInvNoPick.BeginEdit()
            CurrentInvNoPick.Item("LastInvNo") = txtInvNo.Text
            CurrentInvNoPick.EndEdit()
            taPickLastInvNo.Update(DsPickLastInvNo.tblLastInvNo)
            i = 0
        ' Clearing these means a repeat save without choosing a customer again stops at the first
        ' check, and the next save is treated as a new invoice.
        flgExistingInv = 0
        vrCustomerIDPublic = ""
        ' The lines deleted before this save are off the saved invoice now, so closing keeps the
        ' stock they gave back.
        a = 0
        ' The article list is emptied so it holds nothing from the invoice just saved.
        ComboInvoiceArticles.Items.Clear()
        i = 0
        Exit Sub
    End Sub

    ''' <summary>
    ''' Rewrites every payment row currently in tblInvPayments with the new total and date. Each
    ''' balance is the grand total less that row's Rec, so a 500 invoice with 120 received shows
    ''' 380. Each row is sent to the database as soon as it is edited.
    ''' </summary>
    Private Sub EditRec()
        Dim i As Integer
        Dim DsRowPaymentRec As DataRow
        i = 0
        While DsSavePaymentRec.tblInvPayments.Rows.Count > i 'For updating payment record of this customer
            DsRowPaymentRec = DsSavePaymentRec.tblInvPayments.Rows(i)
            DsRowPaymentRec.BeginEdit()
            DsRowPaymentRec.Item("InvValue") = vrGrandTotal
            DsRowPaymentRec.Item("InvDate") = Format(dpkInv.Value, "dd-MMM-yyyy")
            DsRowPaymentRec.Item("Balance") = vrGrandTotal - Val(DsSavePaymentRec.tblInvPayments.Rows(i).Item("Rec"))
            DsRowPaymentRec.EndEdit()
            taSavePaymentRec.Update(DsSavePaymentRec.tblInvPayments)
            i = i + 1
        End While
    End Sub

    ''' <summary>
    ''' Each of these three buttons opens its form modally, so the invoice form waits until that
    ''' form closes.
    ''' </summary>
    Private Sub cmdShippingAddress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdShippingAddress.Click
        frmShippingAddress.ShowDialog()
    End Sub

    Private Sub cmdCustomerReminder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCustomerReminder.Click
        frmShowReminderCustomer.ShowDialog()
    End Sub

    Private Sub cmdProductReminder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProductReminder.Click
        frmShowReminderProduct.ShowDialog()
    End Sub

    Private Sub dgvInvoice_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvInvoice.CellValueChanged
        ' Calculations writes the line totals (column 7) back into the grid, and Mono raises this
        ' event for every write, so those writes must not start the calculations again.
        If e.ColumnIndex = 7 Then Exit Sub
        ' The checks read column 5 of the current row whichever cell changed.
        Dim vrCurrentBalance As String
        Try
            ' A non-numeric quantity is replaced by "0"; that write raises this event again, and
            ' the second pass sees a number and reaches the stock check.
            If Not IsNumeric(dgvInvoice.Item(5, dgvInvoice.CurrentRow.Index).Value) Then
                dgvInvoice.Item(5, dgvInvoice.CurrentRow.Index).Value = "0"
            Else
                If vrDirectInvoice = 0 Then 'if it is not a direct invoice withour stock then check and subtract the stock
                    ' Compares the quantity with the stock shown in dgvStockView, which
                    ' dgvInvoice_Click fills for the current row's article. A quantity above it is
                    ' reset to 0.
                    If Val(dgvStockView.Item(2, 0).Value) < Val(dgvInvoice.Item(5, dgvInvoice.CurrentRow.Index).Value) Then
                        MsgBox("Stock is less than the sales quanitity entered!", vbCritical, Nothing)
                        dgvInvoice.Item(5, dgvInvoice.CurrentRow.Index).Value = 0
                    Else
                        ' Stock in hand is the shown stock plus column 8, and stock after sale
                        ' subtracts the new quantity: stock 10, column 8 = 4, quantity 6 gives 14
                        ' and 8.
                        vrCurrentBalance = Val(Me.dgvInvoice.Item(8, dgvInvoice.CurrentRow.Index).Value) + Val(dgvStockView.Item(2, 0).Value)
                        lblThree.Text = vrCurrentBalance
                        vrStockAfterSales = Val(vrCurrentBalance) - Val(dgvInvoice.Item(5, dgvInvoice.CurrentRow.Index).Value)
                        lblFour.Text = vrStockAfterSales
                    End If
                End If
            End If
            Calculations()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Recomputes every total from scratch. Each row total is quantity times unit price, written to
    ''' column 7 with two decimals. The grand total is their sum less the discount box, and the
    ''' remaining credit is vrBalanceLimit less the grand total. Val turns blank or non-numeric
    ''' cells into 0, so empty rows add nothing.
    ''' </summary>
    Private Sub Calculations()
        Dim i As Integer
        Try
            i = 0
            vrRowTotal = 0
            vrTotalAmount = 0
            vrGrandTotal = 0
            vrTotalOfTaxables = 0
            vrTotalDiscount = 0
            While dgvInvoice.Rows.Count > i
                ' Quantity 3 at unit price 2.5 gives 7.50 in column 7.
                vrRowTotal = ((Val(Me.dgvInvoice.Item(5, i).Value)) * Val(Me.dgvInvoice.Item(6, i).Value))
                Me.dgvInvoice.Item(7, i).Value = Format(Val(vrRowTotal), "#######0.00")
                vrTotalAmount = (vrRowTotal) + (vrTotalAmount)
                lblTotalAmount.Text = Format(Val(vrTotalAmount), "########0.00")
                i = i + 1
            End While
            vrTotalDiscount = Val(txtDiscount.Text)
            vrGrandTotal = (vrTotalAmount) - (vrTotalDiscount)
            lblGrandTotal.Text = Format(vrGrandTotal, "#########0.00")
            ' A limit of 1000 with a total of 950 and a discount of 50 gives a grand total of 900
            ' and 100 of credit left.
            lblCreditLimit.Text = "Credit Limit  " & vrCrncySign & "  " & Format(vrBalanceLimit - vrGrandTotal, "########0.00")
            vrBalLimitinvoiceSave = vrBalanceLimit - vrGrandTotal
            ' The label turns red and picWarning is enabled only when the remaining credit is
            ' below zero and vrIfCreditWarning is exactly "Yes".
            If vrBalLimitinvoiceSave < 0 And vrIfCreditWarning = "Yes" Then
                lblCreditLimit.ForeColor = Color.Red
                picWarning.Enabled = True
            Else
                lblCreditLimit.ForeColor = Color.Black
                picWarning.Enabled = False
            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Computes the same row and grand totals as Calculations, but shows and keeps vrBalanceLimit
    ''' as it stands rather than reducing it by the grand total.
    ''' </summary>
    Private Sub CalculationsLoad()
        Dim i As Integer
        Try
            i = 0
            vrRowTotal = 0
            vrTotalAmount = 0
            vrGrandTotal = 0
            vrTotalOfTaxables = 0
            vrTotalDiscount = 0
            While dgvInvoice.Rows.Count > i
                vrRowTotal = ((Val(Me.dgvInvoice.Item(5, i).Value)) * Val(Me.dgvInvoice.Item(6, i).Value))
                Me.dgvInvoice.Item(7, i).Value = Format(Val(vrRowTotal), "#######0.00")
                vrTotalAmount = (vrRowTotal) + (vrTotalAmount)
                lblTotalAmount.Text = Format(Val(vrTotalAmount), "########0.00")
                i = i + 1
            End While
            vrTotalDiscount = Val(txtDiscount.Text)
            vrGrandTotal = (vrTotalAmount) - (vrTotalDiscount)
            lblGrandTotal.Text = Format(vrGrandTotal, "#########0.00")
            lblCreditLimit.Text = "Credit Limit  " & vrCrncySign & "  " & Format(vrBalanceLimit, "########0.00")
            vrBalLimitinvoiceSave = vrBalanceLimit
            If vrBalLimitinvoiceSave < 0 And vrIfCreditWarning = "Yes" Then
                lblCreditLimit.ForeColor = Color.Red
                picWarning.Enabled = True
            Else
                lblCreditLimit.ForeColor = Color.Black
                picWarning.Enabled = False
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Recomputes the totals through Calculations; it has no Handles clause.
    ''' </summary>
    Private Sub chkApplyTax_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Calculations()
    End Sub

    Private Sub InsertRowAfterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InsertRowAfterToolStripMenuItem.Click
        ' The new row has no quantity or price, so Calculations adds 0 for it.
        dgvInvoice.Rows.Insert(dgvInvoice.CurrentRow.Index + 1)
        RowNoFixer()
        Calculations()
        UpdArticleCollection()
    End Sub

    Private Sub cmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRefresh.Click
        RowNoFixer()
        Calculations()
        UpdArticleCollection()
    End Sub

    Private Sub dgvInvoice_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvInvoice.Click
        ' A click on the grid enables the refresh button even when the rest of this handler does
        ' nothing.
        cmdRefresh.Enabled = True
        Dim vrArticleID As Object
        Dim vrQntyInv As String
        Dim vrRowIndex As Integer
        Try
            If vrDirectInvoice = 0 Then
                vrRowIndex = dgvInvoice.CurrentRow.Index
                vrArticleID = dgvInvoice.Item(1, vrRowIndex).Value
                vrQntyInv = dgvInvoice.Item(5, vrRowIndex).Value
                ' The article is looked up before the "Click Me" check, and the panel is filled
                ' only for a real article ID.
                taGetArticleInfoInvNow.Fill(DsGetArticleInfoInvNow.tblArticles, vrArticleID)
                If Not (vrArticleID = "Click Me") Then
                    dgvStockView.Item(1, 0).Value = DsGetArticleInfoInvNow.tblArticles.Rows(0).Item("StorageLocation")
                    dgvStockView.Item(0, 0).Value = vrArticleID
                    dgvStockView.Item(2, 0).Value = DsGetArticleInfoInvNow.tblArticles.Rows(0).Item("CurrentStock")
                    ' The after-sale figure is the article's current stock less this row's
                    ' quantity: stock 10 and quantity 3 show 7.
                    dgvStockView.Item(3, 0).Value = Val(DsGetArticleInfoInvNow.tblArticles.Rows(0).Item("CurrentStock")) - Val(vrQntyInv)
                    dgvStockView.Item(4, 0).Value = DsGetArticleInfoInvNow.tblArticles.Rows(0).Item("Vendor")
                    dgvStockView.Item(5, 0).Value = Format(CDbl(DsGetArticleInfoInvNow.tblArticles.Rows(0).Item("CostPrice")), "######0.00")
                    lblOne.Text = vrArticleID
                    lblTwo.Text = DsGetArticleInfoInvNow.tblArticles.Rows(0).Item("StorageLocation")
                    lblThree.Text = DsGetArticleInfoInvNow.tblArticles.Rows(0).Item("CurrentStock")
                    lblFour.Text = Val(DsGetArticleInfoInvNow.tblArticles.Rows(0).Item("CurrentStock")) - Val(vrQntyInv)
                    lblFive.Text = DsGetArticleInfoInvNow.tblArticles.Rows(0).Item("Vendor")
                    lblSix.Text = Format(CDbl(DsGetArticleInfoInvNow.tblArticles.Rows(0).Item("CostPrice")), "######0.00")
                End If
            End If
        Catch ex As Exception
        End Try
        If vrDirectInvoice = 0 Then
            Try
                ' The article picker opens only after a customer has been chosen and only for
                ' clicks in the product column.
                If flgIfCustomerSelected = 1 Then
                    If dgvInvoice.CurrentCell.ColumnIndex = 1 Then
                        vrCallComesFromInvoice = 1
                        vrProductIDPublicInv = ""
                        vrStockInv = ""
                        vrDescInv = ""
                        vrCatMarkPO = ""
                        vrUPriceInv = ""
                        vrReminderProductInv = ""
                        vrRemindIn = ""
                        vrTaxType = ""
                        vrTaxRate = ""
                        vrStockinHandsInv = ""
                        vrStoreInv = ""
                        frmViewArticles.ShowDialog()
                        ' Without a window manager Mono raises no Activated when the dialog closes.
                        frmInvoices_Activated(Me, EventArgs.Empty)
                    End If
                Else
                    MsgBox("Please select the customer ID to make invoice for", MsgBoxStyle.Critical, Nothing)
                End If
            Catch ex As Exception
            End Try
        End If
    End Sub

End Class
End Namespace
