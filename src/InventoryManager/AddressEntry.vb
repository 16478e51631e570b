' A borderless dialog for a customer's address, place and phone number, keyed by the customer name
' chosen on whichever calling form is visible. On load it looks the name up in the clint table and
' fills the three boxes. OK copies the edited values into the shared clintaddress, clintplace and
' clintphno variables and into address boxes on Purchase and Estimate. FormClosing then passes the
' address to Inventory, but only when okPressed shows that OK closed the form. Dragging the form
' or its labels moves the window, and the buttons swap images on hover.
Imports System.Data.OleDb
Namespace InventoryManager
Public Class AddressEntry
    Dim connectionstring As String = My.Settings.InventoryManagerConnectionString1
    ''' <summary>
    ''' The connection is never opened here; the data adapter's Fill opens it for the query and
    ''' closes it again afterwards.
    ''' </summary>
    Dim connection As OleDbConnection = New OleDbConnection(connectionstring)
    ''' <summary>
    ''' Cleared on every Load and set only by OK_Button_Click, so Cancel, btnclose or the system
    ''' close button all leave it False when FormClosing reads it.
    ''' </summary>
    Private okPressed As Boolean = False
    ''''''''''''''''''''''''''''''''''''''''for moving form
    Declare Function ReleaseCapture Lib "user32.dll" () As Boolean
    Declare Function SendMessage Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal Msg As Int32, ByVal wParam As Int32, ByVal lParam As Int32) As Int32
    ''' <summary>
    ''' Sending a left-button-down on the caption area makes Windows start its own window drag,
    ''' which stands in for the missing title bar.
    ''' </summary>
    Const WM_NCLBUTTONDOWN = &HA1
    Const HTCAPTION = 2
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        ' The boxes map as TextBox1 to address, TextBox4 to place and TextBox3 to phone, the same
        ' mapping Load uses to fill them.
        clintaddress = TextBox1.Text
        clintplace = TextBox4.Text
        clintphno = TextBox3.Text
        ' This must be set before Me.Close, because Close raises FormClosing, which checks this
        ' flag.
        okPressed = True

        ' If any of the assignments to the other forms fails, it is skipped and the form still
        ' closes.
        On Error Resume Next
        ' Only the address goes to Purchase and Estimate; place and phone reach other code only
        ' through the shared variables.
        Purchase.TextBox2.Text = clintaddress
        Purchase.TextBox31.Text = clintaddress

        Estimate.TextBox2.Text = clintaddress

        Estimate.TextBox2.Focus()
        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Closing without OK discards the edits; the shared variables keep whatever Load last gave
        ' them.
        Me.Close()
        Estimate.TextBox2.Focus()
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    Private Sub AddressEntry_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        ' This runs on every activation, not only the first, so returning to the dialog always
        ' puts the cursor back in the address box.
        TextBox1.Focus()

    End Sub

    Private Sub AddressEntry_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Runs on every close, including Cancel and the close button. Inventory only gets the
        ' address when OK was pressed.
        If okPressed Then
            Inventory.TextBox11.Text = clintaddress
        End If
    End Sub

    Private Sub AddressEntry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim str As String
        Dim nameValue As String
        okPressed = False
        ' Any failure below is skipped. With no matching customer, reading Rows(0) fails and the
        ' three boxes are left blank.
        On Error Resume Next
        TextBox1.Focus()
        ' The first visible form wins, in the order Purchase, SalesbyVehicle, Inventory, Estimate,
        ' Quote. On Purchase, tab 0 reads the name from ComboBox1 and any other tab from
        ' ComboBox2.
        If Purchase.Visible Then
            If Purchase.TabControl1.SelectedIndex = 0 Then
                If Purchase.ComboBox1.Visible Then
                    ' The OleDb placeholder "?" is positional, so the single parameter added below
                    ' fills it whatever name it is given.
                    str = "select * from clint where Name=?"
                    nameValue = Purchase.ComboBox1.Text.ToString
                Else
                    ' If the chosen form's name box is hidden, no query runs and label 1 blanks
                    ' the boxes without touching the shared variables.
                    GoTo 1
                End If
            Else
                If Purchase.ComboBox2.Visible Then
                    str = "select * from clint where Name=?"
                    nameValue = Purchase.ComboBox2.Text.ToString
                Else
                    GoTo 1
                End If
            End If
        ElseIf SalesbyVehicle.Visible Then
            If SalesbyVehicle.ComboBox1.Visible Then
                str = "select * from clint where Name=?"
                nameValue = SalesbyVehicle.ComboBox1.Text.ToString
            Else
                GoTo 1
            End If
        ElseIf Inventory.Visible Then
            If Inventory.ComboBox8.Visible Then
                str = "select * from clint where Name=?"
                nameValue = Inventory.ComboBox8.Text.ToString
            Else
                GoTo 1
            End If
        ElseIf Estimate.Visible Then
            If Estimate.ComboBox1.Visible Then
                str = "select * from clint where Name=?"
                nameValue = Estimate.ComboBox1.Text.ToString
            Else
                GoTo 1
            End If
        ElseIf Quote.Visible Then
            If Quote.ComboBox1.Visible Then
                str = "select * from clint where Name=?"
                nameValue = Quote.ComboBox1.Text.ToString
            Else
                GoTo 1
            End If
        Else
            ' With no calling form visible, str stays empty and the query cannot run. The blanked
            ' variables are then shown through label 2.
            clintaddress = ""
            clintphno = ""
            clintplace = ""
        End If
        Dim command As OleDbCommand = New OleDbCommand(str, connection)
        command.Parameters.AddWithValue("?", nameValue)
        Dim adapter As OleDbDataAdapter = New OleDbDataAdapter(command)
        Dim dt As New DataTable
        adapter.Fill(dt)
        On Error Resume Next
        ' These are cleared first so that a missing row, or a failed read, does not leave the
        ' previous customer's values in place.
        clintaddress = ""
        clintphno = ""
        clintplace = ""
        ' Only the first row is used if several customers share the name. A null column cannot
        ' convert to String, so that one value stays blank.
        clintaddress = dt.Rows(0).Item("Address")
        clintphno = dt.Rows(0).Item("Phno")
        clintplace = dt.Rows(0).Item("Place")

        ' This skips the label-1 blanking so that the looked-up values are shown.
        GoTo 2
1:
        TextBox1.Text = ""
        TextBox4.Text = ""
        TextBox3.Text = ""

        Exit Sub

2:

        TextBox1.Text = clintaddress
        TextBox4.Text = clintplace
        TextBox3.Text = clintphno

    End Sub

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        ' This closes like Cancel but leaves Estimate's focus alone.
        Me.Close()
    End Sub


    Private Sub btnclose_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnclose.MouseClick
        ' A click restores the normal image, as MouseLeave does, undoing the hover image set on
        ' MouseEnter.
        btnclose.BackgroundImage = My.Resources.Resources.closebutton
    End Sub

    Private Sub btnclose_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnclose.MouseEnter
        btnclose.BackgroundImage = My.Resources.Resources.closebutton1
    End Sub

    Private Sub btnclose_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnclose.MouseLeave
        btnclose.BackgroundImage = My.Resources.Resources.closebutton
    End Sub
    ''''''''''''''''''''''''''''''''''''''moving form
    Private Sub MoveForm()
        ' Releasing the mouse capture first lets the caption message start the drag instead of the
        ' control keeping the mouse.
        ReleaseCapture()
        SendMessage(Me.Handle, WM_NCLBUTTONDOWN, HTCAPTION, 0)
    End Sub
    ''' <summary>
    ''' One handler serves all four labels, so a left-button drag on any of them moves the window,
    ''' just as dragging the form's background does below.
    ''' </summary>
    Private Sub Label3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label3.MouseMove, Label2.MouseMove, Label1.MouseMove, Label4.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Call MoveForm()
        End If
    End Sub

    Private Sub AddressEntry_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Call MoveForm()
        End If
    End Sub
    '''''''''''''''''''''''''''''''''''''''''
    Private Sub OK_Button_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles OK_Button.MouseClick
        ' The image swaps for OK and Cancel follow the same enter, leave and click pattern as
        ' btnclose.
        OK_Button.BackgroundImage = My.Resources.Resources.tick__1_

    End Sub

    Private Sub OK_Button_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK_Button.MouseEnter
        OK_Button.BackgroundImage = My.Resources.Resources.tickactive
    End Sub

    Private Sub OK_Button_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK_Button.MouseLeave
        OK_Button.BackgroundImage = My.Resources.Resources.tick__1_

    End Sub

    Private Sub Cancel_Button_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Cancel_Button.MouseClick
        Cancel_Button.BackgroundImage = My.Resources.Resources.cancel1

    End Sub

    Private Sub Cancel_Button_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cancel_Button.MouseEnter
        Cancel_Button.BackgroundImage = My.Resources.Resources.cancelactive
    End Sub

    Private Sub Cancel_Button_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cancel_Button.MouseLeave
        Cancel_Button.BackgroundImage = My.Resources.Resources.cancel1

    End Sub

    Private Sub TextBox3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox3.KeyPress
        ' Whether the typed character is kept depends on TrapKey's result for its character code.
        ' Enter then submits as if OK were pressed.
        e.Handled = TrapKey(Asc(e.KeyChar))
        If (Asc(e.KeyChar) = Keys.Enter) Then
            OK_Button_Click(sender, e)

        End If
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged

    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' Enter moves through the boxes in order: address, then place, then phone, where a further
        ' Enter submits.
        If (Asc(e.KeyChar) = Keys.Enter) Then
            TextBox4.Focus()

        End If
    End Sub

    Private Sub TextBox4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox4.KeyPress
        If (Asc(e.KeyChar) = Keys.Enter) Then
            TextBox3.Focus()

        End If
    End Sub
End Class
End Namespace
