' Adds a customer record or edits one, using the taSaveCustomers adapter and the tblCustomer table
' of DsSaveCustomers. The shared vrCustomerEditCall flag picks the mode: 1 loads the customer
' named by vrCustomerIDToEdit on Load, and 0 starts with a blank, editable ID. Save in edit mode
' deletes the stored row, then inserts a rebuilt row under the same ID, and puts the old values
' back if the insert fails. Checkbox handlers keep the credit-warning flag in step with its
' checkbox and can mirror billing address lines into delivery lines.
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Namespace Inventory_Manager
Public Class frmAddCustomers
    ''' <summary>
    ''' Saved to the CreditWarning column as "Yes" or "No" and kept in step with
    ''' chkCreditLimitWarning.
    ''' </summary>
    Dim vrCreditWarning As String = "No"
    ''' <summary>
    ''' Written to HoldSales on save. New customers get "No", and edits write back the loaded value
    ''' unchanged.
    ''' </summary>
    Dim vrCustHoldSatus As String = "No"
    ''' <summary>
    ''' Credit limit as loaded in edit mode, kept so that save can work out how far the limit moved.
    ''' </summary>
    Dim vrPickCredLimToAdd As String

    Private Sub chkCreditLimitWarning_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCreditLimitWarning.CheckedChanged
        ' The credit limit box can only be edited while the warning is on.
        If chkCreditLimitWarning.CheckState = CheckState.Checked Then
            txtCreditLimit.Enabled = True
            vrCreditWarning = "Yes"
        Else
            txtCreditLimit.Enabled = False
            vrCreditWarning = "No"
        End If
    End Sub

    Private Sub txtEmailAddress_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEmailAddress.LostFocus
        ' An empty address passes. Otherwise it only needs an "@" and a "." somewhere, and a
        ' failure puts the focus back on the box.
        If Len(txtEmailAddress.Text) > 0 Then
            If InStr(txtEmailAddress.Text, "@") = 0 Then
                MsgBox("Invalid Email address", MsgBoxStyle.Critical)
                txtEmailAddress.Focus()
                Exit Sub
            End If
            If InStr(txtEmailAddress.Text, ".") = 0 Then
                MsgBox("invalid Email address", MsgBoxStyle.Critical)
                txtEmailAddress.Focus()
                Exit Sub

            Else

            End If
        Else
        End If
    End Sub

    Private Sub cmdSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Dim DRSaveCustomers As DataRow
        Dim vrOldCustomer As Object() = Nothing
        Dim vrOldBalance As Double = 0
        ' In edit mode the limit is checked before the delete, so a bad value leaves the stored
        ' row as it is.
        If vrCustomerEditCall = 1 Then
            If IsNumeric(txtCreditLimit.Text) = False Then
                MsgBox("Credit limit must be a numeric value only!", MsgBoxStyle.Critical)
                Exit Sub
            End If
            taSaveCustomers.Fill(DsSaveCustomers.tblCustomer, txtCustomerID.Text)
            If DsSaveCustomers.tblCustomer.Rows.Count > 0 Then
                ' This snapshot of the old column values is what the Catch block re-adds if the
                ' new row cannot be saved.
                vrOldCustomer = DsSaveCustomers.tblCustomer.Rows(0).ItemArray
                ' Appending "" turns a DBNull into an empty string, and Val then gives 0.
                vrOldBalance = Val(DsSaveCustomers.tblCustomer.Rows(0)("BalanceLimit") & "")
                DsSaveCustomers.tblCustomer.Rows(0).Delete()
                ' The delete is committed at once, so the duplicate-ID check below finds no row
                ' for the customer being edited.
                taSaveCustomers.Update(DsSaveCustomers.tblCustomer)
            End If
        End If

        ' After the edit-mode delete, any row still found means the ID is taken by another
        ' customer, or in add mode already exists.
        taSaveCustomers.Fill(DsSaveCustomers.tblCustomer, txtCustomerID.Text)
        If Len(txtCustomerID.Text) > 0 Then
            If DsSaveCustomers.tblCustomer.Rows.Count > 0 Then
                MsgBox("Buyer already exisits ! Please enter some other Buyer ID.", MsgBoxStyle.Critical)
                txtCustomerID.Focus()
            Else
                    ' This is the numeric check for add mode. In edit mode it repeats the earlier
                    ' one.
                    If IsNumeric(txtCreditLimit.Text) = False Then
                        MsgBox("Credit limit must be a numeric value only!", MsgBoxStyle.Critical)
                    Else

                        DRSaveCustomers = DsSaveCustomers.tblCustomer.NewRow
                        DRSaveCustomers("CustomerID") = txtCustomerID.Text
                        DRSaveCustomers("CompanyName") = txtCustomerName.Text
                        DRSaveCustomers("BAddress1") = txtBAddress1.Text
                        DRSaveCustomers("BAddress2") = txtBAddress2.Text
                        DRSaveCustomers("BAddress3") = txtBAddress3.Text
                        DRSaveCustomers("DAddress1") = txtDAddress1.Text
                        DRSaveCustomers("DAddress2") = txtDAddress2.Text
                        DRSaveCustomers("DAddress3") = txtDAddress3.Text
                        DRSaveCustomers("PhoneNo") = txtPhoneNo.Text
                        DRSaveCustomers("MobileNo") = txtMobileNo.Text
                        DRSaveCustomers("EmailAddress") = txtEmailAddress.Text
                        DRSaveCustomers("HoldSales") = vrCustHoldSatus
                        DRSaveCustomers("RemindMe") = txtRemindMe.Text
                        DRSaveCustomers("Notes") = txtNotes.Text
                        DRSaveCustomers("PaymentTerm") = txtPaymentTerm.Text
                        DRSaveCustomers("TermOfDelivery") = txtDeliveryTerm.Text
                        DRSaveCustomers("CreditLimit") = txtCreditLimit.Text
                        ' A new customer starts with the whole credit limit as its balance.
                        If vrCustomerEditCall = 0 Then
                            DRSaveCustomers("BalanceLimit") = txtCreditLimit.Text
                        Else
                            ' On edit, old limit 500 and new limit 800 give a difference of 300,
                            ' and 300 is added to the stored balance.
                            Dim vrLimitToAdd As String = Val(txtCreditLimit.Text) - Val(vrPickCredLimToAdd)
                            ' With a stored balance of 200 in that example, the new balance is 300
                            ' + 200 = 500. A lowered limit subtracts the same way.
                            DRSaveCustomers("BalanceLimit") = Val(vrLimitToAdd) + vrOldBalance
                        End If
                        DRSaveCustomers("CreditWarning") = vrCreditWarning

                        Try
                            ' Once the row is added, Update sends it as an insert.
                            DsSaveCustomers.tblCustomer.Rows.Add(DRSaveCustomers)
                            taSaveCustomers.Update(DsSaveCustomers.tblCustomer)
                        Catch ex As Exception
                            If vrOldCustomer IsNot Nothing Then
                                ' A row that failed to insert may still be in the table, so it is
                                ' taken out first to avoid clashing with the restored row.
                                If DRSaveCustomers.RowState <> DataRowState.Detached Then DsSaveCustomers.tblCustomer.Rows.Remove(DRSaveCustomers)
                                DsSaveCustomers.tblCustomer.Rows.Add(vrOldCustomer)
                                ' This restores the deleted record. It happens only in edit mode,
                                ' because add mode has no snapshot.
                                taSaveCustomers.Update(DsSaveCustomers.tblCustomer)
                            End If
                            ' The exception is raised again, so the form never reaches the
                            ' clear-and-close steps after a failure.
                            Throw
                        End Try
                        ' Only the ID is cleared, so in add mode the other fields stay filled for
                        ' the next entry.
                        txtCustomerID.Clear()

                        cmdCancel.Text = "Close"
                        ' Edit mode closes after one save, while add mode keeps the form open.
                        If vrCustomerEditCall = 1 Then
                            Me.Close()
                            Me.Dispose()
                        End If
                    End If
                End If
        Else
            MsgBox("Please enter a buyer ID to proceed.", MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub txtBAddress1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBAddress1.TextChanged
        ' Only typing done while the box is checked is copied, so text entered before checking it
        ' is not mirrored.
        If chkAddressMatch.CheckState = CheckState.Checked Then
            txtDAddress1.Text = txtBAddress1.Text
        End If
    End Sub

    Private Sub txtBAddress2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBAddress2.TextChanged
        If chkAddressMatch.CheckState = CheckState.Checked Then
            txtDAddress2.Text = txtBAddress2.Text
        End If
    End Sub

    Private Sub txtBAddress3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBAddress3.TextChanged
        If chkAddressMatch.CheckState = CheckState.Checked Then
            txtDAddress3.Text = txtBAddress3.Text
        End If
    End Sub

    ''' <summary>
    ''' Whatever goes wrong here is swallowed by the empty Catch. If no row matches, Rows(0) throws
    ''' and the form opens with empty fields.
    ''' </summary>
    Private Sub frmAddCustomers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            If vrCustomerEditCall = 1 Then
                taSaveCustomers.Fill(DsSaveCustomers.tblCustomer, vrCustomerIDToEdit)
                txtCustomerID.ReadOnly = True
                txtCustomerID.Text = DsSaveCustomers.tblCustomer.Rows(0)("CustomerID")
                txtCustomerName.Text = DsSaveCustomers.tblCustomer.Rows(0)("CompanyName")
                txtBAddress1.Text = DsSaveCustomers.tblCustomer.Rows(0)("BAddress1")
                txtBAddress2.Text = DsSaveCustomers.tblCustomer.Rows(0)("BAddress2")
                txtBAddress3.Text = DsSaveCustomers.tblCustomer.Rows(0)("BAddress3")
                txtDAddress1.Text = DsSaveCustomers.tblCustomer.Rows(0)("DAddress1")
                txtDAddress2.Text = DsSaveCustomers.tblCustomer.Rows(0)("DAddress2")
                txtDAddress3.Text = DsSaveCustomers.tblCustomer.Rows(0)("DAddress3")
                txtPhoneNo.Text = DsSaveCustomers.tblCustomer.Rows(0)("PhoneNo")
                txtMobileNo.Text = DsSaveCustomers.tblCustomer.Rows(0)("MobileNo")
                txtEmailAddress.Text = DsSaveCustomers.tblCustomer.Rows(0)("EmailAddress")
                vrCustHoldSatus = DsSaveCustomers.tblCustomer.Rows(0)("HoldSales")
                txtRemindMe.Text = DsSaveCustomers.tblCustomer.Rows(0)("RemindMe")
                txtNotes.Text = DsSaveCustomers.tblCustomer.Rows(0)("Notes")
                txtPaymentTerm.Text = DsSaveCustomers.tblCustomer.Rows(0)("PaymentTerm")
                txtDeliveryTerm.Text = DsSaveCustomers.tblCustomer.Rows(0)("TermOfDelivery")
                txtCreditLimit.Text = DsSaveCustomers.tblCustomer.Rows(0)("CreditLimit")
                ' Keeps the loaded limit so that save can apply only the change to BalanceLimit.
                vrPickCredLimToAdd = txtCreditLimit.Text
                vrCreditWarning = DsSaveCustomers.tblCustomer.Rows(0)("CreditWarning")
                If vrCreditWarning = "Yes" Then
                    ' This fires CheckedChanged only when the state actually changes, and that
                    ' handler enables the limit box and sets vrCreditWarning again.
                    chkCreditLimitWarning.CheckState = CheckState.Checked
                Else
                    chkCreditLimitWarning.CheckState = CheckState.Unchecked
                End If
            Else
                ' In add mode the ID can be typed, and save checks that it is not empty and not
                ' already taken.
                txtCustomerID.ReadOnly = False

            End If
        Catch ex As Exception

        End Try
    End Sub

   
End Class
End Namespace
