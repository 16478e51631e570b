' Runs the Inventory form's interactive behaviour: image swaps when the pointer enters, leaves or
' clicks its buttons, window dragging through MoveForm from mouse moves on many controls, checks
' on edits in two grids, and two background workers. DataGridView1 keeps column 4 equal to the
' product of columns 2 and 3, while DataGridView2 clears non-numeric text in columns 4 and 5 when
' an edit ends. Each worker runs a report's Load method, then empties the TempContents, Common and
' TempCommon tables through the one shared connection field. The invoice worker also raises the
' invoice number when billvalue isn't 1. Dispose closes any streams held in m_streams before the
' base form is disposed.
Imports System.Data.OleDb
Imports System.IO
Imports Microsoft.Reporting.WinForms

Imports System.Net.Mail
Imports System.Data.OleDb.OleDbConnection
Imports System.ComponentModel
Imports System.Windows.Forms
Namespace InventoryManager
Partial Public Class Inventory
    Inherits System.Windows.Forms.Form
    Implements IDisposable
    ''' <summary>
    ''' Single connection shared by both BackgroundWorker DoWork handlers; each opens it before its
    ''' deletes and closes it in a Finally block, so it is only open while one of those handlers
    ''' runs.
    ''' </summary>
    Private connection As New OleDbConnection(My.Settings.InventoryManagerConnectionString1)
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    ''' <summary>
    ''' Lists the eight edges and corners of a window plus None.
    ''' </summary>
    Public Enum ResizeDirection
        None
        Left
        TopLeft
        Top
        TopRight
        Right
        BottomRight
        Bottom
        BottomLeft
    End Enum

    ''' <summary>
    ''' While the left button is held, every MouseMove event calls MoveForm, so it runs many times
    ''' during one drag; moves with no button or another button are ignored.
    ''' </summary>
    Private Sub GroupBox1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GroupBox1.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then

            MoveForm()

        End If
    End Sub

    ''' <summary>
    ''' Each image button follows the same three-handler pattern: MouseEnter shows the "active"
    ''' image, while MouseLeave and MouseClick both restore the plain one, so a click leaves the
    ''' plain image showing even though the pointer is still over the button.
    ''' </summary>
    Private Sub Button2_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button2.MouseClick

        Button2.BackgroundImage = My.Resources.tick__1_
    End Sub

    Private Sub Button2_MouseEnter(sender As System.Object, e As System.EventArgs) Handles Button2.MouseEnter
        Button2.BackgroundImage = My.Resources.tickactive
    End Sub

    Private Sub Button2_MouseLeave(sender As System.Object, e As System.EventArgs) Handles Button2.MouseLeave
        Button2.BackgroundImage = My.Resources.tick__1_
    End Sub
    Private Sub Button1_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseClick

        Button1.BackgroundImage = My.Resources.Printer_icon
    End Sub

    Private Sub Button1_MouseEnter(sender As System.Object, e As System.EventArgs) Handles Button1.MouseEnter
        Button1.BackgroundImage = My.Resources.Printer_iconactive
         
    End Sub

    Private Sub Button1_MouseLeave(sender As System.Object, e As System.EventArgs) Handles Button1.MouseLeave
        Button1.BackgroundImage = My.Resources.Printer_icon
    End Sub

    Private Sub DataGridView1_CellValueChanged(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        ' Any failing statement is skipped and execution goes on to the next line, so one bad row
        ' never stops the loop.
        On Error Resume Next
        ' Column 4 is the one written below: its own change needs no recomputing (Mono raises the
        ' event again for every value written, which would recurse without end).
        If e.ColumnIndex = 4 Then Exit Sub
        Dim i As Integer

        ' Recomputes column 4 for every row, not only the edited one, so a single edit costs one
        ' pass over the whole grid; for example quantity 3 and price 2.5 give 7.5.
        For i = 0 To DataGridView1.RowCount - 1 Step 1


            Dim total As Object = Nothing
            ' The operands are late-bound Objects; if the multiplication fails, total keeps
            ' Nothing and the next line writes that into column 4 instead of leaving an old total.
            total = DataGridView1.Item(2, i).Value * DataGridView1.Item(3, i).Value
            ' This write raises CellValueChanged again with ColumnIndex 4, which the guard above
            ' ends at once.
            DataGridView1.Item(4, i).Value = total


        Next


    End Sub

    ''' <summary>
    ''' Handling DataError replaces the grid's own error dialog with this message each time a cell
    ''' value can't be converted to its column type.
    ''' </summary>
    Private Sub DataGridView1_DataError(sender As Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        MsgBox("Only Numbers Allowed" & vbCr & "Press Escape to Undo Changes", MsgBoxStyle.Exclamation, "Error")
    End Sub

    Private Sub Button3_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button3.MouseClick
        Button3.BackgroundImage = My.Resources.compupic
    End Sub

    Private Sub Button3_MouseEnter(sender As System.Object, e As System.EventArgs) Handles Button3.MouseEnter

        Button3.BackgroundImage = My.Resources.compupicactive
    End Sub

    Private Sub Button3_MouseLeave(sender As System.Object, e As System.EventArgs) Handles Button3.MouseLeave

        Button3.BackgroundImage = My.Resources.compupic
    End Sub


    Private Sub TabPage2_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabPage2.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then

            MoveForm()

        End If
    End Sub

    Private Sub GroupBox2_Enter(sender As System.Object, e As System.EventArgs) Handles GroupBox2.Enter

    End Sub

    Private Sub GroupBox2_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GroupBox2.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then

            MoveForm()

        End If
    End Sub

    Private Sub DataGridView2_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellEndEdit
        On Error Resume Next
        ' Only columns 4 and 5 are checked; edits in the other columns pass through untouched.
        If e.ColumnIndex = 5 Or e.ColumnIndex = 4 Then
            ' A cell left with no value makes ToString fail; On Error Resume Next then carries on
            ' to the check with str still unset.
            Dim str As String = DataGridView2.Rows(e.RowIndex).Cells(e.ColumnIndex).Value.ToString
            If Not IsNumeric(str) Then
                MessageBox.Show("Please enter numeric value.")
                ' The bad text is replaced by an empty string rather than the cell's earlier
                ' value, so the previous entry is lost.
                DataGridView2.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = String.Empty
            End If
        End If
    End Sub

    Private Sub DataGridView2_CellLeave(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellLeave

    End Sub

    Private Sub DataGridView2_CellValidated(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellValidated

    End Sub

    Private Sub DataGridView2_CellValidating(sender As Object, e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGridView2.CellValidating

    End Sub

    Private Sub Button5_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button5.MouseClick

        Button5.BackgroundImage = My.Resources.tick__1_
    End Sub

    Private Sub Button5_MouseEnter(sender As System.Object, e As System.EventArgs) Handles Button5.MouseEnter
        Button5.BackgroundImage = My.Resources.tickactive
    End Sub

    Private Sub Button5_MouseLeave(sender As System.Object, e As System.EventArgs) Handles Button5.MouseLeave
        Button5.BackgroundImage = My.Resources.tick__1_
    End Sub
    Private Sub Button6_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button6.MouseClick

        Button6.BackgroundImage = My.Resources.Printer_icon
    End Sub

    Private Sub Button6_MouseEnter(sender As System.Object, e As System.EventArgs) Handles Button6.MouseEnter
        Button6.BackgroundImage = My.Resources.Printer_iconactive

    End Sub

    Private Sub Button6_MouseLeave(sender As System.Object, e As System.EventArgs) Handles Button6.MouseLeave
        Button6.BackgroundImage = My.Resources.Printer_icon
    End Sub


    Private Sub Button4_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button4.MouseClick
        Button4.BackgroundImage = My.Resources.compupic

    End Sub

    Private Sub Button4_MouseEnter(sender As System.Object, e As System.EventArgs) Handles Button4.MouseEnter
        Button4.BackgroundImage = My.Resources.compupicactive
    End Sub

    Private Sub Button4_MouseLeave(sender As System.Object, e As System.EventArgs) Handles Button4.MouseLeave
        Button4.BackgroundImage = My.Resources.compupic
    End Sub
    ''' <summary>
    ''' One handler serves all the labels, text boxes and TabPage3 listed here, so dragging on any
    ''' of them calls MoveForm just as the group boxes and tab control do.
    ''' </summary>
    Private Sub Label10_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label10.MouseMove, TabPage3.MouseMove, Label9.MouseMove, Label8.MouseMove, Label7.MouseMove, Label6.MouseMove, Label5.MouseMove, Label4.MouseMove, Label3.MouseMove, Label2.MouseMove, Label14.MouseMove, Label13.MouseMove, Label12.MouseMove, Label11.MouseMove, Label1.MouseMove, TextBox13.MouseMove, TextBox12.MouseMove, TextBox9.MouseMove, TextBox7.MouseMove, TextBox6.MouseMove, TextBox5.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then

            MoveForm()

        End If
    End Sub

    Private Sub DataGridView2_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

    End Sub

    Private Sub Button10_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button10.MouseClick
        Button10.BackgroundImage = My.Resources.Refresh
    End Sub

    Private Sub Button10_MouseEnter(sender As System.Object, e As System.EventArgs) Handles Button10.MouseEnter
        Button10.BackgroundImage = My.Resources.Refreshactive

    End Sub

    Private Sub Button10_MouseLeave(sender As System.Object, e As System.EventArgs) Handles Button10.MouseLeave
        Button10.BackgroundImage = My.Resources.Refresh

    End Sub


    Private Sub Button7_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Button7.MouseClick
        Button7.BackgroundImage = My.Resources.addButton
    End Sub

    Private Sub Button7_MouseEnter(sender As System.Object, e As System.EventArgs) Handles Button7.MouseEnter
        Button7.BackgroundImage = My.Resources.addButtonactive

    End Sub

    Private Sub Button7_MouseLeave(sender As System.Object, e As System.EventArgs) Handles Button7.MouseLeave
        Button7.BackgroundImage = My.Resources.addButton

    End Sub


    Private Sub TabControl1_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TabControl1.MouseMove

        If e.Button = Windows.Forms.MouseButtons.Left Then

            MoveForm()

        End If

    End Sub

    Private Sub ListView1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ListView1.SelectedIndexChanged

    End Sub
    Private Sub TextBox11_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox11.TextChanged

    End Sub
    ''' <summary>
    ''' Overloads sits beside the inherited Dispose; setting m_streams to Nothing after closing each
    ''' stream means a second call skips the loop and goes straight to the base Dispose.
    ''' </summary>
    Public Overloads Sub Dispose() Implements IDisposable.Dispose
        If Not m_streams Is Nothing Then
            For Each Stream As Stream In m_streams
                Stream.Close()
            Next
            m_streams = Nothing
        End If
        MyBase.Dispose()
    End Sub
    ''' <summary>
    ''' Runs on the worker's thread: the report load comes first, then the three tables are emptied
    ''' in the order TempContents, Common, TempCommon with one reused command.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork

        SalesReport.SalesReport_Load(sender, e)

     
        Dim del As String = "delete * from TempContents"
        Dim cmd1 As OleDb.OleDbCommand = New OleDbCommand(del, connection)
        ' Open sits outside the Try, so if it throws, the Finally isn't reached and no delete
        ' runs.
        connection.Open()
        Try

        cmd1.ExecuteNonQuery()
        cmd1.Connection = connection

        ' Changing only CommandText reuses the same command and connection for each following
        ' delete.
        cmd1.CommandText = "delete * from Common"
        cmd1.ExecuteNonQuery()
        cmd1.CommandText = "delete * from TempCommon"
        cmd1.ExecuteNonQuery()

        Finally
        ' Closes the shared connection even when a delete throws, so the other worker can open it
        ' again later.
        connection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Same sequence as BackgroundWorker1 but loads the invoice report, and after the deletes it
    ''' may also move the invoice number on.
    ''' </summary>
    Private Sub BackgroundWorker2_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork

        SalesReportInvoice.SalesReportInvoice_Load(sender, e)


        Dim del As String = "delete * from TempContents"
        Dim cmd1 As OleDb.OleDbCommand = New OleDbCommand(del, connection)
        connection.Open()
        Try

        cmd1.ExecuteNonQuery()
        cmd1.Connection = connection

        cmd1.CommandText = "delete * from Common"
        cmd1.ExecuteNonQuery()
        cmd1.CommandText = "delete * from TempCommon"
        cmd1.ExecuteNonQuery()
        ' billcheck and the invoice calls run inside the Try, while the connection is still open,
        ' and before the Finally closes it.
        billcheck()
        ' Only when billvalue is anything other than 1 does the invoice number move forward; with
        ' 1 the stored number stays as it is.
        If billvalue <> 1 Then

            invoiceread()
            ' The increment sits between invoiceread and invoicesave, so the value invoice holds
            ' after the read is raised by one before it is saved; 41 becomes 42.
            invoice += 1
            invoicesave()
        End If
        Finally
        connection.Close()
        End Try
    End Sub

    Private Sub Inventory_Activated(sender As Object, e As System.EventArgs) Handles Me.Activated
        ' Clears the combo box text each time the form becomes active, including on return from
        ' another window.
        ComboBox8.Text = ""
    End Sub
End Class
End Namespace
