' Shows a quote through a local RDLC report and clears scratch tables through OleDb when the form
' closes. On load, each table adapter fills its typed dataset, then the viewer is pointed at the
' Quote template and given eight named data sources before rendering. FormClosing empties
' TempCommon. FormClosed then empties TempContents, Common and TempCommon and blanks the shared
' customer fields. Both close handlers use the one connection field and open and close it
' themselves, and the title-bar buttons only swap their images on hover and click.
Imports System.Data.OleDb
Namespace InventoryManager
Public Class QuoteReport
    Dim connectionstring As String = My.Settings.InventoryManagerConnectionString1
    ''' <summary>
    ''' Shared by both close handlers, which leave it closed again through Finally even if a delete
    ''' throws.
    ''' </summary>
    Dim connection As New OleDbConnection(connectionstring)

    Private Sub SalesReport_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' FormClosed fires after FormClosing, so TempCommon has already been emptied once by the
        ' time this runs.
        Dim query As String = "delete * from TempContents"
        Dim command As New OleDbCommand(query, connection)
        connection.Open()
        Try
            ' These customer-detail values are set to empty strings here, before the deletes run.
            clintaddress = ""
            clintplace = ""
            clintphno = ""
            command.ExecuteNonQuery()
            command.Connection = connection
            ' The same command is reused by swapping its text, so the deletes run in order and a
            ' failure skips the rest while Finally still closes the connection.
            command.CommandText = "delete * from Common"
            command.ExecuteNonQuery()
            command.CommandText = "delete * from TempCommon"
            command.ExecuteNonQuery()
        Finally
            connection.Close()
        End Try
    End Sub

    Private Sub SalesReport_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Dim query As String = "delete * from TempCommon"
        Dim command As New OleDbCommand(query, connection)
        connection.Open()
        Try
            command.ExecuteNonQuery()
        Finally
            connection.Close()
        End Try
        ' The form is set back to the normal window state as it closes.
        Me.WindowState = FormWindowState.Normal
    End Sub


    Public Sub SalesReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Every table is filled before the viewer renders, so the report draws from loaded rows.
        Me.QuoteTMPTableAdapter.Fill(Me.InventoryManagerDataSet6.QuoteTMP)
        Me.LogoTableAdapter.Fill(Me.InventoryManagerDataSet7.Logo)
        Me.InvoiceTableAdapter.Fill(Me.InventoryManagerDataSet5.Invoice)
        Me.CompanyTableAdapter.Fill(Me.InventoryManagerDataSet4.Company)
        Me.TempCommonTableAdapter.Fill(Me.InventoryManagerDataSet.TempCommon)
        Me.SalesReportTableAdapter.Fill(Me.InventoryManagerDataSet.SalesReport)

        Me.ReportViewer1.PageCountMode = Microsoft.Reporting.WinForms.PageCountMode.Estimate
        Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        ' The template is found relative to the startup folder, so the Bill Templates\Quote folder
        ' must sit beside the executable.
        Me.ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\Bill Templates\Quote\Quote.rdlc"

        ' The names DataSet1 to DataSet8 are what the template refers to. Company and TempCommon
        ' are each registered under two names so that either name finds the same rows.
        Me.ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", CompanyBindingSource))
        Me.ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet2", TempCommonBindingSource))
        Me.ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet3", SalesReportBindingSource))
        Me.ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet4", CompanyBindingSource))
        Me.ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet5", TempCommonBindingSource))
        Me.ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet6", InvoiceBindingSource))
        Me.ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet7", QuoteTMPBindingSource))
        Me.ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet8", LogoBindingSource))
        ' Rendering starts here, after the path and every data source are set.
        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub ReportViewer1_Load(sender As Object, e As EventArgs)

    End Sub

    Private Sub btnclose_Click(sender As Object, e As EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub

    Private Sub btnminimize_Click(sender As Object, e As EventArgs) Handles btnminimize.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub btnmaximize_Click(sender As Object, e As EventArgs) Handles btnmaximize.Click
        ' Each click flips between maximized and normal.
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
        Else
            Me.WindowState = FormWindowState.Maximized
        End If
    End Sub

    Private Sub btnclose_MouseClick(sender As Object, e As MouseEventArgs) Handles btnclose.MouseClick
        ' A click sets the normal image again, undoing the hover image set on enter.
        btnclose.BackgroundImage = My.Resources.Resources.closebutton
    End Sub


    Private Sub btnclose_MouseEnter(sender As Object, e As EventArgs) Handles btnclose.MouseEnter
        btnclose.BackgroundImage = My.Resources.Resources.closebutton1
    End Sub

    Private Sub btnclose_MouseLeave(sender As Object, e As EventArgs) Handles btnclose.MouseLeave
        btnclose.BackgroundImage = My.Resources.Resources.closebutton
    End Sub

    Private Sub btnminimize_MouseClick(sender As Object, e As MouseEventArgs) Handles btnminimize.MouseClick
        ' Clicking or leaving shows the plain image, and entering shows the active one.
        Me.btnminimize.BackgroundImage = My.Resources.Resources._2024895475923021781
    End Sub

    Private Sub btnminimize_MouseEnter(sender As Object, e As EventArgs) Handles btnminimize.MouseEnter
        Me.btnminimize.BackgroundImage = My.Resources.Resources._2024895475923021781active
    End Sub

    Private Sub btnminimize_MouseLeave(sender As Object, e As EventArgs) Handles btnminimize.MouseLeave
        Me.btnminimize.BackgroundImage = My.Resources.Resources._2024895475923021781
    End Sub
    Private Sub btnmaximize_MouseClick(sender As Object, e As MouseEventArgs) Handles btnmaximize.MouseClick
        ' Uses the same hover pattern as the other two buttons: the active image on enter, the
        ' plain image on leave and click.
        btnmaximize.BackgroundImage = My.Resources.Resources.maximize_button
    End Sub

    Private Sub btnmaximize_MouseEnter(sender As Object, e As EventArgs) Handles btnmaximize.MouseEnter
        btnmaximize.BackgroundImage = My.Resources.Resources.maximize_buttonacctive
    End Sub

    Private Sub btnmaximize_MouseLeave(sender As Object, e As EventArgs) Handles btnmaximize.MouseLeave
        btnmaximize.BackgroundImage = My.Resources.Resources.maximize_button
    End Sub
End Class
End Namespace
