' Stand-in for System.Data.SqlServerCe.SqlCeTransaction (SQL Server Compact): a SQLite transaction
' through Mono.Data.Sqlite.
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public Class SqlCeTransaction
        Inherits DbTransaction

        Private ReadOnly _connection As SqlCeConnection
        Private ReadOnly _isolationLevel As IsolationLevel
        Friend Inner As SqliteTransaction

        Friend Sub New(ByVal connection As SqlCeConnection, ByVal inner As SqliteTransaction, ByVal isolationLevel As IsolationLevel)
            _connection = connection
            Me.Inner = inner
            _isolationLevel = isolationLevel
        End Sub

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

        ''' <summary>
        ''' Commit goes straight to SQLite's commit. The real SqlCeTransaction also has
        ''' Commit(CommitMode), to choose deferred or immediate flushing, which this stub lacks.
        ''' </summary>
        Public Overrides Sub Commit()
            Inner.Commit()
            Finish()
        End Sub

        Public Overrides Sub Rollback()
            Inner.Rollback()
            Finish()
        End Sub

        Private Sub Finish()
            If _connection.CurrentTransaction Is Me Then _connection.CurrentTransaction = Nothing
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso Inner IsNot Nothing Then
                Inner.Dispose()
                Finish()
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
