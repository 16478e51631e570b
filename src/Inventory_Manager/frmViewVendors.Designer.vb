Namespace Inventory_Manager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmViewVendors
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmViewVendors))
        Me.lvVendors = New System.Windows.Forms.ListView
        Me.Name = New System.Windows.Forms.ColumnHeader
        Me.CompanyName = New System.Windows.Forms.ColumnHeader
        Me.Address = New System.Windows.Forms.ColumnHeader
        Me.Phone = New System.Windows.Forms.ColumnHeader
        Me.Status = New System.Windows.Forms.ColumnHeader
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ActionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddNewVendorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DeleteVendorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditVendorsRecordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.SendEmailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintEnvelopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.bsGetVendors = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetVendors = New Inventory_Manager.dsGetVendors
        Me.taGetVendors = New Inventory_Manager.dsGetVendorsTableAdapters.tblVendorsTableAdapter
        Me.bsGetReminderMessageVendor = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetReminderMessageVendor = New Inventory_Manager.dsGetReminderMessageVendor
        Me.taGetReminderMessageVendor = New Inventory_Manager.dsGetReminderMessageVendorTableAdapters.tblVendorsTableAdapter
        Me.lblInstruction = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.bsGetVendorData = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetVendorData = New Inventory_Manager.dsGetVendorData
        Me.taGetVendorData = New Inventory_Manager.dsGetVendorDataTableAdapters.tblVendorsTableAdapter
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.bsGetVendors, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetVendors, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGetReminderMessageVendor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetReminderMessageVendor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.bsGetVendorData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetVendorData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lvVendors
        '
        Me.lvVendors.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvVendors.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Name, Me.CompanyName, Me.Address, Me.Phone, Me.Status})
        Me.lvVendors.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvVendors.FullRowSelect = True
        Me.lvVendors.GridLines = True
        Me.lvVendors.Location = New System.Drawing.Point(0, 82)
        Me.lvVendors.Name = "lvVendors"
        Me.lvVendors.Size = New System.Drawing.Size(897, 444)
        Me.lvVendors.TabIndex = 0
        Me.lvVendors.UseCompatibleStateImageBehavior = False
        Me.lvVendors.View = System.Windows.Forms.View.Details
        '
        'Name
        '
        Me.Name.Text = "Vendor ID"
        Me.Name.Width = 100
        '
        'CompanyName
        '
        Me.CompanyName.Text = "Company Name"
        Me.CompanyName.Width = 250
        '
        'Address
        '
        Me.Address.Text = "Address"
        Me.Address.Width = 290
        '
        'Phone
        '
        Me.Phone.Text = "Phone No"
        Me.Phone.Width = 110
        '
        'Status
        '
        Me.Status.Text = "Status"
        Me.Status.Width = 100
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Transparent
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ActionsToolStripMenuItem, Me.CloseToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(897, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ActionsToolStripMenuItem
        '
        Me.ActionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddNewVendorToolStripMenuItem, Me.DeleteVendorToolStripMenuItem, Me.EditVendorsRecordToolStripMenuItem, Me.ToolStripSeparator1, Me.SendEmailToolStripMenuItem, Me.PrintEnvelopToolStripMenuItem})
        Me.ActionsToolStripMenuItem.Name = "ActionsToolStripMenuItem"
        Me.ActionsToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.ActionsToolStripMenuItem.Text = "Actions"
        '
        'AddNewVendorToolStripMenuItem
        '
        Me.AddNewVendorToolStripMenuItem.Name = "AddNewVendorToolStripMenuItem"
        Me.AddNewVendorToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.AddNewVendorToolStripMenuItem.Text = "Add New Vendor"
        '
        'DeleteVendorToolStripMenuItem
        '
        Me.DeleteVendorToolStripMenuItem.Name = "DeleteVendorToolStripMenuItem"
        Me.DeleteVendorToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.DeleteVendorToolStripMenuItem.Text = "Delete Vendor"
        '
        'EditVendorsRecordToolStripMenuItem
        '
        Me.EditVendorsRecordToolStripMenuItem.Name = "EditVendorsRecordToolStripMenuItem"
        Me.EditVendorsRecordToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.EditVendorsRecordToolStripMenuItem.Text = "Edit Vendor's Detail"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(173, 6)
        '
        'SendEmailToolStripMenuItem
        '
        Me.SendEmailToolStripMenuItem.Name = "SendEmailToolStripMenuItem"
        Me.SendEmailToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.SendEmailToolStripMenuItem.Text = "Send Email"
        '
        'PrintEnvelopToolStripMenuItem
        '
        Me.PrintEnvelopToolStripMenuItem.Name = "PrintEnvelopToolStripMenuItem"
        Me.PrintEnvelopToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.PrintEnvelopToolStripMenuItem.Text = "Print Envelope"
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.CloseToolStripMenuItem.Text = "Close"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton3, Me.ToolStripButton2, Me.ToolStripSeparator3, Me.ToolStripButton5, Me.ToolStripSeparator4})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(897, 25)
        Me.ToolStrip1.TabIndex = 3
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "Add New Vendor"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "Delete Vendor"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "Edit Vendor's Detail"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton5.Text = "Send Email"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'bsGetVendors
        '
        Me.bsGetVendors.DataMember = "tblVendors"
        Me.bsGetVendors.DataSource = Me.DsGetVendors
        '
        'DsGetVendors
        '
        Me.DsGetVendors.DataSetName = "dsGetVendors"
        Me.DsGetVendors.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetVendors
        '
        Me.taGetVendors.ClearBeforeFill = True
        '
        'bsGetReminderMessageVendor
        '
        Me.bsGetReminderMessageVendor.DataMember = "tblVendors"
        Me.bsGetReminderMessageVendor.DataSource = Me.DsGetReminderMessageVendor
        '
        'DsGetReminderMessageVendor
        '
        Me.DsGetReminderMessageVendor.DataSetName = "dsGetReminderMessageVendor"
        Me.DsGetReminderMessageVendor.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetReminderMessageVendor
        '
        Me.taGetReminderMessageVendor.ClearBeforeFill = True
        '
        'lblInstruction
        '
        Me.lblInstruction.BackColor = System.Drawing.Color.Black
        Me.lblInstruction.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInstruction.ForeColor = System.Drawing.Color.White
        Me.lblInstruction.Location = New System.Drawing.Point(3, 1)
        Me.lblInstruction.Name = "lblInstruction"
        Me.lblInstruction.Size = New System.Drawing.Size(889, 25)
        Me.lblInstruction.TabIndex = 3
        Me.lblInstruction.Text = "Detailed View Of Vendors With Important Information"
        Me.lblInstruction.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.lblInstruction)
        Me.Panel1.Location = New System.Drawing.Point(0, 52)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(897, 27)
        Me.Panel1.TabIndex = 2
        '
        'bsGetVendorData
        '
        Me.bsGetVendorData.DataMember = "tblVendors"
        Me.bsGetVendorData.DataSource = Me.DsGetVendorData
        '
        'DsGetVendorData
        '
        Me.DsGetVendorData.DataSetName = "dsGetVendorData"
        Me.DsGetVendorData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetVendorData
        '
        Me.taGetVendorData.ClearBeforeFill = True
        '
        'frmViewVendors
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(897, 526)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lvVendors)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inventory Manager"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.bsGetVendors, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetVendors, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsGetReminderMessageVendor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetReminderMessageVendor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.bsGetVendorData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetVendorData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lvVendors As System.Windows.Forms.ListView
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ActionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddNewVendorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteVendorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditVendorsRecordToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SendEmailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintEnvelopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents bsGetVendors As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetVendors As Inventory_Manager.dsGetVendors
    Friend WithEvents taGetVendors As Inventory_Manager.dsGetVendorsTableAdapters.tblVendorsTableAdapter
    Friend WithEvents Name As System.Windows.Forms.ColumnHeader
    Friend WithEvents CompanyName As System.Windows.Forms.ColumnHeader
    Friend WithEvents Phone As System.Windows.Forms.ColumnHeader
    Friend WithEvents Address As System.Windows.Forms.ColumnHeader
    Friend WithEvents Status As System.Windows.Forms.ColumnHeader
    Friend WithEvents bsGetReminderMessageVendor As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetReminderMessageVendor As Inventory_Manager.dsGetReminderMessageVendor
    Friend WithEvents taGetReminderMessageVendor As Inventory_Manager.dsGetReminderMessageVendorTableAdapters.tblVendorsTableAdapter
    Friend WithEvents lblInstruction As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents bsGetVendorData As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetVendorData As Inventory_Manager.dsGetVendorData
    Friend WithEvents taGetVendorData As Inventory_Manager.dsGetVendorDataTableAdapters.tblVendorsTableAdapter
End Class
End Namespace
