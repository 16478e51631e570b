Namespace Inventory_Manager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCriteriaPO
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
        Me.cmbVendorID = New System.Windows.Forms.ComboBox
        Me.TblVendorsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetVendorsViewPO = New Inventory_Manager.dsGetVendorsViewPO
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.dpkFrom = New System.Windows.Forms.DateTimePicker
        Me.dpkTo = New System.Windows.Forms.DateTimePicker
        Me.chkShowClosedAlso = New System.Windows.Forms.CheckBox
        Me.cmdShow = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rbPONo = New System.Windows.Forms.RadioButton
        Me.rbAllBWDates = New System.Windows.Forms.RadioButton
        Me.rbSelectedBWDates = New System.Windows.Forms.RadioButton
        Me.rbSelectedVendor = New System.Windows.Forms.RadioButton
        Me.rbAllPOs = New System.Windows.Forms.RadioButton
        Me.lblPONo = New System.Windows.Forms.Label
        Me.cmbPONo = New System.Windows.Forms.ComboBox
        Me.TblPOSummaryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbPOsDataSet = New Inventory_Manager.dbPOsDataSet
        Me.TblVendorsTableAdapter = New Inventory_Manager.dsGetVendorsViewPOTableAdapters.tblVendorsTableAdapter
        Me.TblPOSummaryTableAdapter = New Inventory_Manager.dbPOsDataSetTableAdapters.tblPOSummaryTableAdapter
        CType(Me.TblVendorsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetVendorsViewPO, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TblPOSummaryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbPOsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmbVendorID
        '
        Me.cmbVendorID.DataSource = Me.TblVendorsBindingSource
        Me.cmbVendorID.DisplayMember = "VendorID"
        Me.cmbVendorID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbVendorID.Enabled = False
        Me.cmbVendorID.FormattingEnabled = True
        Me.cmbVendorID.Location = New System.Drawing.Point(15, 76)
        Me.cmbVendorID.Name = "cmbVendorID"
        Me.cmbVendorID.Size = New System.Drawing.Size(235, 21)
        Me.cmbVendorID.TabIndex = 1
        Me.cmbVendorID.ValueMember = "VendorID"
        '
        'TblVendorsBindingSource
        '
        Me.TblVendorsBindingSource.DataMember = "tblVendors"
        Me.TblVendorsBindingSource.DataSource = Me.DsGetVendorsViewPO
        '
        'DsGetVendorsViewPO
        '
        Me.DsGetVendorsViewPO.DataSetName = "dsGetVendorsViewPO"
        Me.DsGetVendorsViewPO.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Select Vendor ID"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(18, 131)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "From Date"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(18, 155)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "To Date"
        '
        'dpkFrom
        '
        Me.dpkFrom.Enabled = False
        Me.dpkFrom.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dpkFrom.Location = New System.Drawing.Point(83, 129)
        Me.dpkFrom.Name = "dpkFrom"
        Me.dpkFrom.Size = New System.Drawing.Size(167, 20)
        Me.dpkFrom.TabIndex = 5
        '
        'dpkTo
        '
        Me.dpkTo.Enabled = False
        Me.dpkTo.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dpkTo.Location = New System.Drawing.Point(84, 155)
        Me.dpkTo.Name = "dpkTo"
        Me.dpkTo.Size = New System.Drawing.Size(166, 20)
        Me.dpkTo.TabIndex = 6
        '
        'chkShowClosedAlso
        '
        Me.chkShowClosedAlso.AutoSize = True
        Me.chkShowClosedAlso.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkShowClosedAlso.ForeColor = System.Drawing.Color.Maroon
        Me.chkShowClosedAlso.Location = New System.Drawing.Point(15, 186)
        Me.chkShowClosedAlso.Name = "chkShowClosedAlso"
        Me.chkShowClosedAlso.Size = New System.Drawing.Size(169, 21)
        Me.chkShowClosedAlso.TabIndex = 11
        Me.chkShowClosedAlso.Text = "Show Closed POs also"
        Me.chkShowClosedAlso.UseVisualStyleBackColor = True
        '
        'cmdShow
        '
        Me.cmdShow.Location = New System.Drawing.Point(493, 181)
        Me.cmdShow.Name = "cmdShow"
        Me.cmdShow.Size = New System.Drawing.Size(99, 28)
        Me.cmdShow.TabIndex = 13
        Me.cmdShow.Text = "Show"
        Me.cmdShow.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rbPONo)
        Me.GroupBox1.Controls.Add(Me.rbAllBWDates)
        Me.GroupBox1.Controls.Add(Me.rbSelectedBWDates)
        Me.GroupBox1.Controls.Add(Me.rbSelectedVendor)
        Me.GroupBox1.Controls.Add(Me.rbAllPOs)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox1.Location = New System.Drawing.Point(341, 9)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(250, 166)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Show POs For"
        '
        'rbPONo
        '
        Me.rbPONo.AutoSize = True
        Me.rbPONo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbPONo.ForeColor = System.Drawing.Color.Black
        Me.rbPONo.Location = New System.Drawing.Point(10, 138)
        Me.rbPONo.Name = "rbPONo"
        Me.rbPONo.Size = New System.Drawing.Size(113, 21)
        Me.rbPONo.TabIndex = 23
        Me.rbPONo.Text = "Given PO No."
        Me.rbPONo.UseVisualStyleBackColor = True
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
        Me.rbSelectedBWDates.Size = New System.Drawing.Size(230, 21)
        Me.rbSelectedBWDates.TabIndex = 21
        Me.rbSelectedBWDates.Text = "Selected Vendor Between Dates"
        Me.rbSelectedBWDates.UseVisualStyleBackColor = True
        '
        'rbSelectedVendor
        '
        Me.rbSelectedVendor.AutoSize = True
        Me.rbSelectedVendor.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbSelectedVendor.ForeColor = System.Drawing.Color.Black
        Me.rbSelectedVendor.Location = New System.Drawing.Point(10, 54)
        Me.rbSelectedVendor.Name = "rbSelectedVendor"
        Me.rbSelectedVendor.Size = New System.Drawing.Size(164, 21)
        Me.rbSelectedVendor.TabIndex = 20
        Me.rbSelectedVendor.Text = "Selected Vendor Only"
        Me.rbSelectedVendor.UseVisualStyleBackColor = True
        '
        'rbAllPOs
        '
        Me.rbAllPOs.AutoSize = True
        Me.rbAllPOs.Checked = True
        Me.rbAllPOs.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbAllPOs.ForeColor = System.Drawing.Color.Black
        Me.rbAllPOs.Location = New System.Drawing.Point(10, 27)
        Me.rbAllPOs.Name = "rbAllPOs"
        Me.rbAllPOs.Size = New System.Drawing.Size(41, 21)
        Me.rbAllPOs.TabIndex = 19
        Me.rbAllPOs.TabStop = True
        Me.rbAllPOs.Text = "All"
        Me.rbAllPOs.UseVisualStyleBackColor = True
        '
        'lblPONo
        '
        Me.lblPONo.AutoSize = True
        Me.lblPONo.Location = New System.Drawing.Point(12, 9)
        Me.lblPONo.Name = "lblPONo"
        Me.lblPONo.Size = New System.Drawing.Size(75, 13)
        Me.lblPONo.TabIndex = 16
        Me.lblPONo.Text = "Select PO No."
        '
        'cmbPONo
        '
        Me.cmbPONo.DataSource = Me.TblPOSummaryBindingSource
        Me.cmbPONo.DisplayMember = "PONo"
        Me.cmbPONo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPONo.Enabled = False
        Me.cmbPONo.FormattingEnabled = True
        Me.cmbPONo.Location = New System.Drawing.Point(15, 25)
        Me.cmbPONo.Name = "cmbPONo"
        Me.cmbPONo.Size = New System.Drawing.Size(235, 21)
        Me.cmbPONo.TabIndex = 15
        Me.cmbPONo.ValueMember = "PONo"
        '
        'TblPOSummaryBindingSource
        '
        Me.TblPOSummaryBindingSource.DataMember = "tblPOSummary"
        Me.TblPOSummaryBindingSource.DataSource = Me.DbPOsDataSet
        '
        'DbPOsDataSet
        '
        Me.DbPOsDataSet.DataSetName = "dbPOsDataSet"
        Me.DbPOsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblVendorsTableAdapter
        '
        Me.TblVendorsTableAdapter.ClearBeforeFill = True
        '
        'TblPOSummaryTableAdapter
        '
        Me.TblPOSummaryTableAdapter.ClearBeforeFill = True
        '
        'frmCriteriaPO
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(594, 212)
        Me.Controls.Add(Me.lblPONo)
        Me.Controls.Add(Me.cmbPONo)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmdShow)
        Me.Controls.Add(Me.dpkTo)
        Me.Controls.Add(Me.chkShowClosedAlso)
        Me.Controls.Add(Me.dpkFrom)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmbVendorID)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MinimizeBox = False
        Me.Name = "frmCriteriaPO"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inventory Manager"
        CType(Me.TblVendorsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetVendorsViewPO, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.TblPOSummaryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbPOsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmbVendorID As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dpkFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents dpkTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents chkShowClosedAlso As System.Windows.Forms.CheckBox
    Friend WithEvents cmdShow As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rbAllBWDates As System.Windows.Forms.RadioButton
    Friend WithEvents rbSelectedBWDates As System.Windows.Forms.RadioButton
    Friend WithEvents rbSelectedVendor As System.Windows.Forms.RadioButton
    Friend WithEvents rbAllPOs As System.Windows.Forms.RadioButton
    Friend WithEvents lblPONo As System.Windows.Forms.Label
    Friend WithEvents cmbPONo As System.Windows.Forms.ComboBox
    Friend WithEvents rbPONo As System.Windows.Forms.RadioButton
    Friend WithEvents DsGetVendorsViewPO As Inventory_Manager.dsGetVendorsViewPO
    Friend WithEvents TblVendorsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblVendorsTableAdapter As Inventory_Manager.dsGetVendorsViewPOTableAdapters.tblVendorsTableAdapter
    Friend WithEvents TblPOsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DbPOsDataSet As Inventory_Manager.dbPOsDataSet
    Friend WithEvents TblPOSummaryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblPOSummaryTableAdapter As Inventory_Manager.dbPOsDataSetTableAdapters.tblPOSummaryTableAdapter
End Class
End Namespace
