' Shows a report in a ReportViewer after filling five dataset tables through their table adapters
' at load time. The SalesReport table works as scratch data: the close handler deletes all of its
' rows, so each report covers only rows written before the form loads. Custom close, minimize and
' maximize buttons set the window state and swap background images on hover and click.
Imports Microsoft.Reporting.WinForms
Namespace InventoryManager
Public Class SalesReportInvoicePrevious

    Dim connectionstring As String = My.Settings.InventoryManagerConnectionString1

    ''' <summary>
    ''' Created with the form from the settings connection string, and opened only around the delete
    ''' in the close handler.
    ''' </summary>
    Dim connection As New OleDb.OleDbConnection(connectionstring)
    Private Sub SalesReportInvoice_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' Hides three controls on InventoryManager1 once this form has closed.
        InventoryManager1.page.Visible = False
        InventoryManager1.right1.Visible = False
        InventoryManager1.left1.Visible = False

        Dim cmd As OleDb.OleDbCommand
        ' No WHERE clause, so every SalesReport row is removed. The next opening shows an empty
        ' report unless rows are written again first.
        Dim str As String = "delete * from SalesReport"
        cmd = New OleDb.OleDbCommand(str, connection)

        connection.Open()
        cmd.ExecuteNonQuery()
        connection.Close()

    End Sub

    Private Sub SalesReportInvoice_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Sets Normal before closing, whether the form was minimized or maximized.
        Me.WindowState = FormWindowState.Normal
    End Sub

    Public Sub SalesReportInvoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each table goes into its own dataset instance. SalesReport is read here at load time,
        ' before the close handler clears it.
        Me.CompanyTableAdapter.Fill(Me.InventoryManagerDataSet4.Company)
        Me.TempCommonTableAdapter.Fill(Me.InventoryManagerDataSet.TempCommon)
        Me.SalesReportTableAdapter.Fill(Me.InventoryManagerDataSet.SalesReport)
        Me.InvoiceTableAdapter.Fill(Me.InventoryManagerDataSet5.Invoice)
        Me.LogoTableAdapter.Fill(Me.InventoryManagerDataSet7.Logo)

        ' Called after all the fills so the viewer renders with the loaded tables.
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub

    Private Sub btnminimize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnminimize.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub btnmaximize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnmaximize.Click
        ' Toggles between Maximized and Normal. A minimized form goes to Maximized.
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
        Else
            Me.WindowState = FormWindowState.Maximized

        End If
    End Sub

    ''' <summary>
    ''' Enter shows the hover image, while Leave and Click put back the normal one, so the button
    ''' does not keep the hover look after a click.
    ''' </summary>
    Private Sub btnclose_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnclose.MouseClick
        btnclose.BackgroundImage = My.Resources.closebutton
    End Sub

    Private Sub btnclose_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnclose.MouseEnter
        btnclose.BackgroundImage = My.Resources.closebutton1
    End Sub

    Private Sub btnclose_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnclose.MouseLeave
        btnclose.BackgroundImage = My.Resources.closebutton
    End Sub

    Private Sub btnminimize_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnminimize.MouseClick
        btnminimize.BackgroundImage = My.Resources._2024895475923021781
    End Sub

    Private Sub btnminimize_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnminimize.MouseEnter
        ' Same hover pattern as the close button, using the image with the "active" suffix.
        btnminimize.BackgroundImage = My.Resources._2024895475923021781active
    End Sub

    Private Sub btnminimize_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnminimize.MouseLeave
        btnminimize.BackgroundImage = My.Resources._2024895475923021781
    End Sub

    Private Sub btnmaximize_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnmaximize.MouseClick
        btnmaximize.BackgroundImage = My.Resources.maximize_button
    End Sub

    Private Sub btnmaximize_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnmaximize.MouseEnter
        ' Hover image for the maximize button. Leave and Click restore maximize_button.
        btnmaximize.BackgroundImage = My.Resources.maximize_buttonacctive

    End Sub

    Private Sub btnmaximize_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnmaximize.MouseLeave
        btnmaximize.BackgroundImage = My.Resources.maximize_button
    End Sub

End Class
End Namespace
