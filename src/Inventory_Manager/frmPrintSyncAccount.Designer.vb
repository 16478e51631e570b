Namespace Inventory_Manager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrintSyncAccount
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
        Me.dsRepSyncAcc = New Inventory_Manager.dsRepSyncAcc
        Me.tblSyncAccountBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tblSyncAccountTableAdapter = New Inventory_Manager.dsRepSyncAccTableAdapters.tblSyncAccountTableAdapter
        CType(Me.dsRepSyncAcc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblSyncAccountBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "dsRepSyncAcc_tblSyncAccount"
        ReportDataSource1.Value = Me.tblSyncAccountBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Inventory_Manager.rptSyncAccounts.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(908, 520)
        Me.ReportViewer1.TabIndex = 0
        '
        'dsRepSyncAcc
        '
        Me.dsRepSyncAcc.DataSetName = "dsRepSyncAcc"
        Me.dsRepSyncAcc.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tblSyncAccountBindingSource
        '
        Me.tblSyncAccountBindingSource.DataMember = "tblSyncAccount"
        Me.tblSyncAccountBindingSource.DataSource = Me.dsRepSyncAcc
        '
        'tblSyncAccountTableAdapter
        '
        Me.tblSyncAccountTableAdapter.ClearBeforeFill = True
        '
        'frmPrintSyncAccount
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(908, 520)
        Me.Controls.Add(Me.ReportViewer1)
        Me.MaximizeBox = False
        Me.Name = "frmPrintSyncAccount"
        Me.Text = "Inventory Manager"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dsRepSyncAcc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblSyncAccountBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents tblSyncAccountBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsRepSyncAcc As Inventory_Manager.dsRepSyncAcc
    Friend WithEvents tblSyncAccountTableAdapter As Inventory_Manager.dsRepSyncAccTableAdapters.tblSyncAccountTableAdapter
End Class
End Namespace
