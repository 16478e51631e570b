Namespace Inventory_Manager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmViewArticles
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmViewArticles))
        Me.lvVendors = New System.Windows.Forms.ListView()
        Me.ProductID = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Brand = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Description = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.StockInHnds = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.MOQ = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.VendorID = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.StoredAt = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Status = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lblInstruction = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ActionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddNewVendorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteVendorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.EditVendorsRecordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.bsPickPriceInfo = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsPickPriceInfo = New Inventory_Manager.dsPickPriceInfo()
        Me.taPickPriceInfo = New Inventory_Manager.dsPickPriceInfoTableAdapters.tblArticlesTableAdapter()
        Me.bsPickProductInfo = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsPickProductInfo = New Inventory_Manager.dsPickProductInfo()
        Me.taPickProductInfo = New Inventory_Manager.dsPickProductInfoTableAdapters.tblArticlesTableAdapter()
        Me.bsGetArticles = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetArticles = New Inventory_Manager.dsGetArticles()
        Me.taGetArticles = New Inventory_Manager.dsGetArticlesTableAdapters.tblArticlesTableAdapter()
        Me.bsGetArtBySelectedVendor = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetArtBySelectedVendor = New Inventory_Manager.dsGetArtBySelectedVendor()
        Me.taGetArtBySelectedVendor = New Inventory_Manager.dsGetArtBySelectedVendorTableAdapters.tblArticlesTableAdapter()
        Me.picProdImage = New System.Windows.Forms.PictureBox()
        Me.bsViewPic = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsViewPic = New Inventory_Manager.dsViewPic()
        Me.taViewPic = New Inventory_Manager.dsViewPicTableAdapters.tblArticlesTableAdapter()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.bsPickPriceInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPickPriceInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPickProductInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPickProductInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGetArticles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetArticles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGetArtBySelectedVendor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetArtBySelectedVendor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picProdImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsViewPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsViewPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lvVendors
        '
        Me.lvVendors.BackColor = System.Drawing.Color.White
        Me.lvVendors.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ProductID, Me.Brand, Me.Description, Me.StockInHnds, Me.MOQ, Me.VendorID, Me.StoredAt, Me.Status})
        Me.lvVendors.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvVendors.FullRowSelect = True
        Me.lvVendors.GridLines = True
        Me.lvVendors.Location = New System.Drawing.Point(0, 78)
        Me.lvVendors.Name = "lvVendors"
        Me.lvVendors.Size = New System.Drawing.Size(865, 454)
        Me.lvVendors.TabIndex = 4
        Me.lvVendors.UseCompatibleStateImageBehavior = False
        Me.lvVendors.View = System.Windows.Forms.View.Details
        '
        'ProductID
        '
        Me.ProductID.Text = "Product ID"
        Me.ProductID.Width = 100
        '
        'Brand
        '
        Me.Brand.Text = "Brand"
        '
        'Description
        '
        Me.Description.Text = "Description"
        Me.Description.Width = 290
        '
        'StockInHnds
        '
        Me.StockInHnds.Text = "Stock"
        Me.StockInHnds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MOQ
        '
        Me.MOQ.Text = "MOQ"
        Me.MOQ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VendorID
        '
        Me.VendorID.Text = "Vendor ID"
        Me.VendorID.Width = 110
        '
        'StoredAt
        '
        Me.StoredAt.Text = "Stored At"
        Me.StoredAt.Width = 100
        '
        'Status
        '
        Me.Status.Text = "Status"
        Me.Status.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Status.Width = 85
        '
        'lblInstruction
        '
        Me.lblInstruction.BackColor = System.Drawing.Color.Black
        Me.lblInstruction.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInstruction.ForeColor = System.Drawing.Color.White
        Me.lblInstruction.Location = New System.Drawing.Point(0, 50)
        Me.lblInstruction.Name = "lblInstruction"
        Me.lblInstruction.Size = New System.Drawing.Size(865, 25)
        Me.lblInstruction.TabIndex = 6
        Me.lblInstruction.Text = "Product View"
        Me.lblInstruction.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ActionsToolStripMenuItem, Me.CloseToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1054, 24)
        Me.MenuStrip1.TabIndex = 7
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ActionsToolStripMenuItem
        '
        Me.ActionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddNewVendorToolStripMenuItem, Me.DeleteVendorToolStripMenuItem, Me.ToolStripSeparator2, Me.EditVendorsRecordToolStripMenuItem})
        Me.ActionsToolStripMenuItem.Name = "ActionsToolStripMenuItem"
        Me.ActionsToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.ActionsToolStripMenuItem.Text = "Actions"
        '
        'AddNewVendorToolStripMenuItem
        '
        Me.AddNewVendorToolStripMenuItem.Name = "AddNewVendorToolStripMenuItem"
        Me.AddNewVendorToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.AddNewVendorToolStripMenuItem.Text = "Add New Product"
        '
        'DeleteVendorToolStripMenuItem
        '
        Me.DeleteVendorToolStripMenuItem.Name = "DeleteVendorToolStripMenuItem"
        Me.DeleteVendorToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.DeleteVendorToolStripMenuItem.Text = "Remove Product"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(165, 6)
        '
        'EditVendorsRecordToolStripMenuItem
        '
        Me.EditVendorsRecordToolStripMenuItem.Name = "EditVendorsRecordToolStripMenuItem"
        Me.EditVendorsRecordToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.EditVendorsRecordToolStripMenuItem.Text = "Edit Product"
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.CloseToolStripMenuItem.Text = "Close"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton3, Me.ToolStripSeparator4, Me.ToolStripButton2, Me.ToolStripSeparator3})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1054, 25)
        Me.ToolStrip1.TabIndex = 8
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "Add New Product"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "Reomve Product"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "Edit Product"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'bsPickPriceInfo
        '
        Me.bsPickPriceInfo.DataMember = "tblArticles"
        Me.bsPickPriceInfo.DataSource = Me.DsPickPriceInfo
        '
        'DsPickPriceInfo
        '
        Me.DsPickPriceInfo.DataSetName = "dsPickPriceInfo"
        Me.DsPickPriceInfo.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taPickPriceInfo
        '
        Me.taPickPriceInfo.ClearBeforeFill = True
        '
        'bsPickProductInfo
        '
        Me.bsPickProductInfo.DataMember = "tblArticles"
        Me.bsPickProductInfo.DataSource = Me.DsPickProductInfo
        '
        'DsPickProductInfo
        '
        Me.DsPickProductInfo.DataSetName = "dsPickProductInfo"
        Me.DsPickProductInfo.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taPickProductInfo
        '
        Me.taPickProductInfo.ClearBeforeFill = True
        '
        'bsGetArticles
        '
        Me.bsGetArticles.DataMember = "tblArticles"
        Me.bsGetArticles.DataSource = Me.DsGetArticles
        '
        'DsGetArticles
        '
        Me.DsGetArticles.DataSetName = "dsGetArticles"
        Me.DsGetArticles.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetArticles
        '
        Me.taGetArticles.ClearBeforeFill = True
        '
        'bsGetArtBySelectedVendor
        '
        Me.bsGetArtBySelectedVendor.DataMember = "tblArticles"
        Me.bsGetArtBySelectedVendor.DataSource = Me.DsGetArtBySelectedVendor
        '
        'DsGetArtBySelectedVendor
        '
        Me.DsGetArtBySelectedVendor.DataSetName = "dsGetArtBySelectedVendor"
        Me.DsGetArtBySelectedVendor.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetArtBySelectedVendor
        '
        Me.taGetArtBySelectedVendor.ClearBeforeFill = True
        '
        'picProdImage
        '
        Me.picProdImage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picProdImage.Location = New System.Drawing.Point(865, 50)
        Me.picProdImage.Name = "picProdImage"
        Me.picProdImage.Size = New System.Drawing.Size(184, 162)
        Me.picProdImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picProdImage.TabIndex = 9
        Me.picProdImage.TabStop = False
        '
        'bsViewPic
        '
        Me.bsViewPic.DataMember = "tblArticles"
        Me.bsViewPic.DataSource = Me.DsViewPic
        '
        'DsViewPic
        '
        Me.DsViewPic.DataSetName = "dsViewPic"
        Me.DsViewPic.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taViewPic
        '
        Me.taViewPic.ClearBeforeFill = True
        '
        'frmViewArticles
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1054, 533)
        Me.Controls.Add(Me.picProdImage)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.lvVendors)
        Me.Controls.Add(Me.lblInstruction)
        Me.MaximizeBox = False
        Me.Name = "frmViewArticles"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inventory Manager"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.bsPickPriceInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPickPriceInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPickProductInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPickProductInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsGetArticles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetArticles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsGetArtBySelectedVendor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetArtBySelectedVendor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picProdImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsViewPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsViewPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lvVendors As System.Windows.Forms.ListView
    Friend WithEvents ProductID As System.Windows.Forms.ColumnHeader
    Friend WithEvents VendorID As System.Windows.Forms.ColumnHeader
    Friend WithEvents StockInHnds As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblInstruction As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ActionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddNewVendorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteVendorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditVendorsRecordToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents bsGetArticles As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetArticles As Inventory_Manager.dsGetArticles
    Friend WithEvents taGetArticles As Inventory_Manager.dsGetArticlesTableAdapters.tblArticlesTableAdapter
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Description As System.Windows.Forms.ColumnHeader
    Friend WithEvents Status As System.Windows.Forms.ColumnHeader
    Friend WithEvents bsPickPriceInfo As System.Windows.Forms.BindingSource
    Friend WithEvents DsPickPriceInfo As Inventory_Manager.dsPickPriceInfo
    Friend WithEvents taPickPriceInfo As Inventory_Manager.dsPickPriceInfoTableAdapters.tblArticlesTableAdapter
    Friend WithEvents bsPickProductInfo As System.Windows.Forms.BindingSource
    Friend WithEvents DsPickProductInfo As Inventory_Manager.dsPickProductInfo
    Friend WithEvents taPickProductInfo As Inventory_Manager.dsPickProductInfoTableAdapters.tblArticlesTableAdapter
    Friend WithEvents StoredAt As System.Windows.Forms.ColumnHeader
    Friend WithEvents MOQ As System.Windows.Forms.ColumnHeader
    Friend WithEvents bsGetArtBySelectedVendor As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetArtBySelectedVendor As Inventory_Manager.dsGetArtBySelectedVendor
    Friend WithEvents taGetArtBySelectedVendor As Inventory_Manager.dsGetArtBySelectedVendorTableAdapters.tblArticlesTableAdapter
    Friend WithEvents Brand As System.Windows.Forms.ColumnHeader
    Friend WithEvents picProdImage As System.Windows.Forms.PictureBox
    Friend WithEvents bsViewPic As System.Windows.Forms.BindingSource
    Friend WithEvents DsViewPic As Inventory_Manager.dsViewPic
    Friend WithEvents taViewPic As Inventory_Manager.dsViewPicTableAdapters.tblArticlesTableAdapter
End Class
End Namespace
