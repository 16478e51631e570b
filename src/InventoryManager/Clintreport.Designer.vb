Namespace InventoryManager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Clintreport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Clintreport))
        Me.ClintReportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventoryManagerDataSet = New InventoryManager.InventoryManagerDataSet()
        Me.ClintReportBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClintReportTableAdapter = New InventoryManager.InventoryManagerDataSetTableAdapters.ClintReportTableAdapter()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.btnclose = New System.Windows.Forms.Button()
        Me.btnmaximize = New System.Windows.Forms.Button()
        Me.btnminimize = New System.Windows.Forms.Button()
        CType(Me.ClintReportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryManagerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClintReportBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ClintReportBindingSource
        '
        Me.ClintReportBindingSource.DataMember = "ClintReport"
        Me.ClintReportBindingSource.DataSource = Me.InventoryManagerDataSet
        '
        'InventoryManagerDataSet
        '
        Me.InventoryManagerDataSet.DataSetName = "InventoryManagerDataSet"
        Me.InventoryManagerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ClintReportBindingSource1
        '
        Me.ClintReportBindingSource1.DataMember = "ClintReport"
        Me.ClintReportBindingSource1.DataSource = Me.InventoryManagerDataSet
        '
        'ClintReportTableAdapter
        '
        Me.ClintReportTableAdapter.ClearBeforeFill = True
        '
        'ReportViewer1
        '
        Me.ReportViewer1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.ClintReportBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "InventoryManager.Clint Report.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ShowProgress = False
        Me.ReportViewer1.Size = New System.Drawing.Size(818, 571)
        Me.ReportViewer1.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.ReportViewer1, "Clint Report Layout")
        Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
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
        Me.btnclose.Location = New System.Drawing.Point(792, 4)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(20, 18)
        Me.btnclose.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.btnclose, "Close")
        Me.btnclose.UseVisualStyleBackColor = False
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
        Me.btnmaximize.Location = New System.Drawing.Point(769, 4)
        Me.btnmaximize.Name = "btnmaximize"
        Me.btnmaximize.Size = New System.Drawing.Size(20, 18)
        Me.btnmaximize.TabIndex = 13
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
        Me.btnminimize.Location = New System.Drawing.Point(747, 4)
        Me.btnminimize.Name = "btnminimize"
        Me.btnminimize.Size = New System.Drawing.Size(20, 18)
        Me.btnminimize.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.btnminimize, "Minimize")
        Me.btnminimize.UseVisualStyleBackColor = False
        '
        'Clintreport
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(818, 571)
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
        Me.MinimumSize = New System.Drawing.Size(818, 571)
        Me.Name = "Clintreport"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Client Report"
        CType(Me.ClintReportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryManagerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClintReportBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ClintReportBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InventoryManagerDataSet As InventoryManager.InventoryManagerDataSet
    Friend WithEvents ClintReportTableAdapter As InventoryManager.InventoryManagerDataSetTableAdapters.ClintReportTableAdapter
    Friend WithEvents ClintReportBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnclose As System.Windows.Forms.Button
    Friend WithEvents btnmaximize As System.Windows.Forms.Button
    Friend WithEvents btnminimize As System.Windows.Forms.Button
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
End Class
End Namespace
