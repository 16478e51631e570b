Imports System.IO
Imports Mono.Data.Sqlite
Imports Inventory_Manager

' Stock reports and machine parts, through their forms.
Public Class StockTests

    ' Products with stock, as goods-in would have left them.
    Private Shared Sub AddArticles(ByVal vrDir As String, ByVal ParamArray rows As String()())
        ' One connection serves all rows. Each array gives, in order, code, brand, stock, cost,
        ' sales price and vendor for @p1 to @p6. Every array needs at least six items.
        Using cn As New SqliteConnection("Data Source=" & Path.Combine(vrDir, "dbMaster.sdf"))
            cn.Open()
            For Each r As String() In rows
                Using cmd As New SqliteCommand("INSERT INTO tblArticles (ProductCode, ProdBrand, PODesc, InvDesc, StorageLocation, CategoryMark, CurrentStock, CostPrice, SalesPrice, Vendor) VALUES (@p1, @p2, 'Desc', 'Desc', 'Shelf', 'Cat', @p3, @p4, @p5, @p6)", cn)
                    For i As Integer = 0 To 5
                        cmd.Parameters.AddWithValue("@p" & (i + 1), r(i))
                    Next
                    cmd.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub

    Private Shared Function ReportText(ByVal f As frmStockBalances) As String
        ' The report viewer's first child control carries the report as text. The assertions rely
        ' on it listing the dataset's row count and field values.
        Return f.ReportViewer1.Controls(0).Text
    End Function

    <Fact>
    Public Sub FullReportTotalIsStockTimesCost()
        Dim vrDir As String = TestSupport.FreshDatabases()
        AddArticles(vrDir, New String() {"A-1", "Acme", "12", "2.50", "4", "V-1"},
                    New String() {"A-2", "Acme", "3", "10", "15", "V-1"},
                    New String() {"A-3", "Zeta", "4", "1.25", "2", "V-2"})
        Dim f As New frmStockBalances()
        f.Show()
        ' The total is the sum of stock times cost: 12×2.50 + 3×10 + 4×1.25 = 30 + 30 + 5 = 65.
        Assert.Contains("TotalValue = 65", ReportText(f))
        f.Dispose()
        ' Opened again, the rebuilt table still holds each product once.
        f = New frmStockBalances()
        f.Show()
        ' Three rows on the second opening show that the table was rebuilt rather than appended
        ' to.
        Assert.Contains("dsRepStockValue_tblStockValue (3 rows)", ReportText(f))
        Assert.Contains("TotalValue = 65", ReportText(f))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub ByProductShowsPickedProduct()
        Dim vrDir As String = TestSupport.FreshDatabases()
        AddArticles(vrDir, New String() {"A-1", "Acme", "12", "2.5", "4", "V-1"},
                    New String() {"A-2", "Zeta", "3", "10", "15.25", "V-2"})
        Dim f As New frmStockByIndvArt()
        f.Show()
        ' Setting SelectedItem runs the selection handler that fills the labels. Prices are shown
        ' with two decimals, so 10 becomes "Rs. 10.00".
        f.cmbArticleNo.SelectedItem = "A-2"
        Assert.Equal("Zeta", f.lblBrand.Text)
        Assert.Equal("Total Stock:   3 pcs.", f.lblStock.Text)
        Assert.Equal("Rs. 10.00", f.lblBP.Text)
        Assert.Equal("Rs. 15.25", f.lblSP.Text)
        Assert.Equal("V-2", f.lblVendorID.Text)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub ByProductListsEveryProductOnEachOpening()
        Dim vrDir As String = TestSupport.FreshDatabases()
        AddArticles(vrDir, New String() {"A-1", "Acme", "12", "2.5", "4", "V-1"},
                    New String() {"A-2", "Zeta", "3", "10", "15.25", "V-2"})
        ' View > Stock Status > By Product twice: the menu shows its one form again.
        Dim vrMenu As New frmMenu()
        For i As Integer = 1 To 2
            Dim vrCodes As String = ""
            ' Armed before each click. The callback collects the listed codes, then closes the
            ' form so the next pass starts clean.
            WhenShown(Of frmStockByIndvArt)(Sub(f)
                                                vrCodes = String.Join(",", f.cmbArticleNo.Items.Cast(Of Object)())
                                                f.Close()
                                            End Sub)
            vrMenu.ByArticleToolStripMenuItem.PerformClick()
            ' The same two codes in the same order both times show the list is not doubled on the
            ' second showing.
            Assert.Equal("A-1,A-2", vrCodes)
        Next
        vrMenu.Dispose()
    End Sub

    Private Shared Sub SaveMachine(ByVal vrFolder As String, ByVal ParamArray parts As String())
        Dim f As New frmMachinePartDetail()
        f.Show()
        f.txtMachineName.Text = "Lathe"
        f.txtSubFolder.Text = vrFolder
        For Each p As String In parts
            ' Name and number go into separate grids, one row each, and are paired by row index.
            f.dgvPartName.Rows.Add(p)
            f.dgvPartNo.Rows.Add("No-" & p)
        Next
        f.cmdSave.PerformClick()
        f.Dispose()
    End Sub

    Private Shared Function PartsInTree() As String
        Dim t As New frmPartsTree()
        t.Show()
        ' Row 0 of the machine grid is expected to hold the one machine saved.
        Assert.Equal("Lathe", t.dgvOne.Item(0, 0).Value)
        ' The machine clicked, then its sub-folder.
        For Each g As DataGridView In New DataGridView() {t.dgvOne, t.dgvSubFolder}
            g.CurrentCell = g.Item(0, 0)
            ' OnClick is protected, hence reflection. The machine grid is clicked first so its
            ' sub-folder grid is filled before that grid is clicked.
            GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(g, New Object() {EventArgs.Empty})
        Next
        ' The result has the form "folders:name/number,...", with part numbers matched to names by
        ' row index, for example "Spindle:Bearing/No-Bearing".
        Dim vrParts As String = String.Join(",", t.dgvSubFolder.Rows.Cast(Of DataGridViewRow)().Select(Function(r) Convert.ToString(r.Cells(0).Value))) & ":" &
            String.Join(",", t.dgvPartName.Rows.Cast(Of DataGridViewRow)().Select(Function(r) Convert.ToString(r.Cells(0).Value) & "/" & Convert.ToString(t.dgvPartNo.Item(0, r.Index).Value)))
        t.Dispose()
        Return vrParts
    End Function

    <Fact>
    Public Sub MachinePartsSavedBrowsedAndReplaced()
        TestSupport.FreshDatabases()
        SaveMachine("Spindle", "Bearing", "Belt")
        Assert.Equal("Spindle:Bearing/No-Bearing,Belt/No-Belt", PartsInTree())
        ' Saving the same machine and sub-folder again replaces its parts: only Chuck remains.
        SaveMachine("Spindle", "Chuck")
        Assert.Equal("Spindle:Chuck/No-Chuck", PartsInTree())
        ' A second sub folder of the machine leaves the first one in place.
        SaveMachine("Tailstock", "Quill", "Centre")
        ' The parts listed come from sub-folder row 0, Spindle, because PartsInTree always clicks
        ' the first row.
        Assert.Equal("Spindle,Tailstock:Chuck/No-Chuck", PartsInTree())
    End Sub
End Class
