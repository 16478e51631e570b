Namespace Inventory_Manager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTrialWarning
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTrialWarning))
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.bsGetLoginNo = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetLoginNo = New Inventory_Manager.dsGetLoginNo
        Me.taGetLoginNo = New Inventory_Manager.dsGetLoginNoTableAdapters.tblMasterDataTableAdapter
        Me.lblLoginsRem = New System.Windows.Forms.Label
        Me.cmdKey = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.bsGetLogAttFromPref = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetLogAttFromPref = New Inventory_Manager.dsGetLogAttFromPref
        Me.taGetLogAttFromPref = New Inventory_Manager.dsGetLogAttFromPrefTableAdapters.tblPreferencesTableAdapter
        Me.cmdSendMail = New System.Windows.Forms.Button
        Me.bsConnectWithRegData = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsConnectWithRegData = New Inventory_Manager.dsConnectWithRegData
        Me.taConnectWithRegData = New Inventory_Manager.dsConnectWithRegDataTableAdapters.tblRegDataTableAdapter
        Me.bsConnectWithInv = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsConnectWithInv = New Inventory_Manager.dsConnectWithInv
        Me.taConnectWithInv = New Inventory_Manager.dsConnectWithInvTableAdapters.tblRegisterTableAdapter
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGetLoginNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetLoginNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGetLogAttFromPref, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetLogAttFromPref, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsConnectWithRegData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsConnectWithRegData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsConnectWithInv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsConnectWithInv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(147, 164)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(116, 31)
        Me.cmdOK.TabIndex = 0
        Me.cmdOK.Text = "Proceed"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(22, 164)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(104, 31)
        Me.cmdCancel.TabIndex = 1
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(63, 26)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(88, 79)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(155, 66)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(133, 26)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Trial Version"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Teal
        Me.Label2.Location = New System.Drawing.Point(157, 92)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "(Limited to 10 logins max.)"
        '
        'bsGetLoginNo
        '
        Me.bsGetLoginNo.DataMember = "tblMasterData"
        Me.bsGetLoginNo.DataSource = Me.DsGetLoginNo
        '
        'DsGetLoginNo
        '
        Me.DsGetLoginNo.DataSetName = "dsGetLoginNo"
        Me.DsGetLoginNo.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetLoginNo
        '
        Me.taGetLoginNo.ClearBeforeFill = True
        '
        'lblLoginsRem
        '
        Me.lblLoginsRem.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoginsRem.Location = New System.Drawing.Point(55, 119)
        Me.lblLoginsRem.Name = "lblLoginsRem"
        Me.lblLoginsRem.Size = New System.Drawing.Size(260, 30)
        Me.lblLoginsRem.TabIndex = 5
        Me.lblLoginsRem.Text = "You have 10 login(s) left !"
        Me.lblLoginsRem.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmdKey
        '
        Me.cmdKey.Location = New System.Drawing.Point(147, 201)
        Me.cmdKey.Name = "cmdKey"
        Me.cmdKey.Size = New System.Drawing.Size(116, 31)
        Me.cmdKey.TabIndex = 6
        Me.cmdKey.Text = "Enter Key"
        Me.cmdKey.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(22, 201)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 31)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "Contact Us"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'bsGetLogAttFromPref
        '
        Me.bsGetLogAttFromPref.DataMember = "tblPreferences"
        Me.bsGetLogAttFromPref.DataSource = Me.DsGetLogAttFromPref
        '
        'DsGetLogAttFromPref
        '
        Me.DsGetLogAttFromPref.DataSetName = "dsGetLogAttFromPref"
        Me.DsGetLogAttFromPref.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetLogAttFromPref
        '
        Me.taGetLogAttFromPref.ClearBeforeFill = True
        '
        'cmdSendMail
        '
        Me.cmdSendMail.ForeColor = System.Drawing.Color.Black
        Me.cmdSendMail.Image = CType(resources.GetObject("cmdSendMail.Image"), System.Drawing.Image)
        Me.cmdSendMail.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdSendMail.Location = New System.Drawing.Point(273, 166)
        Me.cmdSendMail.Name = "cmdSendMail"
        Me.cmdSendMail.Size = New System.Drawing.Size(65, 65)
        Me.cmdSendMail.TabIndex = 8
        Me.cmdSendMail.Text = "Email Reg. Info"
        Me.cmdSendMail.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdSendMail.UseVisualStyleBackColor = True
        '
        'bsConnectWithRegData
        '
        Me.bsConnectWithRegData.DataMember = "tblRegData"
        Me.bsConnectWithRegData.DataSource = Me.DsConnectWithRegData
        '
        'DsConnectWithRegData
        '
        Me.DsConnectWithRegData.DataSetName = "dsConnectWithRegData"
        Me.DsConnectWithRegData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taConnectWithRegData
        '
        Me.taConnectWithRegData.ClearBeforeFill = True
        '
        'bsConnectWithInv
        '
        Me.bsConnectWithInv.DataMember = "tblRegister"
        Me.bsConnectWithInv.DataSource = Me.DsConnectWithInv
        '
        'DsConnectWithInv
        '
        Me.DsConnectWithInv.DataSetName = "dsConnectWithInv"
        Me.DsConnectWithInv.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taConnectWithInv
        '
        Me.taConnectWithInv.ClearBeforeFill = True
        '
        'frmTrialWarning
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Khaki
        Me.ClientSize = New System.Drawing.Size(360, 238)
        Me.Controls.Add(Me.cmdSendMail)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.cmdKey)
        Me.Controls.Add(Me.lblLoginsRem)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmTrialWarning"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsGetLoginNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetLoginNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsGetLogAttFromPref, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetLogAttFromPref, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsConnectWithRegData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsConnectWithRegData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsConnectWithInv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsConnectWithInv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents bsGetLoginNo As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetLoginNo As Inventory_Manager.dsGetLoginNo
    Friend WithEvents taGetLoginNo As Inventory_Manager.dsGetLoginNoTableAdapters.tblMasterDataTableAdapter
    Friend WithEvents lblLoginsRem As System.Windows.Forms.Label
    Friend WithEvents cmdKey As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents bsGetLogAttFromPref As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetLogAttFromPref As Inventory_Manager.dsGetLogAttFromPref
    Friend WithEvents taGetLogAttFromPref As Inventory_Manager.dsGetLogAttFromPrefTableAdapters.tblPreferencesTableAdapter
    Friend WithEvents cmdSendMail As System.Windows.Forms.Button
    Friend WithEvents bsConnectWithRegData As System.Windows.Forms.BindingSource
    Friend WithEvents DsConnectWithRegData As Inventory_Manager.dsConnectWithRegData
    Friend WithEvents taConnectWithRegData As Inventory_Manager.dsConnectWithRegDataTableAdapters.tblRegDataTableAdapter
    Friend WithEvents bsConnectWithInv As System.Windows.Forms.BindingSource
    Friend WithEvents DsConnectWithInv As Inventory_Manager.dsConnectWithInv
    Friend WithEvents taConnectWithInv As Inventory_Manager.dsConnectWithInvTableAdapters.tblRegisterTableAdapter
End Class
End Namespace
