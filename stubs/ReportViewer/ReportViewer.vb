' Stand-in for Microsoft.Reporting.WinForms.ReportViewer (Microsoft Report Viewer, a Windows-only
' renderer that can't be had here): a plain UserControl that shows what the code hands it, the
' report's name, the parameters set and the rows of every ReportDataSource, in a read-only text box.
' No .rdlc layout is read.
Imports System.Drawing.Printing

Namespace Microsoft.Reporting.WinForms

    Public Enum ZoomMode
        FullPage
        PageWidth
        Percent
    End Enum

    Public Enum PageCountMode
        Estimate
        Actual
    End Enum

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly _localReport As New LocalReport()
        Private WithEvents txtReport As New TextBox()
        Private _pageSettings As PageSettings

        Public Sub New()
            txtReport.Multiline = True
            txtReport.ReadOnly = True
            txtReport.WordWrap = False
            txtReport.ScrollBars = ScrollBars.Both
            txtReport.BackColor = Color.White
            txtReport.Font = New Font(FontFamily.GenericMonospace, 9.0!)
            txtReport.Dock = DockStyle.Fill
            Me.Controls.Add(txtReport)
        End Sub

        Public ReadOnly Property LocalReport() As LocalReport
            Get
                Return _localReport
            End Get
        End Property

        Public Property ZoomMode() As ZoomMode = ZoomMode.FullPage
        Public Property PageCountMode() As PageCountMode = PageCountMode.Estimate
        Public Property ShowProgress() As Boolean = True

        ''' <summary>Shows the report anew from its current name, parameters and data sources.</summary>
        Public Sub RefreshReport()
            txtReport.Text = _localReport.GetContent().Replace(vbLf, vbCrLf)
        End Sub

        ''' <summary>Empties the view until the next RefreshReport.</summary>
        Public Sub Clear()
            txtReport.Text = ""
        End Sub

        Public Sub SetPageSettings(ByVal pageSettings As PageSettings)
            _pageSettings = pageSettings
        End Sub

        ' The text box has the focus and the mouse, so its key and mouse events are the viewer's.
        Private Sub txtReport_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtReport.KeyPress
            Me.OnKeyPress(e)
        End Sub

        Private Sub txtReport_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtReport.GotFocus
            txtReport.Select(0, 0)
        End Sub

        Private Sub txtReport_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles txtReport.MouseEnter
            Me.OnMouseEnter(e)
        End Sub

        Private Sub txtReport_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles txtReport.MouseMove
            Me.OnMouseMove(New MouseEventArgs(e.Button, e.Clicks, e.X + txtReport.Left, e.Y + txtReport.Top, e.Delta))
        End Sub
    End Class

End Namespace
