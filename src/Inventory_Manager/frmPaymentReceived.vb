Namespace Inventory_Manager
''' <summary>
''' Records a payment received against an invoice: a tblInvPayments row, the invoice summary's
''' AmntRec, Balance and Status ("Closed" once nothing is owed) and the buyer's BalanceLimit given
''' back. Opened from the menu, from frmRepAmntRA (vrInvPaymentLoadCall = 1) and from
''' frmViewInvoices (vrCallFromInvPaymentView = 1), both with vrInvNoForPaymentRec.
''' </summary>
Public Class frmPaymentReceived
    ''' <summary>
    ''' d is the one loop counter shared by every fill loop here. vrCustIDPay stays empty until
    ''' LoadInvoice finds the invoice, and cmdSave_Click will not save while it is empty. vrCrn
    ''' holds the invoice currency for the labels and the payment row.
    ''' </summary>
    Dim d As Integer = 0, vrCustIDPay As String = "", vrCrn As String = ""

    Private Sub frmPaymentReceived_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        taFillCustCombo.Fill(DsFillCustCombo.tblCustomer)
        ' "Cash Sales" is added before the loop, so it always sits at index 0, ahead of the
        ' CustomerID entries.
        cmbBName.Items.Add("Cash Sales")
        d = 0
        Do Until DsFillCustCombo.tblCustomer.Rows.Count = d
            cmbBName.Items.Add(DsFillCustCombo.tblCustomer.Rows(d).Item("CustomerID"))
            d = d + 1
        Loop

        ' Bank entries read "Name / ACNo", as frmBankStatement looks them up.
        Try
            ' If the bank table cannot be read, the empty Catch below still lets the form open,
            ' with whatever bank entries were added before the failure.
            TblBanksTableAdapter.Fill(DbMasterDataSet7.tblBanks)
            d = 0
            Do Until DbMasterDataSet7.tblBanks.Rows.Count = d
                cmbBank.Items.Add(DbMasterDataSet7.tblBanks.Rows(d).Item("Name") & " / " & DbMasterDataSet7.tblBanks.Rows(d).Item("ACNo"))
                d = d + 1
            Loop
        Catch ex As Exception
        End Try

        dpkRecDate.Value = Today.Date
        ' The mode starts on its first entry, so a payment has a mode even when the user never
        ' touches the list.
        cmbMode.SelectedIndex = 0
        ' Called for one invoice: it is loaded at once and the pickers are locked.
        If vrInvPaymentLoadCall = 1 Or vrCallFromInvPaymentView = 1 Then
            cmbBName.Enabled = False
            cmbInvNo.Enabled = False
            LoadInvoice(vrInvNoForPaymentRec)
        End If
    End Sub

    Private Sub cmbBName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBName.SelectedIndexChanged
        ' The previous buyer's invoices are cleared first. The buyer text is passed to the fill.
        ' Appending "" turns a null Status into empty text, so such an invoice counts as open and
        ' is listed.
        cmbInvNo.Items.Clear()
        taGetPaidData.Fill(DsGetPaidData.tblInvSummary, cmbBName.Text)
        d = 0
        Do Until DsGetPaidData.tblInvSummary.Rows.Count = d
            If Not DsGetPaidData.tblInvSummary.Rows(d).Item("Status") & "" = "Closed" Then
                cmbInvNo.Items.Add(DsGetPaidData.tblInvSummary.Rows(d).Item("InvNo"))
            End If
            d = d + 1
        Loop
        ' The warning also shows for a buyer with no invoices at all.
        If cmbInvNo.Items.Count = 0 Then
            MsgBox("No open invoice for the given buyer!", MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub cmbInvNo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbInvNo.SelectedIndexChanged
        LoadInvoice(cmbInvNo.Text)
    End Sub

    Private Sub LoadInvoice(ByVal vrInvNo As String)
        ' Cleared first so that a failed lookup leaves Save blocked rather than paying against the
        ' buyer of the previously loaded invoice.
        vrCustIDPay = ""
        taGetDataToGrid.Fill(DsGetDataToGrid.tblInvSummary, vrInvNo)
        If DsGetDataToGrid.tblInvSummary.Rows.Count > 0 Then
            With DsGetDataToGrid.tblInvSummary.Rows(0)
                ' The shared invoice number is overwritten with the one actually found, whether it
                ' came from the caller or from the combo. cmdSave_Click saves against that number.
                vrInvNoForPaymentRec = vrInvNo
                vrCustIDPay = .Item("CustomerID") & ""
                vrCrn = .Item("Currency") & ""
                lblInvoice.Text = "Invoice No. " & vrInvNo & "   Buyer: " & vrCustIDPay & "   Status: " & .Item("Status")
                ' Val of an empty or null field gives 0, so a missing figure shows as 0.00 instead
                ' of raising an error.
                lblTotalValue.Text = "Invoice Value: " & vrCrn & "  " & Format(Val(.Item("TotalValue") & ""), "######0.00")
                lblAmntRec.Text = "Received: " & vrCrn & "  " & Format(Val(.Item("AmntRec") & ""), "######0.00")
                lblBalance.Text = "Balance Due: " & vrCrn & "  " & Format(Val(.Item("Balance") & ""), "######0.00")
            End With
            txtAmount.Focus()
        Else
            MsgBox("Record for given Invoice No. not found!", MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Dim vrRecNow, vrBalNow As Double
        Dim dr As DataRow
        If Len(vrCustIDPay) = 0 Then
            MsgBox("Please select the invoice first!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If Not IsNumeric(txtAmount.Text) OrElse Val(txtAmount.Text) <= 0 Then
            MsgBox("Please enter the amount received!", MsgBoxStyle.Critical)
            txtAmount.Focus()
            Exit Sub
        End If
        vrRecNow = Val(txtAmount.Text)
        ' Row 0 is the invoice summary that LoadInvoice filled. The vrCustIDPay check above
        ' ensures it was found.
        dr = DsGetDataToGrid.tblInvSummary.Rows(0)
        ' Example: a balance of 250 and a payment of 100 give 150, written to both the payment row
        ' and the summary. A payment of 300 gives -50.
        vrBalNow = Val(dr.Item("Balance") & "") - vrRecNow

        'Payment record
        taPaymentRec.Insert(vrInvNoForPaymentRec, dr.Item("TotalValue") & "", vrCrn, CStr(vrRecNow), CStr(vrBalNow), txtRecBy.Text, CDate(dr.Item("InvDate")), vrCustIDPay, dpkRecDate.Value.Date, cmbMode.Text, cmbBank.Text)

        'Invoice summary: received and balance; nothing left to pay closes it
        dr.BeginEdit()
        ' AmntRec accumulates while Balance is replaced. A balance at or below zero sets Status to
        ' "Closed"; otherwise Status is left as it was.
        dr.Item("AmntRec") = CStr(Val(dr.Item("AmntRec") & "") + vrRecNow)
        dr.Item("Balance") = CStr(vrBalNow)
        If vrBalNow <= 0 Then
            dr.Item("Status") = "Closed"
        End If
        dr.EndEdit()
        taGetDataToGrid.Update(DsGetDataToGrid.tblInvSummary)

        'The paid amount is available to the buyer again
        taUPDCreditLimit.Fill(DsUPDCreditLimit.tblCustomer, vrCustIDPay)
        If DsUPDCreditLimit.tblCustomer.Rows.Count > 0 Then
            dr = DsUPDCreditLimit.tblCustomer.Rows(0)
            dr.BeginEdit()
            dr.Item("BalanceLimit") = CStr(Val(dr.Item("BalanceLimit") & "") + vrRecNow)
            dr.EndEdit()
            taUPDCreditLimit.Update(DsUPDCreditLimit.tblCustomer)
        End If

        MsgBox("Payment of " & vrCrn & " " & Format(vrRecNow, "######0.00") & " received against Invoice No. " & vrInvNoForPaymentRec, MsgBoxStyle.Information)
        ' The form closes after one payment, so each further payment starts from a fresh opening.
        Me.Close()
        Me.Dispose()
    End Sub
End Class
End Namespace
