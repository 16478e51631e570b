Namespace Inventory_Manager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPaymentReceived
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
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbBName = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbInvNo = New System.Windows.Forms.ComboBox
        Me.lblInvoice = New System.Windows.Forms.Label
        Me.lblTotalValue = New System.Windows.Forms.Label
        Me.lblAmntRec = New System.Windows.Forms.Label
        Me.lblBalance = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtAmount = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.dpkRecDate = New System.Windows.Forms.DateTimePicker
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtRecBy = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.cmbMode = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.cmbBank = New System.Windows.Forms.ComboBox
        Me.cmdSave = New System.Windows.Forms.Button
        Me.DsFillCustCombo = New Inventory_Manager.dsFillCustCombo
        Me.taFillCustCombo = New Inventory_Manager.dsFillCustComboTableAdapters.tblCustomerTableAdapter
        Me.DsGetPaidData = New Inventory_Manager.dsGetPaidData
        Me.taGetPaidData = New Inventory_Manager.dsGetPaidDataTableAdapters.tblInvSummaryTableAdapter
        Me.DsGetDataToGrid = New Inventory_Manager.dsGetDataToGrid
        Me.taGetDataToGrid = New Inventory_Manager.dsGetDataToGridTableAdapters.tblInvSummaryTableAdapter
        Me.DsPaymentRec = New Inventory_Manager.DsPaymentRec
        Me.taPaymentRec = New Inventory_Manager.DsPaymentRecTableAdapters.tblInvPaymentsTableAdapter
        Me.DsUPDCreditLimit = New Inventory_Manager.dsUPDCreditLimit
        Me.taUPDCreditLimit = New Inventory_Manager.dsUPDCreditLimitTableAdapters.tblCustomerTableAdapter
        Me.DbMasterDataSet7 = New Inventory_Manager.dbMasterDataSet7
        Me.TblBanksTableAdapter = New Inventory_Manager.dbMasterDataSet7TableAdapters.tblBanksTableAdapter
        CType(Me.DsFillCustCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetPaidData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetDataToGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPaymentRec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsUPDCreditLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbMasterDataSet7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Size = New System.Drawing.Size(600, 36)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Receive Payment Against Invoice"
        Me.Label3.BackColor = System.Drawing.Color.Black
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label3.Name = "Label3"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 48)
        Me.Label1.Size = New System.Drawing.Size(110, 18)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Buyer ID"
        Me.Label1.Name = "Label1"
        '
        'cmbBName
        '
        Me.cmbBName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbBName.FormattingEnabled = True
        Me.cmbBName.Location = New System.Drawing.Point(130, 45)
        Me.cmbBName.Size = New System.Drawing.Size(300, 24)
        Me.cmbBName.TabIndex = 2
        Me.cmbBName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBName.Name = "cmbBName"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 80)
        Me.Label2.Size = New System.Drawing.Size(110, 18)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Invoice No."
        Me.Label2.Name = "Label2"
        '
        'cmbInvNo
        '
        Me.cmbInvNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbInvNo.FormattingEnabled = True
        Me.cmbInvNo.Location = New System.Drawing.Point(130, 77)
        Me.cmbInvNo.Size = New System.Drawing.Size(300, 24)
        Me.cmbInvNo.TabIndex = 4
        Me.cmbInvNo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInvNo.Name = "cmbInvNo"
        '
        'lblInvoice
        '
        Me.lblInvoice.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInvoice.Location = New System.Drawing.Point(12, 112)
        Me.lblInvoice.Size = New System.Drawing.Size(576, 22)
        Me.lblInvoice.TabIndex = 5
        Me.lblInvoice.Text = ""
        Me.lblInvoice.BackColor = System.Drawing.Color.Black
        Me.lblInvoice.ForeColor = System.Drawing.Color.White
        Me.lblInvoice.Name = "lblInvoice"
        '
        'lblTotalValue
        '
        Me.lblTotalValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalValue.Location = New System.Drawing.Point(12, 140)
        Me.lblTotalValue.Size = New System.Drawing.Size(190, 22)
        Me.lblTotalValue.TabIndex = 6
        Me.lblTotalValue.Text = "Invoice Value:"
        Me.lblTotalValue.Name = "lblTotalValue"
        '
        'lblAmntRec
        '
        Me.lblAmntRec.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmntRec.Location = New System.Drawing.Point(205, 140)
        Me.lblAmntRec.Size = New System.Drawing.Size(190, 22)
        Me.lblAmntRec.TabIndex = 7
        Me.lblAmntRec.Text = "Received:"
        Me.lblAmntRec.Name = "lblAmntRec"
        '
        'lblBalance
        '
        Me.lblBalance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBalance.Location = New System.Drawing.Point(398, 140)
        Me.lblBalance.Size = New System.Drawing.Size(190, 22)
        Me.lblBalance.TabIndex = 8
        Me.lblBalance.Text = "Balance Due:"
        Me.lblBalance.ForeColor = System.Drawing.Color.Maroon
        Me.lblBalance.Name = "lblBalance"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 178)
        Me.Label4.Size = New System.Drawing.Size(110, 18)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Amount Received"
        Me.Label4.Name = "Label4"
        '
        'txtAmount
        '
        Me.txtAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmount.Location = New System.Drawing.Point(130, 175)
        Me.txtAmount.Size = New System.Drawing.Size(150, 22)
        Me.txtAmount.TabIndex = 10
        Me.txtAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmount.Name = "txtAmount"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(300, 178)
        Me.Label5.Size = New System.Drawing.Size(60, 18)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Dated"
        Me.Label5.Name = "Label5"
        '
        'dpkRecDate
        '
        Me.dpkRecDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dpkRecDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dpkRecDate.Location = New System.Drawing.Point(365, 175)
        Me.dpkRecDate.Size = New System.Drawing.Size(120, 22)
        Me.dpkRecDate.TabIndex = 12
        Me.dpkRecDate.Name = "dpkRecDate"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(12, 210)
        Me.Label6.Size = New System.Drawing.Size(110, 18)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Received By"
        Me.Label6.Name = "Label6"
        '
        'txtRecBy
        '
        Me.txtRecBy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRecBy.Location = New System.Drawing.Point(130, 207)
        Me.txtRecBy.Size = New System.Drawing.Size(150, 22)
        Me.txtRecBy.TabIndex = 14
        Me.txtRecBy.Name = "txtRecBy"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(12, 242)
        Me.Label7.Size = New System.Drawing.Size(110, 18)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Mode"
        Me.Label7.Name = "Label7"
        '
        'cmbMode
        '
        Me.cmbMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMode.FormattingEnabled = True
        Me.cmbMode.Location = New System.Drawing.Point(130, 239)
        Me.cmbMode.Size = New System.Drawing.Size(150, 24)
        Me.cmbMode.TabIndex = 16
        Me.cmbMode.Items.AddRange(New Object() {"Cash", "Cheque", "Bank Transfer", "Credit Card"})
        Me.cmbMode.Name = "cmbMode"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(12, 274)
        Me.Label8.Size = New System.Drawing.Size(110, 18)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "Bank"
        Me.Label8.Name = "Label8"
        '
        'cmbBank
        '
        Me.cmbBank.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbBank.FormattingEnabled = True
        Me.cmbBank.Location = New System.Drawing.Point(130, 271)
        Me.cmbBank.Size = New System.Drawing.Size(300, 24)
        Me.cmbBank.TabIndex = 18
        Me.cmbBank.Name = "cmbBank"
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(487, 305)
        Me.cmdSave.Size = New System.Drawing.Size(101, 28)
        Me.cmdSave.TabIndex = 19
        Me.cmdSave.Text = "Save"
        Me.cmdSave.UseVisualStyleBackColor = True
        Me.cmdSave.Name = "cmdSave"
        '
        'DsFillCustCombo
        '
        Me.DsFillCustCombo.DataSetName = "dsFillCustCombo"
        Me.DsFillCustCombo.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taFillCustCombo
        '
        Me.taFillCustCombo.ClearBeforeFill = True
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
        'DsGetDataToGrid
        '
        Me.DsGetDataToGrid.DataSetName = "dsGetDataToGrid"
        Me.DsGetDataToGrid.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetDataToGrid
        '
        Me.taGetDataToGrid.ClearBeforeFill = True
        '
        'DsPaymentRec
        '
        Me.DsPaymentRec.DataSetName = "DsPaymentRec"
        Me.DsPaymentRec.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taPaymentRec
        '
        Me.taPaymentRec.ClearBeforeFill = True
        '
        'DsUPDCreditLimit
        '
        Me.DsUPDCreditLimit.DataSetName = "dsUPDCreditLimit"
        Me.DsUPDCreditLimit.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taUPDCreditLimit
        '
        Me.taUPDCreditLimit.ClearBeforeFill = True
        '
        'DbMasterDataSet7
        '
        Me.DbMasterDataSet7.DataSetName = "dbMasterDataSet7"
        Me.DbMasterDataSet7.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblBanksTableAdapter
        '
        Me.TblBanksTableAdapter.ClearBeforeFill = True
        '
        'frmPaymentReceived
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(600, 345)
        Me.Text = "Inventory Manager - Payment Received"
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmbBank)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.cmbMode)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtRecBy)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.dpkRecDate)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtAmount)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblBalance)
        Me.Controls.Add(Me.lblAmntRec)
        Me.Controls.Add(Me.lblTotalValue)
        Me.Controls.Add(Me.lblInvoice)
        Me.Controls.Add(Me.cmbInvNo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmbBName)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmPaymentReceived"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.DsFillCustCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetPaidData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetDataToGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPaymentRec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsUPDCreditLimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbMasterDataSet7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbBName As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbInvNo As System.Windows.Forms.ComboBox
    Friend WithEvents lblInvoice As System.Windows.Forms.Label
    Friend WithEvents lblTotalValue As System.Windows.Forms.Label
    Friend WithEvents lblAmntRec As System.Windows.Forms.Label
    Friend WithEvents lblBalance As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents dpkRecDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtRecBy As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmbMode As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cmbBank As System.Windows.Forms.ComboBox
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents DsFillCustCombo As Inventory_Manager.dsFillCustCombo
    Friend WithEvents taFillCustCombo As Inventory_Manager.dsFillCustComboTableAdapters.tblCustomerTableAdapter
    Friend WithEvents DsGetPaidData As Inventory_Manager.dsGetPaidData
    Friend WithEvents taGetPaidData As Inventory_Manager.dsGetPaidDataTableAdapters.tblInvSummaryTableAdapter
    Friend WithEvents DsGetDataToGrid As Inventory_Manager.dsGetDataToGrid
    Friend WithEvents taGetDataToGrid As Inventory_Manager.dsGetDataToGridTableAdapters.tblInvSummaryTableAdapter
    Friend WithEvents DsPaymentRec As Inventory_Manager.DsPaymentRec
    Friend WithEvents taPaymentRec As Inventory_Manager.DsPaymentRecTableAdapters.tblInvPaymentsTableAdapter
    Friend WithEvents DsUPDCreditLimit As Inventory_Manager.dsUPDCreditLimit
    Friend WithEvents taUPDCreditLimit As Inventory_Manager.dsUPDCreditLimitTableAdapters.tblCustomerTableAdapter
    Friend WithEvents DbMasterDataSet7 As Inventory_Manager.dbMasterDataSet7
    Friend WithEvents TblBanksTableAdapter As Inventory_Manager.dbMasterDataSet7TableAdapters.tblBanksTableAdapter
End Class
End Namespace
