Namespace Inventory_Manager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBankStatement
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbBanks = New System.Windows.Forms.ComboBox()
        Me.DbMasterDataSet7 = New Inventory_Manager.dbMasterDataSet7()
        Me.TblBanksBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblBanksTableAdapter = New Inventory_Manager.dbMasterDataSet7TableAdapters.tblBanksTableAdapter()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.bsRepBankStatement = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsRepBankStatement = New Inventory_Manager.dsRepBankStatement()
        Me.taRepBankStatement = New Inventory_Manager.dsRepBankStatementTableAdapters.tblInvPaymentsTableAdapter()
        Me.tblInvPaymentsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tblInvPaymentsTableAdapter = New Inventory_Manager.dsRepBankStatementTableAdapters.tblInvPaymentsTableAdapter()
        CType(Me.DbMasterDataSet7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblBanksBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsRepBankStatement, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsRepBankStatement, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblInvPaymentsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Teal
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(3, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(812, 30)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Select Bank / Account to Check Amounts Deposited"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbBanks
        '
        Me.cmbBanks.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBanks.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbBanks.FormattingEnabled = True
        Me.cmbBanks.Location = New System.Drawing.Point(7, 34)
        Me.cmbBanks.Name = "cmbBanks"
        Me.cmbBanks.Size = New System.Drawing.Size(440, 24)
        Me.cmbBanks.TabIndex = 1
        '
        'DbMasterDataSet7
        '
        Me.DbMasterDataSet7.DataSetName = "dbMasterDataSet7"
        Me.DbMasterDataSet7.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblBanksBindingSource
        '
        Me.TblBanksBindingSource.DataMember = "tblBanks"
        Me.TblBanksBindingSource.DataSource = Me.DbMasterDataSet7
        '
        'TblBanksTableAdapter
        '
        Me.TblBanksTableAdapter.ClearBeforeFill = True
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "dsRepBankStatement_tblInvPayments"
        ReportDataSource1.Value = Me.tblInvPaymentsBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Inventory_Manager.rptBanks.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(7, 65)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(807, 539)
        Me.ReportViewer1.TabIndex = 2
        '
        'bsRepBankStatement
        '
        Me.bsRepBankStatement.DataMember = "tblInvPayments"
        Me.bsRepBankStatement.DataSource = Me.DsRepBankStatement
        '
        'DsRepBankStatement
        '
        Me.DsRepBankStatement.DataSetName = "dsRepBankStatement"
        Me.DsRepBankStatement.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taRepBankStatement
        '
        Me.taRepBankStatement.ClearBeforeFill = True
        '
        'tblInvPaymentsBindingSource
        '
        Me.tblInvPaymentsBindingSource.DataMember = "tblInvPayments"
        Me.tblInvPaymentsBindingSource.DataSource = Me.DsRepBankStatement
        '
        'tblInvPaymentsTableAdapter
        '
        Me.tblInvPaymentsTableAdapter.ClearBeforeFill = True
        '
        'frmBankStatement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(819, 607)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.cmbBanks)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "frmBankStatement"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inventory Manager"
        CType(Me.DbMasterDataSet7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblBanksBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsRepBankStatement, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsRepBankStatement, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblInvPaymentsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbBanks As System.Windows.Forms.ComboBox
    Friend WithEvents DbMasterDataSet7 As Inventory_Manager.dbMasterDataSet7
    Friend WithEvents TblBanksBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblBanksTableAdapter As Inventory_Manager.dbMasterDataSet7TableAdapters.tblBanksTableAdapter
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents bsRepBankStatement As System.Windows.Forms.BindingSource
    Friend WithEvents DsRepBankStatement As Inventory_Manager.dsRepBankStatement
    Friend WithEvents taRepBankStatement As Inventory_Manager.dsRepBankStatementTableAdapters.tblInvPaymentsTableAdapter
    Friend WithEvents tblInvPaymentsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents tblInvPaymentsTableAdapter As Inventory_Manager.dsRepBankStatementTableAdapters.tblInvPaymentsTableAdapter

End Class
End Namespace
