' Lists inventory articles in a ListView. The form serves as a plain browser, as a product picker
' for a purchase order or an invoice, or as the entry point to add, edit and delete products,
' depending on the flags vrCallComesFromPO, vrCallComesFromInvoice and vrCallForEditProductID.
' ListLoader runs on Load and after each add, edit or delete; it refills the typed datasets
' through their table adapters and hands them to GetArtForAll or GetArtForSelectedVendor, which
' build eight-column rows. A double-click in picker mode goes to POArticles or InvArticles, which
' copy the chosen product's values into shared variables, record its code in a combo so it cannot
' be picked twice, and close the form.
Imports System.Data.SqlServerCe
Imports System.IO
Namespace Inventory_Manager
Public Class frmViewArticles
    ''' <summary>
    ''' The arrays from vrProductID to vrBrandWriter run in parallel and are indexed by the row
    ''' counter n. Each load ReDims them with an upper bound equal to Rows.Count, so they hold one
    ''' slot more than there are rows.
    ''' </summary>
    Dim vrProductID() As String
    Dim vrVendorID() As String
    ''' <summary>
    ''' Keeps the ListViewItem returned by Items.Add for each row, so its sub-items and colour can
    ''' be set after it is added.
    ''' </summary>
    Dim vrLI() As ListViewItem
    ''' <summary>
    ''' Row counter shared by both fill routines. Each routine starts from the current value and
    ''' sets it back to 0 only after its loop finishes.
    ''' </summary>
    Dim n As Integer = 0
    Dim vrStock() As String
    Dim vrStatus() As String
    Dim vrDescription() As String
    Dim vrStoredAt() As String
    Dim vrMOQ() As String
    ''' <summary>
    ''' Set to 1 when a row's minimum order quantity is above its stock, which selects the "Low
    ''' Qnty" status text.
    ''' </summary>
    Dim flgIfBelowMOQ() As Integer
    Dim vrCostPrice() As String
    ''' <summary>
    ''' Keeps the real MOQ when column 4 shows cost price instead, in invoice mode with the cost
    ''' option on.
    ''' </summary>
    Dim vrMOQOrg() As String
    ''' <summary>
    ''' Product code of the last clicked row, used by both delete handlers and cleared after a
    ''' delete.
    ''' </summary>
    Dim vrProductIDEditDelete As String
    Dim vrBrandWriter() As String


    Private Sub CloseToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Column 0 of the first selected item is the product code. It goes into vrProductIDEditDelete
    ''' for delete and into vrEditProductCode, which is set before frmAddProduct opens for editing.
    ''' </summary>
    Private Sub lvVendors_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lvVendors.Click
        vrProductIDEditDelete = lvVendors.SelectedItems.Item(0).SubItems(0).Text
        vrEditProductCode = lvVendors.SelectedItems.Item(0).SubItems(0).Text
    End Sub
    ''' <summary>
    ''' Any exception in the picker or edit paths, including one from a double-click with no
    ''' selected item, is shown in a critical message box.
    ''' </summary>
    Private Sub lvVendors_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles lvVendors.DoubleClick
        Try

            If vrCallComesFromPO = 1 Then
                Call POArticles()
            End If

            ' On success POArticles sets both picker flags to 0, so this check then fails and a PO
            ' pick never also runs the invoice path.
            If vrCallComesFromInvoice = 1 Then
                Call InvArticles()
            End If

            ' Opens frmAddProduct modally for the product code of the double-clicked row.
            If vrCallForEditProductID = 1 Then
                vrEditProductCode = lvVendors.SelectedItems.Item(0).SubItems(0).Text
                frmAddProduct.ShowDialog()

            End If


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    ''' <summary>
    ''' Columns are 0 code, 1 brand, 2 description, 3 stock, 4 MOQ or cost, 5 vendor, 6 storage, 7
    ''' status. Only a row whose column 7 is not "Suspended" can be picked.
    ''' </summary>
    Private Sub POArticles()
        If lvVendors.SelectedItems.Item(0).SubItems(7).Text <> "Suspended" Then
            vrProductIDPublic = lvVendors.SelectedItems.Item(0).SubItems(0).Text
            'for PO part

            If Not ComboPOArticles.Items.Contains(vrProductIDPublic) Then

                vrStockPO = lvVendors.SelectedItems.Item(0).SubItems(3).Text
                vrDescPO = lvVendors.SelectedItems.Item(0).SubItems(2).Text

                ' Both lookups read Rows(0) of the filled table. If no row comes back for the
                ' code, the index throws and the double-click handler reports it.
                taPickPriceInfo.Fill(DsPickPriceInfo.tblArticles, vrProductIDPublic)
                vrCatMarkPO = DsPickPriceInfo.tblArticles.Rows.Item(0).Item("CategoryMark")
                ' A PO takes CostPrice as its unit price, while InvArticles reads SalesPrice.
                vrUPricePO = DsPickPriceInfo.tblArticles.Rows.Item(0).Item("CostPrice")

                taPickProductInfo.Fill(DsPickProductInfo.tblArticles, vrProductIDPublic)
                vrReminderProductPO = DsPickProductInfo.tblArticles.Rows.Item(0).Item("RemindMe")
                vrRemindIn = DsPickProductInfo.tblArticles.Rows.Item(0).Item("RemindIn")
                vrTaxType = DsPickProductInfo.tblArticles.Rows.Item(0).Item("Discount")
                vrTaxRate = DsPickProductInfo.tblArticles.Rows.Item(0).Item("DiscountRate")
                ' Stock in hand comes from list column 3, as loaded into the list, and is not
                ' re-read from the database.
                vrStockInHandsPO = vrStockPO
                vrStorePO = DsPickProductInfo.tblArticles.Rows.Item(0).Item("StorageLocation")
                vrMinQntyPO = DsPickProductInfo.tblArticles.Rows.Item(0).Item("MOQ")
                vrMaxQntyPO = DsPickProductInfo.tblArticles.Rows.Item(0).Item("MxOQ")
                vrBrand = DsPickProductInfo.tblArticles.Rows.Item(0).Item("ProdBrand")
                ' Close and Dispose return to this method, so the flag resets and the combo add
                ' below still run.
                Me.Close()
                Me.Dispose()
                vrCallComesFromPO = 0
                vrCallComesFromInvoice = 0
                ComboPOArticles.Items.Add(vrProductIDPublic)

            Else
                MsgBox("Selected article has already been entered in the PO.", MsgBoxStyle.Critical)
                ' Leaves vrProductIDPublic empty whenever the pick is refused.
                vrProductIDPublic = ""
            End If

        Else
            MsgBox("Buying is suspended for this product!", MsgBoxStyle.Critical)
            vrProductIDPublic = ""
        End If
    End Sub

    ''' <summary>
    ''' Works like POArticles, for invoices. In invoice mode, column 7 reflects SuspendSales rather
    ''' than SuspendBuying, because GetArtForAll reads that column outside PO mode.
    ''' </summary>
    Private Sub InvArticles()
        If lvVendors.SelectedItems.Item(0).SubItems(7).Text <> "Suspended" Then
            vrProductIDPublicInv = lvVendors.SelectedItems.Item(0).SubItems(0).Text

            'for invoice
            If Not ComboInvoiceArticles.Items.Contains(vrProductIDPublicInv) Then

                vrStockInv = lvVendors.SelectedItems.Item(0).SubItems(3).Text
                vrDescInv = lvVendors.SelectedItems.Item(0).SubItems(2).Text
                ' Column 4 holds cost only when GetArtForAll put cost there, with the show-cost
                ' option "Yes". Otherwise this takes whatever that column shows.
                vrCostPriceInv = lvVendors.SelectedItems.Item(0).SubItems(4).Text
                vrVendorIDInv = lvVendors.SelectedItems.Item(0).SubItems(5).Text

                taPickPriceInfo.Fill(DsPickPriceInfo.tblArticles, vrProductIDPublicInv)
                ' The category mark goes into the same vrCatMarkPO variable that the PO path uses.
                vrCatMarkPO = DsPickPriceInfo.tblArticles.Rows.Item(0).Item("CategoryMark")
                vrUPriceInv = DsPickPriceInfo.tblArticles.Rows.Item(0).Item("SalesPrice")

                taPickProductInfo.Fill(DsPickProductInfo.tblArticles, vrProductIDPublicInv)
                vrReminderProductInv = DsPickProductInfo.tblArticles.Rows.Item(0).Item("RemindMe")
                vrRemindIn = DsPickProductInfo.tblArticles.Rows.Item(0).Item("RemindIn")
                vrTaxType = DsPickProductInfo.tblArticles.Rows.Item(0).Item("Discount")
                vrTaxRate = DsPickProductInfo.tblArticles.Rows.Item(0).Item("DiscountRate")
                vrBrand = DsPickProductInfo.tblArticles.Rows.Item(0).Item("ProdBrand")

                vrStockinHandsInv = vrStockInv
                vrStoreInv = DsPickProductInfo.tblArticles.Rows.Item(0).Item("StorageLocation")
                Me.Close()
                Me.Dispose()
                vrCallComesFromPO = 0
                vrCallComesFromInvoice = 0
                ComboInvoiceArticles.Items.Add(vrProductIDPublicInv)

            Else
                MsgBox("Selected article has already been enteredin the Invoice.", MsgBoxStyle.Critical)
                vrProductIDPublicInv = ""
            End If
        Else
            MsgBox("Sale is suspended for this product!", MsgBoxStyle.Critical)
            vrProductIDPublicInv = ""
        End If
    End Sub

    ''' <summary>
    ''' Expects DsGetArtBySelectedVendor to be already filled; ListLoader fills it for
    ''' vrVendorIDPublic. It always uses the PO columns PODesc and SuspendBuying.
    ''' </summary>
    Private Sub GetArtForSelectedVendor()

        lvVendors.Items.Clear()


        ' ReDim with Rows.Count gives indexes 0 to Rows.Count. With 3 rows that is 4 slots, of
        ' which the loop fills 0 to 2.
        ReDim vrVendorID(DsGetArtBySelectedVendor.tblArticles.Rows.Count)
        ReDim vrProductID(DsGetArtBySelectedVendor.tblArticles.Rows.Count)
        ReDim vrStatus(DsGetArtBySelectedVendor.tblArticles.Rows.Count)
        ReDim vrStock(DsGetArtBySelectedVendor.tblArticles.Rows.Count)
        ReDim vrDescription(DsGetArtBySelectedVendor.tblArticles.Rows.Count)
        ReDim vrLI(DsGetArtBySelectedVendor.tblArticles.Rows.Count)
        ReDim vrStoredAt(DsGetArtBySelectedVendor.tblArticles.Rows.Count)
        ReDim vrMOQ(DsGetArtBySelectedVendor.tblArticles.Rows.Count)
        ReDim flgIfBelowMOQ(DsGetArtBySelectedVendor.tblArticles.Rows.Count)
        ReDim vrBrandWriter(DsGetArtBySelectedVendor.tblArticles.Rows.Count)


        Array.Clear(vrVendorID, 0, vrVendorID.Length)
        Array.Clear(vrProductID, 0, vrProductID.Length)
        Array.Clear(vrStatus, 0, vrStatus.Length)
        Array.Clear(vrStock, 0, vrStock.Length)
        Array.Clear(vrDescription, 0, vrDescription.Length)
        Array.Clear(vrLI, 0, vrLI.Length)
        Array.Clear(vrStoredAt, 0, vrStoredAt.Length)
        Array.Clear(vrMOQ, 0, vrMOQ.Length)
        Array.Clear(flgIfBelowMOQ, 0, flgIfBelowMOQ.Length)
        Array.Clear(vrBrandWriter, 0, vrBrandWriter.Length)


        ' BeginUpdate and EndUpdate stop the list from repainting while rows are added one by one.
        lvVendors.BeginUpdate()

        While DsGetArtBySelectedVendor.tblArticles.Rows.Count > n
            ' Each field is assigned to a String through implicit conversion, so a DBNull value in
            ' any of these columns throws here.
            vrStoredAt(n) = DsGetArtBySelectedVendor.tblArticles.Rows(n)("StorageLocation")
            vrProductID(n) = DsGetArtBySelectedVendor.tblArticles.Rows(n)("ProductCode")
            vrVendorID(n) = DsGetArtBySelectedVendor.tblArticles.Rows(n)("Vendor")
            vrStock(n) = DsGetArtBySelectedVendor.tblArticles.Rows(n)("CurrentStock")
            vrMOQ(n) = DsGetArtBySelectedVendor.tblArticles.Rows(n)("MOQ")
            vrDescription(n) = DsGetArtBySelectedVendor.tblArticles.Rows(n)("PODesc")
            vrStatus(n) = DsGetArtBySelectedVendor.tblArticles.Rows(n)("SuspendBuying")
            vrBrandWriter(n) = DsGetArtBySelectedVendor.tblArticles.Rows(n)("ProdBrand")

            vrLI(n) = lvVendors.Items.Add(vrProductID(n))
            vrLI(n).SubItems.Add(vrBrandWriter(n))
            vrLI(n).SubItems.Add(vrDescription(n))
            vrLI(n).SubItems.Add(vrStock(n))
            vrLI(n).SubItems.Add(vrMOQ(n))
            vrLI(n).SubItems.Add(vrVendorID(n))
            vrLI(n).SubItems.Add(vrStoredAt(n))


            ' Val reads the leading number of the text, and non-numeric text gives 0. For example,
            ' MOQ "10" and stock "4" give 10 > 4, so the row turns red, the flag is set and the
            ' status becomes "Low Qnty".
            If Val(vrMOQ(n)) > Val(vrStock(n)) Then
                vrLI(n).ForeColor = Color.Red
                flgIfBelowMOQ(n) = 1
            End If

            ' Suspension takes priority: the row gets "Suspended" and a BurlyWood colour that
            ' replaces any red, even when stock is low.
            If vrStatus(n) = "Yes" Then
                vrLI(n).SubItems.Add("Suspended")
                vrLI(n).ForeColor = Color.BurlyWood

            Else
                If flgIfBelowMOQ(n) = 1 Then
                    vrLI(n).SubItems.Add("Low Qnty")
                Else
                    vrLI(n).SubItems.Add("OK")
                End If
            End If


            n = n + 1

        End While

        lvVendors.EndUpdate()
        lvVendors.Refresh()
        ' Resets the shared counter so the next fill starts at row 0.
        n = 0


    End Sub

    ''' <summary>
    ''' Which columns are filled depends on the mode. The vendor column is filled only for view or
    ''' edit, for PO, or for an invoice when vrIfShowVendorIDWhenMakeInvoice is "Yes"; otherwise it
    ''' stays blank.
    ''' </summary>
    Private Sub GetArtForAll()

        lvVendors.Items.Clear()

        ReDim vrVendorID(DsGetArticles.tblArticles.Rows.Count)
        ReDim vrProductID(DsGetArticles.tblArticles.Rows.Count)
        ReDim vrCostPrice(DsGetArticles.tblArticles.Rows.Count)
        ReDim vrStatus(DsGetArticles.tblArticles.Rows.Count)
        ReDim vrStock(DsGetArticles.tblArticles.Rows.Count)
        ReDim vrDescription(DsGetArticles.tblArticles.Rows.Count)
        ReDim vrLI(DsGetArticles.tblArticles.Rows.Count)
        ReDim vrStoredAt(DsGetArticles.tblArticles.Rows.Count)
        ReDim vrMOQ(DsGetArticles.tblArticles.Rows.Count)
        ReDim vrMOQOrg(DsGetArticles.tblArticles.Rows.Count)
        ReDim flgIfBelowMOQ(DsGetArticles.tblArticles.Rows.Count)
        ReDim vrBrandWriter(DsGetArticles.tblArticles.Rows.Count)


        Array.Clear(vrVendorID, 0, vrVendorID.Length)
        Array.Clear(vrProductID, 0, vrProductID.Length)
        Array.Clear(vrStatus, 0, vrStatus.Length)
        Array.Clear(vrStock, 0, vrStock.Length)
        Array.Clear(vrDescription, 0, vrDescription.Length)
        Array.Clear(vrLI, 0, vrLI.Length)
        Array.Clear(vrStoredAt, 0, vrStoredAt.Length)
        Array.Clear(vrMOQ, 0, vrMOQ.Length)
        Array.Clear(vrMOQOrg, 0, vrMOQ.Length)
        Array.Clear(vrBrandWriter, 0, vrBrandWriter.Length)
        Array.Clear(flgIfBelowMOQ, 0, flgIfBelowMOQ.Length)
        Array.Clear(vrCostPrice, 0, vrCostPrice.Length)


        lvVendors.BeginUpdate()

        While DsGetArticles.tblArticles.Rows.Count > n
            vrStoredAt(n) = DsGetArticles.tblArticles.Rows(n)("StorageLocation")
            vrProductID(n) = DsGetArticles.tblArticles.Rows(n)("ProductCode")
            vrBrandWriter(n) = DsGetArticles.tblArticles.Rows(n)("ProdBrand")

            ' View and edit modes show vendor and MOQ. In invoice mode without these flags, column
            ' 4 stays empty unless the cost option fills it.
            If vrCallFromView = 1 Or vrCallForEditProductID = 1 Then
                vrVendorID(n) = DsGetArticles.tblArticles.Rows(n)("Vendor")
                vrMOQ(n) = DsGetArticles.tblArticles.Rows(n)("MOQ")
            End If


            If vrCallComesFromPO = 1 Then
                vrVendorID(n) = DsGetArticles.tblArticles.Rows(n)("Vendor")
            Else
                If vrIfShowVendorIDWhenMakeInvoice = "Yes" Then
                    vrVendorID(n) = DsGetArticles.tblArticles.Rows(n)("Vendor")
                End If
            End If


            vrStock(n) = DsGetArticles.tblArticles.Rows(n)("CurrentStock")

            ' PO mode uses PODesc, SuspendBuying and MOQ. All other modes use InvDesc and
            ' SuspendSales, so "Suspended" there means sales are suspended.
            If vrCallComesFromPO = 1 Then
                vrDescription(n) = DsGetArticles.tblArticles.Rows(n)("PODesc")
                vrStatus(n) = DsGetArticles.tblArticles.Rows(n)("SuspendBuying")
                vrMOQ(n) = DsGetArticles.tblArticles.Rows(n)("MOQ")

            Else
                vrDescription(n) = DsGetArticles.tblArticles.Rows(n)("InvDesc")
                vrStatus(n) = DsGetArticles.tblArticles.Rows(n)("SuspendSales")

                ' With the cost option on in invoice mode, the header of column 4 becomes "Cost"
                ' and the cost is placed in vrMOQ, so the shared row-building code below shows it.
                ' The true MOQ is kept in vrMOQOrg.
                If vrIfShowCostPriceWhenMakeInvoice = "Yes" And vrCallComesFromInvoice = 1 Then
                    lvVendors.Columns(4).Text = "Cost"
                    vrCostPrice(n) = DsGetArticles.tblArticles.Rows(n)("CostPrice")
                    vrMOQOrg(n) = DsGetArticles.tblArticles.Rows(n)("MOQ")
                    vrMOQ(n) = vrCostPrice(n)
                End If
            End If

            vrLI(n) = lvVendors.Items.Add(vrProductID(n))
            vrLI(n).SubItems.Add(vrBrandWriter(n))
            vrLI(n).SubItems.Add(vrDescription(n))
            vrLI(n).SubItems.Add(vrStock(n))
            vrLI(n).SubItems.Add(vrMOQ(n))
            vrLI(n).SubItems.Add(vrVendorID(n))
            vrLI(n).SubItems.Add(vrStoredAt(n))

            ' In cost mode this first test compares cost with stock, so the next block repeats it
            ' with the real MOQ. For cost 50, MOQ 5 and stock 20, the first test makes the row
            ' red, then 5 > 20 is false, which sets it to black and clears the flag.
            If Val(vrMOQ(n)) > Val(vrStock(n)) Then
                vrLI(n).ForeColor = Color.Red
                flgIfBelowMOQ(n) = 1
            End If

            If vrIfShowCostPriceWhenMakeInvoice = "Yes" And vrCallComesFromInvoice = 1 Then

                If Val(vrMOQOrg(n)) > Val(vrStock(n)) Then
                    vrLI(n).ForeColor = Color.Red
                    flgIfBelowMOQ(n) = 1
                Else
                    vrLI(n).ForeColor = Color.Black
                    flgIfBelowMOQ(n) = 0
                End If


            End If


            ' The same suspension priority applies as in the vendor-only list.
            If vrStatus(n) = "Yes" Then
                vrLI(n).SubItems.Add("Suspended")
                vrLI(n).ForeColor = Color.BurlyWood

            Else
                If flgIfBelowMOQ(n) = 1 Then
                    vrLI(n).SubItems.Add("Low Qnty")
                Else
                    vrLI(n).SubItems.Add("OK")
                End If
            End If

            n = n + 1
        End While
        lvVendors.EndUpdate()
        lvVendors.Refresh()
        n = 0

    End Sub

    ''' <summary>
    ''' Each time the form loads, the list is rebuilt from the current flags.
    ''' </summary>
    Private Sub frmViewArticles_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load

        Call ListLoader()

    End Sub

    ''' <summary>
    ''' The first branch only sets the label in picker modes, because the later PO and invoice
    ''' blocks do the filling. The edit flag then overrides the label text and colours whatever the
    ''' mode.
    ''' </summary>
    Private Sub ListLoader()

        lvVendors.Items.Clear()
        If vrCallComesFromPO = 1 Or vrCallComesFromInvoice = 1 Then

            lblInstruction.Text = "Double Click To Select The Product"

        Else
            ' Clearing before Fill keeps only the rows of this query in the table, and none from
            ' an earlier load.
            DsGetArticles.tblArticles.Clear()
            taGetArticles.Fill(DsGetArticles.tblArticles)
            ' Sets the text colour back to black, since edit mode sets it to blue.
            lvVendors.ForeColor = Color.Black
            Call GetArtForAll()
            lblInstruction.Text = "Detailed View Of Products With Important Information"
            lblInstruction.BackColor = Color.Black
        End If

        If vrCallForEditProductID = 1 Then
            lblInstruction.Text = "Double Click To Edit The Product"
            lblInstruction.BackColor = Color.Blue
            lvVendors.ForeColor = Color.Blue
        End If


        If vrCallComesFromPO = 1 Then

            ' When vrShowArtForAll is 0, only the articles of vendor vrVendorIDPublic are listed
            ' for the PO; otherwise all articles are listed.
            If vrShowArtForAll = 0 Then
                DsGetArtBySelectedVendor.tblArticles.Clear()
                taGetArtBySelectedVendor.Fill(DsGetArtBySelectedVendor.tblArticles, vrVendorIDPublic)
                Call GetArtForSelectedVendor()
            Else
                DsGetArticles.tblArticles.Clear()
                taGetArticles.Fill(DsGetArticles.tblArticles)
                Call GetArtForAll()
            End If
        End If

        If vrCallComesFromInvoice = 1 Then
            DsGetArticles.tblArticles.Clear()
            taGetArticles.Fill(DsGetArticles.tblArticles)
            Call GetArtForAll()
        End If

    End Sub

    ''' <summary>
    ''' Clears the edit flag so the dialog opens for a new product, then rebuilds the list to show
    ''' any change.
    ''' </summary>
    Private Sub AddNewVendorToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AddNewVendorToolStripMenuItem.Click
        vrCallForEditProductID = 0
        frmAddProduct.ShowDialog()
        Call ListLoader()
    End Sub

    ''' <summary>
    ''' Loads the product row for the stored code and then deletes its first row. The Fill runs
    ''' before the empty-code check.
    ''' </summary>
    Private Sub DeleteVendorToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DeleteVendorToolStripMenuItem.Click

        Try
            taPickProductInfo.Fill(DsPickProductInfo.tblArticles, vrProductIDEditDelete)

            If Len(vrProductIDEditDelete) > 0 Then

                If MessageBox.Show("Do you really want to Delete the record for " & vrProductIDEditDelete & " ?", "Delete?", _
                              MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = System.Windows.Forms.DialogResult.No Then Exit Sub
                ' Delete only marks the row; Update then sends the delete to the database. If the
                ' code matched no row, Rows(0) throws and the Catch reports it.
                DsPickProductInfo.tblArticles.Rows(0).Delete()
                taPickProductInfo.Update(DsPickProductInfo.tblArticles)
                ' Clearing the code means a second delete needs a new click on a row.
                vrProductIDEditDelete = ""

            Else
                MsgBox("Please click on the row that you want to delete Item for", MsgBoxStyle.Critical)
            End If

            Call ListLoader()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try


    End Sub

    ''' <summary>
    ''' The edit flag is set only while the modal dialog is open. It is cleared before ListLoader,
    ''' so the list comes back with the plain view labels and not the edit-mode ones.
    ''' </summary>
    Private Sub EditVendorsRecordToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles EditVendorsRecordToolStripMenuItem.Click
        vrCallForEditProductID = 1
        frmAddProduct.ShowDialog()
        vrCallForEditProductID = 0
        Call ListLoader()

    End Sub

    ''' <summary>
    ''' Toolbar copy of the add menu item.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton1.Click
        vrCallForEditProductID = 0
        frmAddProduct.ShowDialog()
        Call ListLoader()

    End Sub

    ''' <summary>
    ''' Toolbar copy of the delete menu item, so any change to one must be made in both.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton3.Click
        Try
            taPickProductInfo.Fill(DsPickProductInfo.tblArticles, vrProductIDEditDelete)

            If Len(vrProductIDEditDelete) > 0 Then

                If MessageBox.Show("Do you really want to Delete the record for " & vrProductIDEditDelete & " ?", "Delete?", _
                              MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = System.Windows.Forms.DialogResult.No Then Exit Sub
                DsPickProductInfo.tblArticles.Rows(0).Delete()
                taPickProductInfo.Update(DsPickProductInfo.tblArticles)
                vrProductIDEditDelete = ""

            Else
                MsgBox("Please click on the row that you want to delete Item for", MsgBoxStyle.Critical)
            End If

            Call ListLoader()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Toolbar copy of the edit menu item, with the same flag set and reset around the dialog.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton2.Click
        vrCallForEditProductID = 1
        frmAddProduct.ShowDialog()
        vrCallForEditProductID = 0
        Call ListLoader()
    End Sub

    ''' <summary>
    ''' Runs on both selection and deselection, each time loading the picture of e.Item's product
    ''' code with a database query.
    ''' </summary>
    Private Sub lvVendors_ItemSelectionChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.ListViewItemSelectionChangedEventArgs) Handles lvVendors.ItemSelectionChanged
        Try

            Dim vrMS As MemoryStream
            Dim vrPID As String = e.Item.Text
            Dim imageData As Byte()

            taViewPic.Fill(DsViewPic.tblArticles, vrPID)

            ' If the product has no picture or no row comes back, this cast or index throws. The
            ' empty Catch then leaves the box empty.
            picProdImage.Image = Nothing
            imageData = DsViewPic.tblArticles.Rows(0).Item("ProPic")
            vrMS = New MemoryStream(imageData)

            ' The MemoryStream is left open, which Image.FromStream needs for as long as the image
            ' is in use.
            picProdImage.Image = System.Drawing.Image.FromStream(vrMS)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub lvVendors_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvVendors.KeyDown
        If e.KeyCode = Keys.Down Then

        End If

    End Sub
End Class
End Namespace
