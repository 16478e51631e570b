Imports Microsoft.Reporting.WinForms

Namespace Inventory_Manager
''' <summary>
''' Shows the retail bill held in vrInvNoRetail, the way frmRepinvoice shows an invoice. Opened by
''' frmInvoiceRetail's Print and by Retail > Track Old Bill.
''' </summary>
Public Class frmInvoiceRetailView
    ''' <summary>
    ''' The company details are read from the first preferences row, and each one is handed to the
    ''' report as a separate parameter.
    ''' </summary>
    Dim vrCoName, vrAddress1, vrAddress2, vrAddress3, vrPhoneNo, vrEmail As String

    Private Sub frmInvoiceRetailView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The shared vrInvNoRetail is tried exactly as given, and the "RT-" retry below runs
            ' only if this finds no rows.
            Me.taRepInvRetail.Fill(Me.DsRepInvRetail.tblInvoices, vrInvNoRetail)
            ' Bills are stored as "RT-" and the number, while the billing screen shows the bare
            ' number, so "41" also finds "RT-41".
            If DsRepInvRetail.tblInvoices.Rows.Count = 0 And Len(vrInvNoRetail) > 0 And Not UCase(Microsoft.VisualBasic.Left(vrInvNoRetail, 3)) = "RT-" Then
                Me.taRepInvRetail.Fill(Me.DsRepInvRetail.tblInvoices, "RT-" & vrInvNoRetail)
            End If
            ' Company info is loaded only after the bill is found, so a missing bill never reads
            ' the preferences table.
            If DsRepInvRetail.tblInvoices.Rows.Count > 0 Then
                Me.taGetCompanyInfoInv.Fill(Me.DsGetCompanyInfoInv.tblPreferences)
                ' Rows(0) assumes the preferences table has a row. If it has none, this throws,
                ' and since the bill rows exist, the Catch shows the raw message instead of "not
                ' found".
                vrCoName = DsGetCompanyInfoInv.tblPreferences.Rows(0).Item("CompanyName")
                vrAddress1 = DsGetCompanyInfoInv.tblPreferences.Rows(0).Item("Address1")
                vrAddress2 = DsGetCompanyInfoInv.tblPreferences.Rows(0).Item("Address2")
                vrAddress3 = DsGetCompanyInfoInv.tblPreferences.Rows(0).Item("Address3")
                vrPhoneNo = DsGetCompanyInfoInv.tblPreferences.Rows(0).Item("PhoneNo")
                vrEmail = DsGetCompanyInfoInv.tblPreferences.Rows(0).Item("EMailInfo")

                Dim prCoNm As New ReportParameter("prCompanyNM", vrCoName)
                ' Parameters are set one per call. Each name must match one defined by the report,
                ' or SetParameters throws and the Catch reports it.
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

                ' Only the first bill row's InvDate is passed, as text, under DateTestDT.
                Dim vrDate As String = Me.DsRepInvRetail.tblInvoices.Rows(0).Item("InvDate")
                Dim Date1 As New ReportParameter("DateTestDT", vrDate)
                Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {Date1})

                ' Rendering comes last, after every parameter has been set.
                Me.ReportViewer1.RefreshReport()
            Else
                ' This is reached when neither the plain number nor its "RT-" form matched a bill.
                MsgBox("Record for given Invoice No. not found!", MsgBoxStyle.Critical)
                Me.Close()
            End If
        Catch ex As Exception
            ' An index error with no bill rows is reported as a missing bill; any other failure
            ' shows its own message.
            If TypeOf ex Is IndexOutOfRangeException AndAlso DsRepInvRetail.tblInvoices.Rows.Count = 0 Then
                MsgBox("Record for given Invoice No. not found!", MsgBoxStyle.Critical)
            Else
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End If
            ' The form closes after any error, so a partly filled report is not left on screen.
            Me.Close()
        End Try
    End Sub
End Class
End Namespace
