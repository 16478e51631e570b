Namespace Inventory_Manager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInvoiceCriteria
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
        Me.lblPONo = New System.Windows.Forms.Label
        Me.cmbInvoiceNo = New System.Windows.Forms.ComboBox
        Me.TblInvSummaryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbInvoicesDataSet = New Inventory_Manager.dbInvoicesDataSet
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rbInvoiceNo = New System.Windows.Forms.RadioButton
        Me.rbAllBWDates = New System.Windows.Forms.RadioButton
        Me.rbSelectedBWDates = New System.Windows.Forms.RadioButton
        Me.rbSelectedCustomers = New System.Windows.Forms.RadioButton
        Me.rbAllInvoices = New System.Windows.Forms.RadioButton
        Me.cmdShow = New System.Windows.Forms.Button
        Me.dpkTo = New System.Windows.Forms.DateTimePicker
        Me.chkShowClosedAlso = New System.Windows.Forms.CheckBox
        Me.dpkFrom = New System.Windows.Forms.DateTimePicker
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbCustomerID = New System.Windows.Forms.ComboBox
        Me.TblCustomerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbMasterDataSet1 = New Inventory_Manager.dbMasterDataSet1
        Me.DsGetInvForEdit = New Inventory_Manager.dsGetInvForEdit
        Me.DsGetInvForEditBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblInvSummaryTableAdapter = New Inventory_Manager.dbInvoicesDataSetTableAdapters.tblInvSummaryTableAdapter
        Me.TblCustomerTableAdapter = New Inventory_Manager.dbMasterDataSet1TableAdapters.tblCustomerTableAdapter
        CType(Me.TblInvSummaryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbInvoicesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TblCustomerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbMasterDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetInvForEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetInvForEditBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblPONo
        '
        Me.lblPONo.AutoSize = True
        Me.lblPONo.Location = New System.Drawing.Point(3, 9)
        Me.lblPONo.Name = "lblPONo"
        Me.lblPONo.Size = New System.Drawing.Size(95, 13)
        Me.lblPONo.TabIndex = 27
        Me.lblPONo.Text = "Select Invoice No."
        '
        'cmbInvoiceNo
        '
        Me.cmbInvoiceNo.DataSource = Me.TblInvSummaryBindingSource
        Me.cmbInvoiceNo.DisplayMember = "InvNo"
        Me.cmbInvoiceNo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInvoiceNo.Enabled = False
        Me.cmbInvoiceNo.FormattingEnabled = True
        Me.cmbInvoiceNo.Location = New System.Drawing.Point(6, 25)
        Me.cmbInvoiceNo.Name = "cmbInvoiceNo"
        Me.cmbInvoiceNo.Size = New System.Drawing.Size(235, 21)
        Me.cmbInvoiceNo.TabIndex = 26
        Me.cmbInvoiceNo.ValueMember = "InvNo"
        '
        'TblInvSummaryBindingSource
        '
        Me.TblInvSummaryBindingSource.DataMember = "tblInvSummary"
        Me.TblInvSummaryBindingSource.DataSource = Me.DbInvoicesDataSet
        '
        'DbInvoicesDataSet
        '
        Me.DbInvoicesDataSet.DataSetName = "dbInvoicesDataSet"
        Me.DbInvoicesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rbInvoiceNo)
        Me.GroupBox1.Controls.Add(Me.rbAllBWDates)
        Me.GroupBox1.Controls.Add(Me.rbSelectedBWDates)
        Me.GroupBox1.Controls.Add(Me.rbSelectedCustomers)
        Me.GroupBox1.Controls.Add(Me.rbAllInvoices)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox1.Location = New System.Drawing.Point(332, 9)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(250, 166)
        Me.GroupBox1.TabIndex = 25
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Show Invoices For"
        '
        'rbInvoiceNo
        '
        Me.rbInvoiceNo.AutoSize = True
        Me.rbInvoiceNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbInvoiceNo.ForeColor = System.Drawing.Color.Black
        Me.rbInvoiceNo.Location = New System.Drawing.Point(10, 138)
        Me.rbInvoiceNo.Name = "rbInvoiceNo"
        Me.rbInvoiceNo.Size = New System.Drawing.Size(137, 21)
        Me.rbInvoiceNo.TabIndex = 23
        Me.rbInvoiceNo.Text = "Given Invoice No."
        Me.rbInvoiceNo.UseVisualStyleBackColor = True
        '
        'rbAllBWDates
        '
        Me.rbAllBWDates.AutoSize = True
        Me.rbAllBWDates.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbAllBWDates.ForeColor = System.Drawing.Color.Black
        Me.rbAllBWDates.Location = New System.Drawing.Point(10, 81)
        Me.rbAllBWDates.Name = "rbAllBWDates"
        Me.rbAllBWDates.Size = New System.Drawing.Size(140, 21)
        Me.rbAllBWDates.TabIndex = 22
        Me.rbAllBWDates.Text = "All Between Dates"
        Me.rbAllBWDates.UseVisualStyleBackColor = True
        '
        'rbSelectedBWDates
        '
        Me.rbSelectedBWDates.AutoSize = True
        Me.rbSelectedBWDates.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbSelectedBWDates.ForeColor = System.Drawing.Color.Black
        Me.rbSelectedBWDates.Location = New System.Drawing.Point(10, 108)
        Me.rbSelectedBWDates.Name = "rbSelectedBWDates"
        Me.rbSelectedBWDates.Size = New System.Drawing.Size(244, 21)
        Me.rbSelectedBWDates.TabIndex = 21
        Me.rbSelectedBWDates.Text = "Selected Customer Between Dates"
        Me.rbSelectedBWDates.UseVisualStyleBackColor = True
        '
        'rbSelectedCustomers
        '
        Me.rbSelectedCustomers.AutoSize = True
        Me.rbSelectedCustomers.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbSelectedCustomers.ForeColor = System.Drawing.Color.Black
        Me.rbSelectedCustomers.Location = New System.Drawing.Point(10, 54)
        Me.rbSelectedCustomers.Name = "rbSelectedCustomers"
        Me.rbSelectedCustomers.Size = New System.Drawing.Size(178, 21)
        Me.rbSelectedCustomers.TabIndex = 20
        Me.rbSelectedCustomers.Text = "Selected Customer Only"
        Me.rbSelectedCustomers.UseVisualStyleBackColor = True
        '
        'rbAllInvoices
        '
        Me.rbAllInvoices.AutoSize = True
        Me.rbAllInvoices.Checked = True
        Me.rbAllInvoices.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbAllInvoices.ForeColor = System.Drawing.Color.Black
        Me.rbAllInvoices.Location = New System.Drawing.Point(10, 27)
        Me.rbAllInvoices.Name = "rbAllInvoices"
        Me.rbAllInvoices.Size = New System.Drawing.Size(41, 21)
        Me.rbAllInvoices.TabIndex = 19
        Me.rbAllInvoices.TabStop = True
        Me.rbAllInvoices.Text = "All"
        Me.rbAllInvoices.UseVisualStyleBackColor = True
        '
        'cmdShow
        '
        Me.cmdShow.Location = New System.Drawing.Point(484, 181)
        Me.cmdShow.Name = "cmdShow"
        Me.cmdShow.Size = New System.Drawing.Size(99, 28)
        Me.cmdShow.TabIndex = 24
        Me.cmdShow.Text = "Show"
        Me.cmdShow.UseVisualStyleBackColor = True
        '
        'dpkTo
        '
        Me.dpkTo.Enabled = False
        Me.dpkTo.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dpkTo.Location = New System.Drawing.Point(75, 155)
        Me.dpkTo.Name = "dpkTo"
        Me.dpkTo.Size = New System.Drawing.Size(166, 20)
        Me.dpkTo.TabIndex = 22
        '
        'chkShowClosedAlso
        '
        Me.chkShowClosedAlso.AutoSize = True
        Me.chkShowClosedAlso.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkShowClosedAlso.ForeColor = System.Drawing.Color.Maroon
        Me.chkShowClosedAlso.Location = New System.Drawing.Point(6, 186)
        Me.chkShowClosedAlso.Name = "chkShowClosedAlso"
        Me.chkShowClosedAlso.Size = New System.Drawing.Size(193, 21)
        Me.chkShowClosedAlso.TabIndex = 23
        Me.chkShowClosedAlso.Text = "Show Closed Invoices also"
        Me.chkShowClosedAlso.UseVisualStyleBackColor = True
        '
        'dpkFrom
        '
        Me.dpkFrom.Enabled = False
        Me.dpkFrom.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dpkFrom.Location = New System.Drawing.Point(74, 129)
        Me.dpkFrom.Name = "dpkFrom"
        Me.dpkFrom.Size = New System.Drawing.Size(167, 20)
        Me.dpkFrom.TabIndex = 21
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 155)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 13)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "To Date"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 131)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 13)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "From Date"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 13)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Select Customer ID"
        '
        'cmbCustomerID
        '
        Me.cmbCustomerID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCustomerID.Enabled = False
        Me.cmbCustomerID.FormattingEnabled = True
        Me.cmbCustomerID.Location = New System.Drawing.Point(6, 76)
        Me.cmbCustomerID.Name = "cmbCustomerID"
        Me.cmbCustomerID.Size = New System.Drawing.Size(235, 21)
        Me.cmbCustomerID.TabIndex = 17
        '
        'TblCustomerBindingSource
        '
        Me.TblCustomerBindingSource.DataMember = "tblCustomer"
        Me.TblCustomerBindingSource.DataSource = Me.DbMasterDataSet1
        '
        'DbMasterDataSet1
        '
        Me.DbMasterDataSet1.DataSetName = "dbMasterDataSet1"
        Me.DbMasterDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsGetInvForEdit
        '
        Me.DsGetInvForEdit.DataSetName = "dsGetInvForEdit"
        Me.DsGetInvForEdit.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsGetInvForEditBindingSource
        '
        Me.DsGetInvForEditBindingSource.DataSource = Me.DsGetInvForEdit
        Me.DsGetInvForEditBindingSource.Position = 0
        '
        'TblInvSummaryTableAdapter
        '
        Me.TblInvSummaryTableAdapter.ClearBeforeFill = True
        '
        'TblCustomerTableAdapter
        '
        Me.TblCustomerTableAdapter.ClearBeforeFill = True
        '
        'frmInvoiceCriteria
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(586, 211)
        Me.Controls.Add(Me.lblPONo)
        Me.Controls.Add(Me.cmbInvoiceNo)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmdShow)
        Me.Controls.Add(Me.dpkTo)
        Me.Controls.Add(Me.chkShowClosedAlso)
        Me.Controls.Add(Me.dpkFrom)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmbCustomerID)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmInvoiceCriteria"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inventory Manager"
        CType(Me.TblInvSummaryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbInvoicesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.TblCustomerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbMasterDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetInvForEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetInvForEditBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblPONo As System.Windows.Forms.Label
    Friend WithEvents cmbInvoiceNo As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rbInvoiceNo As System.Windows.Forms.RadioButton
    Friend WithEvents rbAllBWDates As System.Windows.Forms.RadioButton
    Friend WithEvents rbSelectedBWDates As System.Windows.Forms.RadioButton
    Friend WithEvents rbSelectedCustomers As System.Windows.Forms.RadioButton
    Friend WithEvents rbAllInvoices As System.Windows.Forms.RadioButton
    Friend WithEvents cmdShow As System.Windows.Forms.Button
    Friend WithEvents dpkTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents chkShowClosedAlso As System.Windows.Forms.CheckBox
    Friend WithEvents dpkFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbCustomerID As System.Windows.Forms.ComboBox
    Friend WithEvents DsGetInvForEditBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetInvForEdit As Inventory_Manager.dsGetInvForEdit
    Friend WithEvents DbInvoicesDataSet As Inventory_Manager.dbInvoicesDataSet
    Friend WithEvents TblInvSummaryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblInvSummaryTableAdapter As Inventory_Manager.dbInvoicesDataSetTableAdapters.tblInvSummaryTableAdapter
    Friend WithEvents DbMasterDataSet1 As Inventory_Manager.dbMasterDataSet1
    Friend WithEvents TblCustomerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblCustomerTableAdapter As Inventory_Manager.dbMasterDataSet1TableAdapters.tblCustomerTableAdapter
End Class
End Namespace
