Namespace InventoryManager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Inventorybalancesheet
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
    Me.components = New System.ComponentModel.Container()
    Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
    Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Inventorybalancesheet))
    Me.rptbalancesheetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.InventoryManagerLedger = New InventoryManager.InventoryManagerLedger()
    Me.CompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.InventoryManagerDataSet4 = New InventoryManager.InventoryManagerDataSet4()
    Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
    Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
    Me.btnmaximize = New System.Windows.Forms.Button()
    Me.btnminimize = New System.Windows.Forms.Button()
    Me.btnclose = New System.Windows.Forms.Button()
    Me.rptbalancesheetTableAdapter = New InventoryManager.InventoryManagerLedgerTableAdapters.rptbalancesheetTableAdapter()
    Me.CompanyTableAdapter = New InventoryManager.InventoryManagerDataSet4TableAdapters.CompanyTableAdapter()
    CType(Me.rptbalancesheetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.InventoryManagerLedger, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.InventoryManagerDataSet4, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'rptbalancesheetBindingSource
    '
    Me.rptbalancesheetBindingSource.DataMember = "rptbalancesheet"
    Me.rptbalancesheetBindingSource.DataSource = Me.InventoryManagerLedger
    '
    'InventoryManagerLedger
    '
    Me.InventoryManagerLedger.DataSetName = "InventoryManagerLedger"
    Me.InventoryManagerLedger.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'CompanyBindingSource
    '
    Me.CompanyBindingSource.DataMember = "Company"
    Me.CompanyBindingSource.DataSource = Me.InventoryManagerDataSet4
    '
    'InventoryManagerDataSet4
    '
    Me.InventoryManagerDataSet4.DataSetName = "InventoryManagerDataSet4"
    Me.InventoryManagerDataSet4.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'ReportViewer1
    '
    Me.ReportViewer1.AutoSize = True
    Me.ReportViewer1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.ReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
    ReportDataSource1.Name = "DataSet1"
    ReportDataSource1.Value = Me.rptbalancesheetBindingSource
    ReportDataSource2.Name = "DataSet2"
    ReportDataSource2.Value = Me.CompanyBindingSource
    Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
    Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
    Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "InventoryManager.Balancesheet.rdlc"
    Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
    Me.ReportViewer1.Name = "ReportViewer1"
    Me.ReportViewer1.Size = New System.Drawing.Size(820, 515)
    Me.ReportViewer1.TabIndex = 0
    Me.ToolTip1.SetToolTip(Me.ReportViewer1, "Inventory Report Layout")
    Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
    '
    'btnmaximize
    '
    Me.btnmaximize.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnmaximize.BackColor = System.Drawing.Color.Transparent
    Me.btnmaximize.BackgroundImage = My.Resources.Resources.maximize_button
    Me.btnmaximize.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.btnmaximize.FlatAppearance.BorderSize = 0
    Me.btnmaximize.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
    Me.btnmaximize.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
    Me.btnmaximize.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.btnmaximize.ForeColor = System.Drawing.Color.Transparent
    Me.btnmaximize.Location = New System.Drawing.Point(771, 4)
    Me.btnmaximize.Name = "btnmaximize"
    Me.btnmaximize.Size = New System.Drawing.Size(20, 18)
    Me.btnmaximize.TabIndex = 16
    Me.ToolTip1.SetToolTip(Me.btnmaximize, "Maximize")
    Me.btnmaximize.UseVisualStyleBackColor = False
    '
    'btnminimize
    '
    Me.btnminimize.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnminimize.BackColor = System.Drawing.Color.Transparent
    Me.btnminimize.BackgroundImage = My.Resources.Resources._2024895475923021781
    Me.btnminimize.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.btnminimize.FlatAppearance.BorderSize = 0
    Me.btnminimize.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
    Me.btnminimize.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
    Me.btnminimize.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.btnminimize.ForeColor = System.Drawing.Color.Transparent
    Me.btnminimize.Location = New System.Drawing.Point(749, 4)
    Me.btnminimize.Name = "btnminimize"
    Me.btnminimize.Size = New System.Drawing.Size(20, 18)
    Me.btnminimize.TabIndex = 15
    Me.ToolTip1.SetToolTip(Me.btnminimize, "Minimize")
    Me.btnminimize.UseVisualStyleBackColor = False
    '
    'btnclose
    '
    Me.btnclose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnclose.BackColor = System.Drawing.Color.Transparent
    Me.btnclose.BackgroundImage = My.Resources.Resources.closebutton
    Me.btnclose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.[Zoom]
    Me.btnclose.FlatAppearance.BorderSize = 0
    Me.btnclose.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
    Me.btnclose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
    Me.btnclose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.btnclose.ForeColor = System.Drawing.Color.Transparent
    Me.btnclose.Location = New System.Drawing.Point(794, 4)
    Me.btnclose.Name = "btnclose"
    Me.btnclose.Size = New System.Drawing.Size(20, 18)
    Me.btnclose.TabIndex = 14
    Me.ToolTip1.SetToolTip(Me.btnclose, "Close")
    Me.btnclose.UseVisualStyleBackColor = False
    '
    'rptbalancesheetTableAdapter
    '
    Me.rptbalancesheetTableAdapter.ClearBeforeFill = True
    '
    'CompanyTableAdapter
    '
    Me.CompanyTableAdapter.ClearBeforeFill = True
    '
    'Inventorybalancesheet
    '
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
    Me.ClientSize = New System.Drawing.Size(820, 515)
    Me.ControlBox = False
    Me.Controls.Add(Me.btnmaximize)
    Me.Controls.Add(Me.btnminimize)
    Me.Controls.Add(Me.btnclose)
    Me.Controls.Add(Me.ReportViewer1)
    Me.DoubleBuffered = True
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.MinimumSize = New System.Drawing.Size(820, 515)
    Me.Name = "Inventorybalancesheet"
    Me.ShowIcon = False
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Balance Sheet Report"
    CType(Me.rptbalancesheetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.InventoryManagerLedger, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.InventoryManagerDataSet4, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
  Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
  Friend WithEvents btnmaximize As System.Windows.Forms.Button
  Friend WithEvents btnminimize As System.Windows.Forms.Button
  Friend WithEvents btnclose As System.Windows.Forms.Button
  Friend WithEvents rptbalancesheetBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents InventoryManagerLedger As InventoryManager.InventoryManagerLedger
  Friend WithEvents CompanyBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents InventoryManagerDataSet4 As InventoryManager.InventoryManagerDataSet4
  Friend WithEvents rptbalancesheetTableAdapter As InventoryManager.InventoryManagerLedgerTableAdapters.rptbalancesheetTableAdapter
  Friend WithEvents CompanyTableAdapter As InventoryManager.InventoryManagerDataSet4TableAdapters.CompanyTableAdapter
End Class
End Namespace
