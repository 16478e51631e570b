' Shows an estimate bill in a ReportViewer and empties the scratch tables that fed it when the
' form closes. On load, table adapters fill several typed datasets, and their binding sources are
' registered under the names DataSet1 to DataSet8 that the Estimate.rdlc template reads before the
' report renders. On close, FormClosing runs first and empties TempCommon, then FormClosed empties
' TempContents, Common and TempCommon and blanks the client fields. Both close handlers share one
' OleDb connection. Custom buttons minimize, maximize and close the window and swap images on
' hover.
Imports System.Data.OleDb
Namespace InventoryManager
Public Class EstimateReport

    ''' <summary>
    ''' The connection string comes from application settings, so it can change per install without
    ''' a rebuild.
    ''' </summary>
    Dim connectionstring As String = My.Settings.InventoryManagerConnectionString1
    ''' <summary>
    ''' A single connection serves both close handlers; each opens it and closes it in a Finally, so
    ''' it is never left open between events.
    ''' </summary>
    Dim connection As New OleDbConnection(connectionstring)

    Private Sub SalesReport_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        Dim Com As OleDbCommand
        Dim tempcontents As String = "delete * from TempContents"
        Com = New OleDbCommand(tempcontents, connection)
        connection.Open()
        Try
            ' The client fields are reset before the deletes run, so they end up blank even if a
            ' delete throws.
            clintaddress = ""
            clintplace = ""
            clintphno = ""
            Com.ExecuteNonQuery()
            Com.Connection = connection
            ' One command object is reused: only CommandText changes, and each statement runs in
            ' turn on the same open connection.
            Com.CommandText = "delete * from Common"
            Com.ExecuteNonQuery()
            Com.CommandText = "delete * from TempCommon"
            Com.ExecuteNonQuery()
        Finally
            connection.Close()
        End Try
    End Sub
    ''' <summary>
    ''' WinForms raises FormClosing before FormClosed, so TempCommon is already empty when the later
    ''' handler clears it again.
    ''' </summary>
    Private Sub SalesReport_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim Com As OleDbCommand
        Dim deletingtempdata As String = "delete * from TempCommon"
        Com = New OleDbCommand(deletingtempdata, connection)
        connection.Open()
        Try
            Com.ExecuteNonQuery()
        Finally
            connection.Close()
        End Try

        ' The window is set back to Normal while closing, so it does not close from a minimized or
        ' maximized state.
        Me.WindowState = FormWindowState.Normal
    End Sub
    Public Sub SalesReport_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' Every dataset is filled before the report sources are added, so the report sees loaded
        ' rows and not empty tables.
        Me.EstimateTMPTableAdapter.Fill(Me.InventoryManagerDataSet6.EstimateTMP)
        Me.LogoTableAdapter.Fill(Me.InventoryManagerDataSet7.Logo)
        Me.InvoiceTableAdapter.Fill(Me.InventoryManagerDataSet5.Invoice)
        Me.CompanyTableAdapter.Fill(Me.InventoryManagerDataSet4.Company)
        Me.TempCommonTableAdapter.Fill(Me.InventoryManagerDataSet.TempCommon)
        Me.SalesReportTableAdapter.Fill(Me.InventoryManagerDataSet.SalesReport)
        ' Estimate mode lets the viewer show pages without first counting them all.
        ReportViewer1.PageCountMode = Microsoft.Reporting.WinForms.PageCountMode.Estimate
        ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth

        ' The template is loaded from the Bill Templates folder under the executable's directory,
        ' so that folder must be deployed beside the program.
        ReportViewer1.LocalReport.ReportPath = System.Windows.Forms.Application.StartupPath + "\Bill Templates\Estimate\Estimate.rdlc"
        ' Each name given here must match a dataset name inside Estimate.rdlc, or the report
        ' cannot bind that data.
        ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", CompanyBindingSource))
        ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet2", TempCommonBindingSource))
        ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet3", SalesReportBindingSource))

        ' The same Company and TempCommon binding sources are also exposed under DataSet4 and
        ' DataSet5, so report items bound to either name see the same rows.
        ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet4", CompanyBindingSource))
        ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet5", TempCommonBindingSource))
        ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet6", InvoiceBindingSource))
        ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet7", EstimateTMPBindingSource))
        ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet8", LogoBindingSource))
        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub ReportViewer1_Load(sender As System.Object, e As System.EventArgs)

    End Sub
    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub
    Private Sub btnminimize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnminimize.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
    Private Sub btnmaximize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnmaximize.Click
        ' Toggles the window: maximized goes to Normal, and any other state goes to Maximized.
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
        Else
            Me.WindowState = FormWindowState.Maximized
        End If
    End Sub

    Private Sub btnclose_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnclose.MouseClick
        ' A click puts back the normal image, because the hover image is only set on MouseEnter.
        btnclose.BackgroundImage = My.Resources.closebutton
    End Sub
    Private Sub btnclose_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.MouseEnter
        btnclose.BackgroundImage = My.Resources.closebutton1
    End Sub
    Private Sub btnclose_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.MouseLeave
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

    Private Sub btnmaximize_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnmaximize.MouseClick
        btnmaximize.BackgroundImage = My.Resources.maximize_button
    End Sub
    Private Sub btnmaximize_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnmaximize.MouseEnter
        btnmaximize.BackgroundImage = My.Resources.maximize_buttonacctive
    End Sub
    Private Sub btnmaximize_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnmaximize.MouseLeave
        btnmaximize.BackgroundImage = My.Resources.maximize_button
    End Sub

End Class
End Namespace
