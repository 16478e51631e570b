' On load, fills tblInvSummary using vrCustIdForRARep and "Open" as query arguments, then
' refreshes the report so it shows those rows.
Namespace Inventory_Manager
Public Class frmPrintRepRA

    Private Sub frmPrintRepRA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Me.tblInvSummaryTableAdapter.Fill(Me.dsLoadGridPayments.tblInvSummary, vrCustIdForRARep, "Open")

        Me.ReportViewer1.RefreshReport()
    End Sub

End Class
End Namespace
