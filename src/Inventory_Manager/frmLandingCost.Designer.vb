Namespace Inventory_Manager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLandingCost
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
        Me.cmbProductCode = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtBrand = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtPrice = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtCurrency = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtConvRate = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.lblCostRs = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtDuty = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblCostAfterDuty = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtOtherCost = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.lblTotalPrice = New System.Windows.Forms.Label
        Me.cmdCalculate = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdReport = New System.Windows.Forms.Button
        Me.cmdClose = New System.Windows.Forms.Button
        Me.DsGetAllArts = New Inventory_Manager.dsGetAllArts
        Me.taGetAllArts = New Inventory_Manager.dsGetAllArtsTableAdapters.tblArticlesTableAdapter
        Me.DsReadBrand = New Inventory_Manager.dsReadBrand
        Me.taReadBrand = New Inventory_Manager.dsReadBrandTableAdapters.tblArticlesTableAdapter
        Me.DsRepLandingCost = New Inventory_Manager.dsRepLandingCost
        Me.tblLandingCostTableAdapter = New Inventory_Manager.dsRepLandingCostTableAdapters.tblLandingCostTableAdapter
        CType(Me.DsGetAllArts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsReadBrand, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsRepLandingCost, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Teal
        Me.Label1.Location = New System.Drawing.Point(14, 15)
        Me.Label1.Size = New System.Drawing.Size(100, 13)
        Me.Label1.Text = "Product ID"
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        '
        'cmbProductCode
        '
        Me.cmbProductCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbProductCode.FormattingEnabled = True
        Me.cmbProductCode.Location = New System.Drawing.Point(160, 12)
        Me.cmbProductCode.Size = New System.Drawing.Size(240, 21)
        Me.cmbProductCode.Name = "cmbProductCode"
        Me.cmbProductCode.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Teal
        Me.Label2.Location = New System.Drawing.Point(14, 45)
        Me.Label2.Size = New System.Drawing.Size(100, 13)
        Me.Label2.Text = "Brand"
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        '
        'txtBrand
        '
        Me.txtBrand.Location = New System.Drawing.Point(160, 42)
        Me.txtBrand.Size = New System.Drawing.Size(240, 20)
        Me.txtBrand.Name = "txtBrand"
        Me.txtBrand.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Teal
        Me.Label3.Location = New System.Drawing.Point(14, 75)
        Me.Label3.Size = New System.Drawing.Size(100, 13)
        Me.Label3.Text = "Price"
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 4
        '
        'txtPrice
        '
        Me.txtPrice.Location = New System.Drawing.Point(160, 72)
        Me.txtPrice.Size = New System.Drawing.Size(120, 20)
        Me.txtPrice.Name = "txtPrice"
        Me.txtPrice.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Teal
        Me.Label4.Location = New System.Drawing.Point(14, 105)
        Me.Label4.Size = New System.Drawing.Size(100, 13)
        Me.Label4.Text = "Currency"
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 6
        '
        'txtCurrency
        '
        Me.txtCurrency.Location = New System.Drawing.Point(160, 102)
        Me.txtCurrency.Size = New System.Drawing.Size(120, 20)
        Me.txtCurrency.Name = "txtCurrency"
        Me.txtCurrency.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Teal
        Me.Label5.Location = New System.Drawing.Point(14, 135)
        Me.Label5.Size = New System.Drawing.Size(100, 13)
        Me.Label5.Text = "Conversion Rate"
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 8
        '
        'txtConvRate
        '
        Me.txtConvRate.Location = New System.Drawing.Point(160, 132)
        Me.txtConvRate.Size = New System.Drawing.Size(120, 20)
        Me.txtConvRate.Name = "txtConvRate"
        Me.txtConvRate.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(14, 165)
        Me.Label6.Size = New System.Drawing.Size(120, 13)
        Me.Label6.Text = "Cost (local currency)"
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 10
        '
        'lblCostRs
        '
        Me.lblCostRs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCostRs.Location = New System.Drawing.Point(160, 162)
        Me.lblCostRs.Size = New System.Drawing.Size(120, 20)
        Me.lblCostRs.Text = "0.00"
        Me.lblCostRs.Name = "lblCostRs"
        Me.lblCostRs.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Teal
        Me.Label7.Location = New System.Drawing.Point(14, 195)
        Me.Label7.Size = New System.Drawing.Size(100, 13)
        Me.Label7.Text = "Duty %"
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 12
        '
        'txtDuty
        '
        Me.txtDuty.Location = New System.Drawing.Point(160, 192)
        Me.txtDuty.Size = New System.Drawing.Size(120, 20)
        Me.txtDuty.Name = "txtDuty"
        Me.txtDuty.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(14, 225)
        Me.Label8.Size = New System.Drawing.Size(120, 13)
        Me.Label8.Text = "Cost After Duty"
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 14
        '
        'lblCostAfterDuty
        '
        Me.lblCostAfterDuty.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCostAfterDuty.Location = New System.Drawing.Point(160, 222)
        Me.lblCostAfterDuty.Size = New System.Drawing.Size(120, 20)
        Me.lblCostAfterDuty.Text = "0.00"
        Me.lblCostAfterDuty.Name = "lblCostAfterDuty"
        Me.lblCostAfterDuty.TabIndex = 15
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Teal
        Me.Label9.Location = New System.Drawing.Point(14, 255)
        Me.Label9.Size = New System.Drawing.Size(100, 13)
        Me.Label9.Text = "Other Cost"
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 16
        '
        'txtOtherCost
        '
        Me.txtOtherCost.Location = New System.Drawing.Point(160, 252)
        Me.txtOtherCost.Size = New System.Drawing.Size(120, 20)
        Me.txtOtherCost.Name = "txtOtherCost"
        Me.txtOtherCost.TabIndex = 17
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(14, 285)
        Me.Label10.Size = New System.Drawing.Size(120, 13)
        Me.Label10.Text = "Landed Cost"
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 18
        '
        'lblTotalPrice
        '
        Me.lblTotalPrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTotalPrice.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalPrice.Location = New System.Drawing.Point(160, 282)
        Me.lblTotalPrice.Size = New System.Drawing.Size(120, 20)
        Me.lblTotalPrice.Text = "0.00"
        Me.lblTotalPrice.Name = "lblTotalPrice"
        Me.lblTotalPrice.TabIndex = 19
        '
        'cmdCalculate
        '
        Me.cmdCalculate.Location = New System.Drawing.Point(14, 330)
        Me.cmdCalculate.Size = New System.Drawing.Size(90, 40)
        Me.cmdCalculate.Text = "Calculate"
        Me.cmdCalculate.UseVisualStyleBackColor = True
        Me.cmdCalculate.Name = "cmdCalculate"
        Me.cmdCalculate.TabIndex = 20
        '
        'cmdSave
        '
        Me.cmdSave.Enabled = False
        Me.cmdSave.Location = New System.Drawing.Point(114, 330)
        Me.cmdSave.Size = New System.Drawing.Size(90, 40)
        Me.cmdSave.Text = "Save"
        Me.cmdSave.UseVisualStyleBackColor = True
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.TabIndex = 21
        '
        'cmdReport
        '
        Me.cmdReport.Location = New System.Drawing.Point(214, 330)
        Me.cmdReport.Size = New System.Drawing.Size(90, 40)
        Me.cmdReport.Text = "Report"
        Me.cmdReport.UseVisualStyleBackColor = True
        Me.cmdReport.Name = "cmdReport"
        Me.cmdReport.TabIndex = 22
        '
        'cmdClose
        '
        Me.cmdClose.Location = New System.Drawing.Point(314, 330)
        Me.cmdClose.Size = New System.Drawing.Size(90, 40)
        Me.cmdClose.Text = "Close"
        Me.cmdClose.UseVisualStyleBackColor = True
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.TabIndex = 23
        '
        'DsGetAllArts
        '
        Me.DsGetAllArts.DataSetName = "dsGetAllArts"
        Me.DsGetAllArts.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taGetAllArts
        '
        Me.taGetAllArts.ClearBeforeFill = True
        '
        'DsReadBrand
        '
        Me.DsReadBrand.DataSetName = "dsReadBrand"
        Me.DsReadBrand.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taReadBrand
        '
        Me.taReadBrand.ClearBeforeFill = True
        '
        'DsRepLandingCost
        '
        Me.DsRepLandingCost.DataSetName = "dsRepLandingCost"
        Me.DsRepLandingCost.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tblLandingCostTableAdapter
        '
        Me.tblLandingCostTableAdapter.ClearBeforeFill = True
        '
        'frmLandingCost
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(420, 390)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdReport)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdCalculate)
        Me.Controls.Add(Me.lblTotalPrice)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtOtherCost)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.lblCostAfterDuty)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtDuty)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lblCostRs)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtConvRate)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtCurrency)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtPrice)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtBrand)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmbProductCode)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "frmLandingCost"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lading Price Calculator"
        CType(Me.DsGetAllArts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsReadBrand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsRepLandingCost, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbProductCode As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtBrand As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtPrice As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtCurrency As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtConvRate As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblCostRs As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtDuty As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblCostAfterDuty As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtOtherCost As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblTotalPrice As System.Windows.Forms.Label
    Friend WithEvents cmdCalculate As System.Windows.Forms.Button
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdReport As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents DsGetAllArts As Inventory_Manager.dsGetAllArts
    Friend WithEvents taGetAllArts As Inventory_Manager.dsGetAllArtsTableAdapters.tblArticlesTableAdapter
    Friend WithEvents DsReadBrand As Inventory_Manager.dsReadBrand
    Friend WithEvents taReadBrand As Inventory_Manager.dsReadBrandTableAdapters.tblArticlesTableAdapter
    Friend WithEvents DsRepLandingCost As Inventory_Manager.dsRepLandingCost
    Friend WithEvents tblLandingCostTableAdapter As Inventory_Manager.dsRepLandingCostTableAdapters.tblLandingCostTableAdapter
End Class
End Namespace
