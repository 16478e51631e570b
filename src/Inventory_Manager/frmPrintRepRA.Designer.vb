Namespace Inventory_Manager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrintRepRA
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
        Me.tblInvSummaryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsLoadGridPayments = New Inventory_Manager.dsLoadGridPayments
        Me.tblInvSummaryTableAdapter = New Inventory_Manager.dsLoadGridPaymentsTableAdapters.tblInvSummaryTableAdapter
        Me.dsRepLandingCost = New Inventory_Manager.dsRepLandingCost
        Me.tblLandingCostBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tblLandingCostTableAdapter = New Inventory_Manager.dsRepLandingCostTableAdapters.tblLandingCostTableAdapter
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        CType(Me.tblInvSummaryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsLoadGridPayments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsRepLandingCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblLandingCostBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tblInvSummaryBindingSource
        '
        Me.tblInvSummaryBindingSource.DataMember = "tblInvSummary"
        Me.tblInvSummaryBindingSource.DataSource = Me.dsLoadGridPayments
        '
        'dsLoadGridPayments
        '
        Me.dsLoadGridPayments.DataSetName = "dsLoadGridPayments"
        Me.dsLoadGridPayments.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tblInvSummaryTableAdapter
        '
        Me.tblInvSummaryTableAdapter.ClearBeforeFill = True
        '
        'dsRepLandingCost
        '
        Me.dsRepLandingCost.DataSetName = "dsRepLandingCost"
        Me.dsRepLandingCost.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tblLandingCostBindingSource
        '
        Me.tblLandingCostBindingSource.DataMember = "tblLandingCost"
        Me.tblLandingCostBindingSource.DataSource = Me.dsRepLandingCost
        '
        'tblLandingCostTableAdapter
        '
        Me.tblLandingCostTableAdapter.ClearBeforeFill = True
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "dsLoadGridPayments_tblInvSummary"
        ReportDataSource1.Value = Me.tblInvSummaryBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Inventory_Manager.rptRA.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(12, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(758, 700)
        Me.ReportViewer1.TabIndex = 0
        '
        'frmPrintRepRA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(782, 724)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "frmPrintRepRA"
        Me.Text = "Inventory Manager"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.tblInvSummaryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsLoadGridPayments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsRepLandingCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblLandingCostBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tblInvSummaryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsLoadGridPayments As Inventory_Manager.dsLoadGridPayments
    Friend WithEvents tblInvSummaryTableAdapter As Inventory_Manager.dsLoadGridPaymentsTableAdapters.tblInvSummaryTableAdapter
    Friend WithEvents tblLandingCostBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsRepLandingCost As Inventory_Manager.dsRepLandingCost
    Friend WithEvents tblLandingCostTableAdapter As Inventory_Manager.dsRepLandingCostTableAdapters.tblLandingCostTableAdapter
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
End Class
End Namespace
