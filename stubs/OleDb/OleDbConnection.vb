' Stand-in for System.Data.OleDb.OleDbConnection (the Access engine through OLE DB), compiled into the
' InventoryManager program, whose own types win over Mono's System.Data.OleDb (that one throws
' NotImplementedException). The .accdb file is a SQLite database opened through Mono.Data.Sqlite.
' "|DataDirectory|" is AppDomain's DataDirectory, else the program's folder, looked up at each Open; the
' Provider and Password parts are accepted and not used; a missing file is an error, as in Access.
Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace System.Data.OleDb

    Public Class OleDbConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Friend Inner As SqliteConnection
        Friend CurrentTransaction As OleDbTransaction

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            _connectionString = If(connectionString, "")
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                _connectionString = If(value, "")
            End Set
        End Property

        ' The file named by "Data Source", with |DataDirectory| resolved.
        Public Overrides ReadOnly Property DataSource As String
            Get
                Dim source As String = ""
                For Each part As String In _connectionString.Split(";"c)
                    Dim eq As Integer = part.IndexOf("="c)
                    If eq > 0 AndAlso String.Equals(part.Substring(0, eq).Trim(), "Data Source", StringComparison.OrdinalIgnoreCase) Then
                        source = part.Substring(eq + 1).Trim()
                    End If
                Next
                If source.StartsWith("|DataDirectory|", StringComparison.OrdinalIgnoreCase) Then
                    Dim folder As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                    If String.IsNullOrEmpty(folder) Then folder = AppDomain.CurrentDomain.BaseDirectory
                    source = Path.Combine(folder, source.Substring("|DataDirectory|".Length).TrimStart("\"c, "/"c))
                End If
                Return source.Replace("\"c, Path.DirectorySeparatorChar)
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                ' The version is fixed whatever the file, where OleDbConnection reports the
                ' provider's own.
                Return "12.00.0000"
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                If Inner Is Nothing Then Return ConnectionState.Closed
                Return Inner.State
            End Get
        End Property

        Public Overrides Sub Open()
            If State = ConnectionState.Open Then Throw New InvalidOperationException("The connection was not closed. The connection's current state is open.")
            Dim dbFile As String = DataSource
            If Not File.Exists(dbFile) Then Throw New OleDbException("Could not find file '" & dbFile & "'.", Nothing)
            Inner = New SqliteConnection("Data Source=" & dbFile & ";Version=3;FailIfMissing=True")
            Inner.Open()
            OnStateChange(New StateChangeEventArgs(ConnectionState.Closed, ConnectionState.Open))
        End Sub

        Public Overrides Sub Close()
            If Inner Is Nothing Then Return
            Inner.Dispose()
            Inner = Nothing
            CurrentTransaction = Nothing
            OnStateChange(New StateChangeEventArgs(ConnectionState.Open, ConnectionState.Closed))
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Public Shadows Function BeginTransaction() As OleDbTransaction
            Return CType(BeginDbTransaction(IsolationLevel.ReadCommitted), OleDbTransaction)
        End Function

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            If State <> ConnectionState.Open Then Throw New InvalidOperationException("BeginTransaction requires an open and available Connection. The connection's current state is Closed.")
            ' The isolation level is only recorded: the SQLite transaction begins without it,
            ' where OleDbConnection passes it to the provider.
            CurrentTransaction = New OleDbTransaction(Me, Inner.BeginTransaction(), isolationLevel)
            Return CurrentTransaction
        End Function

        Public Shadows Function CreateCommand() As OleDbCommand
            Return New OleDbCommand() With {.Connection = Me}
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return CreateCommand()
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ' Stand-in for System.Data.OleDb.OleDbTransaction (the generated TableAdapters' Transaction property).
    Public Class OleDbTransaction
        Inherits DbTransaction

        Private ReadOnly _connection As OleDbConnection
        Private ReadOnly _isolationLevel As IsolationLevel
        Friend Inner As SqliteTransaction

        Friend Sub New(ByVal connection As OleDbConnection, ByVal inner As SqliteTransaction, ByVal isolationLevel As IsolationLevel)
            _connection = connection
            Me.Inner = inner
            _isolationLevel = isolationLevel
        End Sub

        Public Shadows ReadOnly Property Connection As OleDbConnection
            Get
                Return _connection
            End Get
        End Property

        Protected Overrides ReadOnly Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return _isolationLevel
            End Get
        End Property

        Public Overrides Sub Commit()
            Inner.Commit()
            If _connection.CurrentTransaction Is Me Then _connection.CurrentTransaction = Nothing
        End Sub

        Public Overrides Sub Rollback()
            Inner.Rollback()
            If _connection.CurrentTransaction Is Me Then _connection.CurrentTransaction = Nothing
        End Sub
    End Class

    ' Stand-in for System.Data.OleDb.OleDbException: what the engine reports (Catch ex As OleDbException).
    Public Class OleDbException
        Inherits DbException

        Public Sub New(ByVal message As String, ByVal inner As Exception)
            MyBase.New(message, inner)
        End Sub
    End Class

End Namespace
