Namespace InventoryManager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SalesReport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SalesReport))
        Me.CompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventoryManagerDataSet4 = New InventoryManager.InventoryManagerDataSet4()
        Me.TempCommonBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventoryManagerDataSet = New InventoryManager.InventoryManagerDataSet()
        Me.SalesReportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SalesReportBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SalesReportBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SalesReportTableAdapter = New InventoryManager.InventoryManagerDataSetTableAdapters.SalesReportTableAdapter()
        Me.TempCommonTableAdapter = New InventoryManager.InventoryManagerDataSetTableAdapters.TempCommonTableAdapter()
        Me.CompanyTableAdapter = New InventoryManager.InventoryManagerDataSet4TableAdapters.CompanyTableAdapter()
        Me.InventoryManagerDataSet5 = New InventoryManager.InventoryManagerDataSet5()
        Me.InvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvoiceTableAdapter = New InventoryManager.InventoryManagerDataSet5TableAdapters.InvoiceTableAdapter()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnmaximize = New System.Windows.Forms.Button()
        Me.btnminimize = New System.Windows.Forms.Button()
        Me.btnclose = New System.Windows.Forms.Button()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.LogoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventoryManagerDataSet7 = New InventoryManager.InventoryManagerDataSet7()
        Me.LogoTableAdapter = New InventoryManager.InventoryManagerDataSet7TableAdapters.LogoTableAdapter()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryManagerDataSet4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TempCommonBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryManagerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SalesReportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SalesReportBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SalesReportBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryManagerDataSet5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryManagerDataSet7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'TempCommonBindingSource
        '
        Me.TempCommonBindingSource.DataMember = "TempCommon"
        Me.TempCommonBindingSource.DataSource = Me.InventoryManagerDataSet
        '
        'InventoryManagerDataSet
        '
        Me.InventoryManagerDataSet.DataSetName = "InventoryManagerDataSet"
        Me.InventoryManagerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SalesReportBindingSource
        '
        Me.SalesReportBindingSource.DataMember = "SalesReport"
        Me.SalesReportBindingSource.DataSource = Me.InventoryManagerDataSet
        '
        'SalesReportBindingSource2
        '
        Me.SalesReportBindingSource2.DataMember = "SalesReport"
        Me.SalesReportBindingSource2.DataSource = Me.InventoryManagerDataSet
        '
        'SalesReportBindingSource1
        '
        Me.SalesReportBindingSource1.DataMember = "SalesReport"
        Me.SalesReportBindingSource1.DataSource = Me.InventoryManagerDataSet
        '
        'SalesReportTableAdapter
        '
        Me.SalesReportTableAdapter.ClearBeforeFill = True
        '
        'TempCommonTableAdapter
        '
        Me.TempCommonTableAdapter.ClearBeforeFill = True
        '
        'CompanyTableAdapter
        '
        Me.CompanyTableAdapter.ClearBeforeFill = True
        '
        'InventoryManagerDataSet5
        '
        Me.InventoryManagerDataSet5.DataSetName = "InventoryManagerDataSet5"
        Me.InventoryManagerDataSet5.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'InvoiceBindingSource
        '
        Me.InvoiceBindingSource.DataMember = "Invoice"
        Me.InvoiceBindingSource.DataSource = Me.InventoryManagerDataSet5
        '
        'InvoiceTableAdapter
        '
        Me.InvoiceTableAdapter.ClearBeforeFill = True
        '
        'btnmaximize
        '
        Me.btnmaximize.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnmaximize.BackColor = System.Drawing.Color.Transparent
        Me.btnmaximize.BackgroundImage = My.Resources.maximize_button
        Me.btnmaximize.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnmaximize.FlatAppearance.BorderSize = 0
        Me.btnmaximize.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnmaximize.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnmaximize.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnmaximize.ForeColor = System.Drawing.Color.Transparent
        Me.btnmaximize.Location = New System.Drawing.Point(789, 5)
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
        Me.btnminimize.BackgroundImage = My.Resources._2024895475923021781
        Me.btnminimize.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnminimize.FlatAppearance.BorderSize = 0
        Me.btnminimize.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnminimize.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnminimize.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnminimize.ForeColor = System.Drawing.Color.Transparent
        Me.btnminimize.Location = New System.Drawing.Point(768, 5)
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
        Me.btnclose.BackgroundImage = My.Resources.closebutton
        Me.btnclose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnclose.FlatAppearance.BorderSize = 0
        Me.btnclose.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnclose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnclose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnclose.ForeColor = System.Drawing.Color.Transparent
        Me.btnclose.Location = New System.Drawing.Point(812, 5)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(20, 18)
        Me.btnclose.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.btnclose, "Close")
        Me.btnclose.UseVisualStyleBackColor = False
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.PageCountMode = Microsoft.Reporting.WinForms.PageCountMode.Estimate
        Me.ReportViewer1.ShowProgress = False
        Me.ReportViewer1.Size = New System.Drawing.Size(838, 670)
        Me.ReportViewer1.TabIndex = 17
        Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        '
        'LogoBindingSource
        '
        Me.LogoBindingSource.DataMember = "Logo"
        Me.LogoBindingSource.DataSource = Me.InventoryManagerDataSet7
        '
        'InventoryManagerDataSet7
        '
        Me.InventoryManagerDataSet7.DataSetName = "InventoryManagerDataSet7"
        Me.InventoryManagerDataSet7.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LogoTableAdapter
        '
        Me.LogoTableAdapter.ClearBeforeFill = True
        '
        'SalesReport
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.Control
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
        Me.Name = "SalesReport"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sales Bill"
        Me.TransparencyKey = System.Drawing.Color.Red
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryManagerDataSet4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TempCommonBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryManagerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalesReportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalesReportBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalesReportBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryManagerDataSet5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryManagerDataSet7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SalesReportBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InventoryManagerDataSet As InventoryManager.InventoryManagerDataSet
    Friend WithEvents SalesReportTableAdapter As InventoryManager.InventoryManagerDataSetTableAdapters.SalesReportTableAdapter
    Friend WithEvents SalesReportBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents TempCommonBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TempCommonTableAdapter As InventoryManager.InventoryManagerDataSetTableAdapters.TempCommonTableAdapter
    Friend WithEvents SalesReportBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents InventoryManagerDataSet4 As InventoryManager.InventoryManagerDataSet4
    Friend WithEvents CompanyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CompanyTableAdapter As InventoryManager.InventoryManagerDataSet4TableAdapters.CompanyTableAdapter
    Friend WithEvents InvoiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InventoryManagerDataSet5 As InventoryManager.InventoryManagerDataSet5
    Friend WithEvents InvoiceTableAdapter As InventoryManager.InventoryManagerDataSet5TableAdapters.InvoiceTableAdapter
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnmaximize As System.Windows.Forms.Button
    Friend WithEvents btnminimize As System.Windows.Forms.Button
    Friend WithEvents btnclose As System.Windows.Forms.Button
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents LogoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InventoryManagerDataSet7 As InventoryManager.InventoryManagerDataSet7
    Friend WithEvents LogoTableAdapter As InventoryManager.InventoryManagerDataSet7TableAdapters.LogoTableAdapter
End Class
End Namespace
