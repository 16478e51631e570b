' Shows a purchase-order report only on the computer whose processor ID matches the one stored in
' the registration table. On Load it first compares the two IDs through WMI and closes the form if
' they differ. Otherwise it fills the PO rows for vrPONoReport and the company preferences, and
' copies the company details and the first PO row's notes and date into fields. It passes those
' values to the local report as named parameters before rendering. Any failure after the ID check
' is shown in a message box and leaves the form open.
Imports System.Management
Imports Microsoft.Reporting.WinForms

Namespace Inventory_Manager
Public Class frmRepPO
    Dim vrCoName, vrAddress1, vrAddress2, vrAddress3, vrPhoneNo, vrEmail, vrLogoName As String
    Dim vrNotesAtBottom As String
    Dim vrProcIDToCompare As String

    Private Sub frmRepPO_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.taGetCUPInfo.Fill(Me.DsGetCUPInfo.tblRegData)

        ' Reads only the first registration row; this runs before the Try, so the table must hold
        ' at least one row.
        vrProcIDToCompare = DsGetCUPInfo.tblRegData.Rows(0).Item("CPUID")

        Dim strHDID As String = String.Empty
        Dim query As New SelectQuery("Win32_processor")
        Dim search As New ManagementObjectSearcher(query)
        Dim info As ManagementObject

        ' With several processors, the loop keeps the ID of the last one enumerated.
        For Each info In search.Get()
            strHDID = info("processorId").ToString()
        Next

        ' UCase on both sides makes the match case-insensitive.
        If Not UCase(vrProcIDToCompare) = UCase(strHDID) Then
            MsgBox("This action is allowed on main computer only", vbCritical)
            ' Closed, not disposed, inside Load: a dialog disposed in its own Load throws
            ' ObjectDisposedException out of the caller's ShowDialog. Nothing below is loaded.
            Me.Close()
            Exit Sub
        End If

        Try
            Me.taGetCompanyInfo.Fill(Me.DsGetCompanyInfo.tblPreferences)

            Me.tblPOsTableAdapter.Fill(Me.DsRepPO.tblPOs, vrPONoReport)
            If DsRepPO.tblPOs.Rows.Count > 0 Then
                ' Notes are read from the row loaded by the first fill, before taRepPO refills the
                ' same table.
                vrNotesAtBottom = DsRepPO.tblPOs.Rows(0).Item("Notes")

                Me.taRepPO.Fill(Me.DsRepPO.tblPOs, vrPONoReport)

                ' Lets the report load images from outside the report definition.
                ReportViewer1.LocalReport.EnableExternalImages = True

                ' Only the first preferences row is used; a DBNull in any of these columns fails
                ' the String conversion and lands in the Catch.
                vrCoName = DsGetCompanyInfo.tblPreferences.Rows(0).Item("CompanyName")
                vrAddress1 = DsGetCompanyInfo.tblPreferences.Rows(0).Item("Address1")
                vrAddress2 = DsGetCompanyInfo.tblPreferences.Rows(0).Item("Address2")
                vrAddress3 = DsGetCompanyInfo.tblPreferences.Rows(0).Item("Address3")

                vrPhoneNo = DsGetCompanyInfo.tblPreferences.Rows(0).Item("PhoneNo")
                vrEmail = DsGetCompanyInfo.tblPreferences.Rows(0).Item("EMailInfo")

                Dim pNarration As New Microsoft.Reporting.WinForms.ReportParameter("prNotes", vrNotesAtBottom)
                ' Each SetParameters call sets only the parameter it names, so these eight calls
                ' leave every parameter set before RefreshReport.
                ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {pNarration})

                Dim pCompanyCMP As New Microsoft.Reporting.WinForms.ReportParameter("prCompanyNM", vrCoName)
                ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {pCompanyCMP})

                Dim pAddress1 As New Microsoft.Reporting.WinForms.ReportParameter("prAddress1", vrAddress1)
                ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {pAddress1})
                Dim pAddress2 As New Microsoft.Reporting.WinForms.ReportParameter("prAddress2", vrAddress2)
                ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {pAddress2})
                Dim pAddress3 As New Microsoft.Reporting.WinForms.ReportParameter("prAddress3", vrAddress3)
                ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {pAddress3})
                Dim pEmail As New Microsoft.Reporting.WinForms.ReportParameter("prEmail", vrEmail)
                ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {pEmail})
                Dim pPhoneNO As New Microsoft.Reporting.WinForms.ReportParameter("prPhone", vrPhoneNo)
                ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {pPhoneNO})

                ' The date becomes text by implicit conversion, so its format follows the current
                ' culture.
                Dim vrPODate As String = DsRepPO.tblPOs.Rows(0).Item("PODate")
                Dim pPODate1 As New Microsoft.Reporting.WinForms.ReportParameter("prPODT1", vrPODate)
                ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {pPODate1})
                ReportViewer1.RefreshReport()
            Else
                MsgBox("Record for given PO# not found !", vbCritical)
                Me.Close()
            End If


        Catch ex As Exception
            ' Errors only show their message; the form stays open with whatever the viewer already
            ' holds.
            MsgBox(ex.Message, vbCritical)

        End Try
    End Sub
End Class
End Namespace
