Imports System.Data
Imports System.Data.SqlTypes
Imports System.Data.SqlServerCe
Imports System.Management
Imports System.IO

Namespace Inventory_Manager
''' <summary>
''' Add/edit form for one product. vrCallForEditProductID = 1 opens it in edit mode on
''' vrEditProductCode; any other value means a new product.
''' </summary>
Public Class frmAddProduct

    ''' <summary>
    ''' Only "Inv", "PO" or "Bth" are ever assigned here. The value is saved as RemindIn and picks
    ''' the radio button on load.
    ''' </summary>
    Dim vrWhereToRemind As String = "Inv"
    Dim vrCurrentStock As String = "0"
    Dim vrSusSalesStatus As String = "No"
    Dim vrSusBuyStatus As String = "No"
    ''' <summary>
    ''' Shared loop counter. Each brand loop resets it to 0 before and after, because several
    ''' handlers reuse it.
    ''' </summary>
    Dim rc As Integer = 0 'Record Counter
    ''' <summary>
    ''' Raw bytes of the last picture file read in cmdImage_Click, written as-is to ProPic on save.
    ''' </summary>
    Dim vrPicHolder() As Byte

    Private Sub txtProductCode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtProductID.TextChanged

        'if text changed in any field then save button becomes enabled
        ' (an empty product code leaves it disabled, as the form opens)
        cmdSave.Enabled = Len(txtProductID.Text) > 0
    End Sub

    Private Sub cmdSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSave.Click

        'Check if the Product Code is given or not - if not then ask for Product Code and exit sub

        'open connection first
        'Check if file exists already or not otherwise duplication occurs

        taSaveArticles.Fill(DsSaveArticles.tblArticles, txtProductID.Text)
        If Len(txtProductID.Text) > 0 Then
            ' In edit mode an existing row does not block the save. It is deleted below and
            ' written again.
            If DsSaveArticles.tblArticles.Rows.Count > 0 And vrCallForEditProductID = 0 Then  'means the product record already exists

                MsgBox("Record under product code " & txtProductID.Text & " already exists !" _
                       & vbNewLine & "Product Code must be unique!")
                txtProductID.Focus()

                'if recordi is not for any of existing articles then ask for minimum quantities etc
            ElseIf Not IsNumeric(txtMinQty.Text) Then
                MsgBox("Minimum quantities must be in numerics only!", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical)
                txtMinQty.Focus()

                'if recordi is not for any of existing articles then ask for Maximum quantities etc
            ElseIf Not IsNumeric(txtMaxQty.Text) Then
                MsgBox("Maximum quantities must be in numerics only!", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical)
                txtMaxQty.Focus()
            Else
                Dim vrOldArticle As Object() = Nothing

                'Delete the record for the selected StoreName if already exists
                If DsSaveArticles.tblArticles.Rows.Count > 0 Then

                    ' The old row is deleted and sent to the database before the new row is added,
                    ' so the same ProductCode is never present twice. An edit therefore replaces
                    ' the record rather than updating it. The old values are kept to write it back
                    ' if the new row cannot be saved.
                    vrOldArticle = DsSaveArticles.tblArticles.Rows(0).ItemArray
                    DsSaveArticles.tblArticles.Rows(0).Delete()

                    'update from backend
                    taSaveArticles.Update(DsSaveArticles.tblArticles)

                End If


                'Add New Record

                Dim rowTArt As DataRow = DsSaveArticles.tblArticles.NewRow()


                'Assign all values  to insert in the product record
                rowTArt("ProductCode") = txtProductID.Text
                rowTArt("CostPrice") = txtCostPrice.Text
                rowTArt("SalesPrice") = txtSalesPrice.Text
                rowTArt("CategoryMark") = cmbCategoryMark.Text
                rowTArt("StorageLocation") = txtStoredAt.Text
                rowTArt("InvDesc") = txtInvDesc.Text
                rowTArt("PODesc") = txtPODesc.Text
                rowTArt("MOQ") = txtMinQty.Text
                rowTArt("MxOQ") = txtMaxQty.Text
                rowTArt("Discount") = txtTaxType1.Text
                rowTArt("DiscountRate") = txtTaxRate1.Text
                rowTArt("Vendor") = cmbVendor.Text
                rowTArt("CreatedBy") = vrLoginName
                rowTArt("Notes") = txtNotes.Text
                rowTArt("EditedBy") = " "
                ' Both dates become today, even for an edit, because the record is always
                ' re-created.
                rowTArt("CreatedDT") = Today().Date
                rowTArt("EditedDT") = Today().Date
                ' In edit mode these carry the values read in EditProduct, so saving keeps the
                ' suspend flags. A new product gets "No".
                rowTArt("SuspendSales") = vrSusSalesStatus
                rowTArt("SuspendBuying") = vrSusBuyStatus
                rowTArt("RemindMe") = txtReminder.Text
                rowTArt("RemindIn") = vrWhereToRemind
                ' Stock is not entered on this form. An edit keeps the loaded figure and a new
                ' product starts at "0".
                rowTArt("CurrentStock") = vrCurrentStock
                rowTArt("ProdBrand") = cmbProBrand.Text
                rowTArt("ProPic") = vrPicHolder


                'add record in the database
                Try
                    DsSaveArticles.tblArticles.Rows.Add(rowTArt)

                    'update from backend
                    taSaveArticles.Update(DsSaveArticles.tblArticles)
                Catch ex As Exception
                    If vrOldArticle IsNot Nothing Then
                        If rowTArt.RowState <> DataRowState.Detached Then DsSaveArticles.tblArticles.Rows.Remove(rowTArt)
                        DsSaveArticles.tblArticles.Rows.Add(vrOldArticle)
                        taSaveArticles.Update(DsSaveArticles.tblArticles)
                    End If
                    Throw
                End Try


                'Clear text box after saving
                txtProductID.Clear()

                'pic box empty
                picProductPic.Image = Nothing
                vrPicHolder = Nothing

                taLoadForEditing.Fill(DsLoadForEditing.tblArticles)

                TblVendorsTableAdapter.Fill(DbMasterDataSet.tblVendors)

                'set donot remind button
                vrWhereToRemind = "Inv"

                'set counter for record to zero
                rc = 0
                'Clears the combobox for product brand and reload again-----------
                cmbProBrand.Items.Clear()


                ' DbMasterDataSet5 is filled only in Load, so this list holds the brands as they
                ' were when the form opened.
                While DbMasterDataSet5.tblArticles.Rows.Count > rc
                    ' Blank brands are skipped, and Contains keeps each brand once in the list.
                    If Len(DbMasterDataSet5.tblArticles.Rows(rc).Item("ProdBrand")) > 0 Then
                        If Not cmbProBrand.Items.Contains(DbMasterDataSet5.tblArticles.Rows(rc).Item("ProdBrand")) Then
                            cmbProBrand.Items.Add(DbMasterDataSet5.tblArticles.Rows(rc).Item("ProdBrand"))
                        End If
                    End If
                    rc += 1
                End While
                rc = 0
            End If
            ' This runs whenever a product code was given, including when a check above failed.
            cmdCancel.Text = "Close"
        Else
            MsgBox("Product code must be given !", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical)
            txtProductID.Focus()
        End If
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' Closes the form without saving. Unsaved field values are discarded.
        Me.Close()
        Me.Dispose()
    End Sub


    ''' <summary>
    ''' The Click handlers, not CheckedChanged, set vrWhereToRemind. Setting Checked from code in
    ''' Load or EditProduct does not raise Click, so those assignments do not write back here.
    ''' </summary>
    Private Sub rbInvoice_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbInvoice.Click
        vrWhereToRemind = "Inv"
    End Sub

    Private Sub rbPO_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbPO.CheckedChanged

    End Sub

    Private Sub rbPO_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbPO.Click
        vrWhereToRemind = "PO"
    End Sub


    Private Sub txtInvDesc_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtInvDesc.TextChanged
        ' Every change to the invoice description overwrites the PO description. A different PO
        ' text must be entered after the invoice text.
        txtPODesc.Text = txtInvDesc.Text
    End Sub

    ''' <summary>
    ''' vrCallForEditProductID and vrEditProductCode must be set before the form loads, because they
    ''' are read only here.
    ''' </summary>
    Private Sub frmAddProduct_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'open connection first
        'Check if file exists already or not otherwise duplication occurs
        TblArticlesTableAdapter.Fill(DbMasterDataSet5.tblArticles)

        taLoadForEditing.Fill(DsLoadForEditing.tblArticles)

        TblVendorsTableAdapter.Fill(DbMasterDataSet.tblVendors)

        'set donot remind button
        vrWhereToRemind = "Inv"

        'set counter for record
        rc = 0

        'Fill Product Brand into Combobox
        Try
            While DbMasterDataSet5.tblArticles.Rows.Count > rc
                If Len(DbMasterDataSet5.tblArticles.Rows(rc).Item("ProdBrand")) > 0 Then
                    If Not cmbProBrand.Items.Contains(DbMasterDataSet5.tblArticles.Rows(rc).Item("ProdBrand")) Then
                        cmbProBrand.Items.Add(DbMasterDataSet5.tblArticles.Rows(rc).Item("ProdBrand"))
                    End If
                End If
                rc += 1
            End While
            rc = 0
        Catch ex As Exception

        End Try


        'If vrCallForEditProductID = 1 then Form must behave in modify mode i.e. input form must be loaded with
        'articles record that was ctrl+clicked in Edit Product ID's combobox in Form frmStoreHome()
        'So Edit routine is written in a separate sub called EditProduct 

        'If vrCallForEditProductID = 1 then Form must behave in modify mode Otherwise Add new product
        'Check vrRemindIn and set radio buttons accordingly

        If vrWhereToRemind = "Inv" Then
            ' vrWhereToRemind was just set to "Inv", so a new product starts on Invoice. In edit
            ' mode EditProduct resets it from the record.
            rbInvoice.Checked = True
        End If
        If vrWhereToRemind = "PO" Then
            rbPO.Checked = True
        End If
        If vrWhereToRemind = "Bth" Then
            rbBoth.Checked = True
        End If

        'IF vrCallForEditProductID Then EditProduct routine is called
        If vrCallForEditProductID = 1 Then
            EditProduct()
        Else
            ' Only new products may type a code. EditProduct makes the field read-only because the
            ' code identifies the row it replaces on save.
            txtProductID.ReadOnly = False
        End If

    End Sub

    'This routine is called from FrmLoad routine in case if vrCallForEditProductID = 1
    'It used to transfer every field's value from tblArticles database table with one record's values

    Private Sub EditProduct()

        ' This local rc hides the shared field, so the field's value is left untouched.
        Dim rc As Integer = 0
        Dim imgdata As Byte()
        Dim pic As MemoryStream

        'COntrol cannot alter productCode (primary key ) value
        txtProductID.ReadOnly = True

        'open connection first

        'The RowFilterParameter in the Fill Method is used to transfer records of only the selected StoreID in dataset 
        'Check if file exists already or not otherwise duplication occurs

        taSaveArticles.Fill(DsSaveArticles.tblArticles, vrEditProductCode)

        'Transfer one record values in form's controls 
        If DsSaveArticles.tblArticles.Rows.Count > 0 Then
            ' If several rows match, the last row's fields remain in the controls, while the
            ' picture always comes from row 0.
            While DsSaveArticles.tblArticles.Rows.Count > rc

                vrSusSalesStatus = DsSaveArticles.tblArticles.Rows(rc).Item("SuspendSales")
                vrSusBuyStatus = DsSaveArticles.tblArticles.Rows(rc).Item("SuspendBuying")

                txtProductID.Text = DsSaveArticles.tblArticles.Rows(rc).Item("ProductCode")
                cmbProBrand.Text = DsSaveArticles.tblArticles.Rows(rc).Item("ProdBrand")
                txtCostPrice.Text = DsSaveArticles.tblArticles.Rows(rc).Item("CostPrice")
                txtSalesPrice.Text = DsSaveArticles.tblArticles.Rows(rc).Item("SalesPrice")
                cmbCategoryMark.Text = DsSaveArticles.tblArticles.Rows(rc).Item("CategoryMark")
                txtStoredAt.Text = DsSaveArticles.tblArticles.Rows(rc).Item("StorageLocation")
                txtInvDesc.Text = DsSaveArticles.tblArticles.Rows(rc).Item("InvDesc")
                ' This must follow InvDesc. Setting InvDesc copies it into PODesc through
                ' txtInvDesc_TextChanged, and this line restores the stored PO text.
                txtPODesc.Text = DsSaveArticles.tblArticles.Rows(rc).Item("PODesc")
                txtMinQty.Text = DsSaveArticles.tblArticles.Rows(rc).Item("MOQ")
                txtMaxQty.Text = DsSaveArticles.tblArticles.Rows(rc).Item("MxOQ")
                txtTaxType1.Text = DsSaveArticles.tblArticles.Rows(rc).Item("Discount")
                txtTaxRate1.Text = DsSaveArticles.tblArticles.Rows(rc).Item("DiscountRate")
                cmbVendor.Text = DsSaveArticles.tblArticles.Rows(rc).Item("Vendor")
                txtNotes.Text = DsSaveArticles.tblArticles.Rows(rc).Item("Notes")
                txtReminder.Text = DsSaveArticles.tblArticles.Rows(rc).Item("RemindMe")
                vrWhereToRemind = DsSaveArticles.tblArticles.Rows(rc).Item("RemindIn")
                vrCurrentStock = DsSaveArticles.tblArticles.Rows(rc).Item("CurrentStock")
                vrWhereToRemind = DsSaveArticles.tblArticles.Rows(rc).Item("RemindIn")

                ' A product saved without a picture has none to show; the loaded bytes are kept so
                ' that saving the edit writes the picture back.
                If Not IsDBNull(DsSaveArticles.tblArticles.Rows(0)("ProPic")) Then
                imgdata = DsSaveArticles.tblArticles.Rows(0)("ProPic")
                vrPicHolder = imgdata
                ' The stream is left open because an Image created with FromStream needs its
                ' stream for the image's whole lifetime.
                pic = New MemoryStream(imgdata)
                picProductPic.Image = Image.FromStream(pic)
                End If

                'Set radio buttons of vrWhereToRemind
                If vrWhereToRemind = "Inv" Then
                    rbInvoice.Checked = True
                End If
                If vrWhereToRemind = "PO" Then
                    rbPO.Checked = True
                End If
                If vrWhereToRemind = "Bth" Then
                    rbBoth.Checked = True
                End If

                rc += 1
            End While
        End If

    End Sub


    ''' <summary>
    ''' Reloads the groups from the database on every click. The list is cleared first, so repeated
    ''' clicks do not duplicate entries.
    ''' </summary>
    Private Sub cmbCategoryMark_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCategoryMark.Click
        'This routine is used to get records or the category marks in the datagrid

        Dim rc As Integer = 0

        'Clear the combo box items
        cmbCategoryMark.Items.Clear()

        'open connection first

        ' ClearBeforeFill is True, so each fill replaces the table contents instead of appending.
        taGetCatMark.Fill(DsGetCatMark.tblArticles)

        While DsGetCatMark.tblArticles.Rows.Count > rc
            If Not cmbCategoryMark.Items.Contains(DsGetCatMark.tblArticles.Rows(rc).Item("CategoryMark")) Then
                If Len(DsGetCatMark.tblArticles.Rows(rc).Item("CategoryMark")) > 0 Then
                    cmbCategoryMark.Items.Add(DsGetCatMark.tblArticles.Rows(rc).Item("CategoryMark"))
                End If
            End If
            rc += 1
        End While

    End Sub



    Private Sub txtMinQty_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMinQty.LostFocus
        ' An empty minimum becomes "0", so the IsNumeric check in cmdSave_Click passes for a
        ' left-blank field.
        If Len(txtMinQty.Text) = 0 Then
            txtMinQty.Text = "0"
        End If

    End Sub

    Private Sub rbBoth_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbBoth.Click
        vrWhereToRemind = "Bth"
    End Sub

    Private Sub cmbEditProduct_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        EditProduct()
    End Sub

    ''' <summary>
    ''' Rebuilds from the rows loaded at form open. Clearing first keeps the brands unique across
    ''' clicks.
    ''' </summary>
    Private Sub cmbProBrand_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbProBrand.Click
        'Clears the combobox for product brand and reload again-----------
        cmbProBrand.Items.Clear()

        'Fill Product Brand into Combobox
        rc = 0
        While DbMasterDataSet5.tblArticles.Rows.Count > rc
            If Len(DbMasterDataSet5.tblArticles.Rows(rc).Item("ProdBrand")) > 0 Then
                If Not cmbProBrand.Items.Contains(DbMasterDataSet5.tblArticles.Rows(rc).Item("ProdBrand")) Then
                    cmbProBrand.Items.Add(DbMasterDataSet5.tblArticles.Rows(rc).Item("ProdBrand"))
                End If
            End If
            rc += 1
        End While
        rc = 0
    End Sub

    Private Sub cmdImage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdImage.Click
        'Picture of the product 
        'Clicks to show a window to select image for the product
        Try
            OpenFileDialog1.Title = "Open picture file"
            OpenFileDialog1.Filter = "Picture Files(*.jpg, *.gif)|*.jpg| |*.gif"
            ' The dialog result is not checked. If reading the file or the image fails, the Catch
            ' below empties the picture box.
            OpenFileDialog1.ShowDialog()

            vrPicHolder = File.ReadAllBytes(OpenFileDialog1.FileName)
            Dim imgData As Byte() = vrPicHolder
            Dim pic As New MemoryStream(imgData)

            picProductPic.Image = Image.FromStream(pic)
        Catch ex As Exception
            ' vrPicHolder is not reset here, so it keeps whatever bytes were assigned before the
            ' failure.
            picProductPic.Image = Nothing
        End Try
    End Sub
End Class
End Namespace
