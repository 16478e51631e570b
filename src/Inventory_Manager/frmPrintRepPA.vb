Imports System.Data.SqlServerCe
Namespace Inventory_Manager
''' <summary>
''' On load, fills the payables table using vrVendIDForPARep, then draws the report from that data.
''' </summary>
Public Class frmPrintRepPA

    Private Sub frmPrintRepPA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' vrVendIDForPARep must be set before Fill.
        Me.tblPayablesTableAdapter.Fill(Me.dsGetPAStatus.tblPayables, vrVendIDForPARep)
        ' Refresh runs after Fill so the report renders the rows just loaded.
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
End Namespace
