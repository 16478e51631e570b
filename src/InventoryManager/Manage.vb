' Gives a borderless window for editing two Access-style OleDb tables, "Inventory" and "Clint", in
' two grids, and for saving them with ledger entries in "Ledjure". Manage_Load fills both DataSets
' through adapters that share one connection, computes column 4 of each inventory row, and
' snapshots each row's first four columns into the pk arrays. Button1_Click then commits the grid,
' inserts "Purchase" rows for added items, runs dataadapter.Update, and in edit mode
' (RadioButton2) compares each row with its snapshot to insert "Purchase" or "Sales" rows. Mouse
' handlers pass moves and resizes to Windows, and the RowEnter/UserAddedRow handlers keep new rows
' committed under Mono.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices
Imports Microsoft.Reporting.WinForms
Namespace InventoryManager
Public Class Manage
    ''' <summary>
    ''' Width in pixels of the band just inside each window edge where a mouse-down starts a resize
    ''' rather than nothing.
    ''' </summary>
    Const BorderWidth As Integer = 6
    Public Enum ResizeDirection
        None
        Left
        TopLeft
        Top
        TopRight
        Right
        BottomRight
        Bottom
        BottomLeft
    End Enum

    ''' <summary>
    ''' Backing field for resizeDir. Form1_MouseMove sets it and Form1_MouseDown reads it, so a
    ''' resize goes the way the last move over the edge pointed.
    ''' </summary>
    Private _resizeDir As ResizeDirection = ResizeDirection.None

    Dim connectionstring As String = My.Settings.InventoryManagerConnectionString1
    ''' <summary>
    ''' One connection serves both adapters and every Ledjure insert. Each user of it opens it and
    ''' closes it again, so it is closed between calls.
    ''' </summary>
    Dim connection As New OleDbConnection(connectionstring)
    Dim selectstatement As String = "select * from Inventory"
    Dim selectstatement2 As String = "select * from Clint"
    Dim Command As New OleDbCommand(selectstatement, connection)
    Dim Command2 As New OleDbCommand(selectstatement2, connection)
    ''' <summary>
    ''' Each adapter runs its "select *" command to fill its DataSet. Manage_Load attaches a command
    ''' builder to it, which gives dataadapter.Update and dataadapter2.Update their insert, update
    ''' and delete commands.
    ''' </summary>
    Dim dataadapter As New OleDbDataAdapter(Command)
    Dim dataadapter2 As New OleDbDataAdapter(Command2)
    Dim table1 As New DataTable
    Dim dataset2 As New DataTable
    Dim set1 As New DataSet
    Dim set2 As New DataSet
    ''' <summary>
    ''' Counts the inventory rows added in this session. RowsAdded and RowsRemoved move it up and
    ''' down, Activated and Load reset it, and Button1_Click overwrites it with a count taken from
    ''' the table before using it.
    ''' </summary>
    Dim add1 As Integer
    ''' <summary>
    ''' Load-time snapshot, indexed by grid row: pk holds column 2, pkin column 1, pksn column 0 and
    ''' pkup column 3. Each array has 2001 slots, indexes 0 to 2000.
    ''' </summary>
    Dim pk(2000) As Integer
    Dim pksn(2000) As String
    Dim pkin(2000) As String
    Dim pkup(2000) As Double
    Dim l1 As Integer
    ''' <summary>
    ''' Set to 1 when the first inventory cell was empty at load, and to 2 when the snapshot was
    ''' taken. Button1_Click compares rows with the snapshot only when it is 2.
    ''' </summary>
    Dim o1 As Integer
    Dim newname(100) As String
    ''' <summary>
    ''' newcolumn is the column of the new-row placeholder cell the user last went to.
    ''' </summary>
    Dim newcolumn As Integer

    ''' <summary>
    ''' Sending WM_NCLBUTTONDOWN with one of these hit-test codes makes Windows act as if the
    ''' caption or that border were pressed, so the borderless form moves or sizes through the
    ''' system's own drag loop.
    ''' </summary>
    Private Const WM_NCLBUTTONDOWN As Integer = &HA1
    Private Const HTBORDER As Integer = 18
    Private Const HTBOTTOM As Integer = 15
    Private Const HTBOTTOMLEFT As Integer = 16
    Private Const HTBOTTOMRIGHT As Integer = 17
    Private Const HTCAPTION As Integer = 2
    Private Const HTLEFT As Integer = 10
    Private Const HTRIGHT As Integer = 11
    Private Const HTTOP As Integer = 12
    Private Const HTTOPLEFT As Integer = 13
    Private Const HTTOPRIGHT As Integer = 14

    ''' <summary>
    ''' Must be called before SendMessage, because the control under the mouse holds capture and
    ''' would otherwise keep the mouse-down.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="ReleaseCapture")> _
    Public Shared Function ReleaseCapture() As Boolean
    End Function

    <DllImport("user32.dll", EntryPoint:="SendMessage")> _
    Public Shared Function SendMessage(ByVal hWnd As IntPtr, ByVal Msg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    End Function

    Private Sub Manage_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Resets the added-row counter on every activation, so rows added before switching away
        ' are not counted by the events. Button1_Click recounts them from the table anyway.
        add1 = 0
    End Sub

    Private Sub Manage_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Enter
    End Sub

    Private Sub Manage_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Returns a maximized or minimized form to normal size as it closes.
        Me.WindowState = FormWindowState.Normal
    End Sub

    Private Sub Manage_HandleCreated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.HandleCreated
    End Sub

    Private Sub Manage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RadioButton1.Checked = True
        add1 = 0
        Dim dv As Integer
        ' From here on, any error in this method moves on to the next line. A missing column name,
        ' for example, only skips that line's width or header.
        On Error Resume Next
        Me.TabControl1.DrawMode = TabDrawMode.OwnerDrawFixed

        connection.Open()
        ' The builder stays attached to the adapter after this method ends, and it is what lets
        ' dataadapter.Update in Button1_Click write the changes back.
        Dim commandbuilder As New OleDbCommandBuilder(dataadapter)
        dataadapter.Fill(set1, "Inventory")
        Me.DataGridView1.DataSource = set1
        Me.DataGridView1.DataMember = "Inventory"
        Me.DataGridView1.Columns.Item("ItemName").Width = 300
        Me.DataGridView1.Columns.Item("ItemName").HeaderText = "ITEM NAME"
        Me.DataGridView1.Columns.Item("Quantity").Width = 80
        Me.DataGridView1.Columns.Item("Quantity").HeaderText = "QUANTITY"
        Me.DataGridView1.Columns.Item("Slno").Width = 100
        Me.DataGridView1.Columns.Item("Slno").HeaderText = "SL NO"
        Me.DataGridView1.Columns.Item("Amount").Width = 100
        Me.DataGridView1.Columns.Item("Amount").HeaderText = "AMOUNT"
        Me.DataGridView1.Columns.Item("TotalAmount").Width = 100
        Me.DataGridView1.Columns.Item("TotalAmount").HeaderText = "TOTAL AMOUNT"
        ' Column 4 holds the computed product of columns 2 and 3, so it is not typed by hand.
        Me.DataGridView1.Columns.Item(4).ReadOnly = True
        Dim commandbuilder2 As New OleDbCommandBuilder(dataadapter2)
        dataadapter2.Fill(set2, "Clint")
        Me.DataGridView2.DataSource = set2
        Me.DataGridView2.DataMember = "Clint"
        Me.DataGridView2.Columns.Item("ClintID").Width = 150
        Me.DataGridView2.Columns.Item("ClintID").HeaderText = "CLIENT ID"
        Me.DataGridView2.Columns.Item("Name").Width = 350
        Me.DataGridView2.Columns.Item("Name").HeaderText = "NAME"
        Me.DataGridView2.Columns.Item("Address").Width = 350
        Me.DataGridView2.Columns.Item("Address").HeaderText = "ADDRESS"
        Me.DataGridView2.Columns.Item("Place").Width = 200
        Me.DataGridView2.Columns.Item("Place").HeaderText = "PLACE"
        Me.DataGridView2.Columns.Item("PhNo").Width = 200
        Me.DataGridView2.Columns.Item("PhNo").HeaderText = "PH NO"
        Me.DataGridView2.Columns.Item("Discount").Width = 130
        Me.DataGridView2.Columns.Item("Discount").HeaderText = "DISCOUNT (%)"
        Me.DataGridView2.Columns.Item("Tin").HeaderText = "TIN"
        Me.DataGridView2.Columns.Item("Pin").HeaderText = "PIN"
        connection.Close()
        On Error Resume Next

        For dv = 0 To Me.DataGridView1.RowCount - 1
            ' The new-row placeholder is left alone: Mono turns a value written there into a blank row.
            If Me.DataGridView1.Rows(dv).IsNewRow Then Exit For
            ' For example, a row with 4 in column 2 and 2.5 in column 3 gets 10 in column 4.
            Me.DataGridView1.Item(4, dv).Value = Me.DataGridView1.Item(2, dv).Value * Me.DataGridView1.Item(3, dv).Value
        Next
        ' An empty first cell is taken to mean the table has no rows, and then no snapshot is
        ' kept.
        If DataGridView1.Item(0, 0).Value = "" Then
            o1 = 1
        Else
            o1 = 2
            ' The loop runs to RowCount - 1, so it reaches the new-row placeholder too. A cell
            ' there that cannot be stored in the typed array is skipped by On Error Resume Next.
            For l1 = 0 To Me.DataGridView1.RowCount - 1
                pk(l1) = Me.DataGridView1.Item(2, l1).Value
                pkin(l1) = Me.DataGridView1.Item(1, l1).Value
                pksn(l1) = Me.DataGridView1.Item(0, l1).Value
                pkup(l1) = Me.DataGridView1.Item(3, l1).Value
            Next
        End If
    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Ends the cell edit first, so the value being typed reaches the bound row before the row
        ' edit is ended.
        Me.DataGridView1.EndEdit()
        ' Under Mono going to the new row starts a row at once, so one left blank is committed with
        ' the rest, then dropped before anything is written (with no current cell, so that dropping
        ' it does not put the grid on the new row again).
        Me.DataGridView1.CurrentCell = Nothing
        Me.BindingContext(set1, "Inventory").EndCurrentEdit()
        ' The filter uses DataViewRowState.Added, so it keeps only rows added since loading.
        ' Deleting an Added row removes it from the table outright, and so it is neither counted
        ' below nor sent to the database.
        For Each blank As DataRow In set1.Tables("Inventory").Select("ItemName is null and Slno is null", "", DataViewRowState.Added)
            blank.Delete()
        Next
        ' Mono raises no RowsAdded for the rows typed into the grid, so the rows added since loading
        ' are counted from the table.
        add1 = set1.Tables("Inventory").Select("", "", DataViewRowState.Added).Length
        Dim datarowcount As Integer = DataGridView1.RowCount - 1 - 1
        ' Mono can show an empty row with no table row behind it, so the last real row is taken from
        ' the table's rows as the grid lists them.
        datarowcount = set1.Tables("Inventory").DefaultView.Count - 1
        ' newtotal works out to RowCount - add1 + 1, so the sum tested below equals RowCount + 1.
        ' For example, 10 grid rows and add1 = 2 give newtotal = 9, and 2 + 9 = 11, which exceeds
        ' 9.
        Dim newtotal As Integer = DataGridView1.RowCount - (add1 - 1)
        If add1 + newtotal > Me.DataGridView1.RowCount - 1 Then
            connection.Open()
            ' Walks the view from its last row upward, so the inserts go to the last add1 rows.
            ' With 12 view rows and add1 = 2, these are view rows 11 and 10, which are taken to be
            ' the new ones.
            For k = 1 To add1
                Dim cmd1 As New OleDbCommand
                cmd1.Connection = connection
                ' OleDb binds "?" placeholders by position, not by name, so the AddWithValue calls
                ' must stay in the order of the Ledjure columns they fill. The date goes in as a
                ' short-date string in the current culture.
                cmd1.CommandText = "insert into Ledjure values(?,?,?,?,?,'Purchase',?,0,0,'')"
                cmd1.Parameters.AddWithValue("@p1", Date.Today.ToShortDateString)
                cmd1.Parameters.AddWithValue("@p2", Me.DataGridView1.Item(0, datarowcount).Value)
                cmd1.Parameters.AddWithValue("@p3", Me.DataGridView1.Item(1, datarowcount).Value)
                cmd1.Parameters.AddWithValue("@p4", Me.DataGridView1.Item(2, datarowcount).Value)
                cmd1.Parameters.AddWithValue("@p5", Me.DataGridView1.Item(3, datarowcount).Value)
                cmd1.Parameters.AddWithValue("@p6", Me.DataGridView1.Item(4, datarowcount).Value)
                datarowcount -= 1
                cmd1.ExecuteNonQuery()
            Next
            connection.Close()
        End If
        ' Writes inserts, edits and deletes back to Inventory after the Ledjure entries. An
        ' exception here stops the method before the success message.
        dataadapter.Update(set1, "Inventory")
        If RadioButton2.Checked = True Then
            If o1 = 2 Then
                ' Rows are matched to the snapshot by position, so row l1 must still be the row
                ' that was at l1 when the form loaded.
                For l1 = 0 To Me.DataGridView1.RowCount - 1
                    If Me.DataGridView1.Item(2, l1).Value = pk(l1) Then
                    ElseIf Me.DataGridView1.Item(2, l1).Value > pk(l1) Then
                        connection.Open()
                        Dim cmd1 As New OleDbCommand
                        cmd1.Connection = connection
                        cmd1.CommandText = "insert into Ledjure values(?,?,?,?,?,'Purchase',?,0,0,'')"
                        cmd1.Parameters.AddWithValue("@p1", Date.Today.ToShortDateString)
                        cmd1.Parameters.AddWithValue("@p2", Me.DataGridView1.Item(0, l1).Value)
                        cmd1.Parameters.AddWithValue("@p3", Me.DataGridView1.Item(1, l1).Value)
                        ' A higher quantity is logged as a "Purchase" of the difference. For
                        ' example, a load value of 10 that is now 14 gives 4.
                        cmd1.Parameters.AddWithValue("@p4", Me.DataGridView1.Item(2, l1).Value - pk(l1))
                        cmd1.Parameters.AddWithValue("@p5", Me.DataGridView1.Item(3, l1).Value)
                        cmd1.Parameters.AddWithValue("@p6", Me.DataGridView1.Item(4, l1).Value)
                        cmd1.ExecuteNonQuery()
                        connection.Close()
                    ElseIf Me.DataGridView1.Item(2, l1).Value < pk(l1) Then
                        connection.Open()
                        Dim cmd2 As New OleDbCommand
                        cmd2.Connection = connection
                        cmd2.CommandText = "insert into Ledjure values(?,?,?,?,?,'Sales',0,?,0,'')"
                        cmd2.Parameters.AddWithValue("@p1", Date.Today.ToShortDateString)
                        cmd2.Parameters.AddWithValue("@p2", pksn(l1))
                        cmd2.Parameters.AddWithValue("@p3", pkin(l1))
                        ' A lower quantity is logged as a "Sales" entry with the loaded serial,
                        ' name and price. For example, 10 reduced to 7 at price 5 gives quantity 3
                        ' and amount 15.
                        cmd2.Parameters.AddWithValue("@p4", pk(l1) - Me.DataGridView1.Item(2, l1).Value)
                        cmd2.Parameters.AddWithValue("@p5", pkup(l1))
                        cmd2.Parameters.AddWithValue("@p6", pkup(l1) * (pk(l1) - Me.DataGridView1.Item(2, l1).Value))
                        cmd2.ExecuteNonQuery()
                        connection.Close()
                    End If
                Next
            End If
            If o1 = 2 Then
                For l1 = 0 To Me.DataGridView1.RowCount - 1
                    ' The second pass compares the column-3 value with the loaded price. A change
                    ' writes a further entry whose amount combines the loaded price times the
                    ' loaded quantity with the current price times the current quantity.
                    If Me.DataGridView1.Item(3, l1).Value = pkup(l1) Then
                    ElseIf Me.DataGridView1.Item(3, l1).Value > pkup(l1) Then
                        connection.Open()
                        Dim cmd3 As New OleDbCommand
                        cmd3.Connection = connection
                        cmd3.CommandText = "insert into Ledjure values(?,?,?,?,?,'Purchase',?,0,0,'')"
                        cmd3.Parameters.AddWithValue("@p1", Date.Today.ToShortDateString)
                        cmd3.Parameters.AddWithValue("@p2", Me.DataGridView1.Item(0, l1).Value)
                        cmd3.Parameters.AddWithValue("@p3", Me.DataGridView1.Item(1, l1).Value)
                        cmd3.Parameters.AddWithValue("@p4", Me.DataGridView1.Item(2, l1).Value)
                        cmd3.Parameters.AddWithValue("@p5", Me.DataGridView1.Item(3, l1).Value)
                        cmd3.Parameters.AddWithValue("@p6", (pkup(l1) * pk(l1)) + (Me.DataGridView1.Item(3, l1).Value) * (Me.DataGridView1.Item(2, l1).Value))
                        cmd3.ExecuteNonQuery()
                        connection.Close()
                    ElseIf Me.DataGridView1.Item(3, l1).Value < pkup(l1) Then
                        connection.Open()
                        Dim cmd4 As New OleDbCommand
                        cmd4.Connection = connection
                        cmd4.CommandText = "insert into Ledjure values(?,?,?,?,?,'Sales',0,?,0,'')"
                        cmd4.Parameters.AddWithValue("@p1", Date.Today.ToShortDateString)
                        cmd4.Parameters.AddWithValue("@p2", pksn(l1))
                        cmd4.Parameters.AddWithValue("@p3", pkin(l1))
                        cmd4.Parameters.AddWithValue("@p4", Me.DataGridView1.Item(2, l1).Value)
                        cmd4.Parameters.AddWithValue("@p5", Me.DataGridView1.Item(3, l1).Value)
                        cmd4.Parameters.AddWithValue("@p6", (pkup(l1) * pk(l1)) - (Me.DataGridView1.Item(3, l1).Value) * (Me.DataGridView1.Item(2, l1).Value))
                        ' From this line on, any later error in this method moves on to the next
                        ' line, including the inserts on the following rows and the steps after
                        ' the loop.
                        On Error Resume Next
                        cmd4.ExecuteNonQuery()
                        connection.Close()
                    End If
                Next
            End If
        End If
        MsgBox("Successfully Saved", MsgBoxStyle.Information, "Success")
        ' RunWorkerAsync throws if that worker is still busy from an earlier start.
        InventoryManager1.BackgroundWorker1.RunWorkerAsync()

        add1 = 0
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim newtotal As Integer = DataGridView1.RowCount - add1
        If newtotal + add1 > Me.DataGridView1.RowCount Then
        End If
        ' Any error while committing or updating Clint jumps to label l. The error message is then
        ' shown and the success message is skipped.
        On Error GoTo l
        ' The Clint grid gets the same commit and blank-row removal as Button1_Click. A blank row
        ' is one whose Name and Address are both null.
        Me.DataGridView2.CurrentCell = Nothing
        Me.BindingContext(set2, "Clint").EndCurrentEdit()
        For Each blank As DataRow In set2.Tables("Clint").Select("Name is null and Address is null", "", DataViewRowState.Added)
            blank.Delete()
        Next
        ' dataadapter2 uses the commands from the builder created in Manage_Load.
        dataadapter2.Update(set2, "Clint")
        GoTo yu
l:
        MsgBox("Please fill all fields before Saving", MsgBoxStyle.Critical, "Error")
        GoTo v
yu:
        MsgBox("Successfully Saved", MsgBoxStyle.Information, "Success")
        InventoryManager1.BackgroundWorker1.RunWorkerAsync()
v:

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' Runs for each tab because Manage_Load sets OwnerDrawFixed. Every tab is painted in the
    ''' form's back colour, with its title centred on it.
    ''' </summary>
    Private Sub TabControl1_DrawItem(ByVal sender As Object, ByVal e As DrawItemEventArgs) Handles TabControl1.DrawItem
        Dim g As Graphics = e.Graphics
        Dim t As TabPage = TabControl1.TabPages(e.Index)
        Dim sf As New StringFormat
        Dim r As New RectangleF
        Dim background As RectangleF = New RectangleF( _
        TabControl1.Left, TabControl1.Top, TabControl1.Width, TabControl1.Height)
        Dim tabBrush As Brush
        sf.Alignment = StringAlignment.Center
        Dim strTitle As String = t.Text
        ' An unselected tab without focus also paints the strip above the tab row, from the
        ' control's top down to 2 pixels above the tab.
        If e.State = DrawItemState.None Then
            Dim background2 = New RectangleF(TabControl1.Left, TabControl1.Top, TabControl1.Width, t.Bounds.Top - 2)
            tabBrush = New SolidBrush(Me.BackColor)
            g.FillRectangle(tabBrush, background2)
            tabBrush.Dispose()
        End If
        If TabControl1.SelectedIndex = e.Index Then
            Dim b As Brush
            ' The selected tab's title is drawn in WhiteSmoke, 3 pixels lower than the tab's top
            ' after the offset below. The other tabs use black text moved 3 pixels down.
            r = New RectangleF(e.Bounds.X, e.Bounds.Y + 2, e.Bounds.Width, e.Bounds.Height - 2)
            b = New SolidBrush(Color.WhiteSmoke)
            tabBrush = New SolidBrush(Me.BackColor)
            g.FillRectangle(tabBrush, e.Bounds)
            tabBrush.Dispose()
            r.Offset(0, 1)
            tabBrush = New SolidBrush(Me.BackColor)
            ' This fills a rectangle taken from the control's Left, Top, Width and Height in its
            ' parent, and the tab title is drawn after it.
            g.FillRectangle(tabBrush, background)
            tabBrush.Dispose()
            g.DrawString(strTitle, TabControl1.Font, b, r, sf)
            b.Dispose()
        Else
            tabBrush = New SolidBrush(Me.BackColor)
            r = New RectangleF(e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height + 2)
            Dim border As RectangleF = New RectangleF(TabControl1.Left + 1, TabControl1.Top + e.Bounds.Y + e.Bounds.Height + 3, TabControl1.Width - 3, TabControl1.Height - (e.Bounds.Y + e.Bounds.Height + 4))
            g.FillRectangle(tabBrush, r)
            tabBrush.Dispose()
            tabBrush = New SolidBrush(Color.Black)
            r.Offset(0, 3)
            g.DrawString(strTitle, TabControl1.Font, tabBrush, r, sf)
            tabBrush.Dispose()
        End If
        sf.Dispose()
    End Sub

    Public Property resizeDir() As ResizeDirection
        Get
            Return _resizeDir
        End Get
        Set(ByVal value As ResizeDirection)
            _resizeDir = value

            Select Case value

                Case ResizeDirection.Left, ResizeDirection.Right
                    Me.Cursor = Cursors.SizeWE

                Case ResizeDirection.Top, ResizeDirection.Bottom
                    Me.Cursor = Cursors.SizeNS

                Case ResizeDirection.BottomLeft, ResizeDirection.TopRight
                    Me.Cursor = Cursors.SizeNESW

                Case ResizeDirection.BottomRight, ResizeDirection.TopLeft
                    Me.Cursor = Cursors.SizeNWSE

                Case Else
                    Me.Cursor = Cursors.Default

            End Select
        End Set
    End Property

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub btnMinimize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' Hands the drag to Windows as a caption drag, so the form follows the mouse until the button
    ''' is released.
    ''' </summary>
    Private Sub MoveForm()

        ReleaseCapture()
        SendMessage(Me.Handle, WM_NCLBUTTONDOWN, HTCAPTION, 0)

    End Sub

    Private Sub ResizeForm(ByVal direction As ResizeDirection)

        ' -1 marks "no border". ResizeDirection.None keeps it, and then nothing is sent.
        Dim sizingDirection As Integer = -1

        Select Case direction

            Case ResizeDirection.Left
                sizingDirection = HTLEFT
            Case ResizeDirection.TopLeft
                sizingDirection = HTTOPLEFT
            Case ResizeDirection.Top
                sizingDirection = HTTOP
            Case ResizeDirection.TopRight
                sizingDirection = HTTOPRIGHT
            Case ResizeDirection.Right
                sizingDirection = HTRIGHT
            Case ResizeDirection.BottomRight
                sizingDirection = HTBOTTOMRIGHT
            Case ResizeDirection.Bottom
                sizingDirection = HTBOTTOM
            Case ResizeDirection.BottomLeft
                sizingDirection = HTBOTTOMLEFT

        End Select

        If sizingDirection <> -1 Then
            ReleaseCapture()
            SendMessage(Me.Handle, WM_NCLBUTTONDOWN, sizingDirection, 0)
        End If

    End Sub


    Private Sub pnlCaption_MouseDown(ByVal sender As Object,
    ByVal e As System.Windows.Forms.MouseEventArgs)

        ' A maximized window is not moved.
        If e.Button = System.Windows.Forms.MouseButtons.Left And Me.WindowState <> FormWindowState.Maximized Then
            MoveForm()
        End If

    End Sub

    Private Sub pnlCaption_MouseMove(ByVal sender As Object,
    ByVal e As System.Windows.Forms.MouseEventArgs)

        resizeDir = ResizeDirection.None

    End Sub

    Private Sub Form1_MouseDown(ByVal sender As Object,
    ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles Me.MouseDown

        ' Starts a resize only if the last mouse move left resizeDir on an edge. Otherwise
        ' ResizeForm sends nothing.
        If e.Button = System.Windows.Forms.MouseButtons.Left And Me.WindowState <> FormWindowState.Maximized Then
            ResizeForm(resizeDir)
        End If

    End Sub

    Private Sub Inventory_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseEnter
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub Inventory_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseHover
    End Sub

    Private Sub Form1_MouseMove(ByVal sender As Object,
        ByVal e As System.Windows.Forms.MouseEventArgs) _
        Handles Me.MouseMove


        ' A drag with the left button anywhere on the form's own surface moves the whole form.
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            MoveForm()
        End If


        ' Corners are tested before plain edges, so a point in both bands counts as a corner. On
        ' an 800 by 600 form, (797, 2) gives TopRight and (3, 300) gives Left.
        If e.Location.X < BorderWidth And e.Location.Y < BorderWidth Then
            resizeDir = ResizeDirection.TopLeft
        ElseIf e.Location.X < BorderWidth And e.Location.Y > Me.Height - BorderWidth Then
            resizeDir = ResizeDirection.BottomLeft
        ElseIf e.Location.X > Me.Width - BorderWidth And e.Location.Y > Me.Height - BorderWidth Then
            resizeDir = ResizeDirection.BottomRight
        ElseIf e.Location.X > Me.Width - BorderWidth And e.Location.Y < BorderWidth Then
            resizeDir = ResizeDirection.TopRight
        ElseIf e.Location.X < BorderWidth Then
            resizeDir = ResizeDirection.Left
        ElseIf e.Location.X > Me.Width - BorderWidth Then
            resizeDir = ResizeDirection.Right
        ElseIf e.Location.Y < BorderWidth Then
            resizeDir = ResizeDirection.Top
        ElseIf e.Location.Y > Me.Height - BorderWidth Then
            resizeDir = ResizeDirection.Bottom
        Else
            resizeDir = ResizeDirection.None
        End If
    End Sub

    Private Sub TabPage1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage1.MouseEnter
        ' The child controls set the arrow again, so a sizing cursor chosen near the border does
        ' not stay once the mouse is over them.
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Click

    End Sub

    ''' <summary>
    ''' A left click on the second tab page also starts a form move.
    ''' </summary>
    Private Sub TabPage2_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabPage2.MouseClick
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            MoveForm()
        End If
    End Sub

    Private Sub TabPage2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage2.MouseEnter
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub btnminimize_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnminimize.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub btnminimize_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnminimize.MouseClick
        ' Click and MouseLeave restore the button's normal image, and MouseEnter swaps in the
        ' highlighted one. The same pattern is used for the other image buttons below.
        btnminimize.BackgroundImage = My.Resources._2024895475923021781

    End Sub

    Private Sub btnminimize_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnminimize.MouseEnter
        Me.Cursor = Cursors.Arrow
        btnminimize.BackgroundImage = My.Resources._2024895475923021781active
    End Sub

    Private Sub btnmaximize_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnmaximize.Click
        ' Toggles between maximized and normal.
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
        Else
            Me.WindowState = FormWindowState.Maximized
        End If

    End Sub

    Private Sub btnmaximize_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnmaximize.MouseClick
        btnmaximize.BackgroundImage = My.Resources.maximize_button

    End Sub

    Private Sub btnmaximize_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnmaximize.MouseEnter
        Me.Cursor = Cursors.Arrow
        btnmaximize.BackgroundImage = My.Resources.maximize_buttonacctive

    End Sub

    Private Sub btnclose_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub

    Private Sub Button1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseClick
        Button1.BackgroundImage = My.Resources.tick__1_
    End Sub

    Private Sub Button1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseEnter
        Me.Cursor = Cursors.Arrow
        Button1.BackgroundImage = My.Resources.tickactive
    End Sub

    Private Sub btnclose_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnclose.MouseClick
        btnclose.BackgroundImage = My.Resources.closebutton

    End Sub

    Private Sub btnclose_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnclose.MouseEnter
        Me.Cursor = Cursors.Arrow
        btnclose.BackgroundImage = My.Resources.closebutton1
    End Sub


    Private Sub TabControl1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.MouseEnter
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        ' The two labels act as tab selectors: Label2 selects the first page and Label1 the
        ' second.
        Me.TabControl1.SelectTab(0)
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        Me.TabControl1.SelectTab(1)
    End Sub

    Private Sub btnclose_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnclose.MouseLeave
        btnclose.BackgroundImage = My.Resources.closebutton
    End Sub

    Private Sub btnminimize_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnminimize.MouseLeave
        btnminimize.BackgroundImage = My.Resources._2024895475923021781
    End Sub

    Private Sub btnmaximize_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnmaximize.MouseLeave
        btnmaximize.BackgroundImage = My.Resources.maximize_button
    End Sub

    Private Sub DataGridView1_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        Dim dv1 As Integer
        ' A product that cannot be computed, for example from a non-numeric cell, is skipped by
        ' moving on to the next row.
        On Error Resume Next
        ' Column 4 is the one written below: its own change needs no recomputing (Mono raises the
        ' event again for every value written, which would recurse without end).
        If e.ColumnIndex = 4 Then Exit Sub
        ' Every row is recomputed, not only the edited one, on each change in any column other
        ' than 4.
        For dv1 = 0 To Me.DataGridView1.RowCount - 1
            If Me.DataGridView1.Rows(dv1).IsNewRow Then Exit For
            Me.DataGridView1.Item(4, dv1).Value = Me.DataGridView1.Item(2, dv1).Value * Me.DataGridView1.Item(3, dv1).Value
        Next
    End Sub

    Private Sub DataGridView1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        ' Handling this event replaces the grid's own error dialog with this message. Escape
        ' cancels the edit that caused it.
        MsgBox("Only Numbers Allowed" + Chr(13) + "Press Escape to Undo Changes", MsgBoxStyle.Exclamation, "Error")
    End Sub

    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Button1.BackgroundImage = My.Resources.tick__1_
    End Sub

    Private Sub Button2_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button2.MouseClick
        Button2.BackgroundImage = My.Resources.tick__1_
    End Sub

    Private Sub Button2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseEnter
        Button2.BackgroundImage = My.Resources.tickactive
    End Sub

    Private Sub Button2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseLeave
        Button2.BackgroundImage = My.Resources.tick__1_
    End Sub

    Private Sub DataGridView2_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellEndEdit
        On Error Resume Next
        ' Only columns 4 and 7 of the Clint grid are checked. An empty cell gives an empty string,
        ' which IsNumeric rejects, so leaving one of them blank also shows the prompt and clears
        ' the cell.
        If e.ColumnIndex = 7 Or e.ColumnIndex = 4 Then
            Dim value As String = DataGridView2.Rows(e.RowIndex).Cells(e.ColumnIndex).Value.ToString()
            If Not IsNumeric(value) Then
                MessageBox.Show("Please enter numeric value.")
                DataGridView2.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = String.Empty
            End If
        End If
    End Sub

    Private Sub TabPage2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabPage2.MouseMove
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            MoveForm()
        End If
    End Sub

    ''' <summary>
    ''' Dragging on the tab strip or on either tab page moves the form, like dragging the form
    ''' itself.
    ''' </summary>
    Private Sub TabControl1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabControl1.MouseMove
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            MoveForm()
        End If
    End Sub

    Private Sub TabPage1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabPage1.MouseMove
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            MoveForm()
        End If
    End Sub

    Private Sub DataGridView1_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles DataGridView1.RowsAdded
        ' The count from this event is replaced in Button1_Click by a count taken from the table,
        ' since Mono does not raise it for typed rows.
        add1 = add1 + 1
    End Sub

    Private Sub DataGridView1_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles DataGridView1.UserAddedRow, DataGridView2.UserAddedRow
        ' The new row is committed at once. Mono then adds one more empty grid row, which is dropped,
        ' and puts the cell back in the column the user went to (it takes column 0 in an empty grid).
        Me.BindingContext(sender.DataSource, sender.DataMember).EndCurrentEdit()
        ' The grid should show the bound rows plus the placeholder. For example, 5 bound rows with
        ' 7 grid rows means one extra row, and the row just above the placeholder is removed.
        If sender.RowCount > Me.BindingContext(sender.DataSource, sender.DataMember).Count + 1 Then sender.Rows.RemoveAt(sender.NewRowIndex - 1)
        sender.CurrentCell = sender.Item(newcolumn, sender.NewRowIndex - 1)
    End Sub

    ''' <summary>
    ''' Mono starts a new row only while no other new row is open, so each time the new-row
    ''' placeholder is entered the row before it is committed and the grid's new row is reset.
    ''' </summary>
    Private Sub DataGridView1_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.RowEnter, DataGridView2.RowEnter
        If e.RowIndex = sender.NewRowIndex Then
            ' The column is recorded only when the placeholder index equals the bound count, that
            ' is, when no uncommitted row sits before it. With 5 bound rows, that happens at index
            ' 5.
            If e.RowIndex = Me.BindingContext(sender.DataSource, sender.DataMember).Count Then newcolumn = e.ColumnIndex
            Me.BindingContext(sender.DataSource, sender.DataMember).EndCurrentEdit()
            sender.CancelEdit()
        End If
    End Sub

    Private Sub DataGridView1_RowsRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles DataGridView1.RowsRemoved
        ' Pairs with RowsAdded, so a removed row lowers the count again.
        add1 = add1 - 1
    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        If DataGridView1.Focused Then
            ' The last grid row is skipped, because while adding is allowed it is the new-row
            ' placeholder.
            If DataGridView1.CurrentCell.RowIndex <> DataGridView1.RowCount - 1 Then
                DataGridView1.CurrentCell.Value = Clipboard.GetText()
            End If
        ElseIf DataGridView2.Focused Then
            If DataGridView2.CurrentCell.RowIndex <> DataGridView2.RowCount - 1 Then
                DataGridView2.CurrentCell.Value = Clipboard.GetText()
            End If
        End If
    End Sub

    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        If DataGridView1.Focused Then
            If DataGridView1.CurrentCell IsNot Nothing Then
                Dim cellText As String = Convert.ToString(DataGridView1.CurrentCell.Value)
                ' Clipboard.SetText throws on an empty string, so an empty cell leaves the
                ' clipboard unchanged.
                If cellText <> "" Then
                    Clipboard.SetText(cellText)
                End If
            End If
        ElseIf DataGridView2.Focused Then
            If DataGridView2.CurrentCell IsNot Nothing Then
                Dim cellText As String = Convert.ToString(DataGridView2.CurrentCell.Value)
                If cellText <> "" Then
                    Clipboard.SetText(cellText)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' The two radio buttons set the mode. RadioButton1 allows adding inventory rows but not
    ''' deleting them, and RadioButton2 allows the reverse and turns on the snapshot comparison in
    ''' Button1_Click.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then
            Me.DataGridView1.AllowUserToAddRows = True
            Me.DataGridView1.AllowUserToDeleteRows = False
        Else
            Me.DataGridView1.AllowUserToAddRows = False
            Me.DataGridView1.AllowUserToDeleteRows = True
        End If
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ' This mirrors RadioButton1_CheckedChanged, so both handlers leave the grid in the same
        ' state whichever of them runs last.
        If RadioButton2.Checked = True Then
            Me.DataGridView1.AllowUserToAddRows = False
            Me.DataGridView1.AllowUserToDeleteRows = True
        Else
            Me.DataGridView1.AllowUserToAddRows = True
            Me.DataGridView1.AllowUserToDeleteRows = False
        End If
    End Sub
End Class
End Namespace
