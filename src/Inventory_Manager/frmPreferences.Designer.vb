Namespace Inventory_Manager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPreferences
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtCompanyName = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtAddress1 = New System.Windows.Forms.TextBox
        Me.txtAddress2 = New System.Windows.Forms.TextBox
        Me.txtAddress3 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtDelAddress1 = New System.Windows.Forms.TextBox
        Me.txtDelAddress2 = New System.Windows.Forms.TextBox
        Me.txtDelAddress3 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtPhoneNo = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtEmailInfo = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtFax = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtCurrency = New System.Windows.Forms.TextBox
        Me.chkUpdBuyingPrice = New System.Windows.Forms.CheckBox
        Me.chkUpdSellingPrice = New System.Windows.Forms.CheckBox
        Me.chkShowPurchasePrice = New System.Windows.Forms.CheckBox
        Me.chkShowVendorName = New System.Windows.Forms.CheckBox
        Me.chkAllowDiscount = New System.Windows.Forms.CheckBox
        Me.chkPrintFromAddress = New System.Windows.Forms.CheckBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.cmbChangePriceTo = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtEnvWidth = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtEnvHeight = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtTopMargin = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtBottomMargin = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtLeftMargin = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtRightMargin = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtInvNotes = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtPONotes = New System.Windows.Forms.TextBox
        Me.picLogo = New System.Windows.Forms.PictureBox
        Me.cmdBrowseLogo = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdClose = New System.Windows.Forms.Button
        Me.bsSaveMyInfo = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsSaveMyInfo = New Inventory_Manager.dsSaveMyInfo
        Me.taSaveMyInfo = New Inventory_Manager.dsSaveMyInfoTableAdapters.tblPreferencesTableAdapter
        Me.TableAdapterManager = New Inventory_Manager.dsSaveMyInfoTableAdapters.TableAdapterManager
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsSaveMyInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSaveMyInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtCompanyName)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtAddress1)
        Me.GroupBox1.Controls.Add(Me.txtAddress2)
        Me.GroupBox1.Controls.Add(Me.txtAddress3)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtDelAddress1)
        Me.GroupBox1.Controls.Add(Me.txtDelAddress2)
        Me.GroupBox1.Controls.Add(Me.txtDelAddress3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtPhoneNo)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtEmailInfo)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtFax)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txtCurrency)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(420, 330)
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Company"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chkUpdBuyingPrice)
        Me.GroupBox2.Controls.Add(Me.chkUpdSellingPrice)
        Me.GroupBox2.Controls.Add(Me.chkShowPurchasePrice)
        Me.GroupBox2.Controls.Add(Me.chkShowVendorName)
        Me.GroupBox2.Controls.Add(Me.chkAllowDiscount)
        Me.GroupBox2.Controls.Add(Me.chkPrintFromAddress)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.cmbChangePriceTo)
        Me.GroupBox2.Location = New System.Drawing.Point(444, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(330, 190)
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Options"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.txtEnvWidth)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.txtEnvHeight)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.txtTopMargin)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.txtBottomMargin)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.txtLeftMargin)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.txtRightMargin)
        Me.GroupBox3.Location = New System.Drawing.Point(444, 204)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(330, 134)
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Envelope"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.txtInvNotes)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.txtPONotes)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 344)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(420, 150)
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Notes"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.picLogo)
        Me.GroupBox5.Controls.Add(Me.cmdBrowseLogo)
        Me.GroupBox5.Location = New System.Drawing.Point(444, 344)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(330, 150)
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Logo"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Company Name"
        '
        'txtCompanyName
        '
        Me.txtCompanyName.Location = New System.Drawing.Point(120, 20)
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.Size = New System.Drawing.Size(290, 20)
        Me.txtCompanyName.TabIndex = 1
        Me.txtCompanyName.MaxLength = 100
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Address"
        '
        'txtAddress1
        '
        Me.txtAddress1.Location = New System.Drawing.Point(120, 48)
        Me.txtAddress1.Name = "txtAddress1"
        Me.txtAddress1.Size = New System.Drawing.Size(290, 20)
        Me.txtAddress1.TabIndex = 2
        Me.txtAddress1.MaxLength = 100
        '
        'txtAddress2
        '
        Me.txtAddress2.Location = New System.Drawing.Point(120, 76)
        Me.txtAddress2.Name = "txtAddress2"
        Me.txtAddress2.Size = New System.Drawing.Size(290, 20)
        Me.txtAddress2.TabIndex = 3
        Me.txtAddress2.MaxLength = 100
        '
        'txtAddress3
        '
        Me.txtAddress3.Location = New System.Drawing.Point(120, 104)
        Me.txtAddress3.Name = "txtAddress3"
        Me.txtAddress3.Size = New System.Drawing.Size(290, 20)
        Me.txtAddress3.TabIndex = 4
        Me.txtAddress3.MaxLength = 100
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 135)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Delivery Address"
        '
        'txtDelAddress1
        '
        Me.txtDelAddress1.Location = New System.Drawing.Point(120, 132)
        Me.txtDelAddress1.Name = "txtDelAddress1"
        Me.txtDelAddress1.Size = New System.Drawing.Size(290, 20)
        Me.txtDelAddress1.TabIndex = 5
        Me.txtDelAddress1.MaxLength = 100
        '
        'txtDelAddress2
        '
        Me.txtDelAddress2.Location = New System.Drawing.Point(120, 160)
        Me.txtDelAddress2.Name = "txtDelAddress2"
        Me.txtDelAddress2.Size = New System.Drawing.Size(290, 20)
        Me.txtDelAddress2.TabIndex = 6
        Me.txtDelAddress2.MaxLength = 100
        '
        'txtDelAddress3
        '
        Me.txtDelAddress3.Location = New System.Drawing.Point(120, 188)
        Me.txtDelAddress3.Name = "txtDelAddress3"
        Me.txtDelAddress3.Size = New System.Drawing.Size(290, 20)
        Me.txtDelAddress3.TabIndex = 7
        Me.txtDelAddress3.MaxLength = 100
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 219)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Phone No."
        '
        'txtPhoneNo
        '
        Me.txtPhoneNo.Location = New System.Drawing.Point(120, 216)
        Me.txtPhoneNo.Name = "txtPhoneNo"
        Me.txtPhoneNo.Size = New System.Drawing.Size(290, 20)
        Me.txtPhoneNo.TabIndex = 8
        Me.txtPhoneNo.MaxLength = 100
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 247)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "E-mail"
        '
        'txtEmailInfo
        '
        Me.txtEmailInfo.Location = New System.Drawing.Point(120, 244)
        Me.txtEmailInfo.Name = "txtEmailInfo"
        Me.txtEmailInfo.Size = New System.Drawing.Size(290, 20)
        Me.txtEmailInfo.TabIndex = 9
        Me.txtEmailInfo.MaxLength = 100
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 275)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Fax"
        '
        'txtFax
        '
        Me.txtFax.Location = New System.Drawing.Point(120, 272)
        Me.txtFax.Name = "txtFax"
        Me.txtFax.Size = New System.Drawing.Size(290, 20)
        Me.txtFax.TabIndex = 10
        Me.txtFax.MaxLength = 100
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(10, 303)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Currency"
        '
        'txtCurrency
        '
        Me.txtCurrency.Location = New System.Drawing.Point(120, 300)
        Me.txtCurrency.Name = "txtCurrency"
        Me.txtCurrency.Size = New System.Drawing.Size(290, 20)
        Me.txtCurrency.TabIndex = 11
        Me.txtCurrency.MaxLength = 10
        '
        'chkUpdBuyingPrice
        '
        Me.chkUpdBuyingPrice.Location = New System.Drawing.Point(12, 20)
        Me.chkUpdBuyingPrice.Name = "chkUpdBuyingPrice"
        Me.chkUpdBuyingPrice.Size = New System.Drawing.Size(300, 20)
        Me.chkUpdBuyingPrice.TabIndex = 12
        Me.chkUpdBuyingPrice.Text = "Update buying price on goods-in"
        Me.chkUpdBuyingPrice.UseVisualStyleBackColor = True
        '
        'chkUpdSellingPrice
        '
        Me.chkUpdSellingPrice.Location = New System.Drawing.Point(12, 42)
        Me.chkUpdSellingPrice.Name = "chkUpdSellingPrice"
        Me.chkUpdSellingPrice.Size = New System.Drawing.Size(300, 20)
        Me.chkUpdSellingPrice.TabIndex = 13
        Me.chkUpdSellingPrice.Text = "Update selling price on invoice"
        Me.chkUpdSellingPrice.UseVisualStyleBackColor = True
        '
        'chkShowPurchasePrice
        '
        Me.chkShowPurchasePrice.Location = New System.Drawing.Point(12, 64)
        Me.chkShowPurchasePrice.Name = "chkShowPurchasePrice"
        Me.chkShowPurchasePrice.Size = New System.Drawing.Size(300, 20)
        Me.chkShowPurchasePrice.TabIndex = 14
        Me.chkShowPurchasePrice.Text = "Show purchase price when making invoice"
        Me.chkShowPurchasePrice.UseVisualStyleBackColor = True
        '
        'chkShowVendorName
        '
        Me.chkShowVendorName.Location = New System.Drawing.Point(12, 86)
        Me.chkShowVendorName.Name = "chkShowVendorName"
        Me.chkShowVendorName.Size = New System.Drawing.Size(300, 20)
        Me.chkShowVendorName.TabIndex = 15
        Me.chkShowVendorName.Text = "Show vendor when making invoice"
        Me.chkShowVendorName.UseVisualStyleBackColor = True
        '
        'chkAllowDiscount
        '
        Me.chkAllowDiscount.Location = New System.Drawing.Point(12, 108)
        Me.chkAllowDiscount.Name = "chkAllowDiscount"
        Me.chkAllowDiscount.Size = New System.Drawing.Size(300, 20)
        Me.chkAllowDiscount.TabIndex = 16
        Me.chkAllowDiscount.Text = "Allow discount"
        Me.chkAllowDiscount.UseVisualStyleBackColor = True
        '
        'chkPrintFromAddress
        '
        Me.chkPrintFromAddress.Location = New System.Drawing.Point(12, 130)
        Me.chkPrintFromAddress.Name = "chkPrintFromAddress"
        Me.chkPrintFromAddress.Size = New System.Drawing.Size(300, 20)
        Me.chkPrintFromAddress.TabIndex = 17
        Me.chkPrintFromAddress.Text = "Print from-address on envelopes"
        Me.chkPrintFromAddress.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 155)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Allow price change on"
        '
        'cmbChangePriceTo
        '
        Me.cmbChangePriceTo.Location = New System.Drawing.Point(150, 152)
        Me.cmbChangePriceTo.Name = "cmbChangePriceTo"
        Me.cmbChangePriceTo.Size = New System.Drawing.Size(160, 21)
        Me.cmbChangePriceTo.TabIndex = 18
        Me.cmbChangePriceTo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbChangePriceTo.FormattingEnabled = True
        Me.cmbChangePriceTo.Items.AddRange(New Object() {"Both", "INV", "PO", "None"})
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 25)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Width"
        '
        'txtEnvWidth
        '
        Me.txtEnvWidth.Location = New System.Drawing.Point(92, 22)
        Me.txtEnvWidth.Name = "txtEnvWidth"
        Me.txtEnvWidth.Size = New System.Drawing.Size(60, 20)
        Me.txtEnvWidth.TabIndex = 19
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(172, 25)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "Height"
        '
        'txtEnvHeight
        '
        Me.txtEnvHeight.Location = New System.Drawing.Point(252, 22)
        Me.txtEnvHeight.Name = "txtEnvHeight"
        Me.txtEnvHeight.Size = New System.Drawing.Size(60, 20)
        Me.txtEnvHeight.TabIndex = 20
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(12, 59)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "Top Margin"
        '
        'txtTopMargin
        '
        Me.txtTopMargin.Location = New System.Drawing.Point(92, 56)
        Me.txtTopMargin.Name = "txtTopMargin"
        Me.txtTopMargin.Size = New System.Drawing.Size(60, 20)
        Me.txtTopMargin.TabIndex = 21
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(172, 59)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "Bottom Margin"
        '
        'txtBottomMargin
        '
        Me.txtBottomMargin.Location = New System.Drawing.Point(252, 56)
        Me.txtBottomMargin.Name = "txtBottomMargin"
        Me.txtBottomMargin.Size = New System.Drawing.Size(60, 20)
        Me.txtBottomMargin.TabIndex = 22
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(12, 93)
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "Left Margin"
        '
        'txtLeftMargin
        '
        Me.txtLeftMargin.Location = New System.Drawing.Point(92, 90)
        Me.txtLeftMargin.Name = "txtLeftMargin"
        Me.txtLeftMargin.Size = New System.Drawing.Size(60, 20)
        Me.txtLeftMargin.TabIndex = 23
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(172, 93)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "Right Margin"
        '
        'txtRightMargin
        '
        Me.txtRightMargin.Location = New System.Drawing.Point(252, 90)
        Me.txtRightMargin.Name = "txtRightMargin"
        Me.txtRightMargin.Size = New System.Drawing.Size(60, 20)
        Me.txtRightMargin.TabIndex = 24
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(10, 22)
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "Invoice Notes"
        '
        'txtInvNotes
        '
        Me.txtInvNotes.Location = New System.Drawing.Point(120, 20)
        Me.txtInvNotes.Name = "txtInvNotes"
        Me.txtInvNotes.Size = New System.Drawing.Size(290, 56)
        Me.txtInvNotes.TabIndex = 25
        Me.txtInvNotes.Multiline = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(10, 86)
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "PO Notes"
        '
        'txtPONotes
        '
        Me.txtPONotes.Location = New System.Drawing.Point(120, 84)
        Me.txtPONotes.Name = "txtPONotes"
        Me.txtPONotes.Size = New System.Drawing.Size(290, 56)
        Me.txtPONotes.TabIndex = 26
        Me.txtPONotes.Multiline = True
        '
        'picLogo
        '
        Me.picLogo.Location = New System.Drawing.Point(12, 20)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New System.Drawing.Size(200, 120)
        Me.picLogo.TabIndex = 27
        Me.picLogo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picLogo.TabStop = False
        '
        'cmdBrowseLogo
        '
        Me.cmdBrowseLogo.Location = New System.Drawing.Point(222, 20)
        Me.cmdBrowseLogo.Name = "cmdBrowseLogo"
        Me.cmdBrowseLogo.Size = New System.Drawing.Size(96, 28)
        Me.cmdBrowseLogo.TabIndex = 28
        Me.cmdBrowseLogo.Text = "Browse..."
        Me.cmdBrowseLogo.UseVisualStyleBackColor = True
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(580, 504)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(90, 32)
        Me.cmdSave.TabIndex = 29
        Me.cmdSave.Text = "Save"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'cmdClose
        '
        Me.cmdClose.Location = New System.Drawing.Point(684, 504)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(90, 32)
        Me.cmdClose.TabIndex = 30
        Me.cmdClose.Text = "Close"
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'bsSaveMyInfo
        '
        Me.bsSaveMyInfo.DataMember = "tblPreferences"
        Me.bsSaveMyInfo.DataSource = Me.DsSaveMyInfo
        '
        'DsSaveMyInfo
        '
        Me.DsSaveMyInfo.DataSetName = "dsSaveMyInfo"
        Me.DsSaveMyInfo.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taSaveMyInfo
        '
        Me.taSaveMyInfo.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tblPreferencesTableAdapter = Me.taSaveMyInfo
        Me.TableAdapterManager.UpdateOrder = Inventory_Manager.dsSaveMyInfoTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'frmPreferences
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(786, 548)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmPreferences"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Options and Settings"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsSaveMyInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSaveMyInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtCompanyName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents txtAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents txtAddress3 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtDelAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents txtDelAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents txtDelAddress3 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtPhoneNo As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtEmailInfo As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtFax As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtCurrency As System.Windows.Forms.TextBox
    Friend WithEvents chkUpdBuyingPrice As System.Windows.Forms.CheckBox
    Friend WithEvents chkUpdSellingPrice As System.Windows.Forms.CheckBox
    Friend WithEvents chkShowPurchasePrice As System.Windows.Forms.CheckBox
    Friend WithEvents chkShowVendorName As System.Windows.Forms.CheckBox
    Friend WithEvents chkAllowDiscount As System.Windows.Forms.CheckBox
    Friend WithEvents chkPrintFromAddress As System.Windows.Forms.CheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cmbChangePriceTo As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtEnvWidth As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtEnvHeight As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtTopMargin As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtBottomMargin As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtLeftMargin As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtRightMargin As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtInvNotes As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtPONotes As System.Windows.Forms.TextBox
    Friend WithEvents picLogo As System.Windows.Forms.PictureBox
    Friend WithEvents cmdBrowseLogo As System.Windows.Forms.Button
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents bsSaveMyInfo As System.Windows.Forms.BindingSource
    Friend WithEvents DsSaveMyInfo As Inventory_Manager.dsSaveMyInfo
    Friend WithEvents taSaveMyInfo As Inventory_Manager.dsSaveMyInfoTableAdapters.tblPreferencesTableAdapter
    Friend WithEvents TableAdapterManager As Inventory_Manager.dsSaveMyInfoTableAdapters.TableAdapterManager
End Class
End Namespace
