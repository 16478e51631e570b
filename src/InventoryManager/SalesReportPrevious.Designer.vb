Namespace InventoryManager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SalesReportPrevious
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
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SalesReportPrevious))
        Me.InventoryManagerDataSet7 = New InventoryManagerDataSet7()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnmaximize = New System.Windows.Forms.Button()
        Me.btnminimize = New System.Windows.Forms.Button()
        Me.btnclose = New System.Windows.Forms.Button()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.InventoryManagerDataSet4 = New InventoryManagerDataSet4()
        Me.CompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CompanyTableAdapter = New InventoryManager.InventoryManagerDataSet4TableAdapters.CompanyTableAdapter()
        Me.InventoryManagerDataSet = New InventoryManagerDataSet()
        Me.TempCommonBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TempCommonTableAdapter = New InventoryManager.InventoryManagerDataSetTableAdapters.TempCommonTableAdapter()
        Me.SalesReportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SalesReportTableAdapter = New InventoryManager.InventoryManagerDataSetTableAdapters.SalesReportTableAdapter()
        Me.LogoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LogoTableAdapter = New InventoryManager.InventoryManagerDataSet7TableAdapters.LogoTableAdapter()
        CType(Me.InventoryManagerDataSet7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryManagerDataSet4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryManagerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TempCommonBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SalesReportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'InventoryManagerDataSet7
        '
        Me.InventoryManagerDataSet7.DataSetName = "InventoryManagerDataSet7"
        Me.InventoryManagerDataSet7.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.btnmaximize.Location = New System.Drawing.Point(790, 4)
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
        Me.btnminimize.Location = New System.Drawing.Point(769, 4)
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
        Me.btnclose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnclose.FlatAppearance.BorderSize = 0
        Me.btnclose.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnclose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnclose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnclose.ForeColor = System.Drawing.Color.Transparent
        Me.btnclose.Location = New System.Drawing.Point(813, 4)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(20, 18)
        Me.btnclose.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.btnclose, "Close")
        Me.btnclose.UseVisualStyleBackColor = False
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.CompanyBindingSource
        ReportDataSource2.Name = "DataSet2"
        ReportDataSource2.Value = Me.TempCommonBindingSource
        ReportDataSource3.Name = "DataSet3"
        ReportDataSource3.Value = Me.SalesReportBindingSource
        ReportDataSource4.Name = "DataSet4"
        ReportDataSource4.Value = Me.CompanyBindingSource
        ReportDataSource5.Name = "DataSet5"
        ReportDataSource5.Value = Me.TempCommonBindingSource
        ReportDataSource6.Name = "DataSet6"
        ReportDataSource6.Value = Me.LogoBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "InventoryManager.SalesReportPrevious.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ShowProgress = False
        Me.ReportViewer1.Size = New System.Drawing.Size(838, 670)
        Me.ReportViewer1.TabIndex = 17
        Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        '
        'InventoryManagerDataSet4
        '
        Me.InventoryManagerDataSet4.DataSetName = "InventoryManagerDataSet4"
        Me.InventoryManagerDataSet4.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CompanyBindingSource
        '
        Me.CompanyBindingSource.DataMember = "Company"
        Me.CompanyBindingSource.DataSource = Me.InventoryManagerDataSet4
        '
        'CompanyTableAdapter
        '
        Me.CompanyTableAdapter.ClearBeforeFill = True
        '
        'InventoryManagerDataSet
        '
        Me.InventoryManagerDataSet.DataSetName = "InventoryManagerDataSet"
        Me.InventoryManagerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TempCommonBindingSource
        '
        Me.TempCommonBindingSource.DataMember = "TempCommon"
        Me.TempCommonBindingSource.DataSource = Me.InventoryManagerDataSet
        '
        'TempCommonTableAdapter
        '
        Me.TempCommonTableAdapter.ClearBeforeFill = True
        '
        'SalesReportBindingSource
        '
        Me.SalesReportBindingSource.DataMember = "SalesReport"
        Me.SalesReportBindingSource.DataSource = Me.InventoryManagerDataSet
        '
        'SalesReportTableAdapter
        '
        Me.SalesReportTableAdapter.ClearBeforeFill = True
        '
        'LogoBindingSource
        '
        Me.LogoBindingSource.DataMember = "Logo"
        Me.LogoBindingSource.DataSource = Me.InventoryManagerDataSet7
        '
        'LogoTableAdapter
        '
        Me.LogoTableAdapter.ClearBeforeFill = True
        '
        'SalesReportPrevious
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(838, 670)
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
        Me.MinimumSize = New System.Drawing.Size(838, 670)
        Me.Name = "SalesReportPrevious"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sales Bill Previous"
        Me.TransparencyKey = System.Drawing.Color.Red
        CType(Me.InventoryManagerDataSet7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryManagerDataSet4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryManagerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TempCommonBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalesReportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnmaximize As System.Windows.Forms.Button
    Friend WithEvents btnminimize As System.Windows.Forms.Button
    Friend WithEvents btnclose As System.Windows.Forms.Button
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents InventoryManagerDataSet7 As InventoryManagerDataSet7
    Friend WithEvents CompanyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InventoryManagerDataSet4 As InventoryManagerDataSet4
    Friend WithEvents TempCommonBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InventoryManagerDataSet As InventoryManagerDataSet
    Friend WithEvents SalesReportBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LogoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CompanyTableAdapter As InventoryManager.InventoryManagerDataSet4TableAdapters.CompanyTableAdapter
    Friend WithEvents TempCommonTableAdapter As InventoryManager.InventoryManagerDataSetTableAdapters.TempCommonTableAdapter
    Friend WithEvents SalesReportTableAdapter As InventoryManager.InventoryManagerDataSetTableAdapters.SalesReportTableAdapter
    Friend WithEvents LogoTableAdapter As InventoryManager.InventoryManagerDataSet7TableAdapters.LogoTableAdapter
End Class
End Namespace
