Namespace Inventory_Manager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRepLandingCost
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
        Me.dsRepLandingCost = New Global.Inventory_Manager.dsRepLandingCost
        Me.tblLandingCostBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tblLandingCostTableAdapter = New Global.Inventory_Manager.dsRepLandingCostTableAdapters.tblLandingCostTableAdapter
        CType(Me.dsRepLandingCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblLandingCostBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "dsRepLandingCost_tblLandingCost"
        ReportDataSource1.Value = Me.tblLandingCostBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Inventory_Manager.Report1.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(874, 509)
        Me.ReportViewer1.TabIndex = 0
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
        'frmRepLandingCost
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(874, 509)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "frmRepLandingCost"
        Me.Text = "Inventory Manager"
        CType(Me.dsRepLandingCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblLandingCostBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents tblLandingCostBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsRepLandingCost As Global.Inventory_Manager.dsRepLandingCost
    Friend WithEvents tblLandingCostTableAdapter As Global.Inventory_Manager.dsRepLandingCostTableAdapters.tblLandingCostTableAdapter
End Class
End Namespace
