Namespace Inventory_Manager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLogin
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
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.TextBox
        Me.txtPWD = New System.Windows.Forms.TextBox
        Me.cmdLogin = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.bsLoginData = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsLoginData = New Inventory_Manager.dsLoginData
        Me.taLoginData = New Inventory_Manager.dsLoginDataTableAdapters.tblLoginDataTableAdapter
        Me.bsMasterRegMatch = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMasterRegMatch = New Inventory_Manager.dsMasterRegMatch
        Me.taMasterRegMatch = New Inventory_Manager.dsMasterRegMatchTableAdapters.tblRegDataTableAdapter
        Me.bsRegInvoicesMatch = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsRegInvoicesMatch = New Inventory_Manager.dsRegInvoicesMatch
        Me.taRegInvoicesMatch = New Inventory_Manager.dsRegInvoicesMatchTableAdapters.tblRegisterTableAdapter
        Me.bsTalkToPref = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsTalkToPref = New Inventory_Manager.dsTalkToPref
        Me.taTalkToPref = New Inventory_Manager.dsTalkToPrefTableAdapters.tblPreferencesTableAdapter
        CType(Me.bsLoginData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsLoginData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsMasterRegMatch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMasterRegMatch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsRegInvoicesMatch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsRegInvoicesMatch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTalkToPref, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsTalkToPref, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(21, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "User Name"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(21, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Password"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(100, 19)
        Me.txtName.MaxLength = 20
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(170, 20)
        Me.txtName.TabIndex = 1
        '
        'txtPWD
        '
        Me.txtPWD.Location = New System.Drawing.Point(100, 49)
        Me.txtPWD.MaxLength = 8
        Me.txtPWD.Name = "txtPWD"
        Me.txtPWD.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPWD.Size = New System.Drawing.Size(170, 20)
        Me.txtPWD.TabIndex = 3
        '
        'cmdLogin
        '
        Me.cmdLogin.Location = New System.Drawing.Point(100, 85)
        Me.cmdLogin.Name = "cmdLogin"
        Me.cmdLogin.Size = New System.Drawing.Size(80, 28)
        Me.cmdLogin.TabIndex = 4
        Me.cmdLogin.Text = "Login"
        Me.cmdLogin.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Location = New System.Drawing.Point(190, 85)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(80, 28)
        Me.cmdCancel.TabIndex = 5
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'bsLoginData
        '
        Me.bsLoginData.DataMember = "tblLoginData"
        Me.bsLoginData.DataSource = Me.DsLoginData
        '
        'DsLoginData
        '
        Me.DsLoginData.DataSetName = "dsLoginData"
        Me.DsLoginData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taLoginData
        '
        Me.taLoginData.ClearBeforeFill = True
        '
        'bsMasterRegMatch
        '
        Me.bsMasterRegMatch.DataMember = "tblRegData"
        Me.bsMasterRegMatch.DataSource = Me.DsMasterRegMatch
        '
        'DsMasterRegMatch
        '
        Me.DsMasterRegMatch.DataSetName = "dsMasterRegMatch"
        Me.DsMasterRegMatch.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taMasterRegMatch
        '
        Me.taMasterRegMatch.ClearBeforeFill = True
        '
        'bsRegInvoicesMatch
        '
        Me.bsRegInvoicesMatch.DataMember = "tblRegister"
        Me.bsRegInvoicesMatch.DataSource = Me.DsRegInvoicesMatch
        '
        'DsRegInvoicesMatch
        '
        Me.DsRegInvoicesMatch.DataSetName = "dsRegInvoicesMatch"
        Me.DsRegInvoicesMatch.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taRegInvoicesMatch
        '
        Me.taRegInvoicesMatch.ClearBeforeFill = True
        '
        'bsTalkToPref
        '
        Me.bsTalkToPref.DataMember = "tblPreferences"
        Me.bsTalkToPref.DataSource = Me.DsTalkToPref
        '
        'DsTalkToPref
        '
        Me.DsTalkToPref.DataSetName = "dsTalkToPref"
        Me.DsTalkToPref.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taTalkToPref
        '
        Me.taTalkToPref.ClearBeforeFill = True
        '
        'frmLogin
        '
        Me.AcceptButton = Me.cmdLogin
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(294, 128)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdLogin)
        Me.Controls.Add(Me.txtPWD)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLogin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inventory Manager - Login"
        CType(Me.bsLoginData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsLoginData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsMasterRegMatch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMasterRegMatch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsRegInvoicesMatch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsRegInvoicesMatch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTalkToPref, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsTalkToPref, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents txtPWD As System.Windows.Forms.TextBox
    Friend WithEvents cmdLogin As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents bsLoginData As System.Windows.Forms.BindingSource
    Friend WithEvents DsLoginData As Inventory_Manager.dsLoginData
    Friend WithEvents taLoginData As Inventory_Manager.dsLoginDataTableAdapters.tblLoginDataTableAdapter
    Friend WithEvents bsMasterRegMatch As System.Windows.Forms.BindingSource
    Friend WithEvents DsMasterRegMatch As Inventory_Manager.dsMasterRegMatch
    Friend WithEvents taMasterRegMatch As Inventory_Manager.dsMasterRegMatchTableAdapters.tblRegDataTableAdapter
    Friend WithEvents bsRegInvoicesMatch As System.Windows.Forms.BindingSource
    Friend WithEvents DsRegInvoicesMatch As Inventory_Manager.dsRegInvoicesMatch
    Friend WithEvents taRegInvoicesMatch As Inventory_Manager.dsRegInvoicesMatchTableAdapters.tblRegisterTableAdapter
    Friend WithEvents bsTalkToPref As System.Windows.Forms.BindingSource
    Friend WithEvents DsTalkToPref As Inventory_Manager.dsTalkToPref
    Friend WithEvents taTalkToPref As Inventory_Manager.dsTalkToPrefTableAdapters.tblPreferencesTableAdapter
End Class
End Namespace
