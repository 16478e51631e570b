' Stand-in for System.Data.OleDb.OleDbParameter, OleDbParameterCollection and OleDbType (the Access engine
' through OLE DB): parameters of an OleDbCommand, bound by position in the order they were added, whatever
' their names, as OLE DB does; handed on to SQLite by the command.
Imports System.Data.Common

Namespace System.Data.OleDb

    ' The OLE DB types the program and its TableAdapters name (values as in OLE DB).
    Public Enum OleDbType
        ''' <summary>
        ''' Many members of the real OleDbType are absent here, among them VarChar, Char, TinyInt,
        ''' DBDate and DBTimeStamp.
        ''' </summary>
        SmallInt = 2
        [Integer] = 3
        [Single] = 4
        [Double] = 5
        Currency = 6
        [Date] = 7
        [Boolean] = 11
        [Decimal] = 14
        UnsignedTinyInt = 17
        BigInt = 20
        Guid = 72
        Binary = 128
        WChar = 130
        Numeric = 131
        VarWChar = 202
        LongVarWChar = 203
        VarBinary = 204
        LongVarBinary = 205
    End Enum

    Public Class OleDbParameter
        Inherits DbParameter

        Private _oleDbType As OleDbType = OleDbType.VarWChar
        Private _name As String = ""
        Private _sourceColumn As String = ""

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            _name = If(name, "")
            ' OleDbParameter infers OleDbType from the value's type until one is set, but this
            ' stub keeps VarWChar whatever the value, so an Int32 passed here still reports DbType
            ' String.
            Me.Value = value
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType)
            _name = If(name, "")
            _oleDbType = dataType
        End Sub

        ' The two long forms the TableAdapter generator writes.
        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal srcColumn As String, ByVal srcVersion As DataRowVersion, ByVal value As Object)
            Me.New(parameterName, dbType)
            Me.Size = size
            Me.Direction = direction
            Me.IsNullable = isNullable
            Me.Precision = precision
            Me.Scale = scale
            SourceColumn = srcColumn
            SourceVersion = srcVersion
            Me.Value = value
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal sourceColumnNullMapping As Boolean, ByVal value As Object)
            Me.New(parameterName, dbType, size, direction, False, precision, scale, sourceColumn, sourceVersion, value)
            Me.SourceColumnNullMapping = sourceColumnNullMapping
        End Sub

        Public Property OleDbType As OleDbType
            Get
                Return _oleDbType
            End Get
            Set(ByVal value As OleDbType)
                _oleDbType = value
            End Set
        End Property

        Public Overrides Property DbType As DbType
            Get
                Select Case _oleDbType
                    Case OleDbType.SmallInt : Return DbType.Int16
                    Case OleDbType.Integer : Return DbType.Int32
                    Case OleDbType.BigInt : Return DbType.Int64
                    Case OleDbType.UnsignedTinyInt : Return DbType.Byte
                    Case OleDbType.Single : Return DbType.Single
                    Case OleDbType.Double : Return DbType.Double
                    Case OleDbType.Currency : Return DbType.Currency
                    Case OleDbType.Decimal, OleDbType.Numeric : Return DbType.Decimal
                    Case OleDbType.Date : Return DbType.DateTime
                    Case OleDbType.Boolean : Return DbType.Boolean
                    Case OleDbType.Guid : Return DbType.Guid
                    Case OleDbType.Binary, OleDbType.VarBinary, OleDbType.LongVarBinary : Return DbType.Binary
                    Case Else : Return DbType.String
                End Select
            End Get
            Set(ByVal value As DbType)
                ' Here DbType.Date and DateTime both become Date, and Binary becomes
                ' LongVarBinary, whereas OleDbParameter maps them to DBDate, DBTimeStamp and
                ' VarBinary. Any DbType not listed, such as SByte, falls to VarWChar here instead
                ' of its own OLE DB type.
                Select Case value
                    Case DbType.Int16 : _oleDbType = OleDbType.SmallInt
                    Case DbType.Int32 : _oleDbType = OleDbType.Integer
                    Case DbType.Int64 : _oleDbType = OleDbType.BigInt
                    Case DbType.Byte : _oleDbType = OleDbType.UnsignedTinyInt
                    Case DbType.Single : _oleDbType = OleDbType.Single
                    Case DbType.Double : _oleDbType = OleDbType.Double
                    Case DbType.Currency : _oleDbType = OleDbType.Currency
                    Case DbType.Decimal : _oleDbType = OleDbType.Decimal
                    Case DbType.Date, DbType.DateTime : _oleDbType = OleDbType.Date
                    Case DbType.Boolean : _oleDbType = OleDbType.Boolean
                    Case DbType.Guid : _oleDbType = OleDbType.Guid
                    Case DbType.Binary : _oleDbType = OleDbType.LongVarBinary
                    Case Else : _oleDbType = OleDbType.VarWChar
                End Select
            End Set
        End Property

        Public Overrides Sub ResetDbType()
            ' OleDbParameter's reset goes back to inferring the type from Value, while this stub
            ' always returns to VarWChar.
            _oleDbType = OleDbType.VarWChar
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

    Public Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly _items As New List(Of OleDbParameter)

        Public Overloads Function Add(ByVal value As OleDbParameter) As OleDbParameter
            ' Neither Add overload checks its argument, so null is stored and a parameter already
            ' in another collection is taken again. OleDbParameterCollection throws
            ' ArgumentNullException or ArgumentException for those.
            _items.Add(value)
            Return value
        End Function

        Public Overloads Function Add(ByVal parameterName As String, ByVal oleDbType As OleDbType) As OleDbParameter
            Return Add(New OleDbParameter(parameterName, oleDbType))
        End Function

        Public Overrides Function Add(ByVal value As Object) As Integer
            _items.Add(CType(value, OleDbParameter))
            Return _items.Count - 1
        End Function

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Return Add(New OleDbParameter(parameterName, value))
        End Function

        Default Public Shadows Property Item(ByVal index As Integer) As OleDbParameter
            Get
                Return _items(index)
            End Get
            Set(ByVal value As OleDbParameter)
                _items(index) = value
            End Set
        End Property

        Default Public Shadows Property Item(ByVal parameterName As String) As OleDbParameter
            Get
                Return _items(IndexOfName(parameterName))
            End Get
            Set(ByVal value As OleDbParameter)
                _items(IndexOfName(parameterName)) = value
            End Set
        End Property

        Private Function IndexOfName(ByVal parameterName As String) As Integer
            Dim i As Integer = IndexOf(parameterName)
            If i < 0 Then Throw New IndexOutOfRangeException("An OleDbParameter with ParameterName '" & parameterName & "' is not contained by this OleDbParameterCollection.")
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
            Return _items.Contains(TryCast(value, OleDbParameter))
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
            Return _items.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return _items.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            _items.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            _items.Remove(CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub RemoveAt(ByVal index As Integer)
            _items.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(ByVal parameterName As String)
            _items.RemoveAt(IndexOfName(parameterName))
        End Sub

        Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            _items(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            _items(IndexOfName(parameterName)) = CType(value, OleDbParameter)
        End Sub
    End Class

End Namespace
