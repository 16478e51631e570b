Namespace Inventory_Manager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrintRepPA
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
        Me.tblPayablesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsGetPAStatus = New Inventory_Manager.dsGetPAStatus
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.tblPayablesTableAdapter = New Inventory_Manager.dsGetPAStatusTableAdapters.tblPayablesTableAdapter
        CType(Me.tblPayablesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsGetPAStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tblPayablesBindingSource
        '
        Me.tblPayablesBindingSource.DataMember = "tblPayables"
        Me.tblPayablesBindingSource.DataSource = Me.dsGetPAStatus
        '
        'dsGetPAStatus
        '
        Me.dsGetPAStatus.DataSetName = "dsGetPAStatus"
        Me.dsGetPAStatus.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "dsGetPAStatus_tblPayables"
        ReportDataSource1.Value = Me.tblPayablesBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Inventory_Manager.rptPA.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(13, 9)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(833, 589)
        Me.ReportViewer1.TabIndex = 0
        '
        'tblPayablesTableAdapter
        '
        Me.tblPayablesTableAdapter.ClearBeforeFill = True
        '
        'frmPrintRepPA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(858, 610)
        Me.Controls.Add(Me.ReportViewer1)
        Me.MaximizeBox = False
        Me.Name = "frmPrintRepPA"
        Me.Text = "Inventory Manager"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.tblPayablesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsGetPAStatus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents tblPayablesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsGetPAStatus As Inventory_Manager.dsGetPAStatus
    Friend WithEvents tblPayablesTableAdapter As Inventory_Manager.dsGetPAStatusTableAdapters.tblPayablesTableAdapter
End Class
End Namespace
