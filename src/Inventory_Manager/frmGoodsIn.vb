Imports System.Data.SqlServerCe
Namespace Inventory_Manager
''' <summary>
''' Goods received under a PO: the PO twin of frmGoodsInNoPO. The quantities received against the
''' lines of an open PO raise the stock, add tblGoodsIn rows, update tblPOs.QntyIn/DateIn and add
''' their value to the tblPayables and tblPaymentsMade rows whose reference is the PO number. A PO
''' whose every line is fully received is closed.
''' </summary>
Public Class frmGoodsIn

    ''' <summary>
    ''' Both values are set from the selected PO's lines when a PO is picked. The tax rate goes
    ''' through Val at save time, so a non-numeric rate adds no tax.
    ''' </summary>
    Private vrCurrency As String
    Private vrTaxRate As String

    Private Sub frmGoodsIn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This receipt date becomes DateIn on the PO lines, RecDate on the goods-in rows and the
        ' dates on any new payable and payment rows.
        dpkRecDate.Value = Today.Date
        ComboLoaders()
    End Sub

    ''' <summary>
    ''' Rebuilds the PO list from the summary rows filled with "Open". It runs on load and again
    ''' after each save, the same fill in which cmdSave_Click sets a fully received PO's Status to
    ''' "Closed".
    ''' </summary>
    Private Sub ComboLoaders()
        Dim i As Integer = 0
        cmbPONo.Items.Clear()
        TblPOSummaryTableAdapter.Fill(DbPOsDataSet1.tblPOSummary, "Open")
        While DbPOsDataSet1.tblPOSummary.Rows.Count > i
            cmbPONo.Items.Add(DbPOsDataSet1.tblPOSummary.Rows(i).Item("PONo"))
            i += 1
        End While
    End Sub

    ''' <summary>
    ''' Loads one grid row per PO line, so grid row i matches table row i. Columns 0 to 5 are
    ''' product, description, CatMark, ordered, already received and unit price; column 6 starts
    ''' blank for this receipt.
    ''' </summary>
    Private Sub cmbPONo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPONo.SelectedIndexChanged
        Dim i As Integer = 0
        lblMessage.Text = ""
        dgvGoodsIn.Rows.Clear()
        taGetPOData.Fill(DsGetPOData.tblPOs, cmbPONo.Text)
        While DsGetPOData.tblPOs.Rows.Count > i
            With DsGetPOData.tblPOs.Rows(i)
                ' Reads the quantity already received for this PO and product from row 0. ToString
                ' then Val turns an empty value into 0.
                taGetPriceInfoIn.Fill(DsGetPriceInfoIn.tblPOs, cmbPONo.Text, .Item("ProductID"))
                dgvGoodsIn.Rows.Add()
                dgvGoodsIn.Item(0, i).Value = .Item("ProductID")
                dgvGoodsIn.Item(1, i).Value = .Item("ProductDesc")
                dgvGoodsIn.Item(2, i).Value = .Item("CatMark")
                dgvGoodsIn.Item(3, i).Value = .Item("Qnty")
                dgvGoodsIn.Item(4, i).Value = Val(DsGetPriceInfoIn.tblPOs.Rows(0).Item("QntyIn").ToString)
                dgvGoodsIn.Item(5, i).Value = .Item("UPrice")
                dgvGoodsIn.Item(6, i).Value = ""
                ' These labels, the currency and the tax rate are rewritten for every line, so the
                ' values from the last line stand.
                lblVendorID.Text = "Vendor ID: " & .Item("VendorID")
                lblPODate.Text = "PO Date: " & Format(.Item("PODate"), "dd-MMM-yyyy")
                vrCurrency = .Item("Currency")
                vrTaxRate = .Item("TaxRate")
            End With
            i += 1
        End While
        ' Save is offered only when the chosen PO has lines.
        cmdSave.Enabled = DsGetPOData.tblPOs.Rows.Count > 0
    End Sub

    Private Sub dgvGoodsIn_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvGoodsIn.CellEnter
        ' Only the receive column drops straight into editing when entered.
        If e.ColumnIndex = 6 Then
            dgvGoodsIn.BeginEdit(True)
        End If
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Dim i As Integer = 0
        Dim vrLines As Integer = 0
        Dim vrValue As Double = 0
        Dim vrNewStock As String
        Dim vrAllIn As Boolean = True
        Dim NewRecRow As DataRow

        ' Commits the cell still being typed, so its value is seen by the checks below.
        dgvGoodsIn.EndEdit()
        ' Every quantity typed must be numeric; an empty cell means nothing received on that line.
        While dgvGoodsIn.RowCount > i
            ' Appending "" turns an empty (Nothing) cell into an empty string before trimming.
            If Len(Trim(dgvGoodsIn.Item(6, i).Value & "")) > 0 Then
                If Not IsNumeric(dgvGoodsIn.Item(6, i).Value) Then
                    dgvGoodsIn.Rows(i).DefaultCellStyle.ForeColor = Color.Red
                    MsgBox("Quantity must be a numeric value only", MsgBoxStyle.Critical)
                    Exit Sub
                End If
                ' Only positive quantities count as lines received. Zero or a negative number
                ' passes the numeric check, but if every entry is like that the save stops below.
                If Val(dgvGoodsIn.Item(6, i).Value) > 0 Then vrLines += 1
            End If
            i += 1
        End While
        If vrLines = 0 Then
            MsgBox("Please enter the quantity received", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' Existing goods-in rows load unchanged, so the later Update inserts only the rows added
        ' in this loop.
        taSaveGoodsIn.Fill(DsSaveGoodsIn.tblGoodsIn)
        i = 0
        While dgvGoodsIn.RowCount > i
            If Val(dgvGoodsIn.Item(6, i).Value & "") > 0 Then
                ' Stock goes up by the quantity received, e.g. 12 in stock and 5 received gives 17.
                taUPDStock.Fill(DsUPDStock.tblArticles, dgvGoodsIn.Item(0, i).Value)
                If DsUPDStock.tblArticles.Rows.Count > 0 Then
                    ' The new stock level is kept as text. If the article is not found, no stock
                    ' row is changed and the received quantity alone is recorded as CurrentStock.
                    vrNewStock = Val(DsUPDStock.tblArticles.Rows(0).Item("CurrentStock")) + CDbl(dgvGoodsIn.Item(6, i).Value)
                    DsUPDStock.tblArticles.Rows(0).BeginEdit()
                    DsUPDStock.tblArticles.Rows(0).Item("CurrentStock") = vrNewStock
                    DsUPDStock.tblArticles.Rows(0).EndEdit()
                    taUPDStock.Update(DsUPDStock.tblArticles)
                Else
                    vrNewStock = dgvGoodsIn.Item(6, i).Value
                End If

                taGetPriceInfoIn.Fill(DsGetPriceInfoIn.tblPOs, cmbPONo.Text, dgvGoodsIn.Item(0, i).Value)
                If DsGetPriceInfoIn.tblPOs.Rows.Count > 0 Then
                    DsGetPriceInfoIn.tblPOs.Rows(0).BeginEdit()
                    ' QntyIn becomes the earlier received figure shown in column 4 plus this
                    ' receipt: 4 received before and 3 now gives 7.
                    DsGetPriceInfoIn.tblPOs.Rows(0).Item("QntyIn") = Val(dgvGoodsIn.Item(4, i).Value) + CDbl(dgvGoodsIn.Item(6, i).Value)
                    DsGetPriceInfoIn.tblPOs.Rows(0).Item("DateIn") = dpkRecDate.Value.Date
                    DsGetPriceInfoIn.tblPOs.Rows(0).EndEdit()
                    taGetPriceInfoIn.Update(DsGetPriceInfoIn.tblPOs)
                End If

                NewRecRow = DsSaveGoodsIn.tblGoodsIn.NewRow
                NewRecRow.Item("ProductID") = dgvGoodsIn.Item(0, i).Value
                NewRecRow.Item("Description") = dgvGoodsIn.Item(1, i).Value
                NewRecRow.Item("Ordered") = dgvGoodsIn.Item(3, i).Value
                NewRecRow.Item("Received") = dgvGoodsIn.Item(6, i).Value
                ' Each goods-in row records the stock level after this receipt.
                NewRecRow.Item("CurrentStock") = vrNewStock
                NewRecRow.Item("PONo") = cmbPONo.Text
                NewRecRow.Item("PODate") = DsGetPOData.tblPOs.Rows(0).Item("PODate")
                NewRecRow.Item("VendorID") = DsGetPOData.tblPOs.Rows(0).Item("VendorID")
                NewRecRow.Item("RecBy") = vrLoginName
                NewRecRow.Item("RecDate") = dpkRecDate.Value.Date
                NewRecRow.Item("UnitPrice") = dgvGoodsIn.Item(5, i).Value
                NewRecRow.Item("CatMark") = dgvGoodsIn.Item(2, i).Value
                ' The line value is unit price times quantity received: 2.5 × 4 gives 10. vrValue
                ' sums the same products across the lines before tax.
                NewRecRow.Item("GrandTotal") = Val(dgvGoodsIn.Item(5, i).Value) * CDbl(dgvGoodsIn.Item(6, i).Value)
                DsSaveGoodsIn.tblGoodsIn.Rows.Add(NewRecRow)
                vrValue = vrValue + Val(dgvGoodsIn.Item(5, i).Value) * CDbl(dgvGoodsIn.Item(6, i).Value)
            End If
            ' The check runs on every line, including lines with nothing entered. Ordered 10,
            ' received 6 before and 3 now gives 9 < 10, which keeps the PO open. Receiving the
            ' ordered amount or more counts as complete.
            If Val(dgvGoodsIn.Item(4, i).Value) + Val(dgvGoodsIn.Item(6, i).Value & "") < Val(dgvGoodsIn.Item(3, i).Value) Then
                vrAllIn = False
            End If
            i += 1
        End While
        taSaveGoodsIn.Update(DsSaveGoodsIn.tblGoodsIn)

        ' The payable carries the PO's tax rate on the value received: 100 received at 10 % owes 110.
        vrValue = vrValue + vrValue * Val(vrTaxRate) / 100
        ' SavePayable runs once per save with the taxed total of all lines.
        SavePayable(vrValue)

        ' A PO whose lines are all received in full is closed and leaves the open list.
        If vrAllIn Then
            TblPOSummaryTableAdapter.Fill(DbPOsDataSet1.tblPOSummary, "Open")
            i = 0
            While DbPOsDataSet1.tblPOSummary.Rows.Count > i
                ' Only the summary row whose PONo matches the selected PO is marked Closed; other
                ' open rows are written back unchanged.
                If DbPOsDataSet1.tblPOSummary.Rows(i).Item("PONo") = cmbPONo.Text Then
                    DbPOsDataSet1.tblPOSummary.Rows(i).Item("Status") = "Closed"
                End If
                i += 1
            End While
            TblPOSummaryTableAdapter.Update(DbPOsDataSet1.tblPOSummary)
        End If

        MsgBox("Goods received under PO No. " & cmbPONo.Text & " saved", MsgBoxStyle.Information)
        lblMessage.Text = "Stock updated for PO No. " & cmbPONo.Text
        ' The grid is emptied, Save is disabled and the PO list is reloaded, so another PO must be
        ' chosen before the next save.
        dgvGoodsIn.Rows.Clear()
        cmdSave.Enabled = False
        ComboLoaders()
    End Sub

    ''' <summary>
    ''' Adds the value received to the PO's payable and payment account rows, or starts them with
    ''' nothing paid, as frmGoodsInNoPO does for a direct purchase.
    ''' </summary>
    Private Sub SavePayable(ByVal vrValue As Double)
        Dim i As Integer = 0
        Dim flgFound As Integer = 0
        Dim NewPayableRow As DataRow
        Dim NewRecRow2 As DataRow
        ' The vendor comes from the first PO line.
        Dim vrVendor As String = DsGetPOData.tblPOs.Rows(0).Item("VendorID")

        ' The whole payables table is loaded and scanned by Reference. Every row matching the PO
        ' number gets the value added to both Amount and Balance, with Paid left alone: Amount 110
        ' and Balance 50 plus 55 give 165 and 105.
        taAddPayableRecord.Fill(DsAddPayableRecord.tblPayables)
        While DsAddPayableRecord.tblPayables.Rows.Count > i
            With DsAddPayableRecord.tblPayables.Rows(i)
                If .Item("Reference") = cmbPONo.Text Then
                    .BeginEdit()
                    .Item("Amount") = Val(.Item("Amount")) + vrValue
                    .Item("Balance") = Val(.Item("Balance")) + vrValue
                    .EndEdit()
                    flgFound = 1
                End If
            End With
            i += 1
        End While
        ' With no matching row, a payable starts with nothing paid, Balance equal to the value,
        ' and the receipt date as its payment date.
        If flgFound = 0 Then
            NewPayableRow = DsAddPayableRecord.tblPayables.NewRow
            NewPayableRow.Item("Reference") = cmbPONo.Text
            NewPayableRow.Item("RefDate") = dpkRecDate.Value.Date
            NewPayableRow.Item("Amount") = vrValue
            NewPayableRow.Item("Paid") = 0
            NewPayableRow.Item("Balance") = vrValue
            NewPayableRow.Item("PaymentDate") = dpkRecDate.Value.Date
            NewPayableRow.Item("PaymentRef") = ""
            NewPayableRow.Item("Vendor") = vrVendor
            NewPayableRow.Item("Currency") = vrCurrency
            DsAddPayableRecord.tblPayables.Rows.Add(NewPayableRow)
        End If
        taAddPayableRecord.Update(DsAddPayableRecord.tblPayables)

        i = 0
        flgFound = 0
        ' The payment account rows are scanned the same way, but only the first row matching the
        ' PO is increased.
        taSavePaymentMade.Fill(DsSavePaymentMade.tblPaymentsMade)
        While DsSavePaymentMade.tblPaymentsMade.Rows.Count > i
            With DsSavePaymentMade.tblPaymentsMade.Rows(i)
                ' Only the first account row of the PO carries the value; later rows are payments.
                If .Item("RefNo") = cmbPONo.Text And flgFound = 0 Then
                    .BeginEdit()
                    .Item("TotalValue") = Val(.Item("TotalValue")) + vrValue
                    .Item("Balance") = Val(.Item("Balance")) + vrValue
                    .EndEdit()
                    flgFound = 1
                End If
            End With
            i += 1
        End While
        ' With no matching row, a new payment row is opened with nothing paid and an empty payer,
        ' mode and bank.
        If flgFound = 0 Then
            NewRecRow2 = DsSavePaymentMade.tblPaymentsMade.NewRow
            NewRecRow2.Item("RefNo") = cmbPONo.Text
            NewRecRow2.Item("RefDate") = dpkRecDate.Value.Date
            NewRecRow2.Item("TotalValue") = vrValue
            NewRecRow2.Item("Paid") = 0
            NewRecRow2.Item("PaidBy") = ""
            NewRecRow2.Item("Mode") = ""
            NewRecRow2.Item("Balance") = vrValue
            NewRecRow2.Item("PaidDate") = dpkRecDate.Value.Date
            NewRecRow2.Item("Bank") = ""
            NewRecRow2.Item("VendorID") = vrVendor
            NewRecRow2.Item("Currency") = vrCurrency
            DsSavePaymentMade.tblPaymentsMade.Rows.Add(NewRecRow2)
        End If
        taSavePaymentMade.Update(DsSavePaymentMade.tblPaymentsMade)
    End Sub

End Class
End Namespace
