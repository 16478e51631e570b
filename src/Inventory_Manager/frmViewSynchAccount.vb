Namespace Inventory_Manager
''' <summary>
''' Synchronized account of one party: what it owes on its invoices (tblInvPayments) beside what
''' is owed to it on its purchase orders (tblPaymentsMade under the same ID), with the net of both.
''' Print writes the lines to tblSyncAccount for frmPrintSyncAccount.
''' </summary>
Public Class frmViewSynchAccount
    ''' <summary>
    ''' d is the row counter shared by Load and Loader, and each loop resets it to 0 first.
    ''' vrTotalRA and vrTotalPA keep the sums from the latest Loader run; cmdPrint_Click reads them
    ''' again, so the printed net matches the grid on screen.
    ''' </summary>
    Dim d As Integer = 0, vrTotalRA, vrTotalPA As Double

    Private Sub frmViewSynchAccount_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Every customer ID returned by the sync query goes into the account list. Picking one
        ' runs Loader, with that ID as cmbAccount.Text.
        taGetCustomersSync.Fill(DsGetCustomersSync.tblCustomer)
        d = 0
        Do Until DsGetCustomersSync.tblCustomer.Rows.Count = d
            cmbAccount.Items.Add(DsGetCustomersSync.tblCustomer.Rows(d).Item("CustomerID"))
            d = d + 1
        Loop
    End Sub

    Private Sub cmbAccount_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAccount.SelectedIndexChanged
        Loader()
    End Sub

    ''' <summary>
    ''' One line per invoice and per PO. A balance is the value less everything received or paid
    ''' against it, so 500 with receipts of 100 and 150 leaves 250.
    ''' </summary>
    Private Sub Loader()
        Dim vrInvNo As New List(Of String), vrInvDate As New List(Of Object), vrInvValue As New List(Of Double), vrInvBal As New List(Of Double)
        Dim vrPONo As New List(Of String), vrPODate As New List(Of Object), vrPOValue As New List(Of Double), vrPOBal As New List(Of Double)
        Dim k As Integer

        taGotPaidSync.Fill(DsGotPaidSync.tblInvPayments, cmbAccount.Text)
        d = 0
        Do Until DsGotPaidSync.tblInvPayments.Rows.Count = d
            With DsGotPaidSync.tblInvPayments.Rows(d)
                ' The query gives one row per receipt, so an invoice can appear several times.
                ' IndexOf finds its earlier entry so the receipt comes off the same balance, and
                ' only the first row of an invoice sets its date and value.
                k = vrInvNo.IndexOf(.Item("InvNo") & "")
                If k = -1 Then
                    vrInvNo.Add(.Item("InvNo") & "")
                    vrInvDate.Add(.Item("InvDate"))
                    ' The & "" turns a null field into text before Val, so a missing amount counts
                    ' as 0 instead of failing.
                    vrInvValue.Add(Val(.Item("InvValue") & ""))
                    vrInvBal.Add(Val(.Item("InvValue") & ""))
                    k = vrInvNo.Count - 1
                End If
                vrInvBal(k) = vrInvBal(k) - Val(.Item("Rec") & "")
            End With
            d = d + 1
        Loop

        taPaymentsMadeSync.Fill(DsPaymentsMadeSync.tblPaymentsMade, cmbAccount.Text)
        d = 0
        Do Until DsPaymentsMadeSync.tblPaymentsMade.Rows.Count = d
            With DsPaymentsMadeSync.tblPaymentsMade.Rows(d)
                ' POs are grouped the same way by RefNo, and each Paid row lowers that PO's
                ' balance.
                k = vrPONo.IndexOf(.Item("RefNo") & "")
                If k = -1 Then
                    vrPONo.Add(.Item("RefNo") & "")
                    vrPODate.Add(.Item("RefDate"))
                    vrPOValue.Add(Val(.Item("TotalValue") & ""))
                    vrPOBal.Add(Val(.Item("TotalValue") & ""))
                    k = vrPONo.Count - 1
                End If
                vrPOBal(k) = vrPOBal(k) - Val(.Item("Paid") & "")
            End With
            d = d + 1
        Loop

        vrTotalRA = 0 : vrTotalPA = 0
        ' The grid is emptied first so no cells from the previous account remain. The new row
        ' count is the longer list: with 3 invoices and 1 PO, rows 1 and 2 leave their PO columns
        ' blank.
        dgvSync.RowCount = 0
        dgvSync.RowCount = Math.Max(vrInvNo.Count, vrPONo.Count)
        d = 0
        ' Row d pairs the d-th invoice with the d-th PO by position only; nothing links the two.
        Do Until dgvSync.RowCount = d
            If d < vrInvNo.Count Then
                dgvSync.Item(0, d).Value = vrInvNo(d)
                ' If the value is not a valid date, the cell stays empty instead of raising an
                ' error.
                If IsDate(vrInvDate(d)) Then dgvSync.Item(1, d).Value = Format(CDate(vrInvDate(d)), "dd-MMM-yyyy")
                dgvSync.Item(2, d).Value = Format(vrInvValue(d), "######0.00")
                dgvSync.Item(3, d).Value = Format(vrInvBal(d), "######0.00")
                ' The totals add balances, not values. Invoice balances 250 and 100 with one PO
                ' balance of 400 give receivable 350, payable 400 and net -50.
                vrTotalRA = vrTotalRA + vrInvBal(d)
            End If
            If d < vrPONo.Count Then
                dgvSync.Item(4, d).Value = vrPONo(d)
                If IsDate(vrPODate(d)) Then dgvSync.Item(5, d).Value = Format(CDate(vrPODate(d)), "dd-MMM-yyyy")
                dgvSync.Item(6, d).Value = Format(vrPOValue(d), "######0.00")
                dgvSync.Item(7, d).Value = Format(vrPOBal(d), "######0.00")
                vrTotalPA = vrTotalPA + vrPOBal(d)
            End If
            d = d + 1
        Loop
        lblRA.Text = "Receivable: " & Format(vrTotalRA, "######0.00")
        lblPA.Text = "Payable: " & Format(vrTotalPA, "######0.00")
        ' Positive: the party owes us on balance; negative: we owe the party.
        lblFinal.Text = "Net Balance: " & Format(vrTotalRA - vrTotalPA, "######0.00")
        ' Print stays disabled unless the account has at least one invoice or PO.
        cmdPrint.Enabled = (dgvSync.RowCount > 0)
        If dgvSync.RowCount = 0 Then
            MsgBox("Record not found for " & cmbAccount.Text & "!", MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Dim i As Integer = 0
        ' The report table is filled and every row is marked deleted. Right after Fill the rows
        ' are unchanged, so Delete only marks them, and Rows.Count stays constant for the loop.
        ' Update then removes them from the database, leaving room for this account's lines alone.
        taRepSyncAcc.Fill(DsRepSyncAcc.tblSyncAccount)
        While DsRepSyncAcc.tblSyncAccount.Rows.Count > i
            DsRepSyncAcc.tblSyncAccount.Rows(i).Delete()
            i = i + 1
        End While
        taRepSyncAcc.Update(DsRepSyncAcc.tblSyncAccount)
        i = 0
        While dgvSync.RowCount > i
            Dim vrDated, vrPODated As Global.System.Nullable(Of Date)
            ' Dates go from the displayed dd-MMM-yyyy text back to Date through CDate, which reads
            ' them in the current culture.
            If IsDate(dgvSync.Item(1, i).Value) Then vrDated = CDate(dgvSync.Item(1, i).Value)
            If IsDate(dgvSync.Item(5, i).Value) Then vrPODated = CDate(dgvSync.Item(5, i).Value)
            ' The net balance and account are written on every row, so the report can take them
            ' from any line.
            taRepSyncAcc.Insert(dgvSync.Item(0, i).Value, vrDated, dgvSync.Item(2, i).Value, dgvSync.Item(3, i).Value, dgvSync.Item(4, i).Value, vrPODated, dgvSync.Item(6, i).Value, dgvSync.Item(7, i).Value, Format(vrTotalRA - vrTotalPA, "######0.00"), cmbAccount.Text)
            i = i + 1
        End While
        ' The dialog opens only after all inserts, so it reads the finished table.
        frmPrintSyncAccount.ShowDialog()
    End Sub
End Class
End Namespace
