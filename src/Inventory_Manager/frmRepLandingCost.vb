' Fills the landing-cost table from its table adapter, then refreshes the viewer so the report
' renders the loaded rows.
Imports Microsoft.Reporting.WinForms

Namespace Inventory_Manager
Public Class frmRepLandingCost

    Private Sub frmRepLandingCost_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.tblLandingCostTableAdapter.Fill(Me.dsRepLandingCost.tblLandingCost)
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
End Namespace
