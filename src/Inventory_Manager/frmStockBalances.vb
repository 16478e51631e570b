' Builds a stock valuation report. It reloads the articles, empties the stored stock-value table
' row by row, and then copies each article into that table, valuing it at quantity times cost
' price. The running total of those values and the currency go to the report viewer as parameters
' before the viewer refreshes.
Imports Microsoft.Reporting.WinForms
Namespace Inventory_Manager
Public Class frmStockBalances

    Private Sub frmStockBalances_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.tblArticlesTableAdapter.Fill(Me.DsGetStockValue.tblArticles)

        Me.tblStockValueTableAdapter.Fill(Me.DsRepStockValue.tblStockValue)

        Dim i As Integer = 0
        Dim j As Double

        Me.taGetStockValue.Fill(Me.DsGetStockValue.tblArticles)

        Me.taRepStockValue.Fill(Me.DsRepStockValue.tblStockValue)

        If Me.DsRepStockValue.tblStockValue.Rows.Count > 0 Then
            Do While Me.DsRepStockValue.tblStockValue.Rows.Count > i
                Me.DsRepStockValue.tblStockValue.Rows(i).Delete()

                ' Update takes the deleted row out of the table, so the next row is again Rows(i).
                Me.taRepStockValue.Update(Me.DsRepStockValue.tblStockValue)

            Loop
        End If

        i = 0
        Do While Me.DsGetStockValue.tblArticles.Rows.Count > i
            Dim dRow As DataRow = Me.DsRepStockValue.tblStockValue.NewRow()
            dRow("ProductID") = Me.DsGetStockValue.tblArticles.Rows(i).Item("ProductCode")
            dRow("Desc") = Me.DsGetStockValue.tblArticles.Rows(i).Item("PODesc")
            dRow("StoredAt") = Me.DsGetStockValue.tblArticles.Rows(i).Item("StorageLocation")
            dRow("Category") = Me.DsGetStockValue.tblArticles.Rows(i).Item("CategoryMark")
            dRow("Qty") = Me.DsGetStockValue.tblArticles.Rows(i).Item("CurrentStock")
            dRow("UPrice") = Me.DsGetStockValue.tblArticles.Rows(i).Item("CostPrice")
            ' Val turns each field into a number and reads only leading numeric text, so a blank
            ' or non-numeric value counts as 0; 12 in stock at a cost of 2.5 gives 30.
            dRow("TotalValue") = Val(Me.DsGetStockValue.tblArticles.Rows(i).Item("CurrentStock")) * Val(Me.DsGetStockValue.tblArticles.Rows(i).Item("CostPrice"))

            Dim k As Double = Val(Me.DsGetStockValue.tblArticles.Rows(i).Item("CurrentStock")) * Val(Me.DsGetStockValue.tblArticles.Rows(i).Item("CostPrice"))
            ' j keeps the grand total across all articles; as an unassigned Double it starts at 0.
            j = k + j

            Me.DsRepStockValue.tblStockValue.Rows.Add(dRow)

            ' Each new row is saved to the database as soon as it is added.
            Me.taRepStockValue.Update(Me.DsRepStockValue.tblStockValue)

            i += 1
        Loop
        i = 0
        ' The total is passed as text because report parameters take strings.
        Dim rpt2 As New ReportParameter("TotalValue", CStr(j))
        Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {rpt2})

        Dim rpt As New ReportParameter("rpCurrrency", vrCurncy)
        Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {rpt})

        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
End Namespace
