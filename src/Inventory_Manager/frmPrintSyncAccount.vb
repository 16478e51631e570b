Namespace Inventory_Manager
''' <summary>
''' When the form opens, fills the report dataset's sync account table, then redraws the report
''' viewer.
''' </summary>
Public Class frmPrintSyncAccount

    Private Sub frmPrintSyncAccount_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.tblSyncAccountTableAdapter.Fill(Me.dsRepSyncAcc.tblSyncAccount)
        ' Runs after Fill so the report is drawn once its data is loaded.
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
End Namespace
