' Shows daybook rows in a report viewer, with its own minimize, maximize and close buttons. On
' load, a table adapter fills the rptdaybook table of the InventoryManagerLedger dataset, and only
' then is the viewer refreshed. The three buttons change WindowState or call Close. Their mouse
' handlers swap each button's background between a normal image and an active image.
Namespace InventoryManager
Public Class InventoryDaybook
    Private Sub InventoryReport_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' This runs on every close path, including btnclose and Escape, so the form always leaves
        ' the Minimized or Maximized state as it closes.
        Me.WindowState = FormWindowState.Normal
    End Sub

    Private Sub InventoryReport_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
    End Sub

    Private Sub InventoryReport_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The fill has to come before RefreshReport, because the viewer renders from the
        ' rptdaybook table that this call populates.
        Me.rptdaybookTableAdapter.Fill(Me.InventoryManagerLedger.rptdaybook)

        ' With Estimate the viewer shows an estimated page count instead of rendering every page
        ' just to count them.
        Me.ReportViewer1.PageCountMode = Microsoft.Reporting.WinForms.PageCountMode.Estimate
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub btnminimize_Click(sender As Object, e As EventArgs) Handles btnminimize.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub btnmaximize_Click(sender As Object, e As EventArgs) Handles btnmaximize.Click
        ' The button toggles: from Maximized it restores to Normal, and from Normal or Minimized
        ' it maximizes.
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
        Else
            Me.WindowState = FormWindowState.Maximized
        End If

    End Sub

    Private Sub btnclose_Click(sender As Object, e As EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub

    Private Sub ReportViewer1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles ReportViewer1.KeyPress
        ' Escape's character code is 27, the same value as Keys.Escape, so this closes the form
        ' only while the viewer has focus.
        If Asc(e.KeyChar) = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub btnclose_MouseClick(sender As Object, e As MouseEventArgs) Handles btnclose.MouseClick
        ' After a click the normal image is restored, as on MouseLeave, so the hover image does
        ' not stay.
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
