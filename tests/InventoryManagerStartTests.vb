Imports InventoryManager

' The second program starts through its own My.Application to its main window, the MDI parent
' whose menu opens the program's screens.
Public Class InventoryManagerStartTests

    <Fact>
    Public Sub StartsToMainWindowWhoseMenuOpensAScreen()
        TestSupport.FreshDatabases()
        Dim vrMdi As Boolean = False
        Dim vrChild As String = ""
        Dim tmr As New Timer With {.Interval = 50}
        AddHandler tmr.Tick, Sub()
                                 Dim f As InventoryManager1 = Application.OpenForms.OfType(Of InventoryManager1)().FirstOrDefault(Function(x) x.Visible)
                                 If f Is Nothing Then Return
                                 tmr.Stop()
                                 vrMdi = f.IsMdiContainer
                                 f.CurrentstockToolStripMenuItem.PerformClick()
                                 vrChild = String.Join(",", f.MdiChildren.Select(Function(c) c.Name))
                                 f.Close()
                             End Sub
        tmr.Start()
        ' The program's Main: My.Application.Run, whose main form is InventoryManager1; it returns when that closes.
        GetType(InventoryManager1).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}})
        tmr.Dispose()
        Assert.True(vrMdi)
        Assert.Equal("Currentstock", vrChild)
    End Sub
End Class
