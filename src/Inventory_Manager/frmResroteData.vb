Imports System.Data.OleDb
Namespace Inventory_Manager
Public Class frmResroteData

    ''' <summary>
    ''' These fields hold state between clicks: cmdBrowse sets the source folder and cmdRestore
    ''' builds the file paths from it.
    ''' </summary>
    Dim folderToCopyTo1, folderToCopyTo2, folderToCopyTo3 As String
    Dim filePathToCopyFrom1, filePathToCopyFrom2, filePathToCopyFrom3 As String
    Dim fileToCopyFrom1, fileToCopyFrom2, fileToCopyFrom3 As String
    Dim vrApplicationPath As String = System.AppDomain.CurrentDomain.BaseDirectory
    Dim targetFilePath1, targetFilePath2, targetFilePath3 As String

    Private Sub cmdRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRestore.Click

        ' Answering No closes the form and leaves every file untouched.
        If MessageBox.Show("Restoring data shall overwrite all existing files! Do you want to restore?", "Restore?", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.No Then
            Me.Close()
            Me.Dispose()
        Else
            folderToCopyTo1 = vrApplicationPath & "dbInvoices.sdf"
            folderToCopyTo2 = vrApplicationPath & "dbMaster.sdf"
            folderToCopyTo3 = vrApplicationPath & "dbPOs.sdf"

            filePathToCopyFrom1 = fbRestore.SelectedPath & "\dbInvoices.sdf"
            filePathToCopyFrom2 = fbRestore.SelectedPath & "\dbMaster.sdf"
            filePathToCopyFrom3 = fbRestore.SelectedPath & "\dbPOs.sdf"

            ':::::::File 1
            fileToCopyFrom1 = filePathToCopyFrom1
            ' Keeps the text after the last backslash, e.g. "C:\Backup\dbInvoices.sdf" has length
            ' 24 and its last "\" at 10, so Right takes 14 characters, "dbInvoices.sdf".
            Dim startPosFile1 As Integer = InStrRev(fileToCopyFrom1, "\")
            Dim lengthToCopyFile1 As Integer = Len(fileToCopyFrom1) - startPosFile1
            fileToCopyFrom1 = Microsoft.VisualBasic.Right(fileToCopyFrom1, lengthToCopyFile1)

            ':::::::File 2
            fileToCopyFrom2 = filePathToCopyFrom2
            Dim startPosFile2 As Integer = InStrRev(fileToCopyFrom2, "\")
            Dim lengthToCopyFile2 As Integer = Len(fileToCopyFrom2) - startPosFile2
            fileToCopyFrom2 = Microsoft.VisualBasic.Right(fileToCopyFrom2, lengthToCopyFile2)

            ':::::::File 3
            fileToCopyFrom3 = filePathToCopyFrom3
            Dim startPosFile3 As Integer = InStrRev(fileToCopyFrom3, "\")
            Dim lengthToCopyFile3 As Integer = Len(fileToCopyFrom3) - startPosFile3
            fileToCopyFrom3 = Microsoft.VisualBasic.Right(fileToCopyFrom3, lengthToCopyFile3)

            CopyTheFile()
        End If
    End Sub

    Private Sub CopyTheFile()

        Try
            ' Nothing is deleted or copied unless dbMaster.sdf is in the backup folder;
            ' otherwise the click ends with no message.
            If My.Computer.FileSystem.FileExists(filePathToCopyFrom2) Then

                targetFilePath1 = folderToCopyTo1
                targetFilePath2 = folderToCopyTo2
                targetFilePath3 = folderToCopyTo3

                ' The backups are copied beside the live files first, so a missing or failed copy
                ' leaves the live files as they are.
                My.Computer.FileSystem.CopyFile(filePathToCopyFrom1, targetFilePath1 & ".restore", True)
                My.Computer.FileSystem.CopyFile(filePathToCopyFrom2, targetFilePath2 & ".restore", True)
                My.Computer.FileSystem.CopyFile(filePathToCopyFrom3, targetFilePath3 & ".restore", True)

                ' Delete failures are ignored, so a missing file does not stop the restore; a file
                ' left in place makes MoveFile throw, since it does not overwrite by default.
                Try
                    My.Computer.FileSystem.DeleteFile(vrApplicationPath & "dbInvoices.sdf")
                Catch ex As Exception

                End Try

                Try
                    My.Computer.FileSystem.DeleteFile(vrApplicationPath & "dbMaster.sdf")
                Catch ex As Exception

                End Try

                Try
                    My.Computer.FileSystem.DeleteFile(vrApplicationPath & "dbPOs.sdf")
                Catch ex As Exception

                End Try

                ' The moves run in order with no rollback, so if a later one fails the earlier
                ' files stay replaced and the outer Catch reports failure.
                My.Computer.FileSystem.MoveFile(targetFilePath1 & ".restore", targetFilePath1)
                My.Computer.FileSystem.MoveFile(targetFilePath2 & ".restore", targetFilePath2)
                My.Computer.FileSystem.MoveFile(targetFilePath3 & ".restore", targetFilePath3)

                MsgBox("Restoration of data files has been successful !" & vbCrLf & "Please re-login to continue.", MsgBoxStyle.Information)
                Me.Dispose()
                ' Ends the application so the next login opens the restored files.
                End
            End If
        Catch ex As Exception
            MsgBox("Restore failed ........ Try again later", MsgBoxStyle.Critical)
            Me.Close()
            Me.Dispose()
        End Try

    End Sub


    Private Sub frmResroteData_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtFolder.Text = vrApplicationPath
    End Sub

    ''' <summary>
    ''' Restore starts disabled and is enabled only here, so the source paths are set before
    ''' cmdRestore_Click runs.
    ''' </summary>
    Private Sub cmdBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBrowse.Click
        If fbRestore.ShowDialog() = DialogResult.OK Then
            filePathToCopyFrom1 = fbRestore.SelectedPath.ToString
            filePathToCopyFrom2 = fbRestore.SelectedPath.ToString
            filePathToCopyFrom3 = fbRestore.SelectedPath.ToString
            cmdRestore.Enabled = True
        End If
    End Sub


End Class
End Namespace
