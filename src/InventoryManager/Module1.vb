' Shared module for an inventory billing form that keeps its working values in public fields. The
' methods read and write one Access database through a single shared OleDb connection and put
' results straight into the Inventory form's controls. Billing runs from the TempContents sum
' through tax, cess and discount to a grand total and a rupee amount in words. Backup copies the
' database file, and printing renders a local report into in-memory EMF pages that are drawn one
' per printed page. Callers must keep the call order: tax before cess, and Export before Print.
Imports System.Data
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms
Imports System.IO
Imports System.Drawing.Printing
Imports System.Drawing.Imaging
Imports System.Text
Namespace InventoryManager
Module Module1
    Public admin As Integer
    Public itemname As String
    Public currentdate As Date
    Public save As String
    Public save1 As String
    Private connectionstring As String = My.Settings.InventoryManagerConnectionString1
    Public Itemset3 As New DataSet
    Public Itemset2 As New DataSet
    ''' <summary>
    ''' The one connection every method here uses; each method opens it and closes it again, because
    ''' OleDbConnection.Open throws if the connection is already open.
    ''' </summary>
    Private connection As New OleDb.OleDbConnection(connectionstring)
    Public Itemset1 As New DataSet
    Public Itemset4 As New DataSet
    Public Itemset5 As New DataSet
    Public currentamount As Double
    Public discount As Double
    Public amount As Double
    Public value As String
    Public quantity As Integer
    Public currentquantity As Integer
    Public actualdiscount As Double
    Public totalamount As Double
    Public taxamount As Double
    Public actualtotalamount As Double
    Public Itemset6 As New DataSet
    Public count As Integer
    Public clintaddress As String
    Public clintplace As String
    Public clintphno As String
    Public clintpin As String
    Public invoice As Integer
    Public billvalue As Integer
    Public discountvalue As Integer
    Public cessperc As Integer
    Public cessamount As Double
    Public billno As Double
    Public slno As String
    Public stramount As Double
    Public amtinword As String
    Public total As Double
    ''' <summary>
    ''' Tax amount after passing through TextBox12's text; cess reads this value, not taxamount.
    ''' </summary>
    Public tmptaxamt As Double
    Public mbillno As Integer
    Public preview As Integer
    ''' <summary>
    ''' Holds one MemoryStream per rendered report page, filled by Export through CreateStream and
    ''' read by PrintPage.
    ''' </summary>
    Public m_streams As IList(Of Stream)
    ''' <summary>
    ''' Index of the next page PrintPage will draw; Print resets it to 0 before each job.
    ''' </summary>
    Public m_currentPageIndex As Integer


    ''' <summary>
    ''' Loads the first Inventory row whose ItemName equals itemname; a null itemname is sent as an
    ''' empty string.
    ''' </summary>
    Public Sub currentamountcalc() ' To find current amount in table
        Dim sqlcommand As String = "select * from Inventory where ItemName=?"
        Dim command As New OleDbCommand(sqlcommand, connection)
        command.Parameters.AddWithValue("@ItemName", If(itemname, ""))
        Dim sqladapter As New OleDbDataAdapter(command)
        Dim tablename As New DataTable
        Dim set1 As New DataSet
        connection.Open()
        Dim commandbuilder As New OleDbCommandBuilder(sqladapter)
        tablename.Clear()
        sqladapter.Fill(tablename)
        ' If no row matches, Rows(0) throws and control jumps straight to closing the connection,
        ' so currentamount, currentquantity and slno keep their previous values.
        On Error GoTo last
        currentamount = tablename.Rows(0)("Amount")
        ' From here each failed read, such as a null Quantity or Slno, is skipped on its own and
        ' the rest still run.
        On Error Resume Next
        currentquantity = tablename.Rows(0)("Quantity")
        slno = tablename.Rows(0)("Slno")
last:
        connection.Close()
    End Sub
    ''' <summary>
    ''' Writes to discount: totalamount times the percentage typed in TextBox3, over 100. Val
    ''' returns 0 for non-numeric text, so an empty box gives no discount; 2000 with "5" gives 100.
    ''' </summary>
    Public Sub discountcalc() 'Returns discount to actualdiscount
        'finding discount
        discount = (totalamount * Val(Inventory.TextBox3.Text.ToString)) / 100
    End Sub
    ''' <summary>
    ''' Line amount for the current item, e.g. unit amount 12.5 times quantity 4 gives 50;
    ''' currentamountcalc must have run first.
    ''' </summary>
    Public Sub amountcalc() 'multiply quantity and amount
        amount = currentamount * quantity
    End Sub
    Public Sub valuechange() 'for clint coding
        Dim sqlcommand As String = "select * from clint where Name=?"
        Dim command As New OleDbCommand(sqlcommand, connection)
        command.Parameters.AddWithValue("@Name", If(value, ""))
        Dim sqladapter As New OleDbDataAdapter(command)
        Dim tablename As New DataTable
        Dim set1 As New DataSet
        connection.Open()
        Dim commandbuilder As New OleDbCommandBuilder(sqladapter)
        tablename.Clear()
        sqladapter.Fill(tablename)
        connection.Close()
    End Sub
    ''' <summary>
    ''' Percentage comes from TextBox6, which actualtotamountcalc fills from the Tax table; 1000 at
    ''' "5" gives 50.
    ''' </summary>
    Public Sub tax() 'finding tax and subtract from total amount
        taxamount = (totalamount * Val(Inventory.TextBox6.Text.ToString)) / 100
        Inventory.TextBox12.Text = taxamount
        ' The value is read back from the text box, so tmptaxamt is whatever the box's text
        ' converts to.
        tmptaxamt = Inventory.TextBox12.Text
    End Sub
    ''' <summary>
    ''' Sums Amount over every TempContents row; with no rows the sum is DBNull, the assignment
    ''' fails and Resume Next leaves totalamount unchanged.
    ''' </summary>
    Public Sub totalamountcalc() 'Total amount calculation function
        Dim sqlcommand As String = "select sum(Amount) as tot from TempContents"
        Dim command As New OleDbCommand(sqlcommand, connection)
        Dim sqladapter As New OleDbDataAdapter(command)
        Dim tablename As New DataTable
        connection.Open()
        Dim commandbuilder As New OleDbCommandBuilder(sqladapter)
        tablename.Clear()
        sqladapter.Fill(tablename)
        On Error Resume Next
        'finding total
        totalamount = tablename.Rows(0)("tot")
        connection.Close()
    End Sub
    ''' <summary>
    ''' Needs at least one Tax row, since Rows(0) has no error handler here. Tax applies only when
    ''' totalamount exceeds that row's Amount threshold; otherwise both percentage boxes are zeroed.
    ''' cessamount is not recalculated here; it keeps the value from the last cess call. Example:
    ''' total 1000, threshold 500, Percentage 5, TextBox3 "10", cessamount 0.5 gives tax 50,
    ''' discount 100 and actualtotalamount 1000 + 50 + 0.5 - 100 = 950.5.
    ''' </summary>
    Public Sub actualtotamountcalc() 'Tax,discount,cess and total amount calculation
        Dim sqlcommand As String = "select * from Tax"
        Dim command As New OleDbCommand(sqlcommand, connection)
        Dim sqladapter As New OleDbDataAdapter(command)
        Dim tablename As New DataTable
        connection.Open()
        tablename.Clear()
        sqladapter.Fill(tablename)
        connection.Close()

        Dim checkamount As Double = Val(tablename.Rows(0)("Amount").ToString)
        ' Strict comparison, so a total exactly equal to the threshold gets no tax.
        If totalamount > checkamount Then
            Inventory.TextBox6.Text = tablename.Rows(0)("Percentage").ToString
            Inventory.TextBox9.Text = cessperc
        Else
            Inventory.TextBox6.Text = 0
            Inventory.TextBox9.Text = 0
        End If

        connection.Close()
        tax() ' Calculates tax and returns to taxamount
        discountcalc() ' Calculates discount and return to actualdiscount
        'finding actualtotal
        actualtotalamount = totalamount + taxamount + cessamount - discount
    End Sub
    ''' <summary>
    ''' Runs count times. Each pass reloads the named item's row, subtracts the value read from
    ''' DataGridView3.Item(i, 3), and writes the row back. The message box appears only after every
    ''' pass has finished.
    ''' </summary>
    Public Sub update(ByVal name As String)
        For i As Integer = 1 To count
            Dim sqlcommand As String = "select * from Inventory where ItemName=?"
            Dim command As New OleDbCommand(sqlcommand, connection)
            command.Parameters.AddWithValue("@ItemName", If(name, ""))
            Dim sqladapter As New OleDbDataAdapter(command)
            Dim tablename As New DataTable
            Dim set1 As New DataSet
            connection.Open()
            Dim commandbuilder As New OleDbCommandBuilder(sqladapter)
            tablename.Clear()
            sqladapter.Fill(tablename)
            tablename.Rows(0)("quantity") = tablename.Rows(0)("quantity") - Val(Inventory.DataGridView3.Item(i, 3).Value)
            ' The UPDATE comes from the OleDbCommandBuilder, which needs Inventory to have a
            ' primary key or unique column.
            sqladapter.Update(tablename)
            connection.Close()
        Next
        MsgBox("Success")
    End Sub
    ''' <summary>
    ''' Looks up client details only when TextBox4 is hidden and ComboBox8 is shown. In every other
    ''' case it returns without querying, and the client fields keep their earlier values.
    ''' </summary>
    Public Sub Address()
        If Inventory.TextBox4.Visible = True Then
            connection.Close()
            Exit Sub
        Else
            Dim sqlcommand As String
            If Inventory.ComboBox8.Visible = True Then
                sqlcommand = "select * from clint where Name=?"
            Else
                Exit Sub
            End If
            Dim command As New OleDbCommand(sqlcommand, connection)
            command.Parameters.AddWithValue("@Name", Inventory.ComboBox8.Text.ToString)
            Dim sqladapter As New OleDbDataAdapter(command)
            Dim datatable As New DataTable
            connection.Open()
            datatable.Clear()
            sqladapter.Fill(datatable)
            On Error GoTo finalstep
            clintphno = ""
            clintplace = ""
            clintaddress = datatable.Rows(0)("Address")
            clintphno = datatable.Rows(0)("Phno")
            clintplace = datatable.Rows(0)("Place")
            GoTo lastt
' When no client row is found or a field is null, clintaddress is cleared; clintphno and
' clintplace were blanked first, so no earlier client's values are kept.
finalstep:
            clintaddress = ""
lastt:
            connection.Close()
        End If
    End Sub
    ''' <summary>
    ''' Colours red every row whose third column equals 0, leaving other rows' colours unchanged.
    ''' </summary>
    Public Sub gridcolour()
        Dim a As Integer = Inventory.DataGridView1.RowCount
        For i As Integer = 0 To Val(a.ToString) - 1
            If Inventory.DataGridView1.Item(2, i).Value = 0 Then
                Inventory.DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.Red
            End If
        Next
    End Sub
    ''' <summary>
    ''' Reads the first Backup row for Dir, Autosave and File, and copies File into Dir only when
    ''' Dir is non-empty and Autosave is not 0. With Resume Next, any failure, including a missing
    ''' row or a failed copy, is silently skipped.
    ''' </summary>
    Public Sub autosave()
        Dim dir As String
        Dim sqlcommand As String = "select * from Backup"
        Dim command As New OleDbCommand(sqlcommand, connection)
        Dim sqladapter As New OleDbDataAdapter(command)
        Dim datatable As New DataTable
        connection.Open()
        Dim commandbuilder As New OleDbCommandBuilder(sqladapter)
        datatable.Clear()
        sqladapter.Fill(datatable)
        On Error Resume Next
        dir = datatable.Rows(0)("Dir")

        If datatable.Rows(0)("Dir") = "" Then
        ElseIf datatable.Rows(0)("Autosave") = 0 Then
        Else
            connection.Close()
            Dim file As String = datatable.Rows(0)("File")

            ' The target name is Dir joined directly to day-month-year without zero padding, so
            ' Dir must end with a path separator. A second backup on the same day targets the same
            ' name.
            FileCopy(file, dir & DateTime.Today.Day.ToString & "-" & DateTime.Today.Month.ToString & "-" & DateTime.Today.Year.ToString & ".accdb")
        End If
        connection.Close()
    End Sub
    ''' <summary>
    ''' Same copy as autosave but ignores the Autosave flag and reports to the user. There is no
    ''' error handler, so a missing Backup row or a failed copy raises to the caller.
    ''' </summary>
    Public Sub manualsave()
        Dim dir As String
        Dim sqlcommand As String = "select * from Backup"
        Dim command As New OleDbCommand(sqlcommand, connection)
        Dim sqladapter As New OleDbDataAdapter(command)
        Dim datatable As New DataTable
        connection.Open()
        Dim commandbuilder As New OleDbCommandBuilder(sqladapter)
        datatable.Clear()
        sqladapter.Fill(datatable)
        connection.Close()
        dir = datatable.Rows(0)("Dir")

        If datatable.Rows(0)("Dir") = "" Then
            MsgBox("Set Directory first", MsgBoxStyle.Critical, "Error")
        Else
            connection.Close()
            Dim file As String = datatable.Rows(0)("File")
            FileCopy(file, dir & DateTime.Today.Day.ToString & "-" & DateTime.Today.Month.ToString & "-" & DateTime.Today.Year.ToString & ".accdb")
            MsgBox("Successfully Backuped", MsgBoxStyle.Information, "Success")
        End If
        connection.Close()
    End Sub
    ''' <summary>
    ''' Loads the stored invoice number; with no row, Resume Next leaves invoice unchanged.
    ''' </summary>
    Public Sub invoiceread()
        Dim sqlcommand As String = "select * from Invoice"
        Dim command As New OleDbCommand(sqlcommand, connection)
        Dim sqladapter As New OleDbDataAdapter(command)
        Dim datatable As New DataTable
        connection.Open()
        Dim commandbuilder As New OleDbCommandBuilder(sqladapter)
        datatable.Clear()
        sqladapter.Fill(datatable)
        On Error Resume Next
        invoice = datatable.Rows(0)("No")
        connection.Close()
    End Sub
    ''' <summary>
    ''' Keeps Invoice as a single-row table: every row is deleted, then the current invoice number
    ''' is inserted as the only value.
    ''' </summary>
    Public Sub invoicesave()
        Dim sqlcommand As String = "Delete * from Invoice"
        Dim command As New OleDbCommand(sqlcommand, connection)
        connection.Open()
        command.ExecuteNonQuery()
        connection.Close()
        Dim sqlcommand1 As String = "insert into Invoice values(" & invoice & ")"
        Dim command1 As New OleDbCommand(sqlcommand1, connection)
        connection.Open()
        command1.ExecuteNonQuery()
        connection.Close()
    End Sub
    ''' <summary>
    ''' Sets billvalue to 1 when the first Billtheme row's Noninvoice is 1, otherwise 0.
    ''' </summary>
    Public Sub billcheck()
        Dim sqlcommand As String = "select * from Billtheme"
        Dim command As New OleDbCommand(sqlcommand, connection)
        Dim sqladapter As New OleDbDataAdapter(command)
        Dim datatable As New DataTable
        connection.Open()
        Dim commandbuilder As New OleDbCommandBuilder(sqladapter)
        datatable.Clear()
        sqladapter.Fill(datatable)
        On Error Resume Next
        If datatable.Rows(0)("Noninvoice") = 1 Then
            billvalue = 1
        Else
            billvalue = 0
        End If
        connection.Close()
    End Sub
    ''' <summary>
    ''' Fills the client's discount, address, Tin and Pin from the first Clint row matching the
    ''' name.
    ''' </summary>
    Public Sub discountcheck(ByVal name As String)
        Dim sqlcommand As String = "select * from Clint where Name= ?"
        Dim command As New OleDbCommand(sqlcommand, connection)
        ' The search value is the name followed by one space, so only Name values stored with that
        ' trailing space match.
        command.Parameters.AddWithValue("@Name", name & " ")
        Dim sqladapter As New OleDbDataAdapter(command)
        Dim datatable As New DataTable
        connection.Open()
        datatable.Clear()
        sqladapter.Fill(datatable)
        ' With no matching row or a null field, control jumps to closing the connection; fields
        ' assigned before the failure keep their new values and the rest keep old ones.
        On Error GoTo noclint
        discountvalue = datatable.Rows(0)("Discount")
        clintaddress = datatable.Rows(0)("Address")
        Inventory.TextBox16.Text = datatable.Rows(0)("Tin")
        Inventory.TextBox17.Text = datatable.Rows(0)("Pin")
        Inventory.TextBox11.Text = datatable.Rows(0)("Address")
noclint:
        connection.Close()
    End Sub
    ''' <summary>
    ''' Does not open the connection itself; OleDbDataAdapter.Fill opens a closed connection and
    ''' closes it again. Call it after tax, because it uses tmptaxamt.
    ''' </summary>
    Public Sub cess()
        Dim sqlcommand As String
        sqlcommand = "select * from tax"
        Dim command As New OleDbCommand(sqlcommand, connection)
        Dim sqladapter As New OleDbDataAdapter(command)
        Dim datatable As New DataTable
        datatable.Clear()
        sqladapter.Fill(datatable)
        If datatable.Rows.Count > 0 Then
            ' When cess is enabled the rate is fixed at 1 percent of the tax, so tmptaxamt 50
            ' gives cessamount 0.5. An empty Tax table leaves cessperc and cessamount as they
            ' were.
            If datatable.Rows(0)("cessenable") = 1 Then
                cessperc = 1
                cessamount = tmptaxamt * 1 / 100
                Inventory.TextBox9.Text = cessperc
                Inventory.TextBox13.Text = cessamount
            Else
                cessperc = 0
                cessamount = 0
                Inventory.TextBox9.Text = cessperc
                Inventory.TextBox13.Text = cessamount
            End If
        End If

    End Sub
    ''' <summary>
    ''' Converts an amount to words in lakh/crore grouping, with paise for the fraction, and stores
    ''' the result in amtinword rather than returning it. The untyped parameter hides the module
    ''' field of the same name. Example: 125.5 becomes " One Hundred Twenty Five And Fifty Paise
    ''' Only".
    ''' </summary>
    Public Sub stramtcalc(ByVal stramount)
        On Error Resume Next
        Dim y, z As Integer
        Dim ones(10) As Integer
        Dim power(10), twopower(), ten(), one(), str, decstr As String
        Dim decimalval As Object
        ReDim power(10)
        ReDim twopower(10)
        ReDim ten(10)
        ReDim one(10)


        power(0) = ""
        power(1) = ""
        power(2) = " Hundred"
        power(3) = " Thousand"
        power(4) = " Thousand"
        power(5) = " Lakh"
        power(6) = " Lakh"
        power(7) = " Crore"
        power(8) = " Crore"
        power(9) = " Crore"
        ten(0) = ""
        ten(1) = " Ten"
        ten(2) = " Twenty"
        ten(3) = " Thirty"
        ten(4) = " Fourty"
        ten(5) = " Fifty"
        ten(6) = " Sixty"
        ten(7) = " Seventy"
        ten(8) = " Eighty"
        ten(9) = " Ninety"
        twopower(0) = ""
        twopower(1) = " Eleven"
        twopower(2) = " Twelve"
        twopower(3) = " Thirteen"
        twopower(4) = " Fourteen"
        twopower(5) = " Fifteen"
        twopower(6) = " Sixteen"
        twopower(7) = " Seventeen"
        twopower(8) = " Eighteen"
        twopower(9) = " Nineteen"
        one(0) = ""
        one(1) = " One"
        one(2) = " Two"
        one(3) = " Three"
        one(4) = " Four"
        one(5) = " Five"
        one(6) = " Six"
        one(7) = " Seven"
        one(8) = " Eight"
        one(9) = " Nine"
        z = 0
        ' Splits off the fraction first; 125.5 gives decimalval 0.5 and stramount 125.
        decimalval = stramount - Int(stramount)
        stramount = Int(stramount)
        ' Stores digits least significant first: 125 gives ones(0)=5, ones(1)=2, ones(2)=1 and
        ' z=3.
        Do Until stramount = 0
            ones(z) = stramount Mod 10
            stramount = stramount \ 10
            z = z + 1
        Loop
        str = ""
        y = z - 1
        Do Until y < 0
            ' Nothing for an Integer is 0, so zero digits add no words.
            If ones(y) <> Nothing Then
                ' Positions 1, 4, 6 and 8 are tens digits of the units, thousand, lakh and crore
                ' groups. A round ten takes the group name, 1 followed by a digit gives a teen,
                ' and any other tens word waits for the next digit to add the group name.
                If y = 1 Or y = 4 Or y = 6 Or y = 8 Then
                    If ones(y - 1) = 0 Then
                        str = str + (ten(ones(y)) & power(y))

                    ElseIf ones(y) = 1 Then
                        str = str + (twopower(ones(y - 1)) & power(y))
                    Else
                        str = str + ten(ones(y))

                    End If
                Else
                    ' Skips the units digit of a teen already written; for 15, position 1 writes "
                    ' Fifteen" and position 0 is skipped. Position 2 is always written, because
                    ' hundreds never combine with the next digit.
                    If (ones(y + 1) = 1) And (y <> 2) Then

                    Else
                        str = str + (one(ones(y)) & power(y))

                    End If

                End If

            End If
            y = y - 1
        Loop


        ' Whole amount with no fraction: the words are used as they are.
        If Not decimalval > 0 Then
            decstr = str

        End If


        If decimalval > 0 Then
            ' The fraction becomes whole paise: 0.5 gives 50 and 0.05 gives 5.
            decimalval = Math.Round(CDbl(decimalval) * 100)
            ' One-digit paise use the ones table directly, so 5 gives " And Five Paise".
            If decimalval < 10 Then
                decstr = str & " And" & one(Int(decimalval)) & " Paise"
            Else
                z = 0
                ' Two-digit paise go through the same digit-to-word pass; 50 gives ones(1)=5,
                ' ones(0)=0, which yields " Fifty".
                Do Until decimalval = 0
                    ones(z) = decimalval Mod 10
                    decimalval = decimalval \ 10
                    z = z + 1
                Loop
                decstr = str + " And"
                y = z - 1
                Do Until y < 0
                    If ones(y) <> Nothing Then
                        If y = 1 Or y = 4 Or y = 6 Or y = 8 Then
                            If ones(y - 1) = 0 Then
                                decstr = decstr & (ten(ones(y)) & power(y))

                            ElseIf ones(y) = 1 Then
                                decstr = decstr & (twopower(ones(y - 1)) & power(y))
                            Else
                                decstr = decstr + ten(ones(y))

                            End If
                        Else
                            If (ones(y + 1) = 1) And (y <> 2) Then

                            Else
                                decstr = decstr & (one(ones(y)) & power(y))

                            End If

                        End If

                    End If
                    y = y - 1
                Loop
                decstr = decstr & " Paise"
            End If

        End If
        ' " Only" is appended in every case, including amounts with no paise.
        str = decstr + " Only"
        amtinword = str
    End Sub
    Public Sub totalclc() ' Total amount calculation function
        Dim sqlcommand As String = "select sum(Amount) as tot from TempContents"
        Dim command As New OleDbCommand(sqlcommand, connection)
        Dim sqladapter As New OleDbDataAdapter(command)
        Dim tablename As New DataTable
        connection.Open()
        Dim commandbuilder As New OleDbCommandBuilder(sqladapter)
        tablename.Clear()
        sqladapter.Fill(tablename)
        On Error Resume Next
        'finding total
        total = tablename.Rows(0)("tot")
        connection.Close()
    End Sub
    ''' <summary>
    ''' Returns False for allowed keys and True, after a warning box, for any other key. Allowed are
    ''' character codes 48–57 (digits), backspace (8), comma (44), period (46), Enter, and codes 3
    ''' and 22. The string parameter is converted to a number for each comparison.
    ''' </summary>
    Public Function TrapKey(ByVal KCode As String) As Boolean
        If (KCode >= 48 And KCode <= 57) Or KCode = 8 Or KCode = 44 Or KCode = 46 Or KCode = Keys.Enter Or KCode = 3 Or KCode = 22 Then
            TrapKey = False
        Else
            MsgBox("Only Digits Allowed", MsgBoxStyle.Exclamation, "Error")
            TrapKey = True
        End If
    End Function
    ''' <summary>
    ''' Renders the report to EMF page images, one stream per page, replacing any streams from an
    ''' earlier render.
    ''' </summary>
    Public Sub Export(ByVal report As Microsoft.Reporting.WinForms.LocalReport)
        ' Page size is 8.28 by 11.69 inches, with no top margin and 0.3937-inch margins on the
        ' other sides.
        Dim deviceInfo As String = "<DeviceInfo><OutputFormat>EMF</OutputFormat><PageWidth>8.28in</PageWidth><PageHeight>11.69in</PageHeight><MarginTop>0in</MarginTop><MarginLeft>0.3937in</MarginLeft><MarginRight>0.3937in</MarginRight><MarginBottom>0.3937in</MarginBottom></DeviceInfo>"
        m_streams = New List(Of Stream)()
        Dim warnings As Warning()
        report.Render("Image", deviceInfo, New CreateStreamCallback(AddressOf CreateStream), warnings)

        Dim stream As Stream
        ' Rewinds each page stream, because rendering leaves them positioned at their end and
        ' Metafile reads from the current position.
        For Each stream In m_streams
            stream.Position = 0
        Next
    End Sub
    ''' <summary>
    ''' Callback the renderer calls once per page; the stream it returns is kept so PrintPage can
    ''' read it later.
    ''' </summary>
    Public Function CreateStream(ByVal name As String, ByVal fileNameExtension As String, ByVal encoding As Encoding, ByVal mimeType As String, ByVal willSeek As Boolean) As Stream
        Dim stream As Stream = New MemoryStream()
        m_streams.Add(stream)
        Return stream
    End Function
    ''' <summary>
    ''' Prints every page from the last Export on the default printer, throwing if Export has
    ''' produced no pages or if no valid printer is found.
    ''' </summary>
    Public Sub Print()
        If m_streams Is Nothing OrElse m_streams.Count = 0 Then Throw New Exception("Error: no stream to print.")

        Dim printDoc As New PrintDocument()

        If Not printDoc.PrinterSettings.IsValid Then
            Throw New Exception("Error: cannot find the default printer.")
        Else
            ' Each call builds a new PrintDocument, so the handler is attached only once for this
            ' job.
            AddHandler printDoc.PrintPage, AddressOf PrintPage

            m_currentPageIndex = 0
            printDoc.Print()
        End If
    End Sub
    ''' <summary>
    ''' Called once per page by the print job: draws the page at m_currentPageIndex, then asks for
    ''' another page while streams remain.
    ''' </summary>
    Public Sub PrintPage(ByVal sender As Object, ByVal ev As PrintPageEventArgs)
        ' The page box is shifted left and up by the printer's hard margins, so the image lines up
        ' with the paper edge rather than the printable-area origin.
        Dim pageImage As New Metafile(m_streams(m_currentPageIndex))

        ' Adjust rectangular area with printer margins.
        Dim adjustedRect As New Rectangle(ev.PageBounds.Left - CInt(ev.PageSettings.HardMarginX), ev.PageBounds.Top - CInt(ev.PageSettings.HardMarginY), ev.PageBounds.Width, ev.PageBounds.Height)

        ' Draw a white background for the report
        ev.Graphics.FillRectangle(Brushes.White, adjustedRect)

        ' Draw the report content
        ev.Graphics.DrawImage(pageImage, adjustedRect)
        ' The metafile is disposed after each page, but the underlying stream stays in m_streams.
        pageImage.Dispose()

        ' Prepare for the next page. 
        m_currentPageIndex += 1
        ' With three pages this is True after pages 0 and 1 and False after page 2, which ends the
        ' job.
        ev.HasMorePages = (m_currentPageIndex < m_streams.Count)
    End Sub
End Module
End Namespace
