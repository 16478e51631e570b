Namespace Inventory_Manager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRepSalesReport
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.bsRepSalesReport = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsRepSalesReport = New Inventory_Manager.dsRepSalesReport
        Me.taRepSalesReport = New Inventory_Manager.dsRepSalesReportTableAdapters.tblPrintSalesReportTableAdapter
        Me.tblPrintSalesReportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tblPrintSalesReportTableAdapter = New Inventory_Manager.dsRepSalesReportTableAdapters.tblPrintSalesReportTableAdapter
        CType(Me.bsRepSalesReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsRepSalesReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblPrintSalesReportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "dsRepSalesReport_tblPrintSalesReport"
        ReportDataSource1.Value = Me.tblPrintSalesReportBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Inventory_Manager.rptSalesReport.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(710, 557)
        Me.ReportViewer1.TabIndex = 0
        '
        'bsRepSalesReport
        '
        Me.bsRepSalesReport.DataMember = "tblPrintSalesReport"
        Me.bsRepSalesReport.DataSource = Me.DsRepSalesReport
        '
        'DsRepSalesReport
        '
        Me.DsRepSalesReport.DataSetName = "dsRepSalesReport"
        Me.DsRepSalesReport.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taRepSalesReport
        '
        Me.taRepSalesReport.ClearBeforeFill = True
        '
        'tblPrintSalesReportBindingSource
        '
        Me.tblPrintSalesReportBindingSource.DataMember = "tblPrintSalesReport"
        Me.tblPrintSalesReportBindingSource.DataSource = Me.DsRepSalesReport
        '
        'tblPrintSalesReportTableAdapter
        '
        Me.tblPrintSalesReportTableAdapter.ClearBeforeFill = True
        '
        'frmRepSalesReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(710, 557)
        Me.Controls.Add(Me.ReportViewer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmRepSalesReport"
        Me.Text = "Inventory Manager"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.bsRepSalesReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsRepSalesReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblPrintSalesReportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents bsRepSalesReport As System.Windows.Forms.BindingSource
    Friend WithEvents DsRepSalesReport As Inventory_Manager.dsRepSalesReport
    Friend WithEvents taRepSalesReport As Inventory_Manager.dsRepSalesReportTableAdapters.tblPrintSalesReportTableAdapter
    Friend WithEvents tblPrintSalesReportBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents tblPrintSalesReportTableAdapter As Inventory_Manager.dsRepSalesReportTableAdapters.tblPrintSalesReportTableAdapter
End Class
End Namespace
