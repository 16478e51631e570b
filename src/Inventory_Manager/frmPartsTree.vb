' Shows machine parts as a three-step drill-down across grids. On load, dgvOne gets one row per
' machine name. Selecting or clicking a machine fills dgvSubFolder with that machine's folders.
' Selecting or clicking a folder fills dgvPartNo and dgvPartName side by side with the parts for
' that folder and the current machine. Every copy loop uses the form field v as its row index.
Namespace Inventory_Manager
Public Class frmPartsTree
    ''' <summary>
    ''' The event handlers set this shared row index back to zero before their loops. Load relies on
    ''' its starting value of zero instead.
    ''' </summary>
    Dim v As Integer = 0
    Private Sub frmPartsTree_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.taLoadPartNo.Fill(Me.DsLoadPartNo.tblMachineParts)
        Try
            Me.taLoadMainMachine.Fill(Me.DsLoadMainMachine.tblMachineParts)

            If Me.DsLoadMainMachine.tblMachineParts.Rows.Count > 0 Then
                dgvOne.Rows.Clear()
                ' Setting RowCount first creates the rows that the loop then fills by index. For
                ' example, 3 machines give grid rows 0 to 2.
                dgvOne.RowCount = Me.DsLoadMainMachine.tblMachineParts.Rows.Count
                While Me.DsLoadMainMachine.tblMachineParts.Rows.Count > v
                    dgvOne.Item(0, v).Value = Me.DsLoadMainMachine.tblMachineParts.Rows(v).Item("Name")
                    v += 1
                End While
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub dgvOne_Click(sender As Object, e As System.EventArgs) Handles dgvOne.Click
        Try
            v = 0
            ' The first cell of the current machine row is the filter value for the folder query.
            ' If no row is current, the empty Catch swallows the resulting exception.
            Dim Row As String = dgvOne.Item(0, dgvOne.CurrentRow.Index).Value

            Me.taLoadSubFolder.Fill(Me.DsLoadSubFolder.tblMachineParts, Row)

            ' The grid is cleared first so that an empty result leaves it empty.
            dgvSubFolder.Rows.Clear()
            If Me.DsLoadSubFolder.tblMachineParts.Rows.Count > 0 Then
                dgvSubFolder.RowCount = Me.DsLoadSubFolder.tblMachineParts.Rows.Count
                While Me.DsLoadSubFolder.tblMachineParts.Rows.Count > v
                    dgvSubFolder.Item(0, v).Value = Me.DsLoadSubFolder.tblMachineParts.Rows(v).Item("Folder")
                    v += 1
                End While
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub dgvOne_SelectionChanged(sender As Object, e As System.EventArgs) Handles dgvOne.SelectionChanged
        Try
            ' This repeats the click handler, so the folders reload whether the machine changes by
            ' mouse or by keyboard.
            v = 0
            Dim Row As String = dgvOne.Item(0, dgvOne.CurrentRow.Index).Value

            Me.taLoadSubFolder.Fill(Me.DsLoadSubFolder.tblMachineParts, Row)
            dgvSubFolder.Rows.Clear()
            If Me.DsLoadSubFolder.tblMachineParts.Rows.Count > 0 Then
                dgvSubFolder.RowCount = Me.DsLoadSubFolder.tblMachineParts.Rows.Count
                While Me.DsLoadSubFolder.tblMachineParts.Rows.Count > v
                    dgvSubFolder.Item(0, v).Value = Me.DsLoadSubFolder.tblMachineParts.Rows(v).Item("Folder")
                    v += 1
                End While
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub dgvSubFolder_SelectionChanged(sender As Object, e As System.EventArgs) Handles dgvSubFolder.SelectionChanged, dgvSubFolder.Click
        Try
            v = 0

            ' There may be no current folder row, for example right after the folder grid is
            ' cleared. The handler leaves in that case.
            If dgvSubFolder.CurrentRow Is Nothing Then Exit Sub
            Dim Row As String = dgvSubFolder.Item(0, dgvSubFolder.CurrentRow.Index).Value
            ' Parts are filtered by both the chosen folder and the machine currently selected in
            ' dgvOne.
            Me.taLoadParts.Fill(Me.DsLoadParts.tblMachineParts, Row, CStr(dgvOne.Item(0, dgvOne.CurrentRow.Index).Value))
            dgvPartNo.Rows.Clear()
            dgvPartName.Rows.Clear()
            If Me.DsLoadParts.tblMachineParts.Rows.Count > 0 Then
                dgvPartNo.RowCount = Me.DsLoadParts.tblMachineParts.Rows.Count
                dgvPartName.RowCount = Me.DsLoadParts.tblMachineParts.Rows.Count
                While Me.DsLoadParts.tblMachineParts.Rows.Count > v
                    ' Both grids stay row-aligned, because row v of each comes from the same data
                    ' row.
                    dgvPartNo.Item(0, v).Value = Me.DsLoadParts.tblMachineParts.Rows(v).Item("PartNo")
                    dgvPartName.Item(0, v).Value = Me.DsLoadParts.tblMachineParts.Rows(v).Item("PartName")
                    v += 1
                End While
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub dgvOne_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvOne.CellContentClick

    End Sub
End Class
End Namespace
