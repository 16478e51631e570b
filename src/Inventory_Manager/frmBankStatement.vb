Imports Microsoft.Reporting.WinForms

Namespace Inventory_Manager
Public Class frmBankStatement
    Dim count As Integer = 0

    Private Sub frmBankStatement_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TblBanksTableAdapter.Connection.ConnectionString = TblBanksTableAdapter.Connection.ConnectionString & ";Password=YOUR_DB_PASSWORD"
        TblBanksTableAdapter.Fill(DbMasterDataSet7.tblBanks)
        While DbMasterDataSet7.tblBanks.Rows.Count > count
            ' The text built here, Name / ACNo, is what the payment Fill calls receive as their
            ' parameter.
            cmbBanks.Items.Add(DbMasterDataSet7.tblBanks.Rows(count).Item("Name") & " / " & DbMasterDataSet7.tblBanks.Rows(count).Item("ACNo"))
            count = count + 1
        End While
    End Sub

    Private Sub cmbBanks_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBanks.SelectedIndexChanged
        tblInvPaymentsTableAdapter.Connection.ConnectionString = tblInvPaymentsTableAdapter.Connection.ConnectionString & ";Password=YOUR_DB_PASSWORD"
        ' Both adapters fill the same table with ClearBeforeFill on, so the report shows the rows
        ' of the last Fill.
        tblInvPaymentsTableAdapter.Fill(DsRepBankStatement.tblInvPayments, cmbBanks.Text)
        taRepBankStatement.Connection.ConnectionString = taRepBankStatement.Connection.ConnectionString & ";Password=YOUR_DB_PASSWORD"
        taRepBankStatement.Fill(DsRepBankStatement.tblInvPayments, cmbBanks.Text)

        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
End Namespace
