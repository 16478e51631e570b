' The main menu's handlers open a modal child form for each button, label and menu item. Before
' opening it, many of them set shared module-level flags (flgExistingPO, vrVendorEditCall,
' vrPOEditCall and others), so the child form opens in new, edit or view mode. Several handlers
' reset their flag after ShowDialog returns, so later callers start at 0. Load fills the
' registration and preference tables, and the email handler later reads them by row 0. A free-text
' search runs three table adapters with one pattern and lists all their rows in one grid.
Namespace Inventory_Manager
Partial Public Class frmMenu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clears the shared flgExistingPO before opening the purchase order form. lblNewPO_Click and
    ''' PurchaseOrderToolStripMenuItem_Click set the same value through the same steps.
    ''' </summary>
    Private Sub cmdNewPO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        flgExistingPO = 0
        frmPurchaseOrder.ShowDialog()
    End Sub

    Private Sub cmdNewBuyer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmAddCustomers.ShowDialog()
    End Sub

    Private Sub cmdNewVendor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmAddVendor.ShowDialog()
    End Sub

    Private Sub cmdNewProduct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmAddProduct.ShowDialog()
    End Sub

    Private Sub cmdSalesHistory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmSalesHistoryByArt.ShowDialog()
    End Sub

    Private Sub cmdAmntRA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmPaymentReceived.ShowDialog()
    End Sub

    Private Sub cmdStockStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmStockBalances.ShowDialog()
    End Sub

    ''' <summary>
    ''' The one text box supplies both the invoice number and the PO number, so both print buttons
    ''' switch together. Any non-empty text enables them, including a single space.
    ''' </summary>
    Private Sub txtNoPOInv_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNoPOInv.TextChanged
        If Len(txtNoPOInv.Text) > 0 Then
            cmdPrintInv.Enabled = True
            cmdPrintPO.Enabled = True
        Else
            cmdPrintInv.Enabled = False
            cmdPrintPO.Enabled = False
        End If
    End Sub

    Private Sub cmdPrintInv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrintInv.Click
        ' The report form gets the number only through the shared vrInvNoReport, so it must be
        ' assigned before ShowDialog runs.
        vrInvNoReport = txtNoPOInv.Text
        frmRepinvoice.ShowDialog()
    End Sub

    Private Sub cmdPrintPO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrintPO.Click
        ' Same pattern as the invoice print, but through vrPONoReport for the PO report form.
        vrPONoReport = txtNoPOInv.Text
        frmRepPO.ShowDialog()
    End Sub

    Private Sub EnterProductKeyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnterProductKeyToolStripMenuItem.Click
        frmKeyEntry.ShowDialog()
    End Sub

    Private Sub ContactUsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContactUsToolStripMenuItem.Click
        frmAbout.ShowDialog()
    End Sub

    Private Sub SendUsEmailToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SendUsEmailToolStripMenuItem.Click

        ' Needs at least one row in both tblRegData and tblRegister, which frmMenu_Load fills.
        ' This handler has no row check of its own.
        vrKeyRegP11 = DsGetKeyREgDT.tblRegData.Rows.Item(0).Item("ProductKey")
        vrKeyInvPart21 = DsGetKeyP2.tblRegister.Rows.Item(0).Item("ProductKey")
        ' Builds the combined key from the first 21 characters of the registration key and the
        ' last 20 of the second key, up to 41 characters in all. A key shorter than its count is
        ' taken whole by Left or Right.
        vrKeyCombinedRegInv1 = Microsoft.VisualBasic.Left(vrKeyRegP11, 21) & Microsoft.VisualBasic.Right(vrKeyInvPart21, 20)
        vrNameG = DsGetKeyREgDT.tblRegData.Rows.Item(0).Item("Name")
        vrCityG = DsGetKeyREgDT.tblRegData.Rows.Item(0).Item("City")
        vrPHNoG = DsGetKeyREgDT.tblRegData.Rows.Item(0).Item("Phone")
        vrDtG = DsGetKeyREgDT.tblRegData.Rows.Item(0).Item("DateActivated")
        Dim vrCPUG As String = DsGetKeyREgDT.tblRegData.Rows.Item(0).Item("CPUID")
        ' The body shows activation date, name, phone, combined key and CPU ID in that order. The
        ' CPU ID value goes on its own line after its label.
        vrBodyG = "Inventory Manager Pro Key re-sent:" & vbNewLine & "Activated on:  " & vrDtG & vbNewLine & "By: " & vrNameG & vbNewLine & "Ph. # " & vrPHNoG & vbNewLine & "Product Key: " & vrKeyCombinedRegInv1 & vbNewLine & "CPU ID: " & vbNewLine & vrCPUG
        ' flgMailSent starts at 0, and each send routine sets it to 1 only after its Send call
        ' returns. If either of the two sends succeeds, the success box is shown; the failure box
        ' appears only when both fail.
        flgMailSent = 0
        SendMail()
        ' SendMail2 runs whatever SendMail's outcome, so a successful first send still produces a
        ' second message.
        SendMail2()
        If flgMailSent = 1 Then
            MsgBox("Mail Sent !", MsgBoxStyle.Information)
        Else
            MsgBox("Mail Sending Failed ! Please try again later.", MsgBoxStyle.Critical)
        End If

    End Sub

    ''' <summary>
    ''' Builds a fresh SmtpClient and MailMessage on each call and sends vrBodyG on port 587. Any
    ''' exception, from setup or from Send, is caught and discarded, so the only visible result is
    ''' whether flgMailSent became 1.
    ''' </summary>
    Private Sub SendMail()
        Try
            Dim client As New System.Net.Mail.SmtpClient
            Dim mail As New System.Net.Mail.MailMessage

            client.Credentials = New System.Net.NetworkCredential("registration.sender@mailhost.example", "<SMTP_PASSWORD>")
            client.Port = 587
            client.Host = "smtp.gmail.com"
            ' With EnableSsl on port 587, SmtpClient upgrades the connection with STARTTLS before
            ' it authenticates.
            client.EnableSsl = True

            mail.From = New System.Net.Mail.MailAddress("registration.sender@mailhost.example")
            mail.To.Add("registration.sender@mailhost.example")
            mail.CC.Add("info@vendorsoft.example")
            mail.Subject = "Inventory Manager Pro Key Sent Again "
            mail.Body = vrBodyG
            client.Send(mail)
            ' Reached only when Send returned without throwing, so the flag records a completed
            ' hand-off to the server.
            flgMailSent = 1
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Same steps as SendMail but with a different server, sender and recipients. EnableSsl is left
    ''' at its default of false here, so no STARTTLS upgrade is requested.
    ''' </summary>
    Private Sub SendMail2()
        Try
            Dim client As New System.Net.Mail.SmtpClient
            Dim mail As New System.Net.Mail.MailMessage

            client.Credentials = New System.Net.NetworkCredential("relay.user@tradingco.example", "<SMTP_PASSWORD>")
            client.Port = 587
            client.Host = "mail.tradingco.example"

            mail.From = New System.Net.Mail.MailAddress("relay.user@tradingco.example")
            mail.To.Add("info@vendorsoft.example")
            mail.CC.Add("vendorsoft.support@mailhost.example")
            mail.Subject = "Inventory Manager Pro Key Sent Again "
            mail.Body = vrBodyG
            client.Send(mail)
            ' Setting 1 again is harmless when SendMail already succeeded; the flag is only ever
            ' raised, never lowered, between the two calls.
            flgMailSent = 1
        Catch ex As Exception

        End Try
    End Sub

    Private Sub OpeningStockToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpeningStockToolStripMenuItem.Click
        frmOpeningStock.ShowDialog()
    End Sub

    Private Sub POBasedGoodsInToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles POBasedGoodsInToolStripMenuItem.Click
        frmGoodsIn.ShowDialog()
    End Sub

    Private Sub NonPOGoodsInToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NonPOGoodsInToolStripMenuItem.Click
        frmGoodsInNoPO.ShowDialog()
    End Sub

    Private Sub FullReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FullReportToolStripMenuItem.Click
        frmStockBalances.ShowDialog()
    End Sub

    Private Sub ByArticleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ByArticleToolStripMenuItem.Click
        frmStockByIndvArt.ShowDialog()
    End Sub

    Private Sub SalesPurchaseReturnToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalesPurchaseReturnToolStripMenuItem.Click
        frmReturns.ShowDialog()
    End Sub

    Private Sub LadingPriceCalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LadingPriceCalculatorToolStripMenuItem.Click
        frmLandingCost.ShowDialog()
    End Sub

    Private Sub BankStatementToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BankStatementToolStripMenuItem.Click
        frmBankStatement.ShowDialog()
    End Sub

    Private Sub MachinePartDetailToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MachinePartDetailToolStripMenuItem.Click
        frmMachinePartDetail.ShowDialog()
    End Sub

    Private Sub PartsTreeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PartsTreeToolStripMenuItem.Click
        frmPartsTree.ShowDialog()
    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
        ' Sets the vendor form to its 0 state before opening it. VendorToolStripMenuItem_Click
        ' does the same; VendorToolStripMenuItem1_Click uses 1 instead.
        vrVendorEditCall = 0
        frmAddVendor.ShowDialog()
    End Sub

    Private Sub lblNewPO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblNewPO.Click
        flgExistingPO = 0
        frmPurchaseOrder.ShowDialog()
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        frmGoodsIn.ShowDialog()
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        frmGoodsInNoPO.ShowDialog()
    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        ' Puts the customer form in its 0 state, as ClientToolStripMenuItem_Click does.
        ' BuyersToolStripMenuItem1_Click uses 1 and restores 0 afterwards.
        vrCustomerEditCall = 0
        frmAddCustomers.ShowDialog()
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        ' Clears flgExistingInv before opening the invoice form, matching
        ' InvoiceToolStripMenuItem_Click.
        flgExistingInv = 0
        frmInvoices.ShowDialog()
    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        frmSalesHistoryByArt.ShowDialog()
    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click
        ' Show is modeless, so this handler returns at once and cannot reset vrCallForSalesReport
        ' afterwards. The invoice view and edit handlers clear it themselves before they open the
        ' same criteria form.
        vrCallForSalesReport = 1
        frmInvoiceCriteria.Show()
    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
        frmStockBalances.ShowDialog()
    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click
        frmStockByIndvArt.ShowDialog()
    End Sub

    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click
        frmRepAmntRA.ShowDialog()
    End Sub

    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click
        frmPaymentReceived.ShowDialog()
    End Sub

    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.Click
        frmBankStatement.ShowDialog()
    End Sub

    Private Sub AmountPayableToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AmountPayableToolStripMenuItem.Click
        frmPayables.ShowDialog()
    End Sub

    Private Sub PayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PayToolStripMenuItem.Click
        frmPaymentsMade.ShowDialog()
    End Sub

    Private Sub cmdSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSearch.Click
        Dim vrRowNo As Integer = 0
        Dim vrTotalRows As Integer
        Dim vrCountFrmArt As Integer
        Dim vrCountFromPO As Integer = 0
        vrCountFrmArt = 0
        Dim vrCountFromInv As Integer = 0
        Dim vrListItemSearch As String
        ' Wraps the search text in % wildcards, so "bolt" becomes "%bolt%". The same pattern goes
        ' to each of the three adapters as its only parameter.
        vrListItemSearch = "%" & txtFind.Text & "%"
        ' Old results are removed before RowCount is set, so a shorter result set leaves no stale
        ' rows below the new ones.
        dgvFindResults.Rows.Clear()
        taFindByPODesc.Fill(DsFindByPODesc.tblArticles, vrListItemSearch)
        taFindByInvDesc.Fill(DsFindByInvDesc.tblArticles, vrListItemSearch)
        taFindByPID.Fill(DsFindByPID.tblArticles, vrListItemSearch)
        ' The three result counts are simply added, with no removal of duplicates. A product
        ' matched by two adapters appears twice. For example, 2, 3 and 1 matching rows give a
        ' 6-row grid.
        vrTotalRows = DsFindByPODesc.tblArticles.Rows.Count + DsFindByInvDesc.tblArticles.Rows.Count + DsFindByPID.tblArticles.Rows.Count
        If vrTotalRows = 0 Then
            MsgBox("Record not found !", MsgBoxStyle.Critical)
        Else
            ' Sizing the grid up front means row indices 0 to total−1 exist before the loops write
            ' to them. vrRowNo is shared by all three loops, so each loop carries on where the
            ' previous one stopped.
            dgvFindResults.RowCount = vrTotalRows
            dgvFindResults.Visible = True
            Label16.Visible = True
            ' Rows are written in a fixed order: product-ID matches first, then
            ' invoice-description matches, then PO-description matches. Each loop walks its own
            ' table with its own counter from 0.
            If DsFindByPID.tblArticles.Rows.Count > 0 Then
                Do While DsFindByPID.tblArticles.Rows.Count > vrCountFromPO
                    ' Columns 0 to 6 take ProductCode, ProdBrand, InvDesc, CostPrice, SalesPrice,
                    ' CurrentStock and StorageLocation in that order; all three loops use the same
                    ' layout.
                    dgvFindResults.Item(0, vrRowNo).Value = DsFindByPID.tblArticles.Rows(vrCountFromPO).Item("ProductCode")
                    dgvFindResults.Item(1, vrRowNo).Value = DsFindByPID.tblArticles.Rows(vrCountFromPO).Item("ProdBrand")
                    dgvFindResults.Item(2, vrRowNo).Value = DsFindByPID.tblArticles.Rows(vrCountFromPO).Item("InvDesc")
                    dgvFindResults.Item(3, vrRowNo).Value = DsFindByPID.tblArticles.Rows(vrCountFromPO).Item("CostPrice")
                    dgvFindResults.Item(4, vrRowNo).Value = DsFindByPID.tblArticles.Rows(vrCountFromPO).Item("SalesPrice")
                    dgvFindResults.Item(5, vrRowNo).Value = DsFindByPID.tblArticles.Rows(vrCountFromPO).Item("CurrentStock")
                    dgvFindResults.Item(6, vrRowNo).Value = DsFindByPID.tblArticles.Rows(vrCountFromPO).Item("StorageLocation")
                    vrRowNo = vrRowNo + 1
                    vrCountFromPO = vrCountFromPO + 1
                Loop
            End If
            If DsFindByInvDesc.tblArticles.Rows.Count > 0 Then
                Do While DsFindByInvDesc.tblArticles.Rows.Count > vrCountFrmArt
                    dgvFindResults.Item(0, vrRowNo).Value = DsFindByInvDesc.tblArticles.Rows(vrCountFrmArt).Item("ProductCode")
                    dgvFindResults.Item(1, vrRowNo).Value = DsFindByInvDesc.tblArticles.Rows(vrCountFrmArt).Item("ProdBrand")
                    dgvFindResults.Item(2, vrRowNo).Value = DsFindByInvDesc.tblArticles.Rows(vrCountFrmArt).Item("InvDesc")
                    dgvFindResults.Item(3, vrRowNo).Value = DsFindByInvDesc.tblArticles.Rows(vrCountFrmArt).Item("CostPrice")
                    dgvFindResults.Item(4, vrRowNo).Value = DsFindByInvDesc.tblArticles.Rows(vrCountFrmArt).Item("SalesPrice")
                    dgvFindResults.Item(5, vrRowNo).Value = DsFindByInvDesc.tblArticles.Rows(vrCountFrmArt).Item("CurrentStock")
                    dgvFindResults.Item(6, vrRowNo).Value = DsFindByInvDesc.tblArticles.Rows(vrCountFrmArt).Item("StorageLocation")
                    vrCountFrmArt = vrCountFrmArt + 1
                    vrRowNo = vrRowNo + 1
                Loop
            End If
            If DsFindByPODesc.tblArticles.Rows.Count > 0 Then
                Do While DsFindByPODesc.tblArticles.Rows.Count > vrCountFromInv
                    dgvFindResults.Item(0, vrRowNo).Value = DsFindByPODesc.tblArticles.Rows(vrCountFromInv).Item("ProductCode")
                    dgvFindResults.Item(1, vrRowNo).Value = DsFindByPODesc.tblArticles.Rows(vrCountFromInv).Item("ProdBrand")
                    dgvFindResults.Item(2, vrRowNo).Value = DsFindByPODesc.tblArticles.Rows(vrCountFromInv).Item("InvDesc")
                    dgvFindResults.Item(3, vrRowNo).Value = DsFindByPODesc.tblArticles.Rows(vrCountFromInv).Item("CostPrice")
                    dgvFindResults.Item(4, vrRowNo).Value = DsFindByPODesc.tblArticles.Rows(vrCountFromInv).Item("SalesPrice")
                    dgvFindResults.Item(5, vrRowNo).Value = DsFindByPODesc.tblArticles.Rows(vrCountFromInv).Item("CurrentStock")
                    dgvFindResults.Item(6, vrRowNo).Value = DsFindByPODesc.tblArticles.Rows(vrCountFromInv).Item("StorageLocation")
                    vrCountFromInv = vrCountFromInv + 1
                    vrRowNo = vrRowNo + 1
                Loop
            End If
            ' Clearing the box raises txtFind_TextChanged, which disables cmdSearch and drops the
            ' accept button. This happens only on a hit; when nothing is found, the typed text
            ' stays for editing.
            txtFind.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Makes Enter run the search only while there is text to search for. An empty box leaves no
    ''' default button and a disabled Search.
    ''' </summary>
    Private Sub txtFind_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFind.TextChanged
        If Len(txtFind.Text) > 0 Then
            cmdSearch.Enabled = True
            Me.AcceptButton = cmdSearch
        Else
            Me.AcceptButton = Nothing
            cmdSearch.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Only hides the results. The rows stay in the grid until the next search clears them.
    ''' </summary>
    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click
        dgvFindResults.Visible = False
        Label16.Visible = False
    End Sub

    Private Sub SynchronizedAccountToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SynchronizedAccountToolStripMenuItem.Click
        frmViewSynchAccount.ShowDialog()
    End Sub

    Private Sub BillingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BillingToolStripMenuItem.Click
        frmInvoiceRetail.ShowDialog()
    End Sub

    Private Sub TrackOldBillToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackOldBillToolStripMenuItem.Click
        ' Whatever InputBox returns is stored and the form opens unconditionally. On Cancel, VB's
        ' InputBox returns an empty string, and that value is passed on too.
        vrInvNoRetail = InputBox("Enter Invoice No.")
        frmInvoiceRetailView.ShowDialog()
    End Sub

    Private Sub frmMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' "Email Registration Info" reads row 0 of tblRegData and tblRegister, and the invoice and
        ' stock forms read the currency from vrCurncy.
        Try
            ' The password segment must be appended to each adapter's connection string before its
            ' first Fill, which opens the connection with that string.
            taGetKeyREgDT.Connection.ConnectionString = taGetKeyREgDT.Connection.ConnectionString & ";Password=<DB_PASSWORD>"
            taGetKeyREgDT.Fill(DsGetKeyREgDT.tblRegData)
            taGetKeyP2.Connection.ConnectionString = taGetKeyP2.Connection.ConnectionString & ";Password=<DB_PASSWORD>"
            taGetKeyP2.Fill(DsGetKeyP2.tblRegister)
        Catch ex As Exception
        End Try
        ' Kept in its own Try, so the currency still loads when the registration fills above fail.
        Try
            taGetUniversalInfo.Fill(DsGetUniversalInfo.tblPreferences)
            ' With no preference row, Rows(0) throws, the exception is caught, and vrCurncy keeps
            ' whatever value it held before.
            vrCurncy = DsGetUniversalInfo.tblPreferences.Rows(0).Item("Currency")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        ' Opens its submenu only.
    End Sub

    Private Sub GoodsInSheetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoodsInSheetToolStripMenuItem.Click
        ' Opens its submenu only.
    End Sub

    Private Sub StockStatusToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StockStatusToolStripMenuItem.Click
        ' Opens its submenu only.
    End Sub

    Private Sub ItmeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItmeToolStripMenuItem.Click
        ' Clears vrCallForEditProductID before opening the product form.
        ' ProductsToolStripMenuItem1_Click raises it to 1 for its own call.
        vrCallForEditProductID = 0
        frmAddProduct.ShowDialog()
    End Sub

    Private Sub VendorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendorToolStripMenuItem.Click
        vrVendorEditCall = 0
        frmAddVendor.ShowDialog()
    End Sub

    Private Sub ClientToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientToolStripMenuItem.Click
        vrCustomerEditCall = 0
        frmAddCustomers.ShowDialog()
    End Sub

    Private Sub PurchaseOrderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurchaseOrderToolStripMenuItem.Click
        flgExistingPO = 0
        frmPurchaseOrder.ShowDialog()
    End Sub

    Private Sub InvoiceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InvoiceToolStripMenuItem.Click
        flgExistingInv = 0
        frmInvoices.ShowDialog()
    End Sub

    Private Sub ProductsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProductsToolStripMenuItem1.Click
        ' The flag is 1 only while the modal dialog is open. ShowDialog blocks, so the reset below
        ' runs after the form closes. The from-PO and from-invoice flags are cleared so values
        ' left by other callers are not seen.
        vrCallForEditProductID = 1
        vrCallComesFromPO = 0
        vrCallComesFromInvoice = 0
        frmViewArticles.ShowDialog()
        vrCallForEditProductID = 0
    End Sub

    Private Sub VendorToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendorToolStripMenuItem1.Click
        ' Vendor list in its edit state: 1 during the dialog, back to 0 afterwards, with the
        ' from-PO flag cleared first.
        vrVendorEditCall = 1
        vrCallComesFromPO = 0
        frmViewVendors.ShowDialog()
        vrVendorEditCall = 0
    End Sub

    Private Sub BuyersToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuyersToolStripMenuItem1.Click
        ' Customer list in its edit state, with the same set-then-restore pattern. Both
        ' caller-origin flags are cleared before the dialog.
        vrCustomerEditCall = 1
        vrCallComesFromInvoice = 0
        vrCallComesFromPO = 0
        frmViewCustomers.ShowDialog()
        vrCustomerEditCall = 0
    End Sub

    Private Sub PurchaseOrderToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurchaseOrderToolStripMenuItem1.Click
        ' Exactly one of vrPOEditCall and vrPOViewCall is 1 while the criteria form is open, and
        ' both are 0 once it closes. PurchaseOrdersToolStripMenuItem_Click is the view
        ' counterpart.
        vrPOEditCall = 1
        vrPOViewCall = 0
        frmCriteriaPO.ShowDialog()
        vrPOEditCall = 0
    End Sub

    Private Sub InvoiceToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InvoiceToolStripMenuItem1.Click
        ' Invoice criteria in edit state. This also clears the sales-report flag that
        ' Label11_Click may have left at 1, then resets vrInvEditCall after the dialog.
        vrInvEditCall = 1
        vrInvViewCall = 0
        vrCallForSalesReport = 0
        frmInvoiceCriteria.ShowDialog()
        vrInvEditCall = 0
    End Sub

    Private Sub ProductsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProductsToolStripMenuItem.Click
        ' Opens the product list with vrCallFromView at 1 and the edit flag at 0, unlike the edit
        ' path, which raises vrCallForEditProductID. vrCallFromView returns to 0 after the dialog
        ' closes.
        vrCallForEditProductID = 0
        vrCallComesFromPO = 0
        vrCallComesFromInvoice = 0
        vrCallFromView = 1
        frmViewArticles.ShowDialog()
        vrCallFromView = 0
    End Sub

    Private Sub VendorsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendorsToolStripMenuItem.Click
        ' Opens the vendor list in its 0 state. No reset is needed afterwards because nothing was
        ' raised.
        vrVendorEditCall = 0
        vrCallComesFromPO = 0
        frmViewVendors.ShowDialog()
    End Sub

    Private Sub BuyersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuyersToolStripMenuItem.Click
        ' Opens the customer list with all three related flags at 0, the counterpart of the edit
        ' path in BuyersToolStripMenuItem1_Click.
        vrCustomerEditCall = 0
        vrCallComesFromPO = 0
        vrCallComesFromInvoice = 0
        frmViewCustomers.ShowDialog()
    End Sub

    Private Sub PurchaseOrdersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurchaseOrdersToolStripMenuItem.Click
        ' View counterpart of PurchaseOrderToolStripMenuItem1_Click: the view flag is raised for
        ' the dialog and lowered after it.
        vrPOViewCall = 1
        vrPOEditCall = 0
        frmCriteriaPO.ShowDialog()
        vrPOViewCall = 0
    End Sub

    Private Sub InvoicesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InvoicesToolStripMenuItem.Click
        ' "View Sales Report" leaves vrCallForSalesReport at 1, which would open the criteria form
        ' as a sales report.
        vrCallForSalesReport = 0
        ' Exactly one of the view and edit flags is 1 while the criteria form is open.
        vrInvViewCall = 1
        vrInvEditCall = 0
        frmInvoiceCriteria.ShowDialog()
        vrInvViewCall = 0
    End Sub

    Private Sub ProductHistorySalesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProductHistorySalesToolStripMenuItem.Click
        frmSalesHistoryByArt.ShowDialog()
    End Sub

    Private Sub ProductHistoryPurcahasingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProductHistoryPurcahasingToolStripMenuItem.Click
        frmProductHistoryByPO.ShowDialog()
    End Sub

    Private Sub AmountReceivableToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AmountReceivableToolStripMenuItem.Click
        frmRepAmntRA.ShowDialog()
    End Sub

    Private Sub BackupDataFilesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackupDataFilesToolStripMenuItem.Click
        frmBackUpDate.ShowDialog()
    End Sub

    Private Sub RetrieveDataFromBackupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RetrieveDataFromBackupToolStripMenuItem.Click
        frmResroteData.ShowDialog()
    End Sub

    Private Sub WindowsCalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WindowsCalculatorToolStripMenuItem.Click
        ' Process.Start resolves calc.exe through the system search path and does not wait for it
        ' to exit.
        Process.Start("calc.exe")
    End Sub

    Private Sub PreferncesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreferncesToolStripMenuItem.Click
        frmPreferences.ShowDialog()
    End Sub

    Private Sub ChangePasswordToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangePasswordToolStripMenuItem.Click
        frmChangePWD.ShowDialog()
    End Sub

    Private Sub AddNewUserToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNewUserToolStripMenuItem.Click
        frmAddUsers.ShowDialog()
    End Sub

    Private Sub DeleteUserToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteUserToolStripMenuItem.Click
        frmDeleteUser.ShowDialog()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' The menu runs inside the modal chain of the start forms, where Application.Exit does not
        ' end the process under Mono.
        End
    End Sub
End Class
End Namespace
