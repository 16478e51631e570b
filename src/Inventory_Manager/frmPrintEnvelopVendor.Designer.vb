Namespace Inventory_Manager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrintEnvelopVendor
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
        Me.bsRepVenEnvInfo = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsRepVenEnvInfo = New Inventory_Manager.dsRepVenEnvInfo
        Me.taRepVenEnvInfo = New Inventory_Manager.dsRepVenEnvInfoTableAdapters.tblVendorsTableAdapter
        Me.tblVendorsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tblVendorsTableAdapter = New Inventory_Manager.dsRepVenEnvInfoTableAdapters.tblVendorsTableAdapter
        CType(Me.bsRepVenEnvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsRepVenEnvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblVendorsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "dsRepVenEnvInfo_tblVendors"
        ReportDataSource1.Value = Me.tblVendorsBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Inventory_Manager.rptEnvVendor.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(930, 250)
        Me.ReportViewer1.TabIndex = 0
        '
        'bsRepVenEnvInfo
        '
        Me.bsRepVenEnvInfo.DataMember = "tblVendors"
        Me.bsRepVenEnvInfo.DataSource = Me.DsRepVenEnvInfo
        '
        'DsRepVenEnvInfo
        '
        Me.DsRepVenEnvInfo.DataSetName = "dsRepVenEnvInfo"
        Me.DsRepVenEnvInfo.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taRepVenEnvInfo
        '
        Me.taRepVenEnvInfo.ClearBeforeFill = True
        '
        'tblVendorsBindingSource
        '
        Me.tblVendorsBindingSource.DataMember = "tblVendors"
        Me.tblVendorsBindingSource.DataSource = Me.DsRepVenEnvInfo
        '
        'tblVendorsTableAdapter
        '
        Me.tblVendorsTableAdapter.ClearBeforeFill = True
        '
        'frmPrintEnvelopVendor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(931, 251)
        Me.Controls.Add(Me.ReportViewer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmPrintEnvelopVendor"
        Me.Text = "Inventory Manager"
        CType(Me.bsRepVenEnvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsRepVenEnvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblVendorsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents bsRepVenEnvInfo As System.Windows.Forms.BindingSource
    Friend WithEvents DsRepVenEnvInfo As Inventory_Manager.dsRepVenEnvInfo
    Friend WithEvents taRepVenEnvInfo As Inventory_Manager.dsRepVenEnvInfoTableAdapters.tblVendorsTableAdapter
    Friend WithEvents tblVendorsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents tblVendorsTableAdapter As Inventory_Manager.dsRepVenEnvInfoTableAdapters.tblVendorsTableAdapter
End Class
End Namespace
