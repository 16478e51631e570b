' Runs a retail invoice form built around a grid of invoice lines: column 0 is the row number, 1
' the product ID, 2 brand, 3 description, 4 cat mark, 5 quantity, 6 unit price, 7 line total and 8
' a quantity added back to stock before the new quantity is taken out. Calculations rebuilds every
' total and the remaining credit from the grid and the discount box, and edits, deletions,
' refreshes and discount changes all call it. SaveInvoice reads those totals to replace the
' invoice's line and summary rows, record or edit payment rows, adjust stock, the customer's
' limit, optional selling prices and the last invoice number, and then reset the form. A row
' deletion spans two grid events: UserDeletingRow stores the product and quantity in shared
' variables, and UserDeletedRow reads them back, so it must run second.
Imports System.Data.SqlServerCe
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms
Namespace Inventory_Manager
Partial Public Class frmInvoiceRetail
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the clicked line's product picture and copies the line's ID, description, quantity and
    ''' unit price into the edit boxes, then moves focus to the quantity box.
    ''' </summary>
    Private Sub dgvInvoice_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvInvoice.Click
        Dim ms As System.IO.MemoryStream
        Dim data As Byte() 'picture from gridview is read here with its id=row.index
        Dim exp As Exception
        ' The picture lookup uses the product ID in column 1 of the current row; the table is read
        ' at row 0 below.
        taGetPicBytes.Fill(DsGetPicBytes.tblArticles, dgvInvoice.Item(1, dgvInvoice.CurrentRow.Index).Value)
        ' Set to 1 here and set back to 0 after a row deletion.
        flgIfGridClicked = 1
        d = dgvInvoice.CurrentRow.Index
        cmbProductID.Text = dgvInvoice.Item(1, d).Value
        txtDesc.Text = dgvInvoice.Item(3, d).Value
        txtQnty.Text = dgvInvoice.Item(5, d).Value
        txtUP.Text = dgvInvoice.Item(6, d).Value
        txtQnty.Focus()
        Try
            ' If the lookup found no article row, or ProPic does not hold bytes, the exception is
            ' caught and the previously shown picture stays.
            data = DsGetPicBytes.tblArticles.Rows(0)("ProPic")
            ' The stream is left open because Image.FromStream needs its stream for as long as the
            ' image is in use.
            ms = New System.IO.MemoryStream(data)
            picProdPic.Image = System.Drawing.Image.FromStream(ms)
        Catch ex As Exception
            exp = ex
        End Try
    End Sub

    Private Sub dgvInvoice_UserDeletedRow(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgvInvoice.UserDeletedRow
        ' vrCurrentPIDDel and vrQntyBeingDeleted were stored by UserDeletingRow, which the grid
        ' raises before this event.
        taUpdPriceSellingRR.Fill(DsUpdPriceSellingRR.tblArticles, vrCurrentPIDDel)
        ' A line whose product has no article row has no stock to return.
        If DsUpdPriceSellingRR.tblArticles.Rows.Count > 0 Then
            Dim dr As DataRow = DsUpdPriceSellingRR.tblArticles.Rows(0)
            dr.BeginEdit()
            ' The deleted line's column 8 quantity goes back into stock; for example, 3 deleted
            ' with 10 in stock gives 13.
            dr("CurrentStock") = Val(vrQntyBeingDeleted) + Val(DsUpdPriceSellingRR.tblArticles.Rows(0)("CurrentStock"))
            dr.EndEdit()
            taUpdPriceSellingRR.Update(DsUpdPriceSellingRR.tblArticles)
        End If
        ' The next line added goes after the remaining rows.
        d = dgvInvoice.RowCount
        flgIfGridClicked = 0
        ' Renumbering, totals and the article list are redone because the deleted row no longer
        ' counts toward any of them.
        RowNoFixer()
        Calculations()
        UpdArticleCollection()
    End Sub

    ''' <summary>
    ''' Numbers column 0 from 1 in grid order. For example, after the second of three rows is
    ''' deleted, the remaining two read 1 and 2.
    ''' </summary>
    Private Sub RowNoFixer()
        Dim ctr As Integer = 0
        Do While dgvInvoice.RowCount > ctr
            dgvInvoice.Rows(ctr).Cells(0).Value = ctr + 1
            ctr = ctr + 1
        Loop
    End Sub

    ''' <summary>
    ''' Writes the on-screen invoice to the database under "RT-" plus the number in the box,
    ''' replacing any rows already stored under that number, then clears the form for the next
    ''' invoice.
    ''' </summary>
    Private Sub SaveInvoice()

        Dim NewRw As DataRow
        ' The bare number is kept for the error paths and for computing the next number; from here
        ' on the prefixed text is the key in every table.
        mdlVariables.vrInvNoWrite = txtInvNo.Text
        txtInvNo.Text = "RT-" & txtInvNo.Text
        Dim NewRec, NewRecPay As DataRow
        Dim vrCurrentPID As String
        Dim ctr As Integer
        Dim dr As DataRow
        ' Existing summary and line rows for this number are loaded first so that a re-save
        ' replaces them rather than adding to them.
        taSaveInvSummaryRR.Fill(DsSaveInvSummaryRR.tblInvSummary, (txtInvNo.Text))
        taSaveInvRR.Fill(DsSaveInvRR.tblInvoices, (txtInvNo.Text))
        ctr = 0
        ''SALE AGAINST CUSTOMERS
        If Len(vrCustomerIDPublic) = 0 Then
            MsgBox("Please select a customer !", MsgBoxStyle.Critical)
            ' The box gets its bare number back, so the next save does not prefix it again.
            txtInvNo.Text = vrInvNoWrite
            Exit Sub
        End If
        ' With an empty box the text is just "RT-"; restoring vrInvNoWrite empties it again.
        If Len(vrInvNoWrite) = 0 Then
            MsgBox("You must give Invoice No. to proceed!", MsgBoxStyle.Critical)
            txtInvNo.Text = vrInvNoWrite
            txtInvNo.Focus()
            Exit Sub
        End If

        'SaveInvSummary
        DsGetCustomerInfoRR.tblCustomer.Clear()
        'Filling Customer Info
        taGetCustomerInfoRR.Fill(DsGetCustomerInfoRR.tblCustomer, vrCustomerIDPublic)

        ctr = 0
        ' Delete only marks rows that came from the database, so they stay in Rows and the count
        ' stays fixed while every row is visited; Update then removes them.
        Do While DsSaveInvRR.tblInvoices.Rows.Count > ctr
            DsSaveInvRR.tblInvoices.Rows(ctr).Delete()
            ctr = ctr + 1
        Loop

        taSaveInvRR.Update(DsSaveInvRR.tblInvoices)
        ' Brings the totals globals up to date before they are copied into each row.
        Calculations()

        ctr = 0
        Do While ctr < dgvInvoice.Rows.Count
            ' Rows still showing the "Click Me" placeholder have no product and are not saved.
            If Not dgvInvoice.Item(1, ctr).Value = "Click Me" Then
                NewRw = DsSaveInvRR.tblInvoices.NewRow()
                NewRw("InvoiceNo") = txtInvNo.Text
                NewRw("CustomerID") = vrCustomerIDPublic
                ' The date is stored as text in day, abbreviated month, four-digit year form, and
                ' the same form is used for the summary and payment rows.
                NewRw("InvDate") = Format(dpkInv.Value, "dd-MMM-yyyy")
                NewRw("ProductID") = dgvInvoice.Item(1, ctr).Value
                NewRw("Brand") = dgvInvoice.Item(2, ctr).Value
                NewRw("ProductDesc") = dgvInvoice.Item(3, ctr).Value
                NewRw("CatMark") = dgvInvoice.Item(4, ctr).Value
                NewRw("Qnty") = dgvInvoice.Item(5, ctr).Value
                NewRw("UPrice") = dgvInvoice.Item(6, ctr).Value
                NewRw("TotalOfRow") = dgvInvoice.Item(7, ctr).Value
                ' Every line row also carries the invoice-wide figures that follow: discount,
                ' totals, currency, amount received, change and item count.
                NewRw("Logo") = vrCompanyLogo
                ' The grid has no tax column (column 7 is the line total); a line is taxed only
                ' when the bill has a taxable amount.
                If vrTotalOfTaxables > 0 Then
                    NewRw("TaxIt") = "True"
                Else
                    NewRw("TaxIt") = "False"
                End If

                ' The discount box goes into TaxRate and the discount total into TaxAmnt.
                NewRw("TaxRate") = txtDiscount.Text
                NewRw("TaxableAmnt") = vrTotalOfTaxables
                NewRw("TaxAmnt") = vrTotalDiscount
                NewRw("TotalAmnt") = vrTotalAmount
                NewRw("GrandTotal") = vrGrandTotal
                NewRw("Currency") = vrCrncySign
                NewRw("AmntRec") = txtReceived.Text
                NewRw("PaidBack") = txtBalanceDue.Text
                NewRw("NoOfItems") = txtNoOfItems.Text
                DsSaveInvRR.tblInvoices.Rows.Add(NewRw)
                ' Each Update sends only the row just added, because the deletions and earlier
                ' rows were already sent.
                taSaveInvRR.Update(DsSaveInvRR.tblInvoices)
                flgIfSaved = 1
            End If
            ctr = ctr + 1
        Loop

        ' Only the first summary row is removed and then replaced by NewRec.
        If DsSaveInvSummaryRR.tblInvSummary.Rows.Count > 0 Then
            DsSaveInvSummaryRR.tblInvSummary.Rows(0).Delete()
            taSaveInvSummaryRR.Update(DsSaveInvSummaryRR.tblInvSummary)
        End If

        NewRec = DsSaveInvSummaryRR.tblInvSummary.NewRow()
        NewRec("InvNo") = txtInvNo.Text
        NewRec("InvDate") = Format(dpkInv.Value, "dd-MMM-yyyy")
        NewRec("CustomerID") = vrCustomerIDPublic
        NewRec("AmntRec") = "0"
        NewRec("Currency") = vrCrncySign
        NewRec("TotalValue") = vrGrandTotal
        ' For an existing invoice the balance is the new total less vrBalanceCalc, for example 500
        ' − 200 = 300, and its payment rows are edited through EditRec instead of adding a new
        ' one.
        If flgExistingInv = 1 Then
            NewRec("Balance") = vrGrandTotal - vrBalanceCalc
            EditRec()

        Else
            ''inserting PAyment
            NewRecPay = DsSavePaymentRecRR.tblInvPayments.NewRow()
            NewRecPay("InvNo") = txtInvNo.Text
            NewRecPay("InvDate") = Format(dpkInv.Value, "dd-MMM-yyyy")
            NewRecPay("InvValue") = vrGrandTotal
            NewRecPay("InvCurrency") = vrCurncy
            If vrCashOrCredit = "Credit" Then
                NewRecPay("Balance") = vrGrandTotal
            Else
                NewRecPay("Balance") = "0"
            End If

            NewRecPay("Rec") = "0"

            NewRecPay("RecDate") = Format(dpkInv.Value, "dd-MMM-yyyy")
            NewRecPay("RecBy") = " "
            NewRecPay("CustomerID") = vrCustomerIDPublic
            DsSavePaymentRecRR.tblInvPayments.Rows.Add(NewRecPay)
            taSavePaymentRecRR.Update(DsSavePaymentRecRR.tblInvPayments)
            If vrCashOrCredit = "Credit" Then
                ' Same rule as for an existing invoice: a total of 500 with vrBalanceCalc 200
                ' leaves 300.
                NewRec("Balance") = vrGrandTotal - vrBalanceCalc
            Else
                NewRec("Balance") = "0"
            End If

        End If
        NewRec("AvailableLimit") = vrBalLimitinvoiceSave
        NewRec("Status") = vrStatusPickedInv
        NewRec("RecBy") = vrPickRecBy
        ' A receipt date picked earlier takes priority; without one the invoice date is used.
        If Len(vrPickRecDate) > 0 Then
            NewRec("RecDate") = vrPickRecDate
        Else
            NewRec("RecDate") = dpkInv.Value
        End If

        DsSaveInvSummaryRR.tblInvSummary.Rows.Add(NewRec)
        taSaveInvSummaryRR.Update(DsSaveInvSummaryRR.tblInvSummary)

        ctr = 0
        ' Stock moves only when lines come from stock, not in direct sales mode.
        If vrDirectInvoice = 0 Then

            Do While ctr < dgvInvoice.Rows.Count
                vrCurrentPID = dgvInvoice.Rows(ctr).Cells(1).Value

                ''adding back current stock with item which was entered in the stock 
                taUpdPriceSellingRR.Fill(DsUpdPriceSellingRR.tblArticles, (vrCurrentPID))

                If DsUpdPriceSellingRR.tblArticles.Rows.Count > 0 Then

                    Dim drCurrent As DataRow
                    drCurrent = DsUpdPriceSellingRR.tblArticles.Rows(0)
                    drCurrent.BeginEdit()

                    ' Column 8 is added back first and column 5 taken out after, so the net change
                    ' is column 8 minus column 5. For example, with 20 in stock, 2 in column 8 and
                    ' 5 in column 5, stock goes to 22 and then to 17.
                    drCurrent("CurrentStock") = Val(DsUpdPriceSellingRR.tblArticles.Rows(0)("CurrentStock")) + Val(dgvInvoice.Item(8, ctr).Value)
                    drCurrent.EndEdit()
                    taUpdPriceSellingRR.Update(DsUpdPriceSellingRR.tblArticles)
                    'subtracting the stock entered in the invoice

                    dr = DsUpdPriceSellingRR.tblArticles.Rows(0)

                    dr.BeginEdit()
                    dr("CurrentStock") = Val(DsUpdPriceSellingRR.tblArticles.Rows(0)("CurrentStock")) - Val(dgvInvoice.Item(5, ctr).Value)
                    dr.EndEdit()
                    taUpdPriceSellingRR.Update(DsUpdPriceSellingRR.tblArticles)
                End If
                ctr = ctr + 1
            Loop
        End If

        'updating customer's balance 
        ctr = 0
        ' Only credit sales lower the stored limit; vrBalLimitinvoiceSave is the limit minus the
        ' grand total, as set in Calculations.
        If vrCashOrCredit = "Credit" Then
            taGetCustomerInfoRR.Fill(DsGetCustomerInfoRR.tblCustomer, (vrCustomerIDPublic))
            dr = DsGetCustomerInfoRR.tblCustomer.Rows(0)
            dr.BeginEdit()
            dr("BalanceLimit") = vrBalLimitinvoiceSave
            dr.EndEdit()
            taGetCustomerInfoRR.Update(DsGetCustomerInfoRR.tblCustomer)
        End If

        ' The unit price typed on each line becomes that product's selling price. This loop starts
        ' from the ctr reset to 0 above.
        If vrIfUPDPrice = "Yes" Then
            Do While ctr < dgvInvoice.Rows.Count
                vrCurrentPID = dgvInvoice.Rows(ctr).Cells(1).Value
                taUpdPriceSellingRR.Fill(DsUpdPriceSellingRR.tblArticles, (vrCurrentPID))
                If DsUpdPriceSellingRR.tblArticles.Rows.Count > 0 Then
                    dr = DsUpdPriceSellingRR.tblArticles.Rows(0)
                    dr.BeginEdit()
                    dr("SalesPrice") = dgvInvoice.Item(6, ctr).Value
                    dr.EndEdit()
                    taUpdPriceSellingRR.Update(DsUpdPriceSellingRR.tblArticles)
                End If
                ctr = ctr + 1
            Loop
            ctr = 0
        End If
        ' The last number is kept whether or not prices are updated, so the next bill does not
        ' reuse this number.
            'Updating last Invoice No.
            ' Stores this invoice number as the last retail invoice number.
            taGetLastInvRetail.Fill(DsGetLastInvRetail.tblLastInvNoRet)

            ' The stored last number includes the "RT-" prefix.
            dr = DsGetLastInvRetail.tblLastInvNoRet.Rows(0)
            dr.BeginEdit()
            dr("LastInvNo") = txtInvNo.Text
            dr.EndEdit()
            taGetLastInvRetail.Update(DsGetLastInvRetail.tblLastInvNoRet)

            ctr = 0

        ''''''''''' initilizing variables
        flgExistingInv = 0
        vrCustomerIDPublic = ""
        ComboInvoiceArticles.Items.Clear()
        ' If any step here throws, the remaining resets are skipped, but the next number is still
        ' set below.
        Try
            lblCreditLimit.Text = ""
            lblCustomerID.Text = ""
            flgIfCustomerSelected = 0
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
            flgExistingInv = 0
            vrCallComesFromInvoice = 0
            ComboInvoiceArticles.Items.Clear()
            vrCustomerIDPublic = ""
            vrTaxType = ""
            vrTaxRate = ""
            vrPaymentTermInv = ""
            vrTermOfDeliveryInv = ""
            dgvInvoice.Rows.Clear()
            vrBalanceLimit = 0
            vrStockinHandsInv = ""
            vrStockAfterSales = ""
            vrVendorIDInv = ""
            vrCostPriceInv = ""
            txtInvNo.Clear()
            txtDiscount.Clear()
            txtBalanceDue.Clear()
            txtReceived.Clear()
        Catch ex As Exception
            Dim exp As Exception
            exp = ex
        End Try
        ' vrInvNoWrite must be numeric here; "41" gives 42 in the box.
        txtInvNo.Text = vrInvNoWrite + 1
        ctr = 0

    End Sub

    ''' <summary>
    ''' Rewrites every row now in the payments table with the new total and date. Each balance is
    ''' the total minus that row's Rec, so 500 with 150 received leaves 350.
    ''' </summary>
    Private Sub EditRec()
        Dim dr As DataRow
        Dim ctr As Integer
        ctr = 0
        Do While DsSavePaymentRecRR.tblInvPayments.Rows.Count > ctr
            dr = DsSavePaymentRecRR.tblInvPayments.Rows(ctr)
            dr.BeginEdit()
            dr("InvValue") = vrGrandTotal
            dr("InvDate") = Format(dpkInv.Value, "dd-MMM-yyyy")
            dr("Balance") = vrGrandTotal - Val(DsSavePaymentRecRR.tblInvPayments.Rows(ctr)("Rec"))
            dr.EndEdit()
            taSavePaymentRecRR.Update(DsSavePaymentRecRR.tblInvPayments)
            ctr = ctr + 1
        Loop
    End Sub

    ''' <summary>
    ''' Checks the edited quantity against available stock and recalculates.
    ''' </summary>
    Private Sub dgvInvoice_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvInvoice.CellValueChanged
        ' Calculations writes the line totals (column 7) back into the grid, and Mono raises this
        ' event for every write, so those writes must not start the calculations again.
        If e.ColumnIndex = 7 Then Exit Sub
        Try
            ' A non-numeric quantity is replaced by "0". That write raises this event again with a
            ' numeric value, which runs the stock check and calculations.
            If IsNumeric(dgvInvoice.Item(5, dgvInvoice.CurrentRow.Index).Value) = False Then
                dgvInvoice.Item(5, dgvInvoice.CurrentRow.Index).Value = "0"

            Else
                If vrDirectInvoice = 0 Then
                    ' Available stock is read from row 0, column 2 of the stock view. For example,
                    ' 4 in stock against 6 entered shows the message and sets the quantity to 0.
                    If Val(dgvStockView.Item(2, 0).Value) < Val(dgvInvoice.Item(5, dgvInvoice.CurrentRow.Index).Value) Then
                        MsgBox("Stock is less than the sales quanitity entered!", MsgBoxStyle.Critical)
                        dgvInvoice.Item(5, dgvInvoice.CurrentRow.Index).Value = 0
                    Else
                        Dim vrOldVarLastStock As String
                        ' Stock after the sale is column 8 plus available stock minus the
                        ' quantity, so 2 + 4 − 5 = 1.
                        vrOldVarLastStock = Val(dgvInvoice.Item(8, dgvInvoice.CurrentRow.Index).Value) + Val(dgvStockView.Item(2, 0).Value)
                        vrStockAfterSales = Val(vrOldVarLastStock) - Val(dgvInvoice.Item(5, dgvInvoice.CurrentRow.Index).Value)
                    End If
                End If

            End If

            Calculations()

        Catch ex As Exception
            Dim exp As Exception
            exp = ex
        End Try
    End Sub

    ''' <summary>
    ''' Recomputes all totals from zero on each call. For example, a line of 3 at 2.50 shows 7.50; a
    ''' discount of 1 gives a grand total of 6.50; and a balance limit of 100 leaves 93.50 of
    ''' credit.
    ''' </summary>
    Private Sub Calculations()
        Try
            Dim ctr As Integer

            ctr = 0
            txtNoOfItems.Clear()
            vrRowTotal = 0
            vrTotalAmount = 0
            vrGrandTotal = 0
            vrTotalOfTaxables = 0
            vrTotalDiscount = 0
            Do While ctr < dgvInvoice.Rows.Count
                vrRowTotal = Val(dgvInvoice.Item(5, ctr).Value) * Val(dgvInvoice.Item(6, ctr).Value)
                ' The item count is the sum of the quantities, not the number of lines.
                txtNoOfItems.Text = Val(txtNoOfItems.Text) + Val(dgvInvoice.Item(5, ctr).Value)
                dgvInvoice.Item(7, ctr).Value = Format(Val(vrRowTotal), "#######0.00")

                vrTotalAmount = vrRowTotal + vrTotalAmount
                lblTotalAmount.Text = Format(Val(vrTotalAmount), "########0.00")

                ctr = ctr + 1

            Loop
            vrTotalDiscount = Val(txtDiscount.Text)
            vrGrandTotal = vrTotalAmount - vrTotalDiscount
            lblGrandTotal.Text = Format(vrGrandTotal, "#########0.00")
            ''''' clculating credit
            lblCreditLimit.Text = "Credit Limit " & " " & vrCrncySign & "  " & Format(vrBalanceLimit - vrGrandTotal, "########0.00")
            vrBalLimitinvoiceSave = vrBalanceLimit - vrGrandTotal
            ' Balance due is the grand total as shown, rounded to two places, minus the amount
            ' received.
            txtBalanceDue.Text = Val(lblGrandTotal.Text) - Val(txtReceived.Text)
            ' The label turns red only when the limit is exceeded and credit warnings are switched
            ' on.
            If vrBalLimitinvoiceSave < 0 And vrIfCreditWarning = "Yes" Then
                lblCreditLimit.ForeColor = Color.Red
            Else
                lblCreditLimit.ForeColor = Color.Black
            End If

        Catch ex As Exception
            Dim exp As Exception
            exp = ex
        End Try
    End Sub

    ''' <summary>
    ''' Computes the same line and grand totals as Calculations, but leaves the item count and
    ''' balance due untouched and shows the balance limit without subtracting the grand total.
    ''' </summary>
    Private Sub CalculationsLoad()
        Try
            Dim ctr As Integer

            ctr = 0
            vrRowTotal = 0
            vrTotalAmount = 0
            vrGrandTotal = 0
            vrTotalOfTaxables = 0
            vrTotalDiscount = 0
            Do While ctr < dgvInvoice.Rows.Count
                vrRowTotal = Val(dgvInvoice.Item(5, ctr).Value) * Val(dgvInvoice.Item(6, ctr).Value)
                dgvInvoice.Item(7, ctr).Value = Format(Val(vrRowTotal), "#######0.00")

                vrTotalAmount = vrRowTotal + vrTotalAmount
                lblTotalAmount.Text = Format(Val(vrTotalAmount), "########0.00")

                ctr = ctr + 1

            Loop
            vrTotalDiscount = Val(txtDiscount.Text)
            vrGrandTotal = vrTotalAmount - vrTotalDiscount
            lblGrandTotal.Text = Format(vrGrandTotal, "#########0.00")
            ''''' clculating credit
            lblCreditLimit.Text = "Credit Limit " & " " & vrCrncySign & "  " & Format(vrBalanceLimit, "########0.00")
            vrBalLimitinvoiceSave = vrBalanceLimit

            If vrBalLimitinvoiceSave < 0 And vrIfCreditWarning = "Yes" Then
                lblCreditLimit.ForeColor = Color.Red
            Else
                lblCreditLimit.ForeColor = Color.Black
            End If


        Catch ex As Exception
            Dim exp As Exception
            exp = ex
        End Try
    End Sub

    ''' <summary>
    ''' Only recalculates; Calculations computes no tax of its own.
    ''' </summary>
    Private Sub chkApplyTax_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Calculations()

    End Sub

    ''' <summary>
    ''' Runs the same follow-up steps as a row deletion.
    ''' </summary>
    Private Sub cmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRefresh.Click
        RowNoFixer()
        Calculations()
        UpdArticleCollection()
    End Sub

    ''' <summary>
    ''' Lists the product IDs of real lines in grid order. A product on two lines appears twice.
    ''' </summary>
    Private Sub UpdArticleCollection()
        Try
            Dim ctr As Integer
            ctr = 0
            ComboInvoiceArticles.Items.Clear()
            Do While ctr < dgvInvoice.RowCount
                If Not dgvInvoice.Rows(ctr).Cells(1).Value = "Click Me" Then
                    ComboInvoiceArticles.Items.Add(dgvInvoice.Rows(ctr).Cells(1).Value)
                End If
                ctr = ctr + 1
            Loop
        Catch ex As Exception
            Dim exp As Exception
            exp = ex
        End Try

    End Sub

    ''' <summary>
    ''' Skipped until flgLoadDone is 1. An empty or non-numeric discount is reset to 0, and that
    ''' change raises this event again, which then recalculates.
    ''' </summary>
    Private Sub txtDiscount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDiscount.TextChanged
        If flgLoadDone = 1 Then

            If IsNumeric(txtDiscount.Text) = False Then
                cmdRefresh.Enabled = True
                txtDiscount.Text = 0
            Else
                Calculations()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Hides the buyer prompt and sets vrCallComesFromInvoice to 1 before opening the customer
    ''' dialog.
    ''' </summary>
    Private Sub cmdCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCustomer.Click
        picSelectBuyer.Visible = False
        lblCustomer.Visible = False
        vrCallComesFromInvoice = 1
        frmViewCustomers.ShowDialog()
        ' Without a window manager Mono raises no Activated when the dialog closes.
        frmInvoiceRetail_Activated(Me, EventArgs.Empty)
        lblCreditLimit.Visible = True
    End Sub


    ''' <summary>
    ''' Only the current row changes. In direct mode its product ID cell becomes editable, and its
    ''' blank value is not the placeholder, so the row will be saved. Unchecking restores "Click
    ''' Me", which SaveInvoice skips.
    ''' </summary>
    Private Sub chkDirectSales_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDirectSales.CheckedChanged

        If chkDirectSales.CheckState = CheckState.Checked Then
            vrDirectInvoice = 1
            dgvStockView.Enabled = False
            dgvInvoice.Item(1, dgvInvoice.CurrentRow.Index).ReadOnly = False
            dgvInvoice.Item(1, dgvInvoice.CurrentRow.Index).Value = "  "
            dgvInvoice.Item(4, dgvInvoice.CurrentRow.Index).ReadOnly = False
        Else
            vrDirectInvoice = 0
            dgvStockView.Enabled = True
            dgvInvoice.Item(1, dgvInvoice.CurrentRow.Index).ReadOnly = True
            dgvInvoice.Item(1, dgvInvoice.CurrentRow.Index).Value = "Click Me"
            dgvInvoice.Item(4, dgvInvoice.CurrentRow.Index).ReadOnly = True
        End If
    End Sub

    ''' <summary>
    ''' Stores the row's column 8 quantity and product ID for UserDeletedRow. It also writes them
    ''' into the hold grid, making that grid one row longer than the index written.
    ''' </summary>
    Private Sub dgvInvoice_UserDeletingRow(sender As Object, e As DataGridViewRowCancelEventArgs) Handles dgvInvoice.UserDeletingRow
        vrQntyBeingDeleted = dgvInvoice.Item(8, e.Row.Index).Value
        vrCurrentPIDDel = dgvInvoice.Item(1, e.Row.Index).Value
        dgvHoldArts.RowCount = a + 1
        dgvHoldArts.Item(0, a).Value = vrCurrentPIDDel
        dgvHoldArts.Item(1, a).Value = vrQntyBeingDeleted
    End Sub

    ''' <summary>
    ''' Sets flgPrintCall, sets d to 0 and builds both report numbers before SaveInvoice replaces
    ''' the box with the next number. Then it saves, shows the report view and refreshes the form.
    ''' </summary>
    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        flgPrintCall = 1
        d = 0
        vrInvNoReport = "RT-" & txtInvNo.Text
        vrInvNoRetail = "RT-" & txtInvNo.Text
        SaveInvoice()
        frmInvoiceRetailView.ShowDialog()
        frmInvoiceRetail_Activated(Me, EventArgs.Empty)

    End Sub
End Class
End Namespace
