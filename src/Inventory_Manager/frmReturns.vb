' Records purchase returns, which take stock out, and sales returns, which put stock back, against
' one earlier purchase or invoice line. The user picks the return type, the vendor or buyer, the
' article and a quantity. Enter or Find then lists matching purchase or invoice lines in dgvPR or
' dgvSr. Clicking a row stores its reference in vrPickRefNo, prices the return into
' vrValueChangeAfterRet and can enable Save. Save rewrites the article's CurrentStock and, unless
' the party is "Cash Sales", lowers the linked account records by the same value. Changing the
' party, article, type or quantity clears the picked reference or disables Save, so each save
' needs a fresh grid pick.
Imports System.Data.SqlServerCe
Namespace Inventory_Manager
Public Class frmReturns

    ''' <summary>
    ''' Every branch of the lookup and save logic tests this value. It starts as "PR" to match the
    ''' purchase grid shown on load.
    ''' </summary>
    Private vrTransactionType As String = "PR" 'PR=Purchase Return,SR=Sales Return
    ''' <summary>
    ''' Both hold numbers as text: the stock read at save time and the stock to write back.
    ''' </summary>
    Private vrCurrentStock, vrStockUPD As String
    ''' <summary>
    ''' Row index used by ComboLoaders. It is set back to 0 after each full pass so the next call
    ''' starts from the first row.
    ''' </summary>
    Private d As Integer = 0
    ''' <summary>
    ''' PO number or invoice number of the picked grid row. It is reset to "" whenever the party,
    ''' article or type changes.
    ''' </summary>
    Private vrPickRefNo As String = ""
    ''' <summary>
    ''' Stock text with " pcs." appended. It is captured when the article is chosen and shown in the
    ''' message after saving.
    ''' </summary>
    Private vrGetOldStock As String

    ''' <summary>
    ''' Switches to purchase returns: shows the vendor picker and purchase grid, and hides and
    ''' empties the sales grid. It also drops any picked reference, so Save stays off until a new
    ''' row is picked.
    ''' </summary>
    Private Sub rbPR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbPR.Click
        vrTransactionType = "PR"
        cmbVendor.Enabled = True
        cmbVendor.Visible = True
        cmbBuyer.Enabled = False
        cmbBuyer.Visible = False
        dgvPR.Visible = True
        dgvSr.Visible = False
        dgvSr.Rows.Clear()
        txtBrand.Clear()
        txtGoodsIn.Clear()
        lblVenBuyer.Text = "Select Vendor"

        Label4.Text = "Select Refence Below To Which Given Article Belongs"
        vrPickRefNo = ""
        cmdSave.Enabled = False

    End Sub
    ''' <summary>
    ''' Mirror of the purchase-return switch: shows the buyer picker and invoice grid, and empties
    ''' the purchase grid.
    ''' </summary>
    Private Sub rbSR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbSR.Click
        vrTransactionType = "SR"
        cmbBuyer.Enabled = True
        cmbBuyer.Visible = True
        cmbVendor.Enabled = False
        cmbVendor.Visible = False
        dgvPR.Visible = False
        dgvSr.Visible = True
        dgvPR.Rows.Clear()
        txtBrand.Clear()
        txtGoodsIn.Clear()
        lblVenBuyer.Text = "Select Buyer"

        Label4.Text = "Select Invoice No. Below To Which Given Article Belongs"
        vrPickRefNo = ""
        cmdSave.Enabled = False

    End Sub
    ''' <summary>
    ''' Rereads the article so the stock change starts from the value now in the database, not the
    ''' one shown when the article was picked. Each lookup below edits only its first returned row.
    ''' The handler relies on vrPickRefNo and vrValueChangeAfterRet having been set by a grid click.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        'New section to get current stock from db and store it in variable
        taRecordReturns.Fill(DsRecordReturns.tblArticles, cmbArticleNo.Text)
        ' When the article lookup returns no row, the handler writes nothing.
        If DsRecordReturns.tblArticles.Rows.Count > 0 Then

            vrCurrentStock = DsRecordReturns.tblArticles.Rows(0).Item("CurrentStock")

            'Updating current stock takes in to account the transaction type either purchase or sales returns
            'Also updates payables in case of purchase return
            If vrTransactionType = "PR" Then
                ' A purchase return takes goods out of stock; for example, stock 120 with 5
                ' returned gives 115.
                vrStockUPD = Val(vrCurrentStock) - CDbl(txtGoodsIn.Text)

                ' For any vendor but "Cash Sales", the payable and payment-made rows for the
                ' picked PO are both lowered by the returned value. For example, 5 pcs at 20
                ' lowers Amount, TotalValue and both Balances by 100.
                If cmbVendor.Text <> "Cash Sales" Then

                    taUpdPAAfterRet.Fill(DsUpdPAAfterRet.tblPayables, cmbVendor.Text, vrPickRefNo)
                    Dim r As DataRow
                    r = DsUpdPAAfterRet.tblPayables.Rows(0)
                    r.BeginEdit()
                    r.Item("Amount") = Val(DsUpdPAAfterRet.tblPayables.Rows(0)("Amount")) - Val(vrValueChangeAfterRet)
                    r.Item("Balance") = Val(DsUpdPAAfterRet.tblPayables.Rows(0)("Balance")) - Val(vrValueChangeAfterRet)
                    r.EndEdit()
                    taUpdPAAfterRet.Update(DsUpdPAAfterRet.tblPayables)

                    taPMade.Fill(DsPMade.tblPaymentsMade, vrPickRefNo, cmbVendor.Text)
                    Dim rr As DataRow
                    rr = DsPMade.tblPaymentsMade.Rows(0)
                    rr.BeginEdit()
                    rr.Item("TotalValue") = Val(DsPMade.tblPaymentsMade.Rows(0)("TotalValue")) - Val(vrValueChangeAfterRet)
                    rr.Item("Balance") = Val(DsPMade.tblPaymentsMade.Rows(0)("Balance")) - Val(vrValueChangeAfterRet)
                    rr.EndEdit()
                    taPMade.Update(DsPMade.tblPaymentsMade)
                End If
            End If

            If vrTransactionType = "SR" Then
                ' A sales return puts goods back; for example, stock 120 plus 5 gives 125.
                vrStockUPD = Val(vrCurrentStock) + CDbl(txtGoodsIn.Text)

                If cmbBuyer.Text <> "Cash Sales" Then
                    ' Loads the invoice line matching this invoice, article and buyer; only its
                    ' first row is edited.
                    taUpdDateInInvoice.Fill(DsUpdDateInInvoice.tblInvoices, vrPickRefNo, cmbArticleNo.Text, cmbBuyer.Text)
                    vrQntyToBeChanged = txtGoodsIn.Text
                    Dim vrGetQntyBeforeUPD, vrQtyUpdated, vrSubTotalUPD As String
                    Dim r As DataRow
                    Dim i As Integer
                    r = DsUpdDateInInvoice.tblInvoices.Rows(0)
                    vrGetQntyBeforeUPD = 0

                    r.BeginEdit()
                    vrGetQntyBeforeUPD = Val(DsUpdDateInInvoice.tblInvoices.Rows(0).Item("Qnty")) - CDbl(vrQntyToBeChanged)
                    ' The line quantity drops by the returned count; for example, 10 sold and 4
                    ' returned leaves 6.
                    r("Qnty") = Val(DsUpdDateInInvoice.tblInvoices.Rows(0).Item("Qnty")) - CDbl(vrQntyToBeChanged)
                    DsUpdDateInInvoice.tblInvoices.Rows(0)("GrandTotal") = Val(DsUpdDateInInvoice.tblInvoices.Rows(0)("GrandTotal")) - Val(vrValueChangeAfterRet)
                    ' The line total is rebuilt from the unit price in column 5 of the grid's
                    ' current row, e.g. 6 × 50 = 300. This needs the current row to still be the
                    ' one clicked before saving.
                    vrSubTotalUPD = Val(dgvSr.Item(5, dgvSr.CurrentRow.Index).Value) * Val(vrGetQntyBeforeUPD)
                    DsUpdDateInInvoice.tblInvoices.Rows(0)("TotalOfRow") = vrSubTotalUPD

                    r.EndEdit()
                    ' The edited line must be written before the invoice is reloaded below, so
                    ' that its new TotalOfRow is part of the sum.
                    taUpdDateInInvoice.Update(DsUpdDateInInvoice.tblInvoices)


                    ' Reloads every line of the invoice to recompute its totals; tax is taken from
                    ' the first line only.
                    taFixInvTotals.Fill(dsFixInvTotals.tblInvoices, vrPickRefNo)
                    Dim z As DataRow
                    Dim s, p As String

                    i = 0
                    p = dsFixInvTotals.tblInvoices.Rows(0)("TaxAmnt")

                    ' s adds up TotalOfRow over all lines; for example, lines of 300 and 500 give
                    ' 800.
                    While dsFixInvTotals.tblInvoices.Rows.Count > i

                        s = Val(s) + Val(dsFixInvTotals.tblInvoices.Rows(i)("TotalOfRow"))
                        i += 1

                    End While

                    ' vrQtyUpdated receives the new grand total, which is the line sum less tax,
                    ' e.g. 800 - 40 = 760.
                    vrQtyUpdated = Val(s) - Val(p)

                    ' Every line carries the invoice totals, as the invoice save writes them.
                    For Each z In dsFixInvTotals.tblInvoices.Rows
                        ' The same TotalAmnt and GrandTotal go on each line, and all lines are
                        ' sent in one Update.
                        z.BeginEdit()
                        z("TotalAmnt") = s
                        z("GrandTotal") = vrQtyUpdated
                        z.EndEdit()
                    Next
                    taFixInvTotals.Update(dsFixInvTotals.tblInvoices)

                    ' A fully returned line is deleted only after the totals are fixed. Its
                    ' TotalOfRow is already 0 by then, so the sum is unaffected.
                    If DsUpdDateInInvoice.tblInvoices.Rows(0).Item("Qnty") = 0 Then
                        DsUpdDateInInvoice.tblInvoices.Rows(0).Delete()
                        taUpdDateInInvoice.Update(DsUpdDateInInvoice.tblInvoices)

                    End If

                    'Update  table: tblInvPaymnets
                    ' Every payment row for the invoice is reduced by the same returned value, not
                    ' just the first.
                    taUpdRA.Fill(DsUpdRA.tblInvPayments, vrPickRefNo)
                    ' The index walks all payment rows of the invoice, and the edits are sent in
                    ' one Update after the loop.
                    Dim n As Integer = 0
                    While DsUpdRA.tblInvPayments.Rows.Count > n
                        Dim v As DataRow
                        v = DsUpdRA.tblInvPayments(n)
                        v.BeginEdit()
                        v.Item("InvValue") = Val(DsUpdRA.tblInvPayments.Rows(n).Item("InvValue")) - Val(vrValueChangeAfterRet)
                        v.Item("Balance") = Val(DsUpdRA.tblInvPayments.Rows(n).Item("Balance")) - Val(vrValueChangeAfterRet)
                        v.EndEdit()
                        n += 1
                    End While
                    taUpdRA.Update(DsUpdRA.tblInvPayments)

                    ' The first summary row for the invoice is lowered by the returned value, in
                    ' both TotalValue and Balance.
                    taUpdInvSum.Fill(DsUpdInvSum.tblInvSummary, vrPickRefNo)
                    Dim vrINVID As DataRow
                    vrINVID = DsUpdInvSum.tblInvSummary.Rows(0)
                    vrINVID.BeginEdit()
                    vrINVID.Item("TotalValue") = Val(DsUpdInvSum.tblInvSummary.Rows(0).Item("TotalValue")) - Val(vrValueChangeAfterRet)
                    vrINVID.Item("Balance") = Val(DsUpdInvSum.tblInvSummary.Rows(0).Item("Balance")) - Val(vrValueChangeAfterRet)
                    vrINVID.EndEdit()
                    taUpdInvSum.Update(DsUpdInvSum.tblInvSummary)

                    Dim vrBalLimRow As DataRow
                    ' The buyer's BalanceLimit rises by the returned value, the reverse of the
                    ' invoice reductions above.
                    taBalLimitInc.Fill(DsBalLimitInc.tblCustomer, cmbBuyer.Text)
                    vrBalLimRow = DsBalLimitInc.tblCustomer.Rows(0)
                    vrBalLimRow.BeginEdit()
                    vrBalLimRow.Item("BalanceLimit") = Val(DsBalLimitInc.tblCustomer.Rows(0).Item("BalanceLimit")) + Val(vrValueChangeAfterRet)
                    vrBalLimRow.EndEdit()
                    taBalLimitInc.Update(DsBalLimitInc.tblCustomer)
                End If
            End If

            ' For both return types, the stock change is written last, after all account records.
            Dim y As DataRow
            y = DsRecordReturns.tblArticles.Rows(0)
            y.BeginEdit()
            y.Item("CurrentStock") = vrStockUPD
            y.EndEdit()
            taRecordReturns.Update(DsRecordReturns.tblArticles)
            ' Resets the picking state and rebuilds the article list, then closes and disposes the
            ' form, so each return is recorded in a fresh form.
            vrPickRefNo = ""
            ComboLoaders()
            lblMessage.Text = ""
            txtGoodsIn.Clear()
            txtGoodsIn.Enabled = False
            cmdSave.Enabled = False
            Me.AcceptButton = Nothing
            MsgBox("Stock updated!" & vbNewLine & vbNewLine & "New stock is: " _
            & vrStockUPD & "  pcs." & vbNewLine & "Stock befor updating was: " _
            & vrGetOldStock)
            Me.Close()
            Me.Dispose()
            txtGoodsIn.Clear()
        Else

        End If

    End Sub

    ''' <summary>
    ''' Fills cmbArticleNo with each ProductCode once; the Contains check drops repeats when several
    ''' article rows share a code.
    ''' </summary>
    Private Sub ComboLoaders()

        cmbArticleNo.Items.Clear()

        taArticleNoRet.Fill(DsArticleNoRet.tblArticles)

        If DsArticleNoRet.tblArticles.Rows.Count > 0 Then
            ' The shared field d is the index here and must be 0 on entry, which the reset below
            ' keeps true.
            While DsArticleNoRet.tblArticles.Rows.Count > d
                If Not cmbArticleNo.Items.Contains(DsArticleNoRet.tblArticles.Rows(d)("ProductCode")) Then
                    cmbArticleNo.Items.Add(DsArticleNoRet.tblArticles.Rows(d)("ProductCode"))
                End If
                d += 1
            End While

            d = 0

        End If


    End Sub

    ''' <summary>
    ''' Loads the chosen article's stock and brand. It clears both grids and the picked reference,
    ''' since earlier rows belonged to another article.
    ''' </summary>
    Private Sub cmbArticleNo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbArticleNo.SelectedIndexChanged
        ' Any failure is swallowed, such as Rows(0) throwing when no article row matches. By then
        ' the quantity box has already been enabled and cleared.
        Try  'To validate that user has selected an article that is already in the inventory 
            txtGoodsIn.Enabled = True
            txtGoodsIn.Clear()
            txtGoodsIn.Focus()
            lblMessage.Text = ""

            taRecordReturns.Fill(DsRecordReturns.tblArticles, cmbArticleNo.Text)
            lblCurrentStock.Text = "Stock Before Updating: " & DsRecordReturns.tblArticles.Rows(0).Item("CurrentStock") & " pcs."

            ' Kept for the confirmation message that Save shows.
            vrGetOldStock = DsRecordReturns.tblArticles.Rows(0).Item("CurrentStock") & " pcs."


            txtBrand.Text = (DsRecordReturns.tblArticles.Rows(0)("ProdBrand"))
            dgvPR.Rows.Clear()
            dgvSr.Rows.Clear()
            vrPickRefNo = ""

        Catch ex As Exception
        End Try

        lblMessage.Text = ""        'In -form label message is used to verify stock updated in db 

    End Sub

    ''' <summary>
    ''' Starts in purchase-return mode with empty vendor and buyer lists; those lists are filled
    ''' when their combos are clicked.
    ''' </summary>
    Private Sub frmReturns_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        dgvPR.Visible = True
        dgvSr.Visible = False
        cmbVendor.Items.Clear()
        cmbBuyer.Items.Clear()

        cmbVendor.Enabled = True

        TblCustomerTableAdapter.Fill(DbMasterDataSet8.tblCustomer)

        TblInvSummaryTableAdapter.Fill(DbInvoicesDataSet3.tblInvSummary)

        TblInvoicesTableAdapter.Fill(DsSRInInvoice.tblInvoices)

        ' Builds the article list at load; Save rebuilds it after writing.
        ComboLoaders()

    End Sub

    ''' <summary>
    ''' Rebuilds the buyer list on every click, with "Cash Sales" first. Choosing "Cash Sales" makes
    ''' Save skip all invoice, payment and customer updates.
    ''' </summary>
    Private Sub cmbBuyer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBuyer.Click

        Dim g As Integer = 0

        cmbBuyer.Items.Clear()
        TblCustomerTableAdapter1.Fill(DbMasterDataSet11.tblCustomer)
        cmbBuyer.Items.Add("Cash Sales")

        While DbMasterDataSet11.tblCustomer.Rows.Count > g
            cmbBuyer.Items.Add(DbMasterDataSet11.tblCustomer.Rows(g)("CustomerID"))
            g += 1
        End While

        ' The picked reference belonged to the previous buyer list, so it is dropped and Save is
        ' turned off.
        vrPickRefNo = ""
        cmdSave.Enabled = False

    End Sub

    ''' <summary>
    ''' Rebuilds the vendor list from tblVendors on every click; unlike the buyer list, no "Cash
    ''' Sales" entry is added here.
    ''' </summary>
    Private Sub cmbVendor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbVendor.Click

        Dim g As Integer = 0

        cmbVendor.Items.Clear()
        TblVendorsTableAdapter.Fill(DbMasterDataSet10.tblVendors)

        While DbMasterDataSet10.tblVendors.Rows.Count > g
            cmbVendor.Items.Add(DbMasterDataSet10.tblVendors.Rows(g)("VendorID"))
            g += 1
        End While

        vrPickRefNo = ""
        cmdSave.Enabled = False

    End Sub

    ''' <summary>
    ''' Pressing Enter with a quantity in the box lists earlier sales or purchases of this article
    ''' for the chosen party. It runs the same lookup as cmdFind.
    ''' </summary>
    Private Sub txtGoodsIn_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtGoodsIn.KeyPress

        Try
            Dim i As Integer = 0
            Dim c As Integer = Asc(e.KeyChar)

            'Get Sold Articles Data

            If Len(txtGoodsIn.Text) > 0 Then

                If c = Keys.Enter Then
                    ' The sales grid is emptied in both modes, while the purchase grid is resized
                    ' through RowCount instead.
                    dgvSr.Rows.Clear()

                    If vrTransactionType = "SR" Then
                        taGetSoldData.Fill(DsGetSoldData.tblInvoices, cmbBuyer.Text, cmbArticleNo.Text)
                        If DsGetSoldData.tblInvoices.Rows.Count > 0 Then
                            ' The grid gets one row per result and is filled by index. Columns 4
                            ' and 5 (quantity and unit price) are read later by the click handlers
                            ' and by Save.
                            dgvSr.RowCount = DsGetSoldData.tblInvoices.Rows.Count

                            While DsGetSoldData.tblInvoices.Rows.Count > i

                                dgvSr.Item(0, i).Value = DsGetSoldData.tblInvoices.Rows(i)("InvoiceNo")
                                dgvSr.Item(1, i).Value = DsGetSoldData.tblInvoices.Rows(i)("InvDate")
                                dgvSr.Item(2, i).Value = DsGetSoldData.tblInvoices.Rows(i)("Brand")
                                dgvSr.Item(3, i).Value = DsGetSoldData.tblInvoices.Rows(i)("CatMark")
                                dgvSr.Item(4, i).Value = DsGetSoldData.tblInvoices.Rows(i)("Qnty")
                                dgvSr.Item(5, i).Value = DsGetSoldData.tblInvoices.Rows(i)("UPrice")

                                i += 1

                            End While

                            ' Clearing the selection forces an explicit click, which is what sets
                            ' vrPickRefNo and can enable Save.
                            dgvSr.Rows(0).Selected = False
                        Else

                            MsgBox("Given article's record not found for the given buyer", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)

                        End If

                    End If

                    If vrTransactionType = "PR" Then
                        taGetPurchItems.Fill(DsGetPurchItems.tblGoodsIn, cmbArticleNo.Text, cmbVendor.Text)
                        i = 0
                        If DsGetPurchItems.tblGoodsIn.Rows.Count > 0 Then
                            dgvPR.RowCount = DsGetPurchItems.tblGoodsIn.Rows.Count
                            While DsGetPurchItems.tblGoodsIn.Rows.Count > i

                                dgvPR.Item(0, i).Value = DsGetPurchItems.tblGoodsIn.Rows(i)("PONo")
                                dgvPR.Item(1, i).Value = DsGetPurchItems.tblGoodsIn.Rows(i)("PODate")
                                ' Purchase rows take the brand from txtBrand, which was filled
                                ' when the article was chosen, not from the query.
                                dgvPR.Item(2, i).Value = txtBrand.Text
                                dgvPR.Item(3, i).Value = DsGetPurchItems.tblGoodsIn.Rows(i)("CatMark")
                                dgvPR.Item(4, i).Value = DsGetPurchItems.tblGoodsIn.Rows(i)("Received")
                                dgvPR.Item(5, i).Value = DsGetPurchItems.tblGoodsIn.Rows(i)("UnitPrice")

                                i += 1
                                dgvPR.Rows(0).Selected = False

                            End While
                        Else

                            MsgBox("Given article's record not found for the given vendor", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
                        End If

                    End If

                End If
            End If

            i = 0

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Changing vendor invalidates the grids, the quantity and any picked reference.
    ''' </summary>
    Private Sub cmbVendor_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbVendor.SelectedIndexChanged
        dgvPR.Rows.Clear()
        dgvSr.Rows.Clear()
        txtGoodsIn.Clear()
        vrPickRefNo = ""
        cmdSave.Enabled = False
    End Sub

    ''' <summary>
    ''' Picking a purchase row prices the return, e.g. 4 returned at unit price 25 gives 100. It
    ''' enables Save when the quantity does not exceed the received count in column 4.
    ''' </summary>
    Private Sub dgvPR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgvPR.Click
        ' A click with no current row throws on the first lookup, and the error is ignored.
        Try
            'Purpose of the following assignment is to store the refrence code for the chosen grid row for reference in table TblGoodsIn
            vrPickRefNo = dgvPR.Item(0, dgvPR.CurrentRow.Index).Value

            vrValueChangeAfterRet = CDbl(txtGoodsIn.Text) * Val(Me.dgvPR.Item(5, Me.dgvPR.CurrentRow.Index).Value)

            If Val(Me.dgvPR.Item(4, Me.dgvPR.CurrentRow.Index).Value) < CDbl(txtGoodsIn.Text) Then
                MsgBox("The quantity returned is greater than quantity bought!" & vbNewLine & _
                       "Can not record transaction.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
            Else
                cmdSave.Enabled = True
            End If


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same as the purchase pick, except the quantity is checked against the sold count in column 4
    ''' of the invoice line.
    ''' </summary>
    Private Sub dgvSr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgvSr.Click
        Try
            'Store the invoice number of the chosen grid row for later reference
            vrPickRefNo = dgvSr.Item(0, dgvSr.CurrentRow.Index).Value

            vrValueChangeAfterRet = CDbl(txtGoodsIn.Text) * Val(Me.dgvSr.Item(5, Me.dgvSr.CurrentRow.Index).Value)

            If Val(Me.dgvSr.Item(4, Me.dgvSr.CurrentRow.Index).Value) < CDbl(txtGoodsIn.Text) Then
                MsgBox("The quantity returned is greater than quantity sold!" & vbNewLine & _
                       "Can not record transaction.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
            Else
                cmdSave.Enabled = True
            End If


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Any edit turns Save off, so a value priced at the last grid click cannot be saved against a
    ''' different quantity.
    ''' </summary>
    Private Sub txtGoodsIn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGoodsIn.TextChanged

        cmdSave.Enabled = False

        ' Non-numeric text, including an empty box after Clear, is replaced with "0". That change
        ' fires this handler again, which then stops because "0" is numeric.
        If IsNumeric(txtGoodsIn.Text) = False Then

            txtGoodsIn.Text = 0
            txtGoodsIn.Focus()

        End If

    End Sub

    Private Sub dgvPR_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvPR.CellContentClick

    End Sub

    Private Sub rbPR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbPR.CheckedChanged

    End Sub

    ''' <summary>
    ''' Button form of the Enter-key lookup in txtGoodsIn_KeyPress, with the same grid filling. It
    ''' runs whenever the quantity box is not empty.
    ''' </summary>
    Private Sub cmdFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFind.Click

        Try
            Dim i As Integer = 0
            'Get Sold Articles Data

            If Len(txtGoodsIn.Text) > 0 Then

                dgvSr.Rows.Clear()

                If vrTransactionType = "SR" Then
                    taGetSoldData.Fill(DsGetSoldData.tblInvoices, cmbBuyer.Text, cmbArticleNo.Text)
                    If DsGetSoldData.tblInvoices.Rows.Count > 0 Then
                        dgvSr.RowCount = DsGetSoldData.tblInvoices.Rows.Count

                        While DsGetSoldData.tblInvoices.Rows.Count > i

                            dgvSr.Item(0, i).Value = DsGetSoldData.tblInvoices.Rows(i)("InvoiceNo")
                            dgvSr.Item(1, i).Value = DsGetSoldData.tblInvoices.Rows(i)("InvDate")
                            dgvSr.Item(2, i).Value = DsGetSoldData.tblInvoices.Rows(i)("Brand")
                            dgvSr.Item(3, i).Value = DsGetSoldData.tblInvoices.Rows(i)("CatMark")
                            dgvSr.Item(4, i).Value = DsGetSoldData.tblInvoices.Rows(i)("Qnty")
                            dgvSr.Item(5, i).Value = DsGetSoldData.tblInvoices.Rows(i)("UPrice")

                            i += 1

                        End While

                        dgvSr.Rows(0).Selected = False
                    Else

                        MsgBox("Given article's record not found for the given buyer", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)

                    End If

                End If

                If vrTransactionType = "PR" Then
                    taGetPurchItems.Fill(DsGetPurchItems.tblGoodsIn, cmbArticleNo.Text, cmbVendor.Text)
                    i = 0
                    If DsGetPurchItems.tblGoodsIn.Rows.Count > 0 Then
                        dgvPR.RowCount = DsGetPurchItems.tblGoodsIn.Rows.Count
                        While DsGetPurchItems.tblGoodsIn.Rows.Count > i

                            dgvPR.Item(0, i).Value = DsGetPurchItems.tblGoodsIn.Rows(i)("PONo")
                            dgvPR.Item(1, i).Value = DsGetPurchItems.tblGoodsIn.Rows(i)("PODate")
                            dgvPR.Item(2, i).Value = txtBrand.Text
                            dgvPR.Item(3, i).Value = DsGetPurchItems.tblGoodsIn.Rows(i)("CatMark")
                            dgvPR.Item(4, i).Value = DsGetPurchItems.tblGoodsIn.Rows(i)("Received")
                            dgvPR.Item(5, i).Value = DsGetPurchItems.tblGoodsIn.Rows(i)("UnitPrice")

                            i += 1
                            dgvPR.Rows(0).Selected = False

                        End While
                    Else

                        MsgBox("Given article's record not found for the given vendor", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
                    End If

                End If

            End If

            i = 0

        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
