Imports System.IO
Imports System.Reflection
Imports System.Runtime.CompilerServices
Imports Mono.Data.Sqlite
Imports Inventory_Manager

' The login and the trial, the key entry, users, options, backup and restore, the
' menu search and "Email Registration Info", through the forms as the program opens them.
Public Class ShellTests

    Private Shared Function Sql(ByVal vrDir As String, ByVal vrDb As String, ByVal vrSql As String, ByVal ParamArray vrValues As Object()) As String
        Using cn As New SqliteConnection("Data Source=" & Path.Combine(vrDir, vrDb))
            cn.Open()
            Using cmd As New SqliteCommand(vrSql, cn)
                For i As Integer = 0 To vrValues.Length - 1
                    cmd.Parameters.AddWithValue("@p" & (i + 1), vrValues(i))
                Next
                Return Convert.ToString(cmd.ExecuteScalar())
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Set by the warning callback in Login and read by the tests after Login returns. Login never
    ''' resets it, so it keeps the OK button's state from the last warning shown.
    ''' </summary>
    Private Shared vrProceedEnabled As Boolean

    ' Logs in on the start form; returns the trial warning's "logins left" text, "" when it did not show.
    Private Shared Function Login(ByVal vrName As String, ByVal vrPwd As String) As String
        ' Stays "" unless the trial warning appears, which is how a refused login shows up to the
        ' caller.
        Dim vrShown As String = ""
        Dim f As New frmLogin()
        f.Show()
        ' Armed before the click, so it is already watching when the login handler opens the
        ' warning. It copies the count text and the OK state, then closes and disposes the
        ' warning.
        Dim tmr As Timer = WhenShown(Of frmTrialWarning)(Sub(t)
                                                             vrShown = t.lblLoginsRem.Text
                                                             vrProceedEnabled = t.cmdOK.Enabled
                                                             t.Close()
                                                             t.Dispose()
                                                         End Sub)
        f.txtName.Text = vrName
        f.txtPWD.Text = vrPwd
        f.cmdLogin.PerformClick()
        ' Stopped so the callback cannot act on a warning opened later by another login.
        tmr.Stop()
        f.Dispose()
        Return vrShown
    End Function

    Private Shared Sub AddUser(ByVal vrName As String, ByVal vrPwd As String)
        Dim f As New frmAddUsers()
        f.Show()
        ' Both password boxes get the same text so the form's match check passes.
        f.txtName.Text = vrName
        f.txtPWD.Text = vrPwd
        f.txtPWDMatch.Text = vrPwd
        f.cmdAdd.PerformClick()
        f.Dispose()
    End Sub

    ' The drop-down lists of the user forms are filled when they are clicked.
    Private Shared Sub ClickCombo(ByVal c As ComboBox, ByVal vrItem As String)
        ' OnClick is protected, so it is raised through reflection. This runs the combo's click
        ' handler, which fills the list; setting SelectedItem before that would find no item to
        ' select.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
        c.SelectedItem = vrItem
    End Sub

    <Fact>
    Public Sub LoginRefusesWrongPasswordAndAcceptsAdmin()
        Dim vrDir As String = TestSupport.FreshDatabases()
        ' A refused login opens no warning, so Login returns "" and the refusal text is the last
        ' message box shown.
        Assert.Equal("", Login("Admin", "wrong"))
        Assert.Equal("Invalid user name or password !", TestSupport.LastMessage())
        ' The first accepted login on fresh databases shows the full count of 10.
        Assert.Equal("You have 10 login(s) left !", Login("Admin", "admin"))
        Assert.Equal("Admin", vrLoginName)
        ' This computer's processor id is kept for the key mail and the reports' check.
        Assert.NotEqual("", Sql(vrDir, "dbMaster.sdf", "SELECT CPUID FROM tblRegData"))
    End Sub

    <Fact>
    Public Sub TrialShowsOneLoginFewerAndStopsAtZero()
        Dim vrDir As String = TestSupport.FreshDatabases()
        Assert.Equal("You have 10 login(s) left !", Login("Admin", "admin"))
        ' Each accepted login lowers the count by one, 10 then 9, and Proceed stays enabled while
        ' logins remain.
        Assert.Equal("You have 9 login(s) left !", Login("Admin", "admin"))
        Assert.True(vrProceedEnabled)
        ' Ten logins used: the next one is the last counted and Proceed is off, then and after.
        Sql(vrDir, "dbMaster.sdf", "UPDATE tblPreferences SET MemoSymbol = '**********'")
        Assert.Equal("You have 0 login(s) left !", Login("Admin", "admin"))
        Assert.False(vrProceedEnabled)
        ' A login after reaching zero still shows 0 and keeps Proceed off, so the count does not
        ' go below zero.
        Assert.Equal("You have 0 login(s) left !", Login("Admin", "admin"))
        Assert.False(vrProceedEnabled)
    End Sub

    <Fact>
    Public Sub WrongProductKeyIsRefused()
        Dim vrDir As String = TestSupport.FreshDatabases()
        Dim f As New frmKeyEntry()
        f.Show()
        f.txtKey.Text = "ABCDE-12345-WRONG"
        f.cmdValidate.PerformClick()
        Assert.Equal("Invalid key ! Please re-check.", TestSupport.LastMessage())
        ' Both columns are packed into one scalar. IFNULL turns a null into "", so "No|" means
        ' Bought is still No and KeyP is null or empty.
        Assert.Equal("No|", Sql(vrDir, "dbMaster.sdf", "SELECT IFNULL(Bought, '') || '|' || IFNULL(KeyP, '') FROM tblRegData"))
        f.Dispose()
        ' A refused key uses no trial login: the next login still shows 10.
        Assert.Equal("You have 10 login(s) left !", Login("Admin", "admin"))
    End Sub

    <Fact>
    Public Sub AddedUserLogsIn()
        TestSupport.FreshDatabases()
        AddUser("clerk", "pw1")
        ' The new user's first login on fresh databases shows the full count, and vrLoginName
        ' takes the typed name.
        Assert.Equal("You have 10 login(s) left !", Login("clerk", "pw1"))
        Assert.Equal("clerk", vrLoginName)
    End Sub

    <Fact>
    Public Sub DeletedUserCanNoLongerLogIn()
        TestSupport.FreshDatabases()
        AddUser("clerk", "pw1")
        Dim f As New frmDeleteUser()
        f.Show()
        ClickCombo(f.cmbDeleteUser, "clerk")
        ' Admin is not offered in the list, so that account cannot be picked for deletion.
        Assert.DoesNotContain("Admin", f.cmbDeleteUser.Items.Cast(Of Object)().Select(Function(i) i.ToString()))
        ' Sets Yes as the reply to the confirmation box that the delete button shows.
        TestSupport.Answer(DialogResult.Yes)
        f.cmdDelete.PerformClick()
        Assert.True(f.lblShow.Visible)
        f.Dispose()
        ' The deleted name and password now open no warning, so Login returns "".
        Assert.Equal("", Login("clerk", "pw1"))
    End Sub

    <Fact>
    Public Sub PasswordChangedByAdminAndByTheUser()
        TestSupport.FreshDatabases()
        AddUser("clerk", "pw1")
        ' As Admin, the form offers a list of users to pick from.
        vrLoginName = "Admin"
        Dim f As New frmChangePWD()
        f.Show()
        ClickCombo(f.cmbUsers, "clerk")
        f.txtNPWD.Text = "pw2"
        f.txtRPWD.Text = "pw2"
        f.cmdRecord.PerformClick()
        Assert.Equal("You have 10 login(s) left !", Login("clerk", "pw2"))
        ' The user changes his own password: his name is shown, not chosen.
        f = New frmChangePWD()
        f.Show()
        f.txtNPWD.Text = "pw3"
        f.txtRPWD.Text = "pw3"
        f.cmdRecord.PerformClick()
        Assert.Equal("", Login("clerk", "pw2"))
        ' The count is 9 because the earlier clerk login used one and the refused login used none.
        Assert.Equal("You have 9 login(s) left !", Login("clerk", "pw3"))
    End Sub

    <Fact>
    Public Sub OptionsSavedAreReadBack()
        Dim vrDir As String = TestSupport.FreshDatabases()
        Dim f As New frmPreferences()
        f.Show()
        f.txtCompanyName.Text = "Acme Traders"
        f.txtCurrency.Text = "EUR"
        f.chkShowVendorName.Checked = True
        f.cmdSave.PerformClick()
        f.Dispose()
        ' A new form instance reads the values back from the database, which shows they were saved
        ' rather than held in the first form.
        f = New frmPreferences()
        f.Show()
        Assert.Equal("Acme Traders", f.txtCompanyName.Text)
        Assert.True(f.chkShowVendorName.Checked)
        f.Dispose()
        Dim m As New frmMenu()
        ' Opening the menu loads the saved currency into vrCurncy.
        m.Show()
        Assert.Equal("EUR", vrCurncy)
        m.Dispose()
        ' The trial counter is not the options form's to change.
        Assert.Equal("", Sql(vrDir, "dbMaster.sdf", "SELECT MemoSymbol FROM tblPreferences"))
    End Sub

    <Fact>
    Public Sub MenuSearchFindsProductByPartOfItsDescription()
        Dim vrDir As String = TestSupport.FreshDatabases()
        ' Stock and prices are inserted as text, as the table accepts them.
        Sql(vrDir, "dbMaster.sdf", "INSERT INTO tblArticles (ProductCode, ProdBrand, PODesc, InvDesc, StorageLocation, CostPrice, SalesPrice, CurrentStock) VALUES ('P-7', 'Acme', 'Bolt order', 'Hex bolt M8', 'Shelf 3', '2.50', '4.00', '12')")
        Dim m As New frmMenu()
        m.Show()
        ' "bolt M" sits in the middle of InvDesc "Hex bolt M8" and is not in PODesc, so the single
        ' hit shows the search matches part of the description.
        m.txtFind.Text = "bolt M"
        m.cmdSearch.PerformClick()
        Assert.True(m.dgvFindResults.Visible)
        Assert.Equal(1, m.dgvFindResults.RowCount)
        Assert.Equal("P-7", m.dgvFindResults.Item(0, 0).Value)
        ' Column 0 holds the product code and column 6 the storage location.
        Assert.Equal("Shelf 3", m.dgvFindResults.Item(6, 0).Value)
        ' A second search leaves the connection string as the settings give it.
        m.cmdSearch.PerformClick()
        ' Compared against a freshly built adapter, so a search that changed the connection string
        ' would show a difference after the second click.
        Assert.Equal(New dsFindByPIDTableAdapters.tblArticlesTableAdapter().Connection.ConnectionString, m.taFindByPID.Connection.ConnectionString)
        m.Dispose()
    End Sub

    ' The program folder of the backup and restore forms is the test's database folder.
    Private Shared Sub ProgramFolder(ByVal f As Form, ByVal vrDir As String)
        ' Sets the private program-folder field with a trailing separator, so the forms work in
        ' vrDir instead of the real program folder.
        f.GetType().GetField("vrApplicationPath", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(f, vrDir & Path.DirectorySeparatorChar)
    End Sub

    <Fact>
    Public Sub BackupCopiesTheDatabasesAndRestoreBringsThemBack()
        ' Set only in the child run. Its value is the parent's database folder, which holds the
        ' backup and receives the restore.
        Dim vrFrom As String = Environment.GetEnvironmentVariable("IM_RESTORE_INTO")
        If vrFrom IsNot Nothing Then
            ' Run again in a child process: a successful restore ends the program ("Please re-login").
            TestSupport.FreshDatabases()
            TestSupport.Answer(DialogResult.Yes)
            Dim r As New frmResroteData()
            ProgramFolder(r, vrFrom)
            r.Show()
            ' Path.Combine with "C:" gives vrFrom/C:/Inventory Manager Backup, the folder the
            ' parent's backup created below vrDir.
            r.fbRestore.SelectedPath = Path.Combine(vrFrom, "C:", "Inventory Manager Backup")
            ' Armed before Browse, so the folder dialog that Browse opens is accepted with the
            ' preset path. The predicate passes over forms that have no AcceptButton.
            WhenShown(Of Form)(Sub(d) d.AcceptButton.PerformClick(), Function(d) d.AcceptButton IsNot Nothing)
            r.cmdBrowse.PerformClick()
            r.cmdRestore.PerformClick()
            Return
        End If
        Dim vrDir As String = TestSupport.FreshDatabases()
        Dim vrCwd As String = Environment.CurrentDirectory
        Dim b As New frmBackUpDate()
        ProgramFolder(b, vrDir)
        b.Show()
        ' "C:\Inventory Manager Backup" is a folder below the current one here.
        Environment.CurrentDirectory = vrDir
        b.cmdBackUp.PerformClick()
        ' The working directory is put back at once, so relative paths elsewhere are not resolved
        ' inside vrDir.
        Environment.CurrentDirectory = vrCwd
        For Each vrDb As String In {"dbMaster.sdf", "dbInvoices.sdf", "dbPOs.sdf"}
            Assert.True(File.Exists(Path.Combine(vrDir, "C:", "Inventory Manager Backup", vrDb)), vrDb)
        Next
        ' Changes the name after the backup, so there is a difference for the restore to undo: the
        ' backup copy still has it empty.
        Sql(vrDir, "dbMaster.sdf", "UPDATE tblPreferences SET CompanyName = 'After backup'")
        ' Reruns only this test in a new mono process, with the same runner executable and test
        ' assembly. The environment variable below sends that run into the restore branch.
        Dim psi As New ProcessStartInfo("mono", """" & Environment.GetCommandLineArgs()(0) & """ """ & GetType(ShellTests).Assembly.Location & """ -noshadow -method ShellTests.BackupCopiesTheDatabasesAndRestoreBringsThemBack")
        psi.UseShellExecute = False
        psi.EnvironmentVariables("IM_RESTORE_INTO") = vrDir
        Using p As Process = Process.Start(psi)
            ' Gives the child two minutes; the assertion fails if it has not exited by then.
            Assert.True(p.WaitForExit(120000))
        End Using
        ' The empty name shows that dbMaster.sdf was replaced by its backup copy.
        Assert.Equal("", Sql(vrDir, "dbMaster.sdf", "SELECT IFNULL(CompanyName, '') FROM tblPreferences"))
    End Sub

    ' A backup folder without dbPOs.sdf: the restore fails and the databases in use stay.
    <Fact>
    Public Sub RestoreFromIncompleteBackupKeepsTheDatabases()
        Dim vrDir As String = TestSupport.FreshDatabases()
        ' Holds only two of the three databases.
        Dim vrBackup As String = Directory.CreateDirectory(Path.Combine(vrDir, "Backup")).FullName
        For Each vrDb As String In {"dbMaster.sdf", "dbInvoices.sdf"}
            File.Copy(Path.Combine(vrDir, vrDb), Path.Combine(vrBackup, vrDb))
        Next
        TestSupport.Answer(DialogResult.Yes)
        Dim r As New frmResroteData()
        ProgramFolder(r, vrDir)
        r.Show()
        r.fbRestore.SelectedPath = vrBackup
        WhenShown(Of Form)(Sub(d) d.AcceptButton.PerformClick(), Function(d) d.AcceptButton IsNot Nothing)
        r.cmdBrowse.PerformClick()
        r.cmdRestore.PerformClick()
        Assert.Equal("Restore failed ........ Try again later", TestSupport.LastMessage())
        ' All three databases are still in the program folder, so the failed restore removed none
        ' of them.
        For Each vrDb As String In {"dbMaster.sdf", "dbInvoices.sdf", "dbPOs.sdf"}
            Assert.True(File.Exists(Path.Combine(vrDir, vrDb)), vrDb)
        Next
    End Sub

    ' This repository's stubs folder.
    Private Shared Function StubsFolder(<CallerFilePath> Optional ByVal vrSource As String = "") As String
        ' CallerFilePath supplies this source file's compile-time path. Two GetDirectoryName calls
        ' climb from tests/ShellTests.vb to the repository root, then into stubs.
        Return Path.Combine(Path.GetDirectoryName(Path.GetDirectoryName(vrSource)), "stubs")
    End Function

    ' The SMTP stand-in (stubs/Smtp/start.sh) keeps each message it receives in a folder.
    Private Shared Sub SmtpStandIn(ByVal vrArg As String)
        ' Runs the script with one argument, a mail folder or "stop", and waits for the script
        ' itself to exit.
        Dim vrScript As String = Path.Combine(StubsFolder(), "Smtp", "start.sh")
        Using p As Process = Process.Start(New ProcessStartInfo("bash", """" & vrScript & """ """ & vrArg & """") With {.UseShellExecute = False})
            p.WaitForExit()
        End Using
    End Sub

    <Fact>
    Public Sub EmailRegistrationInfoIsSentAndFailsWithoutTheServer()
        Dim vrDir As String = TestSupport.FreshDatabases()
        ' When SMTP_STANDIN_MAIL is set, the test uses that folder; otherwise it uses a folder
        ' under its own database folder.
        Dim vrMail As String = Environment.GetEnvironmentVariable("SMTP_STANDIN_MAIL")
        If String.IsNullOrEmpty(vrMail) Then vrMail = Path.Combine(vrDir, "mail")
        SmtpStandIn(vrMail)
        Sql(vrDir, "dbMaster.sdf", "UPDATE tblRegData SET Name = 'Jane Roe', City = 'Springfield', Phone = '555-0142', CPUID = 'CPU-4711', DateActivated = '2026-01-02'")
        ' Counted before sending, so a new file can be told apart from messages already in a
        ' shared folder.
        Dim vrBefore As Integer = If(Directory.Exists(vrMail), Directory.GetFiles(vrMail).Length, 0)
        Dim m As New frmMenu()
        m.Show()
        Try
            m.SendUsEmailToolStripMenuItem.PerformClick()
            Assert.Equal("Mail Sent !", TestSupport.LastMessage())
            ' The newest file by write time is taken as the message just sent.
            Dim vrBody As String = File.ReadAllText(Directory.GetFiles(vrMail).OrderBy(Function(x) File.GetLastWriteTime(x)).Last())
            Assert.True(Directory.GetFiles(vrMail).Length > vrBefore)
            Assert.Contains("Jane Roe", vrBody)
            Assert.Contains("555-0142", vrBody)
            Assert.Contains("CPU-4711", vrBody)
            ' With the server stopped, the same menu item must report failure.
            SmtpStandIn("stop")
            m.SendUsEmailToolStripMenuItem.PerformClick()
            Assert.Equal("Mail Sending Failed ! Please try again later.", TestSupport.LastMessage())
        Finally
            m.Dispose()
            ' Without SMTP_STANDIN_MAIL the server is simply stopped. With it, the script is run
            ' again with that folder, leaving the server up after the earlier stop.
            SmtpStandIn(If(String.IsNullOrEmpty(Environment.GetEnvironmentVariable("SMTP_STANDIN_MAIL")), "stop", vrMail))
        End Try
    End Sub

    ' A process this one started whose command line holds vrText: its id, else 0.
    Private Shared Function ChildWith(ByVal vrText As String) As Integer
        ' Reads Linux /proc entries. The parent id is taken after the last ")" because the command
        ' name in parentheses may hold spaces. For example, "1234 (mono) S 99 ..." leaves " S 99
        ' ...", which splits to "", "S", "99", so index 2 is 99. Only direct children of this
        ' process match. Entries that vanish or cannot be read during the scan are skipped.
        For Each d As String In Directory.GetDirectories("/proc")
            Try
                If File.ReadAllText(Path.Combine(d, "stat")).Split(")"c).Last().Split(" "c)(2) = CStr(Process.GetCurrentProcess().Id) AndAlso File.ReadAllText(Path.Combine(d, "cmdline")).Contains(vrText) Then Return CInt(Path.GetFileName(d))
            Catch ex As Exception
            End Try
        Next
        Return 0
    End Function

    ' Tools > Windows Calculator runs calc.exe from the PATH, the calculator stand-in (stubs/Calc/path),
    ' which runs the calculator where the build put it (with no CALC_EXE, as from start.sh).
    <Fact>
    Public Sub WindowsCalculatorOpensTheCalculator()
        TestSupport.FreshDatabases()
        ' Puts the calc folder first on PATH, so the menu's calc.exe is found there before any
        ' other.
        Environment.SetEnvironmentVariable("PATH", StubsFolder() & "/Calc/path:" & Environment.GetEnvironmentVariable("PATH"))
        Environment.SetEnvironmentVariable("CALC_EXE", Nothing)
        Dim m As New frmMenu()
        m.Show()
        m.WindowsCalculatorToolStripMenuItem.PerformClick()
        m.Dispose()
        Dim vrPid As Integer = 0
        ' Polls every 200 ms for up to ten seconds, because the calculator process may appear
        ' after the click has returned.
        Dim vrUntil As Date = Now.AddSeconds(10)
        Do While vrPid = 0 AndAlso Now < vrUntil
            Threading.Thread.Sleep(200)
            vrPid = ChildWith("/Calc/Debug/net48/calc.exe")
        Loop
        Assert.NotEqual(0, vrPid)
        ' Killed so the calculator does not outlive the test.
        Process.GetProcessById(vrPid).Kill()
    End Sub
End Class
