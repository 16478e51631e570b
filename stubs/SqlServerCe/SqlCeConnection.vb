' Stand-in for System.Data.SqlServerCe.SqlCeConnection (SQL Server Compact): the .sdf file is a SQLite
' database, opened through Mono.Data.Sqlite. "|DataDirectory|" is AppDomain's DataDirectory, else the
' program's folder; the Password parts are accepted and not used; a missing file is an error, as in SQL CE.
Imports System.IO
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public Class SqlCeConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Friend Inner As SqliteConnection
        Friend CurrentTransaction As SqlCeTransaction

        Public Sub New()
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
                Return DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                ' This is a fixed string, whereas SQL CE reports the engine's actual version.
                Return "3.5"
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                If Inner Is Nothing Then Return ConnectionState.Closed
                Return Inner.State
            End Get
        End Property

        Public Overrides Sub Open()
            If State = ConnectionState.Open Then Throw New InvalidOperationException("The connection is already open.")
            Dim dbFile As String = DataSource
            If Not File.Exists(dbFile) Then
                Throw New InvalidOperationException("The database file cannot be found. Check the path to the database. [ Data Source = " & dbFile & " ]")
            End If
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

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            If State <> ConnectionState.Open Then Throw New InvalidOperationException("The connection is not open.")
            ' The isolation level reaches the wrapper but not SQLite's BeginTransaction, so
            ' SQLite's default locking applies whatever level is asked, unlike SQL CE, which
            ' honours it.
            CurrentTransaction = New SqlCeTransaction(Me, Inner.BeginTransaction(), isolationLevel)
            Return CurrentTransaction
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New SqlCeCommand() With {.Connection = Me}
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
