Namespace Inventory_Manager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmViewCustomers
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmViewCustomers))
        Me.lvVendors = New System.Windows.Forms.ListView()
        Me.Name = New System.Windows.Forms.ColumnHeader()
        Me.CompanyName = New System.Windows.Forms.ColumnHeader()
        Me.CreditLimit = New System.Windows.Forms.ColumnHeader()
        Me.ReminingLimit = New System.Windows.Forms.ColumnHeader()
        Me.Status = New System.Windows.Forms.ColumnHeader()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ActionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddNewVendorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteVendorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditVendorsRecordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.SendEmailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.bsGetReminderCustomer = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetReminderCustomer = New Inventory_Manager.dsGetReminderCustomer()
        Me.TblCustomerTableAdapter = New Inventory_Manager.dsGetReminderCustomerTableAdapters.tblCustomerTableAdapter()
        Me.lblInstruction = New System.Windows.Forms.Label()
        Me.bsGetCustomerNames = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetCustomerNames = New Inventory_Manager.dsGetCustomerNames()
        Me.taGetCustomerNames = New Inventory_Manager.dsGetCustomerNamesTableAdapters.tblCustomerTableAdapter()
        Me.bsGetCustIDEDDel = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetCustIDEDDel = New Inventory_Manager.dsGetCustIDEDDel()
        Me.taGetCustIDEDDel = New Inventory_Manager.dsGetCustIDEDDelTableAdapters.tblCustomerTableAdapter()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.bsGetReminderCustomer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetReminderCustomer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGetCustomerNames, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetCustomerNames, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGetCustIDEDDel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetCustIDEDDel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lvVendors
        '
        Me.lvVendors.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvVendors.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Name, Me.CompanyName, Me.CreditLimit, Me.ReminingLimit, Me.Status})
        Me.lvVendors.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvVendors.FullRowSelect = True
        Me.lvVendors.GridLines = True
        Me.lvVendors.Location = New System.Drawing.Point(0, 77)
        Me.lvVendors.Name = "lvVendors"
        Me.lvVendors.Size = New System.Drawing.Size(897, 467)
        Me.lvVendors.TabIndex = 1
        Me.lvVendors.UseCompatibleStateImageBehavior = False
        Me.lvVendors.View = System.Windows.Forms.View.Details
        '
        'Name
        '
        Me.Name.Text = "Buyer ID"
        Me.Name.Width = 200
        '
        'CompanyName
        '
        Me.CompanyName.Text = "Company Name"
        Me.CompanyName.Width = 250
        '
        'CreditLimit
        '
        Me.CreditLimit.Text = "Credit Limit"
        Me.CreditLimit.Width = 150
        '
        'ReminingLimit
        '
        Me.ReminingLimit.Text = "Remaining Limit"
        Me.ReminingLimit.Width = 150
        '
        'Status
        '
        Me.Status.Text = "Status"
        Me.Status.Width = 100
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Transparent
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ActionsToolStripMenuItem, Me.CloseToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(897, 24)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ActionsToolStripMenuItem
        '
        Me.ActionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddNewVendorToolStripMenuItem, Me.DeleteVendorToolStripMenuItem, Me.EditVendorsRecordToolStripMenuItem, Me.ToolStripSeparator1, Me.SendEmailToolStripMenuItem})
        Me.ActionsToolStripMenuItem.Name = "ActionsToolStripMenuItem"
        Me.ActionsToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.ActionsToolStripMenuItem.Text = "Actions"
        '
        'AddNewVendorToolStripMenuItem
        '
        Me.AddNewVendorToolStripMenuItem.Name = "AddNewVendorToolStripMenuItem"
        Me.AddNewVendorToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.AddNewVendorToolStripMenuItem.Text = "Add New Buyer"
        '
        'DeleteVendorToolStripMenuItem
        '
        Me.DeleteVendorToolStripMenuItem.Name = "DeleteVendorToolStripMenuItem"
        Me.DeleteVendorToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.DeleteVendorToolStripMenuItem.Text = "Delete Buyer"
        '
        'EditVendorsRecordToolStripMenuItem
        '
        Me.EditVendorsRecordToolStripMenuItem.Name = "EditVendorsRecordToolStripMenuItem"
        Me.EditVendorsRecordToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.EditVendorsRecordToolStripMenuItem.Text = "Edit Buyer's Record"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(172, 6)
        '
        'SendEmailToolStripMenuItem
        '
        Me.SendEmailToolStripMenuItem.Name = "SendEmailToolStripMenuItem"
        Me.SendEmailToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.SendEmailToolStripMenuItem.Text = "Send Email"
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.CloseToolStripMenuItem.Text = "Close"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton3, Me.ToolStripButton2, Me.ToolStripSeparator3, Me.ToolStripButton4, Me.ToolStripSeparator4})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(897, 25)
        Me.ToolStrip1.TabIndex = 4
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "Add New Buyer"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "Delete Buyer"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "Edit Buyer Record"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "Send Email"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'bsGetReminderCustomer
        '
        Me.bsGetReminderCustomer.DataMember = "tblCustomer"
        Me.bsGetReminderCustomer.DataSource = Me.DsGetReminderCustomer
        '
        'DsGetReminderCustomer
        '
        Me.DsGetReminderCustomer.DataSetName = "dsGetReminderCustomer"
        Me.DsGetReminderCustomer.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblCustomerTableAdapter
        '
        Me.TblCustomerTableAdapter.ClearBeforeFill = True
        '
        'lblInstruction
        '
        Me.lblInstruction.BackColor = System.Drawing.Color.Black
        Me.lblInstruction.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInstruction.ForeColor = System.Drawing.Color.White
        Me.lblInstruction.Location = New System.Drawing.Point(0, 49)
        Me.lblInstruction.Name = "lblInstruction"
        Me.lblInstruction.Size = New System.Drawing.Size(897, 25)
        Me.lblInstruction.TabIndex = 5
        Me.lblInstruction.Text = "Detailed View Of Vendors With Important Information"
        Me.lblInstruction.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'bsGetCustomerNames
        '
        Me.bsGetCustomerNames.DataMember = "tblCustomer"
        Me.bsGetCustomerNames.DataSource = Me.DsGetCustomerNames
        '
        'DsGetCustomerNames
        '
        Me.DsGetCustomerNames.DataSetName = "dsGetCustomerNames"
        Me.DsGetCustomerNames.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetCustomerNames
        '
        Me.taGetCustomerNames.ClearBeforeFill = True
        '
        'bsGetCustIDEDDel
        '
        Me.bsGetCustIDEDDel.DataMember = "tblCustomer"
        Me.bsGetCustIDEDDel.DataSource = Me.DsGetCustIDEDDel
        '
        'DsGetCustIDEDDel
        '
        Me.DsGetCustIDEDDel.DataSetName = "dsGetCustIDEDDel"
        Me.DsGetCustIDEDDel.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetCustIDEDDel
        '
        Me.taGetCustIDEDDel.ClearBeforeFill = True
        '
        'frmViewCustomers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(897, 545)
        Me.Controls.Add(Me.lblInstruction)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.lvVendors)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.bsGetReminderCustomer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetReminderCustomer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsGetCustomerNames, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetCustomerNames, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsGetCustIDEDDel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetCustIDEDDel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lvVendors As System.Windows.Forms.ListView
    Friend WithEvents Name As System.Windows.Forms.ColumnHeader
    Friend WithEvents CompanyName As System.Windows.Forms.ColumnHeader
    Friend WithEvents CreditLimit As System.Windows.Forms.ColumnHeader
    Friend WithEvents ReminingLimit As System.Windows.Forms.ColumnHeader
    Friend WithEvents Status As System.Windows.Forms.ColumnHeader
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ActionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddNewVendorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteVendorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditVendorsRecordToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SendEmailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents bsGetReminderCustomer As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetReminderCustomer As Inventory_Manager.dsGetReminderCustomer
    Friend WithEvents TblCustomerTableAdapter As Inventory_Manager.dsGetReminderCustomerTableAdapters.tblCustomerTableAdapter
    Friend WithEvents bsGetCustomerNames As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetCustomerNames As Inventory_Manager.dsGetCustomerNames
    Friend WithEvents taGetCustomerNames As Inventory_Manager.dsGetCustomerNamesTableAdapters.tblCustomerTableAdapter
    Friend WithEvents lblInstruction As System.Windows.Forms.Label
    Friend WithEvents bsGetCustIDEDDel As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetCustIDEDDel As Inventory_Manager.dsGetCustIDEDDel
    Friend WithEvents taGetCustIDEDDel As Inventory_Manager.dsGetCustIDEDDelTableAdapters.tblCustomerTableAdapter
End Class
End Namespace
