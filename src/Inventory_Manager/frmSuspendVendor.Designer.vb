Namespace Inventory_Manager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSuspendVendor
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
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.dgvSuspendVendor = New System.Windows.Forms.DataGridView()
        Me.VendorID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Address = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PhoneNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.chkSuspend = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.cmdSuspendSelected = New System.Windows.Forms.Button()
        Me.bsSusVendors = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsSuspendVendor = New Inventory_Manager.dsSuspendVendor()
        Me.taSuspendVendor = New Inventory_Manager.dsSuspendVendorTableAdapters.tblVendorsTableAdapter()
        CType(Me.dgvSuspendVendor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsSusVendors, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSuspendVendor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvSuspendVendor
        '
        Me.dgvSuspendVendor.AllowUserToAddRows = False
        Me.dgvSuspendVendor.AllowUserToDeleteRows = False
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dgvSuspendVendor.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.dgvSuspendVendor.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvSuspendVendor.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSuspendVendor.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.VendorID, Me.Address, Me.PhoneNo, Me.chkSuspend})
        Me.dgvSuspendVendor.Location = New System.Drawing.Point(0, 0)
        Me.dgvSuspendVendor.Name = "dgvSuspendVendor"
        Me.dgvSuspendVendor.RowHeadersWidth = 25
        Me.dgvSuspendVendor.Size = New System.Drawing.Size(770, 416)
        Me.dgvSuspendVendor.TabIndex = 0
        '
        'VendorID
        '
        Me.VendorID.HeaderText = "Vendor ID"
        Me.VendorID.Name = "VendorID"
        Me.VendorID.ReadOnly = True
        Me.VendorID.Width = 150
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
        Me.cmdSuspendSelected.Location = New System.Drawing.Point(506, 422)
        Me.cmdSuspendSelected.Name = "cmdSuspendSelected"
        Me.cmdSuspendSelected.Size = New System.Drawing.Size(264, 25)
        Me.cmdSuspendSelected.TabIndex = 1
        Me.cmdSuspendSelected.Text = "Suspend Trading With Selected Vendors"
        Me.cmdSuspendSelected.UseVisualStyleBackColor = True
        '
        'bsSusVendors
        '
        Me.bsSusVendors.DataMember = "tblVendors"
        Me.bsSusVendors.DataSource = Me.DsSuspendVendor
        '
        'DsSuspendVendor
        '
        Me.DsSuspendVendor.DataSetName = "dsSuspendVendor"
        Me.DsSuspendVendor.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taSuspendVendor
        '
        Me.taSuspendVendor.ClearBeforeFill = True
        '
        'frmSuspendVendor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(770, 448)
        Me.Controls.Add(Me.cmdSuspendSelected)
        Me.Controls.Add(Me.dgvSuspendVendor)
        Me.MaximizeBox = False
        Me.Name = "frmSuspendVendor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inventory Manager"
        CType(Me.dgvSuspendVendor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsSusVendors, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSuspendVendor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgvSuspendVendor As System.Windows.Forms.DataGridView
    Friend WithEvents cmdSuspendSelected As System.Windows.Forms.Button
    Friend WithEvents bsSusVendors As System.Windows.Forms.BindingSource
    Friend WithEvents DsSuspendVendor As Inventory_Manager.dsSuspendVendor
    Friend WithEvents taSuspendVendor As Inventory_Manager.dsSuspendVendorTableAdapters.tblVendorsTableAdapter
    Friend WithEvents VendorID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Address As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PhoneNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents chkSuspend As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
End Namespace
