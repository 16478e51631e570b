' Holds a login table in memory as a typed ADO.NET DataSet: dbMasterDataSet2 owns one
' tblLoginDataDataTable, whose rows are tblLoginDataRow objects with typed Name, PWD, Status and
' ID accessors, and whose four row events pass tblLoginDataRowChangeEvent arguments. The dataset
' and the table each cache references to their children in private fields. The InitVars methods
' re-read those fields by name from the base collections whenever the schema is built outside
' InitClass, as in deserialization, XML reading, cloning or table removal. The public constructors
' run InitClass between BeginInit and EndInit. The shared GetTyped...Schema functions let XML
' serialization describe both types, adding the dataset schema to a schema set only when no
' byte-identical copy is already there.
Option Strict Off
Option Explicit On

Namespace Inventory_Manager
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dbMasterDataSet2"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class dbMasterDataSet2
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached typed view of the "tblLoginData" entry in the base Tables collection; InitVars
    ''' refreshes it, and it is Nothing whenever the current schema has no table of that name.
    ''' </summary>
    Private tabletblLoginData As tblLoginDataDataTable
    
    ''' <summary>
    ''' Backing field for the overridden SchemaSerializationMode; it starts at IncludeSchema, so the
    ''' schema travels with serialized data unless a caller changes it.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket InitClass so the table, its columns and its constraint are
        ' set up as one initialization batch.
        Me.BeginInit
        Me.InitClass
        ' One handler watches both tables and relations; it is attached only after InitClass, so
        ' adding the login table during construction never reaches SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing False asks the base constructor not to build the schema itself, leaving this
        ' constructor to pick the binary or XML path below.
        MyBase.New(info, context, false)
        ' For binary payloads the base has already restored the tables, so only the dataset's
        ' field is rebound; False skips the table's InitVars because the table's own
        ' deserialization constructor already runs it.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' On the XML path the schema arrives as a string stored under the "XmlSchema" key.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' In IncludeSchema mode the schema is read into a scratch DataSet first, so a
        ' "tblLoginData" table found there is rebuilt as the typed class before anything else is
        ' merged in.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("tblLoginData")) Is Nothing) Then
                ' The Friend table constructor copies only table-level settings and adds no
                ' columns, so the columns come from the Merge below and InitVars must run after it
                ' to bind the column fields.
                MyBase.Tables.Add(New tblLoginDataDataTable(ds.Tables("tblLoginData")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add brings over the columns, constraints and any extra tables
            ' from the scratch schema that this dataset does not yet have.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' In ExcludeSchema mode the schema text is read directly into this instance instead of
            ' through a scratch set.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the schema exists, because GetSerializationData fills the
        ' tables built above.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblLoginData() As tblLoginDataDataTable
        Get
            ' Returns the cached field rather than looking the table up, so it reflects the most
            ' recent InitVars call.
            Return Me.tabletblLoginData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' The collection is the base one; the Shadows declaration only carries the Hidden
            ' designer-serialization attribute.
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' Rebuilds the typed schema with the same BeginInit, InitClass and EndInit sequence as the
        ' public constructor, but attaches no SchemaChanged handlers.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' InitVars rebinds the copy's cached table field to the table the base clone placed in its
        ' collection; the serialization mode lives in a field of this class, so it is copied
        ' explicitly.
        Dim cln As dbMasterDataSet2 = CType(MyBase.Clone,dbMasterDataSet2)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps designers from writing out the table collection, which InitClass
        ' recreates on construction.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Returning False keeps designers from writing out the relation collection.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' Mirrors the deserialization constructor: in IncludeSchema mode Reset clears the current
        ' schema and data, the payload is read into a scratch DataSet, the typed table is rebuilt
        ' and the rest is merged in.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' ReadXml loads rows as well as schema here, so the Merge below carries data into this
            ' instance and not just structure.
            ds.ReadXml(reader)
            If (Not (ds.Tables("tblLoginData")) Is Nothing) Then
                MyBase.Tables.Add(New tblLoginDataDataTable(ds.Tables("tblLoginData")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an embedded schema the XML is read straight into the existing typed schema,
            ' and the cached fields are then rebound.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' Writes the schema to a memory stream and parses it back into an XmlSchema object; the
        ' position must be reset to 0 because writing leaves it at the end of the stream.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        ' The parameterless form always re-initializes the table's column fields as well.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' A missing table yields Nothing and leaves the field Nothing; a table of this name that
        ' is not a tblLoginDataDataTable would make the cast throw.
        Me.tabletblLoginData = CType(MyBase.Tables("tblLoginData"),tblLoginDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblLoginData) Is Nothing) Then
                Me.tabletblLoginData.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        ' These fixed values become the dataset name, namespace and constraint setting written
        ' into the schema returned by GetSchemaSerializable.
        Me.DataSetName = "dbMasterDataSet2"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dbMasterDataSet2.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The table instance created here is also cached in the field, so tblLoginData returns it
        ' without a lookup.
        Me.tabletblLoginData = New tblLoginDataDataTable()
        MyBase.Tables.Add(Me.tabletblLoginData)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblLoginData() As Boolean
        ' Returning False keeps designers from serializing the tblLoginData property.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals matter: after a table or relation is removed, InitVars re-reads the field,
        ' which becomes Nothing if "tblLoginData" itself was the one removed.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A throwaway instance supplies the namespace and the schema text used below.
        Dim ds As dbMasterDataSet2 = New dbMasterDataSet2()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' The returned complex type is just a sequence holding one xs:any element in the dataset
        ' namespace; the full structure lives in the schema added to xs.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' When the set already holds schemas for this target namespace, each one is written out
        ' and compared byte for byte with this schema, and an exact match returns early so the
        ' same schema is not added twice.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' s2 is emptied before each candidate is written, so leftover bytes from the
                    ' previous candidate cannot affect the comparison.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Different lengths rule out a match without reading any bytes.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Advances both streams in step until the first differing byte or the end
                        ' of s1. For two identical 300-byte schemas the loop ends at position 300
                        ' and returns; a difference at byte index 12 stops it at position 13.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block closes both streams on every exit, including the early Return.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when no identical schema was found, including when the set had none for this
        ' namespace.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the four typed row events declared on tblLoginDataDataTable.
    ''' </summary>
    Public Delegate Sub tblLoginDataRowChangeEventHandler(ByVal sender As Object, ByVal e As tblLoginDataRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class tblLoginDataDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblLoginDataRow)
        
        ''' <summary>
        ''' The column fields are set directly by InitClass for a newly built table, and re-read by
        ''' name in InitVars for tables built any other way.
        ''' </summary>
        Private columnName As Global.System.Data.DataColumn
        
        Private columnPWD As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' The name is set first because the dataset's InitVars and both rebuild paths locate
            ' this table by the name "tblLoginData".
            Me.TableName = "tblLoginData"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Settings equal to those of the source table's DataSet are left alone, so this table
            ' keeps inheriting them from whatever dataset it joins; locales are compared through
            ' their ToString names.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' The base restores the columns from the serialization data, so the cached column
            ' fields are bound by name afterward.
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PWDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPWD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every entry in Rows, including rows marked Deleted whose changes have not
                ' been accepted yet.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblLoginDataRow
            Get
                ' The index is a position in Rows and not an ID value; the cast holds because
                ' NewRowFromBuilder makes each row a tblLoginDataRow.
                Return CType(Me.Rows(index),tblLoginDataRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base row events, raised from the On... overrides below after
        ''' the base handling.
        ''' </summary>
        Public Event tblLoginDataRowChanging As tblLoginDataRowChangeEventHandler
        
        Public Event tblLoginDataRowChanged As tblLoginDataRowChangeEventHandler
        
        Public Event tblLoginDataRowDeleting As tblLoginDataRowChangeEventHandler
        
        Public Event tblLoginDataRowDeleted As tblLoginDataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblLoginDataRow(ByVal row As tblLoginDataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblLoginDataRow(ByVal Name As String, ByVal PWD As String, ByVal Status As String) As tblLoginDataRow
            Dim rowtblLoginDataRow As tblLoginDataRow = CType(Me.NewRow,tblLoginDataRow)
            Dim columnValuesArray() As Object = New Object() {Name, PWD, Status, Nothing}
            rowtblLoginDataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblLoginDataRow)
            Return rowtblLoginDataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Long) As tblLoginDataRow
            ' Searches the primary key set up in InitClass, so only ID works here; it returns
            ' Nothing when no row has that ID.
            Return CType(Me.Rows.Find(New Object() {ID}),tblLoginDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base clone builds the copy through CreateInstance and then copies the columns,
            ' so InitVars must bind the copy's column fields.
            Dim cln As tblLoginDataDataTable = CType(MyBase.Clone,tblLoginDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets base operations such as Clone produce this typed table instead of a plain
            ' DataTable.
            Return New tblLoginDataDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Each lookup returns Nothing for a column the current schema lacks, leaving the
            ' matching typed accessors without a column.
            Me.columnName = MyBase.Columns("Name")
            Me.columnPWD = MyBase.Columns("PWD")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnID = MyBase.Columns("ID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnPWD = New Global.System.Data.DataColumn("PWD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPWD)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            ' The final True makes this unique constraint on ID the table's primary key, which
            ' FindByID and Rows.Find rely on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            ' With MaxLength 50, the column rejects any longer string assigned to Name, PWD or
            ' Status.
            Me.columnName.MaxLength = 50
            Me.columnPWD.MaxLength = 50
            Me.columnStatus.MaxLength = 50
            ' A seed and step of -1 give new in-memory rows the IDs -1, -2, -3 and so on, which
            ' cannot equal any zero or positive ID.
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            ' Because ID may never be DBNull, the row's ID getter needs no DBNull check, unlike
            ' the string getters.
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblLoginDataRow() As tblLoginDataRow
            ' NewRow calls NewRowFromBuilder, so the cast always holds; the row stays detached
            ' until it is passed to AddtblLoginDataRow.
            Return CType(Me.NewRow,tblLoginDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' This override is what makes every row created by this table a tblLoginDataRow.
            Return New tblLoginDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblLoginDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Each override runs the base first, so base event handlers see a change before
            ' handlers of the typed event; the row cast holds because all rows here are typed.
            MyBase.OnRowChanged(e)
            RaiseEvent tblLoginDataRowChanged(Me, New tblLoginDataRowChangeEvent(CType(e.Row,tblLoginDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblLoginDataRowChanging(Me, New tblLoginDataRowChangeEvent(CType(e.Row,tblLoginDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblLoginDataRowDeleted(Me, New tblLoginDataRowChangeEvent(CType(e.Row,tblLoginDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblLoginDataRowDeleting(Me, New tblLoginDataRowChangeEvent(CType(e.Row,tblLoginDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblLoginDataRow(ByVal row As tblLoginDataRow)
            ' Rows.Remove deletes the row and takes it out of the collection at once, so no
            ' pending Deleted row is left behind.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dbMasterDataSet2 = New dbMasterDataSet2()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblLoginDataDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The dataset schema is added to xs only when no byte-identical schema for its
            ' namespace is already present, using the same comparison as the dataset's provider.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblLoginDataRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning table is cached at construction so each accessor reaches its column without
        ''' casting Table again.
        ''' </summary>
        Private tabletblLoginData As tblLoginDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Table is already set by the row builder here; it must be a tblLoginDataDataTable or
            ' this cast throws.
            Me.tabletblLoginData = CType(Me.Table,tblLoginDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    ' A DBNull value makes the cast throw InvalidCastException, which is rethrown
                    ' as StrongTypingException, so callers should test IsNameNull before reading.
                    Return CType(Me(Me.tabletblLoginData.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'tblLoginData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLoginData.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PWD() As String
            Get
                Try 
                    ' Same DBNull handling as Name: test IsPWDNull before reading to avoid a
                    ' StrongTypingException.
                    Return CType(Me(Me.tabletblLoginData.PWDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PWD' in table 'tblLoginData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLoginData.PWDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As String
            Get
                Try 
                    ' Same DBNull handling as Name: test IsStatusNull before reading to avoid a
                    ' StrongTypingException.
                    Return CType(Me(Me.tabletblLoginData.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'tblLoginData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLoginData.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Long
            Get
                ' No DBNull check is needed because the ID column never allows nulls.
                Return CType(Me(Me.tabletblLoginData.IDColumn),Long)
            End Get
            Set
                Me(Me.tabletblLoginData.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            ' The Is...Null and Set...Null pairs are the only way to test for or store DBNull,
            ' since the string properties cannot return it.
            Return Me.IsNull(Me.tabletblLoginData.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tabletblLoginData.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPWDNull() As Boolean
            Return Me.IsNull(Me.tabletblLoginData.PWDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPWDNull()
            Me(Me.tabletblLoginData.PWDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tabletblLoginData.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusNull()
            Me(Me.tabletblLoginData.StatusColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblLoginDataRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row and action are fixed by the constructor and exposed only through read-only
        ''' properties.
        ''' </summary>
        Private eventRow As tblLoginDataRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblLoginDataRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblLoginDataRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
End Namespace
