' Stand-in for System.Data.OleDb.OleDbDataAdapter and OleDbCommandBuilder (the Access engine through OLE DB):
' the framework's DbDataAdapter (Fill; Update through the insert/update/delete commands) over OleDbCommand,
' and the framework's DbCommandBuilder, which writes those commands from the select command's key columns
' when Update finds none, as OLE DB's builder does ("?" placeholders, bound by position).
Imports System.Data.Common

Namespace System.Data.OleDb

    ''' <summary>
    ''' Unlike the framework's OleDbDataAdapter, this one has no RowUpdated event, and RowUpdating
    ''' is Friend and carries the base RowUpdatingEventArgs, so only the builder below can handle
    ''' it.
    ''' </summary>
    Public Class OleDbDataAdapter
        Inherits DbDataAdapter

        ' Raised before each row is written; the command builder supplies its command here.
        Friend Event RowUpdating(ByVal sender As Object, ByVal e As RowUpdatingEventArgs)

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            Me.SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Shadows Property SelectCommand As OleDbCommand
            Get
                Return CType(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As OleDbCommand
            Get
                Return CType(MyBase.InsertCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As OleDbCommand
            Get
                Return CType(MyBase.UpdateCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As OleDbCommand
            Get
                Return CType(MyBase.DeleteCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property

        Protected Overrides Sub OnRowUpdating(ByVal value As RowUpdatingEventArgs)
            RaiseEvent RowUpdating(Me, value)
        End Sub
    End Class

    Public Class OleDbCommandBuilder
        Inherits DbCommandBuilder

        Public Sub New()
            ' The OLE DB builder starts with empty QuotePrefix and QuoteSuffix, while this stub
            ' sets brackets.
            QuotePrefix = "["
            QuoteSuffix = "]"
        End Sub

        Public Sub New(ByVal adapter As OleDbDataAdapter)
            Me.New()
            DataAdapter = adapter
        End Sub

        Public Shadows Property DataAdapter As OleDbDataAdapter
            Get
                Return CType(MyBase.DataAdapter, OleDbDataAdapter)
            End Get
            Set(ByVal value As OleDbDataAdapter)
                MyBase.DataAdapter = value
            End Set
        End Property

        ''' <summary>
        ''' This body is empty, whereas OleDbCommandBuilder sets each generated parameter's
        ''' OleDbType from the column's schema row.
        ''' </summary>
        Protected Overrides Sub ApplyParameterInfo(ByVal parameter As DbParameter, ByVal datarow As DataRow, ByVal statementType As StatementType, ByVal whereClause As Boolean)
        End Sub

        Protected Overrides Function GetParameterName(ByVal parameterOrdinal As Integer) As String
            Return "p" & parameterOrdinal
        End Function

        Protected Overrides Function GetParameterName(ByVal parameterName As String) As String
            Return "@" & parameterName
        End Function

        Protected Overrides Function GetParameterPlaceholder(ByVal parameterOrdinal As Integer) As String
            Return "?"
        End Function

        Protected Overrides Sub SetRowUpdatingHandler(ByVal adapter As DbDataAdapter)
            Dim oleDbAdapter As OleDbDataAdapter = CType(adapter, OleDbDataAdapter)
            If adapter Is MyBase.DataAdapter Then
                RemoveHandler oleDbAdapter.RowUpdating, AddressOf OnRowUpdating
            Else
                AddHandler oleDbAdapter.RowUpdating, AddressOf OnRowUpdating
            End If
        End Sub

        Private Sub OnRowUpdating(ByVal sender As Object, ByVal e As RowUpdatingEventArgs)
            RowUpdatingHandler(e)
        End Sub
    End Class

End Namespace
