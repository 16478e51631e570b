Namespace Inventory_Manager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGoodsIn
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
        Me.cmbPONo = New System.Windows.Forms.ComboBox
        Me.lblVendorID = New System.Windows.Forms.Label
        Me.lblPODate = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.dpkRecDate = New System.Windows.Forms.DateTimePicker
        Me.dgvGoodsIn = New System.Windows.Forms.DataGridView
        Me.ProductID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Description = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CatMark = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Ordered = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ReceivedBefore = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UnitPrice = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ReceiveNow = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lblMessage = New System.Windows.Forms.Label
        Me.cmdSave = New System.Windows.Forms.Button
        Me.DbPOsDataSet1 = New Inventory_Manager.dbPOsDataSet1
        Me.TblPOSummaryTableAdapter = New Inventory_Manager.dbPOsDataSet1TableAdapters.tblPOSummaryTableAdapter
        Me.DsGetPOData = New Inventory_Manager.dsGetPOData
        Me.taGetPOData = New Inventory_Manager.dsGetPODataTableAdapters.tblPOsTableAdapter
        Me.DsGetPriceInfoIn = New Inventory_Manager.dsGetPriceInfoIn
        Me.taGetPriceInfoIn = New Inventory_Manager.dsGetPriceInfoInTableAdapters.tblPOsTableAdapter
        Me.DsUPDStock = New Inventory_Manager.dsUPDStock
        Me.taUPDStock = New Inventory_Manager.dsUPDStockTableAdapters.tblArticlesTableAdapter
        Me.DsSaveGoodsIn = New Inventory_Manager.dsSaveGoodsIn
        Me.taSaveGoodsIn = New Inventory_Manager.dsSaveGoodsInTableAdapters.tblGoodsInTableAdapter
        Me.DsAddPayableRecord = New Inventory_Manager.dsAddPayableRecord
        Me.taAddPayableRecord = New Inventory_Manager.dsAddPayableRecordTableAdapters.tblPayablesTableAdapter
        Me.DsSavePaymentMade = New Inventory_Manager.dsSavePaymentMade
        Me.taSavePaymentMade = New Inventory_Manager.dsSavePaymentMadeTableAdapters.tblPaymentsMadeTableAdapter
        CType(Me.dgvGoodsIn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbPOsDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetPOData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetPriceInfoIn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsUPDStock, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSaveGoodsIn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsAddPayableRecord, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSavePaymentMade, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Teal
        Me.Label1.Location = New System.Drawing.Point(14, 15)
        Me.Label1.Size = New System.Drawing.Size(80, 13)
        Me.Label1.Text = "Select PO No."
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        '
        'cmbPONo
        '
        Me.cmbPONo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPONo.FormattingEnabled = True
        Me.cmbPONo.Location = New System.Drawing.Point(100, 12)
        Me.cmbPONo.Size = New System.Drawing.Size(130, 21)
        Me.cmbPONo.Name = "cmbPONo"
        Me.cmbPONo.TabIndex = 1
        '
        'lblVendorID
        '
        Me.lblVendorID.AutoSize = True
        Me.lblVendorID.Location = New System.Drawing.Point(250, 15)
        Me.lblVendorID.Size = New System.Drawing.Size(150, 13)
        Me.lblVendorID.Text = "Vendor ID:"
        Me.lblVendorID.Name = "lblVendorID"
        Me.lblVendorID.TabIndex = 2
        '
        'lblPODate
        '
        Me.lblPODate.AutoSize = True
        Me.lblPODate.Location = New System.Drawing.Point(430, 15)
        Me.lblPODate.Size = New System.Drawing.Size(120, 13)
        Me.lblPODate.Text = "PO Date:"
        Me.lblPODate.Name = "lblPODate"
        Me.lblPODate.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Teal
        Me.Label2.Location = New System.Drawing.Point(14, 47)
        Me.Label2.Size = New System.Drawing.Size(80, 13)
        Me.Label2.Text = "Received On"
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 4
        '
        'dpkRecDate
        '
        Me.dpkRecDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dpkRecDate.Location = New System.Drawing.Point(100, 44)
        Me.dpkRecDate.Size = New System.Drawing.Size(130, 20)
        Me.dpkRecDate.Name = "dpkRecDate"
        Me.dpkRecDate.TabIndex = 5
        '
        'dgvGoodsIn
        '
        Me.dgvGoodsIn.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProductID, Me.Description, Me.CatMark, Me.Ordered, Me.ReceivedBefore, Me.UnitPrice, Me.ReceiveNow})
        Me.dgvGoodsIn.AllowUserToAddRows = False
        Me.dgvGoodsIn.AllowUserToDeleteRows = False
        Me.dgvGoodsIn.BackgroundColor = System.Drawing.Color.White
        Me.dgvGoodsIn.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvGoodsIn.Location = New System.Drawing.Point(14, 75)
        Me.dgvGoodsIn.RowHeadersWidth = 25
        Me.dgvGoodsIn.Size = New System.Drawing.Size(672, 250)
        Me.dgvGoodsIn.Name = "dgvGoodsIn"
        Me.dgvGoodsIn.TabIndex = 6
        '
        'ProductID
        '
        Me.ProductID.HeaderText = "Product ID"
        Me.ProductID.Width = 100
        Me.ProductID.ReadOnly = True
        Me.ProductID.Name = "ProductID"
        '
        'Description
        '
        Me.Description.HeaderText = "Description"
        Me.Description.Width = 170
        Me.Description.ReadOnly = True
        Me.Description.Name = "Description"
        '
        'CatMark
        '
        Me.CatMark.HeaderText = "Category"
        Me.CatMark.Width = 70
        Me.CatMark.ReadOnly = True
        Me.CatMark.Name = "CatMark"
        '
        'Ordered
        '
        Me.Ordered.HeaderText = "Ordered"
        Me.Ordered.Width = 70
        Me.Ordered.ReadOnly = True
        Me.Ordered.Name = "Ordered"
        '
        'ReceivedBefore
        '
        Me.ReceivedBefore.HeaderText = "Received Before"
        Me.ReceivedBefore.Width = 80
        Me.ReceivedBefore.ReadOnly = True
        Me.ReceivedBefore.Name = "ReceivedBefore"
        '
        'UnitPrice
        '
        Me.UnitPrice.HeaderText = "Unit Price"
        Me.UnitPrice.Width = 70
        Me.UnitPrice.ReadOnly = True
        Me.UnitPrice.Name = "UnitPrice"
        '
        'ReceiveNow
        '
        Me.ReceiveNow.HeaderText = "Receive Now"
        Me.ReceiveNow.Width = 80
        Me.ReceiveNow.Name = "ReceiveNow"
        '
        'lblMessage
        '
        Me.lblMessage.AutoSize = True
        Me.lblMessage.ForeColor = System.Drawing.Color.Red
        Me.lblMessage.Location = New System.Drawing.Point(14, 340)
        Me.lblMessage.Size = New System.Drawing.Size(300, 13)
        Me.lblMessage.Text = ""
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.TabIndex = 7
        '
        'cmdSave
        '
        Me.cmdSave.Enabled = False
        Me.cmdSave.Location = New System.Drawing.Point(590, 335)
        Me.cmdSave.Size = New System.Drawing.Size(96, 40)
        Me.cmdSave.Text = "Save"
        Me.cmdSave.UseVisualStyleBackColor = True
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.TabIndex = 8
        '
        'DbPOsDataSet1
        '
        Me.DbPOsDataSet1.DataSetName = "dbPOsDataSet1"
        Me.DbPOsDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblPOSummaryTableAdapter
        '
        Me.TblPOSummaryTableAdapter.ClearBeforeFill = True
        '
        'DsGetPOData
        '
        Me.DsGetPOData.DataSetName = "dsGetPOData"
        Me.DsGetPOData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetPOData
        '
        Me.taGetPOData.ClearBeforeFill = True
        '
        'DsGetPriceInfoIn
        '
        Me.DsGetPriceInfoIn.DataSetName = "dsGetPriceInfoIn"
        Me.DsGetPriceInfoIn.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetPriceInfoIn
        '
        Me.taGetPriceInfoIn.ClearBeforeFill = True
        '
        'DsUPDStock
        '
        Me.DsUPDStock.DataSetName = "dsUPDStock"
        Me.DsUPDStock.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taUPDStock
        '
        Me.taUPDStock.ClearBeforeFill = True
        '
        'DsSaveGoodsIn
        '
        Me.DsSaveGoodsIn.DataSetName = "dsSaveGoodsIn"
        Me.DsSaveGoodsIn.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taSaveGoodsIn
        '
        Me.taSaveGoodsIn.ClearBeforeFill = True
        '
        'DsAddPayableRecord
        '
        Me.DsAddPayableRecord.DataSetName = "dsAddPayableRecord"
        Me.DsAddPayableRecord.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taAddPayableRecord
        '
        Me.taAddPayableRecord.ClearBeforeFill = True
        '
        'DsSavePaymentMade
        '
        Me.DsSavePaymentMade.DataSetName = "dsSavePaymentMade"
        Me.DsSavePaymentMade.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taSavePaymentMade
        '
        Me.taSavePaymentMade.ClearBeforeFill = True
        '
        'frmGoodsIn
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(700, 400)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.dgvGoodsIn)
        Me.Controls.Add(Me.dpkRecDate)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblPODate)
        Me.Controls.Add(Me.lblVendorID)
        Me.Controls.Add(Me.cmbPONo)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "frmGoodsIn"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Goods Received Under PO"
        CType(Me.dgvGoodsIn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbPOsDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetPOData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetPriceInfoIn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsUPDStock, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSaveGoodsIn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsAddPayableRecord, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSavePaymentMade, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbPONo As System.Windows.Forms.ComboBox
    Friend WithEvents lblVendorID As System.Windows.Forms.Label
    Friend WithEvents lblPODate As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dpkRecDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents dgvGoodsIn As System.Windows.Forms.DataGridView
    Friend WithEvents ProductID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Description As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CatMark As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ordered As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReceivedBefore As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReceiveNow As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents DbPOsDataSet1 As Inventory_Manager.dbPOsDataSet1
    Friend WithEvents TblPOSummaryTableAdapter As Inventory_Manager.dbPOsDataSet1TableAdapters.tblPOSummaryTableAdapter
    Friend WithEvents DsGetPOData As Inventory_Manager.dsGetPOData
    Friend WithEvents taGetPOData As Inventory_Manager.dsGetPODataTableAdapters.tblPOsTableAdapter
    Friend WithEvents DsGetPriceInfoIn As Inventory_Manager.dsGetPriceInfoIn
    Friend WithEvents taGetPriceInfoIn As Inventory_Manager.dsGetPriceInfoInTableAdapters.tblPOsTableAdapter
    Friend WithEvents DsUPDStock As Inventory_Manager.dsUPDStock
    Friend WithEvents taUPDStock As Inventory_Manager.dsUPDStockTableAdapters.tblArticlesTableAdapter
    Friend WithEvents DsSaveGoodsIn As Inventory_Manager.dsSaveGoodsIn
    Friend WithEvents taSaveGoodsIn As Inventory_Manager.dsSaveGoodsInTableAdapters.tblGoodsInTableAdapter
    Friend WithEvents DsAddPayableRecord As Inventory_Manager.dsAddPayableRecord
    Friend WithEvents taAddPayableRecord As Inventory_Manager.dsAddPayableRecordTableAdapters.tblPayablesTableAdapter
    Friend WithEvents DsSavePaymentMade As Inventory_Manager.dsSavePaymentMade
    Friend WithEvents taSavePaymentMade As Inventory_Manager.dsSavePaymentMadeTableAdapters.tblPaymentsMadeTableAdapter
End Class
End Namespace
