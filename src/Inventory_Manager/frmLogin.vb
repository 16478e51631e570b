Imports System.Management
Namespace Inventory_Manager
''' <summary>
''' Start form. Checks the user against tblLoginData, reads the registration, then opens the
''' trial warning (trial) or the splash (bought); the splash opens the main menu.
''' </summary>
Public Class frmLogin

    Private Sub frmLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.taLoginData.Connection.ConnectionString &= ";Password=YOUR_DB_PASSWORD"
        Me.taMasterRegMatch.Connection.ConnectionString &= ";Password=YOUR_DB_PASSWORD"
        Me.taRegInvoicesMatch.Connection.ConnectionString &= ";Password=YOUR_DB_PASSWORD"
        Me.taTalkToPref.Connection.ConnectionString &= ";Password=YOUR_DB_PASSWORD"
    End Sub

    Private Sub cmdLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLogin.Click
        Dim I As Integer = 0
        Dim flgUserFound As Integer = 0
        Dim rw As DataRow

        Me.taLoginData.Fill(Me.DsLoginData.tblLoginData)
        While DsLoginData.tblLoginData.Rows.Count > I
            If DsLoginData.tblLoginData.Rows(I)("Name").ToString = txtName.Text And DsLoginData.tblLoginData.Rows(I)("PWD").ToString = txtPWD.Text Then
                flgUserFound = 1
            End If
            I = I + 1
        End While
        If flgUserFound = 0 Then
            MsgBox("Invalid user name or password !", MsgBoxStyle.Critical)
            txtPWD.Clear()
            txtPWD.Focus()
            Exit Sub
        End If

        vrLoginName = txtName.Text
        vrPassword = txtPWD.Text

        ' Registration: a missing row or a failed read leaves the values Nothing, which is a trial.
        Try
            Me.taMasterRegMatch.Fill(Me.DsMasterRegMatch.tblRegData)
            rw = Me.DsMasterRegMatch.tblRegData.Rows(0)
            vrRegName = rw("Name").ToString
            vrActivated = rw("Activated").ToString
            vrKeyMaster = rw("ProductKey").ToString
            If rw("Bought").ToString = "Bought" Then vrBought = rw("KeyP").ToString
        Catch ex As Exception
        End Try
        Try
            Me.taRegInvoicesMatch.Fill(Me.DsRegInvoicesMatch.tblRegister)
            vrKeyInv = Me.DsRegInvoicesMatch.tblRegister.Rows(0)("ProductKey").ToString
        Catch ex As Exception
        End Try

        ' This computer's processor id is kept in tblRegData.CPUID the first time, for the key mail
        ' and the reports' main-computer check.
        Try
            Dim query As New SelectQuery("Win32_processor")
            Dim search As New ManagementObjectSearcher(query)
            Dim info As ManagementObject
            For Each info In search.Get()
                vrProcessorID = info("processorId").ToString()
            Next
            rw = Me.DsMasterRegMatch.tblRegData.Rows(0)
            If rw("CPUID").ToString = "" And Len(vrProcessorID) > 0 Then
                rw("CPUID") = vrProcessorID
                Me.taMasterRegMatch.Update(Me.DsMasterRegMatch.tblRegData)
            End If
        Catch ex As Exception
        End Try

        Me.Hide()
        Try
            If vrBought = "info@vendor.example" Then
                frmSplash.ShowDialog()
            Else
                ' One login of the trial is counted before the warning shows what is left. The
                ' count stops at 11 characters, where the warning shows 0 and Proceed is disabled.
                Me.taTalkToPref.Fill(Me.DsTalkToPref.tblPreferences)
                rw = Me.DsTalkToPref.tblPreferences.Rows(0)
                If Len(rw("MemoSymbol").ToString) < 11 Then
                    rw("MemoSymbol") = rw("MemoSymbol").ToString & "*"
                    Me.taTalkToPref.Update(Me.DsTalkToPref.tblPreferences)
                End If
                frmTrialWarning.ShowDialog()
            End If
        Catch ex As Exception
            MsgBox("Un-Expected Login Error ! Closing Application", MsgBoxStyle.Critical)
        End Try
        ' Whatever way the chain ends, the program ends with it.
        Me.Dispose()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class
End Namespace
