Namespace Inventory_Manager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPaymentsMade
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
        Me.cmbRefNo = New System.Windows.Forms.ComboBox
        Me.lblVendorID = New System.Windows.Forms.Label
        Me.lblAmount = New System.Windows.Forms.Label
        Me.lblPaid = New System.Windows.Forms.Label
        Me.lblBalance = New System.Windows.Forms.Label
        Me.dgvPayments = New System.Windows.Forms.DataGridView
        Me.PaidDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Paid = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Mode = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Bank = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PaidBy = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Balance = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtPaid = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.dpkPaidDate = New System.Windows.Forms.DateTimePicker
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmbMode = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtBank = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtPaymentRef = New System.Windows.Forms.TextBox
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdClose = New System.Windows.Forms.Button
        Me.DsPaymentSummary = New Inventory_Manager.dsPaymentSummary
        Me.taPaymentSummary = New Inventory_Manager.dsPaymentSummaryTableAdapters.tblPayablesTableAdapter
        Me.DsGetTotalFigures = New Inventory_Manager.dsGetTotalFigures
        Me.taGetTotalFigures = New Inventory_Manager.dsGetTotalFiguresTableAdapters.tblPayablesTableAdapter
        Me.DsPaymentMadeAC = New Inventory_Manager.dsPaymentMadeAC
        Me.taPaymentMadeAC = New Inventory_Manager.dsPaymentMadeACTableAdapters.tblPaymentsMadeTableAdapter
        CType(Me.dgvPayments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPaymentSummary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetTotalFigures, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPaymentMadeAC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Teal
        Me.Label1.Location = New System.Drawing.Point(14, 15)
        Me.Label1.Size = New System.Drawing.Size(110, 13)
        Me.Label1.Text = "Reference (PO No.)"
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        '
        'cmbRefNo
        '
        Me.cmbRefNo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRefNo.FormattingEnabled = True
        Me.cmbRefNo.Location = New System.Drawing.Point(130, 12)
        Me.cmbRefNo.Size = New System.Drawing.Size(200, 21)
        Me.cmbRefNo.Name = "cmbRefNo"
        Me.cmbRefNo.TabIndex = 1
        '
        'lblVendorID
        '
        Me.lblVendorID.AutoSize = True
        Me.lblVendorID.Location = New System.Drawing.Point(350, 15)
        Me.lblVendorID.Size = New System.Drawing.Size(200, 13)
        Me.lblVendorID.Text = "Vendor ID:"
        Me.lblVendorID.Name = "lblVendorID"
        Me.lblVendorID.TabIndex = 2
        '
        'lblAmount
        '
        Me.lblAmount.AutoSize = True
        Me.lblAmount.Location = New System.Drawing.Point(14, 45)
        Me.lblAmount.Size = New System.Drawing.Size(150, 13)
        Me.lblAmount.Text = "Amount:"
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.TabIndex = 3
        '
        'lblPaid
        '
        Me.lblPaid.AutoSize = True
        Me.lblPaid.Location = New System.Drawing.Point(200, 45)
        Me.lblPaid.Size = New System.Drawing.Size(150, 13)
        Me.lblPaid.Text = "Paid:"
        Me.lblPaid.Name = "lblPaid"
        Me.lblPaid.TabIndex = 4
        '
        'lblBalance
        '
        Me.lblBalance.AutoSize = True
        Me.lblBalance.Location = New System.Drawing.Point(400, 45)
        Me.lblBalance.Size = New System.Drawing.Size(150, 13)
        Me.lblBalance.Text = "Balance:"
        Me.lblBalance.Name = "lblBalance"
        Me.lblBalance.TabIndex = 5
        '
        'dgvPayments
        '
        Me.dgvPayments.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PaidDate, Me.Paid, Me.Mode, Me.Bank, Me.PaidBy, Me.Balance})
        Me.dgvPayments.AllowUserToAddRows = False
        Me.dgvPayments.AllowUserToDeleteRows = False
        Me.dgvPayments.BackgroundColor = System.Drawing.Color.White
        Me.dgvPayments.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPayments.Location = New System.Drawing.Point(14, 70)
        Me.dgvPayments.RowHeadersWidth = 25
        Me.dgvPayments.Size = New System.Drawing.Size(612, 190)
        Me.dgvPayments.ReadOnly = True
        Me.dgvPayments.Name = "dgvPayments"
        Me.dgvPayments.TabIndex = 6
        '
        'PaidDate
        '
        Me.PaidDate.HeaderText = "Paid On"
        Me.PaidDate.Width = 90
        Me.PaidDate.ReadOnly = True
        Me.PaidDate.Name = "PaidDate"
        '
        'Paid
        '
        Me.Paid.HeaderText = "Paid"
        Me.Paid.Width = 90
        Me.Paid.ReadOnly = True
        Me.Paid.Name = "Paid"
        '
        'Mode
        '
        Me.Mode.HeaderText = "Mode"
        Me.Mode.Width = 90
        Me.Mode.ReadOnly = True
        Me.Mode.Name = "Mode"
        '
        'Bank
        '
        Me.Bank.HeaderText = "Bank"
        Me.Bank.Width = 110
        Me.Bank.ReadOnly = True
        Me.Bank.Name = "Bank"
        '
        'PaidBy
        '
        Me.PaidBy.HeaderText = "Paid By"
        Me.PaidBy.Width = 90
        Me.PaidBy.ReadOnly = True
        Me.PaidBy.Name = "PaidBy"
        '
        'Balance
        '
        Me.Balance.HeaderText = "Balance"
        Me.Balance.Width = 100
        Me.Balance.ReadOnly = True
        Me.Balance.Name = "Balance"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Teal
        Me.Label2.Location = New System.Drawing.Point(14, 278)
        Me.Label2.Size = New System.Drawing.Size(80, 13)
        Me.Label2.Text = "Amount Paid"
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 7
        '
        'txtPaid
        '
        Me.txtPaid.Location = New System.Drawing.Point(130, 275)
        Me.txtPaid.Size = New System.Drawing.Size(120, 20)
        Me.txtPaid.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPaid.Name = "txtPaid"
        Me.txtPaid.TabIndex = 8
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Teal
        Me.Label3.Location = New System.Drawing.Point(280, 278)
        Me.Label3.Size = New System.Drawing.Size(60, 13)
        Me.Label3.Text = "Paid On"
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 9
        '
        'dpkPaidDate
        '
        Me.dpkPaidDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dpkPaidDate.Location = New System.Drawing.Point(350, 275)
        Me.dpkPaidDate.Size = New System.Drawing.Size(120, 20)
        Me.dpkPaidDate.Name = "dpkPaidDate"
        Me.dpkPaidDate.TabIndex = 10
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Teal
        Me.Label4.Location = New System.Drawing.Point(14, 308)
        Me.Label4.Size = New System.Drawing.Size(80, 13)
        Me.Label4.Text = "Mode"
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 11
        '
        'cmbMode
        '
        Me.cmbMode.FormattingEnabled = True
        Me.cmbMode.Items.AddRange(New Object() {"Cash", "Cheque", "Bank Transfer"})
        Me.cmbMode.Location = New System.Drawing.Point(130, 305)
        Me.cmbMode.Size = New System.Drawing.Size(120, 21)
        Me.cmbMode.Name = "cmbMode"
        Me.cmbMode.TabIndex = 12
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Teal
        Me.Label5.Location = New System.Drawing.Point(280, 308)
        Me.Label5.Size = New System.Drawing.Size(60, 13)
        Me.Label5.Text = "Bank"
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 13
        '
        'txtBank
        '
        Me.txtBank.Location = New System.Drawing.Point(350, 305)
        Me.txtBank.Size = New System.Drawing.Size(200, 20)
        Me.txtBank.Name = "txtBank"
        Me.txtBank.TabIndex = 14
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Teal
        Me.Label6.Location = New System.Drawing.Point(14, 338)
        Me.Label6.Size = New System.Drawing.Size(80, 13)
        Me.Label6.Text = "Payment Ref."
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 15
        '
        'txtPaymentRef
        '
        Me.txtPaymentRef.Location = New System.Drawing.Point(130, 335)
        Me.txtPaymentRef.Size = New System.Drawing.Size(200, 20)
        Me.txtPaymentRef.Name = "txtPaymentRef"
        Me.txtPaymentRef.TabIndex = 16
        '
        'cmdSave
        '
        Me.cmdSave.Enabled = False
        Me.cmdSave.Location = New System.Drawing.Point(440, 375)
        Me.cmdSave.Size = New System.Drawing.Size(90, 40)
        Me.cmdSave.Text = "Save Payment"
        Me.cmdSave.UseVisualStyleBackColor = True
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.TabIndex = 17
        '
        'cmdClose
        '
        Me.cmdClose.Location = New System.Drawing.Point(536, 375)
        Me.cmdClose.Size = New System.Drawing.Size(90, 40)
        Me.cmdClose.Text = "Close"
        Me.cmdClose.UseVisualStyleBackColor = True
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.TabIndex = 18
        '
        'DsPaymentSummary
        '
        Me.DsPaymentSummary.DataSetName = "dsPaymentSummary"
        Me.DsPaymentSummary.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taPaymentSummary
        '
        Me.taPaymentSummary.ClearBeforeFill = True
        '
        'DsGetTotalFigures
        '
        Me.DsGetTotalFigures.DataSetName = "dsGetTotalFigures"
        Me.DsGetTotalFigures.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetTotalFigures
        '
        Me.taGetTotalFigures.ClearBeforeFill = True
        '
        'DsPaymentMadeAC
        '
        Me.DsPaymentMadeAC.DataSetName = "dsPaymentMadeAC"
        Me.DsPaymentMadeAC.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taPaymentMadeAC
        '
        Me.taPaymentMadeAC.ClearBeforeFill = True
        '
        'frmPaymentsMade
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(640, 430)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.txtPaymentRef)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtBank)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cmbMode)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.dpkPaidDate)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtPaid)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.dgvPayments)
        Me.Controls.Add(Me.lblBalance)
        Me.Controls.Add(Me.lblPaid)
        Me.Controls.Add(Me.lblAmount)
        Me.Controls.Add(Me.lblVendorID)
        Me.Controls.Add(Me.cmbRefNo)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "frmPaymentsMade"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vendor's Payments Account"
        CType(Me.dgvPayments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPaymentSummary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetTotalFigures, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPaymentMadeAC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbRefNo As System.Windows.Forms.ComboBox
    Friend WithEvents lblVendorID As System.Windows.Forms.Label
    Friend WithEvents lblAmount As System.Windows.Forms.Label
    Friend WithEvents lblPaid As System.Windows.Forms.Label
    Friend WithEvents lblBalance As System.Windows.Forms.Label
    Friend WithEvents dgvPayments As System.Windows.Forms.DataGridView
    Friend WithEvents PaidDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Paid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Bank As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaidBy As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Balance As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtPaid As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dpkPaidDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbMode As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtBank As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtPaymentRef As System.Windows.Forms.TextBox
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents DsPaymentSummary As Inventory_Manager.dsPaymentSummary
    Friend WithEvents taPaymentSummary As Inventory_Manager.dsPaymentSummaryTableAdapters.tblPayablesTableAdapter
    Friend WithEvents DsGetTotalFigures As Inventory_Manager.dsGetTotalFigures
    Friend WithEvents taGetTotalFigures As Inventory_Manager.dsGetTotalFiguresTableAdapters.tblPayablesTableAdapter
    Friend WithEvents DsPaymentMadeAC As Inventory_Manager.dsPaymentMadeAC
    Friend WithEvents taPaymentMadeAC As Inventory_Manager.dsPaymentMadeACTableAdapters.tblPaymentsMadeTableAdapter
End Class
End Namespace
