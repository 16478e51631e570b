' Holds one table of sales-report lines in memory: invoice number, two dates, currency, customer,
' total value, amount received and balance. The outer dataset creates that table in InitClass and
' keeps a reference to it. The table keeps references to its column objects, and each row keeps a
' reference to its table, so the typed properties can index by column object. Any path that
' rebuilds the schema (deserialization, XML reading, Clone, or removing a table) must be followed
' by InitVars, or those references point at stale objects. Base row notifications are raised again
' as typed events, and the schema provider methods add the dataset schema to a schema set only
' when no byte-identical schema is already there.
Namespace Inventory_Manager
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsReptSaveForSalesReport"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class dsReptSaveForSalesReport
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Reference to the single typed table. InitClass sets it when the dataset is built, and
    ''' InitVars sets it again after anything that may have replaced the table collection. It is
    ''' Nothing when deserialized or read input contained no table of that name.
    ''' </summary>
    Private tabletblPrintSalesReport As tblPrintSalesReportDataTable
    
    ''' <summary>
    ''' Backing field for the SchemaSerializationMode override. It starts at IncludeSchema, so
    ''' serialized forms carry the XML schema along with the rows. Clone copies it explicitly to the
    ''' new instance.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' InitClass runs between BeginInit and EndInit, so the table and its columns are built as
        ' a single initialization step.
        Me.BeginInit
        Me.InitClass
        ' The same handler watches both the table and relation collections. Removing either kind
        ' refreshes the cached table reference through SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing false tells the base constructor not to build the schema itself. This
        ' constructor chooses how the schema is rebuilt, depending on how the data was serialized.
        MyBase.New(info, context, false)
        ' For binary serialization the base has already restored the tables, so InitVars(false)
        ' only picks up the table reference. The table's own serialization constructor has already
        ' re-read its columns.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' Handlers are attached before returning, so the binary path keeps the same
            ' remove-triggers-refresh rule as the other paths.
            Return
        End If
        ' On the non-binary path the schema arrives as an XML string stored under the key
        ' "XmlSchema".
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With an included schema, the schema is parsed into a plain scratch DataSet first. Its
        ' table is then wrapped in the typed table class, the dataset-level settings are copied,
        ' and Merge with MissingSchemaAction.Add brings in the columns. The wrapping constructor
        ' creates no columns of its own, so InitVars afterwards is what fills the column
        ' references.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' The table is wrapped only if the incoming schema actually defines it. Otherwise the
            ' typed table stays absent and the tblPrintSalesReport property returns Nothing.
            If (Not (ds.Tables("tblPrintSalesReport")) Is Nothing) Then
                MyBase.Tables.Add(New tblPrintSalesReportDataTable(ds.Tables("tblPrintSalesReport")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Passing false for preserveChanges lets the scratch content replace matching content
            ' here, while MissingSchemaAction.Add adds columns this instance does not yet have.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an included schema, the XML schema string is read straight into this
            ' instance instead of going through a scratch dataset.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the schema has been set up above, because the rows need
        ' their tables and columns to exist first.
        Me.GetSerializationData(info, context)
        ' Handlers are attached last, so the table additions made while rebuilding do not pass
        ' through SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblPrintSalesReport() As tblPrintSalesReportDataTable
        Get
            ' Returns the cached reference rather than looking the table up by name, so it is only
            ' as current as the last InitVars call.
            Return Me.tabletblPrintSalesReport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            ' The getter and setter just read and write the backing field, with no checks of their
            ' own.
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
            ' Shadowed only to hide the collection from designer serialization. The base
            ' collection is returned unchanged.
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            ' Same as Tables: the base relation collection, hidden from the designer.
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' The base class calls this when it needs a derived dataset to set itself up. It rebuilds
        ' the standard table layout the same way the public constructor does.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone produces a new instance of this type carrying the schema. InitVars then
        ' makes the copy's cached table and column references point at the copy's own objects
        ' rather than this instance's.
        Dim cln As dsReptSaveForSalesReport = CType(MyBase.Clone,dsReptSaveForSalesReport)
        cln.InitVars
        ' The mode lives in this class's own backing field, so it is copied explicitly to the
        ' clone.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Tables are never written out by the designer, because the constructor always rebuilds
        ' them from InitClass.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Relations are likewise skipped by the designer. This dataset defines none.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' Reads the dataset when it is deserialized through XML. With an included schema, Reset
        ' first clears everything, including the table made by the constructor. That removal fires
        ' SchemaChanged, which sets the cached reference to Nothing until InitVars runs at the
        ' end.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' The scratch dataset reads both the schema and the data from the reader. The same
            ' wrap-and-merge steps as the deserialization constructor then move everything into
            ' this instance.
            ds.ReadXml(reader)
            If (Not (ds.Tables("tblPrintSalesReport")) Is Nothing) Then
                MyBase.Tables.Add(New tblPrintSalesReportDataTable(ds.Tables("tblPrintSalesReport")))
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
            ' Without an included schema, the XML is read into the existing typed table, whose
            ' columns already exist. InitVars then refreshes the references in case ReadXml
            ' changed the collections.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' Writes the schema into memory and parses it back, turning the dataset's own schema into
        ' an XmlSchema object for the schema providers below.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The writer leaves the stream positioned at its end. Rewinding to 0 is needed, or the
        ' reader would find nothing to parse.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        ' Full refresh: the table reference and the table's column references.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' CType of a missing table gives Nothing, which the check below guards. Passing initTable
        ' as false skips the column refresh when the table has already done it.
        Me.tabletblPrintSalesReport = CType(MyBase.Tables("tblPrintSalesReport"),tblPrintSalesReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPrintSalesReport) Is Nothing) Then
                Me.tabletblPrintSalesReport.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        ' Fixed identity of the dataset. The namespace set here is also the one the schema
        ' provider methods place in their schema output.
        Me.DataSetName = "dsReptSaveForSalesReport"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsReptSaveForSalesReport.xsd"
        ' Constraints are enforced, so the ID primary key and the column length limits are checked
        ' as rows change.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' This is the only place where the table is created from scratch rather than wrapped or
        ' restored.
        Me.tabletblPrintSalesReport = New tblPrintSalesReportDataTable()
        MyBase.Tables.Add(Me.tabletblPrintSalesReport)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblPrintSalesReport() As Boolean
        ' Tells the designer not to serialize the table property, matching ShouldSerializeTables.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals trigger a refresh, so the cached reference never keeps pointing at a
        ' removed table. Additions are ignored, so code that adds a table with this name must call
        ' InitVars itself.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' The schema is taken from a freshly built instance, so it reflects the InitClass layout
        ' and not any caller's loaded data.
        Dim ds As dsReptSaveForSalesReport = New dsReptSaveForSalesReport()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' The returned type is a sequence holding one wildcard element in the dataset's namespace.
        ' The full dataset schema goes into xs separately.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Prevents adding the same schema twice. The serialized bytes of each schema already in xs
        ' for this target namespace are compared with this one.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' SetLength(0) empties s2 so it can be reused for each candidate schema, and
                    ' its length then reflects only that schema.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' The cheap length check comes first, and a candidate is compared byte by byte
                    ' only when the lengths match. For example, a 5-byte candidate compared with a
                    ' 6-byte s1 is skipped at once.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' The loop stops at the first differing byte. If s1 holds A B C and the
                        ' candidate holds A B D, it stops with Position at 3, equal to Length.
                        ' Because ReadByte advances before comparing, a difference in the last
                        ' byte is still seen as a match here.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 counts as a match, so the existing schema is
                        ' reused and nothing is added to xs.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Both streams are closed on every exit, including the early Return inside the
                ' loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when xs has no schema for the namespace or none of them matched. What happens
        ' with a differing schema under the same namespace is left to XmlSchemaSet.Add.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the four typed row events of the table.
    ''' </summary>
    Public Delegate Sub tblPrintSalesReportRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPrintSalesReportRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class tblPrintSalesReportDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblPrintSalesReportRow)
        
        ''' <summary>
        ''' Column references used by every row property. InitClass sets them on creation and
        ''' InitVars sets them again after any rebuild by name.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        
        Private columnInvNo As Global.System.Data.DataColumn
        
        Private columnInvDate As Global.System.Data.DataColumn
        
        Private columnCurrency As Global.System.Data.DataColumn
        
        Private columnCustomerID As Global.System.Data.DataColumn
        
        Private columnTotalValue As Global.System.Data.DataColumn
        
        Private columnAmntRec As Global.System.Data.DataColumn
        
        Private columnBalance As Global.System.Data.DataColumn
        
        Private columnInvDT As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            ' The table name is fixed before the columns are built, so InitVars and FindByID work
            ' on a standalone table too.
            MyBase.New
            Me.TableName = "tblPrintSalesReport"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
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
            ' MinimumCapacity is copied so the typed table reserves the same initial row space as
            ' the source.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base restores the columns and rows, and InitVars then points the column fields
            ' at the restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InvNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InvDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AmntRecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmntRec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBalance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InvDTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvDT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts all rows in the collection, including those whose state is Deleted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblPrintSalesReportRow
            Get
                ' Every row is built by NewRowFromBuilder, so the cast to the typed row holds. The
                ' index range is the same as for Rows.
                Return CType(Me.Rows(index),tblPrintSalesReportRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised by the On* overrides below, each after the base handler
        ''' has run.
        ''' </summary>
        Public Event tblPrintSalesReportRowChanging As tblPrintSalesReportRowChangeEventHandler
        
        Public Event tblPrintSalesReportRowChanged As tblPrintSalesReportRowChangeEventHandler
        
        Public Event tblPrintSalesReportRowDeleting As tblPrintSalesReportRowChangeEventHandler
        
        Public Event tblPrintSalesReportRowDeleted As tblPrintSalesReportRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblPrintSalesReportRow(ByVal row As tblPrintSalesReportRow)
            ' Adds a row that was already built, normally one from NewtblPrintSalesReportRow after
            ' its fields are set.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblPrintSalesReportRow(ByVal InvNo As String, ByVal InvDate As Date, ByVal Currency As String, ByVal CustomerID As String, ByVal TotalValue As String, ByVal AmntRec As String, ByVal Balance As String, ByVal InvDT As Date) As tblPrintSalesReportRow
            Dim rowtblPrintSalesReportRow As tblPrintSalesReportRow = CType(Me.NewRow,tblPrintSalesReportRow)
            ' Array positions follow the column order of InitClass. ID gets Nothing so
            ' auto-increment assigns it: in a fresh table the first row gets -1 and the next gets
            ' -2.
            Dim columnValuesArray() As Object = New Object() {Nothing, InvNo, InvDate, Currency, CustomerID, TotalValue, AmntRec, Balance, InvDT}
            ' Setting ItemArray checks each value against its column's type and MaxLength before
            ' the row is added.
            rowtblPrintSalesReportRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblPrintSalesReportRow)
            Return rowtblPrintSalesReportRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Long) As tblPrintSalesReportRow
            ' Searches by primary key, which works only because InitClass marks the ID constraint
            ' as primary. It returns Nothing when no row has that ID.
            Return CType(Me.Rows.Find(New Object() {ID}),tblPrintSalesReportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base copies the table's schema. InitVars then points the copy's column fields at
            ' its own columns rather than this table's.
            Dim cln As tblPrintSalesReportDataTable = CType(MyBase.Clone,tblPrintSalesReportDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base uses this to create new instances of the typed class, so a copy is still a
            ' tblPrintSalesReportDataTable.
            Return New tblPrintSalesReportDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Looks each column up by name. A column missing from a rebuilt schema leaves its
            ' field Nothing, and the matching row property then fails.
            Me.columnID = MyBase.Columns("ID")
            Me.columnInvNo = MyBase.Columns("InvNo")
            Me.columnInvDate = MyBase.Columns("InvDate")
            Me.columnCurrency = MyBase.Columns("Currency")
            Me.columnCustomerID = MyBase.Columns("CustomerID")
            Me.columnTotalValue = MyBase.Columns("TotalValue")
            Me.columnAmntRec = MyBase.Columns("AmntRec")
            Me.columnBalance = MyBase.Columns("Balance")
            Me.columnInvDT = MyBase.Columns("InvDT")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' Column order here sets the ItemArray order used by AddtblPrintSalesReportRow.
            ' Reordering these lines would shift the values written by that method.
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnInvNo = New Global.System.Data.DataColumn("InvNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvNo)
            Me.columnInvDate = New Global.System.Data.DataColumn("InvDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvDate)
            Me.columnCurrency = New Global.System.Data.DataColumn("Currency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrency)
            Me.columnCustomerID = New Global.System.Data.DataColumn("CustomerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerID)
            ' TotalValue, AmntRec and Balance are stored as strings, so any arithmetic on them
            ' requires parsing by the caller.
            Me.columnTotalValue = New Global.System.Data.DataColumn("TotalValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalValue)
            Me.columnAmntRec = New Global.System.Data.DataColumn("AmntRec", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmntRec)
            Me.columnBalance = New Global.System.Data.DataColumn("Balance", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBalance)
            Me.columnInvDT = New Global.System.Data.DataColumn("InvDT", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvDT)
            ' The true argument makes ID the primary key, which is what Rows.Find in FindByID
            ' relies on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            ' The seed and step are both -1, so IDs assigned in memory are negative and count
            ' down: three new rows get -1, -2 and -3.
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            ' Once a row is in the table its ID cannot be changed, so the ID setter on the row
            ' fails for such rows.
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
            ' String values longer than 300 characters are rejected when assigned to these
            ' columns.
            Me.columnInvNo.MaxLength = 300
            Me.columnCurrency.MaxLength = 300
            Me.columnCustomerID.MaxLength = 300
            Me.columnTotalValue.MaxLength = 300
            Me.columnAmntRec.MaxLength = 300
            Me.columnBalance.MaxLength = 300
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblPrintSalesReportRow() As tblPrintSalesReportRow
            ' Returns a detached typed row with the auto-increment ID already assigned. It joins
            ' the table only through AddtblPrintSalesReportRow.
            Return CType(Me.NewRow,tblPrintSalesReportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base calls this for every new row, which is why the casts to
            ' tblPrintSalesReportRow throughout the class are valid.
            Return New tblPrintSalesReportRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base which row type the table produces, matching NewRowFromBuilder.
            Return GetType(tblPrintSalesReportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Runs after the base notification. The typed event carries the same action the base
            ' reported, such as Add or Change.
            RaiseEvent tblPrintSalesReportRowChanged(Me, New tblPrintSalesReportRowChangeEvent(CType(e.Row,tblPrintSalesReportRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' Raised before the change is committed. The base handler runs first and can still
            ' reject the change.
            RaiseEvent tblPrintSalesReportRowChanging(Me, New tblPrintSalesReportRowChangeEvent(CType(e.Row,tblPrintSalesReportRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' Raised after deletion, when the row's field values may no longer be readable through
            ' the typed properties.
            RaiseEvent tblPrintSalesReportRowDeleted(Me, New tblPrintSalesReportRowChangeEvent(CType(e.Row,tblPrintSalesReportRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Raised before deletion, while the row's values can still be read.
            RaiseEvent tblPrintSalesReportRowDeleting(Me, New tblPrintSalesReportRowChangeEvent(CType(e.Row,tblPrintSalesReportRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblPrintSalesReportRow(ByVal row As tblPrintSalesReportRow)
            ' Takes the row out of the collection immediately rather than marking it Deleted.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Describes the table for XML: any number of optional XSD schema elements, then one
            ' diffgram element. Both are processed laxly, and the table is identified by fixed
            ' attributes for namespace and type name.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsReptSaveForSalesReport = New dsReptSaveForSalesReport()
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
            ' The namespace attribute is pinned to the dataset's namespace, taken from a fresh
            ' instance.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblPrintSalesReportDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same duplicate check as GetTypedDataSetSchema: the dataset schema is added to xs
            ' only if no byte-identical schema already exists for its namespace.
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
                            
                            ' Stops at the first differing byte, so Position reaches Length only
                            ' when all earlier bytes matched.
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
            ' Reached when no existing schema matched, and the dataset schema is then added to xs.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblPrintSalesReportRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning table, captured at construction so each property can reach the column
        ''' objects.
        ''' </summary>
        Private tabletblPrintSalesReport As tblPrintSalesReportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Rows are built only by the table through NewRowFromBuilder, so this cast cannot meet
            ' a foreign table type.
            Me.tabletblPrintSalesReport = CType(Me.Table,tblPrintSalesReportDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Long
            Get
                ' ID has no null handling because its column disallows DBNull and is filled by
                ' auto-increment.
                Return CType(Me(Me.tabletblPrintSalesReport.IDColumn),Long)
            End Get
            Set
                Me(Me.tabletblPrintSalesReport.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvNo() As String
            Get
                ' Casting DBNull to String throws InvalidCastException. It is caught and rethrown
                ' as StrongTypingException naming the column. Call IsInvNoNull first to avoid that
                ' exception.
                Try 
                    Return CType(Me(Me.tabletblPrintSalesReport.InvNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvNo' in table 'tblPrintSalesReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPrintSalesReport.InvNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvDate() As Date
            Get
                Try 
                    ' Same null rule as InvNo: a DBNull invoice date surfaces as
                    ' StrongTypingException, so check IsInvDateNull first.
                    Return CType(Me(Me.tabletblPrintSalesReport.InvDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvDate' in table 'tblPrintSalesReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPrintSalesReport.InvDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Currency() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPrintSalesReport.CurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Currency' in table 'tblPrintSalesReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPrintSalesReport.CurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerID() As String
            Get
                ' Same null rule: the message string is split across two lines, but the text is
                ' the same as the other properties'.
                Try 
                    Return CType(Me(Me.tabletblPrintSalesReport.CustomerIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerID' in table 'tblPrintSalesReport' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPrintSalesReport.CustomerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalValue() As String
            Get
                Try 
                    ' Returns the stored text as is, with no numeric parsing.
                    Return CType(Me(Me.tabletblPrintSalesReport.TotalValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalValue' in table 'tblPrintSalesReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPrintSalesReport.TotalValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AmntRec() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPrintSalesReport.AmntRecColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmntRec' in table 'tblPrintSalesReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPrintSalesReport.AmntRecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Balance() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPrintSalesReport.BalanceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Balance' in table 'tblPrintSalesReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPrintSalesReport.BalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvDT() As Date
            Get
                ' The second date column follows the same DBNull rule as InvDate.
                Try 
                    Return CType(Me(Me.tabletblPrintSalesReport.InvDTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvDT' in table 'tblPrintSalesReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPrintSalesReport.InvDTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvNoNull() As Boolean
            ' Each IsXNull and SetXNull pair is the only way to test or clear a nullable column
            ' without going through the exception path.
            Return Me.IsNull(Me.tabletblPrintSalesReport.InvNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvNoNull()
            ' Stores DBNull, after which the InvNo getter throws until a new value is set.
            Me(Me.tabletblPrintSalesReport.InvNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvDateNull() As Boolean
            Return Me.IsNull(Me.tabletblPrintSalesReport.InvDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvDateNull()
            Me(Me.tabletblPrintSalesReport.InvDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCurrencyNull() As Boolean
            Return Me.IsNull(Me.tabletblPrintSalesReport.CurrencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCurrencyNull()
            Me(Me.tabletblPrintSalesReport.CurrencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerIDNull() As Boolean
            Return Me.IsNull(Me.tabletblPrintSalesReport.CustomerIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerIDNull()
            Me(Me.tabletblPrintSalesReport.CustomerIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalValueNull() As Boolean
            Return Me.IsNull(Me.tabletblPrintSalesReport.TotalValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalValueNull()
            Me(Me.tabletblPrintSalesReport.TotalValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmntRecNull() As Boolean
            Return Me.IsNull(Me.tabletblPrintSalesReport.AmntRecColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmntRecNull()
            Me(Me.tabletblPrintSalesReport.AmntRecColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBalanceNull() As Boolean
            Return Me.IsNull(Me.tabletblPrintSalesReport.BalanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBalanceNull()
            Me(Me.tabletblPrintSalesReport.BalanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvDTNull() As Boolean
            Return Me.IsNull(Me.tabletblPrintSalesReport.InvDTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvDTNull()
            ' Clears InvDT. Like the other Set methods, it runs the table's change events.
            Me(Me.tabletblPrintSalesReport.InvDTColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblPrintSalesReportRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row and action are captured in the constructor and exposed read-only afterwards.
        ''' </summary>
        Private eventRow As tblPrintSalesReportRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblPrintSalesReportRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblPrintSalesReportRow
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
