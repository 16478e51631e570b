' Runs the retail invoice entry form. Load fills the preferences, the last retail invoice number
' and the article list, proposes the next invoice number and lists every product code. Picking a
' code, by selection or with the get-data button, loads its description, price, brand and picture.
' Adding then writes them into grid row d and calls Calculations. The shared vrCashOrCredit and
' vrCustomerIDPublic hold the sale mode and buyer, which Activated reads when the form regains
' focus after a customer is chosen elsewhere. AcceptButton alternates between lookup and add, so
' Enter walks the user through both steps.
Imports System.Data.SqlServerCe
Imports Inventory_Manager.mdlFunctions
Imports Inventory_Manager.mdlVariables
Imports Inventory_Manager.dsGetArticleDataRRTableAdapters
Imports System.IO

Namespace Inventory_Manager
Partial Public Class frmInvoiceRetail
    Inherits System.Windows.Forms.Form

    Private Sub frmInvoiceRetail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        taGetMyInfoRR.Fill(DsGetMyInfoRR.tblPreferences)
        taGetLastInvRetail.Fill(DsGetLastInvRetail.tblLastInvNoRet)
        taGetAllArtsRR.Fill(DsGetAllArtsRR.tblArticles)

        Try
            ' The stored last number carries the "RT-" prefix; the box shows the bare next number,
            ' so "RT-41" gives 42.
            If DsGetLastInvRetail.tblLastInvNoRet.Rows.Count > 0 Then
                ' Appending "" turns a DBNull into an empty string, so Val gives 0 and the
                ' proposed number becomes 1.
                txtInvNo.Text = Val(Replace(DsGetLastInvRetail.tblLastInvNoRet.Rows(0)("LastInvNo") & "", "RT-", "")) + 1
            Else
                txtInvNo.Text = "1"
            End If

            Dim ctr As Integer = 0
            ' Adds each ProductCode in the table's row order, so the combo matches the order the
            ' adapter returned.
            Do While ctr < DsGetAllArtsRR.tblArticles.Rows.Count
                cmbProductID.Items.Add(DsGetAllArtsRR.tblArticles.Rows(ctr)("ProductCode"))
                ctr = ctr + 1
            Loop

            dpkInv.Value = Today.Date
            flgExistingInv = 0
            ComboInvoiceArticles.Items.Clear()
            Me.AcceptButton = cmdGetArtData
            ToolTip1.SetToolTip(cmdRefresh, "Refresh Calculations")
            ToolTip1.SetToolTip(cmdGetArtData, "Get product data")
            ToolTip1.SetToolTip(cmdAddToGrid, "Add to bill")

            ' Preferences are read from row 0 only. If that row or a column is missing, the empty
            ' Catch ends the block silently, and every setting after the failing line keeps its
            ' designer value.
            vrCrncySign = DsGetMyInfoRR.tblPreferences.Rows(0)("Currency")
            vrAllowToChangePrice = DsGetMyInfoRR.tblPreferences.Rows(0)("ChangePriceTo")
            vrIfUPDPrice = DsGetMyInfoRR.tblPreferences.Rows(0)("UpdSellingPrice")
            lblMyCoName.Text = DsGetMyInfoRR.tblPreferences.Rows(0)("CompanyName")
            lblAmount.Text = "Total Value: " & vrCrncySign
            lblGT.Text = "Grand Total: " & vrCrncySign
            vrCompanyLogo = DsGetMyInfoRR.tblPreferences.Rows(0)("Logo")
        Catch ex As Exception
        End Try
        ' A bill starts as a cash sale.
        rbCash_Click(sender, e)
        ' Activated does nothing until this is 1, so it cannot act before the preferences and mode
        ' have been set.
        flgLoadDone = 1
    End Sub

    ''' <summary>
    ''' Shows the buyer picked in frmViewCustomers for a credit sale. After a bill is printed the
    ''' shared customer ID is blank, so a cash sale gets its fixed ID back.
    ''' </summary>
    Private Sub frmInvoiceRetail_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        If flgLoadDone = 1 Then
            If vrCashOrCredit = "Credit" Then
                ' The second test stops a refill on every activation once the picked customer is
                ' already shown. If the ID has no matching row, printing stays disabled.
                If Len(vrCustomerIDPublic) > 0 And lblCustomerID.Text <> vrCustomerIDPublic Then
                    taGetCustInfoRR.Fill(DsGetCustInfoRR.tblCustomer, vrCustomerIDPublic)
                    If DsGetCustInfoRR.tblCustomer.Rows.Count > 0 Then
                        lblCustomerID.Text = vrCustomerIDPublic
                        flgIfCustomerSelected = 1
                        vrIfCreditWarning = DsGetCustInfoRR.tblCustomer.Rows(0)("CreditWarning") & ""
                        picSelectBuyer.Visible = False
                        lblCustomer.Visible = False
                        cmdPrint.Enabled = True
                        Calculations()
                    End If
                End If
            Else
                ' In cash mode each activation restores the fixed ID, so a cash sale after a print
                ' still has a customer ID.
                vrCustomerIDPublic = "Cash Sales"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Credit mode blanks the shared customer ID and disables printing until Activated sees a valid
    ''' pick.
    ''' </summary>
    Private Sub rbCredit_Click(sender As System.Object, e As System.EventArgs) Handles rbCredit.Click
        If rbCredit.Checked = True Then
            lblSalesMode.Text = "Credit Sales Invoice"
            Panel2.Enabled = True
            picSelectBuyer.Visible = True
            lblCustomer.Visible = True
            cmdPrint.Enabled = False
            vrCashOrCredit = "Credit"
            cmbProductID.Focus()
            vrCustomerIDPublic = ""
        End If
    End Sub
    ''' <summary>
    ''' Cash mode locks Panel2 and hides the credit limit, since no buyer is involved.
    ''' </summary>
    Private Sub rbCash_Click(sender As System.Object, e As System.EventArgs) Handles rbCash.Click
        If rbCash.Checked = True Then
            lblSalesMode.Text = "Cash Sales Invoice"
            Panel2.Enabled = False
            cmdPrint.Enabled = True
            picSelectBuyer.Visible = False
            lblCustomer.Visible = False
            vrCashOrCredit = "Cash"
            lblCreditLimit.Visible = False
            cmbProductID.Focus()
            vrCustomerIDPublic = "Cash Sales"
        End If
    End Sub
    ''' <summary>
    ''' The lookup uses whatever text is in the combo, so a typed code works as well as a listed
    ''' one.
    ''' </summary>
    Private Sub cmdGetArtData_Click(sender As System.Object, e As System.EventArgs) Handles cmdGetArtData.Click
        taGetArticleDataRR.Fill(DsGetArticleDataRR.tblArticles, cmbProductID.Text)

        If DsGetArticleDataRR.tblArticles.Rows.Count > 0 Then
            txtDesc.Text = DsGetArticleDataRR.tblArticles.Rows(0)("InvDesc")
            txtUP.Text = DsGetArticleDataRR.tblArticles.Rows(0)("SalesPrice")
            vrBrandGetRR = DsGetArticleDataRR.tblArticles.Rows(0)("ProdBrand")

            Try
                Dim vrMemStream As MemoryStream

                Dim vrBytePicData As Byte()
                ' A DBNull or unreadable picture throws here and is ignored, so the previous
                ' product's picture stays on screen.
                vrBytePicData = DsGetArticleDataRR.tblArticles.Rows(0)("ProPic")
                vrMemStream = New MemoryStream(vrBytePicData)
                picProdPic.Image = Image.FromStream(vrMemStream)
            Catch ex As Exception
            End Try
            txtQnty.Focus()
            ' From now on Enter adds the item instead of looking it up again.
            Me.AcceptButton = cmdAddToGrid

        Else
            MsgBox("Record not found !", vbCritical)
        End If
    End Sub

    Private Sub cmdAddToGrid_Click(sender As System.Object, e As System.EventArgs) Handles cmdAddToGrid.Click

        ' Non-numeric text gives 0 through Val. For example, quantity "3" and price "12.5" give
        ' "37.50".
        txtTotal.Text = Format((Val(txtQnty.Text)) * (Val(txtUP.Text)), "#######0.00")

        ' With the flag at 0 a new row is appended. Otherwise no row is added and the existing row
        ' d is overwritten.
        If flgIfGridClicked = 0 Then
            dgvInvoice.RowCount = dgvInvoice.RowCount + 1
        End If

        'sno
        dgvInvoice.Item(0, d).Value = d + 1
        'ProductID
        dgvInvoice.Item(1, d).Value = cmbProductID.Text
        'Brand
        dgvInvoice.Item(2, d).Value = vrBrandGetRR
        'Desc
        dgvInvoice.Item(3, d).Value = txtDesc.Text

        'Qty
        dgvInvoice.Item(5, d).Value = txtQnty.Text
        'UP
        dgvInvoice.Item(6, d).Value = txtUP.Text
        'total
        dgvInvoice.Item(7, d).Value = txtTotal.Text


        ' d is advanced only after the row is written, so the next add targets the following row;
        ' Calculations then sees the new line.
        d = d + 1
        Calculations()

        cmbProductID.Text = ""
        txtDesc.Clear()
        txtUP.Clear()
        ' Quantity defaults back to 1 for the next item.
        txtQnty.Text = 1
        txtTotal.Clear()
        cmbProductID.Focus()
        Me.AcceptButton = cmdGetArtData
        ' Resets to append mode so the next add creates a fresh row.
        flgIfGridClicked = 0
        picProdPic.Image = Nothing
    End Sub
    Private Sub txtReceived_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtReceived.TextChanged
        ' Each keystroke in the received amount reruns the totals.
        Calculations()
    End Sub
    ''' <summary>
    ''' Same lookup as the get-data button, but a miss is silent: the fields keep their previous
    ''' values.
    ''' </summary>
    Private Sub cmbProductID_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbProductID.SelectedIndexChanged

        ' Choosing a listed code loads it here first, so pressing the button afterwards only
        ' repeats the same query.
        taGetArticleDataRR.Fill(DsGetArticleDataRR.tblArticles, cmbProductID.Text)

        If DsGetArticleDataRR.tblArticles.Rows.Count > 0 Then
            txtDesc.Text = DsGetArticleDataRR.tblArticles.Rows(0)("InvDesc")
            txtUP.Text = DsGetArticleDataRR.tblArticles.Rows(0)("SalesPrice")
            vrBrandGetRR = DsGetArticleDataRR.tblArticles.Rows(0)("ProdBrand")

            Try
                Dim vrMemStream As MemoryStream

                Dim vrBytePicData As Byte()
                vrBytePicData = DsGetArticleDataRR.tblArticles.Rows(0)("ProPic")
                vrMemStream = New MemoryStream(vrBytePicData)
                picProdPic.Image = Image.FromStream(vrMemStream)
            Catch ex As Exception
            End Try
            txtQnty.Focus()
            Me.AcceptButton = cmdAddToGrid

        End If

    End Sub

    Private Sub dgvInvoice_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles dgvInvoice.KeyDown

    End Sub

    Private Sub dgvInvoice_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvInvoice.CellContentClick

    End Sub
End Class
End Namespace
