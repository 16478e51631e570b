Namespace Inventory_Manager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPartsTree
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
        Me.dgvOne = New System.Windows.Forms.DataGridView()
        Me.Main = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvSubFolder = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvPartNo = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.dgvPartName = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bsLoadMainMachine = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsLoadMainMachine = New Inventory_Manager.dsLoadMainMachine()
        Me.taLoadMainMachine = New Inventory_Manager.dsLoadMainMachineTableAdapters.tblMachinePartsTableAdapter()
        Me.bsLoadSubFolder = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsLoadSubFolder = New Inventory_Manager.dsLoadSubFolder()
        Me.taLoadSubFolder = New Inventory_Manager.dsLoadSubFolderTableAdapters.tblMachinePartsTableAdapter()
        Me.bsLoadPartNo = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsLoadPartNo = New Inventory_Manager.dsLoadPartNo()
        Me.taLoadPartNo = New Inventory_Manager.dsLoadPartNoTableAdapters.tblMachinePartsTableAdapter()
        Me.bsLoadParts = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsLoadParts = New Inventory_Manager.dsLoadParts()
        Me.taLoadParts = New Inventory_Manager.dsLoadPartsTableAdapters.tblMachinePartsTableAdapter()
        CType(Me.dgvOne, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSubFolder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvPartNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvPartName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsLoadMainMachine, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsLoadMainMachine, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsLoadSubFolder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsLoadSubFolder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsLoadPartNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsLoadPartNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsLoadParts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsLoadParts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvOne
        '
        Me.dgvOne.AllowUserToAddRows = False
        Me.dgvOne.AllowUserToDeleteRows = False
        Me.dgvOne.AllowUserToResizeColumns = False
        Me.dgvOne.AllowUserToResizeRows = False
        Me.dgvOne.BackgroundColor = System.Drawing.Color.White
        Me.dgvOne.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvOne.ColumnHeadersVisible = False
        Me.dgvOne.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Main})
        Me.dgvOne.GridColor = System.Drawing.Color.Maroon
        Me.dgvOne.Location = New System.Drawing.Point(21, 68)
        Me.dgvOne.Name = "dgvOne"
        Me.dgvOne.RowHeadersVisible = False
        Me.dgvOne.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvOne.Size = New System.Drawing.Size(231, 470)
        Me.dgvOne.TabIndex = 0
        '
        'Main
        '
        Me.Main.HeaderText = "Main Machine"
        Me.Main.Name = "Main"
        Me.Main.ReadOnly = True
        Me.Main.Width = 250
        '
        'dgvSubFolder
        '
        Me.dgvSubFolder.AllowUserToAddRows = False
        Me.dgvSubFolder.AllowUserToDeleteRows = False
        Me.dgvSubFolder.AllowUserToResizeColumns = False
        Me.dgvSubFolder.AllowUserToResizeRows = False
        Me.dgvSubFolder.BackgroundColor = System.Drawing.Color.White
        Me.dgvSubFolder.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSubFolder.ColumnHeadersVisible = False
        Me.dgvSubFolder.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1})
        Me.dgvSubFolder.GridColor = System.Drawing.Color.Maroon
        Me.dgvSubFolder.Location = New System.Drawing.Point(274, 122)
        Me.dgvSubFolder.Name = "dgvSubFolder"
        Me.dgvSubFolder.RowHeadersVisible = False
        Me.dgvSubFolder.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvSubFolder.Size = New System.Drawing.Size(233, 416)
        Me.dgvSubFolder.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Main Machine"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 250
        '
        'dgvPartNo
        '
        Me.dgvPartNo.AllowUserToAddRows = False
        Me.dgvPartNo.AllowUserToDeleteRows = False
        Me.dgvPartNo.AllowUserToResizeColumns = False
        Me.dgvPartNo.AllowUserToResizeRows = False
        Me.dgvPartNo.BackgroundColor = System.Drawing.Color.White
        Me.dgvPartNo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPartNo.ColumnHeadersVisible = False
        Me.dgvPartNo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2})
        Me.dgvPartNo.GridColor = System.Drawing.Color.Maroon
        Me.dgvPartNo.Location = New System.Drawing.Point(513, 158)
        Me.dgvPartNo.Name = "dgvPartNo"
        Me.dgvPartNo.RowHeadersVisible = False
        Me.dgvPartNo.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvPartNo.Size = New System.Drawing.Size(197, 380)
        Me.dgvPartNo.TabIndex = 2
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Main Machine"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 180
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Teal
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(20, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(232, 32)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Main Machine"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Teal
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(273, 87)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(234, 32)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Sub Folder"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Teal
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(512, 122)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(198, 32)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Part No."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Teal
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(716, 122)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(200, 32)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Part Name"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dgvPartName
        '
        Me.dgvPartName.AllowUserToAddRows = False
        Me.dgvPartName.AllowUserToDeleteRows = False
        Me.dgvPartName.AllowUserToResizeColumns = False
        Me.dgvPartName.AllowUserToResizeRows = False
        Me.dgvPartName.BackgroundColor = System.Drawing.Color.White
        Me.dgvPartName.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPartName.ColumnHeadersVisible = False
        Me.dgvPartName.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3})
        Me.dgvPartName.GridColor = System.Drawing.Color.Maroon
        Me.dgvPartName.Location = New System.Drawing.Point(717, 158)
        Me.dgvPartName.Name = "dgvPartName"
        Me.dgvPartName.RowHeadersVisible = False
        Me.dgvPartName.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvPartName.Size = New System.Drawing.Size(199, 380)
        Me.dgvPartName.TabIndex = 6
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Main Machine"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 180
        '
        'bsLoadMainMachine
        '
        Me.bsLoadMainMachine.DataMember = "tblMachineParts"
        Me.bsLoadMainMachine.DataSource = Me.DsLoadMainMachine
        '
        'DsLoadMainMachine
        '
        Me.DsLoadMainMachine.DataSetName = "dsLoadMainMachine"
        Me.DsLoadMainMachine.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taLoadMainMachine
        '
        Me.taLoadMainMachine.ClearBeforeFill = True
        '
        'bsLoadSubFolder
        '
        Me.bsLoadSubFolder.DataMember = "tblMachineParts"
        Me.bsLoadSubFolder.DataSource = Me.DsLoadSubFolder
        '
        'DsLoadSubFolder
        '
        Me.DsLoadSubFolder.DataSetName = "dsLoadSubFolder"
        Me.DsLoadSubFolder.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taLoadSubFolder
        '
        Me.taLoadSubFolder.ClearBeforeFill = True
        '
        'bsLoadPartNo
        '
        Me.bsLoadPartNo.DataMember = "tblMachineParts"
        Me.bsLoadPartNo.DataSource = Me.DsLoadPartNo
        '
        'DsLoadPartNo
        '
        Me.DsLoadPartNo.DataSetName = "dsLoadPartNo"
        Me.DsLoadPartNo.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taLoadPartNo
        '
        Me.taLoadPartNo.ClearBeforeFill = True
        '
        'bsLoadParts
        '
        Me.bsLoadParts.DataMember = "tblMachineParts"
        Me.bsLoadParts.DataSource = Me.DsLoadParts
        '
        'DsLoadParts
        '
        Me.DsLoadParts.DataSetName = "dsLoadParts"
        Me.DsLoadParts.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taLoadParts
        '
        Me.taLoadParts.ClearBeforeFill = True
        '
        'frmPartsTree
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(928, 562)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.dgvPartName)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.dgvPartNo)
        Me.Controls.Add(Me.dgvSubFolder)
        Me.Controls.Add(Me.dgvOne)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "frmPartsTree"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inventory Manager"
        CType(Me.dgvOne, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSubFolder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvPartNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvPartName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsLoadMainMachine, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsLoadMainMachine, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsLoadSubFolder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsLoadSubFolder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsLoadPartNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsLoadPartNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsLoadParts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsLoadParts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgvOne As System.Windows.Forms.DataGridView
    Friend WithEvents dgvSubFolder As System.Windows.Forms.DataGridView
    Friend WithEvents dgvPartNo As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents dgvPartName As System.Windows.Forms.DataGridView
    Friend WithEvents bsLoadMainMachine As System.Windows.Forms.BindingSource
    Friend WithEvents DsLoadMainMachine As Inventory_Manager.dsLoadMainMachine
    Friend WithEvents taLoadMainMachine As Inventory_Manager.dsLoadMainMachineTableAdapters.tblMachinePartsTableAdapter
    Friend WithEvents Main As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bsLoadSubFolder As System.Windows.Forms.BindingSource
    Friend WithEvents DsLoadSubFolder As Inventory_Manager.dsLoadSubFolder
    Friend WithEvents taLoadSubFolder As Inventory_Manager.dsLoadSubFolderTableAdapters.tblMachinePartsTableAdapter
    Friend WithEvents bsLoadPartNo As System.Windows.Forms.BindingSource
    Friend WithEvents DsLoadPartNo As Inventory_Manager.dsLoadPartNo
    Friend WithEvents taLoadPartNo As Inventory_Manager.dsLoadPartNoTableAdapters.tblMachinePartsTableAdapter
    Friend WithEvents bsLoadParts As System.Windows.Forms.BindingSource
    Friend WithEvents DsLoadParts As Inventory_Manager.dsLoadParts
    Friend WithEvents taLoadParts As Inventory_Manager.dsLoadPartsTableAdapters.tblMachinePartsTableAdapter
End Class
End Namespace
