' Shows a bank statement report: banks fill a combo box on load, and picking one fills the report
' data and redraws the viewer.
Imports Microsoft.Reporting.WinForms

Namespace Inventory_Manager
Public Class frmBankStatement
    Dim count As Integer = 0

    Private Sub frmBankStatement_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TblBanksTableAdapter.Fill(DbMasterDataSet7.tblBanks)
        While DbMasterDataSet7.tblBanks.Rows.Count > count
            cmbBanks.Items.Add(DbMasterDataSet7.tblBanks.Rows(count).Item("Name") & " / " & DbMasterDataSet7.tblBanks.Rows(count).Item("ACNo"))
            count = count + 1
        End While
    End Sub

    Private Sub cmbBanks_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBanks.SelectedIndexChanged
        ' The whole combo text, name and account number joined by " / ", is the fill parameter,
        ' and both adapters fill the same table.
        tblInvPaymentsTableAdapter.Fill(DsRepBankStatement.tblInvPayments, cmbBanks.Text)
        taRepBankStatement.Fill(DsRepBankStatement.tblInvPayments, cmbBanks.Text)

        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
End Namespace
