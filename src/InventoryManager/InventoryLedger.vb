' Shows the inventory ledger report in a borderless-style window that has its own minimize,
' maximize and close buttons. On load, the table adapter fills the rptledger table of the
' InventoryManagerLedger dataset, and only then is the ReportViewer refreshed, so the report
' renders the rows just loaded. The three buttons drive WindowState or Close, and pressing Escape
' inside the viewer also closes the form. Each button swaps its background image on mouse enter,
' leave and click.
Namespace InventoryManager
Public Class InventoryLedger
    ''' <summary>
    ''' This runs on every close path, including the close button and Escape, so the window is back
    ''' in the Normal state when closing finishes.
    ''' </summary>
    Private Sub InventoryReport_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Me.WindowState = FormWindowState.Normal
    End Sub

    Private Sub InventoryReport_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown

    End Sub

    Private Sub InventoryReport_KeyPress(sender As Object, e As KeyPressEventArgs) Handles MyBase.KeyPress

    End Sub

    Private Sub Form2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The fill has to run before RefreshReport below, or the report would draw an empty or
        ' stale table.
        Me.rptledgerTableAdapter.Fill(Me.InventoryManagerLedger.rptledger)

        ' With Estimate, the viewer shows an estimated page count instead of working out the exact
        ' total before it displays.
        Me.ReportViewer1.PageCountMode = Microsoft.Reporting.WinForms.PageCountMode.Estimate
        Me.ReportViewer1.RefreshReport()
    End Sub
    Private Sub btnminimize_Click(sender As Object, e As EventArgs) Handles btnminimize.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub btnmaximize_Click(sender As Object, e As EventArgs) Handles btnmaximize.Click
        ' Only the Maximized state goes back to Normal; both Normal and Minimized go to Maximized.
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

        ' Asc returns the character code of the key, and 27 is Escape. This fires only while the
        ' ReportViewer has focus.
        Dim esc = Asc(e.KeyChar)


        If esc = 27 Then
            Me.Close()
        End If
    End Sub

    Private Sub btnclose_MouseClick(sender As Object, e As MouseEventArgs) Handles btnclose.MouseClick
        ' A click puts back the plain image, the same one MouseLeave uses, replacing the hover
        ' image that MouseEnter set.
        btnclose.BackgroundImage = My.Resources.closebutton

    End Sub

    Private Sub btnclose_MouseEnter(sender As Object, e As EventArgs) Handles btnclose.MouseEnter
        btnclose.BackgroundImage = My.Resources.closebutton1

    End Sub

    Private Sub btnclose_MouseLeave(sender As Object, e As EventArgs) Handles btnclose.MouseLeave
        btnclose.BackgroundImage = My.Resources.closebutton

    End Sub

    Private Sub btnminimize_MouseClick(sender As Object, e As MouseEventArgs) Handles btnminimize.MouseClick
        ' This is the same plain, hover, plain image cycle as the close button.
        btnminimize.BackgroundImage = My.Resources._2024895475923021781

    End Sub

    Private Sub btnminimize_MouseEnter(sender As Object, e As EventArgs) Handles btnminimize.MouseEnter
        btnminimize.BackgroundImage = My.Resources._2024895475923021781active

    End Sub

    Private Sub btnminimize_MouseLeave(sender As Object, e As EventArgs) Handles btnminimize.MouseLeave
        btnminimize.BackgroundImage = My.Resources._2024895475923021781

    End Sub

    Private Sub btnmaximize_MouseClick(sender As Object, e As MouseEventArgs) Handles btnmaximize.MouseClick
        ' This is the same plain, hover, plain image cycle as the other two buttons.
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
