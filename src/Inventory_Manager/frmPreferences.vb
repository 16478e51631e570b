Imports System.IO
Namespace Inventory_Manager
''' <summary>
''' "Options and Settings": edits the one tblPreferences row. MemoSymbol (the trial counter) is
''' neither shown nor changed here.
''' </summary>
Public Class frmPreferences

    Private Sub frmPreferences_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim rw As DataRow
        Try
            ' Only row 0 is used. If the table is empty, Rows(0) throws and the Catch shows the
            ' message, leaving the fields blank.
            Me.taSaveMyInfo.Fill(Me.DsSaveMyInfo.tblPreferences)
            rw = Me.DsSaveMyInfo.tblPreferences.Rows(0)
            ' ToString turns a null column into empty text, so blank settings load without error.
            txtCompanyName.Text = rw("CompanyName").ToString
            txtAddress1.Text = rw("Address1").ToString
            txtAddress2.Text = rw("Address2").ToString
            txtAddress3.Text = rw("Address3").ToString
            txtDelAddress1.Text = rw("DelAddress1").ToString
            txtDelAddress2.Text = rw("DelAddress2").ToString
            txtDelAddress3.Text = rw("DelAddress3").ToString
            txtPhoneNo.Text = rw("PhoneNo").ToString
            txtEmailInfo.Text = rw("EmailInfo").ToString
            txtFax.Text = rw("Fax").ToString
            txtCurrency.Text = rw("Currency").ToString
            txtInvNotes.Text = rw("InvNotes").ToString
            txtPONotes.Text = rw("PONotes").ToString
            txtEnvWidth.Text = rw("EnvWidth").ToString
            txtEnvHeight.Text = rw("EnvHeight").ToString
            txtTopMargin.Text = rw("TopMargin").ToString
            txtBottomMargin.Text = rw("BottomMargin").ToString
            txtLeftMargin.Text = rw("LeftMargin").ToString
            txtRightMargin.Text = rw("RightMargin").ToString
            ' The flags hold "Yes" when on; the readers test for "Yes" only.
            chkUpdBuyingPrice.Checked = (rw("UpdBuyingPrice").ToString = "Yes")
            chkUpdSellingPrice.Checked = (rw("UpdSellingPrice").ToString = "Yes")
            chkShowPurchasePrice.Checked = (rw("ShowPurchasePrice").ToString = "Yes")
            chkShowVendorName.Checked = (rw("ShowVendorName").ToString = "Yes")
            chkAllowDiscount.Checked = (rw("AllowDiscount").ToString = "Yes")
            chkPrintFromAddress.Checked = (rw("PrintFromAddress").ToString = "Yes")
            ' If the stored text matches no list item, the combo keeps no selection. cmdSave_Click
            ' then leaves ChangePriceTo as it was.
            cmbChangePriceTo.SelectedItem = rw("ChangePriceTo").ToString
            If Not IsDBNull(rw("Logo")) Then
                ' The logo is held as raw image bytes and decoded through a MemoryStream. A null
                ' column leaves the picture box empty.
                picLogo.Image = Image.FromStream(New MemoryStream(CType(rw("Logo"), Byte())))
            End If
        Catch ex As Exception
            MsgBox("Preferences could not be read !", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Each field is copied back into the row that Load read. Sizes and margins are stored as the
    ''' text typed.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Dim rw As DataRow
        rw = Me.DsSaveMyInfo.tblPreferences.Rows(0)
        rw.BeginEdit()
        rw("CompanyName") = txtCompanyName.Text
        rw("Address1") = txtAddress1.Text
        rw("Address2") = txtAddress2.Text
        rw("Address3") = txtAddress3.Text
        rw("DelAddress1") = txtDelAddress1.Text
        rw("DelAddress2") = txtDelAddress2.Text
        rw("DelAddress3") = txtDelAddress3.Text
        rw("PhoneNo") = txtPhoneNo.Text
        rw("EmailInfo") = txtEmailInfo.Text
        rw("Fax") = txtFax.Text
        rw("Currency") = txtCurrency.Text
        rw("InvNotes") = txtInvNotes.Text
        rw("PONotes") = txtPONotes.Text
        rw("EnvWidth") = txtEnvWidth.Text
        rw("EnvHeight") = txtEnvHeight.Text
        rw("TopMargin") = txtTopMargin.Text
        rw("BottomMargin") = txtBottomMargin.Text
        rw("LeftMargin") = txtLeftMargin.Text
        rw("RightMargin") = txtRightMargin.Text
        ' The flags are written as "Yes" or "No", matching the "Yes" test in Load.
        rw("UpdBuyingPrice") = IIf(chkUpdBuyingPrice.Checked, "Yes", "No")
        rw("UpdSellingPrice") = IIf(chkUpdSellingPrice.Checked, "Yes", "No")
        rw("ShowPurchasePrice") = IIf(chkShowPurchasePrice.Checked, "Yes", "No")
        rw("ShowVendorName") = IIf(chkShowVendorName.Checked, "Yes", "No")
        rw("AllowDiscount") = IIf(chkAllowDiscount.Checked, "Yes", "No")
        rw("PrintFromAddress") = IIf(chkPrintFromAddress.Checked, "Yes", "No")
        ' ChangePriceTo changes only when an item is selected, so an unmatched stored value
        ' survives a save.
        If cmbChangePriceTo.SelectedIndex >= 0 Then rw("ChangePriceTo") = cmbChangePriceTo.Text
        rw.EndEdit()
        ' Validate and bsSaveMyInfo.EndEdit commit any pending bound edit before UpdateAll writes
        ' the data set.
        Me.Validate()
        Me.bsSaveMyInfo.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DsSaveMyInfo)
        MsgBox("Settings saved !", MsgBoxStyle.Information)
    End Sub

    Private Sub cmdBrowseLogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBrowseLogo.Click
        Dim ofdLogo As New OpenFileDialog
        ofdLogo.Filter = "Images|*.bmp;*.jpg;*.jpeg;*.gif;*.png"
        If ofdLogo.ShowDialog() = DialogResult.OK Then
            ' The new logo goes only into the in-memory row. It reaches the database when Save
            ' runs UpdateAll; closing without saving drops it.
            Me.DsSaveMyInfo.tblPreferences.Rows(0)("Logo") = File.ReadAllBytes(ofdLogo.FileName)
            picLogo.Image = Image.FromFile(ofdLogo.FileName)
        End If
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
        Me.Dispose()
    End Sub
End Class
End Namespace
