' Lets the user edit the invoice grid on the invoice form. Up and Down arrows fill a stock preview
' for the neighbouring line, and menu items insert or delete lines. The discount box and the
' direct-sales box change how totals and lines are handled, and Print saves the invoice and then
' shows the report. After every change to the rows, RowNoFixer, Calculations and
' UpdArticleCollection run in that order, so line numbers, totals and the article combo follow the
' grid. The form-level flags vrDirectInvoice, flgLoadDone and flgPrintCall decide whether each
' handler acts.
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports Microsoft.Reporting.WinForms
Namespace Inventory_Manager
Partial Public Class frmInvoices
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' KeyDown fires before the grid moves, so the row the arrow will reach is taken as the current
    ''' index plus or minus one. For example, Down on row 3 reads row 4, with its article in column
    ''' 1 and its quantity in column 5. That row's article lookup fills row 0 of dgvStockView and
    ''' the six labels. When the row is out of range, such as Up on row 0 giving -1, or the lookup
    ''' returns no row, the exception is swallowed and the preview stays as it was.
    ''' </summary>
    Private Sub dgvInvoice_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgvInvoice.KeyDown
        Try
            If vrDirectInvoice = 0 Then
                If e.KeyCode = Keys.Down Then
                    Dim vrRowNxt As Integer
                    vrRowNxt = dgvInvoice.CurrentRow.Index + 1
                    Dim vrNewArtNxt
                    Dim vrNewQntyNxt As String
                    vrNewArtNxt = dgvInvoice.Item(1, vrRowNxt).Value
                    vrNewQntyNxt = dgvInvoice.Item(5, vrRowNxt).Value
                    ' "Click Me" marks a line with no article picked yet, so there is nothing to
                    ' look up.
                    If Not vrNewArtNxt = "Click Me" Then
                        Me.taGetArticleInfoInvNow.Fill(Me.DsGetArticleInfoInvNow.tblArticles, vrNewArtNxt)

                        dgvStockView.Item(1, 0).Value = DsGetArticleInfoInvNow.tblArticles.Rows(0).Item("StorageLocation")
                        dgvStockView.Item(0, 0).Value = vrNewArtNxt
                        dgvStockView.Item(2, 0).Value = DsGetArticleInfoInvNow.tblArticles.Rows(0).Item("CurrentStock")
                        ' The projected stock is the current stock less this line's quantity, for
                        ' example 40 - 5 = 35. Val reads non-numeric text as 0.
                        dgvStockView.Item(3, 0).Value = Val(DsGetArticleInfoInvNow.tblArticles.Rows(0).Item("CurrentStock")) - Val(vrNewQntyNxt)
                        dgvStockView.Item(4, 0).Value = DsGetArticleInfoInvNow.tblArticles.Rows(0).Item("Vendor")
                        ' "######0.00" keeps at least one whole digit and exactly two decimals, so
                        ' 12.5 becomes "12.50".
                        dgvStockView.Item(5, 0).Value = Format(CDbl(DsGetArticleInfoInvNow.tblArticles.Rows(0).Item("CostPrice")), "######0.00")
                        lblOne.Text = vrNewArtNxt
                        lblTwo.Text = DsGetArticleInfoInvNow.tblArticles.Rows(0).Item("StorageLocation")
                        lblThree.Text = DsGetArticleInfoInvNow.tblArticles.Rows(0).Item("CurrentStock")
                        lblFour.Text = Val(DsGetArticleInfoInvNow.tblArticles.Rows(0).Item("CurrentStock")) - Val(vrNewQntyNxt)
                        lblFive.Text = DsGetArticleInfoInvNow.tblArticles.Rows(0).Item("Vendor")
                        lblSix.Text = Format(CDbl(DsGetArticleInfoInvNow.tblArticles.Rows(0).Item("CostPrice")), "######0.00")
                    End If

                End If
                ' This mirrors the Down branch for the row above.
                If e.KeyCode = Keys.Up Then
                    Dim vrRowNxt As Integer
                    vrRowNxt = dgvInvoice.CurrentRow.Index - 1
                    Dim vrNewArtNxt
                    Dim vrNewQntyNxt As String
                    vrNewArtNxt = dgvInvoice.Item(1, vrRowNxt).Value
                    vrNewQntyNxt = dgvInvoice.Item(5, vrRowNxt).Value
                    If Not vrNewArtNxt = "Click Me" Then
                        Me.taGetArticleInfoInvNow.Fill(Me.DsGetArticleInfoInvNow.tblArticles, vrNewArtNxt)

                        dgvStockView.Item(1, 0).Value = DsGetArticleInfoInvNow.tblArticles.Rows(0).Item("StorageLocation")
                        dgvStockView.Item(0, 0).Value = vrNewArtNxt
                        dgvStockView.Item(2, 0).Value = DsGetArticleInfoInvNow.tblArticles.Rows(0).Item("CurrentStock")
                        dgvStockView.Item(3, 0).Value = Val(DsGetArticleInfoInvNow.tblArticles.Rows(0).Item("CurrentStock")) - Val(vrNewQntyNxt)
                        dgvStockView.Item(4, 0).Value = DsGetArticleInfoInvNow.tblArticles.Rows(0).Item("Vendor")
                        dgvStockView.Item(5, 0).Value = Format(CDbl(DsGetArticleInfoInvNow.tblArticles.Rows(0).Item("CostPrice")), "######0.00")
                        lblOne.Text = vrNewArtNxt
                        lblTwo.Text = DsGetArticleInfoInvNow.tblArticles.Rows(0).Item("StorageLocation")
                        lblThree.Text = DsGetArticleInfoInvNow.tblArticles.Rows(0).Item("CurrentStock")
                        lblFour.Text = Val(DsGetArticleInfoInvNow.tblArticles.Rows(0).Item("CurrentStock")) - Val(vrNewQntyNxt)
                        lblFive.Text = DsGetArticleInfoInvNow.tblArticles.Rows(0).Item("Vendor")
                        lblSix.Text = Format(CDbl(DsGetArticleInfoInvNow.tblArticles.Rows(0).Item("CostPrice")), "######0.00")
                    End If

                End If
            End If

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the article combo from column 1 of each grid row, skipping "Click Me" lines. An
    ''' article that appears on several lines is added once per line. On an exception the loop stops
    ''' and the combo keeps only the items added so far.
    ''' </summary>
    Private Sub UpdArticleCollection()
        Try
            Dim vrRow As Integer
            vrRow = 0
            ComboInvoiceArticles.Items.Clear()
            While dgvInvoice.RowCount > vrRow
                If Not dgvInvoice.Rows(vrRow).Cells(1).Value = "Click Me" Then
                    ComboInvoiceArticles.Items.Add(dgvInvoice.Rows(vrRow).Cells(1).Value)

                End If
                vrRow = vrRow + 1
            End While
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' The check on flgLoadDone stops text set while the form loads from triggering a
    ''' recalculation. Resetting non-numeric or empty text to 0 raises TextChanged again. That
    ''' second pass sees a number and runs Calculations, so the Exit Sub does not leave the totals
    ''' stale.
    ''' </summary>
    Private Sub txtDiscount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDiscount.TextChanged
        If flgLoadDone = 1 Then

            If Not IsNumeric(txtDiscount.Text) Then
                cmdRefresh.Enabled = True
                txtDiscount.Text = 0

                Exit Sub
            End If
            Calculations()
        End If
    End Sub

    ''' <summary>
    ''' If any invoice already has the typed number, a new number is chosen. A numeric number is
    ''' incremented, so 105 becomes 106, and any other text gets "-1" appended, so A7 becomes A7-1.
    ''' Focus is set back on the box, so leaving it again re-runs this check on the new number.
    ''' vrInvNoWrite changes only when a duplicate was found.
    ''' </summary>
    Private Sub txtInvNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtInvNo.LostFocus
        ' cmdPrint_Click sets this flag to 1, and from then on the duplicate check is skipped.
        If flgPrintCall = 0 Then
            Me.taSaveInv.Fill(Me.DsSaveInv.tblInvoices, txtInvNo.Text)
            If Me.DsSaveInv.tblInvoices.Rows.Count > 0 Then
                If IsNumeric(txtInvNo.Text) Then
                    MsgBox("Record under Invoice No. " & txtInvNo.Text & " already exisits !" & vbCrLf & "Adding 1 to the last invoice no.")
                    txtInvNo.Text = Val(txtInvNo.Text) + 1
                    txtInvNo.Focus()
                Else
                    MsgBox("Record under Invoice No. " & txtInvNo.Text & " already exisits !" & vbCrLf & "Adding -1 to the last invoice no.")
                    txtInvNo.Text = txtInvNo.Text & "-1"
                    txtInvNo.Focus()

                End If
                vrInvNoWrite = txtInvNo.Text
            End If
        End If

    End Sub

    ''' <summary>
    ''' The customer list opens modally with vrCallComesFromInvoice set to 1, and ShowDialog blocks
    ''' until that dialog closes.
    ''' </summary>
    Private Sub cmdCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCustomer.Click
        picSelectBuyer.Visible = False
        lblCustomer.Visible = False
        vrCallComesFromInvoice = 1
        frmViewCustomers.ShowDialog()
        ' Without a window manager Mono raises no Activated when the dialog closes.
        frmInvoices_Activated(Me, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' A blank row is inserted above the current row. The three calls after it then renumber the
    ''' rows, recompute the totals and refresh the article list.
    ''' </summary>
    Private Sub InsdertRowBeforeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InsdertRowBeforeToolStripMenuItem.Click
        dgvInvoice.Rows.Insert(dgvInvoice.CurrentRow.Index)
        RowNoFixer()
        Calculations()
        UpdArticleCollection()
    End Sub

    Private Sub DeleteRowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteRowToolStripMenuItem.Click

        ' RemoveAt raises neither UserDeletingRow nor UserDeletedRow, so they are called here: the
        ' row is held in dgvHoldArts and its saved quantity goes back to stock as with the Delete key.
        dgvInvoice_UserDeletingRow(dgvInvoice, New DataGridViewRowCancelEventArgs(dgvInvoice.CurrentRow))
        ' This must run after the deleting handler, which reads the row's cells through its index.
        dgvInvoice.Rows.RemoveAt(dgvInvoice.CurrentRow.Index)
        dgvInvoice_UserDeletedRow(dgvInvoice, Nothing)
        RowNoFixer()
        Calculations()
        UpdArticleCollection()
    End Sub

    ''' <summary>
    ''' The mode switch affects only the current row. In direct mode, columns 1 and 4 become
    ''' editable, the article is cleared to spaces, the stock view is disabled and the arrow-key
    ''' preview is skipped. Unchecking restores the "Click Me" placeholder and makes both cells
    ''' read-only again.
    ''' </summary>
    Private Sub chkDirectSales_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDirectSales.CheckedChanged
        If chkDirectSales.CheckState = CheckState.Checked Then
            vrDirectInvoice = 1
            dgvStockView.Enabled = False
            dgvInvoice.Item(1, dgvInvoice.CurrentRow.Index).ReadOnly = False
            dgvInvoice.Item(1, dgvInvoice.CurrentRow.Index).Value = "  "
            dgvInvoice.Item(4, dgvInvoice.CurrentRow.Index).ReadOnly = False
        Else
            vrDirectInvoice = 0
            dgvStockView.Enabled = True
            dgvInvoice.Item(1, dgvInvoice.CurrentRow.Index).ReadOnly = True
            dgvInvoice.Item(1, dgvInvoice.CurrentRow.Index).Value = "Click Me"
            dgvInvoice.Item(4, dgvInvoice.CurrentRow.Index).ReadOnly = True
        End If
    End Sub

    ''' <summary>
    ''' Copies the article (column 1) and quantity (column 8) of the row the user deletes into
    ''' dgvHoldArts at row a, growing that grid to a + 1 rows; a then counts that row, so every line
    ''' deleted since the last save is held.
    ''' </summary>
    Private Sub dgvInvoice_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles dgvInvoice.UserDeletingRow

        vrQntyBeingDeleted = dgvInvoice.Item(8, e.Row.Index).Value
        vrCurrentPIDDel = dgvInvoice.Item(1, e.Row.Index).Value
        ' Without the grid's own empty row, row a keeps what is written into it.
        dgvHoldArts.AllowUserToAddRows = False
        dgvHoldArts.RowCount = a + 1
        dgvHoldArts.Item(0, a).Value = vrCurrentPIDDel
        dgvHoldArts.Item(1, a).Value = vrQntyBeingDeleted
        a = a + 1
    End Sub

    ''' <summary>
    ''' vrInvNoReport and the save are both done before the modal report opens. When the report
    ''' closes, the invoice form is closed and disposed.
    ''' </summary>
    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        flgPrintCall = 1
        vrInvNoReport = txtInvNo.Text
        SaveInvoice()
        frmRepinvoice.ShowDialog()
        Close()
        Dispose()
    End Sub

End Class
End Namespace
