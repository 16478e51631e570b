Imports System.IO
Imports System.Reflection
Imports System.Threading

' Shared by the tests: fresh copies of the databases, and the message boxes and input boxes that the
' forms show closed with a given answer, their texts kept in Messages.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
Public Module TestSupport
    Public ReadOnly Messages As New List(Of String)
    Public InputText As String = ""
    Private vrAnswer As DialogResult = DialogResult.OK
    Private tmrDialogs As System.Threading.Timer

    ' Copies the databases that the build made beside the tests into a new folder and points |DataDirectory| at it.
    ' The windows an earlier test left open are closed first, so each test starts with none.
    Public Function FreshDatabases() As String
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
            f.Dispose()
        Next
        ' The programs' default form instances (My.Forms) are made anew, as at a fresh start.
        For Each vrProgram As Type In {GetType(Inventory_Manager.frmMenu), GetType(InventoryManager.InventoryManager1)}
            Dim vrMy As Type = vrProgram.Assembly.GetType("My.MyProject")
            Dim vrForms As Object = vrMy.GetProperty("Forms", BindingFlags.Static Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(Nothing)
            For Each fi As FieldInfo In vrForms.GetType().GetFields(BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
                If Not GetType(Form).IsAssignableFrom(fi.FieldType) Then Continue For
                If fi.GetValue(vrForms) IsNot Nothing Then CType(fi.GetValue(vrForms), Form).Dispose()
                fi.SetValue(vrForms, Nothing)
            Next
        Next
        Dim vrDir As String = Path.Combine(Path.GetTempPath(), "imtest-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(vrDir)
        For Each vrFile As String In Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory)
            If vrFile.EndsWith(".sdf") Or vrFile.EndsWith(".accdb") Then File.Copy(vrFile, Path.Combine(vrDir, Path.GetFileName(vrFile)))
        Next
        AppDomain.CurrentDomain.SetData("DataDirectory", vrDir)
        SyncLock Messages
            Messages.Clear()
        End SyncLock
        Answer(DialogResult.OK)
        If tmrDialogs Is Nothing Then tmrDialogs = New System.Threading.Timer(AddressOf CloseDialogs, Nothing, 100, 100)
        Return vrDir
    End Function

    ' The answer given to the next message boxes (Yes, No, OK...).
    Public Sub Answer(ByVal vrResult As DialogResult)
        vrAnswer = vrResult
    End Sub

    ' Acts on the first form of type T shown (and picked by vrPick), once the program has opened it, modally
    ' or not; while its lists are still filling (the act finds no row yet) it tries again at the next tick.
    ' The returned timer is stopped if none shows.
    Public Function WhenShown(Of T As Form)(ByVal act As Action(Of T), Optional ByVal vrPick As Func(Of Form, Boolean) = Nothing) As System.Windows.Forms.Timer
        Dim tmr As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler tmr.Tick, Sub()
                                 Dim f As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) TypeOf x Is T AndAlso x.Visible AndAlso (vrPick Is Nothing OrElse vrPick(x)))
                                 If f Is Nothing Then Return
                                 tmr.Stop()
                                 Try
                                     act(CType(f, T))
                                 Catch ex As InvalidOperationException
                                     tmr.Start()
                                 End Try
                             End Sub
        tmr.Start()
        Return tmr
    End Function

    Public Function LastMessage() As String
        SyncLock Messages
            If Messages.Count = 0 Then Return ""
            Return Messages(Messages.Count - 1)
        End SyncLock
    End Function

    Private Sub CloseDialogs(ByVal state As Object)
        Dim vrForms As New List(Of Form)
        Try
            For Each f As Form In Application.OpenForms
                vrForms.Add(f)
            Next
        Catch ex As InvalidOperationException
            Return
        End Try
        For Each f As Form In vrForms
            Dim vrName As String = f.GetType().Name
            ' Mono's MsgBox shows a MessageBoxForm; its InputBox a plain Form holding a TextBox.
            If vrName <> "MessageBoxForm" AndAlso Not (f.GetType() Is GetType(Form) AndAlso f.Controls.OfType(Of TextBox).Any()) Then Continue For
            If Not f.Visible OrElse f.Tag Is "closing" Then Continue For
            f.Tag = "closing"
            Dim vrText As String = f.Text
            Dim fi As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If fi IsNot Nothing Then vrText = CStr(fi.GetValue(f))
            For Each c As Control In f.Controls
                If TypeOf c Is TextBox Then
                    Dim t As TextBox = CType(c, TextBox)
                    f.BeginInvoke(New MethodInvoker(Sub() t.Text = InputText))
                ElseIf TypeOf c Is Label AndAlso fi Is Nothing Then
                    vrText = c.Text
                End If
            Next
            SyncLock Messages
                Messages.Add(vrText)
            End SyncLock
            Dim vrResult As DialogResult = vrAnswer
            If vrName <> "MessageBoxForm" Then vrResult = DialogResult.OK
            f.BeginInvoke(New MethodInvoker(Sub() f.DialogResult = vrResult))
        Next
    End Sub
End Module
