Namespace Inventory_Manager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKeyEntry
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKeyEntry))
        Me.cmdValidate = New System.Windows.Forms.Button
        Me.txtKey = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.bsGetKey = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetKey = New Inventory_Manager.dsGetKey
        Me.taGetKey = New Inventory_Manager.dsGetKeyTableAdapters.tblRegDataTableAdapter
        Me.bsReadKeyFromInv = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsReadKeyFromInv = New Inventory_Manager.dsReadKeyFromInv
        Me.taReadKeyFromInv = New Inventory_Manager.dsReadKeyFromInvTableAdapters.tblRegisterTableAdapter
        CType(Me.bsGetKey, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetKey, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsReadKeyFromInv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsReadKeyFromInv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'cmdValidate
        Me.cmdValidate.Image = CType(resources.GetObject("cmdValidate.Image"), System.Drawing.Image)
        Me.cmdValidate.Location = New System.Drawing.Point(434, 28)
        Me.cmdValidate.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdValidate.Name = "cmdValidate"
        Me.cmdValidate.Size = New System.Drawing.Size(88, 76)
        Me.cmdValidate.TabIndex = 5
        Me.cmdValidate.Text = "Validate"
        Me.cmdValidate.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdValidate.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.cmdValidate.UseVisualStyleBackColor = True
        'txtKey
        Me.txtKey.Location = New System.Drawing.Point(122, 6)
        Me.txtKey.Margin = New System.Windows.Forms.Padding(2)
        Me.txtKey.MaxLength = 500
        Me.txtKey.Name = "txtKey"
        Me.txtKey.Size = New System.Drawing.Size(402, 20)
        Me.txtKey.TabIndex = 4
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(11, 9)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Enter Activation Key"
        'bsGetKey
        Me.bsGetKey.DataMember = "tblRegData"
        Me.bsGetKey.DataSource = Me.DsGetKey
        'DsGetKey
        Me.DsGetKey.DataSetName = "dsGetKey"
        Me.DsGetKey.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'taGetKey
        Me.taGetKey.ClearBeforeFill = True
        'bsReadKeyFromInv
        Me.bsReadKeyFromInv.DataMember = "tblRegister"
        Me.bsReadKeyFromInv.DataSource = Me.DsReadKeyFromInv
        'DsReadKeyFromInv
        Me.DsReadKeyFromInv.DataSetName = "dsReadKeyFromInv"
        Me.DsReadKeyFromInv.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'taReadKeyFromInv
        Me.taReadKeyFromInv.ClearBeforeFill = True
        'frmKeyEntry
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(533, 107)
        Me.Controls.Add(Me.cmdValidate)
        Me.Controls.Add(Me.txtKey)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmKeyEntry"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inventory Manager"
        CType(Me.bsGetKey, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetKey, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsReadKeyFromInv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsReadKeyFromInv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdValidate As System.Windows.Forms.Button
    Friend WithEvents txtKey As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents bsGetKey As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetKey As Inventory_Manager.dsGetKey
    Friend WithEvents taGetKey As Inventory_Manager.dsGetKeyTableAdapters.tblRegDataTableAdapter
    Friend WithEvents bsReadKeyFromInv As System.Windows.Forms.BindingSource
    Friend WithEvents DsReadKeyFromInv As Inventory_Manager.dsReadKeyFromInv
    Friend WithEvents taReadKeyFromInv As Inventory_Manager.dsReadKeyFromInvTableAdapters.tblRegisterTableAdapter
End Class
End Namespace
