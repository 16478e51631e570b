' Loads the vendor given by vrVednorIDToEdit into the report dataset, then renders the report.
Imports System.Data.SqlServerCe
Namespace Inventory_Manager
Public Class frmPrintEnvelopVendor

    Private Sub frmPrintEnvelopVendor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Me.tblVendorsTableAdapter.Fill(Me.DsRepVenEnvInfo.tblVendors, vrVednorIDToEdit)

        Me.taRepVenEnvInfo.Fill(Me.DsRepVenEnvInfo.tblVendors, vrVednorIDToEdit)

        ' Runs after both fills so the report reads the loaded rows.
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
End Namespace
