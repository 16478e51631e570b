' Shows inventory rows as a report inside a form that draws its own minimize, maximize and close
' buttons. On load, the table adapter fills the dataset table that the report reads, and then the
' viewer renders it. Each caption button swaps its background image on mouse enter, leave and
' click. Its Click handler changes the window state or closes the form. Pressing Escape while the
' viewer has focus also closes the form.
Namespace InventoryManager
Public Class InventoryReport

    Private Sub InventoryReport_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing

        Me.WindowState = FormWindowState.Normal

    End Sub

    Private Sub InventoryReport_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown

    End Sub

    Private Sub InventoryReport_KeyPress(sender As Object, e As KeyPressEventArgs) Handles MyBase.KeyPress

    End Sub

    Private Sub Form2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' The table must be filled before RefreshReport runs, or the viewer renders with no rows.
        InventoryReportTableAdapter.Fill(InventoryManagerDataSet.InventoryReport)

        ' With Estimate, the viewer shows pages without first paginating the whole report to count
        ' them.
        ReportViewer1.PageCountMode = Microsoft.Reporting.WinForms.PageCountMode.Estimate

        Me.ReportViewer1.RefreshReport()

    End Sub

    Private Sub btnminimize_Click(sender As Object, e As EventArgs) Handles btnminimize.Click

        Me.WindowState = FormWindowState.Minimized

    End Sub

    Private Sub btnmaximize_Click(sender As Object, e As EventArgs) Handles btnmaximize.Click
        ' A maximized window is restored to normal, and any other state, minimized included,
        ' becomes maximized.
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
        Else
            Me.WindowState = FormWindowState.Maximized
        End If
    End Sub

    Private Sub btnclose_Click(sender As Object, e As EventArgs) Handles btnclose.Click

        Me.Close()

    End Sub

    Private Sub ReportViewer1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ReportViewer1.KeyPress

        ' Asc gives the pressed character's code, and Escape's code 27 equals the value of
        ' Keys.Escape, so only Escape closes the form.
        If Asc(e.KeyChar) = Keys.Escape Then
            Me.Close()
        End If

    End Sub

    Private Sub btnclose_MouseClick(sender As Object, e As MouseEventArgs) Handles btnclose.MouseClick

        ' A click restores the normal image, as MouseLeave does, undoing the hover image set on
        ' MouseEnter.
        btnclose.BackgroundImage = My.Resources.closebutton

    End Sub

    Private Sub btnclose_MouseEnter(sender As Object, e As EventArgs) Handles btnclose.MouseEnter

        btnclose.BackgroundImage = My.Resources.closebutton1

    End Sub

    Private Sub btnclose_MouseLeave(sender As Object, e As EventArgs) Handles btnclose.MouseLeave

        btnclose.BackgroundImage = My.Resources.closebutton

    End Sub

    Private Sub btnminimize_MouseClick(sender As Object, e As MouseEventArgs) Handles btnminimize.MouseClick

        btnminimize.BackgroundImage = My.Resources._2024895475923021781

    End Sub

    Private Sub btnminimize_MouseEnter(sender As Object, e As EventArgs) Handles btnminimize.MouseEnter

        btnminimize.BackgroundImage = My.Resources._2024895475923021781active

    End Sub

    Private Sub btnminimize_MouseLeave(sender As Object, e As EventArgs) Handles btnminimize.MouseLeave

        btnminimize.BackgroundImage = My.Resources._2024895475923021781

    End Sub

    Private Sub btnmaximize_MouseClick(sender As Object, e As MouseEventArgs) Handles btnmaximize.MouseClick

        btnmaximize.BackgroundImage = My.Resources.maximize_button

    End Sub

    Private Sub btnmaximize_MouseEnter(sender As Object, e As EventArgs) Handles btnmaximize.MouseEnter

        btnmaximize.BackgroundImage = My.Resources.maximize_buttonacctive

    End Sub

    Private Sub btnmaximize_MouseLeave(sender As Object, e As EventArgs) Handles btnmaximize.MouseLeave

        btnmaximize.BackgroundImage = My.Resources.maximize_button

    End Sub
End Class
End Namespace
