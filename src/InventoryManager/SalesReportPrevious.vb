' A Windows Forms window that loads company, logo, TempCommon and SalesReport data into typed
' datasets and shows them in a report viewer. When the window closes, the FormClosing handler
' deletes every TempCommon row and the FormClosed handler then deletes every SalesReport row, both
' through one shared OleDb connection. Custom minimize, maximize and close buttons swap their
' background images as the mouse enters and leaves them.
Namespace InventoryManager
Public Class SalesReportPrevious
    ''' <summary>
    ''' Both delete handlers share this single connection, so each must close it before the next
    ''' handler opens it again.
    ''' </summary>
    Dim connectionstring As String = My.Settings.InventoryManagerConnectionString1
    Dim connection As New OleDb.OleDbConnection(connectionstring)
   
    ''' <summary>
    ''' Runs after FormClosing, so TempCommon is already emptied when this clears SalesReport. It
    ''' also hides three controls on InventoryManager1.
    ''' </summary>
    Private Sub SalesReport_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        InventoryManager1.page.Visible = False
        InventoryManager1.right1.Visible = False
        InventoryManager1.left1.Visible = False
        Dim query As String = "delete * from SalesReport"
        Dim command99 As OleDb.OleDbCommand = New OleDb.OleDbCommand(query, connection)
        ' Open sits outside Try, so a failed open skips the Finally. Once open, Finally closes the
        ' connection even if the delete throws.
        connection.Open()
        Try
            command99.ExecuteNonQuery()
        Finally
            connection.Close()
        End Try
    End Sub
    ''' <summary>
    ''' The connection must be closed before this handler exits, because FormClosed reopens it, and
    ''' opening an already open OleDbConnection throws.
    ''' </summary>
    Private Sub SalesReport_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Dim query As String = "delete * from TempCommon"
        Dim command99 As OleDb.OleDbCommand = New OleDb.OleDbCommand(query, connection)
        connection.Open()
        Try
            command99.ExecuteNonQuery()
        Finally
            connection.Close()
        End Try
        ' The value 0 is FormWindowState.Normal, so a maximized or minimized window is restored as
        ' it closes.
        Me.WindowState = 0
    End Sub

    ''' <summary>
    ''' The report viewer is refreshed only after all four tables are filled, so the report renders
    ''' from the loaded rows.
    ''' </summary>
    Public Sub SalesReport_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.CompanyTableAdapter.Fill(Me.InventoryManagerDataSet4.Company)
        Me.TempCommonTableAdapter.Fill(Me.InventoryManagerDataSet.TempCommon)
        Me.SalesReportTableAdapter.Fill(Me.InventoryManagerDataSet.SalesReport)
        Me.LogoTableAdapter.Fill(Me.InventoryManagerDataSet7.Logo)
        Me.ReportViewer1.RefreshReport()

    End Sub

    Private Sub ReportViewer1_Load(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub btnminimize_Click(sender As System.Object, e As System.EventArgs) Handles btnminimize.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub btnmaximize_Click(sender As System.Object, e As System.EventArgs) Handles btnmaximize.Click

        ' Toggles between maximized and normal. A minimized window counts as not maximized and
        ' goes to maximized.
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
        Else
            Me.WindowState = FormWindowState.Maximized
        End If
    End Sub

    Private Sub btnclose_Click(sender As System.Object, e As System.EventArgs) Handles btnclose.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' A click restores the normal image, matching MouseLeave. MouseEnter shows the highlighted
    ''' image. The minimize and maximize buttons follow the same pattern.
    ''' </summary>
    Private Sub btnclose_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnclose.MouseClick

        Me.btnclose.BackgroundImage = My.Resources.Resources.closebutton

    End Sub

    Private Sub btnclose_MouseEnter(sender As System.Object, e As System.EventArgs) Handles btnclose.MouseEnter

        Me.btnclose.BackgroundImage = My.Resources.Resources.closebutton1


    End Sub

    Private Sub btnclose_MouseLeave(sender As System.Object, e As System.EventArgs) Handles btnclose.MouseLeave

        Me.btnclose.BackgroundImage = My.Resources.Resources.closebutton

    End Sub

    Private Sub btnminimize_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnminimize.MouseClick

        Me.btnminimize.BackgroundImage = My.Resources.Resources._2024895475923021781

    End Sub

    Private Sub btnminimize_MouseEnter(sender As System.Object, e As System.EventArgs) Handles btnminimize.MouseEnter

        Me.btnminimize.BackgroundImage = My.Resources.Resources._2024895475923021781active

    End Sub

    Private Sub btnminimize_MouseLeave(sender As System.Object, e As System.EventArgs) Handles btnminimize.MouseLeave

        Me.btnminimize.BackgroundImage = My.Resources.Resources._2024895475923021781

    End Sub

    Private Sub btnmaximize_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnmaximize.MouseClick

        Me.btnmaximize.BackgroundImage = My.Resources.Resources.maximize_button

    End Sub

    Private Sub btnmaximize_MouseEnter(sender As System.Object, e As System.EventArgs) Handles btnmaximize.MouseEnter

        Me.btnmaximize.BackgroundImage = My.Resources.Resources.maximize_buttonacctive

    End Sub

    Private Sub btnmaximize_MouseLeave(sender As System.Object, e As System.EventArgs) Handles btnmaximize.MouseLeave

        Me.btnmaximize.BackgroundImage = My.Resources.Resources.maximize_button

    End Sub

End Class
End Namespace
