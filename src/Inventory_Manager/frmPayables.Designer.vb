Namespace Inventory_Manager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPayables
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle3 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle5 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle6 = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPayables))
        Me.lblTotal = New System.Windows.Forms.Label
        Me.lblBal = New System.Windows.Forms.Label
        Me.lblRec = New System.Windows.Forms.Label
        Me.cmbBName = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.dgvPayments = New System.Windows.Forms.DataGridView
        Me.InvoiceNo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.InvDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Crncy = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.InvValue = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AmntRec = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Balance = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.bsLoadComboWithhBuyers = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsLoadComboWithhBuyers = New Inventory_Manager.dsLoadComboWithhBuyers
        Me.taLoadComboWithhBuyers = New Inventory_Manager.dsLoadComboWithhBuyersTableAdapters.tblVendorsTableAdapter
        Me.bsLoadGridPayment = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbPOsDataSet3 = New Inventory_Manager.dbPOsDataSet3
        Me.taLoadGridPayment = New Inventory_Manager.dbPOsDataSet3TableAdapters.tblPOSummaryTableAdapter
        Me.bsGetPAStatus = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetPAStatus = New Inventory_Manager.dsGetPAStatus
        Me.taGetPAStatus = New Inventory_Manager.dsGetPAStatusTableAdapters.tblPayablesTableAdapter
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        CType(Me.dgvPayments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsLoadComboWithhBuyers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsLoadComboWithhBuyers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsLoadGridPayment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbPOsDataSet3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGetPAStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetPAStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTotal
        '
        Me.lblTotal.BackColor = System.Drawing.Color.Maroon
        Me.lblTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.ForeColor = System.Drawing.Color.White
        Me.lblTotal.Location = New System.Drawing.Point(2, 625)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(225, 24)
        Me.lblTotal.TabIndex = 15
        Me.lblTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBal
        '
        Me.lblBal.BackColor = System.Drawing.Color.Maroon
        Me.lblBal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBal.ForeColor = System.Drawing.Color.White
        Me.lblBal.Location = New System.Drawing.Point(475, 625)
        Me.lblBal.Name = "lblBal"
        Me.lblBal.Size = New System.Drawing.Size(232, 24)
        Me.lblBal.TabIndex = 14
        Me.lblBal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRec
        '
        Me.lblRec.BackColor = System.Drawing.Color.Maroon
        Me.lblRec.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRec.ForeColor = System.Drawing.Color.White
        Me.lblRec.Location = New System.Drawing.Point(233, 625)
        Me.lblRec.Name = "lblRec"
        Me.lblRec.Size = New System.Drawing.Size(236, 24)
        Me.lblRec.TabIndex = 13
        Me.lblRec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbBName
        '
        Me.cmbBName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbBName.FormattingEnabled = True
        Me.cmbBName.Location = New System.Drawing.Point(119, 42)
        Me.cmbBName.Name = "cmbBName"
        Me.cmbBName.Size = New System.Drawing.Size(399, 24)
        Me.cmbBName.TabIndex = 12
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(4, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(109, 16)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Select Vendor ID"
        '
        'dgvPayments
        '
        Me.dgvPayments.AllowUserToAddRows = False
        Me.dgvPayments.AllowUserToDeleteRows = False
        Me.dgvPayments.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvPayments.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvPayments.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvPayments.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvPayments.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPayments.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.InvoiceNo, Me.InvDate, Me.Crncy, Me.InvValue, Me.AmntRec, Me.Balance})
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.GradientActiveCaption
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvPayments.DefaultCellStyle = DataGridViewCellStyle4
        Me.dgvPayments.GridColor = System.Drawing.Color.Maroon
        Me.dgvPayments.Location = New System.Drawing.Point(-3, 72)
        Me.dgvPayments.Name = "dgvPayments"
        Me.dgvPayments.ReadOnly = True
        Me.dgvPayments.RowHeadersWidth = 25
        Me.dgvPayments.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvPayments.Size = New System.Drawing.Size(755, 550)
        Me.dgvPayments.TabIndex = 10
        '
        'InvoiceNo
        '
        Me.InvoiceNo.HeaderText = "Rec. Under"
        Me.InvoiceNo.Name = "InvoiceNo"
        Me.InvoiceNo.ReadOnly = True
        Me.InvoiceNo.Width = 150
        '
        'InvDate
        '
        Me.InvDate.HeaderText = "Ref. Date"
        Me.InvDate.Name = "InvDate"
        Me.InvDate.ReadOnly = True
        '
        'Crncy
        '
        Me.Crncy.HeaderText = "Currency"
        Me.Crncy.Name = "Crncy"
        Me.Crncy.ReadOnly = True
        Me.Crncy.Width = 70
        '
        'InvValue
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.InvValue.DefaultCellStyle = DataGridViewCellStyle3
        Me.InvValue.HeaderText = "Value"
        Me.InvValue.Name = "InvValue"
        Me.InvValue.ReadOnly = True
        Me.InvValue.Width = 120
        '
        'AmntRec
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.AmntRec.DefaultCellStyle = DataGridViewCellStyle5
        Me.AmntRec.HeaderText = "Amnt Paid"
        Me.AmntRec.Name = "AmntRec"
        Me.AmntRec.ReadOnly = True
        Me.AmntRec.Width = 120
        '
        'Balance
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.Balance.DefaultCellStyle = DataGridViewCellStyle6
        Me.Balance.HeaderText = "Balance"
        Me.Balance.Name = "Balance"
        Me.Balance.ReadOnly = True
        '
        'bsLoadComboWithhBuyers
        '
        Me.bsLoadComboWithhBuyers.DataMember = "tblVendors"
        Me.bsLoadComboWithhBuyers.DataSource = Me.DsLoadComboWithhBuyers
        '
        'DsLoadComboWithhBuyers
        '
        Me.DsLoadComboWithhBuyers.DataSetName = "dsLoadComboWithhBuyers"
        Me.DsLoadComboWithhBuyers.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taLoadComboWithhBuyers
        '
        Me.taLoadComboWithhBuyers.ClearBeforeFill = True
        '
        'bsLoadGridPayment
        '
        Me.bsLoadGridPayment.DataMember = "tblPOSummary"
        Me.bsLoadGridPayment.DataSource = Me.DbPOsDataSet3
        '
        'DbPOsDataSet3
        '
        Me.DbPOsDataSet3.DataSetName = "dbPOsDataSet3"
        Me.DbPOsDataSet3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taLoadGridPayment
        '
        Me.taLoadGridPayment.ClearBeforeFill = True
        '
        'bsGetPAStatus
        '
        Me.bsGetPAStatus.DataMember = "tblPayables"
        Me.bsGetPAStatus.DataSource = Me.DsGetPAStatus
        '
        'DsGetPAStatus
        '
        Me.DsGetPAStatus.DataSetName = "dsGetPAStatus"
        Me.DsGetPAStatus.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetPAStatus
        '
        Me.taGetPAStatus.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Maroon
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(1, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(750, 39)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Detail Of Payables By Selected Vendor"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdPrint
        '
        Me.cmdPrint.Enabled = False
        Me.cmdPrint.Location = New System.Drawing.Point(526, 42)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(82, 23)
        Me.cmdPrint.TabIndex = 17
        Me.cmdPrint.Text = "Print"
        Me.cmdPrint.UseVisualStyleBackColor = True
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "document"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'frmPayables
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(752, 650)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblTotal)
        Me.Controls.Add(Me.lblBal)
        Me.Controls.Add(Me.lblRec)
        Me.Controls.Add(Me.cmbBName)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.dgvPayments)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmPayables"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inventory Manager"
        CType(Me.dgvPayments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsLoadComboWithhBuyers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsLoadComboWithhBuyers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsLoadGridPayment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbPOsDataSet3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsGetPAStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetPAStatus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents lblBal As System.Windows.Forms.Label
    Friend WithEvents lblRec As System.Windows.Forms.Label
    Friend WithEvents cmbBName As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dgvPayments As System.Windows.Forms.DataGridView
    Friend WithEvents bsLoadGridPayment As System.Windows.Forms.BindingSource
    Friend WithEvents DbPOsDataSet3 As Inventory_Manager.dbPOsDataSet3
    Friend WithEvents taLoadGridPayment As Inventory_Manager.dbPOsDataSet3TableAdapters.tblPOSummaryTableAdapter
    Friend WithEvents bsLoadComboWithhBuyers As System.Windows.Forms.BindingSource
    Friend WithEvents DsLoadComboWithhBuyers As Inventory_Manager.dsLoadComboWithhBuyers
    Friend WithEvents taLoadComboWithhBuyers As Inventory_Manager.dsLoadComboWithhBuyersTableAdapters.tblVendorsTableAdapter
    Friend WithEvents InvoiceNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InvDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Crncy As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InvValue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmntRec As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Balance As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bsGetPAStatus As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetPAStatus As Inventory_Manager.dsGetPAStatus
    Friend WithEvents taGetPAStatus As Inventory_Manager.dsGetPAStatusTableAdapters.tblPayablesTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
End Class
End Namespace
