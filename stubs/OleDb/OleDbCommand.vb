' Stand-in for System.Data.OleDb.OleDbCommand (the Access engine through OLE DB): runs the program's Access
' SQL on SQLite through Mono.Data.Sqlite, doing the Access engine's part that SQLite lacks:
' - "delete * from T" deletes the rows of T;
' - parameters are bound by position, whatever they are named: each "?" or "@name" placeholder takes the
'   next parameter in the order they were added;
' - dates are kept as one sortable text, "yyyy-MM-dd" or "yyyy-MM-dd HH:mm:ss" (time given): #date# literals,
'   Date parameters and text that reads as a date of the current culture (the way the program writes
'   dates into its SQL) are all turned into it, so dates written as text compare and sort as dates;
' - "insert into T select ..." without a column list fills the columns of T by the names of the selected
'   columns (SQLite would match them by position).
' Text compares without case because the schema declares text columns COLLATE NOCASE.
Imports System.Data.Common
Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace System.Data.OleDb

    Public Class OleDbCommand
        Inherits DbCommand

        Private _connection As OleDbConnection
        Private _transaction As OleDbTransaction
        Private ReadOnly _parameters As New OleDbParameterCollection()
        Private _commandText As String = ""

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String)
            _commandText = If(cmdText, "")
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            _commandText = If(cmdText, "")
            _connection = connection
        End Sub

        Public Overrides Property CommandText As String
            Get
                Return _commandText
            End Get
            Set(ByVal value As String)
                _commandText = If(value, "")
            End Set
        End Property

        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean = True
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.Both

        Public Shadows Property Connection As OleDbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As OleDbConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As DbConnection)
                _connection = CType(value, OleDbConnection)
            End Set
        End Property

        Public Shadows Property Transaction As OleDbTransaction
            Get
                Return _transaction
            End Get
            Set(ByVal value As OleDbTransaction)
                _transaction = value
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return _transaction
            End Get
            Set(ByVal value As DbTransaction)
                _transaction = CType(value, OleDbTransaction)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Public Overrides Function ExecuteNonQuery() As Integer
            Try
                Using cmd As SqliteCommand = MakeCommand()
                    Return cmd.ExecuteNonQuery()
                End Using
            Catch ex As SqliteException
                Throw New OleDbException(ex.Message, ex)
            End Try
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Try
                Using cmd As SqliteCommand = MakeCommand()
                    Return cmd.ExecuteScalar()
                End Using
            Catch ex As SqliteException
                Throw New OleDbException(ex.Message, ex)
            End Try
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Try
                Return MakeCommand().ExecuteReader(behavior)
            Catch ex As SqliteException
                Throw New OleDbException(ex.Message, ex)
            End Try
        End Function

        ' The SQLite command for this one's text, connection, transaction and parameter values.
        Private Function MakeCommand() As SqliteCommand
            If _connection Is Nothing Then Throw New InvalidOperationException("ExecuteReader: Connection property has not been initialized.")
            If _connection.State <> ConnectionState.Open Then Throw New InvalidOperationException("ExecuteReader requires an open and available Connection. The connection's current state is Closed.")
            Dim placeholders As Integer = 0
            Dim cmd As New SqliteCommand(Translate(_commandText, placeholders), _connection.Inner)
            Dim tx As OleDbTransaction = If(_transaction, _connection.CurrentTransaction)
            If tx IsNot Nothing AndAlso tx.Inner IsNot Nothing Then cmd.Transaction = tx.Inner
            If placeholders > _parameters.Count Then Throw New OleDbException("No value given for one or more required parameters.", Nothing)
            For i As Integer = 0 To placeholders - 1
                cmd.Parameters.Add(New SqliteParameter("@p" & i, ToSqlite(_parameters(i))))
            Next
            MatchInsertSelect(cmd)
            Return cmd
        End Function

        ' The value as SQLite takes it: dates (and text or Date parameters that read as dates) as date text,
        ' decimals as doubles, everything else as it is.
        Private Shared Function ToSqlite(ByVal p As OleDbParameter) As Object
            Dim value As Object = p.Value
            If value Is Nothing OrElse value Is DBNull.Value Then Return DBNull.Value
            If TypeOf value Is DateTime Then Return DateText(CDate(value))
            If TypeOf value Is String Then
                Dim d As DateTime
                If ReadDate(CStr(value), d) Then Return DateText(d)
                If p.OleDbType = OleDbType.Date Then Return DateText(DateTime.Parse(CStr(value), CultureInfo.CurrentCulture))
            End If
            If TypeOf value Is Decimal Then Return CDbl(value)
            Return value
        End Function

        ' The one text form of dates in the database: sortable, the time only when there is one.
        Private Shared Function DateText(ByVal d As DateTime) As String
            If d.TimeOfDay = TimeSpan.Zero Then Return d.ToString("yyyy-MM-dd", CultureInfo.InvariantCulture)
            Return d.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
        End Function

        ' True when the text is a date as the current culture writes one (Date.ToString, ToShortDateString).
        Private Shared Function ReadDate(ByVal text As String, ByRef d As DateTime) As Boolean
            Dim f As DateTimeFormatInfo = CultureInfo.CurrentCulture.DateTimeFormat
            Dim patterns() As String = {f.ShortDatePattern & " " & f.LongTimePattern, f.ShortDatePattern & " " & f.ShortTimePattern, f.ShortDatePattern}
            Return DateTime.TryParseExact(text.Trim(), patterns, CultureInfo.CurrentCulture, DateTimeStyles.None, d)
        End Function

        ' The SQL as SQLite takes it: "delete * from" becomes "delete from", each "?" or "@name" outside quotes
        ' becomes "@pN" (counted in placeholders), #date# and quoted dates become date text.
        Private Shared Function Translate(ByVal sql As String, ByRef placeholders As Integer) As String
            sql = Regex.Replace(sql, "^\s*delete\s*\*\s*from\b", "delete from", RegexOptions.IgnoreCase)
            Dim sb As New StringBuilder(sql.Length + 16)
            Dim i As Integer = 0
            While i < sql.Length
                Dim c As Char = sql(i)
                If c = "'"c Then
                    ' A quoted text ('' inside stands for one quote); one that reads as a date becomes date text.
                    Dim j As Integer = i + 1
                    Do While j < sql.Length
                        If sql(j) = "'"c Then
                            If j + 1 < sql.Length AndAlso sql(j + 1) = "'"c Then
                                j += 2
                                Continue Do
                            End If
                            Exit Do
                        End If
                        j += 1
                    Loop
                    Dim literal As String = sql.Substring(i, Math.Min(j + 1, sql.Length) - i)
                    Dim d As DateTime
                    If j < sql.Length AndAlso ReadDate(literal.Substring(1, literal.Length - 2), d) Then literal = "'" & DateText(d) & "'"
                    sb.Append(literal)
                    i = j + 1
                ElseIf c = """"c OrElse c = "["c Then
                    Dim j As Integer = sql.IndexOf(If(c = "["c, "]"c, c), i + 1)
                    If j < 0 Then j = sql.Length - 1
                    sb.Append(sql, i, j - i + 1)
                    i = j + 1
                ElseIf c = "#"c AndAlso sql.IndexOf("#"c, i + 1) > i Then
                    Dim j As Integer = sql.IndexOf("#"c, i + 1)
                    Dim text As String = sql.Substring(i + 1, j - i - 1)
                    Dim d As DateTime
                    ' Access reads #date# the American way (month first), else as the culture writes it.
                    If Not DateTime.TryParse(text, CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then d = DateTime.Parse(text, CultureInfo.CurrentCulture)
                    sb.Append("'").Append(DateText(d)).Append("'")
                    i = j + 1
                ElseIf c = "?"c OrElse (c = "@"c AndAlso i + 1 < sql.Length AndAlso (Char.IsLetter(sql(i + 1)) OrElse sql(i + 1) = "_"c)) Then
                    sb.Append("@p").Append(placeholders)
                    placeholders += 1
                    i += 1
                    If c = "@"c Then
                        While i < sql.Length AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse sql(i) = "_"c)
                            i += 1
                        End While
                    End If
                Else
                    sb.Append(c)
                    i += 1
                End If
            End While
            Return sb.ToString()
        End Function

        ' "insert into T select ..." with no column list: Access fills T's columns by the names of the selected
        ' columns, so the command gets that column list (a selected name T lacks is an error, as in Access).
        Private Shared Sub MatchInsertSelect(ByVal cmd As SqliteCommand)
            Dim m As Match = Regex.Match(cmd.CommandText, "^\s*insert\s+into\s+(\[[^\]]+\]|\w+)\s+(select\b.*)$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If Not m.Success Then Return
            Dim table As String = m.Groups(1).Value.Trim("["c, "]"c)
            Dim tableColumns As New List(Of String)
            Using info As New SqliteCommand("PRAGMA table_info(""" & table & """)", cmd.Connection)
                Using r As SqliteDataReader = info.ExecuteReader()
                    While r.Read()
                        tableColumns.Add(r.GetString(1))
                    End While
                End Using
            End Using
            Dim names As New List(Of String)
            Using probe As New SqliteCommand(m.Groups(2).Value, cmd.Connection)
                For Each p As SqliteParameter In cmd.Parameters
                    probe.Parameters.Add(New SqliteParameter(p.ParameterName, p.Value))
                Next
                Using r As SqliteDataReader = probe.ExecuteReader(CommandBehavior.SchemaOnly)
                    For n As Integer = 0 To r.FieldCount - 1
                        Dim name As String = r.GetName(n)
                        Dim column As String = tableColumns.Find(Function(t) String.Equals(t, name, StringComparison.OrdinalIgnoreCase))
                        If column Is Nothing Then Throw New OleDbException("The INSERT INTO statement contains the following unknown field name: '" & name & "'. Make sure you have typed the name correctly, and try the operation again.", Nothing)
                        names.Add("[" & column & "]")
                    Next
                End Using
            End Using
            cmd.CommandText = "insert into [" & table & "] (" & String.Join(",", names) & ") " & m.Groups(2).Value
        End Sub
    End Class

End Namespace
