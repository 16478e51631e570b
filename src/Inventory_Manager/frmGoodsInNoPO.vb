' Records stock received without a purchase order and books what it costs. On load, vendors and
' the distinct article codes are filled in. Picking a code shows that article's brand, group, cost
' price and stock. Entering a quantity enables Save. Saving re-reads the article, adds the
' quantity to its stock and writes it back. SaveGoodsIn then adds a goods-in row, a payable row
' and a payment-made row, each tagged with the same vendor reference.
Imports System.Data.SqlServerCe
Namespace Inventory_Manager
Public Class frmGoodsInNoPO

    ''' <summary>
    ''' Row index shared by ComboLoaders across calls; it must be 0 when the loop starts, so the
    ''' method sets it back to 0 after each pass.
    ''' </summary>
    Dim d As Integer = 0
    ''' <summary>
    ''' vrCurStock and vrNewStock are set in cmdSave_Click; SaveGoodsIn and the final message read
    ''' vrNewStock, so the stock update has to run first.
    ''' </summary>
    Dim vrCurStock As String
    Dim vrNewStock As String
    Private Sub frmGoodsInNoPO_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TblVendorsTableAdapter.Fill(Me.DbMasterDataSet9.tblVendors)
        ComboLoaders()
    End Sub

    ''' <summary>
    ''' Rebuilds the article combo from tblArticles with one entry per ProductCode. The Contains
    ''' check drops repeats, so two rows coded A100 give a single A100 item.
    ''' </summary>
    Private Sub ComboLoaders()
        cmbArticleNo.Items.Clear()
        taArticleNo.Fill(DsArticleNo.tblArticles)
        If DsArticleNo.tblArticles.Rows.Count > 0 Then

            While DsArticleNo.tblArticles.Rows.Count > d
                If Not cmbArticleNo.Items.Contains(DsArticleNo.tblArticles.Rows(d).Item("ProductCode")) Then
                    cmbArticleNo.Items.Add(DsArticleNo.tblArticles.Rows(d).Item("ProductCode"))
                End If
                d = d + 1
            End While
            ' With no rows the loop never runs and d keeps its value, which is 0 from the last
            ' reset or from its initialiser.
            d = 0
        End If

    End Sub

    ''' <summary>
    ''' Turns on the entry fields for the chosen code and loads that article by cmbArticleNo.Text
    ''' into DsAddNewStock, which cmdSave_Click fills again and SaveGoodsIn later reads.
    ''' </summary>
    Private Sub cmbArticleNo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbArticleNo.SelectedIndexChanged
        lblMessage.Text = ""
        Try
            txtGoodsIn.Enabled = True
            txtBrand.Enabled = True
            txtGroup.Enabled = True
            txtPrice.Enabled = True
            txtGoodsIn.Focus()
            lblMessage.Text = ""
            ' If no article row comes back, Rows(0) throws. The Catch then clears the
            ' brand, group, price and stock text.
            taAddNewStock.Fill(DsAddNewStock.tblArticles, cmbArticleNo.Text)
            txtBrand.Text = DsAddNewStock.tblArticles.Rows(0).Item("ProdBrand")
            txtGroup.Text = DsAddNewStock.tblArticles.Rows(0).Item("CategoryMark")
            txtPrice.Text = DsAddNewStock.tblArticles.Rows(0).Item("CostPrice")
            lblCurrentStock.Text = "Stock Before Updating: " & DsAddNewStock.tblArticles.Rows(0).Item("CurrentStock") & " pcs."
        Catch ex As Exception
            txtBrand.Clear()
            txtGroup.Clear()
            txtPrice.Clear()
            lblCurrentStock.Text = ""
        End Try
    End Sub

    Private Sub txtGoodsIn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGoodsIn.TextChanged


        ' Any non-empty text enables Save and makes it the Enter-key button; whether the value is
        ' numeric is checked only in cmdSave_Click.
        If Len(txtGoodsIn.Text) > 0 Then
            cmdSave.Enabled = True
            Me.AcceptButton = cmdSave
        Else
            lblMessage.Text = ""
            cmdSave.Enabled = False
            Me.AcceptButton = Nothing
        End If

    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        ' The preferences table is filled here because SaveGoodsIn reads Currency from its first
        ' row, and Rows(0) throws if that table is empty.
        taGTCrncy.Fill(DsGTCrncy.tblPreferences)
        taAddPayableRecord.Fill(DsAddPayableRecord.tblPayables)
        ' Price is checked before quantity, so a sale with both bad reports only the price.
        If Not IsNumeric(txtPrice.Text) Then
            MsgBox("Price must be a numeric value only", MsgBoxStyle.Critical)
        ElseIf Not IsNumeric(txtGoodsIn.Text) Then
            MsgBox("Quantity must be a numeric value only", MsgBoxStyle.Critical)
        ElseIf IsNumeric(txtGoodsIn.Text) Then

            ' The article is fetched again at save time, so the quantity is added to the stock as
            ' stored now, not to the figure shown when the code was picked.
            taAddNewStock.Fill(DsAddNewStock.tblArticles, cmbArticleNo.Text)
            ' If no article matches, nothing is written and Save is disabled until a new quantity
            ' is typed.
            If DsAddNewStock.tblArticles.Rows.Count = 0 Then
                MsgBox("Entry for article for given no. and brand not found!", MsgBoxStyle.Critical)
                cmdSave.Enabled = False
                Me.AcceptButton = Nothing
                txtGoodsIn.Clear()

                Exit Sub
            End If
            vrCurStock = DsAddNewStock.tblArticles.Rows(0).Item("CurrentStock")
            ' The stored stock is read with Val and the quantity with CDbl, so a stock of "12" plus
            ' a quantity of "5" gives 17. The sum is stored back as text.
            vrNewStock = Val(vrCurStock) + CDbl(txtGoodsIn.Text)
            ' Marks the edited row as modified so that the Update call writes only the new
            ' CurrentStock back.
            DsAddNewStock.tblArticles.Rows(0).BeginEdit()
            DsAddNewStock.tblArticles.Rows(0).Item("CurrentStock") = vrNewStock
            DsAddNewStock.tblArticles.Rows(0).EndEdit()


            taAddNewStock.Update(DsAddNewStock.tblArticles)

            ' SaveGoodsIn runs after the stock write because it uses vrNewStock and the article's
            ' InvDesc from DsAddNewStock. ComboLoaders then rebuilds the code list.
            SaveGoodsIn()
            ComboLoaders()
            lblMessage.Text = ""

            txtGoodsIn.Clear()
            txtGoodsIn.Clear()
            txtBrand.Clear()
            txtPrice.Clear()
            txtGroup.Clear()
            txtGoodsIn.Enabled = False
            cmdSave.Enabled = False
            Me.AcceptButton = Nothing
            lblMessage.Text = "Stock update! New stock is: " & vrNewStock & "  pcs."
            txtGoodsIn.Enabled = False
            txtBrand.Enabled = False
            txtGroup.Enabled = False
            txtPrice.Enabled = False

        Else
            MsgBox("Goods-In must be a numeric value only !", MsgBoxStyle.Critical)
            txtGoodsIn.Clear()
            txtGoodsIn.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Adds one row to each of three tables in turn: fill, NewRow, Rows.Add, Update. Each money
    ''' field is price times quantity with Paid 0, so the balance equals the full amount. For
    ''' example, a price of 2.5 and a quantity of 4 give 10 in Total, GrandTotal, Amount, Balance
    ''' and TotalValue.
    ''' </summary>
    Private Sub SaveGoodsIn()


        taUpdGoodsInTable.Fill(DsUpdGoodsInTable.tblGoodsIn)
        Dim NewRecRow As DataRow
        NewRecRow = DsUpdGoodsInTable.tblGoodsIn.NewRow
        NewRecRow.Item("ProductID") = cmbArticleNo.Text
        NewRecRow.Item("Description") = DsAddNewStock.tblArticles.Rows(0).Item("InvDesc")
        NewRecRow.Item("Ordered") = 0
        NewRecRow.Item("Received") = txtGoodsIn.Text
        NewRecRow.Item("CurrentStock") = vrNewStock
        ' The same "Direct Purchase-" plus vendor reference goes into all three tables, so vendor
        ' V01 gives "Direct Purchase-V01" in each.
        NewRecRow.Item("PONO") = "Direct Purchase-" & cmbVendor.Text
        NewRecRow.Item("PODate") = Today.Date
        NewRecRow.Item("VendorID") = cmbVendor.Text
        NewRecRow.Item("RecBy") = vrLoginName
        NewRecRow.Item("RecDate") = dpkRedCateNoPO.Value
        NewRecRow.Item("UnitPrice") = txtPrice.Text
        NewRecRow.Item("CatMark") = txtGroup.Text
        NewRecRow.Item("Total") = CDbl(txtPrice.Text) * CDbl(txtGoodsIn.Text)
        NewRecRow.Item("GrandTotal") = CDbl(txtPrice.Text) * CDbl(txtGoodsIn.Text)
        DsUpdGoodsInTable.tblGoodsIn.Rows.Add(NewRecRow)
        taUpdGoodsInTable.Update(DsUpdGoodsInTable.tblGoodsIn)

        Dim NewPayableRow As DataRow
        taAddPayableRecord.Fill(DsAddPayableRecord.tblPayables)
        NewPayableRow = DsAddPayableRecord.tblPayables.NewRow
        NewPayableRow.Item("Reference") = "Direct Purchase-" & cmbVendor.Text
        NewPayableRow.Item("RefDate") = Today.Date
        NewPayableRow.Item("Amount") = CDbl(txtPrice.Text) * CDbl(txtGoodsIn.Text)
        NewPayableRow.Item("Paid") = 0
        NewPayableRow.Item("Balance") = CDbl(txtPrice.Text) * CDbl(txtGoodsIn.Text)
        NewPayableRow.Item("PaymentDate") = Today.Date
        NewPayableRow.Item("PaymentRef") = ""
        NewPayableRow.Item("Vendor") = cmbVendor.Text
        ' The currency comes from the first preferences row, which cmdSave_Click loaded before
        ' calling this method.
        NewPayableRow.Item("Currency") = DsGTCrncy.tblPreferences.Rows(0).Item("Currency")
        DsAddPayableRecord.tblPayables.Rows.Add(NewPayableRow)

        taAddPayableRecord.Update(DsAddPayableRecord.tblPayables)
        ' The payment-made row records the purchase as unpaid, with blank payer, mode and bank and
        ' today's date.
        taSavePaymentMadeNOPO.Fill(DsSavePaymentMadeNOPO.tblPaymentsMade)
        Dim NewRecRow2 As DataRow
        NewRecRow2 = DsSavePaymentMadeNOPO.tblPaymentsMade.NewRow
        NewRecRow2.Item("RefNo") = "Direct Purchase-" & cmbVendor.Text
        NewRecRow2.Item("RefDate") = Today.Date
        NewRecRow2.Item("TotalValue") = CDbl(txtPrice.Text) * CDbl(txtGoodsIn.Text)
        NewRecRow2.Item("Paid") = 0
        NewRecRow2.Item("PaidBy") = ""
        NewRecRow2.Item("Mode") = ""
        NewRecRow2.Item("Balance") = CDbl(txtPrice.Text) * CDbl(txtGoodsIn.Text)
        NewRecRow2.Item("PaidDate") = Date.Today
        NewRecRow2.Item("Bank") = ""
        NewRecRow2.Item("VendorID") = cmbVendor.Text
        NewRecRow2.Item("Currency") = DsGTCrncy.tblPreferences.Rows(0).Item("Currency")
        DsSavePaymentMadeNOPO.tblPaymentsMade.Rows.Add(NewRecRow2)

        taSavePaymentMadeNOPO.Update(DsSavePaymentMadeNOPO.tblPaymentsMade)
    End Sub


End Class
End Namespace
