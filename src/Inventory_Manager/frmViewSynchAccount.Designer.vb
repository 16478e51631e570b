Namespace Inventory_Manager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmViewSynchAccount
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
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbAccount = New System.Windows.Forms.ComboBox
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.dgvSync = New System.Windows.Forms.DataGridView
        Me.InvNo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Dated = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.InvValue = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BalanceRA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PONo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PODated = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.POValue = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BalancePA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lblRA = New System.Windows.Forms.Label
        Me.lblPA = New System.Windows.Forms.Label
        Me.lblFinal = New System.Windows.Forms.Label
        Me.DsGetCustomersSync = New Inventory_Manager.dsGetCustomersSync
        Me.taGetCustomersSync = New Inventory_Manager.dsGetCustomersSyncTableAdapters.tblCustomerTableAdapter
        Me.DsGotPaidSync = New Inventory_Manager.dsGotPaidSync
        Me.taGotPaidSync = New Inventory_Manager.dsGotPaidSyncTableAdapters.tblInvPaymentsTableAdapter
        Me.DsPaymentsMadeSync = New Inventory_Manager.dsPaymentsMadeSync
        Me.taPaymentsMadeSync = New Inventory_Manager.dsPaymentsMadeSyncTableAdapters.tblPaymentsMadeTableAdapter
        Me.DsRepSyncAcc = New Inventory_Manager.dsRepSyncAcc
        Me.taRepSyncAcc = New Inventory_Manager.dsRepSyncAccTableAdapters.tblSyncAccountTableAdapter
        CType(Me.dgvSync, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetCustomersSync, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGotPaidSync, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPaymentsMadeSync, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsRepSyncAcc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Size = New System.Drawing.Size(760, 36)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Synchronized Account"
        Me.Label3.BackColor = System.Drawing.Color.Black
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label3.Name = "Label3"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 44)
        Me.Label1.Size = New System.Drawing.Size(110, 18)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Select Account"
        Me.Label1.Name = "Label1"
        '
        'cmbAccount
        '
        Me.cmbAccount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbAccount.FormattingEnabled = True
        Me.cmbAccount.Location = New System.Drawing.Point(120, 41)
        Me.cmbAccount.Size = New System.Drawing.Size(400, 24)
        Me.cmbAccount.TabIndex = 2
        Me.cmbAccount.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAccount.Name = "cmbAccount"
        '
        'cmdPrint
        '
        Me.cmdPrint.Location = New System.Drawing.Point(640, 41)
        Me.cmdPrint.Size = New System.Drawing.Size(101, 24)
        Me.cmdPrint.TabIndex = 3
        Me.cmdPrint.Text = "Print"
        Me.cmdPrint.UseVisualStyleBackColor = True
        Me.cmdPrint.Enabled = False
        Me.cmdPrint.Name = "cmdPrint"
        '
        'dgvSync
        '
        Me.dgvSync.AllowUserToAddRows = False
        Me.dgvSync.AllowUserToDeleteRows = False
        Me.dgvSync.BackgroundColor = System.Drawing.SystemColors.Info
        Me.dgvSync.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSync.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.InvNo, Me.Dated, Me.InvValue, Me.BalanceRA, Me.PONo, Me.PODated, Me.POValue, Me.BalancePA})
        Me.dgvSync.Location = New System.Drawing.Point(7, 72)
        Me.dgvSync.MultiSelect = False
        Me.dgvSync.ReadOnly = True
        Me.dgvSync.RowHeadersWidth = 25
        Me.dgvSync.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvSync.Size = New System.Drawing.Size(746, 450)
        Me.dgvSync.TabIndex = 4
        Me.dgvSync.Name = "dgvSync"
        '
        'InvNo
        '
        Me.InvNo.HeaderText = "Invoice No."
        Me.InvNo.ReadOnly = True
        Me.InvNo.Width = 95
        Me.InvNo.Name = "InvNo"
        '
        'Dated
        '
        Me.Dated.HeaderText = "Dated"
        Me.Dated.ReadOnly = True
        Me.Dated.Width = 90
        Me.Dated.Name = "Dated"
        '
        'InvValue
        '
        Me.InvValue.HeaderText = "Inv. Value"
        Me.InvValue.ReadOnly = True
        Me.InvValue.Width = 85
        Me.InvValue.Name = "InvValue"
        '
        'BalanceRA
        '
        Me.BalanceRA.HeaderText = "Receivable"
        Me.BalanceRA.ReadOnly = True
        Me.BalanceRA.Width = 85
        Me.BalanceRA.Name = "BalanceRA"
        '
        'PONo
        '
        Me.PONo.HeaderText = "PO No."
        Me.PONo.ReadOnly = True
        Me.PONo.Width = 95
        Me.PONo.Name = "PONo"
        '
        'PODated
        '
        Me.PODated.HeaderText = "PO Dated"
        Me.PODated.ReadOnly = True
        Me.PODated.Width = 90
        Me.PODated.Name = "PODated"
        '
        'POValue
        '
        Me.POValue.HeaderText = "PO Value"
        Me.POValue.ReadOnly = True
        Me.POValue.Width = 85
        Me.POValue.Name = "POValue"
        '
        'BalancePA
        '
        Me.BalancePA.HeaderText = "Payable"
        Me.BalancePA.ReadOnly = True
        Me.BalancePA.Width = 85
        Me.BalancePA.Name = "BalancePA"
        '
        'lblRA
        '
        Me.lblRA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRA.Location = New System.Drawing.Point(7, 530)
        Me.lblRA.Size = New System.Drawing.Size(240, 24)
        Me.lblRA.TabIndex = 5
        Me.lblRA.Text = "Receivable:"
        Me.lblRA.Name = "lblRA"
        '
        'lblPA
        '
        Me.lblPA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPA.Location = New System.Drawing.Point(253, 530)
        Me.lblPA.Size = New System.Drawing.Size(240, 24)
        Me.lblPA.TabIndex = 6
        Me.lblPA.Text = "Payable:"
        Me.lblPA.Name = "lblPA"
        '
        'lblFinal
        '
        Me.lblFinal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFinal.Location = New System.Drawing.Point(499, 530)
        Me.lblFinal.Size = New System.Drawing.Size(254, 24)
        Me.lblFinal.TabIndex = 7
        Me.lblFinal.Text = "Net Balance:"
        Me.lblFinal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFinal.Name = "lblFinal"
        '
        'DsGetCustomersSync
        '
        Me.DsGetCustomersSync.DataSetName = "dsGetCustomersSync"
        Me.DsGetCustomersSync.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetCustomersSync
        '
        Me.taGetCustomersSync.ClearBeforeFill = True
        '
        'DsGotPaidSync
        '
        Me.DsGotPaidSync.DataSetName = "dsGotPaidSync"
        Me.DsGotPaidSync.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGotPaidSync
        '
        Me.taGotPaidSync.ClearBeforeFill = True
        '
        'DsPaymentsMadeSync
        '
        Me.DsPaymentsMadeSync.DataSetName = "dsPaymentsMadeSync"
        Me.DsPaymentsMadeSync.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taPaymentsMadeSync
        '
        Me.taPaymentsMadeSync.ClearBeforeFill = True
        '
        'DsRepSyncAcc
        '
        Me.DsRepSyncAcc.DataSetName = "dsRepSyncAcc"
        Me.DsRepSyncAcc.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taRepSyncAcc
        '
        Me.taRepSyncAcc.ClearBeforeFill = True
        '
        'frmViewSynchAccount
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 560)
        Me.Text = "Inventory Manager - Synchronized Account"
        Me.Controls.Add(Me.lblFinal)
        Me.Controls.Add(Me.lblPA)
        Me.Controls.Add(Me.lblRA)
        Me.Controls.Add(Me.dgvSync)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cmbAccount)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmViewSynchAccount"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.dgvSync, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetCustomersSync, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGotPaidSync, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPaymentsMadeSync, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsRepSyncAcc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbAccount As System.Windows.Forms.ComboBox
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents dgvSync As System.Windows.Forms.DataGridView
    Friend WithEvents InvNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dated As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InvValue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BalanceRA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PONo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PODated As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents POValue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BalancePA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblRA As System.Windows.Forms.Label
    Friend WithEvents lblPA As System.Windows.Forms.Label
    Friend WithEvents lblFinal As System.Windows.Forms.Label
    Friend WithEvents DsGetCustomersSync As Inventory_Manager.dsGetCustomersSync
    Friend WithEvents taGetCustomersSync As Inventory_Manager.dsGetCustomersSyncTableAdapters.tblCustomerTableAdapter
    Friend WithEvents DsGotPaidSync As Inventory_Manager.dsGotPaidSync
    Friend WithEvents taGotPaidSync As Inventory_Manager.dsGotPaidSyncTableAdapters.tblInvPaymentsTableAdapter
    Friend WithEvents DsPaymentsMadeSync As Inventory_Manager.dsPaymentsMadeSync
    Friend WithEvents taPaymentsMadeSync As Inventory_Manager.dsPaymentsMadeSyncTableAdapters.tblPaymentsMadeTableAdapter
    Friend WithEvents DsRepSyncAcc As Inventory_Manager.dsRepSyncAcc
    Friend WithEvents taRepSyncAcc As Inventory_Manager.dsRepSyncAccTableAdapters.tblSyncAccountTableAdapter
End Class
End Namespace
