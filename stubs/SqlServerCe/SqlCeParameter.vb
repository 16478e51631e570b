' Stand-in for System.Data.SqlServerCe.SqlCeParameter and SqlCeParameterCollection (SQL Server Compact):
' parameters of a SqlCeCommand, handed on to SQLite by the command.
Namespace System.Data.SqlServerCe

    Public Class SqlCeParameter
        Inherits DbParameter

        Private _sqlDbType As SqlDbType = SqlDbType.NVarChar
        Private _name As String = ""
        Private _sourceColumn As String = ""

        Public Sub New()
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As SqlDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal value As Object)
            _name = parameterName
            _sqlDbType = dbType
            Me.Size = size
            Me.Direction = direction
            Me.IsNullable = isNullable
            Me.Precision = precision
            Me.Scale = scale
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
            Me.Value = value
        End Sub

        Public Property SqlDbType As SqlDbType
            Get
                Return _sqlDbType
            End Get
            Set(ByVal value As SqlDbType)
                _sqlDbType = value
            End Set
        End Property

        ''' <summary>
        ''' The type is never inferred from Value here, unlike SQL Server Compact, where a parameter
        ''' whose type was not set takes it from its value; Money also maps to DbType.Decimal in
        ''' this stub, where the real class gives DbType.Currency.
        ''' </summary>
        Public Overrides Property DbType As DbType
            Get
                Select Case _sqlDbType
                    Case SqlDbType.BigInt : Return DbType.Int64
                    Case SqlDbType.Int : Return DbType.Int32
                    Case SqlDbType.SmallInt : Return DbType.Int16
                    Case SqlDbType.TinyInt : Return DbType.Byte
                    Case SqlDbType.Bit : Return DbType.Boolean
                    Case SqlDbType.DateTime : Return DbType.DateTime
                    Case SqlDbType.Float : Return DbType.Double
                    Case SqlDbType.Real : Return DbType.Single
                    Case SqlDbType.Money, SqlDbType.Decimal : Return DbType.Decimal
                    Case SqlDbType.Image, SqlDbType.VarBinary, SqlDbType.Binary : Return DbType.Binary
                    Case SqlDbType.UniqueIdentifier : Return DbType.Guid
                    Case Else : Return DbType.String
                End Select
            End Get
            Set(ByVal value As DbType)
                Select Case value
                    Case DbType.Int64 : _sqlDbType = SqlDbType.BigInt
                    Case DbType.Int32 : _sqlDbType = SqlDbType.Int
                    Case DbType.Int16 : _sqlDbType = SqlDbType.SmallInt
                    Case DbType.Byte : _sqlDbType = SqlDbType.TinyInt
                    Case DbType.Boolean : _sqlDbType = SqlDbType.Bit
                    Case DbType.DateTime, DbType.Date : _sqlDbType = SqlDbType.DateTime
                    Case DbType.Double : _sqlDbType = SqlDbType.Float
                    Case DbType.Single : _sqlDbType = SqlDbType.Real
                    Case DbType.Decimal, DbType.Currency : _sqlDbType = SqlDbType.Decimal
                    Case DbType.Binary : _sqlDbType = SqlDbType.Image
                    Case DbType.Guid : _sqlDbType = SqlDbType.UniqueIdentifier
                    Case Else : _sqlDbType = SqlDbType.NVarChar
                End Select
            End Set
        End Property

        ''' <summary>
        ''' In this stub ResetDbType only puts NVarChar back, while the real class goes back to
        ''' inferring the type from Value.
        ''' </summary>
        Public Overrides Sub ResetDbType()
            _sqlDbType = SqlDbType.NVarChar
        End Sub

        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object
        Public Overrides Property Precision As Byte
        Public Overrides Property Scale As Byte

        Public Overrides Property ParameterName As String
            Get
                Return _name
            End Get
            Set(ByVal value As String)
                _name = If(value, "")
            End Set
        End Property

        Public Overrides Property SourceColumn As String
            Get
                Return _sourceColumn
            End Get
            Set(ByVal value As String)
                _sourceColumn = If(value, "")
            End Set
        End Property
    End Class

    Public Class SqlCeParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly _items As New List(Of SqlCeParameter)

        Public Overloads Function Add(ByVal value As SqlCeParameter) As SqlCeParameter
            _items.Add(value)
            Return value
        End Function

        Public Overrides Function Add(ByVal value As Object) As Integer
            _items.Add(CType(value, SqlCeParameter))
            Return _items.Count - 1
        End Function

        Default Public Shadows Property Item(ByVal index As Integer) As SqlCeParameter
            Get
                Return _items(index)
            End Get
            Set(ByVal value As SqlCeParameter)
                _items(index) = value
            End Set
        End Property

        Default Public Shadows Property Item(ByVal parameterName As String) As SqlCeParameter
            Get
                Return _items(IndexOfName(parameterName))
            End Get
            Set(ByVal value As SqlCeParameter)
                _items(IndexOfName(parameterName)) = value
            End Set
        End Property

        Private Function IndexOfName(ByVal parameterName As String) As Integer
            Dim i As Integer = IndexOf(parameterName)
            If i < 0 Then Throw New IndexOutOfRangeException("No parameter named " & parameterName & ".")
            Return i
        End Function

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return _items
            End Get
        End Property

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each value As Object In values
                Add(value)
            Next
        End Sub

        Public Overrides Sub Clear()
            _items.Clear()
        End Sub

        Public Overrides Function Contains(ByVal value As Object) As Boolean
            Return _items.Contains(TryCast(value, SqlCeParameter))
        End Function

        Public Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(_items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _items.GetEnumerator()
        End Function

        Protected Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return _items(index)
        End Function

        Protected Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Return _items(IndexOfName(parameterName))
        End Function

        Public Overrides Function IndexOf(ByVal value As Object) As Integer
            Return _items.IndexOf(TryCast(value, SqlCeParameter))
        End Function

        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return _items.FindIndex(Function(p) String.Equals(p.ParameterName.TrimStart("@"c), parameterName.TrimStart("@"c), StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            _items.Insert(index, CType(value, SqlCeParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            _items.Remove(CType(value, SqlCeParameter))
        End Sub

        Public Overrides Sub RemoveAt(ByVal index As Integer)
            _items.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(ByVal parameterName As String)
            _items.RemoveAt(IndexOfName(parameterName))
        End Sub

        Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            _items(index) = CType(value, SqlCeParameter)
        End Sub

        Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            _items(IndexOfName(parameterName)) = CType(value, SqlCeParameter)
        End Sub
    End Class

End Namespace
