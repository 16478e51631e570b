Namespace Inventory_Manager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmViewInvoices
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
        Me.lblHeader = New System.Windows.Forms.Label
        Me.cmdEdit = New System.Windows.Forms.Button
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.cmdPayment = New System.Windows.Forms.Button
        Me.cmdSalesReport = New System.Windows.Forms.Button
        Me.dgvInvoices = New System.Windows.Forms.DataGridView
        Me.InvoiceNo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.InvDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CustomerID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Crncy = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.InvValue = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AmntRec = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Balance = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Status = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lblTotal = New System.Windows.Forms.Label
        Me.lblRec = New System.Windows.Forms.Label
        Me.lblBal = New System.Windows.Forms.Label
        Me.DbInvoicesDataSet3 = New Inventory_Manager.dbInvoicesDataSet3
        Me.taViewInvoices = New Inventory_Manager.dbInvoicesDataSet3TableAdapters.tblInvSummaryTableAdapter
        Me.DsGetPaidData = New Inventory_Manager.dsGetPaidData
        Me.taGetPaidData = New Inventory_Manager.dsGetPaidDataTableAdapters.tblInvSummaryTableAdapter
        Me.DsAllBetweenDTSNotClosedInv = New Inventory_Manager.dsAllBetweenDTSNotClosedInv
        Me.taAllBetweenDTSNotClosedInv = New Inventory_Manager.dsAllBetweenDTSNotClosedInvTableAdapters.tblInvSummaryTableAdapter
        Me.DsAllBtweenDatesAlsoClosedInv = New Inventory_Manager.DsAllBtweenDatesAlsoClosedInv
        Me.taAllBtweenDatesAlsoClosedInv = New Inventory_Manager.DsAllBtweenDatesAlsoClosedInvTableAdapters.tblInvSummaryTableAdapter
        Me.DsSelectedCustomersBtwnDatesNotClosed = New Inventory_Manager.dsSelectedCustomersBtwnDatesNotClosed
        Me.taSelectedCustomersBtwnDatesNotClosed = New Inventory_Manager.dsSelectedCustomersBtwnDatesNotClosedTableAdapters.tblInvSummaryTableAdapter
        Me.DsGetDataToGrid = New Inventory_Manager.dsGetDataToGrid
        Me.taGetDataToGrid = New Inventory_Manager.dsGetDataToGridTableAdapters.tblInvSummaryTableAdapter
        Me.DsReptSaveForSalesReport = New Inventory_Manager.dsReptSaveForSalesReport
        Me.taReptSaveForSalesReport = New Inventory_Manager.dsReptSaveForSalesReportTableAdapters.tblPrintSalesReportTableAdapter
        CType(Me.dgvInvoices, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbInvoicesDataSet3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetPaidData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsAllBetweenDTSNotClosedInv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsAllBtweenDatesAlsoClosedInv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSelectedCustomersBtwnDatesNotClosed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetDataToGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsReptSaveForSalesReport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblHeader
        '
        Me.lblHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.Location = New System.Drawing.Point(0, 0)
        Me.lblHeader.Size = New System.Drawing.Size(840, 36)
        Me.lblHeader.TabIndex = 0
        Me.lblHeader.Text = "Invoices"
        Me.lblHeader.BackColor = System.Drawing.Color.Black
        Me.lblHeader.ForeColor = System.Drawing.Color.White
        Me.lblHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblHeader.Name = "lblHeader"
        '
        'cmdEdit
        '
        Me.cmdEdit.Location = New System.Drawing.Point(8, 42)
        Me.cmdEdit.Size = New System.Drawing.Size(101, 24)
        Me.cmdEdit.TabIndex = 1
        Me.cmdEdit.Text = "Edit"
        Me.cmdEdit.UseVisualStyleBackColor = True
        Me.cmdEdit.Name = "cmdEdit"
        '
        'cmdPrint
        '
        Me.cmdPrint.Location = New System.Drawing.Point(115, 42)
        Me.cmdPrint.Size = New System.Drawing.Size(101, 24)
        Me.cmdPrint.TabIndex = 2
        Me.cmdPrint.Text = "Print"
        Me.cmdPrint.UseVisualStyleBackColor = True
        Me.cmdPrint.Name = "cmdPrint"
        '
        'cmdPayment
        '
        Me.cmdPayment.Location = New System.Drawing.Point(222, 42)
        Me.cmdPayment.Size = New System.Drawing.Size(140, 24)
        Me.cmdPayment.TabIndex = 3
        Me.cmdPayment.Text = "Receive Payment"
        Me.cmdPayment.UseVisualStyleBackColor = True
        Me.cmdPayment.Name = "cmdPayment"
        '
        'cmdSalesReport
        '
        Me.cmdSalesReport.Location = New System.Drawing.Point(368, 42)
        Me.cmdSalesReport.Size = New System.Drawing.Size(140, 24)
        Me.cmdSalesReport.TabIndex = 4
        Me.cmdSalesReport.Text = "Sales Report"
        Me.cmdSalesReport.UseVisualStyleBackColor = True
        Me.cmdSalesReport.Name = "cmdSalesReport"
        '
        'dgvInvoices
        '
        Me.dgvInvoices.AllowUserToAddRows = False
        Me.dgvInvoices.AllowUserToDeleteRows = False
        Me.dgvInvoices.BackgroundColor = System.Drawing.SystemColors.Info
        Me.dgvInvoices.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvInvoices.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.InvoiceNo, Me.InvDate, Me.CustomerID, Me.Crncy, Me.InvValue, Me.AmntRec, Me.Balance, Me.Status})
        Me.dgvInvoices.Location = New System.Drawing.Point(7, 72)
        Me.dgvInvoices.MultiSelect = False
        Me.dgvInvoices.ReadOnly = True
        Me.dgvInvoices.RowHeadersWidth = 25
        Me.dgvInvoices.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvInvoices.Size = New System.Drawing.Size(826, 480)
        Me.dgvInvoices.TabIndex = 5
        Me.dgvInvoices.Name = "dgvInvoices"
        '
        'InvoiceNo
        '
        Me.InvoiceNo.HeaderText = "Invoice No."
        Me.InvoiceNo.ReadOnly = True
        Me.InvoiceNo.Width = 110
        Me.InvoiceNo.Name = "InvoiceNo"
        '
        'InvDate
        '
        Me.InvDate.HeaderText = "Invoice Date"
        Me.InvDate.ReadOnly = True
        Me.InvDate.Width = 100
        Me.InvDate.Name = "InvDate"
        '
        'CustomerID
        '
        Me.CustomerID.HeaderText = "Buyer ID"
        Me.CustomerID.ReadOnly = True
        Me.CustomerID.Width = 150
        Me.CustomerID.Name = "CustomerID"
        '
        'Crncy
        '
        Me.Crncy.HeaderText = "Currency"
        Me.Crncy.ReadOnly = True
        Me.Crncy.Width = 60
        Me.Crncy.Name = "Crncy"
        '
        'InvValue
        '
        Me.InvValue.HeaderText = "Inv. Value"
        Me.InvValue.ReadOnly = True
        Me.InvValue.Width = 90
        Me.InvValue.Name = "InvValue"
        '
        'AmntRec
        '
        Me.AmntRec.HeaderText = "Amnt Rec."
        Me.AmntRec.ReadOnly = True
        Me.AmntRec.Width = 90
        Me.AmntRec.Name = "AmntRec"
        '
        'Balance
        '
        Me.Balance.HeaderText = "Balance"
        Me.Balance.ReadOnly = True
        Me.Balance.Width = 90
        Me.Balance.Name = "Balance"
        '
        'Status
        '
        Me.Status.HeaderText = "Status"
        Me.Status.ReadOnly = True
        Me.Status.Width = 70
        Me.Status.Name = "Status"
        '
        'lblTotal
        '
        Me.lblTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.Location = New System.Drawing.Point(7, 558)
        Me.lblTotal.Size = New System.Drawing.Size(260, 24)
        Me.lblTotal.TabIndex = 6
        Me.lblTotal.Text = "Total Value:"
        Me.lblTotal.Name = "lblTotal"
        '
        'lblRec
        '
        Me.lblRec.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRec.Location = New System.Drawing.Point(273, 558)
        Me.lblRec.Size = New System.Drawing.Size(260, 24)
        Me.lblRec.TabIndex = 7
        Me.lblRec.Text = "Total Received:"
        Me.lblRec.Name = "lblRec"
        '
        'lblBal
        '
        Me.lblBal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBal.Location = New System.Drawing.Point(539, 558)
        Me.lblBal.Size = New System.Drawing.Size(290, 24)
        Me.lblBal.TabIndex = 8
        Me.lblBal.Text = "Balance Due:"
        Me.lblBal.Name = "lblBal"
        '
        'DbInvoicesDataSet3
        '
        Me.DbInvoicesDataSet3.DataSetName = "dbInvoicesDataSet3"
        Me.DbInvoicesDataSet3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taViewInvoices
        '
        Me.taViewInvoices.ClearBeforeFill = True
        '
        'DsGetPaidData
        '
        Me.DsGetPaidData.DataSetName = "dsGetPaidData"
        Me.DsGetPaidData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetPaidData
        '
        Me.taGetPaidData.ClearBeforeFill = True
        '
        'DsAllBetweenDTSNotClosedInv
        '
        Me.DsAllBetweenDTSNotClosedInv.DataSetName = "dsAllBetweenDTSNotClosedInv"
        Me.DsAllBetweenDTSNotClosedInv.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taAllBetweenDTSNotClosedInv
        '
        Me.taAllBetweenDTSNotClosedInv.ClearBeforeFill = True
        '
        'DsAllBtweenDatesAlsoClosedInv
        '
        Me.DsAllBtweenDatesAlsoClosedInv.DataSetName = "DsAllBtweenDatesAlsoClosedInv"
        Me.DsAllBtweenDatesAlsoClosedInv.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taAllBtweenDatesAlsoClosedInv
        '
        Me.taAllBtweenDatesAlsoClosedInv.ClearBeforeFill = True
        '
        'DsSelectedCustomersBtwnDatesNotClosed
        '
        Me.DsSelectedCustomersBtwnDatesNotClosed.DataSetName = "dsSelectedCustomersBtwnDatesNotClosed"
        Me.DsSelectedCustomersBtwnDatesNotClosed.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taSelectedCustomersBtwnDatesNotClosed
        '
        Me.taSelectedCustomersBtwnDatesNotClosed.ClearBeforeFill = True
        '
        'DsGetDataToGrid
        '
        Me.DsGetDataToGrid.DataSetName = "dsGetDataToGrid"
        Me.DsGetDataToGrid.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetDataToGrid
        '
        Me.taGetDataToGrid.ClearBeforeFill = True
        '
        'DsReptSaveForSalesReport
        '
        Me.DsReptSaveForSalesReport.DataSetName = "dsReptSaveForSalesReport"
        Me.DsReptSaveForSalesReport.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taReptSaveForSalesReport
        '
        Me.taReptSaveForSalesReport.ClearBeforeFill = True
        '
        'frmViewInvoices
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(840, 590)
        Me.Text = "Inventory Manager - Invoices"
        Me.Controls.Add(Me.lblBal)
        Me.Controls.Add(Me.lblRec)
        Me.Controls.Add(Me.lblTotal)
        Me.Controls.Add(Me.dgvInvoices)
        Me.Controls.Add(Me.cmdSalesReport)
        Me.Controls.Add(Me.cmdPayment)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cmdEdit)
        Me.Controls.Add(Me.lblHeader)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmViewInvoices"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.dgvInvoices, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbInvoicesDataSet3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetPaidData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsAllBetweenDTSNotClosedInv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsAllBtweenDatesAlsoClosedInv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSelectedCustomersBtwnDatesNotClosed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetDataToGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsReptSaveForSalesReport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents cmdEdit As System.Windows.Forms.Button
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents cmdPayment As System.Windows.Forms.Button
    Friend WithEvents cmdSalesReport As System.Windows.Forms.Button
    Friend WithEvents dgvInvoices As System.Windows.Forms.DataGridView
    Friend WithEvents InvoiceNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InvDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Crncy As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InvValue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmntRec As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Balance As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Status As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents lblRec As System.Windows.Forms.Label
    Friend WithEvents lblBal As System.Windows.Forms.Label
    Friend WithEvents DbInvoicesDataSet3 As Inventory_Manager.dbInvoicesDataSet3
    Friend WithEvents taViewInvoices As Inventory_Manager.dbInvoicesDataSet3TableAdapters.tblInvSummaryTableAdapter
    Friend WithEvents DsGetPaidData As Inventory_Manager.dsGetPaidData
    Friend WithEvents taGetPaidData As Inventory_Manager.dsGetPaidDataTableAdapters.tblInvSummaryTableAdapter
    Friend WithEvents DsAllBetweenDTSNotClosedInv As Inventory_Manager.dsAllBetweenDTSNotClosedInv
    Friend WithEvents taAllBetweenDTSNotClosedInv As Inventory_Manager.dsAllBetweenDTSNotClosedInvTableAdapters.tblInvSummaryTableAdapter
    Friend WithEvents DsAllBtweenDatesAlsoClosedInv As Inventory_Manager.DsAllBtweenDatesAlsoClosedInv
    Friend WithEvents taAllBtweenDatesAlsoClosedInv As Inventory_Manager.DsAllBtweenDatesAlsoClosedInvTableAdapters.tblInvSummaryTableAdapter
    Friend WithEvents DsSelectedCustomersBtwnDatesNotClosed As Inventory_Manager.dsSelectedCustomersBtwnDatesNotClosed
    Friend WithEvents taSelectedCustomersBtwnDatesNotClosed As Inventory_Manager.dsSelectedCustomersBtwnDatesNotClosedTableAdapters.tblInvSummaryTableAdapter
    Friend WithEvents DsGetDataToGrid As Inventory_Manager.dsGetDataToGrid
    Friend WithEvents taGetDataToGrid As Inventory_Manager.dsGetDataToGridTableAdapters.tblInvSummaryTableAdapter
    Friend WithEvents DsReptSaveForSalesReport As Inventory_Manager.dsReptSaveForSalesReport
    Friend WithEvents taReptSaveForSalesReport As Inventory_Manager.dsReptSaveForSalesReportTableAdapters.tblPrintSalesReportTableAdapter
End Class
End Namespace
