' Shows every vendor from a local database table in a list view, marking vendors on hold as
' suspended, and lets the user add, edit, delete, e-mail or pick a vendor. Clicking a row stores
' its vendor ID in vrVendorIDEditDelete, and the delete and e-mail handlers look that vendor up
' again by that ID. Two shared flags change what the form does: vrCallComesFromPO makes a
' double-click pick the vendor for a purchase order, and vrVendorEditCall makes it open the vendor
' dialog for editing. Each add, edit or delete ends by calling LoadVendorList, so the list matches
' the table again.
Imports System.Data.SqlServerCe
Imports System.Data.Common

Namespace Inventory_Manager
Public Class frmViewVendors

    ''' <summary>
    ''' Each array is filled with one entry per fetched row. They are all resized on every reload.
    ''' </summary>
    Dim vrVendorName() As String
    Dim vrCompanyName() As String
    Dim vrLI() As ListViewItem
    ''' <summary>
    ''' Row counter for the loop in LoadVendorList. That loop starts from whatever n holds, so n
    ''' must be zero on entry; the method sets it back to zero after the loop.
    ''' </summary>
    Dim n As Integer = 0
    Dim vrPhoneNo() As String
    Dim vrAddress1() As String
    Dim vrAddress2() As String
    Dim vrAddress3() As String
    Dim vrAddress4() As String
    Dim vrAddressCombined() As String
    Dim vrStatus() As String
    ''' <summary>
    ''' Vendor ID of the last clicked row. Delete and e-mail look up this ID. A completed delete
    ''' sets it back to an empty string, so the next delete needs a new click.
    ''' </summary>
    Dim vrVendorIDEditDelete As String

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub lvVendors_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvVendors.Click
        ' Sub-item 0 holds the vendor ID that LoadVendorList put in the first column.
        vrVendorIDEditDelete = lvVendors.SelectedItems(0).SubItems(0).Text
        vrVednorIDToEdit = lvVendors.SelectedItems(0).SubItems(0).Text
    End Sub

    Private Sub lvVendors_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvVendors.DoubleClick
        Try
            If vrCallComesFromPO = 1 Then

                ' Sub-item 4 is the status column. LoadVendorList writes "Suspended" there when
                ' HoldBuying is "Yes", so vendors on hold cannot be picked.
                If lvVendors.SelectedItems(0).SubItems(4).Text <> "Suspended" Then
                    vrVendorIDPublic = lvVendors.SelectedItems(0).SubItems(0).Text
                    taGetReminderMessageVendor.Fill(DsGetReminderMessageVendor.tblVendors, vrVendorIDPublic)
                    ' Rows(0) needs Fill to return a row for this ID. If it returns none, the
                    ' error is shown and the form stays open.
                    vrReminderVendorPO = DsGetReminderMessageVendor.tblVendors.Rows(0).Item("RemindMe")
                    vrPaymentTermPO = DsGetReminderMessageVendor.tblVendors.Rows(0).Item("PaymentTerm")
                    vrTermOfDeliveryPO = DsGetReminderMessageVendor.tblVendors.Rows(0).Item("TermOfDelivery")

                    ' The flag goes back to 0 only after a vendor is chosen. Picking a suspended
                    ' vendor shows the message, and the form stays in picking mode.
                    Me.Close()
                    Me.Dispose()
                    vrCallComesFromPO = 0
                Else
                    MsgBox("Trading suspended with the selected vendor!", MsgBoxStyle.Critical)
                End If

            End If
            ' This check runs after the purchase-order branch. It reloads the list so edits made
            ' in the dialog appear.
            If vrVendorEditCall = 1 Then
                frmAddVendor.ShowDialog()
                LoadVendorList()
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
    Private Sub LoadVendorList()
        lvVendors.Items.Clear()

        ' The label is set for the purchase-order or plain-view mode first. The edit-mode block
        ' below then overrides the label text and the colours, so edit mode wins when both flags
        ' are 1.
        If vrCallComesFromPO = 1 Then
            lblInstruction.Text = "Double Click To Select The Vendor For Your PO"

        Else
            lblInstruction.Text = "Detailed View Of Vendors With Important Information"

        End If
        lblInstruction.BackColor = Color.Black
        lvVendors.ForeColor = Color.Black

        If vrVendorEditCall = 1 Then
            lblInstruction.Text = "Double Click To Edit The Vendor's Detail"
            lblInstruction.BackColor = Color.Blue
            lvVendors.ForeColor = Color.Blue
        End If


        taGetVendors.Fill(DsGetVendors.tblVendors)

        ' ReDim takes an upper bound, so each array gets Count + 1 slots. With 3 rows, indices run
        ' 0 to 3, and index 3 is never filled.
        ReDim vrVendorName(DsGetVendors.tblVendors.Rows.Count)
        ReDim vrCompanyName(DsGetVendors.tblVendors.Rows.Count)
        ReDim vrPhoneNo(DsGetVendors.tblVendors.Rows.Count)
        ReDim vrAddress1(DsGetVendors.tblVendors.Rows.Count)
        ReDim vrAddress2(DsGetVendors.tblVendors.Rows.Count)
        ReDim vrAddress3(DsGetVendors.tblVendors.Rows.Count)
        ReDim vrAddress4(DsGetVendors.tblVendors.Rows.Count)
        ReDim vrLI(DsGetVendors.tblVendors.Rows.Count)
        ReDim vrAddressCombined(DsGetVendors.tblVendors.Rows.Count)
        ReDim vrStatus(DsGetVendors.tblVendors.Rows.Count)

        ' BeginUpdate and EndUpdate stop the list view from repainting after every item is added.
        lvVendors.BeginUpdate()
        Do While DsGetVendors.tblVendors.Rows.Count > n

            vrAddress1(n) = DsGetVendors.tblVendors.Rows(n).Item("Address1")
            vrAddress2(n) = DsGetVendors.tblVendors.Rows(n).Item("Address2")
            vrAddress3(n) = DsGetVendors.tblVendors.Rows(n).Item("Address3")
            vrAddress4(n) = DsGetVendors.tblVendors.Rows(n).Item("Address4")
            vrVendorName(n) = DsGetVendors.tblVendors.Rows(n).Item("VendorID")
            vrCompanyName(n) = DsGetVendors.tblVendors.Rows(n).Item("CpmpanyName")
            vrPhoneNo(n) = DsGetVendors.tblVendors.Rows(n).Item("PhoneNo")
            vrStatus(n) = DsGetVendors.tblVendors.Rows(n).Item("HoldBuying")

            ' The four address lines are joined with single spaces. For example, "12 Main St",
            ' "Suite 4", "" and "" give "12 Main St Suite 4" followed by two trailing spaces.
            vrAddressCombined(n) = vrAddress1(n) & " " & vrAddress2(n) & " " & vrAddress3(n) & " " & vrAddress4(n)
            ' The columns are added in order: vendor ID, company, address, phone, status. The
            ' double-click handler reads the status by position 4.
            vrLI(n) = lvVendors.Items.Add(vrVendorName(n))
            vrLI(n).SubItems.Add(vrCompanyName(n))
            vrLI(n).SubItems.Add(vrAddressCombined(n))
            vrLI(n).SubItems.Add(vrPhoneNo(n))
            If vrStatus(n) = "Yes" Then
                vrLI(n).SubItems.Add("Suspended")
                vrLI(n).ForeColor = Color.BurlyWood
            Else
                vrLI(n).SubItems.Add("Open")
            End If
            n = n + 1
        Loop
        lvVendors.EndUpdate()
        lvVendors.Refresh()
        n = 0

    End Sub

    Private Sub frmViewVendors_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Fills the list when the form opens, using the flag values set before it was shown.
        LoadVendorList()

    End Sub

    Private Sub AddNewVendorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNewVendorToolStripMenuItem.Click
        ' Sets the flag to 0 before opening the dialog, so it opens for a new vendor and not for
        ' editing.
        vrVendorEditCall = 0
        frmAddVendor.ShowDialog()
        LoadVendorList()
    End Sub

    Private Sub DeleteVendorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteVendorToolStripMenuItem.Click
        Try

            ' Loads the selected vendor's row before the empty-ID check. Rows(0) below is that
            ' vendor's row.
            taGetVendorData.Fill(DsGetVendorData.tblVendors, vrVendorIDEditDelete)

            If Len(vrVendorIDEditDelete) > 0 Then
                If MessageBox.Show("Do you really want to Delete the record for " & vrVendorIDEditDelete & " ?", "Delete?", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.No Then
                    ' Answering No leaves the sub before the reload, so the list stays as it is.
                    Exit Sub
                End If
                ' Delete only marks the row as deleted. Update then sends the delete to the
                ' database through the table adapter.
                DsGetVendorData.tblVendors.Rows(0).Delete()
                taGetVendorData.Update(DsGetVendorData.tblVendors)
                vrVendorIDEditDelete = ""
            Else
                MsgBox("Please click on the row that you want to delete Item for", MsgBoxStyle.Critical)
            End If

            LoadVendorList()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub EditVendorsRecordToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditVendorsRecordToolStripMenuItem.Click
        ' Sets the flag to 1 only while the dialog is open, then puts it back to 0 so later opens
        ' of the dialog are for adding.
        vrVendorEditCall = 1
        frmAddVendor.ShowDialog()
        vrVendorEditCall = 0
        LoadVendorList()

    End Sub

    Private Sub SendEmailToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SendEmailToolStripMenuItem.Click
        Try

            ' Fetches the row of the clicked vendor and opens the default mail program with a
            ' mailto link. Any error, such as no row for the ID, is caught and ignored without a
            ' message.
            taGetVendorData.Fill(DsGetVendorData.tblVendors, vrVendorIDEditDelete)
            Dim vrEmailaddress As String = DsGetVendorData.tblVendors.Rows(0).Item("EmailAddress")
            Process.Start("mailto:" & vrEmailaddress)

        Catch ex As Exception

        End Try


    End Sub

    Private Sub PrintEnvelopToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintEnvelopToolStripMenuItem.Click
        ' Opens the envelope form as a modal dialog. This form reloads nothing afterwards.
        frmPrintEnvelopVendor.ShowDialog()
    End Sub

    ''' <summary>
    ''' Does the same as the Send Email menu item.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        Try
            taGetVendorData.Fill(DsGetVendorData.tblVendors, vrVendorIDEditDelete)
            Dim vrEmailaddress As String = DsGetVendorData.tblVendors.Rows(0).Item("EmailAddress")
            Process.Start("mailto:" & vrEmailaddress)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Unlike the Add menu item, this does not set vrVendorEditCall, so the dialog opens with
        ' whatever value the flag holds.
        frmAddVendor.ShowDialog()
        LoadVendorList()
    End Sub

    ''' <summary>
    ''' Does the same as the Delete Vendor menu item: loads the row, asks for confirmation, deletes
    ''' it, updates the database and reloads the list.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Try

            taGetVendorData.Fill(DsGetVendorData.tblVendors, vrVendorIDEditDelete)

            If Len(vrVendorIDEditDelete) > 0 Then
                If MessageBox.Show("Do you really want to Delete the record for " & vrVendorIDEditDelete & " ?", "Delete?", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.No Then
                    Exit Sub
                End If
                DsGetVendorData.tblVendors.Rows(0).Delete()
                taGetVendorData.Update(DsGetVendorData.tblVendors)
                vrVendorIDEditDelete = ""
            Else
                MsgBox("Please click on the row that you want to delete Item for", MsgBoxStyle.Critical)
            End If

            LoadVendorList()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Does the same as the Edit menu item: sets the edit flag only while the dialog is open, then
    ''' reloads the list.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        vrVendorEditCall = 1
        frmAddVendor.ShowDialog()
        vrVendorEditCall = 0
        LoadVendorList()
    End Sub


End Class
End Namespace
