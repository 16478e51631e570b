Namespace Inventory_Manager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInvoiceRetailView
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
        Me.bsRepInvRetail = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsRepInvRetail = New Inventory_Manager.dsRepInvRetail
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.taRepInvRetail = New Inventory_Manager.dsRepInvRetailTableAdapters.tblInvoicesTableAdapter
        Me.bsGetCompanyInfoInv = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetCompanyInfoInv = New Inventory_Manager.dsGetCompanyInfoInv
        Me.taGetCompanyInfoInv = New Inventory_Manager.dsGetCompanyInfoInvTableAdapters.tblPreferencesTableAdapter
        CType(Me.bsRepInvRetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsRepInvRetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGetCompanyInfoInv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetCompanyInfoInv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bsRepInvRetail
        '
        Me.bsRepInvRetail.DataMember = "tblInvoices"
        Me.bsRepInvRetail.DataSource = Me.DsRepInvRetail
        '
        'DsRepInvRetail
        '
        Me.DsRepInvRetail.DataSetName = "dsRepInvRetail"
        Me.DsRepInvRetail.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "dsRepInvRetail_tblInvoices"
        ReportDataSource1.Value = Me.bsRepInvRetail
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Inventory_Manager.rptInvoiceRetail.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(737, 505)
        Me.ReportViewer1.TabIndex = 0
        '
        'taRepInvRetail
        '
        Me.taRepInvRetail.ClearBeforeFill = True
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
        'frmInvoiceRetailView
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(737, 505)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "frmInvoiceRetailView"
        Me.Text = "Inventory Manager"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.bsRepInvRetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsRepInvRetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsGetCompanyInfoInv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetCompanyInfoInv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents bsRepInvRetail As System.Windows.Forms.BindingSource
    Friend WithEvents DsRepInvRetail As Inventory_Manager.dsRepInvRetail
    Friend WithEvents taRepInvRetail As Inventory_Manager.dsRepInvRetailTableAdapters.tblInvoicesTableAdapter
    Friend WithEvents bsGetCompanyInfoInv As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetCompanyInfoInv As Inventory_Manager.dsGetCompanyInfoInv
    Friend WithEvents taGetCompanyInfoInv As Inventory_Manager.dsGetCompanyInfoInvTableAdapters.tblPreferencesTableAdapter
End Class
End Namespace
