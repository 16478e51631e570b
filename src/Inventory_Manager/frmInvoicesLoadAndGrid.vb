' Builds a new invoice or reopens a saved one for editing, and keeps its line grid, stock panel
' and customer details in step while the user works. The Load handler fills the table adapters and
' then takes one of two paths on flgExistingInv: a new invoice gets the next number and a single
' "Click Me" entry line, while an edit locks the number and copies the saved lines into the grid.
' Choices made in the customer and product picker forms come back through shared module variables,
' which the Activated handler reads once flgLoadDone is set. On every line, column 1 holds the
' product or the "Click Me" marker, and column 8 holds the quantity already booked on the saved
' invoice. Deleting a line gives its stock back in the database at once, and FormClosed takes back
' the stock for the rows counted in dgvHoldArts.
Namespace Inventory_Manager
Partial Public Class frmInvoices
    Inherits System.Windows.Forms.Form

#Region "MyEvents"

#End Region

#Region "FormEvents"

    ''' <summary>
    ''' The adapter fills before the Try use txtInvNo.Text as it stands when the form opens. The
    ''' new-invoice path then refills the lines under the computed number, and the edit path refills
    ''' payments and summary under vrInvNoWrite.
    ''' </summary>
    Private Sub frmInvoices_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        taGetArticleInfoInvNow.Fill(DsGetArticleInfoInvNow.tblArticles, vrProductIDPublicInv)

        taPickLastInvNo.Fill(DsPickLastInvNo.tblLastInvNo)

        taSavePaymentRec.Fill(DsSavePaymentRec.tblInvPayments, txtInvNo.Text)

        taGetinvoiceNo.Fill(DsGetinvoiceNo.tblInvSummary)

        taSaveInvSummary.Fill(DsSaveInvSummary.tblInvSummary, Me.txtInvNo.Text)

        taSaveInv.Fill(DsSaveInv.tblInvoices, Me.txtInvNo.Text)

        taGetCustomerInfo.Fill(DsGetCustomerInfo.tblCustomer, vrCustomerIDPublic)

        taGetMyInfo.Fill(DsGetMyInfo.tblPreferences)

        Try
            ' Zero means a new invoice. For a new invoice vrDifferenceOfInvoice starts at 0, and
            ' for an edit it starts at the previous grand total.
            If flgExistingInv = 0 Then
                vrDifferenceOfInvoice = 0
                ' The test is whether any invoice summary exists at all, but the number itself
                ' comes from row 0 of tblLastInvNo, so that table must have a row whenever the
                ' summary table does.
                If Me.DsGetinvoiceNo.tblInvSummary.Rows.Count > 0 Then
                    If IsNumeric(Me.DsPickLastInvNo.tblLastInvNo.Rows(0).Item("LastInvNo")) Then
                        ' A numeric last number is incremented, so "20207" gives 20208.
                        vrInvNoWrite = Val(Me.DsPickLastInvNo.tblLastInvNo.Rows(0).Item("LastInvNo")) + 1
                    Else
                        ' A non-numeric last number gets "-1" appended, so "A12" gives "A12-1". A
                        ' later "A12-1" is also non-numeric and gives "A12-1-1".
                        vrInvNoWrite = Me.DsPickLastInvNo.tblLastInvNo.Rows(0).Item("LastInvNo") & "-1"
                    End If
                Else
                    ' With no saved summaries at all, numbering starts from this fixed value.
                    vrInvNoWrite = "20201"
                End If

                Me.txtInvNo.Text = vrInvNoWrite


                ' The invoice lines are cleared and then reloaded under the number just chosen, so
                ' they no longer belong to the textbox's starting value.
                Me.DsSaveInv.tblInvoices.Clear()
                taSaveInv.Fill(DsSaveInv.tblInvoices, vrInvNoWrite)

                taGetCustInfo.Fill(DsGetCustInfo.tblCustomer, vrCustomerIDPublic)

                ' Preferences row 0 must exist. If it doesn't, the exception goes to the Catch, a
                ' message is shown, and the rest of the load, including flgLoadDone, is skipped.
                vrCrncySign = Me.DsGetMyInfo.tblPreferences.Rows(0).Item("Currency")
                vrAllowToChangePrice = Me.DsGetMyInfo.tblPreferences.Rows(0).Item("ChangePriceTo")
                vrIfShowVendorIDWhenMakeInvoice = Me.DsGetMyInfo.tblPreferences.Rows(0).Item("ShowVendorName")
                vrIfShowCostPriceWhenMakeInvoice = Me.DsGetMyInfo.tblPreferences.Rows(0).Item("ShowPurchasePrice")
                vrIfUPDPrice = Me.DsGetMyInfo.tblPreferences.Rows(0).Item("UpdSellingPrice")
                vrCompanyLogo = Me.DsGetMyInfo.tblPreferences.Rows(0).Item("Logo")

                Me.lblAmount.Text = "Total Value: " & vrCrncySign
                Me.lblGT.Text = "Grand Total: " & vrCrncySign

                ' The discount box is given the shared tax rate here, and the edit path fills it
                ' from the saved TaxRate column, so both paths treat this box as the tax rate.
                Me.txtDiscount.Text = vrTaxRate
                Me.txtPaymentTerm.Text = vrPaymentTermInv
                Me.txtDeliveryTerm.Text = vrTermOfDeliveryInv

                Me.txtInvNo.Focus()

                Me.dpkInv.Value = Today.Date
                Me.txtNotesOnInv.Text = Me.DsGetMyInfo.tblPreferences.Rows(0).Item("InvNotes")
                ' The entry line is a row of its own (the grid adds none), so its marker is kept.
                Me.dgvInvoice.RowCount = 1
                ' The "Click Me" marker in column 1 is what CellEnter and the picker flow use to
                ' recognise the entry line. Column 8 is 0 because this line has no quantity on a
                ' saved invoice.
                Me.dgvInvoice.Rows(0).Cells(1).Value = "Click Me"
                Me.dgvInvoice.Rows(0).Cells(8).Value = 0


                Me.picSelectBuyer.Visible = True
                Me.lblCustomer.Visible = True


            Else
                'Cmd is from Edit button.

                'Exiting Invoice
                vrDifferenceOfInvoice = vrGrandTotal
                ' When editing, the buyer picker is hidden, so the invoice's customer cannot be
                ' changed.
                Me.picSelectBuyer.Visible = False
                Me.lblCustomer.Visible = False

                ' This flag lets a double-click on column 1 open the product picker straight away,
                ' without first choosing a customer.
                flgIfCustomerSelected = 1
                Dim i As Integer = 0

                Me.txtInvNo.Text = vrInvNoWrite
                ' The number of a saved invoice is locked and shown white on black.
                Me.txtInvNo.Enabled = False
                Me.txtInvNo.BackColor = Color.Black
                Me.txtInvNo.ForeColor = Color.White

                taSavePaymentRec.Fill(DsSavePaymentRec.tblInvPayments, vrInvNoWrite)

                taSaveInvSummary.Fill(DsSaveInvSummary.tblInvSummary, vrInvNoWrite)
                ' Only row 0 (i is still 0) of the summary is read, for the amount received, the
                ' status and the receiver's details.
                If Me.DsSaveInvSummary.tblInvSummary.Rows.Count > 0 Then
                    vrBalanceCalc = Me.DsSaveInvSummary.tblInvSummary.Rows(i).Item("AmntRec")
                    vrStatusPickedInv = Me.DsSaveInvSummary.tblInvSummary.Rows(i).Item("Status")
                    vrPickRecBy = Me.DsSaveInvSummary.tblInvSummary.Rows(i).Item("RecBy")
                    vrPickRecDate = Me.DsSaveInvSummary.tblInvSummary.Rows(i).Item("RecDate")
                End If

                Me.DsGetInvForEditNow.tblInvoices.Clear()
                ' The summary fill above is not checked: row 0 of it is read again for CustomerID
                ' a few lines below without any row-count check, so an invoice with no summary row
                ' throws there and ends up in the message-box Catch.
                taGetInvForEditNow.Fill(DsGetInvForEditNow.tblInvoices, vrInvNoWrite)

                'Make no. of rows in the invoice table = rows in voices database
                Me.dgvInvoice.RowCount = DsGetInvForEditNow.tblInvoices.Rows.Count + 1
                Me.dgvInvoice.Rows(dgvInvoice.RowCount - 1).Cells(1).Value = "Click Me"
                Me.dgvInvoice.Rows(dgvInvoice.RowCount - 1).Cells(8).Value = 0
                ' The customer comes from the summary, which an invoice saved with no lines has too.
                vrCustomerIDPublic = Me.DsSaveInvSummary.tblInvSummary.Rows(i).Item("CustomerID")
                Me.lblCustomerID.Text = vrCustomerIDPublic

                ' Date, currency, terms, tax rate, totals, notes and delivery address are stored
                ' again on every line and overwritten on each pass, so the last line's values are
                ' the ones kept. vrBrand also ends up holding the last line's brand.
                While DsGetInvForEditNow.tblInvoices.Rows.Count > i
                    Me.dpkInv.Value = Me.DsGetInvForEditNow.tblInvoices.Rows(i).Item("InvDate")
                    Me.dgvInvoice(1, i).Value = Me.DsGetInvForEditNow.tblInvoices.Rows(i).Item("ProductID")
                    Me.dgvInvoice(2, i).Value = Me.DsGetInvForEditNow.tblInvoices.Rows(i).Item("Brand")
                    Me.dgvInvoice(3, i).Value = Me.DsGetInvForEditNow.tblInvoices.Rows(i).Item("ProductDesc")
                    Me.dgvInvoice(4, i).Value = Me.DsGetInvForEditNow.tblInvoices.Rows(i).Item("CatMark")
                    Me.dgvInvoice(5, i).Value = Me.DsGetInvForEditNow.tblInvoices.Rows(i).Item("Qnty")
                    Me.dgvInvoice(6, i).Value = Me.DsGetInvForEditNow.tblInvoices.Rows(i).Item("UPrice")
                    Me.dgvInvoice(7, i).Value = Me.DsGetInvForEditNow.tblInvoices.Rows(i).Item("TotalOfRow")
                    ' The saved quantity is kept in column 8 so that CellEnter can add it back to
                    ' current stock. That stock was already taken off when the invoice was saved.
                    Me.dgvInvoice(8, i).Value = Me.DsGetInvForEditNow.tblInvoices.Rows(i).Item("Qnty")

                    vrCrncySign = Me.DsGetInvForEditNow.tblInvoices.Rows(i).Item("Currency")
                    Me.txtDeliveryTerm.Text = Me.DsGetInvForEditNow.tblInvoices.Rows(i).Item("TermOfDelivery")
                    Me.txtPaymentTerm.Text = Me.DsGetInvForEditNow.tblInvoices.Rows(i).Item("PaymentTerm")
                    Me.txtDiscount.Text = Me.DsGetInvForEditNow.tblInvoices.Rows(i).Item("TaxRate")
                    vrCompanyLogo = Me.DsGetInvForEditNow.tblInvoices.Rows(i).Item("Logo")
                    Dim vrTaxableAmnt As Double = Me.DsGetInvForEditNow.tblInvoices.Rows(i).Item("TaxableAmnt")
                    Me.lblTotalAmount.Text = Me.DsGetInvForEditNow.tblInvoices.Rows(i).Item("TotalAmnt")
                    Me.lblGrandTotal.Text = Me.DsGetInvForEditNow.tblInvoices.Rows(i).Item("GrandTotal")
                    vrGrandTotalAtEdit = Me.DsGetInvForEditNow.tblInvoices.Rows(i).Item("GrandTotal")
                    Me.txtNotesOnInv.Text = Me.DsGetInvForEditNow.tblInvoices.Rows(i).Item("NotesInv")

                    'Delivery address
                    vrShippingAddress1 = Me.DsGetInvForEditNow.tblInvoices.Rows(i).Item("DAddress1")
                    vrShippingAddress2 = Me.DsGetInvForEditNow.tblInvoices.Rows(i).Item("DAddress2")
                    vrShippingAddress3 = Me.DsGetInvForEditNow.tblInvoices.Rows(i).Item("DAddress3")

                    vrBrand = Me.DsGetInvForEditNow.tblInvoices.Rows(i).Item("Brand")
                    i += 1
                End While

                taGetCustomerInfo.Fill(DsGetCustomerInfo.tblCustomer, vrCustomerIDPublic)

                ' The customer's balance limit is raised by this invoice's saved grand total, so
                ' it does not count against itself. For example, BalanceLimit 500 and grand total
                ' 200 give 700, and a CreditLimit of 1000 then gives a previous balance of 300.
                ' The customer row 0 must exist.
                vrBalanceLimit = DsGetCustomerInfo.tblCustomer.Rows(0).Item("BalanceLimit") + Val(vrGrandTotalAtEdit)
                vrPreviousBalance = Val(Me.DsGetCustomerInfo.tblCustomer.Rows(0).Item("CreditLimit")) - Val(vrBalanceLimit)
                vrIfCreditWarning = Me.DsGetCustomerInfo.tblCustomer.Rows(0).Item("CreditWarning")

                UpdArticleCollection()

                'make tracking integer 0 for while runs
                i = 0
            End If

            ' Both paths end here, so the lines are numbered from 1 in column 0 (the entry line
            ' included) and totals are worked out only after the grid is complete.
            RowNoFixer()
            CalculationsLoad()

            Me.ToolTip1.SetToolTip(Me.cmdShippingAddress, "Click to view / edit delivery address")
            Me.ToolTip1.SetToolTip(Me.cmdCustomerReminder, "Redminder for selected Customer")
            Me.ToolTip1.SetToolTip(Me.cmdProductReminder, "Reminder for selected product")
            Me.ToolTip1.SetToolTip(Me.cmdRefresh, "Refresh Calculations")
            Me.ToolTip1.SetToolTip(Me.picWarning, "Credit Limit Warning")

            ' Set only after every step above has succeeded. Until then, the Activated handler
            ' ignores the shared picker variables.
            flgLoadDone = 1
            Me.dgvInvoice.Rows(0).Selected = False
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try


    End Sub

    ''' <summary>
    ''' The buyer and product pickers hand their choice back through the shared variables; this
    ''' shows it on the invoice when the form comes back to the front.
    ''' </summary>
    Private Sub frmInvoices_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Activated also runs when the form first shows, and after each dialog closes. The flag
        ' stops it from acting on a half-loaded form.
        If flgLoadDone = 1 Then
            Try
                'Buyer returned by frmViewCustomers
                If Len(vrCustomerIDPublic) > 0 And Me.lblCustomerID.Text <> vrCustomerIDPublic Then
                    taGetCustInfo.Fill(DsGetCustInfo.tblCustomer, vrCustomerIDPublic)
                    If Me.DsGetCustInfo.tblCustomer.Rows.Count > 0 Then
                        Me.lblCustomerID.Text = vrCustomerIDPublic
                        flgIfCustomerSelected = 1
                        vrIfCreditWarning = Me.DsGetCustInfo.tblCustomer.Rows(0).Item("CreditWarning")
                        Me.txtPaymentTerm.Text = vrPaymentTermInv
                        Me.txtDeliveryTerm.Text = vrTermOfDeliveryInv
                        Me.picSelectBuyer.Visible = False
                        Me.lblCustomer.Visible = False
                        If Len(vrReminderBuyerInv) > 0 Then
                            Me.cmdCustomerReminder.Enabled = True
                            Me.tmrReminder.Enabled = True
                            Me.tmrMakeVisible.Enabled = True
                        End If
                        Calculations()
                    End If
                End If

                'Product returned by frmViewArticles
                If Len(vrProductIDPublicInv) > 0 Then
                    ' The product goes onto whichever row is current. The quantity in column 5 is
                    ' left for the user, and column 8 is 0 because nothing of this product is
                    ' booked on the saved invoice for this row.
                    Dim vrRowNo As Integer = Me.dgvInvoice.CurrentRow.Index
                    Me.dgvInvoice(1, vrRowNo).Value = vrProductIDPublicInv
                    Me.dgvInvoice(2, vrRowNo).Value = vrBrand
                    Me.dgvInvoice(3, vrRowNo).Value = vrDescInv
                    Me.dgvInvoice(4, vrRowNo).Value = vrCatMarkPO
                    Me.dgvInvoice(6, vrRowNo).Value = vrUPriceInv
                    Me.dgvInvoice(8, vrRowNo).Value = 0
                    ' A product put on the entry line gets a new entry line below it.
                    If vrRowNo = Me.dgvInvoice.RowCount - 1 Then
                        Me.dgvInvoice.RowCount = Me.dgvInvoice.RowCount + 1
                        Me.dgvInvoice(1, Me.dgvInvoice.RowCount - 1).Value = "Click Me"
                        Me.dgvInvoice(8, Me.dgvInvoice.RowCount - 1).Value = 0
                    End If

                    ' The stock panel works on its row 0, which the grid does not make by itself.
                    Me.dgvStockView.RowCount = 1
                    Me.dgvStockView(0, 0).Value = vrProductIDPublicInv
                    ' The stock-in-hand value goes into both stock columns 2 and 3, and also into
                    ' both of their labels.
                    Me.dgvStockView(1, 0).Value = vrStoreInv
                    Me.dgvStockView(2, 0).Value = vrStockinHandsInv
                    Me.dgvStockView(3, 0).Value = vrStockinHandsInv
                    Me.dgvStockView(4, 0).Value = vrVendorIDInv
                    Me.dgvStockView(5, 0).Value = vrCostPriceInv
                    Me.lblOne.Text = vrProductIDPublicInv
                    Me.lblTwo.Text = vrStoreInv
                    Me.lblThree.Text = vrStockinHandsInv
                    Me.lblFour.Text = vrStockinHandsInv
                    Me.lblFive.Text = vrVendorIDInv
                    Me.lblSix.Text = vrCostPriceInv

                    If Len(vrReminderProductInv) > 0 Then
                        Me.cmdProductReminder.Enabled = True
                        Me.tmrReminder.Enabled = True
                        Me.tmrMakeVisible.Enabled = True
                    End If
                    ' Cleared so that coming back from another dialog does not enter the product
                    ' again.
                    vrProductIDPublicInv = ""
                    RowNoFixer()
                    Calculations()
                    UpdArticleCollection()
                End If
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Dispose()
    End Sub

    Private Sub dgvInvoice_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvInvoice.CellEnter
        Try
            ' The stock panel is only driven from the grid when vrDirectInvoice is 0, the mode
            ' whose entry line carries the "Click Me" marker.
            If vrDirectInvoice = 0 Then
                Dim vrPIDGrid As Object
                Dim vrQntyGrid As String
                Dim vrRowNo As Integer

                'After movement if we land on productPrice or qnty Cell then the "RowIndex movement will be one less than current row"
                vrRowNo = Me.dgvInvoice.CurrentRow.Index
                vrPIDGrid = Me.dgvInvoice(1, vrRowNo).Value
                vrQntyGrid = Me.dgvInvoice(5, vrRowNo).Value

                ' The lookup runs even on the entry line, but the display below is skipped for
                ' "Click Me". If the product has no article row, Rows(0) throws and the error is
                ' swallowed, leaving the panel showing the previous product.
                taGetArticleInfoInvNow.Fill(Me.DsGetArticleInfoInvNow.tblArticles, vrPIDGrid)

                If Not vrPIDGrid = "Click Me" Then
                    Me.dgvStockView(0, 0).Value = vrPIDGrid
                    Me.dgvStockView(1, 0).Value = Me.DsGetArticleInfoInvNow.tblArticles.Rows(0).Item("StorageLocation")
                    Me.dgvStockView(2, 0).Value = Me.DsGetArticleInfoInvNow.tblArticles.Rows(0).Item("CurrentStock")
                    ' Val turns an empty or non-numeric cell into 0, so column 3 always holds a
                    ' number.
                    Me.dgvStockView(3, 0).Value = Val(Me.dgvStockView(3, 0).Value)
                    Me.dgvStockView(4, 0).Value = Me.DsGetArticleInfoInvNow.tblArticles.Rows(0).Item("Vendor")
                    Me.dgvStockView(5, 0).Value = Format(CDbl(Me.DsGetArticleInfoInvNow.tblArticles.Rows(0).Item("CostPrice")), "######0.00")

                    Me.lblOne.Text = vrPIDGrid
                    Me.lblTwo.Text = Me.DsGetArticleInfoInvNow.tblArticles.Rows(0).Item("StorageLocation")
                    ' Shows stock as free for this line: current stock plus the quantity this line
                    ' already has on the saved invoice. For example, stock 40 plus a saved
                    ' quantity of 5 shows 45. New lines add 0.
                    Me.lblThree.Text = Me.DsGetArticleInfoInvNow.tblArticles.Rows(0).Item("CurrentStock") + Val(Me.dgvInvoice(8, Me.dgvInvoice.CurrentRow.Index).Value)
                    Me.lblFour.Text = Val(Me.dgvStockView(3, 0).Value)
                    Me.lblFive.Text = Me.DsGetArticleInfoInvNow.tblArticles.Rows(0).Item("Vendor")
                    Me.lblSix.Text = Format(CDbl(Me.DsGetArticleInfoInvNow.tblArticles.Rows(0).Item("CostPrice")), "######0.00")
                End If
            End If
        Catch ex As Exception
        End Try

        Try
            ' The unit-price column can only be edited when the price-change preference is "Both"
            ' or "INV". BeginEdit then puts whichever cell was entered into edit mode.
            If vrAllowToChangePrice = "Both" Or vrAllowToChangePrice = "INV" Then
                Me.dgvInvoice.Item(6, Me.dgvInvoice.CurrentRow.Index).ReadOnly = False
            Else
                Me.dgvInvoice.Item(6, Me.dgvInvoice.CurrentRow.Index).ReadOnly = True
            End If

            Me.dgvInvoice.BeginEdit(True)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub dgvInvoice_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvInvoice.DoubleClick
        Try
            ' Products can only be picked after a customer has been chosen, and only from column
            ' 1.
            If flgIfCustomerSelected = 1 Then
                If Me.dgvInvoice.CurrentCell.ColumnIndex = 1 Then

                    vrCallComesFromInvoice = 1
                    ' The shared pick results are cleared before the picker opens, so if it closes
                    ' without a choice, vrProductIDPublicInv stays empty and Activated adds no
                    ' line. vrTaxRate is cleared too, and it is the same value that a new
                    ' invoice's load put into the discount box.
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
                MsgBox("Please select the customer ID to make invoice for", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub dgvInvoice_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgvInvoice.MouseDown
        ' A right-click shows the cmsInvoice menu. The call passes no control or position.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Me.cmsInvoice.Show()
        End If
    End Sub

    ''' <summary>
    ''' RowCount - 2 is the row just before the new last row. For example, with RowCount 5, row 3
    ''' gets the number 4, which matches RowNoFixer's numbering of i + 1.
    ''' </summary>
    Private Sub dgvInvoice_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgvInvoice.UserAddedRow

        'On new row addition Actions:

        Me.dgvInvoice.Rows(Me.dgvInvoice.RowCount - 2).Cells(0).Value = Me.dgvInvoice.RowCount - 1

        ' The new last row gets the "Click Me" marker in picker mode and two spaces in direct
        ' mode. Column 8 is 0 in both modes, since nothing is booked yet.
        If vrDirectInvoice = 0 Then
            Me.dgvInvoice.Rows(Me.dgvInvoice.RowCount - 1).Cells(1).Value = "Click Me"
            Me.dgvInvoice.Rows(Me.dgvInvoice.RowCount - 1).Cells(8).Value = 0
        Else
            Me.dgvInvoice.Rows(Me.dgvInvoice.RowCount - 1).Cells(1).Value = "  "
            Me.dgvInvoice.Rows(Me.dgvInvoice.RowCount - 1).Cells(8).Value = 0
        End If


    End Sub

    Private Sub dgvInvoice_UserDeletedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgvInvoice.UserDeletedRow
        ' vrCurrentPIDDel and vrQntyBeingDeleted must already hold the deleted line's product and
        ' quantity. A line with no article row, such as the "Click Me" line, moves no stock.
        taUpdPriceSelling.Fill(DsUpdPriceSelling.tblArticles, vrCurrentPIDDel)

        If Me.DsUpdPriceSelling.tblArticles.Rows.Count > 0 Then
            With Me.DsUpdPriceSelling.tblArticles.Rows(0)
                .BeginEdit()
                ' Val treats an empty quantity as 0. For example, stock 10 with a deleted quantity
                ' of 3 becomes 13.
                .Item("CurrentStock") = Val(vrQntyBeingDeleted) + Val(Me.DsUpdPriceSelling.tblArticles.Rows(0).Item("CurrentStock"))
                .EndEdit()
                ' The restored stock is written to the database at once, before the invoice itself is
                ' saved; closing without saving takes it back (frmInvoices_FormClosed).
                Me.taUpdPriceSelling.Update(DsUpdPriceSelling.tblArticles)
            End With
        End If

        ' The rows are renumbered, because the deletion leaves a gap in column 0.
        RowNoFixer()
        Calculations()
        UpdArticleCollection()
    End Sub

    ''' <summary>
    ''' Closed without saving: the lines deleted since loading are still on the saved invoice, so the
    ''' stock that UserDeletedRow gave back for them (held in dgvHoldArts) is taken off again.
    ''' </summary>
    Private Sub frmInvoices_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Walks dgvHoldArts from row a - 1 down to row 0, using column 0 as the product ID and
        ' column 1 as the quantity. It leaves a at 0, so running it a second time changes nothing.
        While a > 0
            a = a - 1
            taUpdPriceSelling.Fill(DsUpdPriceSelling.tblArticles, dgvHoldArts.Item(0, a).Value)
            If Me.DsUpdPriceSelling.tblArticles.Rows.Count > 0 Then
                With Me.DsUpdPriceSelling.tblArticles.Rows(0)
                    .BeginEdit()
                    ' This undoes the deletion's addition. For example, stock 13 with a held
                    ' quantity of 3 goes back to 10.
                    .Item("CurrentStock") = Val(.Item("CurrentStock")) - Val(dgvHoldArts.Item(1, a).Value)
                    .EndEdit()
                    Me.taUpdPriceSelling.Update(DsUpdPriceSelling.tblArticles)
                End With
            End If
        End While
    End Sub

    ''' <summary>
    ''' Numbers every row 1..RowCount in column 0. For example, after deleting the second of four
    ''' rows, the remaining three become 1, 2, 3.
    ''' </summary>
    Private Sub RowNoFixer()
        Dim i As Integer = 0
        While Me.dgvInvoice.RowCount > i
            Me.dgvInvoice.Rows(i).Cells(0).Value = i + 1
            i = i + 1
        End While
    End Sub

    ''' <summary>
    ''' Together with tmrMakeVisible, this timer alternately hides and shows the reminder shape
    ''' while both are enabled. Both are switched on together when a customer or product reminder
    ''' exists.
    ''' </summary>
    Private Sub tmrReminder_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrReminder.Tick
        Me.rsReminder.Visible = False
    End Sub

    Private Sub tmrMakeVisible_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrMakeVisible.Tick
        Me.rsReminder.Visible = True
    End Sub

    ''' <summary>
    ''' Close raises FormClosed, so its stock take-back loop runs after the save for whatever count
    ''' dgvHoldArts is left with.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        SaveInvoice()
        ' Closed first: under Mono a dialog that is only disposed leaves its caller disabled.
        Me.Close()
        Me.Dispose()
    End Sub
#End Region

End Class
End Namespace
