Imports System.Data.SqlServerCe
Namespace Inventory_Manager
''' <summary>
''' Landed cost of one product: the foreign price times the conversion rate, plus duty in percent
''' of that, plus other costs. Saved rows go to tblLandingCost, which frmRepLandingCost prints.
''' </summary>
Public Class frmLandingCost

    ''' <summary>
    ''' Fills the product list on load; picking a product fetches its brand, and Calculate checks
    ''' the inputs before computing the three costs. Save is enabled only after a successful
    ''' Calculate with a product code chosen, and picking a product disables it again. So the order
    ''' must be product, then Calculate, then Save. Save recomputes the costs and appends one row
    ''' built from the on-screen texts.
    ''' </summary>
    Private Sub frmLandingCost_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer = 0
        taGetAllArts.Fill(DsGetAllArts.tblArticles)
        While DsGetAllArts.tblArticles.Rows.Count > i
            ' tblArticles can hold several rows with the same code, so the check keeps each code
            ' once in the list.
            If Not cmbProductCode.Items.Contains(DsGetAllArts.tblArticles.Rows(i).Item("ProductCode")) Then
                cmbProductCode.Items.Add(DsGetAllArts.tblArticles.Rows(i).Item("ProductCode"))
            End If
            i += 1
        End While
    End Sub

    Private Sub cmbProductCode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbProductCode.SelectedIndexChanged
        taReadBrand.Fill(DsReadBrand.tblArticles, cmbProductCode.Text)
        ' When no article matches, txtBrand keeps the brand of the previous product.
        If DsReadBrand.tblArticles.Rows.Count > 0 Then
            txtBrand.Text = DsReadBrand.tblArticles.Rows(0).Item("ProdBrand")
        End If
        ' After a product change, Calculate must run again before the row can be saved.
        cmdSave.Enabled = False
    End Sub

    ''' <summary>
    ''' Price 10 at rate 280 costs 2800; 10 % duty makes 3080; 120 other cost gives 3200.
    ''' </summary>
    Private Sub Calculations()
        Dim vrCostRs, vrCostAfterDuty As Double
        ' Val reads only the leading number and gives 0 for text with none, so this line never
        ' throws on bad input.
        vrCostRs = Val(txtPrice.Text) * Val(txtConvRate.Text)
        vrCostAfterDuty = vrCostRs + vrCostRs * Val(txtDuty.Text) / 100
        ' The format gives two decimals and no group separators, so 3080 shows as "3080.00".
        lblCostRs.Text = Format(vrCostRs, "########0.00")
        lblCostAfterDuty.Text = Format(vrCostAfterDuty, "########0.00")
        lblTotalPrice.Text = Format(vrCostAfterDuty + Val(txtOtherCost.Text), "########0.00")
    End Sub

    Private Sub cmdCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCalculate.Click
        If Not IsNumeric(txtPrice.Text) Or Not IsNumeric(txtConvRate.Text) Then
            MsgBox("Price and conversion rate must be numeric values only", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' Blank optional fields become "0" so they pass the numeric check and show what was used.
        If Len(txtDuty.Text) = 0 Then txtDuty.Text = "0"
        If Len(txtOtherCost.Text) = 0 Then txtOtherCost.Text = "0"
        If Not IsNumeric(txtDuty.Text) Or Not IsNumeric(txtOtherCost.Text) Then
            MsgBox("Duty and other cost must be numeric values only", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Calculations()
        cmdSave.Enabled = Len(cmbProductCode.Text) > 0
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Dim NewRow As DataRow
        ' Recomputing makes the saved labels match the text boxes as they are when Save is
        ' clicked.
        Calculations()
        tblLandingCostTableAdapter.Fill(DsRepLandingCost.tblLandingCost)
        NewRow = DsRepLandingCost.tblLandingCost.NewRow
        NewRow.Item("ProductCode") = cmbProductCode.Text
        NewRow.Item("Brand") = txtBrand.Text
        NewRow.Item("Price") = txtPrice.Text
        NewRow.Item("Currecny") = txtCurrency.Text
        NewRow.Item("ConvRate") = txtConvRate.Text
        NewRow.Item("CostRs") = lblCostRs.Text
        NewRow.Item("Duty") = txtDuty.Text
        NewRow.Item("CostAfterDuty") = lblCostAfterDuty.Text
        NewRow.Item("OtherCost") = txtOtherCost.Text
        NewRow.Item("TotalPrice") = lblTotalPrice.Text
        DsRepLandingCost.tblLandingCost.Rows.Add(NewRow)
        ' Only the row added above is in the Added state, so Update inserts just that row.
        tblLandingCostTableAdapter.Update(DsRepLandingCost.tblLandingCost)
        ' Save stays off until the next Calculate, so one calculation saves at most one row.
        cmdSave.Enabled = False
        MsgBox("Landed cost of " & cmbProductCode.Text & " saved", MsgBoxStyle.Information)
    End Sub

    Private Sub cmdReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReport.Click
        frmRepLandingCost.ShowDialog()
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

End Class
End Namespace
