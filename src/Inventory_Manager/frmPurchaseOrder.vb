Imports System.Data.SqlServerCe
Namespace Inventory_Manager
''' <summary>
''' The purchase order: the buying twin of frmInvoices. A new PO (flgExistingPO = 0) gets the next
''' number; an existing one (flgExistingPO = 1) is loaded from vrPONoWrite. Lines are picked through
''' frmViewArticles, the vendor through frmViewVendors.
''' </summary>
Public Class frmPurchaseOrder

    ''' <summary>
    ''' Comes from the preferences for a new PO and is overwritten from the saved lines for an
    ''' existing one. SavePO writes it to every row.
    ''' </summary>
    Private vrCrncySign As String
    ''' <summary>
    ''' Holds the UpdBuyingPrice preference. SavePO writes cost prices back only when it is "Yes".
    ''' </summary>
    Private vrIfUPDPrice As String
    ''' <summary>
    ''' Holds the preference logo as read; SavePO copies it into every PO line row.
    ''' </summary>
    Private vrCompanyLogo As Object
    ''' <summary>
    ''' The status given to the rebuilt summary row. It stays "Open" for a PO that has no summary
    ''' row yet.
    ''' </summary>
    Private vrStatusPickedPO As String = "Open"
    ''' <summary>
    ''' Calculations sets these three totals and SavePO reads them; vrGrandTotal is the total plus
    ''' tax.
    ''' </summary>
    Private vrTotalAmount As Double
    Private vrTaxAmount As Double
    Private vrGrandTotal As Double
    ''' <summary>
    ''' Stays 0 while Load fills the grid and the tax box, so the CellValueChanged and TaxRate
    ''' handlers do nothing until Load ends.
    ''' </summary>
    Private flgLoadDone As Integer = 0
    ''' <summary>
    ''' SavePO sets this to 1 only after every write; the Save and Print buttons check it before
    ''' closing.
    ''' </summary>
    Private flgIfSaved As Integer = 0

    Private Sub frmPurchaseOrder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer = 0
        Dim vrLastPONo As Double = 0
        ' A form closed with its close box is only hidden, so a second opening starts clean.
        flgLoadDone = 0
        vrStatusPickedPO = "Open"
        dgvPO.Rows.Clear()
        dgvStockView.Rows.Clear()
        txtPONo.ReadOnly = False
        ' The preferences and all PO summary rows are loaded once here. The summary rows serve
        ' both numbering and status lookup.
        taGetCompanyInfo.Fill(DsGetCompanyInfo.tblPreferences)
        TblPOSummaryTableAdapter.Fill(DbPOsDataSet.tblPOSummary)

        If DsGetCompanyInfo.tblPreferences.Rows.Count > 0 Then
            vrCrncySign = DsGetCompanyInfo.tblPreferences.Rows(0).Item("Currency")
            vrIfUPDPrice = DsGetCompanyInfo.tblPreferences.Rows(0).Item("UpdBuyingPrice")
            vrCompanyLogo = DsGetCompanyInfo.tblPreferences.Rows(0).Item("Logo")
        End If
        lblAmount.Text = "Total Value: " & vrCrncySign
        lblGT.Text = "Grand Total: " & vrCrncySign
        ComboPOArticles.Items.Clear()

        If flgExistingPO = 0 Then
            ' The next number is one above the highest numeric PO number saved so far.
            While DbPOsDataSet.tblPOSummary.Rows.Count > i
                If Val(DbPOsDataSet.tblPOSummary.Rows(i).Item("PONo")) > vrLastPONo Then
                    vrLastPONo = Val(DbPOsDataSet.tblPOSummary.Rows(i).Item("PONo"))
                End If
                i += 1
            End While
            ' Val gives 0 for non-numeric PO numbers, so those never count. Example: a highest
            ' number of "1005" gives "1006"; with no numeric number yet, the first PO is "1001".
            If vrLastPONo = 0 Then
                vrPONoWrite = "1001"
            Else
                vrPONoWrite = vrLastPONo + 1
            End If
            txtPONo.Text = vrPONoWrite
            dpkPO.Value = Today.Date
            ' The vendor is cleared, so both the grid double-click and SavePO refuse to go on
            ' until one is picked.
            vrVendorIDPublic = ""
            lblVendorID.Text = "Please select the vendor"
            lblVendorID.ForeColor = Color.Red
            If DsGetCompanyInfo.tblPreferences.Rows.Count > 0 Then
                txtNotesOnPO.Text = DsGetCompanyInfo.tblPreferences.Rows(0).Item("PONotes")
                vrShippingAddress1 = DsGetCompanyInfo.tblPreferences.Rows(0).Item("DelAddress1")
                vrShippingAddress2 = DsGetCompanyInfo.tblPreferences.Rows(0).Item("DelAddress2")
                vrShippingAddress3 = DsGetCompanyInfo.tblPreferences.Rows(0).Item("DelAddress3")
            End If
            ' A row whose column 1 reads "Click Me" is the empty placeholder line. Every loop in
            ' this form skips it.
            dgvPO.Rows.Add()
            dgvPO.Item(1, 0).Value = "Click Me"
        Else
            'Existing PO from Edit > Purchase Order
            txtPONo.Text = vrPONoWrite
            txtPONo.ReadOnly = True
            ' If several summary rows carry this number, the last one's status wins.
            While DbPOsDataSet.tblPOSummary.Rows.Count > i
                If DbPOsDataSet.tblPOSummary.Rows(i).Item("PONo") = vrPONoWrite Then
                    vrStatusPickedPO = DbPOsDataSet.tblPOSummary.Rows(i).Item("Status")
                End If
                i += 1
            End While
            taGetPOForEdit.Fill(DsGetPOForEdit.tblPOs, vrPONoWrite)
            i = 0
            ' The header fields are repeated on every saved line, so each pass overwrites them;
            ' the values left are those of the last line.
            While DsGetPOForEdit.tblPOs.Rows.Count > i
                With DsGetPOForEdit.tblPOs.Rows(i)
                    dgvPO.Rows.Add()
                    dgvPO.Item(1, i).Value = .Item("ProductID")
                    dgvPO.Item(3, i).Value = .Item("ProductDesc")
                    dgvPO.Item(4, i).Value = .Item("CatMark")
                    dgvPO.Item(5, i).Value = .Item("Qnty")
                    dgvPO.Item(6, i).Value = .Item("UPrice")
                    ' QntyIn, the quantity already received, is kept through the edit. SavePO
                    ' writes it back unchanged.
                    dgvPO.Item(8, i).Value = .Item("QntyIn")
                    ComboPOArticles.Items.Add(.Item("ProductID"))
                    vrVendorIDPublic = .Item("VendorID")
                    dpkPO.Value = .Item("PODate")
                    txtPaymentTerm.Text = .Item("PaymentTerm")
                    txtDeliveryTerm.Text = .Item("DeliveryTerm")
                    txtTaxRate.Text = .Item("TaxRate")
                    txtNotesOnPO.Text = .Item("Notes")
                    vrShippingAddress1 = .Item("DelAddress1")
                    vrShippingAddress2 = .Item("DelAddress2")
                    vrShippingAddress3 = .Item("DelAddress3")
                    vrCrncySign = .Item("Currency")
                End With
                i += 1
            End While
            ' The placeholder goes after the loaded lines, so new products are picked below them.
            dgvPO.Rows.Add()
            dgvPO.Item(1, dgvPO.RowCount - 1).Value = "Click Me"
            lblVendorID.Text = "Vendor ID: " & vrVendorIDPublic
            lblVendorID.ForeColor = Color.Black
        End If

        ' Line numbers and totals are set before flgLoadDone turns 1, so loading does not run the
        ' change handlers.
        RowNoFixer()
        Calculations()
        ToolTip1.SetToolTip(cmdShippingAddress, "Click to view / edit delivery address")
        ToolTip1.SetToolTip(cmdVendorReminder, "Reminder for selected vendor")
        ToolTip1.SetToolTip(cmdProductReminder, "Reminder for selected product")
        flgLoadDone = 1
    End Sub

    Private Sub cmdVendor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVendor.Click
        ' vrCallComesFromPO is 1 only while the vendor dialog is open. The vendor reminder is
        ' cleared first, so a reminder from an earlier pick cannot enable the button.
        vrCallComesFromPO = 1
        vrReminderVendorPO = ""
        frmViewVendors.ShowDialog()
        vrCallComesFromPO = 0
        ' The label and the terms change only when vrVendorIDPublic is non-empty after the dialog
        ' closes.
        If Len(vrVendorIDPublic) > 0 Then
            lblVendorID.Text = "Vendor ID: " & vrVendorIDPublic
            lblVendorID.ForeColor = Color.Black
            txtPaymentTerm.Text = vrPaymentTermPO
            txtDeliveryTerm.Text = vrTermOfDeliveryPO
            cmdVendorReminder.Enabled = Len(Trim(vrReminderVendorPO)) > 0
        End If
    End Sub

    ''' <summary>
    ''' A double-click on the product column opens the product list; the pick fills that line and a
    ''' new "Click Me" line is added below the last one.
    ''' </summary>
    Private Sub dgvPO_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvPO.DoubleClick
        Dim vrRow As Integer
        If Len(vrVendorIDPublic) = 0 Then
            MsgBox("Please select the vendor ID to make PO for", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' Checked in order: a vendor first, then only the product column of a "Click Me" row
        ' reacts. A line already filled cannot be picked again.
        If dgvPO.CurrentCell Is Nothing Then Exit Sub
        If dgvPO.CurrentCell.ColumnIndex <> 1 Then Exit Sub
        vrRow = dgvPO.CurrentRow.Index
        If dgvPO.Item(1, vrRow).Value <> "Click Me" Then Exit Sub

        vrCallComesFromPO = 1
        If chkAllProducts.Checked Then
            vrShowArtForAll = 1
        Else
            vrShowArtForAll = 0
        End If
        ' Every pick value is cleared before the dialog. A cancelled pick then leaves
        ' vrProductIDPublic empty, and nothing from an earlier pick carries into this line.
        vrProductIDPublic = ""
        vrStockPO = ""
        vrDescPO = ""
        vrCatMarkPO = ""
        vrUPricePO = ""
        vrReminderProductPO = ""
        vrRemindIn = ""
        vrTaxType = ""
        vrTaxRate = ""
        vrStockInHandsPO = ""
        vrStorePO = ""
        vrMinQntyPO = ""
        vrMaxQntyPO = ""
        vrBrand = ""
        frmViewArticles.ShowDialog()
        vrCallComesFromPO = 0

        If Len(vrProductIDPublic) > 0 Then
            dgvPO.Item(1, vrRow).Value = vrProductIDPublic
            dgvPO.Item(2, vrRow).Value = vrBrand
            dgvPO.Item(3, vrRow).Value = vrDescPO
            dgvPO.Item(4, vrRow).Value = vrCatMarkPO
            dgvPO.Item(6, vrRow).Value = vrUPricePO
            ' A new line starts with quantity 0 and received 0, so its row total is 0 until a
            ' quantity is typed.
            dgvPO.Item(8, vrRow).Value = "0"
            dgvPO.Item(5, vrRow).Value = "0"
            ShowStock()
            cmdProductReminder.Enabled = Len(Trim(vrReminderProductPO)) > 0
            ' A placeholder is added only when the filled line was the last row, which keeps the
            ' "Click Me" line at the bottom.
            If vrRow = dgvPO.RowCount - 1 Then
                dgvPO.Rows.Add()
                dgvPO.Item(1, dgvPO.RowCount - 1).Value = "Click Me"
            End If
            RowNoFixer()
            ' Moving the current cell to quantity fires CellEnter, which puts the cell straight
            ' into edit mode.
            dgvPO.CurrentCell = dgvPO.Item(5, vrRow)
        End If
    End Sub

    Private Sub ShowStock()
        ' The stock view holds one row, showing only the product picked last.
        dgvStockView.RowCount = 1
        dgvStockView.Item(0, 0).Value = vrProductIDPublic
        dgvStockView.Item(1, 0).Value = vrStorePO
        dgvStockView.Item(2, 0).Value = vrStockInHandsPO
        dgvStockView.Item(3, 0).Value = vrMinQntyPO
        dgvStockView.Item(4, 0).Value = vrMaxQntyPO
    End Sub

    Private Sub dgvPO_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvPO.CellEnter
        ' Quantity and price are typed over at once, as on the invoice.
        If e.ColumnIndex = 5 Or e.ColumnIndex = 6 Then
            dgvPO.BeginEdit(True)
        End If
    End Sub

    ''' <summary>
    ''' A quantity or price that is not a number is put back to 0, as on the invoice.
    ''' </summary>
    Private Sub dgvPO_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvPO.CellValueChanged
        ' Row index -1 is the header row and is ignored.
        If flgLoadDone = 0 Then Exit Sub
        If e.RowIndex < 0 Then Exit Sub
        If e.ColumnIndex = 5 Or e.ColumnIndex = 6 Then
            ' Placeholder rows are not checked. Writing "0" back fires this handler again; the
            ' value then passes the test and Calculations runs on that second pass.
            If dgvPO.Item(1, e.RowIndex).Value <> "Click Me" And Not IsNumeric(dgvPO.Item(e.ColumnIndex, e.RowIndex).Value) Then
                MsgBox("Quantity and price must be numeric values only", MsgBoxStyle.Critical)
                dgvPO.Item(e.ColumnIndex, e.RowIndex).Value = "0"
                Exit Sub
            End If
            Calculations()
        End If
    End Sub

    Private Sub dgvPO_UserDeletedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgvPO.UserDeletedRow
        ' If the user deletes every row, a fresh placeholder is added so the grid can still take a
        ' product.
        If dgvPO.RowCount = 0 Then
            dgvPO.Rows.Add()
            dgvPO.Item(1, 0).Value = "Click Me"
        End If
        RowNoFixer()
        Calculations()
        ' The product combo is rebuilt from the lines that remain, leaving out placeholders.
        UpdArticleCollection()
    End Sub

    Private Sub txtTaxRate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTaxRate.TextChanged
        If flgLoadDone = 1 Then
            If Not IsNumeric(txtTaxRate.Text) Then
                ' Setting the text to 0 fires TextChanged again. That pass finds a number and
                ' recalculates with a rate of 0.
                txtTaxRate.Text = 0
                Exit Sub
            End If
            Calculations()
        End If
    End Sub

    Private Sub RowNoFixer()
        Dim i As Integer = 0
        While dgvPO.RowCount > i
            ' Column 0 holds the 1-based line number and is rewritten after every add or delete.
            dgvPO.Item(0, i).Value = i + 1
            i = i + 1
        End While
    End Sub

    Private Sub UpdArticleCollection()
        Dim vrRow As Integer = 0
        ComboPOArticles.Items.Clear()
        While dgvPO.RowCount > vrRow
            If dgvPO.Item(1, vrRow).Value <> "Click Me" Then
                ComboPOArticles.Items.Add(dgvPO.Item(1, vrRow).Value)
            End If
            vrRow = vrRow + 1
        End While
    End Sub

    ''' <summary>
    ''' Row total is quantity × unit price; the tax is the rate in percent of the total value.
    ''' </summary>
    Private Sub Calculations()
        Dim i As Integer = 0
        Dim vrRowTotal As Double
        vrTotalAmount = 0
        While dgvPO.RowCount > i
            If dgvPO.Item(1, i).Value <> "Click Me" Then
                ' Example: quantity 3 at 12.50 gives 37.50. With a rate of 10, a PO of only that
                ' line has a tax of 3.75 and a grand total of 41.25.
                vrRowTotal = Val(dgvPO.Item(5, i).Value) * Val(dgvPO.Item(6, i).Value)
                dgvPO.Item(7, i).Value = Format(vrRowTotal, "#######0.00")
                vrTotalAmount = vrTotalAmount + vrRowTotal
            End If
            i = i + 1
        End While
        ' The tax is taken on the whole PO total, not line by line.
        vrTaxAmount = vrTotalAmount * Val(txtTaxRate.Text) / 100
        vrGrandTotal = vrTotalAmount + vrTaxAmount
        lblTotalAmount.Text = Format(vrTotalAmount, "########0.00")
        lblTaxAmount.Text = Format(vrTaxAmount, "########0.00")
        lblGrandTotal.Text = Format(vrGrandTotal, "#########0.00")
    End Sub

    ''' <summary>
    ''' Replaces the lines and the summary row of txtPONo. Needs a vendor, a PO number and one line.
    ''' </summary>
    Private Sub SavePO()
        Dim i As Integer = 0
        Dim vrLines As Integer = 0
        Dim newRowPO As DataRow
        Dim newRowSummary As DataRow
        ' Reset first, so any early exit leaves the callers seeing an unsaved PO.
        flgIfSaved = 0
        If Len(vrVendorIDPublic) = 0 Then
            MsgBox("Please select a vendor !", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If Len(Trim(txtPONo.Text)) = 0 Then
            MsgBox("You must give PO No. to proceed!", MsgBoxStyle.Critical)
            txtPONo.Focus()
            Exit Sub
        End If
        While dgvPO.RowCount > i
            If dgvPO.Item(1, i).Value <> "Click Me" Then
                ' All lines are checked before anything is written, so a bad line leaves the
                ' database as it was.
                If Not IsNumeric(dgvPO.Item(5, i).Value) Or Not IsNumeric(dgvPO.Item(6, i).Value) Then
                    MsgBox("Quantity and price must be numeric values only", MsgBoxStyle.Critical)
                    Exit Sub
                End If
                vrLines += 1
            End If
            i += 1
        End While
        If vrLines = 0 Then
            MsgBox("Please add at least one product to the PO", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' The stored lines for this number are read. A new PO whose number is already in use is
        ' refused; an existing PO has these lines replaced.
        taSavePO.Fill(DsSavePO.tblPOs, txtPONo.Text)
        If flgExistingPO = 0 And DsSavePO.tblPOs.Rows.Count > 0 Then
            MsgBox("Record under PO No. " & txtPONo.Text & " already exisits !", MsgBoxStyle.Critical)
            txtPONo.Focus()
            Exit Sub
        End If
        taGetVendorData.Fill(DsGetVendorData.tblVendors, vrVendorIDPublic)
        If DsGetVendorData.tblVendors.Rows.Count = 0 Then
            MsgBox("Vendor " & vrVendorIDPublic & " not found !", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' The old lines of this PO number are removed before the lines on screen are written.
        i = 0
        ' Delete only marks each filled row as Deleted and keeps it in Rows, so the count stays
        ' fixed and the loop reaches every row.
        While DsSavePO.tblPOs.Rows.Count > i
            DsSavePO.tblPOs.Rows(i).Delete()
            i = i + 1
        End While
        ' The deletions are written before the new lines are added, and Calculations then
        ' refreshes the totals that every new line carries.
        taSavePO.Update(DsSavePO.tblPOs)
        Calculations()

        i = 0
        While dgvPO.RowCount > i
            If dgvPO.Item(1, i).Value <> "Click Me" Then
                newRowPO = DsSavePO.tblPOs.NewRow
                ' The vendor name and address are copied into every line row from the single
                ' vendor row fetched above.
                With DsGetVendorData.tblVendors.Rows(0)
                    newRowPO.Item("VendorName") = .Item("CpmpanyName")
                    newRowPO.Item("VendAddress1") = .Item("Address1")
                    newRowPO.Item("VendAddress2") = .Item("Address2")
                    newRowPO.Item("VendAddress3") = .Item("Address3")
                    newRowPO.Item("VendAddress4") = .Item("Address4")
                End With
                newRowPO.Item("PONo") = txtPONo.Text
                newRowPO.Item("VendorID") = vrVendorIDPublic
                newRowPO.Item("PaymentTerm") = txtPaymentTerm.Text
                newRowPO.Item("DeliveryTerm") = txtDeliveryTerm.Text
                newRowPO.Item("PODate") = dpkPO.Value.Date
                newRowPO.Item("ProductID") = dgvPO.Item(1, i).Value
                newRowPO.Item("ProductDesc") = dgvPO.Item(3, i).Value
                newRowPO.Item("CatMark") = dgvPO.Item(4, i).Value
                newRowPO.Item("Qnty") = dgvPO.Item(5, i).Value
                newRowPO.Item("UPrice") = dgvPO.Item(6, i).Value
                newRowPO.Item("TotalOfRow") = dgvPO.Item(7, i).Value
                ' TaxIT is the text "True" only for a positive rate.
                If Val(txtTaxRate.Text) > 0 Then
                    newRowPO.Item("TaxIT") = "True"
                Else
                    newRowPO.Item("TaxIT") = "False"
                End If
                newRowPO.Item("TaxType") = "%"
                newRowPO.Item("TaxRate") = txtTaxRate.Text
                ' TaxableAmnt and TotalAmnt both hold the pre-tax PO total, and all PO-wide totals
                ' repeat on each line.
                newRowPO.Item("TaxableAmnt") = vrTotalAmount
                newRowPO.Item("TaxAmnt") = vrTaxAmount
                newRowPO.Item("TotalAmnt") = vrTotalAmount
                newRowPO.Item("GrandTotal") = vrGrandTotal
                newRowPO.Item("Notes") = txtNotesOnPO.Text
                newRowPO.Item("DelAddress1") = vrShippingAddress1
                newRowPO.Item("DelAddress2") = vrShippingAddress2
                newRowPO.Item("DelAddress3") = vrShippingAddress3
                newRowPO.Item("Currency") = vrCrncySign
                ' Val stores 0 when the received quantity is empty.
                newRowPO.Item("QntyIn") = Val(dgvPO.Item(8, i).Value)
                newRowPO.Item("Logo") = vrCompanyLogo
                DsSavePO.tblPOs.Rows.Add(newRowPO)
            End If
            i = i + 1
        End While
        taSavePO.Update(DsSavePO.tblPOs)

        ' One summary row per PO number: the old one goes, keeping its status.
        TblPOSummaryTableAdapter.Fill(DbPOsDataSet.tblPOSummary)
        i = 0
        While DbPOsDataSet.tblPOSummary.Rows.Count > i
            If DbPOsDataSet.tblPOSummary.Rows(i).RowState <> DataRowState.Deleted Then
                If DbPOsDataSet.tblPOSummary.Rows(i).Item("PONo") = txtPONo.Text Then
                    vrStatusPickedPO = DbPOsDataSet.tblPOSummary.Rows(i).Item("Status")
                    DbPOsDataSet.tblPOSummary.Rows(i).Delete()
                End If
            End If
            i = i + 1
        End While
        TblPOSummaryTableAdapter.Update(DbPOsDataSet.tblPOSummary)
        newRowSummary = DbPOsDataSet.tblPOSummary.NewRow
        newRowSummary.Item("PONo") = txtPONo.Text
        newRowSummary.Item("PODate") = dpkPO.Value.Date
        newRowSummary.Item("VendorID") = vrVendorIDPublic
        newRowSummary.Item("Status") = vrStatusPickedPO
        newRowSummary.Item("VendorPhone") = DsGetVendorData.tblVendors.Rows(0).Item("PhoneNo")
        newRowSummary.Item("Currency") = vrCrncySign
        ' TotalValue in the summary is the grand total, tax included.
        newRowSummary.Item("TotalValue") = vrGrandTotal
        DbPOsDataSet.tblPOSummary.Rows.Add(newRowSummary)
        TblPOSummaryTableAdapter.Update(DbPOsDataSet.tblPOSummary)

        ' Buying prices are written back only when the preference UpdBuyingPrice is "Yes".
        If vrIfUPDPrice = "Yes" Then
            i = 0
            While dgvPO.RowCount > i
                If dgvPO.Item(1, i).Value <> "Click Me" Then
                    taUPDPriceBuying.Fill(DsUPDPriceBuying.tblArticles, dgvPO.Item(1, i).Value)
                    If DsUPDPriceBuying.tblArticles.Rows.Count > 0 Then
                        DsUPDPriceBuying.tblArticles.Rows(0).BeginEdit()
                        DsUPDPriceBuying.tblArticles.Rows(0).Item("CostPrice") = dgvPO.Item(6, i).Value
                        DsUPDPriceBuying.tblArticles.Rows(0).EndEdit()
                        taUPDPriceBuying.Update(DsUPDPriceBuying.tblArticles)
                    End If
                End If
                i = i + 1
            End While
        End If

        ' These shared values are reset so the next opening of the form starts as a new PO with no
        ' vendor.
        flgExistingPO = 0
        vrVendorIDPublic = ""
        ComboPOArticles.Items.Clear()
        flgIfSaved = 1
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        SavePO()
        If flgIfSaved = 1 Then
            MsgBox("PO No. " & txtPONo.Text & " saved", MsgBoxStyle.Information)
            ' Closed before it is disposed: under Mono a dialog disposed while open leaves the
            ' form that opened it disabled.
            Me.Close()
            Me.Dispose()
        End If
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        ' The report number is set from the PO number, and the report opens only when the save
        ' succeeded.
        vrPONoReport = txtPONo.Text
        SavePO()
        If flgIfSaved = 1 Then
            frmRepPO.ShowDialog()
            Me.Close()
            Me.Dispose()
        End If
    End Sub

    Private Sub cmdShippingAddress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdShippingAddress.Click
        ' SavePO takes the delivery address from vrShippingAddress1 to 3 as they stand when it
        ' runs, after this dialog has closed.
        frmShippingAddress.ShowDialog()
    End Sub

    Private Sub cmdVendorReminder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVendorReminder.Click
        frmShowReminderVendor.ShowDialog()
    End Sub

    Private Sub cmdProductReminder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProductReminder.Click
        frmShowReminderProduct.ShowDialog()
    End Sub

End Class
End Namespace
