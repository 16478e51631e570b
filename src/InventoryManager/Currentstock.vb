' Rebuilds the InventoryReport table from in-stock inventory rows when the form loads, then fills
' the dataset table and shows it in a report viewer with A4 page settings. The load handler alone
' opens and closes the shared OleDb connection, and any error there goes to one handler that
' closes it and shows the message. Custom buttons minimize the form, toggle maximize, or close it,
' and swap their images on hover and click. Escape in the viewer also closes the form.
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms


Namespace InventoryManager
Public Class Currentstock

    Dim connectionstring As String = My.Settings.InventoryManagerConnectionString1
    ''' <summary>
    ''' Built from the settings string when the form is created, but opened only inside the load
    ''' handler.
    ''' </summary>
    Dim connection As New OleDb.OleDbConnection(connectionstring)

    Private Sub Currentstock_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Resets the window state so the form closes as Normal whether it was maximized or
        ' minimized.
        Me.WindowState = FormWindowState.Normal
    End Sub

    Private Sub InventoryReport_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
    End Sub

    Private Sub InventoryReport_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any failure in the delete, the insert, the fill or the viewer setup skips the remaining
        ' steps and jumps to LoadFailed.
        On Error GoTo LoadFailed

        connection.Open()

        ' The delete must run before the insert, or each load would add the in-stock rows again on
        ' top of the previous copy.
        Dim deletereport As String = "delete * from InventoryReport"
        ' Has no column list, so the four selected columns go into InventoryReport's columns by
        ' position; rows with zero or negative quantity are left out.
        Dim insertreport As String = "insert into InventoryReport select slno,itemname,quantity,amount from inventory where quantity>0"

        Dim deletecmdreport As New OleDb.OleDbCommand(deletereport, connection)
        Dim insertcmdreport As New OleDb.OleDbCommand(insertreport, connection)
        'delete rows n inventory report window table
        deletecmdreport.ExecuteNonQuery()

        'insert into inventory report window table from inventory table
        insertcmdreport.ExecuteNonQuery()
        connection.Close()

        '-----------------------

        Me.InventoryReportTableAdapter.Fill(Me.InventoryManagerDataSet.InventoryReport)

        Dim reportpage As New PageSettings()
        ' Values are in hundredths of an inch, so 200 gives 2-inch margins, and 827 by 1169 is
        ' 8.27 by 11.69 inches, the A4 size.
        reportpage.Margins = New Margins(200, 200, 200, 200)
        reportpage.PaperSize = New PaperSize("A4", 827, 1169)
        ReportViewer1.SetPageSettings(reportpage)
        ' Estimate lets the viewer show pages without first paginating the whole report.
        Me.ReportViewer1.PageCountMode = Microsoft.Reporting.WinForms.PageCountMode.Estimate

        Me.ReportViewer1.RefreshReport()
        Exit Sub

LoadFailed:
        ' Closing an OleDb connection that is already closed does not throw, so this is fine when
        ' the failure comes after the earlier Close.
        connection.Close()
        MsgBox(Err.Description)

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

    Private Sub btnclose_Click(sender As System.Object, e As System.EventArgs) Handles btnclose.Click
        Me.Close()

    End Sub

    Private Sub ReportViewer1_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles ReportViewer1.KeyPress


        ' Asc of the Escape character is 27, the same value as Keys.Escape.
        If Asc(e.KeyChar) = Keys.Escape Then

            Me.Close()
        End If


    End Sub

    Private Sub btnclose_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnclose.MouseClick


        btnclose.BackgroundImage = My.Resources.closebutton


    End Sub

    ''' <summary>
    ''' Hover shows the active image; leaving and clicking both restore the normal one. The other
    ''' two buttons follow the same pattern.
    ''' </summary>
    Private Sub btnclose_MouseEnter(sender As System.Object, e As System.EventArgs) Handles btnclose.MouseEnter


        btnclose.BackgroundImage = My.Resources.closebutton1

    End Sub

    Private Sub btnclose_MouseLeave(sender As System.Object, e As System.EventArgs) Handles btnclose.MouseLeave


        btnclose.BackgroundImage = My.Resources.closebutton


    End Sub

    Private Sub btnminimize_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnminimize.MouseClick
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
