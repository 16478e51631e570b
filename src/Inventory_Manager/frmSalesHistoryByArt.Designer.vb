Namespace Inventory_Manager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSalesHistoryByArt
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
        Me.tblInvoicesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetArtDataSales = New Inventory_Manager.dsGetArtDataSales
        Me.cmbArticleNo = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblDesc = New System.Windows.Forms.Label
        Me.bsLoadComboSales = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsLoadComboSales = New Inventory_Manager.dsLoadComboSales
        Me.taLoadComboSales = New Inventory_Manager.dsLoadComboSalesTableAdapters.tblArticlesTableAdapter
        Me.taGetArtDataSales = New Inventory_Manager.dsGetArtDataSalesTableAdapters.tblInvoicesTableAdapter
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        CType(Me.tblInvoicesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetArtDataSales, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsLoadComboSales, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsLoadComboSales, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tblInvoicesBindingSource
        '
        Me.tblInvoicesBindingSource.DataMember = "tblInvoices"
        Me.tblInvoicesBindingSource.DataSource = Me.DsGetArtDataSales
        '
        'DsGetArtDataSales
        '
        Me.DsGetArtDataSales.DataSetName = "dsGetArtDataSales"
        Me.DsGetArtDataSales.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cmbArticleNo
        '
        Me.cmbArticleNo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbArticleNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbArticleNo.FormattingEnabled = True
        Me.cmbArticleNo.Location = New System.Drawing.Point(112, 9)
        Me.cmbArticleNo.Name = "cmbArticleNo"
        Me.cmbArticleNo.Size = New System.Drawing.Size(300, 24)
        Me.cmbArticleNo.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(9, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(97, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Select Product"
        '
        'lblDesc
        '
        Me.lblDesc.BackColor = System.Drawing.Color.Black
        Me.lblDesc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDesc.ForeColor = System.Drawing.Color.White
        Me.lblDesc.Location = New System.Drawing.Point(418, 9)
        Me.lblDesc.Name = "lblDesc"
        Me.lblDesc.Size = New System.Drawing.Size(376, 24)
        Me.lblDesc.TabIndex = 3
        Me.lblDesc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'bsLoadComboSales
        '
        Me.bsLoadComboSales.DataMember = "tblArticles"
        Me.bsLoadComboSales.DataSource = Me.DsLoadComboSales
        '
        'DsLoadComboSales
        '
        Me.DsLoadComboSales.DataSetName = "dsLoadComboSales"
        Me.DsLoadComboSales.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taLoadComboSales
        '
        Me.taLoadComboSales.ClearBeforeFill = True
        '
        'taGetArtDataSales
        '
        Me.taGetArtDataSales.ClearBeforeFill = True
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "dsGetArtDataSales_tblInvoices"
        ReportDataSource1.Value = Me.tblInvoicesBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Inventory_Manager.rptSalesHistoryByArt.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(12, 42)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(782, 678)
        Me.ReportViewer1.TabIndex = 4
        '
        'frmSalesHistoryByArt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(802, 724)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.lblDesc)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbArticleNo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmSalesHistoryByArt"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inventory Manager - Sales History"
        CType(Me.tblInvoicesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetArtDataSales, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsLoadComboSales, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsLoadComboSales, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmbArticleNo As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblDesc As System.Windows.Forms.Label
    Friend WithEvents bsLoadComboSales As System.Windows.Forms.BindingSource
    Friend WithEvents DsLoadComboSales As Inventory_Manager.dsLoadComboSales
    Friend WithEvents taLoadComboSales As Inventory_Manager.dsLoadComboSalesTableAdapters.tblArticlesTableAdapter
    Friend WithEvents DsGetArtDataSales As Inventory_Manager.dsGetArtDataSales
    Friend WithEvents taGetArtDataSales As Inventory_Manager.dsGetArtDataSalesTableAdapters.tblInvoicesTableAdapter
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents tblInvoicesBindingSource As System.Windows.Forms.BindingSource
End Class
End Namespace
