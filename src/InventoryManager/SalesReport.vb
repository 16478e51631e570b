' Shows a sales report built from an RDLC template, either in an on-screen viewer or as a
' LocalReport passed to Export and then Print, chosen by the shared preview flag. On load it fills
' five table adapters and binds the Company, TempCommon, SalesReport, Invoice and Logo binding
' sources to the report's seven dataset names. On close, FormClosing empties TempCommon, and
' FormClosed may then clear the remaining bill tables and reopen the Inventory form. Both closing
' handlers share one OleDb connection field. The custom window buttons swap images on hover and
' change the window state.
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Printing
Namespace InventoryManager
Public Class SalesReport

    ''' <summary>
    ''' Read once when the form is built; the connection below is shared by both closing handlers,
    ''' each of which opens it and closes it in a Finally, because opening an already open
    ''' OleDbConnection throws.
    ''' </summary>
    Dim connectionstring As String = My.Settings.InventoryManagerConnectionString1
    Dim connection As New OleDb.OleDbConnection(connectionstring)

    Private Sub SalesReport_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Starts at 0, which is neither Yes nor No, so when Estimate is visible the prompt is
        ' skipped and no clearing happens.
        Dim clear As Integer
        If Estimate.Visible = True Then
        Else
            clear = MsgBox("Clear Current Bill Data?", MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Optional")
        End If

        If clear = MsgBoxResult.Yes Then
            ' The Inventory form is closed and shown again as an MDI child of InventoryManager1,
            ' centred, with its third tab (index 2) selected.
            Inventory.Close()
            Inventory.MdiParent = InventoryManager1
            Inventory.StartPosition = FormStartPosition.CenterScreen
            Inventory.Show()
            Inventory.TabControl1.SelectTab(2)

            ' One command runs three deletes in order: TempContents, Common, then TempCommon. If
            ' one throws, the later deletes are skipped, the connection is still closed, and the
            ' exception leaves the handler.
            Dim sql As String = "delete * from TempContents"
            Dim cmd As OleDbCommand = New OleDb.OleDbCommand(sql, connection)
            connection.Open()
            Try
                ' The shared client fields are blanked before the first delete runs, so they are
                ' cleared even if that delete fails.
                clintaddress = ""
                clintplace = ""
                clintphno = ""
                cmd.ExecuteNonQuery()
                cmd.Connection = connection
                cmd.CommandText = "delete * from Common"
                cmd.ExecuteNonQuery()
                ' FormClosing has already emptied TempCommon by the time this handler runs, so
                ' this delete repeats that step.
                cmd.CommandText = "delete * from TempCommon"
                cmd.ExecuteNonQuery()
            Finally
                connection.Close()
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Runs before FormClosed, so TempCommon is emptied on every close, whatever the user answers
    ''' to the clear prompt.
    ''' </summary>
    Private Sub SalesReport_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Dim sql As String = "delete * from TempCommon"
        Dim cmd As OleDbCommand = New OleDb.OleDbCommand(sql, connection)
        connection.Open()
        Try
            cmd.ExecuteNonQuery()
        Finally
            connection.Close()
        End Try
        Me.WindowState = FormWindowState.Normal
    End Sub

    Public Sub SalesReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Every table is filled before the binding sources are attached to a report; TempCommon
        ' and SalesReport share one dataset.
        Me.InvoiceTableAdapter.Fill(Me.InventoryManagerDataSet5.Invoice)
        Me.LogoTableAdapter.Fill(Me.InventoryManagerDataSet7.Logo)
        Me.CompanyTableAdapter.Fill(Me.InventoryManagerDataSet4.Company)
        Me.TempCommonTableAdapter.Fill(Me.InventoryManagerDataSet.TempCommon)
        Me.SalesReportTableAdapter.Fill(Me.InventoryManagerDataSet.SalesReport)

        ' A value of 1 shows the interactive viewer; any other value builds the report off screen
        ' and goes straight to Export and Print.
        If preview = 1 Then
            ' Estimate lets the viewer show pages without first counting them all; PageWidth fits
            ' each page to the viewer's width.
            Me.ReportViewer1.PageCountMode = Microsoft.Reporting.WinForms.PageCountMode.Estimate
            Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth

            ' The template is loaded from the Bill Templates folder under the application's
            ' startup directory, so that file must be deployed there.
            Me.ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Bill Templates\SalesReport.rdlc"
            ' The dataset names must match those declared in the RDLC. Company and TempCommon are
            ' each bound twice, under DataSet1/DataSet4 and DataSet2/DataSet5.
            Me.ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", CompanyBindingSource))
            Me.ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet2", TempCommonBindingSource))
            Me.ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet3", SalesReportBindingSource))
            Me.ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet4", CompanyBindingSource))
            Me.ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet5", TempCommonBindingSource))
            Me.ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet6", InvoiceBindingSource))
            Me.ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet7", LogoBindingSource))
            Me.ReportViewer1.RefreshReport()
        Else
            ' Gets the same seven sources as the preview branch, so a change to the template's
            ' datasets must be made in both branches.
            Dim report As New Microsoft.Reporting.WinForms.LocalReport()
            report.ReportPath = Application.StartupPath & "\Bill Templates\SalesReport.rdlc"
            report.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", CompanyBindingSource))
            report.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet2", TempCommonBindingSource))
            report.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet3", SalesReportBindingSource))
            report.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet4", CompanyBindingSource))
            report.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet5", TempCommonBindingSource))
            report.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet6", InvoiceBindingSource))
            report.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet7", LogoBindingSource))
            Export(report)
            Print()
        End If

    End Sub
    Private Sub ReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub btnclose_Click(sender As System.Object, e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub

    Private Sub btnminimize_Click(sender As System.Object, e As System.EventArgs) Handles btnminimize.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub btnmaximize_Click(sender As System.Object, e As System.EventArgs) Handles btnmaximize.Click
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
        Else
            Me.WindowState = FormWindowState.Maximized
        End If
    End Sub

    ''' <summary>
    ''' A click restores the normal image, as MouseLeave does, undoing the hover image set by
    ''' MouseEnter.
    ''' </summary>
    Private Sub btnclose_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnclose.MouseClick
        btnclose.BackgroundImage = My.Resources.closebutton
    End Sub

    Private Sub btnclose_MouseEnter(sender As System.Object, e As System.EventArgs) Handles btnclose.MouseEnter
        btnclose.BackgroundImage = My.Resources.closebutton1
    End Sub

    Private Sub btnclose_MouseLeave(sender As System.Object, e As System.EventArgs) Handles btnclose.MouseLeave
        btnclose.BackgroundImage = My.Resources.closebutton
    End Sub

    Private Sub btnminimize_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnminimize.MouseClick
        ' The minimize and maximize buttons use the same normal-and-active image pattern as the
        ' close button.
        btnminimize.BackgroundImage = My.Resources._2024895475923021781
    End Sub

    Private Sub btnminimize_MouseEnter(sender As System.Object, e As System.EventArgs) Handles btnminimize.MouseEnter
        btnminimize.BackgroundImage = My.Resources._2024895475923021781active
    End Sub

    Private Sub btnminimize_MouseLeave(sender As System.Object, e As System.EventArgs) Handles btnminimize.MouseLeave
        btnminimize.BackgroundImage = My.Resources._2024895475923021781
    End Sub

    Private Sub btnmaximize_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnmaximize.MouseClick
        btnmaximize.BackgroundImage = My.Resources.maximize_button
    End Sub

    Private Sub btnmaximize_MouseEnter(sender As System.Object, e As System.EventArgs) Handles btnmaximize.MouseEnter
        btnmaximize.BackgroundImage = My.Resources.maximize_buttonacctive
    End Sub

    Private Sub btnmaximize_MouseLeave(sender As System.Object, e As System.EventArgs) Handles btnmaximize.MouseLeave
        btnmaximize.BackgroundImage = My.Resources.maximize_button
    End Sub

End Class
End Namespace
