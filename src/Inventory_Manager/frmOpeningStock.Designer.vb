Namespace Inventory_Manager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOpeningStock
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
        Me.dgvOpStock = New System.Windows.Forms.DataGridView()
        Me.ProduceID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Brand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Quantity = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.bsLoadArticles = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsLoadArticles = New Inventory_Manager.dsLoadArticles()
        Me.taLoadArticles = New Inventory_Manager.dsLoadArticlesTableAdapters.tblArticlesTableAdapter()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.bsUpdStockIn = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsUpdStockIn = New Inventory_Manager.dsUpdStockIn()
        Me.taUpdStockIn = New Inventory_Manager.dsUpdStockInTableAdapters.tblArticlesTableAdapter()
        CType(Me.dgvOpStock, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsLoadArticles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsLoadArticles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsUpdStockIn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsUpdStockIn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvOpStock
        '
        Me.dgvOpStock.AllowUserToAddRows = False
        Me.dgvOpStock.BackgroundColor = System.Drawing.Color.White
        Me.dgvOpStock.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvOpStock.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProduceID, Me.Brand, Me.Quantity})
        Me.dgvOpStock.GridColor = System.Drawing.Color.Teal
        Me.dgvOpStock.Location = New System.Drawing.Point(0, 25)
        Me.dgvOpStock.Name = "dgvOpStock"
        Me.dgvOpStock.Size = New System.Drawing.Size(492, 529)
        Me.dgvOpStock.TabIndex = 0
        '
        'ProduceID
        '
        Me.ProduceID.HeaderText = "Product ID"
        Me.ProduceID.Name = "ProduceID"
        Me.ProduceID.ReadOnly = True
        Me.ProduceID.Width = 130
        '
        'Brand
        '
        Me.Brand.HeaderText = "Brand"
        Me.Brand.Name = "Brand"
        Me.Brand.ReadOnly = True
        Me.Brand.Width = 130
        '
        'Quantity
        '
        Me.Quantity.HeaderText = "Quantity"
        Me.Quantity.Name = "Quantity"
        Me.Quantity.Width = 130
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Teal
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(0, -1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(492, 23)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Enter Opening Stock"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'bsLoadArticles
        '
        Me.bsLoadArticles.DataMember = "tblArticles"
        Me.bsLoadArticles.DataSource = Me.DsLoadArticles
        '
        'DsLoadArticles
        '
        Me.DsLoadArticles.DataSetName = "dsLoadArticles"
        Me.DsLoadArticles.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taLoadArticles
        '
        Me.taLoadArticles.ClearBeforeFill = True
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(384, 560)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(108, 27)
        Me.cmdSave.TabIndex = 2
        Me.cmdSave.Text = "Save"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'bsUpdStockIn
        '
        Me.bsUpdStockIn.DataMember = "tblArticles"
        Me.bsUpdStockIn.DataSource = Me.DsUpdStockIn
        '
        'DsUpdStockIn
        '
        Me.DsUpdStockIn.DataSetName = "dsUpdStockIn"
        Me.DsUpdStockIn.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taUpdStockIn
        '
        Me.taUpdStockIn.ClearBeforeFill = True
        '
        'frmOpeningStock
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(492, 597)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.dgvOpStock)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmOpeningStock"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inventory Manager"
        CType(Me.dgvOpStock, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsLoadArticles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsLoadArticles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsUpdStockIn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsUpdStockIn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgvOpStock As System.Windows.Forms.DataGridView
    Friend WithEvents ProduceID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Brand As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Quantity As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents bsLoadArticles As System.Windows.Forms.BindingSource
    Friend WithEvents DsLoadArticles As Inventory_Manager.dsLoadArticles
    Friend WithEvents taLoadArticles As Inventory_Manager.dsLoadArticlesTableAdapters.tblArticlesTableAdapter
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents bsUpdStockIn As System.Windows.Forms.BindingSource
    Friend WithEvents DsUpdStockIn As Inventory_Manager.dsUpdStockIn
    Friend WithEvents taUpdStockIn As Inventory_Manager.dsUpdStockInTableAdapters.tblArticlesTableAdapter
End Class
End Namespace
