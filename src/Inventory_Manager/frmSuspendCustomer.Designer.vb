Namespace Inventory_Manager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSuspendCustomer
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.dgvSuspendCustomers = New System.Windows.Forms.DataGridView()
        Me.BuyerID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Address = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PhoneNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.chkSuspend = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.cmdSuspendSelected = New System.Windows.Forms.Button()
        Me.bsGetCustomers = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetCustomers = New Inventory_Manager.dsGetCustomers()
        Me.taGetCustomers = New Inventory_Manager.dsGetCustomersTableAdapters.tblCustomerTableAdapter()
        CType(Me.dgvSuspendCustomers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGetCustomers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetCustomers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvSuspendCustomers
        '
        Me.dgvSuspendCustomers.AllowUserToAddRows = False
        Me.dgvSuspendCustomers.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dgvSuspendCustomers.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvSuspendCustomers.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvSuspendCustomers.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSuspendCustomers.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BuyerID, Me.Address, Me.PhoneNo, Me.chkSuspend})
        Me.dgvSuspendCustomers.Location = New System.Drawing.Point(-3, 0)
        Me.dgvSuspendCustomers.Name = "dgvSuspendCustomers"
        Me.dgvSuspendCustomers.RowHeadersWidth = 25
        Me.dgvSuspendCustomers.Size = New System.Drawing.Size(770, 416)
        Me.dgvSuspendCustomers.TabIndex = 2
        '
        'BuyerID
        '
        Me.BuyerID.HeaderText = "Buyer ID"
        Me.BuyerID.Name = "BuyerID"
        Me.BuyerID.ReadOnly = True
        Me.BuyerID.Width = 150
        '
        'Address
        '
        Me.Address.HeaderText = "Address"
        Me.Address.Name = "Address"
        Me.Address.ReadOnly = True
        Me.Address.Width = 350
        '
        'PhoneNo
        '
        Me.PhoneNo.HeaderText = "PhoneNo"
        Me.PhoneNo.Name = "PhoneNo"
        Me.PhoneNo.ReadOnly = True
        '
        'chkSuspend
        '
        Me.chkSuspend.HeaderText = "Suspend"
        Me.chkSuspend.Name = "chkSuspend"
        '
        'cmdSuspendSelected
        '
        Me.cmdSuspendSelected.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSuspendSelected.Location = New System.Drawing.Point(503, 422)
        Me.cmdSuspendSelected.Name = "cmdSuspendSelected"
        Me.cmdSuspendSelected.Size = New System.Drawing.Size(264, 25)
        Me.cmdSuspendSelected.TabIndex = 3
        Me.cmdSuspendSelected.Text = "Suspend Trading With Selected Buyers"
        Me.cmdSuspendSelected.UseVisualStyleBackColor = True
        '
        'bsGetCustomers
        '
        Me.bsGetCustomers.DataMember = "tblCustomer"
        Me.bsGetCustomers.DataSource = Me.DsGetCustomers
        '
        'DsGetCustomers
        '
        Me.DsGetCustomers.DataSetName = "dsGetCustomers"
        Me.DsGetCustomers.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetCustomers
        '
        Me.taGetCustomers.ClearBeforeFill = True
        '
        'frmSuspendCustomer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(767, 448)
        Me.Controls.Add(Me.dgvSuspendCustomers)
        Me.Controls.Add(Me.cmdSuspendSelected)
        Me.Name = "frmSuspendCustomer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inventory Manager"
        CType(Me.dgvSuspendCustomers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsGetCustomers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetCustomers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgvSuspendCustomers As System.Windows.Forms.DataGridView
    Friend WithEvents cmdSuspendSelected As System.Windows.Forms.Button
    Friend WithEvents bsGetCustomers As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetCustomers As Inventory_Manager.dsGetCustomers
    Friend WithEvents taGetCustomers As Inventory_Manager.dsGetCustomersTableAdapters.tblCustomerTableAdapter
    Friend WithEvents BuyerID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Address As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PhoneNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents chkSuspend As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
End Namespace
