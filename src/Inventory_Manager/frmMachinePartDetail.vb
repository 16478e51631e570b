Namespace Inventory_Manager
Public Class frmMachinePartDetail
    Dim m As Integer = 0
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Dim dr As DataRow
        Dim i As Integer
        ' Both counts include each grid's blank new-entry row, so the longer grid sets how many
        ' rows get written.
        If dgvPartNo.Rows.Count > dgvPartName.Rows.Count Then
            i = dgvPartNo.Rows.Count()
        Else
            i = dgvPartName.Rows.Count()
        End If
        ' Loads only this machine's stored rows of this sub folder; the adapter clears the table first.
        taMachineParts.Fill(DsMachineParts.tblMachineParts, Me.txtMachineName.Text, Me.txtSubFolder.Text)
        m = 0
        ' Delete only marks rows as deleted, so Count stays the same and walking by index reaches
        ' every row.
        While DsMachineParts.tblMachineParts.Rows.Count > m
            DsMachineParts.tblMachineParts.Rows(m).Delete()
            m = m + 1
        End While
        ' Sends the deletes before any new rows are added.
        taMachineParts.Update(DsMachineParts.tblMachineParts)
        m = 0
        While i > m
            dr = DsMachineParts.tblMachineParts.NewRow
            dr("Name") = Me.txtMachineName.Text
            dr("Folder") = Me.txtSubFolder.Text
            ' The shorter grid has no cell at index m, so that column is left unset.
            Try
                dr("PartName") = dgvPartName.Item(0, m).Value
            Catch ex As Exception
            End Try
            Try
                dr("PartNo") = dgvPartNo.Item(0, m).Value
            Catch ex As Exception
            End Try
            ' A row empty in both grids (the new-entry row, or one left blank) holds no part.
            If Convert.ToString(dr("PartName")) & Convert.ToString(dr("PartNo")) <> "" Then
            DsMachineParts.tblMachineParts.Rows.Add(dr)
            taMachineParts.Update(DsMachineParts.tblMachineParts)
            End If
            m = m + 1
        End While
        txtSubFolder.Clear()
        txtSubFolder.Focus()
    End Sub

    Private Sub dgvPartNo_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvPartNo.CellEnter
        ' The grid starts editing as a cell is entered (EditMode EditOnEnter); BeginEdit here as well
        ' adds blank rows and keeps the keyboard in this grid under Mono.
    End Sub

    Private Sub dgvPartName_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvPartName.CellEnter
        ' The grid starts editing as a cell is entered (EditMode EditOnEnter); BeginEdit here as well
        ' adds blank rows and keeps the keyboard in this grid under Mono.
    End Sub

    Private Sub frmMachinePartDetail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtMachineName.Focus()
    End Sub

    Private Sub cmdClear2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear2.Click
        dgvPartName.Rows.Clear()
    End Sub

    Private Sub cmdClearOne_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClearOne.Click
        dgvPartNo.Rows.Clear()
    End Sub
End Class
End Namespace
