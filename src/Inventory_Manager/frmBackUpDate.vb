' Copies the three database files beside the application into one fixed backup folder when the
' backup button is clicked. The click handler builds each source path, cuts it down to its file
' name and removes any old backup folder. It then calls CopyTheFile, which joins folder and name,
' recreates the folder, copies the files, reports and closes the form. CopyTheFile reads fields
' set by the click handler, so it must run after it.
Imports System.IO

Namespace Inventory_Manager
Public Class frmBackUpDate

    ''' <summary>
    ''' All three destination folders hold the same path, so one delete or create covers every
    ''' backup file.
    ''' </summary>
    Dim folderToCopyTo1 As String
    Dim folderToCopyTo2 As String
    Dim folderToCopyTo3 As String
    Dim filePathToCopyFrom1 As String
    Dim filePathToCopyFrom2 As String
    Dim filePathToCopyFrom3 As String
    Dim fileToCopyFrom1 As String
    Dim fileToCopyFrom2 As String
    Dim fileToCopyFrom3 As String

    Dim vrApplicationPath As String = AppDomain.CurrentDomain.BaseDirectory
    Dim targetFilePath1 As String
    Dim targetFilePath2 As String
    Dim targetFilePath3 As String

    Private Sub cmdBackUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBackUp.Click
        folderToCopyTo1 = "C:\Inventory Manager Backup"
        folderToCopyTo2 = "C:\Inventory Manager Backup"
        folderToCopyTo3 = "C:\Inventory Manager Backup"
        filePathToCopyFrom1 = vrApplicationPath & "\dbInvoices.sdf"
        filePathToCopyFrom2 = vrApplicationPath & "\dbMaster.sdf"
        filePathToCopyFrom3 = vrApplicationPath & "\dbPOs.sdf"
        '
        fileToCopyFrom1 = filePathToCopyFrom1
        ' For C:\App\dbMaster.sdf the length is 19 and the last backslash is at 7, so 19 - 7 = 12
        ' and Right keeps dbMaster.sdf.
        Dim i1 = InStrRev(fileToCopyFrom1, "\")
        Dim vrLen1 = Len(fileToCopyFrom1) - i1
        fileToCopyFrom1 = Microsoft.VisualBasic.Right(fileToCopyFrom1, vrLen1)
        '
        fileToCopyFrom2 = filePathToCopyFrom2
        Dim i2 = InStrRev(fileToCopyFrom2, "\")
        Dim vrLen2 = Len(fileToCopyFrom2) - i2
        fileToCopyFrom2 = Microsoft.VisualBasic.Right(fileToCopyFrom2, vrLen2)
        '
        fileToCopyFrom3 = filePathToCopyFrom3
        Dim i3 = InStrRev(fileToCopyFrom3, "\")
        Dim vrLen3 = Len(fileToCopyFrom3) - i3
        fileToCopyFrom3 = Microsoft.VisualBasic.Right(fileToCopyFrom3, vrLen3)
        '
        If My.Computer.FileSystem.DirectoryExists(folderToCopyTo1) Then
            My.Computer.FileSystem.DeleteDirectory(folderToCopyTo1, FileIO.DeleteDirectoryOption.DeleteAllContents)
        End If
        CopyTheFile()
    End Sub

    Private Sub CopyTheFile()

        ' Each target is the shared folder plus a bare file name, e.g. C:\Inventory Manager
        ' Backup\dbPOs.sdf.
        targetFilePath1 = folderToCopyTo1 & "\" & fileToCopyFrom1
        targetFilePath2 = folderToCopyTo2 & "\" & fileToCopyFrom2
        targetFilePath3 = folderToCopyTo3 & "\" & fileToCopyFrom3
        '
        If Not My.Computer.FileSystem.FileExists(targetFilePath1) Then
            If Not My.Computer.FileSystem.DirectoryExists(folderToCopyTo1) Then
                My.Computer.FileSystem.CreateDirectory(folderToCopyTo1)
            Else
                ' An existing folder is emptied by deleting and recreating it.
                My.Computer.FileSystem.DeleteDirectory(folderToCopyTo1, FileIO.DeleteDirectoryOption.DeleteAllContents)
                My.Computer.FileSystem.CreateDirectory(folderToCopyTo1)
            End If

            ' All three targets share one folder. A missing source throws here, leaving a partial
            ' backup and the form still open. A backup left from before is overwritten (under Mono
            ' the backslash folder is not found by DirectoryExists, so it is not deleted first).
            My.Computer.FileSystem.CopyFile(filePathToCopyFrom1, targetFilePath1, True)
            My.Computer.FileSystem.CopyFile(filePathToCopyFrom2, targetFilePath2, True)
            My.Computer.FileSystem.CopyFile(filePathToCopyFrom3, targetFilePath3, True)
            MsgBox("Backup has been created in C:\Inventory Manager Backup.  Please copy this folder to a secure place", MsgBoxStyle.Information)
            ' Close raises the form's closing events before Dispose frees it.
            Me.Close()
            Me.Dispose()
        End If
    End Sub

    Private Sub frmBackUpDate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
End Namespace
