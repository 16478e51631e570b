Namespace Inventory_Manager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDeleteUser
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDeleteUser))
        Me.bsLoadComboDel = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsLoadComboDel = New Inventory_Manager.dsLoadComboDel
        Me.taLoadComboDel = New Inventory_Manager.dsLoadComboDelTableAdapters.tblLoginDataTableAdapter
        Me.cmbDeleteUser = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdDelete = New System.Windows.Forms.Button
        Me.bsDelUser = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsDelUser = New Inventory_Manager.dsDelUser
        Me.taDelUser = New Inventory_Manager.dsDelUserTableAdapters.tblLoginDataTableAdapter
        Me.lblShow = New System.Windows.Forms.Label
        CType(Me.bsLoadComboDel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsLoadComboDel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsDelUser, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsDelUser, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bsLoadComboDel
        '
        Me.bsLoadComboDel.DataMember = "tblLoginData"
        Me.bsLoadComboDel.DataSource = Me.DsLoadComboDel
        '
        'DsLoadComboDel
        '
        Me.DsLoadComboDel.DataSetName = "dsLoadComboDel"
        Me.DsLoadComboDel.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taLoadComboDel
        '
        Me.taLoadComboDel.ClearBeforeFill = True
        '
        'cmbDeleteUser
        '
        Me.cmbDeleteUser.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDeleteUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbDeleteUser.FormattingEnabled = True
        Me.cmbDeleteUser.Location = New System.Drawing.Point(161, 9)
        Me.cmbDeleteUser.Name = "cmbDeleteUser"
        Me.cmbDeleteUser.Size = New System.Drawing.Size(383, 24)
        Me.cmbDeleteUser.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(145, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Select name to delete"
        '
        'cmdDelete
        '
        Me.cmdDelete.Image = CType(resources.GetObject("cmdDelete.Image"), System.Drawing.Image)
        Me.cmdDelete.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDelete.Location = New System.Drawing.Point(474, 43)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(69, 60)
        Me.cmdDelete.TabIndex = 2
        Me.cmdDelete.Text = "Delete"
        Me.cmdDelete.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDelete.UseVisualStyleBackColor = True
        '
        'bsDelUser
        '
        Me.bsDelUser.DataMember = "tblLoginData"
        Me.bsDelUser.DataSource = Me.DsDelUser
        '
        'DsDelUser
        '
        Me.DsDelUser.DataSetName = "dsDelUser"
        Me.DsDelUser.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taDelUser
        '
        Me.taDelUser.ClearBeforeFill = True
        '
        'lblShow
        '
        Me.lblShow.AutoSize = True
        Me.lblShow.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShow.ForeColor = System.Drawing.Color.Maroon
        Me.lblShow.Location = New System.Drawing.Point(12, 84)
        Me.lblShow.Name = "lblShow"
        Me.lblShow.Size = New System.Drawing.Size(114, 17)
        Me.lblShow.TabIndex = 3
        Me.lblShow.Text = "Record Deleted !"
        Me.lblShow.Visible = False
        '
        'frmDeleteUser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(550, 103)
        Me.Controls.Add(Me.lblShow)
        Me.Controls.Add(Me.cmdDelete)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbDeleteUser)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmDeleteUser"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inventory Manager"
        CType(Me.bsLoadComboDel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsLoadComboDel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsDelUser, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsDelUser, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bsLoadComboDel As System.Windows.Forms.BindingSource
    Friend WithEvents DsLoadComboDel As Inventory_Manager.dsLoadComboDel
    Friend WithEvents taLoadComboDel As Inventory_Manager.dsLoadComboDelTableAdapters.tblLoginDataTableAdapter
    Friend WithEvents cmbDeleteUser As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdDelete As System.Windows.Forms.Button
    Friend WithEvents bsDelUser As System.Windows.Forms.BindingSource
    Friend WithEvents DsDelUser As Inventory_Manager.dsDelUser
    Friend WithEvents taDelUser As Inventory_Manager.dsDelUserTableAdapters.tblLoginDataTableAdapter
    Friend WithEvents lblShow As System.Windows.Forms.Label
End Class
End Namespace
