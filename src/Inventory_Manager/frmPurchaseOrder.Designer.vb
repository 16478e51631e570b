Namespace Inventory_Manager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPurchaseOrder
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
        Me.txtPONo = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.dpkPO = New System.Windows.Forms.DateTimePicker
        Me.cmdVendor = New System.Windows.Forms.Button
        Me.lblVendorID = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtPaymentTerm = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtDeliveryTerm = New System.Windows.Forms.TextBox
        Me.chkAllProducts = New System.Windows.Forms.CheckBox
        Me.dgvPO = New System.Windows.Forms.DataGridView
        Me.Serial = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProductID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Brand = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Description = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Category = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Qty = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UPrice = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TotalAmount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QntyIn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgvStockView = New System.Windows.Forms.DataGridView
        Me.PID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StorageLocation = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StockinHands = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MinQnty = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MaxQnty = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtNotesOnPO = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtTaxRate = New System.Windows.Forms.TextBox
        Me.lblAmount = New System.Windows.Forms.Label
        Me.lblTotalAmount = New System.Windows.Forms.Label
        Me.lblTax = New System.Windows.Forms.Label
        Me.lblTaxAmount = New System.Windows.Forms.Label
        Me.lblGT = New System.Windows.Forms.Label
        Me.lblGrandTotal = New System.Windows.Forms.Label
        Me.cmdShippingAddress = New System.Windows.Forms.Button
        Me.cmdVendorReminder = New System.Windows.Forms.Button
        Me.cmdProductReminder = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.DsSavePO = New Inventory_Manager.dsSavePO
        Me.taSavePO = New Inventory_Manager.dsSavePOTableAdapters.tblPOsTableAdapter
        Me.DbPOsDataSet = New Inventory_Manager.dbPOsDataSet
        Me.TblPOSummaryTableAdapter = New Inventory_Manager.dbPOsDataSetTableAdapters.tblPOSummaryTableAdapter
        Me.DsGetPOForEdit = New Inventory_Manager.dsGetPOForEdit
        Me.taGetPOForEdit = New Inventory_Manager.dsGetPOForEditTableAdapters.tblPOsTableAdapter
        Me.DsGetCompanyInfo = New Inventory_Manager.dsGetCompanyInfo
        Me.taGetCompanyInfo = New Inventory_Manager.dsGetCompanyInfoTableAdapters.tblPreferencesTableAdapter
        Me.DsGetVendorData = New Inventory_Manager.dsGetVendorData
        Me.taGetVendorData = New Inventory_Manager.dsGetVendorDataTableAdapters.tblVendorsTableAdapter
        Me.DsUPDPriceBuying = New Inventory_Manager.dsUPDPriceBuying
        Me.taUPDPriceBuying = New Inventory_Manager.dsUPDPriceBuyingTableAdapters.tblArticlesTableAdapter
        CType(Me.dgvPO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvStockView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.DsSavePO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbPOsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetPOForEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetCompanyInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetVendorData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsUPDPriceBuying, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Teal
        Me.Label1.Location = New System.Drawing.Point(14, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "PO No."
        '
        'txtPONo
        '
        Me.txtPONo.Location = New System.Drawing.Point(70, 12)
        Me.txtPONo.MaxLength = 50
        Me.txtPONo.Name = "txtPONo"
        Me.txtPONo.Size = New System.Drawing.Size(120, 20)
        Me.txtPONo.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Teal
        Me.Label2.Location = New System.Drawing.Point(205, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(30, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Date"
        '
        'dpkPO
        '
        Me.dpkPO.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dpkPO.Location = New System.Drawing.Point(245, 12)
        Me.dpkPO.Name = "dpkPO"
        Me.dpkPO.Size = New System.Drawing.Size(110, 20)
        Me.dpkPO.TabIndex = 3
        '
        'cmdVendor
        '
        Me.cmdVendor.Location = New System.Drawing.Point(375, 9)
        Me.cmdVendor.Name = "cmdVendor"
        Me.cmdVendor.Size = New System.Drawing.Size(100, 25)
        Me.cmdVendor.TabIndex = 4
        Me.cmdVendor.Text = "Select Vendor"
        Me.cmdVendor.UseVisualStyleBackColor = True
        '
        'lblVendorID
        '
        Me.lblVendorID.AutoSize = True
        Me.lblVendorID.ForeColor = System.Drawing.Color.Red
        Me.lblVendorID.Location = New System.Drawing.Point(485, 15)
        Me.lblVendorID.Name = "lblVendorID"
        Me.lblVendorID.Size = New System.Drawing.Size(140, 13)
        Me.lblVendorID.TabIndex = 5
        Me.lblVendorID.Text = "Please select the vendor"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Teal
        Me.Label4.Location = New System.Drawing.Point(14, 47)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Payment Term"
        '
        'txtPaymentTerm
        '
        Me.txtPaymentTerm.Location = New System.Drawing.Point(100, 44)
        Me.txtPaymentTerm.MaxLength = 100
        Me.txtPaymentTerm.Name = "txtPaymentTerm"
        Me.txtPaymentTerm.Size = New System.Drawing.Size(180, 20)
        Me.txtPaymentTerm.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Teal
        Me.Label5.Location = New System.Drawing.Point(295, 47)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Delivery Term"
        '
        'txtDeliveryTerm
        '
        Me.txtDeliveryTerm.Location = New System.Drawing.Point(375, 44)
        Me.txtDeliveryTerm.MaxLength = 100
        Me.txtDeliveryTerm.Name = "txtDeliveryTerm"
        Me.txtDeliveryTerm.Size = New System.Drawing.Size(180, 20)
        Me.txtDeliveryTerm.TabIndex = 9
        '
        'chkAllProducts
        '
        Me.chkAllProducts.AutoSize = True
        Me.chkAllProducts.Location = New System.Drawing.Point(575, 46)
        Me.chkAllProducts.Name = "chkAllProducts"
        Me.chkAllProducts.Size = New System.Drawing.Size(180, 17)
        Me.chkAllProducts.TabIndex = 10
        Me.chkAllProducts.Text = "Show products of all vendors"
        Me.chkAllProducts.UseVisualStyleBackColor = True
        '
        'dgvPO
        '
        Me.dgvPO.AllowUserToAddRows = False
        Me.dgvPO.BackgroundColor = System.Drawing.Color.White
        Me.dgvPO.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPO.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Serial, Me.ProductID, Me.Brand, Me.Description, Me.Category, Me.Qty, Me.UPrice, Me.TotalAmount, Me.QntyIn})
        Me.dgvPO.Location = New System.Drawing.Point(14, 75)
        Me.dgvPO.Name = "dgvPO"
        Me.dgvPO.RowHeadersWidth = 25
        Me.dgvPO.Size = New System.Drawing.Size(760, 230)
        Me.dgvPO.TabIndex = 11
        '
        'Serial
        '
        Me.Serial.HeaderText = "S.No."
        Me.Serial.Name = "Serial"
        Me.Serial.ReadOnly = True
        Me.Serial.Width = 45
        '
        'ProductID
        '
        Me.ProductID.HeaderText = "Product ID"
        Me.ProductID.Name = "ProductID"
        Me.ProductID.ReadOnly = True
        Me.ProductID.Width = 110
        '
        'Brand
        '
        Me.Brand.HeaderText = "Brand"
        Me.Brand.Name = "Brand"
        Me.Brand.ReadOnly = True
        Me.Brand.Width = 90
        '
        'Description
        '
        Me.Description.HeaderText = "Description"
        Me.Description.Name = "Description"
        Me.Description.Width = 180
        '
        'Category
        '
        Me.Category.HeaderText = "Category"
        Me.Category.Name = "Category"
        Me.Category.ReadOnly = True
        Me.Category.Width = 70
        '
        'Qty
        '
        Me.Qty.HeaderText = "Qty"
        Me.Qty.Name = "Qty"
        Me.Qty.Width = 60
        '
        'UPrice
        '
        Me.UPrice.HeaderText = "Unit Price"
        Me.UPrice.Name = "UPrice"
        Me.UPrice.Width = 75
        '
        'TotalAmount
        '
        Me.TotalAmount.HeaderText = "Total"
        Me.TotalAmount.Name = "TotalAmount"
        Me.TotalAmount.ReadOnly = True
        Me.TotalAmount.Width = 85
        '
        'QntyIn
        '
        Me.QntyIn.HeaderText = "Received"
        Me.QntyIn.Name = "QntyIn"
        Me.QntyIn.ReadOnly = True
        Me.QntyIn.Visible = False
        '
        'dgvStockView
        '
        Me.dgvStockView.AllowUserToAddRows = False
        Me.dgvStockView.BackgroundColor = System.Drawing.Color.White
        Me.dgvStockView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvStockView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PID, Me.StorageLocation, Me.StockinHands, Me.MinQnty, Me.MaxQnty})
        Me.dgvStockView.Location = New System.Drawing.Point(14, 315)
        Me.dgvStockView.Name = "dgvStockView"
        Me.dgvStockView.ReadOnly = True
        Me.dgvStockView.RowHeadersVisible = False
        Me.dgvStockView.Size = New System.Drawing.Size(460, 50)
        Me.dgvStockView.TabIndex = 12
        '
        'PID
        '
        Me.PID.HeaderText = "Product ID"
        Me.PID.Name = "PID"
        '
        'StorageLocation
        '
        Me.StorageLocation.HeaderText = "Stored At"
        Me.StorageLocation.Name = "StorageLocation"
        Me.StorageLocation.Width = 90
        '
        'StockinHands
        '
        Me.StockinHands.HeaderText = "Stock In Hand"
        Me.StockinHands.Name = "StockinHands"
        Me.StockinHands.Width = 90
        '
        'MinQnty
        '
        Me.MinQnty.HeaderText = "Min. Order"
        Me.MinQnty.Name = "MinQnty"
        Me.MinQnty.Width = 80
        '
        'MaxQnty
        '
        Me.MaxQnty.HeaderText = "Max. Order"
        Me.MaxQnty.Name = "MaxQnty"
        Me.MaxQnty.Width = 80
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtNotesOnPO)
        Me.GroupBox3.Location = New System.Drawing.Point(14, 372)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(460, 95)
        Me.GroupBox3.TabIndex = 13
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Notes"
        '
        'txtNotesOnPO
        '
        Me.txtNotesOnPO.Location = New System.Drawing.Point(8, 18)
        Me.txtNotesOnPO.MaxLength = 1000
        Me.txtNotesOnPO.Multiline = True
        Me.txtNotesOnPO.Name = "txtNotesOnPO"
        Me.txtNotesOnPO.Size = New System.Drawing.Size(444, 68)
        Me.txtNotesOnPO.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Teal
        Me.Label6.Location = New System.Drawing.Point(500, 318)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 13)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Tax Rate %"
        '
        'txtTaxRate
        '
        Me.txtTaxRate.Location = New System.Drawing.Point(664, 315)
        Me.txtTaxRate.MaxLength = 10
        Me.txtTaxRate.Name = "txtTaxRate"
        Me.txtTaxRate.Size = New System.Drawing.Size(110, 20)
        Me.txtTaxRate.TabIndex = 15
        Me.txtTaxRate.Text = "0"
        Me.txtTaxRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAmount
        '
        Me.lblAmount.AutoSize = True
        Me.lblAmount.Location = New System.Drawing.Point(500, 345)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Size = New System.Drawing.Size(70, 13)
        Me.lblAmount.TabIndex = 16
        Me.lblAmount.Text = "Total Value:"
        '
        'lblTotalAmount
        '
        Me.lblTotalAmount.Location = New System.Drawing.Point(664, 345)
        Me.lblTotalAmount.Name = "lblTotalAmount"
        Me.lblTotalAmount.Size = New System.Drawing.Size(110, 13)
        Me.lblTotalAmount.TabIndex = 17
        Me.lblTotalAmount.Text = "0.00"
        Me.lblTotalAmount.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTax
        '
        Me.lblTax.AutoSize = True
        Me.lblTax.Location = New System.Drawing.Point(500, 368)
        Me.lblTax.Name = "lblTax"
        Me.lblTax.Size = New System.Drawing.Size(70, 13)
        Me.lblTax.TabIndex = 18
        Me.lblTax.Text = "Tax:"
        '
        'lblTaxAmount
        '
        Me.lblTaxAmount.Location = New System.Drawing.Point(664, 368)
        Me.lblTaxAmount.Name = "lblTaxAmount"
        Me.lblTaxAmount.Size = New System.Drawing.Size(110, 13)
        Me.lblTaxAmount.TabIndex = 19
        Me.lblTaxAmount.Text = "0.00"
        Me.lblTaxAmount.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGT
        '
        Me.lblGT.AutoSize = True
        Me.lblGT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGT.Location = New System.Drawing.Point(500, 391)
        Me.lblGT.Name = "lblGT"
        Me.lblGT.Size = New System.Drawing.Size(80, 13)
        Me.lblGT.TabIndex = 20
        Me.lblGT.Text = "Grand Total:"
        '
        'lblGrandTotal
        '
        Me.lblGrandTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrandTotal.Location = New System.Drawing.Point(664, 391)
        Me.lblGrandTotal.Name = "lblGrandTotal"
        Me.lblGrandTotal.Size = New System.Drawing.Size(110, 13)
        Me.lblGrandTotal.TabIndex = 21
        Me.lblGrandTotal.Text = "0.00"
        Me.lblGrandTotal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmdShippingAddress
        '
        Me.cmdShippingAddress.Location = New System.Drawing.Point(500, 420)
        Me.cmdShippingAddress.Name = "cmdShippingAddress"
        Me.cmdShippingAddress.Size = New System.Drawing.Size(85, 47)
        Me.cmdShippingAddress.TabIndex = 22
        Me.cmdShippingAddress.Text = "Delivery Address"
        Me.cmdShippingAddress.UseVisualStyleBackColor = True
        '
        'cmdVendorReminder
        '
        Me.cmdVendorReminder.Enabled = False
        Me.cmdVendorReminder.Location = New System.Drawing.Point(592, 420)
        Me.cmdVendorReminder.Name = "cmdVendorReminder"
        Me.cmdVendorReminder.Size = New System.Drawing.Size(85, 22)
        Me.cmdVendorReminder.TabIndex = 23
        Me.cmdVendorReminder.Text = "Vendor Note"
        Me.cmdVendorReminder.UseVisualStyleBackColor = True
        '
        'cmdProductReminder
        '
        Me.cmdProductReminder.Enabled = False
        Me.cmdProductReminder.Location = New System.Drawing.Point(592, 445)
        Me.cmdProductReminder.Name = "cmdProductReminder"
        Me.cmdProductReminder.Size = New System.Drawing.Size(85, 22)
        Me.cmdProductReminder.TabIndex = 24
        Me.cmdProductReminder.Text = "Product Note"
        Me.cmdProductReminder.UseVisualStyleBackColor = True
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(684, 420)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(90, 22)
        Me.cmdSave.TabIndex = 25
        Me.cmdSave.Text = "Save"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'cmdPrint
        '
        Me.cmdPrint.Location = New System.Drawing.Point(684, 445)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(90, 22)
        Me.cmdPrint.TabIndex = 26
        Me.cmdPrint.Text = "Save && Print"
        Me.cmdPrint.UseVisualStyleBackColor = True
        '
        'DsSavePO
        '
        Me.DsSavePO.DataSetName = "dsSavePO"
        Me.DsSavePO.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taSavePO
        '
        Me.taSavePO.ClearBeforeFill = True
        '
        'DbPOsDataSet
        '
        Me.DbPOsDataSet.DataSetName = "dbPOsDataSet"
        Me.DbPOsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblPOSummaryTableAdapter
        '
        Me.TblPOSummaryTableAdapter.ClearBeforeFill = True
        '
        'DsGetPOForEdit
        '
        Me.DsGetPOForEdit.DataSetName = "dsGetPOForEdit"
        Me.DsGetPOForEdit.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetPOForEdit
        '
        Me.taGetPOForEdit.ClearBeforeFill = True
        '
        'DsGetCompanyInfo
        '
        Me.DsGetCompanyInfo.DataSetName = "dsGetCompanyInfo"
        Me.DsGetCompanyInfo.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetCompanyInfo
        '
        Me.taGetCompanyInfo.ClearBeforeFill = True
        '
        'DsGetVendorData
        '
        Me.DsGetVendorData.DataSetName = "dsGetVendorData"
        Me.DsGetVendorData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetVendorData
        '
        Me.taGetVendorData.ClearBeforeFill = True
        '
        'DsUPDPriceBuying
        '
        Me.DsUPDPriceBuying.DataSetName = "dsUPDPriceBuying"
        Me.DsUPDPriceBuying.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taUPDPriceBuying
        '
        Me.taUPDPriceBuying.ClearBeforeFill = True
        '
        'frmPurchaseOrder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(790, 480)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdProductReminder)
        Me.Controls.Add(Me.cmdVendorReminder)
        Me.Controls.Add(Me.cmdShippingAddress)
        Me.Controls.Add(Me.lblGrandTotal)
        Me.Controls.Add(Me.lblGT)
        Me.Controls.Add(Me.lblTaxAmount)
        Me.Controls.Add(Me.lblTax)
        Me.Controls.Add(Me.lblTotalAmount)
        Me.Controls.Add(Me.lblAmount)
        Me.Controls.Add(Me.txtTaxRate)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.dgvStockView)
        Me.Controls.Add(Me.dgvPO)
        Me.Controls.Add(Me.chkAllProducts)
        Me.Controls.Add(Me.txtDeliveryTerm)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtPaymentTerm)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblVendorID)
        Me.Controls.Add(Me.cmdVendor)
        Me.Controls.Add(Me.dpkPO)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtPONo)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "frmPurchaseOrder"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Purchase Order"
        CType(Me.dgvPO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvStockView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.DsSavePO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbPOsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetPOForEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetCompanyInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetVendorData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsUPDPriceBuying, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtPONo As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dpkPO As System.Windows.Forms.DateTimePicker
    Friend WithEvents cmdVendor As System.Windows.Forms.Button
    Friend WithEvents lblVendorID As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtPaymentTerm As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtDeliveryTerm As System.Windows.Forms.TextBox
    Friend WithEvents chkAllProducts As System.Windows.Forms.CheckBox
    Friend WithEvents dgvPO As System.Windows.Forms.DataGridView
    Friend WithEvents Serial As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Brand As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Description As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Category As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Qty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QntyIn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvStockView As System.Windows.Forms.DataGridView
    Friend WithEvents PID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StorageLocation As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StockinHands As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MinQnty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MaxQnty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtNotesOnPO As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtTaxRate As System.Windows.Forms.TextBox
    Friend WithEvents lblAmount As System.Windows.Forms.Label
    Friend WithEvents lblTotalAmount As System.Windows.Forms.Label
    Friend WithEvents lblTax As System.Windows.Forms.Label
    Friend WithEvents lblTaxAmount As System.Windows.Forms.Label
    Friend WithEvents lblGT As System.Windows.Forms.Label
    Friend WithEvents lblGrandTotal As System.Windows.Forms.Label
    Friend WithEvents cmdShippingAddress As System.Windows.Forms.Button
    Friend WithEvents cmdVendorReminder As System.Windows.Forms.Button
    Friend WithEvents cmdProductReminder As System.Windows.Forms.Button
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents DsSavePO As Inventory_Manager.dsSavePO
    Friend WithEvents taSavePO As Inventory_Manager.dsSavePOTableAdapters.tblPOsTableAdapter
    Friend WithEvents DbPOsDataSet As Inventory_Manager.dbPOsDataSet
    Friend WithEvents TblPOSummaryTableAdapter As Inventory_Manager.dbPOsDataSetTableAdapters.tblPOSummaryTableAdapter
    Friend WithEvents DsGetPOForEdit As Inventory_Manager.dsGetPOForEdit
    Friend WithEvents taGetPOForEdit As Inventory_Manager.dsGetPOForEditTableAdapters.tblPOsTableAdapter
    Friend WithEvents DsGetCompanyInfo As Inventory_Manager.dsGetCompanyInfo
    Friend WithEvents taGetCompanyInfo As Inventory_Manager.dsGetCompanyInfoTableAdapters.tblPreferencesTableAdapter
    Friend WithEvents DsGetVendorData As Inventory_Manager.dsGetVendorData
    Friend WithEvents taGetVendorData As Inventory_Manager.dsGetVendorDataTableAdapters.tblVendorsTableAdapter
    Friend WithEvents DsUPDPriceBuying As Inventory_Manager.dsUPDPriceBuying
    Friend WithEvents taUPDPriceBuying As Inventory_Manager.dsUPDPriceBuyingTableAdapters.tblArticlesTableAdapter
End Class
End Namespace
