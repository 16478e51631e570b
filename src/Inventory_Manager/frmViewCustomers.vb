Imports System.Data.sqlserverce

Namespace Inventory_Manager
''' <summary>
''' Lists every buyer. Actions work on the ID captured when a row is clicked, so edit, delete and
''' e-mail need a prior click.
''' </summary>
Public Class frmViewCustomers
    Dim vrCustomerName() As String
    Dim vrCompanyName() As String
    Dim vrLI() As ListViewItem
    ''' <summary>
    ''' Row counter shared across calls. LoadCustomerList starts its loop from this value and only
    ''' resets it to 0 at the end, so it must be 0 on entry.
    ''' </summary>
    Dim n As Integer = 0
    Dim vrCreditLimit() As String
    Dim vrStatus() As String
    Dim vrBalanceLim() As String
    Dim vrCustomerIDEditDelete As String


    'The Purpose of this function is to simply close the form when someone clicks on 'Close' in the toolstrip
    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click

        Me.Close()
        Me.Dispose()

    End Sub

    'The purpose of this function is to capture the customer name when the a user make a click on the row
    'That is selected. We need this information when user wants to edit or delete the record. So i capture
    'the customer name in a public variable

    Private Sub lvVendors_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvVendors.Click

        'For the purpose of delete function
        Me.vrCustomerIDEditDelete = Me.lvVendors.SelectedItems(0).SubItems(0).Text()

        'For the purpose of edit function
        vrCustomerIDToEdit = Me.lvVendors.SelectedItems(0).SubItems(0).Text()
    End Sub

    'This is the main function of this form. Depending on how the call was generated, this function will change the
    'behaviour of the system. 

    'When vrCallComesFromInvoice = 1, it will populate the customer details in the selected invoice 
    'When vrCustomerEditCall = 1, it generates a call to edit to the selected customer record.
    'vrCustomerEditCall is a variable that gets populated when some one hits the edit toolstrip menu in the events below
    Private Sub lvVendors_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvVendors.DoubleClick

        Try
            'vrCallComesFromInvoice is a public variable that becomes > 0 whenever a user wants to
            'populate the details of the invoice based on the customer. This populates the invoice 
            'recipient's details
            If vrCallComesFromInvoice = 1 Then

                'This If statement stops sale of a customer to the customer that is suspended
                If Me.lvVendors.SelectedItems(0).SubItems(4).Text() <> "Suspended" Then

                    'We put the Customer ID in a public variable so that we can accesss it again on the main form
                    vrCustomerIDPublic = Me.lvVendors.SelectedItems(0).SubItems(0).Text()
                    ' Sub-item indexes follow the order LoadCustomerList adds them: 0 ID, 1
                    ' company, 2 credit limit, 3 remaining limit, 4 status.
                    vrBalanceLimit = Me.lvVendors.SelectedItems(0).SubItems(3).Text()

                    'We use the Customer ID to pull up rest of the customer information using information stored in 
                    'variable vrCustomerIDPublic

                    TblCustomerTableAdapter.Fill(Me.DsGetReminderCustomer.tblCustomer, vrCustomerIDPublic)
                    ' Rows(0) needs Fill to return the buyer. If it returns none, the Catch
                    ' reports the error and the invoice variables keep their earlier values.
                    vrReminderBuyerInv = Me.DsGetReminderCustomer.tblCustomer.Rows(0).Item("RemindMe")
                    vrPaymentTermInv = Me.DsGetReminderCustomer.tblCustomer.Rows(0).Item("PaymentTerm")
                    vrTermOfDeliveryInv = Me.DsGetReminderCustomer.tblCustomer.Rows(0).Item("TermOfDelivery")
                    vrShippingAddress1 = Me.DsGetReminderCustomer.tblCustomer.Rows(0).Item("DAddress1")
                    vrShippingAddress2 = Me.DsGetReminderCustomer.tblCustomer.Rows(0).Item("DAddress2")
                    vrShippingAddress3 = Me.DsGetReminderCustomer.tblCustomer.Rows(0).Item("DAddress3")


                    ' The invoice variables are already set, so closing here hands them back to
                    ' the caller. The assignment after Dispose still runs.
                    Me.Close()
                    Me.Dispose()
                    vrCallComesFromPO = 0

                Else
                    'If the site is suspended for a customer then this MsgBox is shown
                    MsgBox("Selling is suspended with the selected vendor!", MsgBoxStyle.Critical)
                End If
            End If

            'vrCustomerEditCall is a public variable that becomes = 1 when a user wants to edit the customer
            'information.

            If vrCustomerEditCall = 1 Then
                ' The edit dialog works on vrCustomerIDToEdit, captured on the last row click. The
                ' list is reloaded so the changes show.
                frmAddCustomers.ShowDialog()
                LoadCustomerList()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)

        End Try

    End Sub

    'The purpose of this function is to Load the Customer List when the form loads
    Private Sub frmViewCustomers_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        LoadCustomerList()

    End Sub

    Private Sub LoadCustomerList()

        'The variable vrCallComesFromPO is a public variable which becomes =1 when the user
        'calls the purhcase form to view the customer details in order to select a customer for the 
        'Purchase order. For example, in resale, user wants to select a reseller to sell things like
        'modem. So in that case the VrCallComesFromPO becomes = 1. When it is = 1, the instructions
        'would change on changing this variable.

        lvVendors.Items.Clear()

        ' The label follows vrCallComesFromPO, while the double-click handler picks a buyer for
        ' the invoice on vrCallComesFromInvoice.
        If vrCallComesFromPO = 1 Then
            lblInstruction.Text = "Double Click To Select The Customer For Your Invoice"
        Else
            lblInstruction.Text = "Detailed View Of Customers With Important Information"
        End If
        ' Black is set back first so a normal load after an edit-mode load does not stay blue.
        lblInstruction.BackColor = System.Drawing.Color.Black
        lvVendors.ForeColor = Drawing.Color.Black

        'The declared variable vrCustomerEditCall becomes = 1 when a user wants to edit the record
        'So when that is the case the color and the instructions for the form changes.
        If vrCustomerEditCall = 1 Then
            lblInstruction.Text = "Double Click To Edit The Customer's Detail"
            lblInstruction.BackColor = Drawing.Color.Blue
            lvVendors.ForeColor = Drawing.Color.Blue
        End If

        Me.taGetCustomerNames.Fill(Me.DsGetCustomerNames.tblCustomer)

        'We are using custom format to read values from Tables. At some point this had to be changed
        'because of problems with built in connection. That's the reason, probably you would see that
        'most places i used this method of populating values from table.
        ReDim vrCustomerName(DsGetCustomerNames.tblCustomer.Rows.Count)
        ReDim vrCompanyName(DsGetCustomerNames.tblCustomer.Rows.Count)
        ReDim vrCreditLimit(DsGetCustomerNames.tblCustomer.Rows.Count)
        ReDim vrBalanceLim(DsGetCustomerNames.tblCustomer.Rows.Count)
        ReDim vrLI(DsGetCustomerNames.tblCustomer.Rows.Count)
        ReDim vrStatus(DsGetCustomerNames.tblCustomer.Rows.Count)
        ReDim vrBalanceLim(DsGetCustomerNames.tblCustomer.Rows.Count)


        ' Redraw is held off until EndUpdate so the list is not repainted for every added row.
        lvVendors.BeginUpdate()
        Try

        While DsGetCustomerNames.tblCustomer.Rows.Count > n
            vrCustomerName(n) = DsGetCustomerNames.tblCustomer.Rows(n).Item("CustomerID")
            vrCompanyName(n) = DsGetCustomerNames.tblCustomer.Rows(n).Item("CompanyName")
            vrCreditLimit(n) = DsGetCustomerNames.tblCustomer.Rows(n).Item("CreditLimit")
            vrBalanceLim(n) = DsGetCustomerNames.tblCustomer.Rows(n).Item("BalanceLimit")
            vrStatus(n) = DsGetCustomerNames.tblCustomer.Rows(n).Item("HoldSales")

            ' Sub-items must be added in column order: company, credit limit, remaining limit,
            ' status. The double-click handler reads them by index.
            vrLI(n) = Me.lvVendors.Items.Add(vrCustomerName(n))
            vrLI(n).SubItems.Add(vrCompanyName(n))
            vrLI(n).SubItems.Add(vrCreditLimit(n))
            vrLI(n).SubItems.Add(vrBalanceLim(n))

            ' Only the exact text "Yes" marks a buyer as suspended; any other value shows Open.
            ' The word "Suspended" is what the double-click handler checks before allowing a sale.
            If vrStatus(n) = "Yes" Then
                vrLI(n).SubItems.Add("Suspended")
                vrLI(n).ForeColor = Drawing.Color.BurlyWood
            Else
                vrLI(n).SubItems.Add("Open")
            End If
            n = n + 1
        End While
        Finally
            lvVendors.EndUpdate()
            n = 0
        End Try

        'I use form refresh because the codes sometimes take time to populate and sometimes it makes the 
        'user think that screen is frozen
        lvVendors.Refresh()

        n = 0

    End Sub

    'The purpose of this function is to pop up the form that lets the user enter the new details
    Private Sub AddNewVendorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNewVendorToolStripMenuItem.Click
        ' Cleared so frmAddCustomers is not opened with the edit flag still set from an earlier
        ' call.
        vrCustomerEditCall = 0
        frmAddCustomers.ShowDialog()
        LoadCustomerList()
    End Sub

    'The purpose of this function is to delete the record. 
    Private Sub DeleteVendorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteVendorToolStripMenuItem.Click

        Try

            Dim Size As Integer

            ' Len of an unset string is 0, so no row clicked yet leads to the message below.
            Size = Len(vrCustomerIDEditDelete)

            ' The fetch runs only once a row has been clicked. A buyer that no longer exists
            ' returns no row and is treated the same way.
            If Size > 0 Then
                Me.taGetCustIDEDDel.Fill(Me.DsGetCustIDEDDel.tblCustomer, vrCustomerIDEditDelete)
                Size = Me.DsGetCustIDEDDel.tblCustomer.Rows.Count
            End If

            If Size > 0 Then
                Dim ans As DialogResult
                ans = MessageBox.Show("Do you really want to Delete the record for " & vrCustomerIDEditDelete & " ?", "Delete?", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
                If ans = Windows.Forms.DialogResult.No Then
                    ' Answering No leaves without reloading the list, since nothing changed.
                    Exit Sub
                Else
                    ' Row 0 is the buyer fetched by ID. Delete only marks the row, and Update
                    ' sends the delete to the database.
                    Me.DsGetCustIDEDDel.tblCustomer.Rows(0).Delete()
                    Me.taGetCustIDEDDel.Update(Me.DsGetCustIDEDDel.tblCustomer)
                End If
            Else
                MsgBox("Please click on the row that you want to delete Item for", MsgBoxStyle.Critical)
            End If
            'The Previous function updates the table, this function populates the list with the new values
            Call LoadCustomerList()
        Catch ex As Exception

        End Try


    End Sub

    'The purpose of this function is to make a call to edit the record for the selected customer
    Private Sub EditVendorsRecordToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditVendorsRecordToolStripMenuItem.Click
        ' The flag is set only while the dialog is open, so the reload that follows shows the
        ' normal view.
        vrCustomerEditCall = 1
        frmAddCustomers.ShowDialog()
        vrCustomerEditCall = 0
        LoadCustomerList()
    End Sub

    'The purpose of this function is to send the email to the selected customer
    Private Sub SendEmailToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SendEmailToolStripMenuItem.Click

        Try


            'Using the Customer id populate the rest of the customer details from the tables
            Dim vrEmail As String

            taGetCustIDEDDel.Fill(Me.DsGetCustIDEDDel.tblCustomer, vrCustomerIDEditDelete)
            ' Rows(0) needs a clicked, existing buyer. Otherwise the error is swallowed and no
            ' mail window opens.
            vrEmail = Me.DsGetCustIDEDDel.tblCustomer.Rows(0).Item("EmailAddress")

            ' A mailto: link is handed to the default mail program with the address filled in.
            Process.Start("mailto:" & vrEmail)

        Catch ex As Exception

        End Try


    End Sub

    Private Sub lvVendors_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvVendors.SelectedIndexChanged

    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click

        frmAddCustomers.ShowDialog()
        LoadCustomerList()

    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        'The purpose of this function is to delete the record. 
        Try

            ' Same steps as the Delete Buyer menu item; both need to change together.
            Dim Size As Integer

            Size = Len(vrCustomerIDEditDelete)

            If Size > 0 Then
                Me.taGetCustIDEDDel.Fill(Me.DsGetCustIDEDDel.tblCustomer, vrCustomerIDEditDelete)
                Size = Me.DsGetCustIDEDDel.tblCustomer.Rows.Count
            End If

            If Size > 0 Then
                Dim ans As DialogResult
                ans = MessageBox.Show("Do you really want to Delete the record for " & vrCustomerIDEditDelete & " ?", "Delete?", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
                If ans = Windows.Forms.DialogResult.No Then
                    Exit Sub
                Else
                    Me.DsGetCustIDEDDel.tblCustomer.Rows(0).Delete()
                    Me.taGetCustIDEDDel.Update(Me.DsGetCustIDEDDel.tblCustomer)
                End If
            Else
                MsgBox("Please click on the row that you want to delete Item for", MsgBoxStyle.Critical)
            End If
            'The Previous function updates the table, this function populates the list with the new values
            Call LoadCustomerList()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        'The purpose of this function is to make a call to edit the record for the selected customer
        vrCustomerEditCall = 1
        frmAddCustomers.ShowDialog()
        vrCustomerEditCall = 0
        LoadCustomerList()
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        'The purpose of this function is to send the email to the selected customer
        'Using the Customer id populate the rest of the customer details from the tables
        Try
            Dim vrEmail As String

            ' Same steps as the Send Email menu item.
            taGetCustIDEDDel.Fill(Me.DsGetCustIDEDDel.tblCustomer, vrCustomerIDEditDelete)
            vrEmail = Me.DsGetCustIDEDDel.tblCustomer.Rows(0).Item("EmailAddress")
            Process.Start("mailto:" & vrEmail)
        Catch ex As Exception

        End Try
    End Sub
End Class

End Namespace
