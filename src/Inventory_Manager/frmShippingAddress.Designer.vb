Namespace Inventory_Manager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmShippingAddress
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
        Me.txtShAdd1 = New System.Windows.Forms.TextBox()
        Me.txtShAdd2 = New System.Windows.Forms.TextBox()
        Me.txtShAdd3 = New System.Windows.Forms.TextBox()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.lblShippingAddress = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'txtShAdd1
        '
        Me.txtShAdd1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtShAdd1.Location = New System.Drawing.Point(12, 37)
        Me.txtShAdd1.Name = "txtShAdd1"
        Me.txtShAdd1.Size = New System.Drawing.Size(333, 20)
        Me.txtShAdd1.TabIndex = 0
        '
        'txtShAdd2
        '
        Me.txtShAdd2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtShAdd2.Location = New System.Drawing.Point(11, 63)
        Me.txtShAdd2.Name = "txtShAdd2"
        Me.txtShAdd2.Size = New System.Drawing.Size(333, 20)
        Me.txtShAdd2.TabIndex = 1
        '
        'txtShAdd3
        '
        Me.txtShAdd3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtShAdd3.Location = New System.Drawing.Point(12, 89)
        Me.txtShAdd3.Name = "txtShAdd3"
        Me.txtShAdd3.Size = New System.Drawing.Size(333, 20)
        Me.txtShAdd3.TabIndex = 2
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(252, 115)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(92, 26)
        Me.cmdOK.TabIndex = 3
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'lblShippingAddress
        '
        Me.lblShippingAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShippingAddress.ForeColor = System.Drawing.Color.Maroon
        Me.lblShippingAddress.Location = New System.Drawing.Point(15, 10)
        Me.lblShippingAddress.Name = "lblShippingAddress"
        Me.lblShippingAddress.Size = New System.Drawing.Size(329, 18)
        Me.lblShippingAddress.TabIndex = 4
        Me.lblShippingAddress.Text = "Goods Delivery Address"
        Me.lblShippingAddress.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frmShippingAddress
        '
        Me.AcceptButton = Me.cmdOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(351, 145)
        Me.Controls.Add(Me.lblShippingAddress)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.txtShAdd3)
        Me.Controls.Add(Me.txtShAdd2)
        Me.Controls.Add(Me.txtShAdd1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmShippingAddress"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtShAdd1 As System.Windows.Forms.TextBox
    Friend WithEvents txtShAdd2 As System.Windows.Forms.TextBox
    Friend WithEvents txtShAdd3 As System.Windows.Forms.TextBox
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents lblShippingAddress As System.Windows.Forms.Label
End Class
End Namespace
