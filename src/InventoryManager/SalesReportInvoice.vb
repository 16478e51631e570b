' Renders the sales report invoice from several table adapters into a report, either shown in a
' viewer or exported and printed, and clears the temporary bill tables when the window closes.
' Load fills the datasets first, and the binding sources built on them are then attached to the
' report under fixed dataset names. On closing, TempCommon is emptied; after the form has closed,
' the user may choose to wipe all current bill data, which reopens the Inventory form and may
' advance the invoice counter. Each database step shares one connection field that is opened just
' before its commands and closed in a Finally block.
Imports System.Data.OleDb
Namespace InventoryManager
Public Class SalesReportInvoice
    Dim connectionstring As String = My.Settings.InventoryManagerConnectionString1
    ''' <summary>
    ''' A single connection serves every handler, so each handler must close it before another opens
    ''' it; the Finally blocks guarantee this even when a delete throws.
    ''' </summary>
    Dim connection As New OleDbConnection(connectionstring)
    Private Sub SalesReportInvoice_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' a stays 0 when no prompt is shown, so the clearing block below is skipped whenever
        ' Estimate is visible.
        Dim a As Integer
        If Estimate.Visible = True Then
        Else
            a = MsgBox("Clear Current Bill Data?", vbInformation + vbYesNo, "Suggestion")
        End If
        ' 6 is the value MsgBox returns for Yes, so only a Yes answer clears the bill; No returns
        ' 7 and nothing changes.
        If a = 6 Then
            Dim b As OleDbCommand
            ' Closing and then showing Inventory again makes it a fresh MDI child of
            ' InventoryManager1, centred, with the tab at zero-based index 2 selected.
            Inventory.Close()
            Inventory.MdiParent = InventoryManager1
            Inventory.StartPosition = FormStartPosition.CenterScreen
            Inventory.Show()
            Inventory.TabControl1.SelectTab(2)
            Dim c As String : c = "delete * from TempContents"
            b = New OleDbCommand(c, connection)
            ' The in-memory client details are blanked before the table rows are deleted, so no
            ' stale address, place or phone number carries into the next bill.
            clintaddress = ""
            clintplace = ""
            clintphno = ""
            connection.Open()
            Try
                b.ExecuteNonQuery()
                b.Connection = connection
                ' One command object is reused: only its text changes between deletes, and it runs
                ' on the same open connection.
                b.CommandText = "delete * from Common"
                b.ExecuteNonQuery()
                b.CommandText = "delete * from TempCommon"
                b.ExecuteNonQuery()
                billcheck()
                ' The invoice counter moves on only when billcheck leaves billvalue different from
                ' 1; for example, a stored invoice of 41 is read, becomes 42 and is saved.
                If billvalue <> 1 Then
                    invoiceread()
                    invoice = invoice + 1
                    invoicesave()
                End If
            Finally
                connection.Close()
            End Try
        End If
    End Sub
    ''' <summary>
    ''' FormClosing runs before FormClosed, so TempCommon is already emptied whatever the user
    ''' answers in the later prompt.
    ''' </summary>
    Private Sub SalesReportInvoice_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim cmdd As OleDbCommand
        Dim ss As String = "delete * from TempCommon"
        cmdd = New OleDbCommand(ss, connection)
        connection.Open()
        Try
            cmdd.ExecuteNonQuery()
        Finally
            connection.Close()
        End Try
        ' Restoring the normal window state before closing means a minimised or maximised window
        ' always ends in the normal state.
        Me.WindowState = FormWindowState.Normal
    End Sub
    Public Sub SalesReportInvoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The Fill calls must come before the report data sources are added, because the binding
        ' sources read from these dataset tables.
        Me.CompanyTableAdapter.Fill(Me.InventoryManagerDataSet4.Company)
        Me.LogoTableAdapter.Fill(Me.InventoryManagerDataSet7.Logo)
        Me.TempCommonTableAdapter.Fill(Me.InventoryManagerDataSet.TempCommon)
        Me.SalesReportTableAdapter.Fill(Me.InventoryManagerDataSet.SalesReport)
        Me.InvoiceTableAdapter.Fill(Me.InventoryManagerDataSet5.Invoice)
        ' preview equal to 1 shows the invoice in the embedded viewer; any other value builds an
        ' off-screen LocalReport that is passed to Export and then Print, without being displayed.
        If preview = 1 Then
            ReportViewer1.PageCountMode = Microsoft.Reporting.WinForms.PageCountMode.Estimate
            ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
            ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Bill Templates\SalesReport Invoice.rdlc"
            ' DataSet1 to DataSet7 must match the dataset names in the .rdlc template; Company and
            ' TempCommon are each bound twice under different names.
            ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", CompanyBindingSource))
            ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet2", TempCommonBindingSource))
            ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet3", SalesReportBindingSource))
            ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet4", CompanyBindingSource))
            ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet5", TempCommonBindingSource))
            ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet6", InvoiceBindingSource))
            ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet7", LogoBindingSource))
            ReportViewer1.RefreshReport()
        Else
            Dim lr As New Microsoft.Reporting.WinForms.LocalReport
            ' The template is loaded from the Bill Templates folder next to the executable, so the
            ' file must be present there at run time.
            lr.ReportPath = Application.StartupPath & "\Bill Templates\SalesReport Invoice.rdlc"
            lr.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", CompanyBindingSource))
            lr.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet2", TempCommonBindingSource))
            lr.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet3", SalesReportBindingSource))
            lr.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet4", CompanyBindingSource))
            lr.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet5", TempCommonBindingSource))
            lr.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet6", InvoiceBindingSource))
            lr.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet7", LogoBindingSource))
            Export(lr)
            Print()
        End If
    End Sub
    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub
    Private Sub btnminimize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnminimize.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
    Private Sub btnmaximize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnmaximize.Click
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
        Else
            Me.WindowState = FormWindowState.Maximized
        End If
    End Sub
    ''' <summary>
    ''' MouseEnter switches each window button to its active image, while MouseLeave and MouseClick
    ''' restore the normal image.
    ''' </summary>
    Private Sub btnclose_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnclose.MouseClick
        btnclose.BackgroundImage = My.Resources.closebutton
    End Sub
    Private Sub btnclose_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnclose.MouseEnter
        btnclose.BackgroundImage = My.Resources.closebutton1
    End Sub
    Private Sub btnclose_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnclose.MouseLeave
        btnclose.BackgroundImage = My.Resources.closebutton
    End Sub
    Private Sub btnminimize_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnminimize.MouseClick
        btnminimize.BackgroundImage = My.Resources._2024895475923021781
    End Sub
    Private Sub btnminimize_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnminimize.MouseEnter
        btnminimize.BackgroundImage = My.Resources._2024895475923021781active
    End Sub
    Private Sub btnminimize_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnminimize.MouseLeave
        btnminimize.BackgroundImage = My.Resources._2024895475923021781
    End Sub
    Private Sub btnmaximize_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnmaximize.MouseClick
        btnmaximize.BackgroundImage = My.Resources.maximize_button
    End Sub
    Private Sub btnmaximize_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnmaximize.MouseEnter
        btnmaximize.BackgroundImage = My.Resources.maximize_buttonacctive
    End Sub
    Private Sub btnmaximize_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnmaximize.MouseLeave
        btnmaximize.BackgroundImage = My.Resources.maximize_button
    End Sub
End Class
End Namespace
