Namespace Inventory_Manager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmViewPOs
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
        Me.lblCriteria = New System.Windows.Forms.Label
        Me.dgvPOs = New System.Windows.Forms.DataGridView
        Me.PONo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PODate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VendorID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Status = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Currency = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TotalValue = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lblTotal = New System.Windows.Forms.Label
        Me.cmdEdit = New System.Windows.Forms.Button
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.cmdClose = New System.Windows.Forms.Button
        Me.DbPOsDataSet = New Inventory_Manager.dbPOsDataSet
        Me.TblPOSummaryTableAdapter = New Inventory_Manager.dbPOsDataSetTableAdapters.tblPOSummaryTableAdapter
        Me.DsAllBetweenDTSNotClosed = New Inventory_Manager.dsAllBetweenDTSNotClosed
        Me.taAllBetweenDTSNotClosed = New Inventory_Manager.dsAllBetweenDTSNotClosedTableAdapters.tblPOSummaryTableAdapter
        Me.DsAllBtweenDatesAlsoClosed = New Inventory_Manager.dsAllBtweenDatesAlsoClosed
        Me.taAllBtweenDatesAlsoClosed = New Inventory_Manager.dsAllBtweenDatesAlsoClosedTableAdapters.tblPOSummaryTableAdapter
        Me.DsSelectedVendorsBtwnDatesNotClosed = New Inventory_Manager.dsSelectedVendorsBtwnDatesNotClosed
        Me.taSelectedVendorsBtwnDatesNotClosed = New Inventory_Manager.dsSelectedVendorsBtwnDatesNotClosedTableAdapters.tblPOSummaryTableAdapter
        Me.DsSelectedVendorsBtwnDatesAlsoClosed = New Inventory_Manager.dsSelectedVendorsBtwnDatesAlsoClosed
        Me.taSelectedVendorsBtwnDatesAlsoClosed = New Inventory_Manager.dsSelectedVendorsBtwnDatesAlsoClosedTableAdapters.tblPOSummaryTableAdapter
        CType(Me.dgvPOs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbPOsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsAllBetweenDTSNotClosed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsAllBtweenDatesAlsoClosed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSelectedVendorsBtwnDatesNotClosed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSelectedVendorsBtwnDatesAlsoClosed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblCriteria
        '
        Me.lblCriteria.AutoSize = True
        Me.lblCriteria.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCriteria.ForeColor = System.Drawing.Color.Teal
        Me.lblCriteria.Location = New System.Drawing.Point(12, 12)
        Me.lblCriteria.Size = New System.Drawing.Size(200, 17)
        Me.lblCriteria.Text = "Purchase Orders"
        Me.lblCriteria.Name = "lblCriteria"
        Me.lblCriteria.TabIndex = 0
        '
        'dgvPOs
        '
        Me.dgvPOs.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PONo, Me.PODate, Me.VendorID, Me.Status, Me.Currency, Me.TotalValue})
        Me.dgvPOs.AllowUserToAddRows = False
        Me.dgvPOs.AllowUserToDeleteRows = False
        Me.dgvPOs.BackgroundColor = System.Drawing.Color.White
        Me.dgvPOs.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPOs.Location = New System.Drawing.Point(12, 38)
        Me.dgvPOs.RowHeadersWidth = 25
        Me.dgvPOs.Size = New System.Drawing.Size(616, 300)
        Me.dgvPOs.ReadOnly = True
        Me.dgvPOs.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvPOs.MultiSelect = False
        Me.dgvPOs.Name = "dgvPOs"
        Me.dgvPOs.TabIndex = 1
        '
        'PONo
        '
        Me.PONo.HeaderText = "PO No."
        Me.PONo.Width = 90
        Me.PONo.ReadOnly = True
        Me.PONo.Name = "PONo"
        '
        'PODate
        '
        Me.PODate.HeaderText = "Date"
        Me.PODate.Width = 90
        Me.PODate.ReadOnly = True
        Me.PODate.Name = "PODate"
        '
        'VendorID
        '
        Me.VendorID.HeaderText = "Vendor ID"
        Me.VendorID.Width = 120
        Me.VendorID.ReadOnly = True
        Me.VendorID.Name = "VendorID"
        '
        'Status
        '
        Me.Status.HeaderText = "Status"
        Me.Status.Width = 70
        Me.Status.ReadOnly = True
        Me.Status.Name = "Status"
        '
        'Currency
        '
        Me.Currency.HeaderText = "Currency"
        Me.Currency.Width = 70
        Me.Currency.ReadOnly = True
        Me.Currency.Name = "Currency"
        '
        'TotalValue
        '
        Me.TotalValue.HeaderText = "Total Value"
        Me.TotalValue.Width = 110
        Me.TotalValue.ReadOnly = True
        Me.TotalValue.Name = "TotalValue"
        '
        'lblTotal
        '
        Me.lblTotal.AutoSize = True
        Me.lblTotal.Location = New System.Drawing.Point(12, 350)
        Me.lblTotal.Size = New System.Drawing.Size(150, 13)
        Me.lblTotal.Text = ""
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.TabIndex = 2
        '
        'cmdEdit
        '
        Me.cmdEdit.Visible = False
        Me.cmdEdit.Location = New System.Drawing.Point(346, 350)
        Me.cmdEdit.Size = New System.Drawing.Size(90, 35)
        Me.cmdEdit.Text = "Edit PO"
        Me.cmdEdit.UseVisualStyleBackColor = True
        Me.cmdEdit.Name = "cmdEdit"
        Me.cmdEdit.TabIndex = 3
        '
        'cmdPrint
        '
        Me.cmdPrint.Location = New System.Drawing.Point(442, 350)
        Me.cmdPrint.Size = New System.Drawing.Size(90, 35)
        Me.cmdPrint.Text = "Print PO"
        Me.cmdPrint.UseVisualStyleBackColor = True
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.TabIndex = 4
        '
        'cmdClose
        '
        Me.cmdClose.Location = New System.Drawing.Point(538, 350)
        Me.cmdClose.Size = New System.Drawing.Size(90, 35)
        Me.cmdClose.Text = "Close"
        Me.cmdClose.UseVisualStyleBackColor = True
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.TabIndex = 5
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
        'DsAllBetweenDTSNotClosed
        '
        Me.DsAllBetweenDTSNotClosed.DataSetName = "dsAllBetweenDTSNotClosed"
        Me.DsAllBetweenDTSNotClosed.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taAllBetweenDTSNotClosed
        '
        Me.taAllBetweenDTSNotClosed.ClearBeforeFill = True
        '
        'DsAllBtweenDatesAlsoClosed
        '
        Me.DsAllBtweenDatesAlsoClosed.DataSetName = "dsAllBtweenDatesAlsoClosed"
        Me.DsAllBtweenDatesAlsoClosed.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taAllBtweenDatesAlsoClosed
        '
        Me.taAllBtweenDatesAlsoClosed.ClearBeforeFill = True
        '
        'DsSelectedVendorsBtwnDatesNotClosed
        '
        Me.DsSelectedVendorsBtwnDatesNotClosed.DataSetName = "dsSelectedVendorsBtwnDatesNotClosed"
        Me.DsSelectedVendorsBtwnDatesNotClosed.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taSelectedVendorsBtwnDatesNotClosed
        '
        Me.taSelectedVendorsBtwnDatesNotClosed.ClearBeforeFill = True
        '
        'DsSelectedVendorsBtwnDatesAlsoClosed
        '
        Me.DsSelectedVendorsBtwnDatesAlsoClosed.DataSetName = "dsSelectedVendorsBtwnDatesAlsoClosed"
        Me.DsSelectedVendorsBtwnDatesAlsoClosed.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taSelectedVendorsBtwnDatesAlsoClosed
        '
        Me.taSelectedVendorsBtwnDatesAlsoClosed.ClearBeforeFill = True
        '
        'frmViewPOs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(640, 400)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cmdEdit)
        Me.Controls.Add(Me.lblTotal)
        Me.Controls.Add(Me.dgvPOs)
        Me.Controls.Add(Me.lblCriteria)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "frmViewPOs"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Purchase Orders"
        CType(Me.dgvPOs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbPOsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsAllBetweenDTSNotClosed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsAllBtweenDatesAlsoClosed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSelectedVendorsBtwnDatesNotClosed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSelectedVendorsBtwnDatesAlsoClosed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblCriteria As System.Windows.Forms.Label
    Friend WithEvents dgvPOs As System.Windows.Forms.DataGridView
    Friend WithEvents PONo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PODate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VendorID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Status As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Currency As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalValue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents cmdEdit As System.Windows.Forms.Button
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents DbPOsDataSet As Inventory_Manager.dbPOsDataSet
    Friend WithEvents TblPOSummaryTableAdapter As Inventory_Manager.dbPOsDataSetTableAdapters.tblPOSummaryTableAdapter
    Friend WithEvents DsAllBetweenDTSNotClosed As Inventory_Manager.dsAllBetweenDTSNotClosed
    Friend WithEvents taAllBetweenDTSNotClosed As Inventory_Manager.dsAllBetweenDTSNotClosedTableAdapters.tblPOSummaryTableAdapter
    Friend WithEvents DsAllBtweenDatesAlsoClosed As Inventory_Manager.dsAllBtweenDatesAlsoClosed
    Friend WithEvents taAllBtweenDatesAlsoClosed As Inventory_Manager.dsAllBtweenDatesAlsoClosedTableAdapters.tblPOSummaryTableAdapter
    Friend WithEvents DsSelectedVendorsBtwnDatesNotClosed As Inventory_Manager.dsSelectedVendorsBtwnDatesNotClosed
    Friend WithEvents taSelectedVendorsBtwnDatesNotClosed As Inventory_Manager.dsSelectedVendorsBtwnDatesNotClosedTableAdapters.tblPOSummaryTableAdapter
    Friend WithEvents DsSelectedVendorsBtwnDatesAlsoClosed As Inventory_Manager.dsSelectedVendorsBtwnDatesAlsoClosed
    Friend WithEvents taSelectedVendorsBtwnDatesAlsoClosed As Inventory_Manager.dsSelectedVendorsBtwnDatesAlsoClosedTableAdapters.tblPOSummaryTableAdapter
End Class
End Namespace
