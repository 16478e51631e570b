Imports System.Data.SqlServerCe
Namespace Inventory_Manager
Public Class frmPrintRepPA

    Private Sub frmPrintRepPA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The password must be appended before Fill opens the connection, and vrVendIDForPARep
        ' must be set beforehand.
        Me.tblPayablesTableAdapter.Connection.ConnectionString &= ";Password=YOUR_DATABASE_PASSWORD"
        Me.tblPayablesTableAdapter.Fill(Me.dsGetPAStatus.tblPayables, vrVendIDForPARep)
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
End Namespace
