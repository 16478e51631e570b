Namespace Inventory_Manager
Public Class frmPrintSyncAccount

    Private Sub frmPrintSyncAccount_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The password is appended here, before Fill opens the database with this connection
        ' string.
        tblSyncAccountTableAdapter.Connection.ConnectionString = tblSyncAccountTableAdapter.Connection.ConnectionString & ";Password=YOUR_DB_PASSWORD"
        Me.tblSyncAccountTableAdapter.Fill(Me.dsRepSyncAcc.tblSyncAccount)
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
End Namespace
