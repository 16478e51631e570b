' Part of a purchase-entry form. When the user presses Enter in DataGridView2 or double-clicks it,
' the current row's item fields are copied into the editing text boxes. The line amount in
' TextBox6 is kept equal to price times quantity. Many text boxes set e.Handled from TrapKey and
' pass Enter on to Button1_Click. A quantity larger than the current row's Qty is reset to zero
' and ToolTip1 is activated. The two combo boxes are cleared whenever the form is activated.
Namespace InventoryManager
Partial Public Class Purchase
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox

    Public Enum ResizeDirection
        None      'Not resizing
        Left      'Resizing horizontally
        TopLeft   'Resizing diagonally
        Top       'Resizing vertically
        TopRight  'Resizing diagonally
        Right     'Resizing horizontally
        BottomRight   'Resizing diagonally
        Bottom        'Resizing vertically
        BottomLeft    'Resizing diagonally
    End Enum

    ''' <summary>
    ''' Asc(e.KeyChar) equals Keys.Enter (13) for the carriage return that Enter produces. On Error
    ''' Resume Next means that if CurrentRow is Nothing or a column is missing, each failing
    ''' assignment is skipped and the rest still run, leaving those boxes unchanged. Setting
    ''' TextBox19 and then TextBox18 fires their TextChanged handlers, which recompute TextBox6; the
    ''' later Amount assignment then overwrites that result with the row's own value.
    ''' </summary>
    Private Sub DataGridView2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView2.KeyPress
        On Error Resume Next
        If Asc(e.KeyChar) = Keys.Enter Then
            Me.TextBox21.Text = DataGridView2.CurrentRow.Cells("Slno").Value
            Me.TextBox20.Text = DataGridView2.CurrentRow.Cells("ItemName").Value
            Me.TextBox19.Text = DataGridView2.CurrentRow.Cells("Prise").Value
            Me.TextBox18.Text = DataGridView2.CurrentRow.Cells("Qty").Value
            Me.TextBox6.Text = DataGridView2.CurrentRow.Cells("Amount").Value
            Me.TextBox30.Text = DataGridView2.CurrentRow.Cells("Dis").Value
            Me.TextBox22.Text = DataGridView2.CurrentRow.Cells("DisAmt").Value
            Me.TextBox26.Text = DataGridView2.CurrentRow.Cells("Tax").Value
            Me.TextBox25.Text = DataGridView2.CurrentRow.Cells("TaxAmt").Value
            Me.TextBox24.Text = DataGridView2.CurrentRow.Cells("Cess").Value
            Me.TextBox23.Text = DataGridView2.CurrentRow.Cells("CessAmt").Value
        End If
    End Sub

    ''' <summary>
    ''' Copies the same eleven cells as the Enter handler, so a column added to one list should also
    ''' be added to the other.
    ''' </summary>
    Private Sub DataGridView2_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView2.MouseDoubleClick
        On Error Resume Next
        Me.TextBox21.Text = DataGridView2.CurrentRow.Cells("Slno").Value
        Me.TextBox20.Text = DataGridView2.CurrentRow.Cells("ItemName").Value
        Me.TextBox19.Text = DataGridView2.CurrentRow.Cells("Prise").Value
        Me.TextBox18.Text = DataGridView2.CurrentRow.Cells("Qty").Value
        Me.TextBox6.Text = DataGridView2.CurrentRow.Cells("Amount").Value
        Me.TextBox30.Text = DataGridView2.CurrentRow.Cells("Dis").Value
        Me.TextBox22.Text = DataGridView2.CurrentRow.Cells("DisAmt").Value
        Me.TextBox26.Text = DataGridView2.CurrentRow.Cells("Tax").Value
        Me.TextBox25.Text = DataGridView2.CurrentRow.Cells("TaxAmt").Value
        Me.TextBox24.Text = DataGridView2.CurrentRow.Cells("Cess").Value
        Me.TextBox23.Text = DataGridView2.CurrentRow.Cells("CessAmt").Value
    End Sub

    Private Sub TextBox19_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox19.TextChanged
        ' Val reads the leading number and yields 0 for empty or non-numeric text. For example,
        ' price "12.5" and quantity "4" give "50", and an empty quantity gives "0".
        Me.TextBox6.Text = Val(Me.TextBox19.Text) * Val(Me.TextBox18.Text)
    End Sub

    Private Sub TextBox18_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox18.TextChanged
        ' Any exception, such as having no current row, is swallowed, so TextBox6 is left as it
        ' was.
        Try
            ' Example: the row's Qty is 10 and the user types 12. If the comparison holds, the box
            ' is set to 0. That change re-enters this handler, and because 10 < 0 is false, the
            ' amount is recomputed as price times 0, which is 0.
            If DataGridView2.CurrentRow.Cells("Qty").Value < Me.TextBox18.Text Then
                Me.TextBox18.Text = 0
                Me.ToolTip1.Active = True
            Else
                Me.TextBox6.Text = Val(Me.TextBox19.Text) * Val(Me.TextBox18.Text)
            End If
        Catch
        End Try
    End Sub

    Private Sub TextBox36_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox36.TextChanged

    End Sub

    Private Sub TextBox5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox5.KeyPress
        e.Handled = TrapKey(Asc(e.KeyChar))
    End Sub

    Private Sub TextBox8_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox8.KeyPress
        e.Handled = TrapKey(Asc(e.KeyChar))
        ' The Enter check runs after TrapKey, and Button1_Click receives the KeyPressEventArgs as
        ' its EventArgs.
        If Asc(e.KeyChar) = Keys.Enter Then Call Button1_Click(sender, e)
    End Sub

    ''' <summary>
    ''' One handler serves five text boxes, each of which applies TrapKey and submits on Enter.
    ''' </summary>
    Private Sub TextBox12_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox12.KeyPress, TextBox11.KeyPress, TextBox10.KeyPress, TextBox9.KeyPress, TextBox15.KeyPress
        e.Handled = TrapKey(Asc(e.KeyChar))
        If Asc(e.KeyChar) = Keys.Enter Then Call Button1_Click(sender, e)
    End Sub

    Private Sub TextBox13_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox13.KeyPress
        e.Handled = TrapKey(Asc(e.KeyChar))
        If Asc(e.KeyChar) = Keys.Enter Then Call Button1_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Covers the price and quantity boxes, among others, so a typed character passes TrapKey
    ''' before the TextChanged recalculation sees it.
    ''' </summary>
    Private Sub TextBox19_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox25.KeyPress, TextBox24.KeyPress, TextBox23.KeyPress, TextBox19.KeyPress, TextBox18.KeyPress, TextBox6.KeyPress
        e.Handled = TrapKey(Asc(e.KeyChar))
        If Asc(e.KeyChar) = Keys.Enter Then Call Button1_Click(sender, e)
    End Sub

    Private Sub TextBox26_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox30.KeyPress, TextBox26.KeyPress, TextBox22.KeyPress
        e.Handled = TrapKey(Asc(e.KeyChar))
        If Asc(e.KeyChar) = Keys.Enter Then Call Button1_Click(sender, e)
    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    ''' <summary>
    ''' Runs on every activation, including a return from another window, so any combo box text
    ''' typed earlier is lost.
    ''' </summary>
    Private Sub Purchase_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ComboBox1.Text = ""
        ComboBox2.Text = ""
    End Sub
End Class
End Namespace
