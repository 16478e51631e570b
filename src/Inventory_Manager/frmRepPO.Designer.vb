Namespace Inventory_Manager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRepPO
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
        Me.tblPOsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsRepPO = New Global.Inventory_Manager.dsRepPO
        Me.bsRepPO = New System.Windows.Forms.BindingSource(Me.components)
        Me.taRepPO = New Global.Inventory_Manager.dsRepPOTableAdapters.tblPOsTableAdapter
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.tblPOsTableAdapter = New Global.Inventory_Manager.dsRepPOTableAdapters.tblPOsTableAdapter
        Me.bsGetCompanyInfo = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetCompanyInfo = New Global.Inventory_Manager.dsGetCompanyInfo
        Me.taGetCompanyInfo = New Global.Inventory_Manager.dsGetCompanyInfoTableAdapters.tblPreferencesTableAdapter
        Me.bsGetCUPInfo = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetCUPInfo = New Global.Inventory_Manager.dsGetCUPInfo
        Me.taGetCUPInfo = New Global.Inventory_Manager.dsGetCUPInfoTableAdapters.tblRegDataTableAdapter
        CType(Me.tblPOsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsRepPO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsRepPO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGetCompanyInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetCompanyInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGetCUPInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetCUPInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tblPOsBindingSource
        '
        Me.tblPOsBindingSource.DataMember = "tblPOs"
        Me.tblPOsBindingSource.DataSource = Me.DsRepPO
        '
        'DsRepPO
        '
        Me.DsRepPO.DataSetName = "dsRepPO"
        Me.DsRepPO.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'bsRepPO
        '
        Me.bsRepPO.DataMember = "tblPOs"
        Me.bsRepPO.DataSource = Me.DsRepPO
        '
        'taRepPO
        '
        Me.taRepPO.ClearBeforeFill = True
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "dsRepPO_tblPOs"
        ReportDataSource1.Value = Me.tblPOsBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Inventory_Manager.rptPO.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(798, 476)
        Me.ReportViewer1.TabIndex = 0
        '
        'tblPOsTableAdapter
        '
        Me.tblPOsTableAdapter.ClearBeforeFill = True
        '
        'bsGetCompanyInfo
        '
        Me.bsGetCompanyInfo.DataMember = "tblPreferences"
        Me.bsGetCompanyInfo.DataSource = Me.DsGetCompanyInfo
        '
        'DsGetCompanyInfo
        '
        Me.DsGetCompanyInfo.DataSetName = "dsGetCompanyInfo"
        Me.DsGetCompanyInfo.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetCompanyInfo
        '
        Me.taGetCompanyInfo.ClearBeforeFill = True
        '
        'bsGetCUPInfo
        '
        Me.bsGetCUPInfo.DataMember = "tblRegData"
        Me.bsGetCUPInfo.DataSource = Me.DsGetCUPInfo
        '
        'DsGetCUPInfo
        '
        Me.DsGetCUPInfo.DataSetName = "dsGetCUPInfo"
        Me.DsGetCUPInfo.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetCUPInfo
        '
        Me.taGetCUPInfo.ClearBeforeFill = True
        '
        'frmRepPO
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(798, 476)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "frmRepPO"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inventory Manager"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.tblPOsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsRepPO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsRepPO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsGetCompanyInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetCompanyInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsGetCUPInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetCUPInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents bsRepPO As System.Windows.Forms.BindingSource
    Friend WithEvents DsRepPO As Global.Inventory_Manager.dsRepPO
    Friend WithEvents taRepPO As Global.Inventory_Manager.dsRepPOTableAdapters.tblPOsTableAdapter
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents tblPOsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents tblPOsTableAdapter As Global.Inventory_Manager.dsRepPOTableAdapters.tblPOsTableAdapter
    Friend WithEvents bsGetCompanyInfo As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetCompanyInfo As Global.Inventory_Manager.dsGetCompanyInfo
    Friend WithEvents taGetCompanyInfo As Global.Inventory_Manager.dsGetCompanyInfoTableAdapters.tblPreferencesTableAdapter
    Friend WithEvents bsGetCUPInfo As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetCUPInfo As Global.Inventory_Manager.dsGetCUPInfo
    Friend WithEvents taGetCUPInfo As Global.Inventory_Manager.dsGetCUPInfoTableAdapters.tblRegDataTableAdapter
End Class
End Namespace
