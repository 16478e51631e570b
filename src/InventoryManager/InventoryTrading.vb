Imports Microsoft.Reporting.WinForms
Namespace InventoryManager
''' <summary>
''' The form has no border or control box, so its own buttons stand in for the title bar ones.
''' </summary>
Public Class InventoryTrading

    Private Sub InventoryReport_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles MyBase.FormClosing
        Me.WindowState = FormWindowState.Normal
    End Sub
    Private Sub InventoryReport_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

    End Sub
    Private Sub InventoryReport_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles MyBase.KeyPress

    End Sub
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both tables must be filled before RefreshReport, as the report's DataSet1 and DataSet2
        ' read them through the binding sources. ClearBeforeFill stops a reload from duplicating
        ' rows.
        Me.rpttradingTableAdapter.Fill(Me.InventoryManagerLedger.rpttrading)
        Me.CompanyTableAdapter.Fill(Me.InventoryManagerDataSet4.Company)

        ' Estimate lets the viewer show pages without first counting every page.
        Me.ReportViewer1.PageCountMode = PageCountMode.Estimate
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub btnminimize_Click(sender As Object, e As EventArgs) Handles btnminimize.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub btnmaximize_Click(sender As Object, e As EventArgs) Handles btnmaximize.Click
        If (Me.WindowState = FormWindowState.Maximized) Then
            Me.WindowState = FormWindowState.Normal
        Else
            Me.WindowState = FormWindowState.Maximized
        End If

    End Sub

    Private Sub btnclose_Click(sender As Object, e As EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub

    Private Sub ReportViewer1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ReportViewer1.KeyPress
        ' KeyPress gives a character; Escape's character code is 27, the same value as
        ' Keys.Escape.
        If Asc(e.KeyChar) = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub btnclose_MouseClick(sender As Object, e As MouseEventArgs) Handles btnclose.MouseClick
        ' Clicking puts back the normal image so the hover image does not stay after the click.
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
