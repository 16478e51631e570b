' Shows the loaded articles' code, brand and current stock in a grid and saves edited stock
' figures back one article at a time. Save first checks every stock cell, and writes only if all
' are numeric, fetching each article by code before updating it. The field op is the row counter
' both handlers reset before use.
Imports System.Data.SqlServerCe
Namespace Inventory_Manager
Public Class frmOpeningStock
    Dim op As Integer = 0
    Dim vrPCode As String
    Private Sub frmOpeningStock_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.taLoadArticles.Fill(Me.DsLoadArticles.tblArticles)
        op = 0
        Try
            dgvOpStock.Rows.Clear()
            ' Sizing the grid to the table's row count first lets Item(col, op) address each row;
            ' any exception silently stops the fill.
            dgvOpStock.RowCount = DsLoadArticles.tblArticles.Rows.Count
            Do While DsLoadArticles.tblArticles.Rows.Count > op
                dgvOpStock.Item(0, op).Value = DsLoadArticles.tblArticles.Rows(op).Item("ProductCode")
                dgvOpStock.Item(1, op).Value = DsLoadArticles.tblArticles.Rows(op).Item("ProdBrand")
                dgvOpStock.Item(2, op).Value = DsLoadArticles.tblArticles.Rows(op).Item("CurrentStock")
                op = op + 1
            Loop
        Catch ex As Exception

        End Try
    End Sub
    Private Sub dgvOpStock_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvOpStock.CellEnter
        dgvOpStock.BeginEdit(True)
    End Sub
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Dim IsNotInt As Integer = 0
        op = 0
        Do While dgvOpStock.RowCount > op
            ' A non-numeric cell turns red and sets IsNotInt, while a numeric one goes back to
            ' black, so a corrected row loses its mark on the next save.
            If IsNumeric(dgvOpStock.Item(2, op).Value) = False Then
                dgvOpStock.Rows(op).DefaultCellStyle.ForeColor = Color.Red
                IsNotInt = 1
            Else
                dgvOpStock.Rows(op).DefaultCellStyle.ForeColor = Color.Black
            End If
            op = op + 1
        Loop
        op = 0
        If IsNotInt = 0 Then
            Do While dgvOpStock.RowCount > op
                vrPCode = dgvOpStock.Item(0, op).Value
                taUpdStockIn.Fill(DsUpdStockIn.tblArticles, vrPCode)
                ' Rows(0) is taken as the article whose code sits in column 0, so that code must
                ' match a stored row.
                With DsUpdStockIn.tblArticles.Rows(0)
                    .BeginEdit()
                    ' CDbl reads the whole number as the numeric check accepted it, e.g. " 42 " gives 42.
                    .Item("CurrentStock") = CDbl(dgvOpStock.Item(2, op).Value)
                    .EndEdit()
                End With
                taUpdStockIn.Update(DsUpdStockIn.tblArticles)
                op = op + 1
            Loop
            ' The form closes only after every row has been written.
            Close()
            Dispose()
        Else
            MsgBox("The fields marked with red colour are not numeric fields.  Stock must be a numeric value", MsgBoxStyle.Critical)
        End If
        op = 0
    End Sub
End Class
End Namespace
