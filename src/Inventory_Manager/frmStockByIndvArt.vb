' Fills a combo box with each distinct product code when the form loads, then, when a code is
' picked, queries that article's stock and shows its brand, stock count, prices and vendor in
' labels. Both handlers read through table adapters into typed datasets.
Namespace Inventory_Manager
Public Class frmStockByIndvArt

    Dim r As Integer = 0
    Private Sub frmStockByIndvArt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        cmbArticleNo.Items.Clear()
        ' The row counter is a form-level field, so it is reset before each pass.
        r = 0
        taGetAllArt.Fill(DsGetAllArt.tblArticles)
        If DsGetAllArt.tblArticles.Rows.Count > 0 Then
            While DsGetAllArt.tblArticles.Rows.Count > r
                ' Duplicate product codes are skipped, so each code is listed once.
                If Not cmbArticleNo.Items.Contains(DsGetAllArt.tblArticles.Rows(r).Item("ProductCode")) Then
                    cmbArticleNo.Items.Add(DsGetAllArt.tblArticles.Rows(r).Item("ProductCode"))
                End If
                r = r + 1
            End While
        End If

    End Sub

    Private Sub cmbArticleNo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbArticleNo.SelectedIndexChanged

        ' The selected code is the query parameter. With no rows returned, the labels keep their
        ' previous values.
        taShowStockByArt.Fill(DsShowStockByArt.tblArticles, cmbArticleNo.Text)
        If DsShowStockByArt.tblArticles.Rows.Count > 0 Then
            lblBrand.Text = DsShowStockByArt.tblArticles.Rows(0).Item("ProdBrand")
            lblStock.Text = "Total Stock:   " & DsShowStockByArt.tblArticles.Rows(0).Item("CurrentStock") & " pcs."
            ' Prices get two decimals, e.g. 1234.5 shows as "Rs. 1234.50".
            lblBP.Text = "Rs. " + Format(CDbl(DsShowStockByArt.tblArticles.Rows(0).Item("CostPrice")), "#######0.00")
            lblSP.Text = "Rs. " + Format(CDbl(DsShowStockByArt.tblArticles.Rows(0).Item("SalesPrice")), "#######0.00")
            lblVendorID.Text = DsShowStockByArt.tblArticles.Rows(0).Item("Vendor")
        End If

    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblVendorID.Click

    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSP.Click

    End Sub
End Class
End Namespace
