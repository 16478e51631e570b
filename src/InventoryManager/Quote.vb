' Runs a quotation editor form over an OLE DB database, drawn as a borderless window that moves
' and resizes itself through Win32 messages and draws its own tab headers. Each line item is
' inserted into the scratch table QuoteTMP, which feeds the grid through dt2. The subtotal,
' discount, tax and cess totals are recomputed by chained TextChanged handlers on TextBox9,
' TextBox14 and TextBox15. Button2 stores QuoteTMP in Quote under the quote number and opens
' QuoteReport; Button4 turns the same rows into a sale across TempContents, Daybook, Ledjure,
' SalesReport and Billno and lowers Inventory quantities. Most handlers share one connection,
' Command and dataadapter, and OleDbConnection.Open throws when the connection is already open, so
' the order in which handlers open and close it matters.
Imports System.Data.OleDb
Namespace InventoryManager
Public Class Quote
  
    'For this sample use the following declares of the API functions and constants

    Public Declare Function ReleaseCapture Lib "user32" () As Boolean
    ''' <summary>
    ''' Both calls in this class send WM_NCLBUTTONDOWN with a hit-test code in wParam, which makes
    ''' Windows run its own move or size loop as though the user had pressed the caption or a
    ''' border.
    ''' </summary>
    Public Declare Function SendMessage Lib "user32" (ByVal hWnd As IntPtr, ByVal Msg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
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
    ''' Width in pixels of the band along each edge in which Form1_MouseMove treats the pointer as
    ''' being over a resize border.
    ''' </summary>
    Const BorderWidth As Integer = 6
    Public Enum ResizeDirection
        None = 0
        Left = 1
        TopLeft = 2
        Top = 3
        TopRight = 4
        Right = 5
        BottomRight = 6
        Bottom = 7
        BottomLeft = 8
    End Enum

    ''' <summary>
    ''' Holds the last edge direction found by Form1_MouseMove; Form1_MouseDown reads it, so a press
    ''' resizes in the direction of the most recent mouse move.
    ''' </summary>
    Private _resizeDir As ResizeDirection = ResizeDirection.None
    ''' <summary>
    ''' Setting the direction also sets the form cursor to the matching resize arrow, so the pointer
    ''' shape shows which way a drag will size the form. Opposite corners share one diagonal cursor,
    ''' and None restores the default.
    ''' </summary>
    Property resizeDir() As ResizeDirection
        Get
            Return _resizeDir
        End Get
        Set(ByVal value As ResizeDirection)

            _resizeDir = value
            Select Case value
                Case ResizeDirection.Left
                    Cursor = Cursors.SizeWE
                Case ResizeDirection.Right
                    Cursor = Cursors.SizeWE
                Case ResizeDirection.Top
                    Cursor = Cursors.SizeNS
                Case ResizeDirection.Bottom
                    Cursor = Cursors.SizeNS
                Case ResizeDirection.BottomLeft
                    Cursor = Cursors.SizeNESW
                Case ResizeDirection.TopRight
                    Cursor = Cursors.SizeNESW
                Case ResizeDirection.BottomRight
                    Cursor = Cursors.SizeNWSE
                Case ResizeDirection.TopLeft
                    Cursor = Cursors.SizeNWSE
                Case Else
                    Cursor = Cursors.Default
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Releases mouse capture first so that the non-client button-down message with HTCAPTION
    ''' starts the system move loop; the form then follows the pointer until the button is released.
    ''' </summary>
    Private Sub MoveForm()
        ReleaseCapture()
        SendMessage(Handle, WM_NCLBUTTONDOWN, HTCAPTION, 0)
    End Sub
    ''' <summary>
    ''' Maps the direction to a hit-test code. The -1 start value stays for None or any unmapped
    ''' value and skips the message, so a press away from the borders starts no resize. For example,
    ''' TopRight gives HTTOPRIGHT, and Windows then sizes from the top-right corner.
    ''' </summary>
    Private Sub ResizeForm(ByVal direction As ResizeDirection)
        Dim sizeDirection As Integer = -1
        Select Case direction
            Case ResizeDirection.Left
                sizeDirection = HTLEFT
            Case ResizeDirection.TopLeft
                sizeDirection = HTTOPLEFT
            Case ResizeDirection.Top
                sizeDirection = HTTOP
            Case ResizeDirection.TopRight
                sizeDirection = HTTOPRIGHT
            Case ResizeDirection.Right
                sizeDirection = HTRIGHT
            Case ResizeDirection.BottomRight
                sizeDirection = HTBOTTOMRIGHT
            Case ResizeDirection.Bottom
                sizeDirection = HTBOTTOM
            Case ResizeDirection.BottomLeft
                sizeDirection = HTBOTTOMLEFT
        End Select
        If sizeDirection <> -1 Then
            ReleaseCapture()
            SendMessage(Handle, WM_NCLBUTTONDOWN, sizeDirection, 0)

        End If
    End Sub
    Private Sub pnlCaption_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        If e.Button = MouseButtons.Left And Me.WindowState <> FormWindowState.Maximized Then
            MoveForm()
        End If
      
    End Sub
    Private Sub pnlCaption_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        resizeDir = ResizeDirection.None
    End Sub
    ''' <summary>
    ''' One connection, one Command and one dataadapter serve nearly every query in the form.
    ''' Handlers that call Open must find the connection closed. DataAdapter.Fill opens a closed
    ''' connection by itself and closes it again, which lets several handlers query without opening
    ''' it.
    ''' </summary>
    Dim connectionstring As String = My.Settings.InventoryManagerConnectionString1
    Dim connection As New OleDbConnection(connectionstring)
   
    Dim selectstatement As String
    Dim Command As New OleDbCommand
    Dim dataadapter As New OleDbDataAdapter
    ''' <summary>
    ''' dt backs the item and quote pick lists. dt2 is the table the grid shows after Button1_Click,
    ''' and DataGridView1_RowsRemoved writes it back to QuoteTMP. In a multi-name Dim with New, each
    ''' name gets its own table.
    ''' </summary>
    Dim dt, dt2 As New DataTable
    Dim dealer, qty As Integer
    ''' <summary>
    ''' Button1_Click sets tax1 and cess1 from the latest subtotal, and TextBox15_TextChanged adds
    ''' them into TextBox14. Button4_Click_1 also writes them to Common and TempCommon.
    ''' </summary>
    Dim tax1, cess1, total1 As Double
    Dim Quoteno As Integer
    ''' <summary>
    ''' command5 is reused for the Billno and Ledjure inserts in Button4_Click_1. Its parameters are
    ''' cleared before each reuse.
    ''' </summary>
    Dim command5 As New OleDbCommand

    ''' <summary>
    ''' Empties QuoteTMP whenever the form closes, which discards lines not yet saved to Quote. The
    ''' connection must already be closed when closing starts, because Open throws otherwise.
    ''' </summary>
    Private Sub Quote_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        connection.Open()
        Command.Connection = connection
        Command.CommandText = "delete * from QuoteTMP"
        Command.ExecuteNonQuery()
        connection.Close()
    End Sub

    ''' <summary>
    ''' If RadioButton2 was unchecked, checking it runs RadioButton2_CheckedChanged. That handler
    ''' shows the client list in ComboBox1 and hides the free-text name box.
    ''' </summary>
    Private Sub Purchase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RadioButton2.Checked = True
    End Sub
    ''' <summary>
    ''' Presses while the form is maximized are ignored, so a maximized form is neither sized nor
    ''' moved from here.
    ''' </summary>
    Private Sub Form1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        If e.Button = MouseButtons.Left And Me.WindowState <> FormWindowState.Maximized Then
            'Here is the whole trick you have to do a check if mousecursor is located at the right position before resizing it's needed to do it at mouse down
            ResizeForm(resizeDir)
        End If
    End Sub

    ''' <summary>
    ''' Dragging with the left button anywhere on the form's own surface moves the window. Otherwise
    ''' the pointer is tested against the BorderWidth band, corners first, so a corner wins over the
    ''' two edges it touches. On a 400 by 300 form, (398, 2) gives TopRight, (3, 150) falls past the
    ''' corners to Left, and (200, 150) gives None.
    ''' </summary>
    Private Sub Form1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove

        If e.Button = MouseButtons.Left Then
            MoveForm()
        End If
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

    Private Sub TabPage2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Cursor = Cursors.Arrow

    End Sub
    ''' <summary>
    ''' Form1_MouseMove runs only over the form's own surface. Without this handler, a resize cursor
    ''' chosen near a border would stay set when the pointer moves onto the tab page.
    ''' </summary>
    Private Sub TabPage1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.MouseEnter

        Cursor = Cursors.Arrow

    End Sub
    ''' <summary>
    ''' Draws each tab header of TabControl1. The selected tab and the whole control area are filled
    ''' with the form's BackColor, and the selected title is drawn in WhiteSmoke; other tabs get
    ''' BackColor and a black title. Every brush and the StringFormat are disposed within the same
    ''' call.
    ''' </summary>
    Private Sub TabControl1_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles TabControl1.DrawItem
        Dim _TabPage As TabPage = Me.TabControl1.TabPages(e.Index)

        Dim _Brush As Brush
        Dim _BrushThemeBack As Brush
        Dim _TabBounds As System.Drawing.RectangleF
        Dim _PageRect As System.Drawing.RectangleF
        Dim g As Graphics = e.Graphics
        _TabBounds = New System.Drawing.RectangleF
        _PageRect = New System.Drawing.RectangleF(TabControl1.Left, TabControl1.Top, TabControl1.Width, TabControl1.Height)
        Dim stringFormat As New StringFormat()
        stringFormat.Alignment = StringAlignment.Center
        Dim _TabTitle As String = _TabPage.Text
        ' When the item is drawn with no state flags, the band from the control's top to 2 pixels
        ' above the page is painted in BackColor, covering the strip behind the headers.
        If e.State = DrawItemState.None Then
            Dim back As New RectangleF(TabControl1.Left, TabControl1.Top, TabControl1.Width, _TabPage.Bounds.Top - 2)

            Dim brush As Brush

            brush = New SolidBrush(BackColor)
            g.FillRectangle(brush, back)
            brush.Dispose()

        End If
        ' For the selected tab with e.Bounds at (2, 2, 80, 20), the text box becomes (2, 4, 80,
        ' 18). After the 1 pixel offset it is (2, 5, 80, 18).
        If (Me.TabControl1.SelectedIndex = e.Index) Then
            _TabBounds = New RectangleF(e.Bounds.X, (e.Bounds.Y + 2.0!), e.Bounds.Width, (e.Bounds.Height - 2.0!))
            _BrushThemeBack = New SolidBrush(Color.WhiteSmoke)
            _Brush = New SolidBrush(BackColor)
            g.FillRectangle(_Brush, e.Bounds)
            _TabBounds.Offset(0.0!, 1.0!)
            _Brush.Dispose()
            _Brush = New SolidBrush(BackColor)
            g.FillRectangle(_Brush, _PageRect)
            _Brush.Dispose()
            g.DrawString(_TabTitle, TabControl1.Font, _BrushThemeBack, _TabBounds, stringFormat)
            _BrushThemeBack.Dispose()
        Else
            _Brush = New SolidBrush(BackColor)
            _TabBounds = New RectangleF(e.Bounds.X, e.Bounds.Y, e.Bounds.Width, (e.Bounds.Height + 2.0!))
            Dim rect As New RectangleF(TabControl1.Left + 1, TabControl1.Top + e.Bounds.Y + e.Bounds.Height + 3, TabControl1.Width - 3, TabControl1.Height - (e.Bounds.Y + e.Bounds.Height + 4))
            g.FillRectangle(_Brush, _TabBounds)
            _Brush.Dispose()
            _Brush = New SolidBrush(Color.Black)
            _TabBounds.Offset(0.0!, 3.0!)
            g.DrawString(_TabTitle, TabControl1.Font, _Brush, _TabBounds, stringFormat)
            _Brush.Dispose()
        End If
        stringFormat.Dispose()
    End Sub

    Private Sub TabControl1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.MouseEnter
        Cursor = Cursors.Arrow
    End Sub
    Private Sub Label35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TabControl1.SelectTab(1)
    End Sub
    Private Sub Label37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label37.Click
        TabControl1.SelectTab(0)
    End Sub
    Private Sub TabPage2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        If e.Button = MouseButtons.Left Then
            MoveForm()
        End If
    End Sub
    ''' <summary>
    ''' Left-button drags over TabPage1, TabControl1 and Label37 call MoveForm. Mouse events on
    ''' these child controls do not reach Form1_MouseMove.
    ''' </summary>
    Private Sub TabPage1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabPage1.MouseMove

        If e.Button = MouseButtons.Left Then
            MoveForm()
        End If
    End Sub
    Private Sub TabControl1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabControl1.MouseMove

        If e.Button = MouseButtons.Left Then
            MoveForm()
        End If
    End Sub

    Private Sub Label35_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        If e.Button = MouseButtons.Left Then
            MoveForm()
        End If
    End Sub
    Private Sub Label37_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label37.MouseMove
        If e.Button = MouseButtons.Left Then
            MoveForm()
        End If
    End Sub

    Private Sub PurchaseReturnToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurchaseReturnToolStripMenuItem.Click
        TabControl1.SelectTab(1)
    End Sub

    Private Sub PurchaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurchaseToolStripMenuItem.Click
        TabControl1.SelectTab(0)
    End Sub


    ''' <summary>
    ''' In client mode the name comes from ComboBox1. The discount is read back through
    ''' discountvalue after discountcheck and placed in TextBox9, which recomputes the totals.
    ''' Leaving client mode clears ComboBox1.Text, which runs ComboBox1_TextChanged; its lookup on
    ''' an empty name normally finds no row and blanks the address fields.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If (RadioButton2.Checked) Then
            TextBox17.Visible = False
            ComboBox1.Visible = True
            TextBox17.Text = ""
            discountcheck(ComboBox1.Text)
            TextBox9.Text = discountvalue

        Else
            TextBox17.Visible = True
            ComboBox1.Visible = False
            ComboBox1.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Sets the same visibility that RadioButton2_CheckedChanged sets for the opposite state, so
    ''' either handler leaves exactly one of the two name inputs shown.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If (RadioButton1.Checked) Then
            TextBox17.Visible = True
            ComboBox1.Visible = False
        Else
            TextBox17.Visible = False
            ComboBox1.Visible = True
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        AddressEntry.ShowDialog()

    End Sub

    ''' <summary>
    ''' Asc of the Enter character is 13, the same value as Keys.Enter, so this test catches Enter.
    ''' The AddressEntry dialog then opens modally, and this form waits until the dialog closes.
    ''' </summary>
    Private Sub TextBox17_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox17.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            AddressEntry.ShowDialog()
            Exit Sub
        End If
    End Sub

    Private Sub TextBox17_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox17.LostFocus
      
    End Sub

    Private Sub TextBox17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox17.TextChanged

    End Sub

    Private Sub ComboBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox1.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            AddressEntry.ShowDialog()
            Exit Sub
        End If
    End Sub

    Private Sub ComboBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.LostFocus
     
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged


        
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
       

    End Sub
    
    ''' <summary>
    ''' Looks up the Inventory Amount for the item name in TextBox4 and shows it in TextBox5, the
    ''' figure that TextBox5_TextChanged multiplies by the quantity. An unknown name gives 0 through
    ''' the inner Catch. If the shared connection is already open, Open throws and the outer Catch
    ''' skips the lookup entirely, leaving TextBox5 as it was. This happens when Button1_Click
    ''' clears TextBox4 while it holds the connection.
    ''' </summary>
    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged

        Try
            connection.Open()
            Command.Connection = connection
            Command.CommandText = "select Amount from Inventory where ItemName=?"
            Command.Parameters.Clear()
            Command.Parameters.AddWithValue("?", TextBox4.Text)
            dataadapter.SelectCommand = Command
            Dim dt As New DataTable
            dt.Clear()
            dataadapter.Fill(dt)
            Command.Parameters.Clear()
            Try
                TextBox5.Text = dt.Rows(0).Item("Amount")
            Catch
                TextBox5.Text = 0
            End Try
            
            connection.Close()
        Catch

        End Try
    End Sub
    
 
    ''' <summary>
    ''' Copies the slno column and the item name of the picked entry into TextBox3 and TextBox4. The
    ''' TextBox4 change then fetches the item's price, and the list hides itself.
    ''' </summary>
    Private Sub ListView1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListView1.MouseDoubleClick
        TextBox3.Text = ListView1.SelectedItems(0).Text
        TextBox4.Text = ListView1.SelectedItems(0).SubItems(1).Text
        ListView1.Visible = False
    End Sub
    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged

    End Sub
   
    ''' <summary>
    ''' Runs each time TabPage1 is entered. It clears QuoteTMP, proposes the next quote number and
    ''' loads the client names into ComboBox1. If the highest Quoteno in Quote is 41, TextBox1 shows
    ''' 42. If filling or converting fails, numbering starts at 1.
    ''' </summary>
    Private Sub TabPage1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage1.Enter
        connection.Open()
        Command.Connection = connection

        Command.CommandText = "delete * from QuoteTMP"
        Command.ExecuteNonQuery()
        Command.CommandText = "select distinct max(Quoteno) as mbill from Quote"
        dataadapter.SelectCommand = Command
        Dim dt As New DataTable
        dt.Clear()
        Try
            dataadapter.Fill(dt)
            TextBox1.Text = Val(dt.Rows(0).Item("mbill")) + 1
        Catch
            TextBox1.Text = 1
        End Try
        ' The same table is cleared and filled again with client names, then bound to ComboBox1
        ' with name as the displayed column.
        Command.CommandText = "select name from Clint order by name"
        dataadapter.SelectCommand = Command
        dt.Clear()
        dataadapter.Fill(dt)
        ComboBox1.DataSource = dt
        ComboBox1.DisplayMember = "name"

        connection.Close()
    End Sub

    ''' <summary>
    ''' Button1_Click writes clintaddress into every new line, so an address typed here overrides
    ''' the one from the client lookup. This handler also runs when ComboBox1_TextChanged fills or
    ''' blanks TextBox2.
    ''' </summary>
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        clintaddress = TextBox2.Text
    End Sub

    ''' <summary>
    ''' Close on a closed OleDbConnection does nothing, so closing first lets the following Open
    ''' succeed whatever state the shared connection was in. The handler then fills the address,
    ''' place and phone for the named client and refreshes the discount. A name with no match raises
    ''' an error on Rows(0), and the Catch blanks TextBox2. On exit the connection is closed, even
    ''' when a caller had it open.
    ''' </summary>
    Private Sub ComboBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.TextChanged
        connection.Close()
        connection.Open()
      
        Try
            selectstatement = "select * from clint where Name=?"
            Dim command3 As New OleDbCommand(selectstatement, connection)
            command3.Parameters.AddWithValue("?", ComboBox1.Text.ToString)
            Dim adapter3 As New OleDbDataAdapter(command3)
            Dim dt12 As New DataTable
            adapter3.Fill(dt12)
            clintaddress = ""
            clintplace = ""
            clintphno = ""
            TextBox2.Text = dt12.Rows(0).Item("Address")
            ' The client's address, place and phone are kept in clintaddress, clintplace and
            ' clintphno for Button1 to write into each line. They are blanked first, so when no
            ' client matches no earlier client's values are kept.
            clintaddress = dt12.Rows(0).Item("Address")
            clintplace = dt12.Rows(0).Item("Place")
            clintphno = dt12.Rows(0).Item("Phno")
            discountcheck(ComboBox1.Text)
            TextBox9.Text = discountvalue
        Catch
            TextBox2.Text = ""
        End Try
        connection.Close()
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' Runs when rows leave the grid, including a user deletion. On Error Resume Next lets each
    ''' statement continue past failures. Update writes dt2's removed rows back to QuoteTMP, using
    ''' the commands of the OleDbCommandBuilder made in Button1_Click. TextBox14 then becomes the
    ''' plain sum of grid column 4 (Amount); for example, remaining amounts of 100 and 250 give 350.
    ''' </summary>
    Private Sub DataGridView1_RowsRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles DataGridView1.RowsRemoved
        On Error Resume Next

        Command.Connection = connection
        Command.CommandText = "Select Slno,ItemName,Prise,Qty,Amount from QuoteTMP"
        dataadapter.SelectCommand = Command
        dataadapter.Update(dt2)
        TextBox14.Text = 0
        Dim i As Integer
        For i = 0 To DataGridView1.RowCount - 1

            TextBox14.Text = Val(TextBox14.Text) + Val(DataGridView1.Item(4, i).Value)
        Next

    End Sub

    ''' <summary>
    ''' Computes the line amount as price times quantity through Val, which reads leading digits and
    ''' gives 0 for text that does not start with a number. For example, 25 and 4 give 100. A change
    ''' in either TextBox5 or TextBox7 recomputes it.
    ''' </summary>
    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged
        TextBox8.Text = Val(TextBox5.Text) * Val(TextBox7.Text)
    End Sub

    ''' <summary>
    ''' TrapKey decides whether the typed character is rejected; a True result marks the key
    ''' handled, so it never reaches the box. Enter adds the line at once by calling Button1_Click
    ''' with the key event's arguments.
    ''' </summary>
    Private Sub TextBox7_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox7.KeyPress
        e.Handled = TrapKey(Asc(e.KeyChar))
        If Asc(e.KeyChar) = Keys.Enter Then
            Button1_Click(sender, e)
            Exit Sub
        End If
    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged
        TextBox8.Text = Val(TextBox5.Text) * Val(TextBox7.Text)
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
      
    End Sub

    Private Sub ListView5_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListView5.MouseClick

    End Sub

    ''' <summary>
    ''' Loads the saved quote chosen by double-click. It clears QuoteTMP and copies into it the
    ''' Quote rows with the chosen number and date. It then restores the client mode, name and
    ''' address, binds the grid and recomputes the subtotal and discount.
    ''' </summary>
    Private Sub ListView5_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListView5.MouseDoubleClick
        TextBox1.Text = ListView5.SelectedItems(0).Text
        DateTimePicker1.Value = ListView5.SelectedItems(0).SubItems(1).Text


        connection.Open()
        Command.Connection = connection
        Command.CommandText = "delete * from QuoteTMP"
        Command.ExecuteNonQuery()
        ' The date is written with the invariant culture as MM/dd/yyyy HH:mm:ss inside # marks.
        ' This gives the month-first form that #-delimited date literals expect, whatever the
        ' machine's regional settings.
        Dim command6 As New OleDbCommand("insert into QuoteTMP select * from Quote where Quoteno=? and Date=#" & DateTimePicker1.Value.ToString("MM/dd/yyyy HH:mm:ss", Globalization.CultureInfo.InvariantCulture) & "#", connection)
        command6.Parameters.AddWithValue("?", TextBox1.Text)
        command6.ExecuteNonQuery()
        Command.CommandText = "select * from QuoteTMP"
        Dim dt As New DataTable
        dt.Clear()
        dataadapter.SelectCommand = Command
        dataadapter.Fill(dt)

        ' A Dealer value of 1 marks a quote for a listed client and selects client mode; otherwise
        ' the name goes to the free-text box. Setting ComboBox1.Text runs ComboBox1_TextChanged,
        ' which leaves the shared connection closed. The later steps only call Fill, which opens a
        ' closed connection by itself.
        If dt.Rows(0).Item("Dealer") = 1 Then
            RadioButton2.Checked = True
            ComboBox1.Text = dt.Rows(0).Item("DealerName")
        Else
            RadioButton1.Checked = True
            TextBox17.Text = dt.Rows(0).Item("DealerName")

        End If
        TextBox2.Text = dt.Rows(0).Item("Address")

        ' The grid is bound to this local table, not to the field dt2 that
        ' DataGridView1_RowsRemoved writes back. Row deletion is turned off below, so a loaded
        ' quote's lines cannot be removed from the grid.
        Dim dt2 As New DataTable
        Command.Connection = connection
        Command.CommandText = "Select Slno,ItemName,Prise,Qty,Amount from QuoteTMP"

        dt2.Clear()
        dataadapter.SelectCommand = Command
        dataadapter.Fill(dt2)
        DataGridView1.DataSource = dt2
        ' Only the discount is recomputed here, as TextBox9 percent of the summed amounts; a sum
        ' of 1000 at 10 percent gives 100. Setting TextBox15 runs TextBox15_TextChanged, which
        ' adds tax1 and cess1 to TextBox14 and subtracts the discount.
        Command.CommandText = "select sum(Amount) as sum1 from QuoteTMP"
        Dim dt3 As New DataTable
        dt3.Clear()
        dataadapter.SelectCommand = Command
        dataadapter.Fill(dt3)
        TextBox14.Text = dt3.Rows(0).Item("sum1")
        TextBox15.Text = Val(TextBox14.Text) * Val(TextBox9.Text) / 100
        DataGridView1.AllowUserToDeleteRows = False
        connection.Close()
        ListView5.Visible = False
    End Sub


    Private Sub ListView5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView5.SelectedIndexChanged
      
    End Sub

    Private Sub ComboBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Asc(e.KeyChar) = Keys.Enter Then
            AddressEntry.ShowDialog()
            Exit Sub
        End If
    End Sub

    Private Sub TextBox27_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Asc(e.KeyChar) = Keys.Enter Then
            AddressEntry.ShowDialog()
            Exit Sub
        End If
    End Sub

    Private Sub ComboBox2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
    
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
       
    End Sub

    Private Sub TextBox27_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
      
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) 
        AddressEntry.ShowDialog()

    End Sub

    Private Sub DataGridView2_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub TextBox36_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
       
    End Sub

    Private Sub TextBox5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox5.KeyPress
        e.Handled = TrapKey(Asc(e.KeyChar))
    End Sub

    Private Sub TextBox8_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox8.KeyPress
        e.Handled = TrapKey(Asc(e.KeyChar))
    End Sub

    Private Sub TextBox13_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox13.KeyPress
        e.Handled = TrapKey(Asc(e.KeyChar))
    End Sub

    ''' <summary>
    ''' One handler filters the keys of TextBox12, TextBox9, TextBox15, TextBox11 and TextBox10
    ''' through TrapKey.
    ''' </summary>
    Private Sub TextBox12_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox12.KeyPress, TextBox9.KeyPress, TextBox15.KeyPress, TextBox11.KeyPress, TextBox10.KeyPress
        e.Handled = TrapKey(Asc(e.KeyChar))
    End Sub

    Private Sub TextBox19_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        e.Handled = TrapKey(Asc(e.KeyChar))
    End Sub

    Private Sub TextBox26_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        e.Handled = TrapKey(Asc(e.KeyChar))
    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    ''' <summary>
    ''' Recomputes the discount whenever the percentage changes; TextBox9 at 5 on a sum of 2000
    ''' gives TextBox15 = 100. It opens the connection only when it finds it closed and restores
    ''' that state afterward. This matters because ComboBox1_TextChanged sets TextBox9 while holding
    ''' the connection open, and calling Open then would throw.
    ''' </summary>
    Private Sub TextBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox9.TextChanged
        Dim wasOpen As Boolean = connection.State = ConnectionState.Open
        If Not wasOpen Then connection.Open()
        Try
            Command.Connection = connection
            Command.CommandText = "select sum(Amount) as sum1 from QuoteTMP"
            Dim dt3 As New DataTable
            dt3.Clear()
            dataadapter.SelectCommand = Command
            dataadapter.Fill(dt3)
            TextBox14.Text = dt3.Rows(0).Item("sum1")
            TextBox15.Text = Val(TextBox14.Text) * Val(TextBox9.Text) / 100
        Catch

        End Try
        If Not wasOpen Then connection.Close()
    End Sub
    ''' <summary>
    ''' Turns TextBox14 into the grand total by adding tax1 and cess1 to its current value and
    ''' subtracting the discount; for example, 1000 + 50 + 0.5 - 100 = 950.5. Because it builds on
    ''' whatever TextBox14 holds, TextBox9_TextChanged and the quote loading handlers set TextBox14
    ''' to the plain subtotal just before changing TextBox15. A second change without that reset
    ''' adds tax and cess again.
    ''' </summary>
    Private Sub TextBox15_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox15.TextChanged
        Try
            TextBox14.Text = Val(TextBox14.Text) + tax1 + cess1 - Val(TextBox15.Text)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Turns the quote in QuoteTMP into a sale. It empties SalesReport and TempContents, picks the
    ''' next bill number and copies the lines into TempContents under it. It then records totals in
    ''' Common and TempCommon, replaces this bill's Daybook rows, writes Billno, Ledjure and
    ''' SalesReport rows, and lowers each item's Inventory quantity. Finally it opens a report form
    ''' or starts a background worker and refreshes this form. The connection is opened once at the
    ''' start, so it must be closed on entry.
    ''' </summary>
    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        connection.Open()
        Dim command2 As New OleDbCommand
        command2.Connection = connection
        command2.CommandText = "delete * from SalesReport"
        command2.ExecuteNonQuery()
        command2.CommandText = "delete * from TempContents"
        command2.ExecuteNonQuery()

        Dim dataadapter2 As New OleDbDataAdapter
        Dim dt As New DataTable
        Dim command4 As New OleDbCommand

        command4.Connection = connection
        command4.CommandText = "select * from Billno"
        dataadapter2.SelectCommand = command4
        dt.Clear()
        dataadapter2.Fill(dt)

        ' The bill number is 1 more than the last Billno row, in the order the provider returns
        ' the rows, or 1 for an empty table. For example, a last row of 17 gives 18.
        If dt.Rows.Count > 0 Then
            Module1.billno = dt.Rows(dt.Rows.Count - 1).Item("Billno") + 1
        Else
            Module1.billno = 1
        End If

        Command.Connection = connection
        ' Renames QuoteTMP columns to TempContents names, such as DealerName to ClintName, Prise
        ' to UnitPrice and Qty to Quantity. Every line is stamped with the bill number as a
        ' literal.
        Command.CommandText = "insert into TempContents select Date,DealerName as ClintName,Address,Place,Phno,ItemName,Prise as UnitPrice,Qty as Quantity,Amount,Tax as tax,TaxAmt as taxamount,Cess as cess,CessAmt as cessamount," & billno & " as Billno,Slno from QuoteTMP"
        Command.ExecuteNonQuery()
        Dim command3, command33, command4444 As OleDbCommand
        ' Common and TempCommon each get one summary row built by concatenation: the date, the
        ' discount (TextBox15), tax1, the grand total (TextBox14) and cess1, in that column order.
        ' TempCommon has an extra constant second column.
        Dim ss As String = "insert into Common values( '" & DateTimePicker1.Value & " ','" & Val(TextBox15.Text) & "','" & tax1 & "','" & Val(TextBox14.Text) & "','" & cess1 & "')"
        command3 = New OleDbCommand(ss, connection)
        command3.ExecuteNonQuery()
        ss = "insert into TempCommon values( '" & DateTimePicker1.Value.ToString & " ',' asd ','" & Val(TextBox15.Text) & "','" & tax1 & "','" & Val(TextBox14.Text) & "','" & cess1 & "')"
        command33 = New OleDbCommand(ss, connection)
        command33.ExecuteNonQuery()
        ' Deleting this bill's Daybook rows first means that a second run with the same bill
        ' number replaces its day-book lines instead of adding another set.
        ss = "delete * from daybook where billno=" & billno & ""
        command33.CommandText = ss
        command33.Connection = connection
        command33.ExecuteNonQuery()
        ' The Daybook and SalesReport inserts below embed invoice, billvalue and amtinword, which
        ' are read after these three calls.
        invoiceread()
        billcheck()
        stramtcalc(TextBox14.Text)
        Dim commandd7, command44 As OleDbCommand
        Dim ss78 As String
        ' When billvalue is 1, the Daybook rows get invoice number 0; otherwise they take the
        ' current invoice value. Both branches copy every TempContents line with the amount in
        ' words and the grand total from TextBox14.
        If billvalue = 1 Then


            ss78 = "insert into Daybook select DATE as Date1,ItemName,ClintName,Address,Place,Phno,Quantity,UnitPrice,Amount,tax,taxamount,cess,cessamount,billno,Slno,'" & amtinword & "' as amtinword," & Val(TextBox14.Text) & " as total,0 as invoiceno from Tempcontents"
            commandd7 = New OleDbCommand(ss78, connection)
            commandd7.ExecuteNonQuery()
        Else
            ss78 = "insert into Daybook select DATE as Date1,ItemName,ClintName,Address,Place,Phno,Quantity,UnitPrice,Amount,tax,taxamount,cess,cessamount,billno,Slno,'" & amtinword & "' as amtinword," & Val(TextBox14.Text) & " as total," & invoice & " as invoiceno from Tempcontents"
            command44 = New OleDbCommand(ss78, connection)
            command44.ExecuteNonQuery()
        End If
        command5.Connection = connection
        command5.Parameters.Clear()
        command5.CommandText = "insert into Billno values (" & billno & ")"
        ' From here to the end of the method, On Error Resume Next is in force: a failing
        ' statement is skipped and the next one runs. A failed Billno or Ledjure insert therefore
        ' does not stop the stock update or the report step.
        On Error Resume Next
        command5.ExecuteNonQuery()
        ' Ledjure gets one credit row typed Sales for each sold line. It then gets single rows
        ' typed Tax (Val of TextBox12) and Cess (Val of TextBox13) as credits, and one typed
        ' Discount carrying Val of TextBox5 as a debit. The date is concatenated, and the amounts
        ' go through parameters.
        command5.CommandText = "insert into Ledjure select DATE,Slno,ItemName,Quantity,UnitPrice,'Sales' as Type,0 as Debit,Amount as Credit from tempcontents"
        command5.ExecuteNonQuery()
        command5.CommandText = "insert into Ledjure values('" & DateTimePicker1.Value & "' ,'','',0,0,'Tax',0,?)"
        command5.Parameters.Clear()
        command5.Parameters.AddWithValue("?", Val(TextBox12.Text))
        command5.ExecuteNonQuery()
        command5.CommandText = "insert into Ledjure values('" & DateTimePicker1.Value & "' ,'','',0,0,'Cess',0,?)"
        command5.Parameters.Clear()
        command5.Parameters.AddWithValue("?", Val(TextBox13.Text))
        command5.ExecuteNonQuery()
        command5.CommandText = "insert into Ledjure values('" & DateTimePicker1.Value & "' ,'','',0,0,'Discount',?,0)"
        command5.Parameters.Clear()
        command5.Parameters.AddWithValue("?", Val(TextBox5.Text))
        command5.ExecuteNonQuery()
        command5.Parameters.Clear()
       
        ss78 = "insert into SalesReport select  ItemName,ClintName,Address,Place,Phno,Quantity,UnitPrice,Amount,tax,taxamount,cess,cessamount,billno,Slno,'" & amtinword & "' as amtinword," & Val(TextBox14.Text) & " as total," & invoice & " as invoiceno from Tempcontents"

        Dim commandd9 As New OleDbCommand(ss78, connection)
        commandd9.ExecuteNonQuery()
        Update()
        count = DataGridView1.RowCount
        Dim i As Integer
        Dim ss89 As String
        ' For each grid row, the Inventory row with the same item name (grid column 1) is read.
        ' Its Quantity is lowered by the row's quantity (grid column 3) and written back through
        ' the command builder; stock of 50 and a line quantity of 4 leave 46. An item missing from
        ' Inventory fails on Rows(0), and that failure is skipped.
        For i = 0 To count - 1
            ss89 = "select * from Inventory where ItemName=?"

            Dim command19 As New OleDbCommand(ss89, connection)
            command19.Parameters.AddWithValue("?", DataGridView1.Item(1, i).Value)
            Dim dataadapter9 As New OleDbDataAdapter(command19)
            Dim dt31 As New DataTable
            Dim ds1 As New DataSet
            Dim commandbuilder100 As New OleDbCommandBuilder(dataadapter9)

            dataadapter9.Fill(dt31)
            On Error Resume Next
            dt31.Rows(0).Item("Quantity") = dt31.Rows(0).Item("Quantity") - Val(DataGridView1.Item(3, i).Value)
            dataadapter9.Update(dt31)

        Next
        ' A billvalue of 1 picks SalesReport and BackgroundWorker1; other values pick
        ' SalesReportInvoice and BackgroundWorker2. With preview = 1, the report form opens
        ' maximized as a child of InventoryManager1. Otherwise the worker on Inventory starts and
        ' Button10_Click closes and reopens this form.
        billcheck()
        If billvalue = 1 Then
            If preview = 1 Then
                SalesReport.MdiParent = InventoryManager1
                SalesReport.Show()
                SalesReport.WindowState = FormWindowState.Maximized
                SalesReport.Focus()
            Else
                Inventory.BackgroundWorker1.RunWorkerAsync()
                Button10_Click(sender, e)
            End If
        Else
            If preview = 1 Then
                SalesReportInvoice.MdiParent = InventoryManager1
                SalesReportInvoice.Show()
                SalesReportInvoice.WindowState = FormWindowState.Maximized
                SalesReportInvoice.Focus()
            Else
                Inventory.BackgroundWorker2.RunWorkerAsync()
                Button10_Click(sender, e)
            End If
        End If
        Dim command20 As New OleDbCommand
        command20.Connection = connection
        connection.Close()
    End Sub

    ''' <summary>
    ''' Blanking ComboBox1 whenever the form becomes active again, such as after a dialog closes,
    ''' runs ComboBox1_TextChanged. Its lookup on an empty name normally fails and clears TextBox2
    ''' together with the stored client address, place and phone.
    ''' </summary>
    Private Sub Quote_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ComboBox1.Text = ""
    End Sub

    ''' <summary>
    ''' Enter lists each distinct Quoteno and Date pair from Quote in ListView5, with the number
    ''' first and the date as a sub-item, and focuses the list. Fill opens the closed connection by
    ''' itself. Picking an entry loads that quote, and the list hides when it loses focus.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            Command.Connection = connection
            Command.CommandText = "select distinct Quoteno,Date from Quote order by Quoteno"
            dataadapter.SelectCommand = Command
            dt.Clear()
            ListView5.Items.Clear()
            dataadapter.Fill(dt)
            Dim i As Integer
            For i = 0 To dt.Rows.Count - 1
                ListView5.Items.Add(dt.Rows(i).Item("Quoteno"))
                ListView5.Items(i).SubItems.Add(dt.Rows(i).Item("Date"))
            Next
            ListView5.Visible = True
            ListView5.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Opens the same listing as Enter in TextBox1_KeyPress, triggered here by a double-click.
    ''' </summary>
    Private Sub TextBox1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox1.MouseDoubleClick
        Command.Connection = connection
        Command.CommandText = "select distinct Quoteno,Date from Quote order by Quoteno"
        dataadapter.SelectCommand = Command
        dt.Clear()
        ListView5.Items.Clear()
        dataadapter.Fill(dt)
        Dim i As Integer
        For i = 0 To dt.Rows.Count - 1
            ListView5.Items.Add(dt.Rows(i).Item("Quoteno"))
            ListView5.Items(i).SubItems.Add(dt.Rows(i).Item("Date"))
        Next
        ListView5.Visible = True
        ListView5.Focus()
    End Sub

    ''' <summary>
    ''' Enter loads the selected quote the same way ListView5_MouseDoubleClick does. Here any
    ''' exception, such as no selected item or no copied rows, ends in the empty Catch.
    ''' </summary>
    Private Sub ListView5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ListView5.KeyPress
        Try
            If Asc(e.KeyChar) = Keys.Enter Then
                TextBox1.Text = ListView5.SelectedItems(0).Text
                DateTimePicker1.Value = ListView5.SelectedItems(0).SubItems(1).Text
                connection.Open()
                Command.Connection = connection
                Command.CommandText = "delete * from QuoteTMP"
                Command.ExecuteNonQuery()
                Dim command6 As New OleDbCommand("insert into QuoteTMP select * from Quote where Quoteno=? and Date=#" & DateTimePicker1.Value.ToString("MM/dd/yyyy HH:mm:ss", Globalization.CultureInfo.InvariantCulture) & "#", connection)
                command6.Parameters.AddWithValue("?", TextBox1.Text)
                command6.ExecuteNonQuery()
                Command.CommandText = "select * from QuoteTMP"
                Dim dt As New DataTable
                dt.Clear()
                dataadapter.SelectCommand = Command
                dataadapter.Fill(dt)
                If dt.Rows(0).Item("Dealer") = 1 Then
                    RadioButton2.Checked = True
                    ComboBox1.Text = dt.Rows(0).Item("DealerName")
                Else
                    RadioButton1.Checked = True
                    TextBox17.Text = dt.Rows(0).Item("DealerName")
                End If
                TextBox2.Text = dt.Rows(0).Item("Address")
                Dim dt2 As New DataTable
                Command.Connection = connection
                Command.CommandText = "Select Slno,ItemName,Prise,Qty,Amount from QuoteTMP"
                dt2.Clear()
                dataadapter.SelectCommand = Command
                dataadapter.Fill(dt2)
                DataGridView1.DataSource = dt2
                Command.CommandText = "select sum(Amount) as sum1 from QuoteTMP"
                Dim dt3 As New DataTable
                dt3.Clear()
                dataadapter.SelectCommand = Command
                dataadapter.Fill(dt3)
                TextBox14.Text = dt3.Rows(0).Item("sum1")
                TextBox15.Text = Val(TextBox14.Text) * Val(TextBox9.Text) / 100
                DataGridView1.AllowUserToDeleteRows = False
                connection.Close()
                ListView5.Visible = False
            End If
        Catch

        End Try
    End Sub

    Private Sub ListView5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView5.LostFocus
        ListView5.Visible = False
    End Sub

    ''' <summary>
    ''' The connection is opened for every key and closed at the end, but only Enter runs a query.
    ''' An empty box lists all items by slno. Otherwise the text is used as a prefix: "12" becomes
    ''' the LIKE pattern "12%", which matches slno values starting with 12. The results fill
    ''' ListView1 with slno and item name.
    ''' </summary>
    Private Sub TextBox3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox3.KeyPress
        connection.Open()
        If Asc(e.KeyChar) = Keys.Enter Then
            If TextBox3.Text = "" Then
                Command.Connection = connection
                Command.CommandText = "select slno,itemname from inventory order by slno"
                dataadapter.SelectCommand = Command
                dt.Clear()
                ListView1.Items.Clear()
                dataadapter.Fill(dt)
                Dim i As Integer
                For i = 0 To dt.Rows.Count - 1
                    ListView1.Items.Add(dt.Rows(i).Item("slno"))
                    ListView1.Items(i).SubItems.Add(dt.Rows(i).Item("itemname"))
                Next
                ListView1.Visible = True
                ListView1.Focus()
            Else
                Command.Connection = connection
                Command.CommandText = "select slno,itemname from inventory where slno like ? order by slno"
                Command.Parameters.Clear()
                Command.Parameters.AddWithValue("?", TextBox3.Text & "%")
                dataadapter.SelectCommand = Command
                dt.Clear()
                ListView1.Items.Clear()
                dataadapter.Fill(dt)
                Command.Parameters.Clear()
                Dim i As Integer
                For i = 0 To dt.Rows.Count - 1
                    ListView1.Items.Add(dt.Rows(i).Item("slno"))
                    ListView1.Items(i).SubItems.Add(dt.Rows(i).Item("itemname"))
                Next
                ListView1.Visible = True
                ListView1.Focus()
            End If
        End If
        connection.Close()
    End Sub

    ''' <summary>
    ''' Runs the same slno search as TextBox3_KeyPress without opening the connection, since Fill
    ''' opens it.
    ''' </summary>
    Private Sub TextBox3_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox3.MouseDoubleClick
        If TextBox3.Text = "" Then
            Command.Connection = connection
            Command.CommandText = "select slno,itemname from inventory order by slno"
            dataadapter.SelectCommand = Command
            dt.Clear()
            ListView1.Items.Clear()
            dataadapter.Fill(dt)
            Dim i As Integer
            For i = 0 To dt.Rows.Count - 1
                ListView1.Items.Add(dt.Rows(i).Item("slno"))
                ListView1.Items(i).SubItems.Add(dt.Rows(i).Item("itemname"))
            Next
            ListView1.Visible = True
            ListView1.Focus()
        Else
            Command.Connection = connection
            Command.CommandText = "select slno,itemname from inventory where slno like ? order by slno"
            Command.Parameters.Clear()
            Command.Parameters.AddWithValue("?", TextBox3.Text & "%")
            dataadapter.SelectCommand = Command
            dt.Clear()
            ListView1.Items.Clear()
            dataadapter.Fill(dt)
            Command.Parameters.Clear()
            Dim i As Integer
            For i = 0 To dt.Rows.Count - 1
                ListView1.Items.Add(dt.Rows(i).Item("slno"))
                ListView1.Items(i).SubItems.Add(dt.Rows(i).Item("itemname"))
            Next
            ListView1.Visible = True
            ListView1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter copies the highlighted item the same way a double-click does; SelectedItems(0)
    ''' requires a selected entry.
    ''' </summary>
    Private Sub ListView1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ListView1.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            TextBox3.Text = ListView1.SelectedItems(0).Text
            TextBox4.Text = ListView1.SelectedItems(0).SubItems(1).Text
            ListView1.Visible = False
        End If
    End Sub

    Private Sub ListView1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.LostFocus
        ListView1.Visible = False
    End Sub

    ''' <summary>
    ''' Searches by item name. Empty text lists all items ordered by name; otherwise "ham" becomes
    ''' "ham%" and lists names starting with it. Only Fill touches the connection, so it may be
    ''' closed here.
    ''' </summary>
    Private Sub TextBox4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox4.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            If TextBox4.Text = "" Then
                Command.Connection = connection
                Command.CommandText = "select slno,itemname from inventory order by itemname"
                dataadapter.SelectCommand = Command
                dt.Clear()
                ListView1.Items.Clear()
                dataadapter.Fill(dt)
                Dim i As Integer
                For i = 0 To dt.Rows.Count - 1
                    ListView1.Items.Add(dt.Rows(i).Item("slno"))
                    ListView1.Items(i).SubItems.Add(dt.Rows(i).Item("itemname"))
                Next
                ListView1.Visible = True
                ListView1.Focus()
            Else
                Command.Connection = connection
                Command.CommandText = "select slno,itemname from inventory where itemname like ? order by itemname"
                Command.Parameters.Clear()
                Command.Parameters.AddWithValue("?", TextBox4.Text & "%")
                dataadapter.SelectCommand = Command
                dt.Clear()
                ListView1.Items.Clear()
                dataadapter.Fill(dt)
                Command.Parameters.Clear()
                Dim i As Integer
                For i = 0 To dt.Rows.Count - 1
                    ListView1.Items.Add(dt.Rows(i).Item("slno"))
                    ListView1.Items(i).SubItems.Add(dt.Rows(i).Item("itemname"))
                Next
                ListView1.Visible = True
                ListView1.Focus()
            End If
        End If
    End Sub

    Private Sub TextBox4_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox4.MouseDoubleClick
        If TextBox4.Text = "" Then
            Command.Connection = connection
            Command.CommandText = "select slno,itemname from inventory order by itemname"
            dataadapter.SelectCommand = Command
            dt.Clear()
            ListView1.Items.Clear()
            dataadapter.Fill(dt)
            Dim i As Integer
            For i = 0 To dt.Rows.Count - 1
                ListView1.Items.Add(dt.Rows(i).Item("slno"))
                ListView1.Items(i).SubItems.Add(dt.Rows(i).Item("itemname"))
            Next
            ListView1.Visible = True
            ListView1.Focus()
        Else
            Command.Connection = connection
            Command.CommandText = "select slno,itemname from inventory where itemname like ? order by itemname"
            Command.Parameters.Clear()
            Command.Parameters.AddWithValue("?", TextBox4.Text & "%")
            dataadapter.SelectCommand = Command
            dt.Clear()
            ListView1.Items.Clear()
            dataadapter.Fill(dt)
            Command.Parameters.Clear()
            Dim i As Integer
            For i = 0 To dt.Rows.Count - 1
                ListView1.Items.Add(dt.Rows(i).Item("slno"))
                ListView1.Items(i).SubItems.Add(dt.Rows(i).Item("itemname"))
            Next
            ListView1.Visible = True
            ListView1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Me.Close raises FormClosing, which opens the connection to clear QuoteTMP.
    ''' </summary>
    Private Sub btnclose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub

#Region "CLOSE BUTTON"

    ''' <summary>
    ''' The window buttons and the add, save and refresh buttons swap between a normal image and a
    ''' hover image on enter, leave and click. Most of them also reset the cursor to the arrow, in
    ''' case a resize cursor was left set.
    ''' </summary>
    Private Sub btnclose_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnclose.MouseClick
        Me.Cursor = Cursors.Arrow
        btnclose.BackgroundImage = My.Resources.closebutton
    End Sub

    Private Sub btnclose_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnclose.MouseEnter
        Me.Cursor = Cursors.Arrow
        btnclose.BackgroundImage = My.Resources.closebutton1
    End Sub

    Private Sub btnclose_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnclose.MouseLeave
        Me.Cursor = Cursors.Arrow
        btnclose.BackgroundImage = My.Resources.closebutton
    End Sub

#End Region


#Region "MAXIMIZE BUTTON"

    ''' <summary>
    ''' Toggles between maximized and normal size; while the form is maximized, Form1_MouseDown
    ''' starts no resize.
    ''' </summary>
    Private Sub btnmaximize_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnmaximize.Click
        If WindowState = FormWindowState.Maximized Then
            WindowState = FormWindowState.Normal
        Else
            WindowState = FormWindowState.Maximized

        End If
    End Sub

    Private Sub btnmaximize_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnmaximize.MouseClick
        Me.Cursor = Cursors.Arrow
        btnmaximize.BackgroundImage = My.Resources.maximize_button
    End Sub

    Private Sub btnmaximize_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnmaximize.MouseEnter
        Me.Cursor = Cursors.Arrow
        btnmaximize.BackgroundImage = My.Resources.maximize_buttonacctive
    End Sub

    Private Sub btnmaximize_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnmaximize.MouseLeave
        Me.Cursor = Cursors.Arrow
        btnmaximize.BackgroundImage = My.Resources.maximize_button
    End Sub

#End Region

#Region "MINIMIZE BUTTON"

    Private Sub btnminimize_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnminimize.Click

        WindowState = FormWindowState.Minimized

    End Sub

    Private Sub btnminimize_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnminimize.MouseClick
        Me.Cursor = Cursors.Arrow
        btnminimize.BackgroundImage = My.Resources._2024895475923021781
    End Sub

    Private Sub btnminimize_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnminimize.MouseEnter
        Me.Cursor = Cursors.Arrow
        btnminimize.BackgroundImage = My.Resources._2024895475923021781active
    End Sub

    Private Sub btnminimize_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnminimize.MouseLeave
        Me.Cursor = Cursors.Arrow
        btnminimize.BackgroundImage = My.Resources._2024895475923021781
    End Sub

    ''' <summary>
    ''' Saves the draft under the number in TextBox1. It copies every QuoteTMP row into Quote with
    ''' Total and GTotal both set to TextBox14, plus the client-mode flag and the amount in words.
    ''' QuoteTMP gets the same values before QuoteReport is shown and is emptied only afterward,
    ''' when the grid is also unbound. An empty QuoteTMP shows Empty Bill instead. Any exception
    ''' closes the connection and shows its message.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            stramtcalc(Val(TextBox14.Text))
            connection.Open()
            Command.Connection = connection
            Command.CommandText = "select * from QuoteTMP"
            Dim dt As New DataTable
            dt.Clear()
            dataadapter.SelectCommand = Command
            dataadapter.Fill(dt)
            ' If neither radio button is checked, dealer keeps the value from the previous save,
            ' or 0 at first use.
            If dt.Rows.Count > 0 Then
                If RadioButton2.Checked = True Then
                    dealer = 1
                ElseIf RadioButton1.Checked = True Then
                    dealer = 0
                End If

                ' Existing Quote rows with this number are deleted first, so saving again replaces
                ' the quote instead of duplicating its lines.
                Dim command6 As New OleDbCommand("delete * from Quote where Quoteno=?", connection)
                command6.Parameters.AddWithValue("?", TextBox1.Text)
                command6.ExecuteNonQuery()
                ' amtinword and the dealer flag are concatenated into the statement; the two ?
                ' parameters bind by position to Total and GTotal.
                selectstatement = "insert into Quote select Quoteno,Date,DealerName,Address,Place,Phno,Slno,ItemName,Prise,Qty,Amount,Dis,DisAmt,Tax,TaxAmt,Cess,CessAmt,? as Total,? as GTotal," & dealer & " as Dealer,'" & amtinword & "' as Amtinwrd from QuoteTMP"
                Command.CommandText = selectstatement
                Command.Parameters.Clear()
                Command.Parameters.AddWithValue("?", Val(TextBox14.Text))
                Command.Parameters.AddWithValue("?", Val(TextBox14.Text))
                Command.ExecuteNonQuery()
                Command.CommandText = "Update QuoteTMP set Amtinwrd='" & amtinword & "',Total=?,GTotal=?"
                Command.Parameters.Clear()
                Command.Parameters.AddWithValue("?", Val(TextBox14.Text))
                Command.Parameters.AddWithValue("?", Val(TextBox14.Text))
                Command.ExecuteNonQuery()
                Command.Parameters.Clear()
               
                Application.RaiseIdle(e)
                QuoteReport.MdiParent = InventoryManager1
                QuoteReport.Show()
                QuoteReport.WindowState = FormWindowState.Maximized
                QuoteReport.Focus()
               
                Command.CommandText = "delete * from QuoteTMP"
                Command.ExecuteNonQuery()
                DataGridView1.DataSource = Nothing
                ' Setting TextBox15 runs TextBox15_TextChanged, which recomputes TextBox14 from
                ' its current value with the last tax1 and cess1 and a zero discount.
                TextBox15.Text = 0
            Else
                MsgBox("Empty Bill", MsgBoxStyle.Exclamation, "Error")
            End If
            connection.Close()
            ' RunWorkerAsync throws InvalidOperationException while the worker is busy. Inside
            ' this Try, that shows as an error message after the save has already completed.
            InventoryManager1.BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            connection.Close()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error")


        End Try
    End Sub

    Private Sub Button2_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button2.MouseClick
        Me.Cursor = Cursors.Arrow
        Me.Button2.BackgroundImage = My.Resources.tick__1_
    End Sub

    Private Sub Button2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseEnter
        Me.Cursor = Cursors.Arrow
        Me.Button2.BackgroundImage = My.Resources.tickactive
    End Sub

    Private Sub Button2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseLeave
        Me.Cursor = Cursors.Arrow
        Me.Button2.BackgroundImage = My.Resources.tick__1_
    End Sub
#End Region

    ''' <summary>
    ''' Adds one line to the draft. Both item fields must be filled and the price and quantity must
    ''' be above zero; Val gives 0 for non-numeric text, so such entries are rejected. Example: a
    ''' subtotal of 2000 with 5 percent tax gives tax1 = 100 and, with cess enabled, cess1 = 1. A 10
    ''' percent discount then gives 200 and a grand total of 2000 + 100 + 1 - 200 = 1901.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click


        If TextBox3.Text = "" Or TextBox4.Text = "" Or Val(TextBox5.Text) <= 0 Or Val(TextBox7.Text) <= 0 Then
            MsgBox("Empty Fields , Check Fields and Try again", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If
       
        connection.Open()

        Try
            If RadioButton2.Checked = True Then


                ' The date is concatenated, while the other values go through ? parameters, which
                ' OleDb binds by position only. The Add calls below must therefore follow the
                ' table's column order. The third of the four trailing constants is 1 in client
                ' mode and 0 otherwise, and the quote loaders read it back as Dealer. Button2
                ' later rewrites Amtinwrd, Total and GTotal for every row.
                selectstatement = "insert into QuoteTMP values(?,'" & DateTimePicker1.Value & "',?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,0,0,1,'a')"

            Else

                selectstatement = "insert into QuoteTMP values(?,'" & DateTimePicker1.Value & "',?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,0,0,0,'a')"

            End If
            Command.Connection = connection
            Dim command6 As New OleDbCommand(selectstatement, connection)
            command6.Parameters.AddWithValue("?", TextBox1.Text)
            If RadioButton2.Checked = True Then
                command6.Parameters.AddWithValue("?", ComboBox1.Text)
            Else
                command6.Parameters.AddWithValue("?", TextBox17.Text)
            End If
            ' Appending "" turns a Nothing value into an empty string, so a line for a free-text
            ' name still gets a value for each parameter.
            command6.Parameters.AddWithValue("?", clintaddress & "")
            command6.Parameters.AddWithValue("?", clintplace & "")
            command6.Parameters.AddWithValue("?", clintphno & "")
            command6.Parameters.AddWithValue("?", TextBox3.Text)
            command6.Parameters.AddWithValue("?", TextBox4.Text)
            command6.Parameters.AddWithValue("?", Val(TextBox5.Text))
            command6.Parameters.AddWithValue("?", Val(TextBox7.Text))
            command6.Parameters.AddWithValue("?", Val(TextBox8.Text))
            command6.Parameters.AddWithValue("?", Val(TextBox9.Text))
            command6.Parameters.AddWithValue("?", Val(TextBox15.Text))
            command6.Parameters.AddWithValue("?", Val(TextBox10.Text))
            command6.Parameters.AddWithValue("?", Val(TextBox11.Text))
            command6.Parameters.AddWithValue("?", Val(TextBox12.Text))
            command6.Parameters.AddWithValue("?", Val(TextBox13.Text))
            command6.ExecuteNonQuery()
            Command.CommandText = "Select Slno,ItemName,Prise,Qty,Amount from QuoteTMP"

            dataadapter.SelectCommand = Command

            dt2.Clear()
            ' The builder gives dataadapter insert, update and delete commands derived from the
            ' five-column select on QuoteTMP. DataGridView1_RowsRemoved relies on these commands
            ' when it calls Update on dt2.
            Dim commandbulder2 As New OleDbCommandBuilder(dataadapter)
            dataadapter.Fill(dt2)
            DataGridView1.DataSource = dt2
            TextBox3.Text = ""
            TextBox4.Text = ""
            TextBox5.Text = "0"
            TextBox7.Text = "0"
            TextBox8.Text = "0"
            TextBox15.Text = "0.0"
            TextBox10.Text = "0"
            TextBox11.Text = "0.0"
            TextBox12.Text = "0"
            TextBox13.Text = "0.0"
           
            Dim i As Integer
            For i = 0 To DataGridView1.RowCount - 1

                TextBox14.Text = Val(TextBox14.Text) + Val(DataGridView1.Item(4, i).Value)
            Next
          

            Command.Connection = connection
            Command.CommandText = "select sum(Amount) as sum1 from QuoteTMP"
            Dim dt3 As New DataTable
            dt3.Clear()
            dataadapter.SelectCommand = Command
            dataadapter.Fill(dt3)
            TextBox14.Text = dt3.Rows(0).Item("sum1")

            ' The first row of tax supplies the percentage and the cess switch. Cess is 1 percent
            ' of the tax, so a tax of 100 gives cess1 = 1.
            Command.CommandText = "select * from tax"
            dt3.Clear()
            dataadapter.SelectCommand = Command
            dataadapter.Fill(dt3)
            tax1 = Val(TextBox14.Text) * Val(dt3.Rows(0).Item("Percentage")) / 100
            If dt3.Rows(0).Item("cessenable") = 1 Then
                cessperc = 1
                cess1 = tax1 * 1D / 100D
            Else
                cessperc = 0
                cess1 = 0
            End If

            ' Each assignment to TextBox15 in this sequence also runs TextBox15_TextChanged, which
            ' rewrites TextBox14. The subtotal is therefore kept first, and the last line sets the
            ' grand total from it.
            Dim subtotal As Double = Val(TextBox14.Text)
            TextBox15.Text = subtotal * Val(TextBox9.Text) / 100
            TextBox14.Text = subtotal + tax1 + cess1 - Val(TextBox15.Text)
        Catch ex As Exception
            ' Any exception in the block, whether from the insert or from the total queries, ends
            ' in this one message.
            MsgBox("Same Item Cannot be added", MsgBoxStyle.Exclamation, "Error")
        End Try
        connection.Close()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
       
    End Sub


    ''' <summary>
    ''' Empties QuoteTMP, closes the connection, closes the form and then reopens the quotation
    ''' screen through InventoryManager1's menu handler. Closing the connection before Me.Close
    ''' matters: Quote_FormClosing opens it again, and Open on an open connection throws.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If connection.State <> ConnectionState.Open Then connection.Open()
        Command.Connection = connection
        Command.CommandText = "delete * from QuoteTMP"
        Command.ExecuteNonQuery()
        connection.Close()
        Me.Close()


        InventoryManager1.QuatationToolStripMenuItem_Click(sender, e)
    End Sub


    Private Sub Button10_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button10.MouseClick
        Button10.BackgroundImage = My.Resources.Refresh
    End Sub

    Private Sub Button10_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button10.MouseEnter
        Button10.BackgroundImage = My.Resources.Refreshactive
    End Sub

    Private Sub Button10_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button10.MouseLeave
        Button10.BackgroundImage = My.Resources.Refresh
    End Sub

    Private Sub Button1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseClick
        Button1.BackgroundImage = My.Resources.addButton
    End Sub

    Private Sub Button1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseEnter
        Button1.BackgroundImage = My.Resources.addButtonactive
    End Sub

    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Button1.BackgroundImage = My.Resources.addButton
    End Sub


End Class
End Namespace
