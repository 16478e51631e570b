Namespace Inventory_Manager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProductHistoryByPO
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
        Me.tblGoodsInBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetDataForGrid = New Inventory_Manager.dsGetDataForGrid
        Me.cmbPONo = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblDated = New System.Windows.Forms.Label
        Me.bsGetAllPONo = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetAllPONo = New Inventory_Manager.dsGetAllPONo
        Me.taGetAllPONo = New Inventory_Manager.dsGetAllPONoTableAdapters.tblPOSummaryTableAdapter
        Me.bsGetDataForGrid = New System.Windows.Forms.BindingSource(Me.components)
        Me.taGetDataForGrid = New Inventory_Manager.dsGetDataForGridTableAdapters.tblGoodsInTableAdapter
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.tblGoodsInTableAdapter = New Inventory_Manager.dsGetDataForGridTableAdapters.tblGoodsInTableAdapter
        CType(Me.tblGoodsInBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetDataForGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGetAllPONo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetAllPONo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGetDataForGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tblGoodsInBindingSource
        '
        Me.tblGoodsInBindingSource.DataMember = "tblGoodsIn"
        Me.tblGoodsInBindingSource.DataSource = Me.DsGetDataForGrid
        '
        'DsGetDataForGrid
        '
        Me.DsGetDataForGrid.DataSetName = "dsGetDataForGrid"
        Me.DsGetDataForGrid.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cmbPONo
        '
        Me.cmbPONo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPONo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbPONo.FormattingEnabled = True
        Me.cmbPONo.Location = New System.Drawing.Point(112, 9)
        Me.cmbPONo.Name = "cmbPONo"
        Me.cmbPONo.Size = New System.Drawing.Size(419, 24)
        Me.cmbPONo.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(9, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(97, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Select PO No."
        '
        'lblDated
        '
        Me.lblDated.BackColor = System.Drawing.Color.Black
        Me.lblDated.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDated.ForeColor = System.Drawing.Color.White
        Me.lblDated.Location = New System.Drawing.Point(537, 9)
        Me.lblDated.Name = "lblDated"
        Me.lblDated.Size = New System.Drawing.Size(257, 24)
        Me.lblDated.TabIndex = 3
        Me.lblDated.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'bsGetAllPONo
        '
        Me.bsGetAllPONo.DataMember = "tblPOSummary"
        Me.bsGetAllPONo.DataSource = Me.DsGetAllPONo
        '
        'DsGetAllPONo
        '
        Me.DsGetAllPONo.DataSetName = "dsGetAllPONo"
        Me.DsGetAllPONo.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetAllPONo
        '
        Me.taGetAllPONo.ClearBeforeFill = True
        '
        'bsGetDataForGrid
        '
        Me.bsGetDataForGrid.DataMember = "tblGoodsIn"
        Me.bsGetDataForGrid.DataSource = Me.DsGetDataForGrid
        '
        'taGetDataForGrid
        '
        Me.taGetDataForGrid.ClearBeforeFill = True
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "dsGetDataForGrid_tblGoodsIn"
        ReportDataSource1.Value = Me.tblGoodsInBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Inventory_Manager.rptGoodsByPONo.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(12, 42)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(782, 678)
        Me.ReportViewer1.TabIndex = 4
        '
        'tblGoodsInTableAdapter
        '
        Me.tblGoodsInTableAdapter.ClearBeforeFill = True
        '
        'frmProductHistoryByPO
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(802, 724)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.lblDated)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbPONo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmProductHistoryByPO"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inventory Manager"
        CType(Me.tblGoodsInBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetDataForGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsGetAllPONo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetAllPONo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsGetDataForGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmbPONo As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblDated As System.Windows.Forms.Label
    Friend WithEvents bsGetAllPONo As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetAllPONo As Inventory_Manager.dsGetAllPONo
    Friend WithEvents taGetAllPONo As Inventory_Manager.dsGetAllPONoTableAdapters.tblPOSummaryTableAdapter
    Friend WithEvents bsGetDataForGrid As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetDataForGrid As Inventory_Manager.dsGetDataForGrid
    Friend WithEvents taGetDataForGrid As Inventory_Manager.dsGetDataForGridTableAdapters.tblGoodsInTableAdapter
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents tblGoodsInBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents tblGoodsInTableAdapter As Inventory_Manager.dsGetDataForGridTableAdapters.tblGoodsInTableAdapter
End Class
End Namespace
