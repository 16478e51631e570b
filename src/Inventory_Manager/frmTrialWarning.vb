' Shows how many trial logins remain, based on a stored preferences value. It lets the user
' continue to the splash screen, quit, open the key-entry or about dialogs, or mail the stored
' registration details. Loading reads the preference row, while mailing reads rows from two
' registration tables, merges their product keys and builds a message body in form fields. It then
' tries two SMTP routes. The body must be built before either send routine runs, and the shared
' flag reports whether at least one route succeeded.
Imports System.Data.SqlServerCe
Imports System.Net.Mail
Imports System.Net

Namespace Inventory_Manager
Public Class frmTrialWarning
    Dim vrKeyRegP11 As String
    Dim vrKeyInvPart21 As String
    Dim vrKeyCombinedRegInv1 As String
    Dim vrBodyG As String

    Dim vrProcID As String
    Dim vrNameG As String
    Dim vrCityG As String
    Dim vrPHNoG As String
    Dim vrDtG As String
    ''' <summary>
    ''' Set to 1 by either send routine when a send completes; nothing in this form sets it back to
    ''' 0.
    ''' </summary>
    Dim flgMailSent As Integer = 0


    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' Hiding first leaves only the modal splash on screen; Dispose runs only after the splash
        ' dialog closes.
        Me.Hide()
        frmSplash.ShowDialog()
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Sends vrBodyG over SSL on port 587. Any exception is swallowed and leaves flgMailSent as it
    ''' was, so the caller learns of failure only through the flag.
    ''' </summary>
    Private Sub SendMail()
        Try
            Dim smtp As New SmtpClient
            Dim mail As New MailMessage
            smtp.Credentials = New NetworkCredential("keysender@mail.example", "<smtp-password>")
            smtp.Port = 587
            smtp.Host = "smtp.gmail.com"
            smtp.EnableSsl = True
            mail.From = New MailAddress("keysender@mail.example")
            mail.To.Add("keysender@mail.example")

            mail.CC.Add("info@vendor.example")

            mail.Subject = "Inventory Manager Pro Key Sent Again "
            mail.Body = vrBodyG
            smtp.Send(mail)
            flgMailSent = 1

        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Sends the same body as SendMail through a second server. Because both routines run, a
    ''' success on either one sets the flag.
    ''' </summary>
    Private Sub SendMail2()
        Try
            Dim smtp As New SmtpClient
            Dim mail As New MailMessage
            smtp.Credentials = New NetworkCredential("relay.account@relay.example", "<smtp-password>")
            smtp.Port = 587
            smtp.Host = "mail.relay.example"
            smtp.EnableSsl = True
            mail.From = New MailAddress("relay.account@relay.example")
            mail.To.Add("info@vendor.example")

            mail.CC.Add("vendor.support@mail.example")

            mail.Subject = "Inventory Manager Pro Key Sent Again "
            mail.Body = vrBodyG
            smtp.Send(mail)
            flgMailSent = 1

        Catch ex As Exception
        End Try

    End Sub

    Private Sub frmTrialWarning_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' The password is appended to the connection string before Fill opens the connection.
            taGetLogAttFromPref.Connection.ConnectionString += ";Password=<db-password>"
            taGetLogAttFromPref.Fill(DsGetLogAttFromPref.tblPreferences)
            ' Only the length of this text is used: each character counts as one login used out of
            ' 11.
            Dim lblCntCh As String = DsGetLogAttFromPref.tblPreferences.Rows(0).Item("MemoSymbol")
            Dim lblLenGh As String = Len(lblCntCh)
            ' A 4-character value gives "You have 7 login(s) left !". An 11-character value gives
            ' 0 and disables OK, leaving Cancel to exit.
            lblLoginsRem.Text = "You have " & 11 - Val(lblLenGh) & " login(s) left !"
            If 11 - Val(lblLenGh) = 0 Then cmdOK.Enabled = False
        Catch ex As Exception
            ' Any failure above ends the process, including an empty table making Rows(0) throw.
            MsgBox("Un-Expected Login Error ! Closing Application", MsgBoxStyle.Critical)
            End
        End Try
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' End, not Application.Exit: under Mono, Application.Exit inside the modal start chain closes
        ' the windows but leaves the process running.
        End
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        frmAbout.ShowDialog()
    End Sub

    Private Sub cmdKey_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKey.Click
        frmKeyEntry.ShowDialog()
    End Sub

    Private Sub cmdSendMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSendMail.Click
        taConnectWithInv.Connection.ConnectionString += ";Password=<db-password>"
        taConnectWithInv.Fill(DsConnectWithInv.tblRegister)

        taConnectWithRegData.Connection.ConnectionString += ";Password=<db-password>"
        taConnectWithRegData.Fill(DsConnectWithRegData.tblRegData)

        ' Only the first row of each table is read. An empty table throws here, and this handler
        ' has no Try to catch it.
        vrKeyRegP11 = DsConnectWithRegData.tblRegData.Rows(0).Item("ProductKey")
        vrKeyInvPart21 = DsConnectWithInv.tblRegister.Rows(0).Item("ProductKey")
        ' Takes the first 21 characters of one key and the last 20 of the other, giving 41
        ' characters when both keys are long enough. Shorter keys are taken whole by Left and
        ' Right.
        vrKeyCombinedRegInv1 = Strings.Left(vrKeyRegP11, 21) + Strings.Right(vrKeyInvPart21, 20)

        vrNameG = DsConnectWithRegData.tblRegData.Rows(0).Item("Name")
        vrCityG = DsConnectWithRegData.tblRegData.Rows(0).Item("City")
        vrPHNoG = DsConnectWithRegData.tblRegData.Rows(0).Item("Phone")
        vrDtG = DsConnectWithRegData.tblRegData.Rows(0).Item("DateActivated")

        vrProcID = DsConnectWithRegData.tblRegData.Rows(0).Item("CPUID")
        vrBodyG = "Inventory Manager Pro Key re-sent:" + vbCrLf + "Activated on:  " + vrDtG + vbCrLf + "By: " + vrNameG + vbCrLf + "Ph. # " + vrPHNoG + vbCrLf + "Product Key: " + vrKeyCombinedRegInv1 + vbCrLf + "Processor ID: " + vrProcID

        ' Both routes are attempted in order, whatever the first one's outcome.
        SendMail()
        SendMail2()

        ' A single successful route is enough to report the mail as sent.
        If flgMailSent = 1 Then
            MsgBox("Mail Sent !", MsgBoxStyle.Information)
        Else
            MsgBox("Mail Sending Failed ! Please try again later.", MsgBoxStyle.Critical)
        End If

    End Sub
End Class
End Namespace
