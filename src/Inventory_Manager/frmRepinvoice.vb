' Shows the report for one invoice, but only on the computer whose processor ID matches the one
' stored in tblRegData. Load compares the two IDs, then loads the invoice chosen by vrInvNoReport.
' It sums the customer's summary balances into vrPrevBalance and vrTotalPA and reads company
' details from tblPreferences. All of these go to the local report as parameters before it is
' refreshed, and any failure in the report stage shows a message and closes the form.
Imports Microsoft.Reporting.WinForms
Imports System.Management
Imports System.Drawing.Printing

Namespace Inventory_Manager
Public Class frmRepinvoice
    ''' <summary>
    ''' These hold the company details and notes copied from the first row of their tables, while
    ''' vrProcIDToCompareInv holds the stored processor ID.
    ''' </summary>
    Dim vrCoName, vrAddress1, vrAddress2, vrAddress3, vrPhoneNo, vrEmail, vrLogoName, vrNotesAtBottom, vrProcIDToCompareInv As String

    Private Sub frmRepinvoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The password is appended before the first Fill, because that Fill opens the connection
        ' with this string.
        taGetCPUInfoID.Connection.ConnectionString = taGetCPUInfoID.Connection.ConnectionString & ";" & "Password=YOUR_DB_PASSWORD"
        Me.taGetCPUInfoID.Fill(Me.DsGetCPUInfoID.tblRegData)
        ' An empty tblRegData throws here, outside the Try, so the exception leaves Load.
        vrProcIDToCompareInv = DsGetCPUInfoID.tblRegData.Rows(0).Item("CPUID")
        Dim processId As String = String.Empty
        Dim q As SelectQuery = New SelectQuery("Win32_processor")
        Dim search As ManagementObjectSearcher = New ManagementObjectSearcher(q)
        Dim info As ManagementObject
        ' With several processors, processId ends up as the last one's ID. With none it stays
        ' empty and the comparison below fails.
        For Each info In search.Get()
            processId = info("processorId").ToString
        Next
        ' UCase on both sides makes the comparison case-insensitive.
        If UCase(vrProcIDToCompareInv) <> UCase(processId) Then
            MsgBox("This action is allowed on main computer only", MsgBoxStyle.Critical)
            ' Closed, not disposed, while loading: under Mono disposing here throws in the caller.
            Me.Close()
            Exit Sub
        End If
        Try
            Dim vrCusIDToFindBalance As String
            Dim vrCntr As Integer
            Me.tblInvoicesTableAdapter.Fill(Me.DsRepInvoiceView.tblInvoices, vrInvNoReport)
            ' With no invoice rows, this indexing throws IndexOutOfRangeException, which the Catch
            ' reports as not found.
            vrCusIDToFindBalance = DsRepInvoiceView.tblInvoices.Rows(0).Item("CustomerID")
            '======================FIND BALANCE OF CUS======================
            Me.taGetBalance.Fill(Me.DsGetBalance.tblCustomer, vrCusIDToFindBalance)

            Me.taGetBalFromInvSumm.Fill(Me.DsGetBalFromInvSumm.tblInvSummary, vrCusIDToFindBalance)

            vrCntr = 0
            ' The balance is reset to 0 before summing so that repeated loads do not accumulate
            ' onto an old value.
            vrPrevBalance = 0
            If DsGetBalFromInvSumm.tblInvSummary.Rows.Count > 0 Then

                While DsGetBalFromInvSumm.tblInvSummary.Rows.Count > vrCntr
                    vrPrevBalance = Val(vrPrevBalance) + DsGetBalFromInvSumm.tblInvSummary.Rows(vrCntr).Item("Balance")
                    vrCntr = vrCntr + 1
                End While
                ' Subtracting this invoice's grand total leaves the balance before it. For
                ' example, balances of 100 and 250 with a grand total of 150 give 200, and the
                ' total payable below becomes 200 + 150 = 350. With no summary rows the balance
                ' stays 0 and the total payable equals the grand total.
                vrPrevBalance = vrPrevBalance - Val(DsRepInvoiceView.tblInvoices.Rows(0).Item("GrandTotal"))
            End If
            vrTotalPA = Val(vrPrevBalance) + Val(DsRepInvoiceView.tblInvoices.Rows(0).Item("GrandTotal"))

            Me.taGetCompanyInfoInv.Fill(Me.DsGetCompanyInfoInv.tblPreferences)
            ' This refills tblInvoices for the same invoice, and the row count test below applies
            ' to this second fill.
            Me.taRepInvoiceView.Fill(Me.DsRepInvoiceView.tblInvoices, vrInvNoReport)
            If DsRepInvoiceView.tblInvoices.Rows.Count > 0 Then
                vrNotesAtBottom = DsRepInvoiceView.tblInvoices.Rows(0).Item("NotesInv")
                Me.ReportViewer1.LocalReport.EnableExternalImages = True

                vrCoName = DsGetCompanyInfoInv.tblPreferences.Rows(0).Item("CompanyName")
                vrAddress1 = DsGetCompanyInfoInv.tblPreferences.Rows(0).Item("Address1")
                vrAddress2 = DsGetCompanyInfoInv.tblPreferences.Rows(0).Item("Address2")
                vrAddress3 = DsGetCompanyInfoInv.tblPreferences.Rows(0).Item("Address3")
                vrPhoneNo = DsGetCompanyInfoInv.tblPreferences.Rows(0).Item("PhoneNo")
                vrEmail = DsGetCompanyInfoInv.tblPreferences.Rows(0).Item("EMailInfo")

                ' Each parameter name must exist in the report definition, or SetParameters throws
                ' and the Catch shows that exception's message.
                Dim prAddressPh As New ReportParameter("prNotes", vrNotesAtBottom)
                Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {prAddressPh})

                'Printing Company Name, Address, Phone, Email===================
                Dim prCoNm As New ReportParameter("prCompanyNM", vrCoName)
                Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {prCoNm})
                Dim prAddress1 As New ReportParameter("prAddress1", vrAddress1)
                Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {prAddress1})
                Dim prAddress2 As New ReportParameter("prAddress2", vrAddress2)
                Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {prAddress2})
                Dim prAddress3 As New ReportParameter("prAddress3", vrAddress3)
                Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {prAddress3})
                Dim prEmail As New ReportParameter("prEmail", vrEmail)
                Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {prEmail})
                Dim prPhone As New ReportParameter("prPhone", vrPhoneNo)
                Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {prPhone})

                ' prBalance and prTotalPayable carry the values computed before the company
                ' lookup.
                Dim prTot As New ReportParameter("prBalance", vrPrevBalance)
                Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {prTot})
                Dim prPANow As New ReportParameter("prTotalPayable", vrTotalPA)
                Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {prPANow})

                '=== to get date of invoice
                Dim vrDate As String = Me.DsRepInvoiceView.tblInvoices.Rows(0).Item("InvDate")

                Dim Date1 As New ReportParameter("DateTestDT", vrDate)
                Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {Date1})

                ' The report is rendered only after every parameter has been set.
                Me.ReportViewer1.RefreshReport()
            Else
                MsgBox("Record for given Invoice No. not found!", MsgBoxStyle.Critical)
                Me.Close()
            End If
        Catch ex As Exception
            ' A missing invoice shows the not-found message; any other failure shows its own
            ' message. The form then closes.
            If TypeOf ex Is IndexOutOfRangeException AndAlso DsRepInvoiceView.tblInvoices.Rows.Count = 0 Then
                MsgBox("Record for given Invoice No. not found!", MsgBoxStyle.Critical)
            Else
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End If
            Me.Close()
        End Try
    End Sub
End Class
End Namespace
