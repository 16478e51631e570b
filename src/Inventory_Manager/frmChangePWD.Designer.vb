Namespace Inventory_Manager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmChangePWD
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbUsers = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtNPWD = New System.Windows.Forms.TextBox
        Me.txtRPWD = New System.Windows.Forms.TextBox
        Me.cmdRecord = New System.Windows.Forms.Button
        Me.bsChangePWD = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsChangePWD = New Inventory_Manager.dsChangePWD
        Me.taChangePWD = New Inventory_Manager.dsChangePWDTableAdapters.tblLoginDataTableAdapter
        Me.bsGetNamesPWD = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetNamesPWD = New Inventory_Manager.dsGetNamesPWD
        Me.taGetNamesPWD = New Inventory_Manager.dsGetNamesPWDTableAdapters.tblLoginDataTableAdapter
        Me.lblNameNotAdmin = New System.Windows.Forms.Label
        CType(Me.bsChangePWD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsChangePWD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGetNamesPWD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetNamesPWD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(208, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Select name to change Password"
        '
        'cmbUsers
        '
        Me.cmbUsers.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUsers.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbUsers.FormattingEnabled = True
        Me.cmbUsers.Location = New System.Drawing.Point(235, 10)
        Me.cmbUsers.Name = "cmbUsers"
        Me.cmbUsers.Size = New System.Drawing.Size(354, 24)
        Me.cmbUsers.Sorted = True
        Me.cmbUsers.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(88, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(132, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Enter New Password"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(104, 82)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(116, 16)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Repeat Password"
        '
        'txtNPWD
        '
        Me.txtNPWD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNPWD.Location = New System.Drawing.Point(237, 45)
        Me.txtNPWD.MaxLength = 8
        Me.txtNPWD.Name = "txtNPWD"
        Me.txtNPWD.Size = New System.Drawing.Size(237, 22)
        Me.txtNPWD.TabIndex = 4
        '
        'txtRPWD
        '
        Me.txtRPWD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRPWD.Location = New System.Drawing.Point(237, 79)
        Me.txtRPWD.MaxLength = 8
        Me.txtRPWD.Name = "txtRPWD"
        Me.txtRPWD.Size = New System.Drawing.Size(237, 22)
        Me.txtRPWD.TabIndex = 5
        '
        'cmdRecord
        '
        Me.cmdRecord.Location = New System.Drawing.Point(505, 67)
        Me.cmdRecord.Name = "cmdRecord"
        Me.cmdRecord.Size = New System.Drawing.Size(84, 34)
        Me.cmdRecord.TabIndex = 6
        Me.cmdRecord.Text = "Record"
        Me.cmdRecord.UseVisualStyleBackColor = True
        '
        'bsChangePWD
        '
        Me.bsChangePWD.DataMember = "tblLoginData"
        Me.bsChangePWD.DataSource = Me.DsChangePWD
        '
        'DsChangePWD
        '
        Me.DsChangePWD.DataSetName = "dsChangePWD"
        Me.DsChangePWD.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taChangePWD
        '
        Me.taChangePWD.ClearBeforeFill = True
        '
        'bsGetNamesPWD
        '
        Me.bsGetNamesPWD.DataMember = "tblLoginData"
        Me.bsGetNamesPWD.DataSource = Me.DsGetNamesPWD
        '
        'DsGetNamesPWD
        '
        Me.DsGetNamesPWD.DataSetName = "dsGetNamesPWD"
        Me.DsGetNamesPWD.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetNamesPWD
        '
        Me.taGetNamesPWD.ClearBeforeFill = True
        '
        'lblNameNotAdmin
        '
        Me.lblNameNotAdmin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNameNotAdmin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNameNotAdmin.Location = New System.Drawing.Point(235, 11)
        Me.lblNameNotAdmin.Name = "lblNameNotAdmin"
        Me.lblNameNotAdmin.Size = New System.Drawing.Size(355, 31)
        Me.lblNameNotAdmin.TabIndex = 8
        Me.lblNameNotAdmin.Visible = False
        '
        'frmChangePWD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(597, 112)
        Me.Controls.Add(Me.lblNameNotAdmin)
        Me.Controls.Add(Me.cmdRecord)
        Me.Controls.Add(Me.txtRPWD)
        Me.Controls.Add(Me.txtNPWD)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmbUsers)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmChangePWD"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inventory Manager"
        CType(Me.bsChangePWD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsChangePWD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsGetNamesPWD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetNamesPWD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbUsers As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtNPWD As System.Windows.Forms.TextBox
    Friend WithEvents txtRPWD As System.Windows.Forms.TextBox
    Friend WithEvents cmdRecord As System.Windows.Forms.Button
    Friend WithEvents bsChangePWD As System.Windows.Forms.BindingSource
    Friend WithEvents DsChangePWD As Inventory_Manager.dsChangePWD
    Friend WithEvents taChangePWD As Inventory_Manager.dsChangePWDTableAdapters.tblLoginDataTableAdapter
    Friend WithEvents bsGetNamesPWD As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetNamesPWD As Inventory_Manager.dsGetNamesPWD
    Friend WithEvents taGetNamesPWD As Inventory_Manager.dsGetNamesPWDTableAdapters.tblLoginDataTableAdapter
    Friend WithEvents lblNameNotAdmin As System.Windows.Forms.Label
End Class
End Namespace
