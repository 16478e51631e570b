Namespace Inventory_Manager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmRepAmntRA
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRepAmntRA))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dgvPayments = New System.Windows.Forms.DataGridView()
        Me.InvoiceNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Crncy = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmntRec = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Balance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbBName = New System.Windows.Forms.ComboBox()
        Me.bsFillComboForBuyers = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsFillComboForBuyers = New Inventory_Manager.dsFillComboForBuyers()
        Me.taFillComboForBuyers = New Inventory_Manager.dsFillComboForBuyersTableAdapters.tblCustomerTableAdapter()
        Me.lblRec = New System.Windows.Forms.Label()
        Me.lblBal = New System.Windows.Forms.Label()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.bsLoadGridPayments = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsLoadGridPayments = New Inventory_Manager.dsLoadGridPayments()
        Me.taLoadGridPayments = New Inventory_Manager.dsLoadGridPaymentsTableAdapters.tblInvSummaryTableAdapter()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.cmdPrint = New System.Windows.Forms.Button()
        CType(Me.dgvPayments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsFillComboForBuyers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFillComboForBuyers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsLoadGridPayments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsLoadGridPayments, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 18)
        Me.Label1.TabIndex = 4
        '
        'dgvPayments
        '
        Me.dgvPayments.AllowUserToAddRows = False
        Me.dgvPayments.AllowUserToDeleteRows = False
        Me.dgvPayments.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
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
        Me.dgvPayments.GridColor = System.Drawing.Color.Teal
        Me.dgvPayments.Location = New System.Drawing.Point(7, 69)
        Me.dgvPayments.Name = "dgvPayments"
        Me.dgvPayments.ReadOnly = True
        Me.dgvPayments.RowHeadersWidth = 25
        Me.dgvPayments.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvPayments.Size = New System.Drawing.Size(762, 529)
        Me.dgvPayments.TabIndex = 2
        '
        'InvoiceNo
        '
        Me.InvoiceNo.HeaderText = "Invoice No."
        Me.InvoiceNo.Name = "InvoiceNo"
        Me.InvoiceNo.ReadOnly = True
        Me.InvoiceNo.Width = 120
        '
        'InvDate
        '
        Me.InvDate.HeaderText = "Invoice Date"
        Me.InvDate.Name = "InvDate"
        Me.InvDate.ReadOnly = True
        Me.InvDate.Width = 140
        '
        'Crncy
        '
        Me.Crncy.HeaderText = "Currency"
        Me.Crncy.Name = "Crncy"
        Me.Crncy.ReadOnly = True
        Me.Crncy.Width = 80
        '
        'InvValue
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.InvValue.DefaultCellStyle = DataGridViewCellStyle3
        Me.InvValue.HeaderText = "Inv. Value"
        Me.InvValue.Name = "InvValue"
        Me.InvValue.ReadOnly = True
        Me.InvValue.Width = 110
        '
        'AmntRec
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.AmntRec.DefaultCellStyle = DataGridViewCellStyle5
        Me.AmntRec.HeaderText = "Amnt Rec."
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
        Me.Balance.Width = 110
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 16)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Select Buyer ID"
        '
        'cmbBName
        '
        Me.cmbBName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbBName.FormattingEnabled = True
        Me.cmbBName.Location = New System.Drawing.Point(114, 39)
        Me.cmbBName.Name = "cmbBName"
        Me.cmbBName.Size = New System.Drawing.Size(485, 24)
        Me.cmbBName.TabIndex = 6
        '
        'bsFillComboForBuyers
        '
        Me.bsFillComboForBuyers.DataMember = "tblCustomer"
        Me.bsFillComboForBuyers.DataSource = Me.DsFillComboForBuyers
        '
        'DsFillComboForBuyers
        '
        Me.DsFillComboForBuyers.DataSetName = "dsFillComboForBuyers"
        Me.DsFillComboForBuyers.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taFillComboForBuyers
        '
        Me.taFillComboForBuyers.ClearBeforeFill = True
        '
        'lblRec
        '
        Me.lblRec.BackColor = System.Drawing.Color.Teal
        Me.lblRec.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRec.ForeColor = System.Drawing.Color.White
        Me.lblRec.Location = New System.Drawing.Point(239, 601)
        Me.lblRec.Name = "lblRec"
        Me.lblRec.Size = New System.Drawing.Size(229, 24)
        Me.lblRec.TabIndex = 7
        Me.lblRec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBal
        '
        Me.lblBal.BackColor = System.Drawing.Color.Teal
        Me.lblBal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBal.ForeColor = System.Drawing.Color.White
        Me.lblBal.Location = New System.Drawing.Point(474, 601)
        Me.lblBal.Name = "lblBal"
        Me.lblBal.Size = New System.Drawing.Size(248, 24)
        Me.lblBal.TabIndex = 8
        Me.lblBal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTotal
        '
        Me.lblTotal.BackColor = System.Drawing.Color.Teal
        Me.lblTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.ForeColor = System.Drawing.Color.White
        Me.lblTotal.Location = New System.Drawing.Point(7, 601)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(226, 24)
        Me.lblTotal.TabIndex = 9
        Me.lblTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'bsLoadGridPayments
        '
        Me.bsLoadGridPayments.DataMember = "tblInvSummary"
        Me.bsLoadGridPayments.DataSource = Me.DsLoadGridPayments
        '
        'DsLoadGridPayments
        '
        Me.DsLoadGridPayments.DataSetName = "dsLoadGridPayments"
        Me.DsLoadGridPayments.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taLoadGridPayments
        '
        Me.taLoadGridPayments.ClearBeforeFill = True
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Teal
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(-2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(771, 36)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "Detail Of Receivables By Selected Buyer"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "document"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'cmdPrint
        '
        Me.cmdPrint.Enabled = False
        Me.cmdPrint.Location = New System.Drawing.Point(621, 41)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(101, 21)
        Me.cmdPrint.TabIndex = 18
        Me.cmdPrint.Text = "Print"
        Me.cmdPrint.UseVisualStyleBackColor = True
        '
        'frmRepAmntRA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(771, 625)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblTotal)
        Me.Controls.Add(Me.lblBal)
        Me.Controls.Add(Me.lblRec)
        Me.Controls.Add(Me.cmbBName)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.dgvPayments)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmRepAmntRA"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inventory Manager"
        CType(Me.dgvPayments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsFillComboForBuyers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFillComboForBuyers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsLoadGridPayments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsLoadGridPayments, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dgvPayments As System.Windows.Forms.DataGridView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbBName As System.Windows.Forms.ComboBox
    Friend WithEvents bsFillComboForBuyers As System.Windows.Forms.BindingSource
    Friend WithEvents DsFillComboForBuyers As Inventory_Manager.dsFillComboForBuyers
    Friend WithEvents taFillComboForBuyers As Inventory_Manager.dsFillComboForBuyersTableAdapters.tblCustomerTableAdapter
    Friend WithEvents lblRec As System.Windows.Forms.Label
    Friend WithEvents lblBal As System.Windows.Forms.Label
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents bsLoadGridPayments As System.Windows.Forms.BindingSource
    Friend WithEvents DsLoadGridPayments As Inventory_Manager.dsLoadGridPayments
    Friend WithEvents taLoadGridPayments As Inventory_Manager.dsLoadGridPaymentsTableAdapters.tblInvSummaryTableAdapter
    Friend WithEvents InvoiceNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InvDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Crncy As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InvValue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmntRec As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Balance As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
End Class
End Namespace
