Namespace Inventory_Manager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStockBalances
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
        Me.bsGetStockValue = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetStockValue = New Inventory_Manager.dsGetStockValue()
        Me.tblStockValueBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsRepStockValue = New Inventory_Manager.dsRepStockValue()
        Me.taGetStockValue = New Inventory_Manager.dsGetStockValueTableAdapters.tblArticlesTableAdapter()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.bsRepStockValue = New System.Windows.Forms.BindingSource(Me.components)
        Me.taRepStockValue = New Inventory_Manager.dsRepStockValueTableAdapters.tblStockValueTableAdapter()
        Me.tblArticlesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tblArticlesTableAdapter = New Inventory_Manager.dsGetStockValueTableAdapters.tblArticlesTableAdapter()
        Me.tblStockValueTableAdapter = New Inventory_Manager.dsRepStockValueTableAdapters.tblStockValueTableAdapter()
        CType(Me.bsGetStockValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetStockValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblStockValueBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsRepStockValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsRepStockValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblArticlesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bsGetStockValue
        '
        Me.bsGetStockValue.DataMember = "tblArticles"
        Me.bsGetStockValue.DataSource = Me.DsGetStockValue
        '
        'DsGetStockValue
        '
        Me.DsGetStockValue.DataSetName = "dsGetStockValue"
        Me.DsGetStockValue.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tblStockValueBindingSource
        '
        Me.tblStockValueBindingSource.DataMember = "tblStockValue"
        Me.tblStockValueBindingSource.DataSource = Me.DsRepStockValue
        '
        'DsRepStockValue
        '
        Me.DsRepStockValue.DataSetName = "dsRepStockValue"
        Me.DsRepStockValue.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetStockValue
        '
        Me.taGetStockValue.ClearBeforeFill = True
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "dsGetStockValue_tblArticles"
        ReportDataSource1.Value = Me.bsGetStockValue
        ReportDataSource2.Name = "dsRepStockValue_tblStockValue"
        ReportDataSource2.Value = Me.tblStockValueBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Inventory_Manager.rptStockStatus.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(880, 533)
        Me.ReportViewer1.TabIndex = 0
        '
        'bsRepStockValue
        '
        Me.bsRepStockValue.DataMember = "tblStockValue"
        Me.bsRepStockValue.DataSource = Me.DsRepStockValue
        '
        'taRepStockValue
        '
        Me.taRepStockValue.ClearBeforeFill = True
        '
        'tblArticlesBindingSource
        '
        Me.tblArticlesBindingSource.DataMember = "tblArticles"
        Me.tblArticlesBindingSource.DataSource = Me.DsGetStockValue
        '
        'tblArticlesTableAdapter
        '
        Me.tblArticlesTableAdapter.ClearBeforeFill = True
        '
        'tblStockValueTableAdapter
        '
        Me.tblStockValueTableAdapter.ClearBeforeFill = True
        '
        'frmStockBalances
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(880, 533)
        Me.Controls.Add(Me.ReportViewer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmStockBalances"
        Me.Text = "Inventory Manager"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.bsGetStockValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetStockValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblStockValueBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsRepStockValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsRepStockValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblArticlesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents bsGetStockValue As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetStockValue As Inventory_Manager.dsGetStockValue
    Friend WithEvents taGetStockValue As Inventory_Manager.dsGetStockValueTableAdapters.tblArticlesTableAdapter
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents bsRepStockValue As System.Windows.Forms.BindingSource
    Friend WithEvents DsRepStockValue As Inventory_Manager.dsRepStockValue
    Friend WithEvents taRepStockValue As Inventory_Manager.dsRepStockValueTableAdapters.tblStockValueTableAdapter
    Friend WithEvents tblArticlesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents tblStockValueBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents tblArticlesTableAdapter As Inventory_Manager.dsGetStockValueTableAdapters.tblArticlesTableAdapter
    Friend WithEvents tblStockValueTableAdapter As Inventory_Manager.dsRepStockValueTableAdapters.tblStockValueTableAdapter
End Class
End Namespace
