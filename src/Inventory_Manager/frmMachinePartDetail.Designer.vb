Namespace Inventory_Manager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMachinePartDetail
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
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.dgvPartName = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label3 = New System.Windows.Forms.Label
        Me.dgvPartNo = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtMachineName = New System.Windows.Forms.TextBox
        Me.txtSubFolder = New System.Windows.Forms.TextBox
        Me.cmdSave = New System.Windows.Forms.Button
        Me.bsMachineParts = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMachineParts = New Inventory_Manager.dsMachineParts
        Me.taMachineParts = New Inventory_Manager.dsMachinePartsTableAdapters.tblMachinePartsTableAdapter
        Me.cmdClear2 = New System.Windows.Forms.Button
        Me.cmdClearOne = New System.Windows.Forms.Button
        CType(Me.dgvPartName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvPartNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsMachineParts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMachineParts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(250, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(234, 36)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Sub Folder"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(705, 62)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(200, 47)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Part Name"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dgvPartName
        '
        Me.dgvPartName.AllowUserToResizeColumns = False
        Me.dgvPartName.AllowUserToResizeRows = False
        Me.dgvPartName.BackgroundColor = System.Drawing.Color.White
        Me.dgvPartName.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPartName.ColumnHeadersVisible = False
        Me.dgvPartName.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3})
        Me.dgvPartName.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgvPartName.GridColor = System.Drawing.Color.Maroon
        Me.dgvPartName.Location = New System.Drawing.Point(706, 113)
        Me.dgvPartName.Name = "dgvPartName"
        Me.dgvPartName.RowHeadersVisible = False
        Me.dgvPartName.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvPartName.Size = New System.Drawing.Size(199, 380)
        Me.dgvPartName.TabIndex = 11
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Main Machine"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 190
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(501, 46)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(198, 63)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Part No."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dgvPartNo
        '
        Me.dgvPartNo.AllowUserToResizeColumns = False
        Me.dgvPartNo.AllowUserToResizeRows = False
        Me.dgvPartNo.BackgroundColor = System.Drawing.Color.White
        Me.dgvPartNo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPartNo.ColumnHeadersVisible = False
        Me.dgvPartNo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2})
        Me.dgvPartNo.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgvPartNo.GridColor = System.Drawing.Color.Maroon
        Me.dgvPartNo.Location = New System.Drawing.Point(502, 113)
        Me.dgvPartNo.Name = "dgvPartNo"
        Me.dgvPartNo.RowHeadersVisible = False
        Me.dgvPartNo.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvPartNo.Size = New System.Drawing.Size(197, 380)
        Me.dgvPartNo.TabIndex = 9
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Main Machine"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 190
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(12, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(232, 36)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Main Machines"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtMachineName
        '
        Me.txtMachineName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMachineName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMachineName.Location = New System.Drawing.Point(13, 73)
        Me.txtMachineName.Name = "txtMachineName"
        Me.txtMachineName.Size = New System.Drawing.Size(230, 26)
        Me.txtMachineName.TabIndex = 13
        '
        'txtSubFolder
        '
        Me.txtSubFolder.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSubFolder.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubFolder.Location = New System.Drawing.Point(249, 73)
        Me.txtSubFolder.Name = "txtSubFolder"
        Me.txtSubFolder.Size = New System.Drawing.Size(235, 26)
        Me.txtSubFolder.TabIndex = 14
        '
        'cmdSave
        '
        Me.cmdSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.ForeColor = System.Drawing.Color.Maroon
        Me.cmdSave.Location = New System.Drawing.Point(17, 397)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(479, 96)
        Me.cmdSave.TabIndex = 15
        Me.cmdSave.Text = "Save"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'bsMachineParts
        '
        Me.bsMachineParts.DataMember = "tblMachineParts"
        Me.bsMachineParts.DataSource = Me.DsMachineParts
        '
        'DsMachineParts
        '
        Me.DsMachineParts.DataSetName = "dsMachineParts"
        Me.DsMachineParts.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taMachineParts
        '
        Me.taMachineParts.ClearBeforeFill = True
        '
        'cmdClear2
        '
        Me.cmdClear2.Location = New System.Drawing.Point(806, 499)
        Me.cmdClear2.Name = "cmdClear2"
        Me.cmdClear2.Size = New System.Drawing.Size(99, 29)
        Me.cmdClear2.TabIndex = 16
        Me.cmdClear2.Text = "Clear Grid"
        Me.cmdClear2.UseVisualStyleBackColor = True
        '
        'cmdClearOne
        '
        Me.cmdClearOne.Location = New System.Drawing.Point(600, 499)
        Me.cmdClearOne.Name = "cmdClearOne"
        Me.cmdClearOne.Size = New System.Drawing.Size(99, 29)
        Me.cmdClearOne.TabIndex = 17
        Me.cmdClearOne.Text = "Clear Grid"
        Me.cmdClearOne.UseVisualStyleBackColor = True
        '
        'frmMachinePartDetail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(951, 563)
        Me.Controls.Add(Me.cmdClearOne)
        Me.Controls.Add(Me.cmdClear2)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.txtSubFolder)
        Me.Controls.Add(Me.txtMachineName)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.dgvPartName)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.dgvPartNo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MinimizeBox = False
        Me.Name = "frmMachinePartDetail"
        Me.Text = "Inventory Manager"
        CType(Me.dgvPartName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvPartNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsMachineParts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMachineParts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents dgvPartName As System.Windows.Forms.DataGridView
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dgvPartNo As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtMachineName As System.Windows.Forms.TextBox
    Friend WithEvents txtSubFolder As System.Windows.Forms.TextBox
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents bsMachineParts As System.Windows.Forms.BindingSource
    Friend WithEvents DsMachineParts As Inventory_Manager.dsMachineParts
    Friend WithEvents taMachineParts As Inventory_Manager.dsMachinePartsTableAdapters.tblMachinePartsTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmdClear2 As System.Windows.Forms.Button
    Friend WithEvents cmdClearOne As System.Windows.Forms.Button
End Class
End Namespace
