Namespace Inventory_Manager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRepinvoice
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
        Me.DsRepInvoiceView = New Inventory_Manager.dsRepInvoiceView
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.bsRepInvoiceView = New System.Windows.Forms.BindingSource(Me.components)
        Me.taRepInvoiceView = New Inventory_Manager.dsRepInvoiceViewTableAdapters.tblInvoicesTableAdapter
        Me.tblInvoicesTableAdapter = New Inventory_Manager.dsRepInvoiceViewTableAdapters.tblInvoicesTableAdapter
        Me.bsGetCompanyInfoInv = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetCompanyInfoInv = New Inventory_Manager.dsGetCompanyInfoInv
        Me.taGetCompanyInfoInv = New Inventory_Manager.dsGetCompanyInfoInvTableAdapters.tblPreferencesTableAdapter
        Me.bsGetCPUInfoID = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetCPUInfoID = New Inventory_Manager.dsGetCPUInfoID
        Me.taGetCPUInfoID = New Inventory_Manager.dsGetCPUInfoIDTableAdapters.tblRegDataTableAdapter
        Me.bsGetBalance = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetBalance = New Inventory_Manager.dsGetBalance
        Me.taGetBalance = New Inventory_Manager.dsGetBalanceTableAdapters.tblCustomerTableAdapter
        Me.bsGetBalFromInvSumm = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetBalFromInvSumm = New Inventory_Manager.dsGetBalFromInvSumm
        Me.taGetBalFromInvSumm = New Inventory_Manager.dsGetBalFromInvSummTableAdapters.tblInvSummaryTableAdapter
        CType(Me.tblInvoicesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsRepInvoiceView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsRepInvoiceView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGetCompanyInfoInv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetCompanyInfoInv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGetCPUInfoID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetCPUInfoID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGetBalance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetBalance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGetBalFromInvSumm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetBalFromInvSumm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tblInvoicesBindingSource
        '
        Me.tblInvoicesBindingSource.DataMember = "tblInvoices"
        Me.tblInvoicesBindingSource.DataSource = Me.DsRepInvoiceView
        '
        'DsRepInvoiceView
        '
        Me.DsRepInvoiceView.DataSetName = "dsRepInvoiceView"
        Me.DsRepInvoiceView.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "dsRepInvoiceView_tblInvoices"
        ReportDataSource1.Value = Me.tblInvoicesBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Inventory_Manager.rptInvoiceView.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(737, 505)
        Me.ReportViewer1.TabIndex = 0
        '
        'bsRepInvoiceView
        '
        Me.bsRepInvoiceView.DataMember = "tblInvoices"
        Me.bsRepInvoiceView.DataSource = Me.DsRepInvoiceView
        '
        'taRepInvoiceView
        '
        Me.taRepInvoiceView.ClearBeforeFill = True
        '
        'tblInvoicesTableAdapter
        '
        Me.tblInvoicesTableAdapter.ClearBeforeFill = True
        '
        'bsGetCompanyInfoInv
        '
        Me.bsGetCompanyInfoInv.DataMember = "tblPreferences"
        Me.bsGetCompanyInfoInv.DataSource = Me.DsGetCompanyInfoInv
        '
        'DsGetCompanyInfoInv
        '
        Me.DsGetCompanyInfoInv.DataSetName = "dsGetCompanyInfoInv"
        Me.DsGetCompanyInfoInv.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetCompanyInfoInv
        '
        Me.taGetCompanyInfoInv.ClearBeforeFill = True
        '
        'bsGetCPUInfoID
        '
        Me.bsGetCPUInfoID.DataMember = "tblRegData"
        Me.bsGetCPUInfoID.DataSource = Me.DsGetCPUInfoID
        '
        'DsGetCPUInfoID
        '
        Me.DsGetCPUInfoID.DataSetName = "dsGetCPUInfoID"
        Me.DsGetCPUInfoID.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetCPUInfoID
        '
        Me.taGetCPUInfoID.ClearBeforeFill = True
        '
        'bsGetBalance
        '
        Me.bsGetBalance.DataMember = "tblCustomer"
        Me.bsGetBalance.DataSource = Me.DsGetBalance
        '
        'DsGetBalance
        '
        Me.DsGetBalance.DataSetName = "dsGetBalance"
        Me.DsGetBalance.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetBalance
        '
        Me.taGetBalance.ClearBeforeFill = True
        '
        'bsGetBalFromInvSumm
        '
        Me.bsGetBalFromInvSumm.DataMember = "tblInvSummary"
        Me.bsGetBalFromInvSumm.DataSource = Me.DsGetBalFromInvSumm
        '
        'DsGetBalFromInvSumm
        '
        Me.DsGetBalFromInvSumm.DataSetName = "dsGetBalFromInvSumm"
        Me.DsGetBalFromInvSumm.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetBalFromInvSumm
        '
        Me.taGetBalFromInvSumm.ClearBeforeFill = True
        '
        'frmRepinvoice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(737, 505)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "frmRepinvoice"
        Me.Text = "Inventory Manager"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.tblInvoicesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsRepInvoiceView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsRepInvoiceView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsGetCompanyInfoInv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetCompanyInfoInv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsGetCPUInfoID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetCPUInfoID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsGetBalance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetBalance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsGetBalFromInvSumm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetBalFromInvSumm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents bsRepInvoiceView As System.Windows.Forms.BindingSource
    Friend WithEvents DsRepInvoiceView As Inventory_Manager.dsRepInvoiceView
    Friend WithEvents taRepInvoiceView As Inventory_Manager.dsRepInvoiceViewTableAdapters.tblInvoicesTableAdapter
    Friend WithEvents tblInvoicesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents tblInvoicesTableAdapter As Inventory_Manager.dsRepInvoiceViewTableAdapters.tblInvoicesTableAdapter
    Friend WithEvents bsGetCompanyInfoInv As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetCompanyInfoInv As Inventory_Manager.dsGetCompanyInfoInv
    Friend WithEvents taGetCompanyInfoInv As Inventory_Manager.dsGetCompanyInfoInvTableAdapters.tblPreferencesTableAdapter
    Friend WithEvents bsGetCPUInfoID As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetCPUInfoID As Inventory_Manager.dsGetCPUInfoID
    Friend WithEvents taGetCPUInfoID As Inventory_Manager.dsGetCPUInfoIDTableAdapters.tblRegDataTableAdapter
    Friend WithEvents bsGetBalance As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetBalance As Inventory_Manager.dsGetBalance
    Friend WithEvents taGetBalance As Inventory_Manager.dsGetBalanceTableAdapters.tblCustomerTableAdapter
    Friend WithEvents bsGetBalFromInvSumm As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetBalFromInvSumm As Inventory_Manager.dsGetBalFromInvSumm
    Friend WithEvents taGetBalFromInvSumm As Inventory_Manager.dsGetBalFromInvSummTableAdapters.tblInvSummaryTableAdapter
End Class
End Namespace
