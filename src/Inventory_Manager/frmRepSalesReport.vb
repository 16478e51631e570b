' Loads sales rows into the report's dataset when the form opens, passes a from date, a to date
' and an indicator header to the report as parameters, then refreshes the viewer to render them.
Imports System
Imports System.Data.OleDb
Imports System.Data.SqlServerCe
Imports Microsoft.Reporting.WinForms
Namespace Inventory_Manager
Public Class frmRepSalesReport

    Private Sub frmRepSalesReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.tblPrintSalesReportTableAdapter.Fill(Me.DsRepSalesReport.tblPrintSalesReport)

        taRepSalesReport.Fill(DsRepSalesReport.tblPrintSalesReport)


        ''''''Parameters''''''

        Dim FromDate As New ReportParameter("FromDate", vrFromDateInvoiceView)
        Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {FromDate})

        Dim ToDate As New ReportParameter("ToDate", vrToDateInvoiceView)
        Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {ToDate})

        Dim rpVrIndicatorHeader As New ReportParameter("rpIndicator", vrIndicatorHeader)
        Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {rpVrIndicatorHeader})

        ' Refresh comes last, so the report renders with the filled data and all three parameters
        ' already set.
        Me.ReportViewer1.RefreshReport()

    End Sub
End Class
End Namespace
