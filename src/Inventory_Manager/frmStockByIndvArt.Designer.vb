Namespace Inventory_Manager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStockByIndvArt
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
        Me.lblBrand = New System.Windows.Forms.Label()
        Me.cmbArticleNo = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblStock = New System.Windows.Forms.Label()
        Me.bsGetAllArt = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGetAllArt = New Inventory_Manager.dsGetAllArt()
        Me.taGetAllArt = New Inventory_Manager.dsGetAllArtTableAdapters.tblArticlesTableAdapter()
        Me.bsShowStockByArt = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsShowStockByArt = New Inventory_Manager.dsShowStockByArt()
        Me.taShowStockByArt = New Inventory_Manager.dsShowStockByArtTableAdapters.tblArticlesTableAdapter()
        Me.lblBP = New System.Windows.Forms.Label()
        Me.lblSP = New System.Windows.Forms.Label()
        Me.lblVendorID = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        CType(Me.bsGetAllArt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGetAllArt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsShowStockByArt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsShowStockByArt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblBrand
        '
        Me.lblBrand.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBrand.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBrand.ForeColor = System.Drawing.Color.Teal
        Me.lblBrand.Location = New System.Drawing.Point(250, 51)
        Me.lblBrand.Name = "lblBrand"
        Me.lblBrand.Size = New System.Drawing.Size(238, 24)
        Me.lblBrand.TabIndex = 5
        Me.lblBrand.Text = "Brand"
        '
        'cmbArticleNo
        '
        Me.cmbArticleNo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbArticleNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbArticleNo.FormattingEnabled = True
        Me.cmbArticleNo.Location = New System.Drawing.Point(15, 51)
        Me.cmbArticleNo.Name = "cmbArticleNo"
        Me.cmbArticleNo.Size = New System.Drawing.Size(229, 24)
        Me.cmbArticleNo.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Teal
        Me.Label1.Location = New System.Drawing.Point(12, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(116, 17)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Select Article No."
        '
        'lblStock
        '
        Me.lblStock.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblStock.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStock.ForeColor = System.Drawing.Color.Maroon
        Me.lblStock.Location = New System.Drawing.Point(494, 52)
        Me.lblStock.Name = "lblStock"
        Me.lblStock.Size = New System.Drawing.Size(259, 23)
        Me.lblStock.TabIndex = 6
        Me.lblStock.Text = "Total Stock:"
        '
        'bsGetAllArt
        '
        Me.bsGetAllArt.DataMember = "tblArticles"
        Me.bsGetAllArt.DataSource = Me.DsGetAllArt
        '
        'DsGetAllArt
        '
        Me.DsGetAllArt.DataSetName = "dsGetAllArt"
        Me.DsGetAllArt.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetAllArt
        '
        Me.taGetAllArt.ClearBeforeFill = True
        '
        'bsShowStockByArt
        '
        Me.bsShowStockByArt.DataMember = "tblArticles"
        Me.bsShowStockByArt.DataSource = Me.DsShowStockByArt
        '
        'DsShowStockByArt
        '
        Me.DsShowStockByArt.DataSetName = "dsShowStockByArt"
        Me.DsShowStockByArt.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taShowStockByArt
        '
        Me.taShowStockByArt.ClearBeforeFill = True
        '
        'lblBP
        '
        Me.lblBP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBP.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBP.Location = New System.Drawing.Point(15, 117)
        Me.lblBP.Name = "lblBP"
        Me.lblBP.Size = New System.Drawing.Size(181, 22)
        Me.lblBP.TabIndex = 7
        Me.lblBP.Text = "Rs. 0.00"
        '
        'lblSP
        '
        Me.lblSP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSP.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSP.Location = New System.Drawing.Point(202, 117)
        Me.lblSP.Name = "lblSP"
        Me.lblSP.Size = New System.Drawing.Size(206, 22)
        Me.lblSP.TabIndex = 8
        Me.lblSP.Text = "Rs. 0.00"
        '
        'lblVendorID
        '
        Me.lblVendorID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVendorID.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVendorID.Location = New System.Drawing.Point(414, 117)
        Me.lblVendorID.Name = "lblVendorID"
        Me.lblVendorID.Size = New System.Drawing.Size(339, 22)
        Me.lblVendorID.TabIndex = 9
        Me.lblVendorID.Text = "Vendor:"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(408, 95)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(345, 22)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Vendor"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(199, 95)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(209, 22)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Selling Price"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(15, 95)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(188, 22)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Cost Price"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Teal
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(15, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(738, 22)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Stock Status for Individual Articles"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmStockByIndvArt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 148)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblVendorID)
        Me.Controls.Add(Me.lblSP)
        Me.Controls.Add(Me.lblBP)
        Me.Controls.Add(Me.lblStock)
        Me.Controls.Add(Me.lblBrand)
        Me.Controls.Add(Me.cmbArticleNo)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "frmStockByIndvArt"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inventory Manager"
        CType(Me.bsGetAllArt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGetAllArt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsShowStockByArt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsShowStockByArt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblBrand As System.Windows.Forms.Label
    Friend WithEvents cmbArticleNo As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblStock As System.Windows.Forms.Label
    Friend WithEvents bsGetAllArt As System.Windows.Forms.BindingSource
    Friend WithEvents DsGetAllArt As Inventory_Manager.dsGetAllArt
    Friend WithEvents taGetAllArt As Inventory_Manager.dsGetAllArtTableAdapters.tblArticlesTableAdapter
    Friend WithEvents bsShowStockByArt As System.Windows.Forms.BindingSource
    Friend WithEvents DsShowStockByArt As Inventory_Manager.dsShowStockByArt
    Friend WithEvents taShowStockByArt As Inventory_Manager.dsShowStockByArtTableAdapters.tblArticlesTableAdapter
    Friend WithEvents lblBP As System.Windows.Forms.Label
    Friend WithEvents lblSP As System.Windows.Forms.Label
    Friend WithEvents lblVendorID As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
End Namespace
