' Collects one vendor's details into a tblVendors row through taAddVendors and DsAddVendors, in a
' new or an edit mode chosen by vrVendorEditCall. On load, edit mode copies the stored row into
' the text boxes and locks the ID. On save, edit mode first deletes the stored row, then both
' modes run the same duplicate check and insert. The email check runs when its box loses focus,
' apart from saving.
Imports System.Data.SqlServerCe
Namespace Inventory_Manager
''' <summary>
''' Add/edit form for one vendor. vrVendorEditCall = 1 opens it in edit mode on vrVednorIDToEdit;
''' any other value means a new vendor.
''' </summary>
Public Class frmAddVendor
    ''' <summary>
    ''' Holdbuying is not shown on this form (frmSuspendVendor sets it), so it is "No" for new
    ''' vendors and written back unchanged on edit.
    ''' </summary>
    Dim vrVendHoldStatus As String = "No"

    ''' <summary>
    ''' An empty address passes. Otherwise it needs an "@" and a "." anywhere in the text, checked
    ''' in that order so only the first failure is shown, and focus goes back to the box.
    ''' </summary>
    Private Sub txtEmailAddress_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEmailAddress.LostFocus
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
            End If
        End If
    End Sub

    Private Sub cmdSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Dim DRSaveVendors As DataRow
        ' An edit saves as a delete followed by an insert. The stored row for this ID is removed
        ' first, so the duplicate check below finds nothing and the edited row is written as a new
        ' one.
        If vrVendorEditCall = 1 Then
            taAddVendors.Fill(DsAddVendors.tblVendors, txtVendorID.Text)
            If DsAddVendors.tblVendors.Rows.Count > 0 Then
                DsAddVendors.tblVendors.Rows(0).Delete()
                taAddVendors.Update(DsAddVendors.tblVendors)
            End If
        End If

        ' Any row found for this ID means the ID is already taken.
        taAddVendors.Fill(DsAddVendors.tblVendors, txtVendorID.Text)
        ' An empty ID stops here before any row is built.
        If Len(txtVendorID.Text) > 0 Then
            If DsAddVendors.tblVendors.Rows.Count > 0 Then
                MsgBox("Vendor already exisits ! Please enter some other Vendor ID.", MsgBoxStyle.Critical)
                txtVendorID.Focus()
            Else
                ' The new row takes each box's text as it is, and HoldBuying from
                ' vrVendHoldStatus. Update then writes the added row.
                DRSaveVendors = DsAddVendors.tblVendors.NewRow
                DRSaveVendors("VendorID") = txtVendorID.Text
                DRSaveVendors("CpmpanyName") = txtCompanyName.Text
                DRSaveVendors("PaymentTerm") = txtPaymentTerm.Text
                DRSaveVendors("TermOfDelivery") = txtDeliveryTerm.Text
                DRSaveVendors("Address1") = txtAddress1.Text
                DRSaveVendors("Address2") = txtAddress2.Text
                DRSaveVendors("Address3") = txtAddress3.Text
                DRSaveVendors("Address4") = txtAddress4.Text
                DRSaveVendors("PhoneNo") = txtPhoneNo.Text
                DRSaveVendors("MobileNo") = txtMobileNo.Text
                DRSaveVendors("EmailAddress") = txtEmailAddress.Text
                DRSaveVendors("Notes") = txtNotes.Text
                DRSaveVendors("HoldBuying") = vrVendHoldStatus
                DRSaveVendors("RemindMe") = txtRemindMe.Text

                DsAddVendors.tblVendors.Rows.Add(DRSaveVendors)
                taAddVendors.Update(DsAddVendors.tblVendors)
                ' Only the ID is cleared, so the other fields stay filled for the next entry.
                txtVendorID.Clear()

                ' In add mode the form stays open for further vendors.
                cmdCancel.Text = "Close"
                ' An edit ends the form once its row is written.
                If vrVendorEditCall = 1 Then
                    Me.Close()
                    Me.Dispose()
                End If
            End If
        Else
            MsgBox("Please enter a vendor ID to proceed.", MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub frmAddVendor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            If vrVendorEditCall = 1 Then
                ' The first row found for vrVednorIDToEdit fills the fields. With no row, Rows(0)
                ' throws, and the empty Catch leaves the form blank but open with the ID
                ' read-only. A null column likewise stops the copy at that field, because
                ' converting DBNull to String throws.
                taAddVendors.Fill(DsAddVendors.tblVendors, vrVednorIDToEdit)
                txtVendorID.ReadOnly = True
                txtVendorID.Text = DsAddVendors.tblVendors.Rows(0)("VendorID")
                txtCompanyName.Text = DsAddVendors.tblVendors.Rows(0)("CpmpanyName")
                txtPaymentTerm.Text = DsAddVendors.tblVendors.Rows(0)("PaymentTerm")
                txtDeliveryTerm.Text = DsAddVendors.tblVendors.Rows(0)("TermOfDelivery")
                txtAddress1.Text = DsAddVendors.tblVendors.Rows(0)("Address1")
                txtAddress2.Text = DsAddVendors.tblVendors.Rows(0)("Address2")
                txtAddress3.Text = DsAddVendors.tblVendors.Rows(0)("Address3")
                txtAddress4.Text = DsAddVendors.tblVendors.Rows(0)("Address4")
                txtPhoneNo.Text = DsAddVendors.tblVendors.Rows(0)("PhoneNo")
                txtMobileNo.Text = DsAddVendors.tblVendors.Rows(0)("MobileNo")
                txtEmailAddress.Text = DsAddVendors.tblVendors.Rows(0)("EmailAddress")
                txtNotes.Text = DsAddVendors.tblVendors.Rows(0)("Notes")
                vrVendHoldStatus = DsAddVendors.tblVendors.Rows(0)("HoldBuying")
                txtRemindMe.Text = DsAddVendors.tblVendors.Rows(0)("RemindMe")
            Else
                txtVendorID.ReadOnly = False

            End If
        Catch ex As Exception

        End Try
    End Sub

End Class
End Namespace
