' Stand-in for System.Data.SqlServerCe.SqlCeCommand (SQL Server Compact): runs its SQL on SQLite through
' Mono.Data.Sqlite. "@name" parameters are bound by name, "?" placeholders by position; dates are written as
' text "yyyy-MM-dd HH:mm:ss" so that they compare and sort as dates; spaces inside [brackets] are dropped.
Imports System.Globalization
Imports System.Text
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public Class SqlCeCommand
        Inherits DbCommand

        Friend Const DateFormat As String = "yyyy-MM-dd HH:mm:ss"

        Private _connection As SqlCeConnection
        Private _transaction As SqlCeTransaction
        Private ReadOnly _parameters As New SqlCeParameterCollection()
        Private _commandText As String = ""

        Public Sub New()
        End Sub

        Public Overrides Property CommandText As String
            Get
                Return _commandText
            End Get
            Set(ByVal value As String)
                _commandText = If(value, "")
            End Set
        End Property

        Public Overrides Property CommandTimeout As Integer
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.Both

        Public Shadows Property Connection As SqlCeConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As SqlCeConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As DbConnection)
                _connection = CType(value, SqlCeConnection)
            End Set
        End Property

        Public Shadows Property Transaction As SqlCeTransaction
            Get
                Return _transaction
            End Get
            Set(ByVal value As SqlCeTransaction)
                _transaction = value
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return _transaction
            End Get
            Set(ByVal value As DbTransaction)
                _transaction = CType(value, SqlCeTransaction)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As SqlCeParameterCollection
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
            Return New SqlCeParameter()
        End Function

        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Public Overrides Function ExecuteNonQuery() As Integer
            Using cmd As SqliteCommand = MakeCommand()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using cmd As SqliteCommand = MakeCommand()
                Return cmd.ExecuteScalar()
            End Using
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Dim cmd As SqliteCommand = MakeCommand()
            ' The reader returned is Mono.Data.Sqlite's own, where SQL CE returns a
            ' SqlCeDataReader, so code that casts the result to that type will not work against
            ' this stub.
            Return cmd.ExecuteReader(behavior)
        End Function

        ' The SQLite command for this one's text, connection, transaction and parameter values.
        Private Function MakeCommand() As SqliteCommand
            If _connection Is Nothing Then Throw New InvalidOperationException("ExecuteReader: Connection property has not been initialized.")
            If _connection.State <> ConnectionState.Open Then Throw New InvalidOperationException("ExecuteReader requires an open and available Connection. The connection's current state is Closed.")
            ' TableDirect is refused here too, although SQL CE accepts CommandType.TableDirect and
            ' opens the named table directly; only StoredProcedure is unsupported there.
            If CommandType <> CommandType.Text Then Throw New NotSupportedException("SQL Server Compact supports CommandType.Text only.")
            Dim positional As Integer = 0
            Dim cmd As New SqliteCommand(Translate(_commandText, positional), _connection.Inner)
            Dim tx As SqlCeTransaction = If(_transaction, _connection.CurrentTransaction)
            If tx IsNot Nothing AndAlso tx.Inner IsNot Nothing Then cmd.Transaction = tx.Inner
            For i As Integer = 0 To _parameters.Count - 1
                Dim p As SqlCeParameter = _parameters(i)
                Dim name As String
                If positional > 0 Then
                    If i >= positional Then Exit For
                    name = "@_p" & i
                Else
                    name = p.ParameterName
                    If Not name.StartsWith("@") Then name = "@" & name
                End If
                cmd.Parameters.Add(New SqliteParameter(name, ToSqlite(p)))
            Next
            Return cmd
        End Function

        ' The value as SQLite takes it: dates as text in DateFormat (a DateTime parameter's string must read as a date,
        ' as in SQL CE), everything else as it is (images are byte arrays).
        Private Shared Function ToSqlite(ByVal p As SqlCeParameter) As Object
            Dim value As Object = p.Value
            If value Is Nothing OrElse value Is DBNull.Value Then Return DBNull.Value
            ' Fractions of a second are dropped by DateFormat, so a DateTime that is written and
            ' read back loses its milliseconds. SQL CE's datetime keeps them to about 3 ms.
            If TypeOf value Is DateTime Then Return CDate(value).ToString(DateFormat, CultureInfo.InvariantCulture)
            If p.SqlDbType = SqlDbType.DateTime AndAlso TypeOf value Is String Then
                Dim d As DateTime
                If Not DateTime.TryParse(CStr(value), CultureInfo.CurrentCulture, DateTimeStyles.None, d) Then
                    Throw New InvalidCastException("Failed to convert parameter value from a String to a DateTime.")
                End If
                Return d.ToString(DateFormat, CultureInfo.InvariantCulture)
            End If
            Return value
        End Function

        ' The SQL with each "?" outside quotes turned into "@_pN" (counted in positional) and [names ] trimmed.
        Private Shared Function Translate(ByVal sql As String, ByRef positional As Integer) As String
            Dim sb As New StringBuilder(sql.Length + 16)
            Dim i As Integer = 0
            While i < sql.Length
                Dim c As Char = sql(i)
                If c = "'"c OrElse c = """"c OrElse c = "`"c Then
                    Dim j As Integer = sql.IndexOf(c, i + 1)
                    If j < 0 Then j = sql.Length - 1
                    sb.Append(sql, i, j - i + 1)
                    i = j + 1
                ElseIf c = "["c Then
                    Dim j As Integer = sql.IndexOf("]"c, i + 1)
                    If j < 0 Then j = sql.Length
                    sb.Append("[").Append(sql.Substring(i + 1, j - i - 1).Trim()).Append("]")
                    i = j + 1
                ElseIf c = "?"c Then
                    sb.Append("@_p").Append(positional)
                    positional += 1
                    i += 1
                Else
                    sb.Append(c)
                    i += 1
                End If
            End While
            Return sb.ToString()
        End Function
    End Class

End Namespace
