' Lets the user pick a PO number and view its goods-in report: all PO numbers load once when the
' form opens, the drop-down is refilled from them on each click, and choosing one loads that PO's
' goods-in rows, shows its date and refreshes the report.
Namespace Inventory_Manager
Public Class frmProductHistoryByPO
    Dim rowPONo As Integer 'for storing row position of PONos in POSummary Table

    Private Sub frmProductHistoryByPO_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        taGetAllPONo.Fill(DsGetAllPONo.tblPOSummary)

    End Sub

    Private Sub cmbPONo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPONo.Click
        ' The counter is a field kept between clicks, so it must restart at zero or the loop would
        ' add nothing.
        rowPONo = 0
        ' Clearing first stops each click from adding the same PO numbers again.
        cmbPONo.Items.Clear()
        While DsGetAllPONo.tblPOSummary.Rows.Count > rowPONo
            cmbPONo.Items.Add(DsGetAllPONo.tblPOSummary.Rows(rowPONo).Item("PONO"))
            rowPONo = rowPONo + 1
        End While
    End Sub

    Private Sub cmbPONo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPONo.SelectedIndexChanged
        ReportViewer1.Clear()
        lblDated.Text = ""
        taGetDataForGrid.Fill(DsGetDataForGrid.tblGoodsIn, cmbPONo.Text)

        Me.tblGoodsInTableAdapter.Fill(Me.DsGetDataForGrid.tblGoodsIn, cmbPONo.Text)
        If DsGetDataForGrid.tblGoodsIn.Rows.Count > 0 Then
            ' The date comes from the first goods-in row, the same for each row of the PO.
            lblDated.Text = "Dated:            " & DsGetDataForGrid.tblGoodsIn.Rows(0).Item("PODate")
            Me.ReportViewer1.RefreshReport()
        Else
            MsgBox("Record for " & cmbPONo.Text & " not found!", MsgBoxStyle.Critical)
        End If
    End Sub
End Class
End Namespace
