Namespace Inventory_Manager
''' <summary>
''' Sales history of one product: every invoice line sold under the chosen product code, newest
''' first. The sales twin of frmProductHistoryByPO.
''' </summary>
Public Class frmSalesHistoryByArt
    Dim rowArt As Integer 'for storing row position of products in Articles Table

    Private Sub frmSalesHistoryByArt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        taLoadComboSales.Fill(DsLoadComboSales.tblArticles)
        rowArt = 0
        cmbArticleNo.Items.Clear()
        While DsLoadComboSales.tblArticles.Rows.Count > rowArt
            cmbArticleNo.Items.Add(DsLoadComboSales.tblArticles.Rows(rowArt).Item("ProductCode"))
            rowArt = rowArt + 1
        End While
    End Sub

    Private Sub cmbArticleNo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbArticleNo.SelectedIndexChanged
        ReportViewer1.Clear()
        lblDesc.Text = ""
        ' The invoice lines are filtered by the selected product code.
        taGetArtDataSales.Fill(DsGetArtDataSales.tblInvoices, cmbArticleNo.Text)
        If DsGetArtDataSales.tblInvoices.Rows.Count > 0 Then
            lblDesc.Text = DsGetArtDataSales.tblInvoices.Rows(0).Item("ProductDesc") & ""
            Me.ReportViewer1.RefreshReport()
        Else
            MsgBox("Sales record for " & cmbArticleNo.Text & " not found!", MsgBoxStyle.Critical)
        End If
    End Sub
End Class
End Namespace
