Option Strict Off
Option Explicit On

Namespace Inventory_Manager
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsGetBalance"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class dsGetBalance
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Caches the single typed table. InitVars keeps it in step with the Tables collection after
    ''' cloning, deserialization or removal.
    ''' </summary>
    Private tabletblCustomer As tblCustomerDataTable
    
    ''' <summary>
    ''' Kept in a separate field because the property is overridden. It defaults to IncludeSchema,
    ''' so serialized forms carry the schema along with the data.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds a ready-to-use dataset: after this constructor returns, the tblCustomer property
    ''' already points at an empty typed table with all its columns and its ID key, and no InitVars
    ''' call is needed.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        ' The parameterless base constructor leaves Tables and Relations empty, so everything this
        ' dataset holds is added by InitClass below.
        MyBase.New
        ' BeginInit and EndInit group the schema setup in InitClass as one initialisation.
        Me.BeginInit
        ' Besides adding the table, InitClass assigns tabletblCustomer directly, which is why this
        ' path can skip InitVars while the deserializing and XML paths cannot.
        Me.InitClass
        ' The handlers are attached only after InitClass, so adding the table during construction
        ' does not trigger SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Runs when a serialized dsGetBalance is read back. The stream holds either the binary form or
    ''' the XML form, which keeps the schema as a string under the XmlSchema key, and each form
    ''' takes its own path below.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' False keeps the base constructor from building the schema, because this constructor does
        ' that itself below.
        MyBase.New(info, context, false)
        ' In binary form the base has already restored the tables, and each typed table's own
        ' serialization constructor has bound its column fields. Only the table field needs
        ' rebinding here, hence InitVars(False).
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            ' The same SchemaChanged wiring as the public constructor, so a later removal of
            ' tblCustomer also clears the cached field on an instance that was restored from
            ' binary.
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' Ending here keeps the binary path away from the schema string and
            ' GetSerializationData steps below, which are meant for the XML form.
            Return
        End If
        ' In XML form the schema arrives as a string and the data is read later by
        ' GetSerializationData, so the schema must be fully in place first.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' The branch follows the mode recorded in the stream. IncludeSchema rebuilds the typed
        ' table from a scratch DataSet, and the other mode reads the schema string straight into
        ' this instance.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' The scratch DataSet parses the schema first, so its tables and settings can be
            ' inspected before anything is added to this instance's own collections.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' Creates the typed table from the loaded table's settings, so the dataset holds a
            ' tblCustomerDataTable and not a plain DataTable. Its columns come from the Merge
            ' below.
            If (Not (ds.Tables("tblCustomer")) Is Nothing) Then
                MyBase.Tables.Add(New tblCustomerDataTable(ds.Tables("tblCustomer")))
            End If
            ' The dataset-level settings from the loaded schema are copied one by one, so this
            ' instance takes on the name, prefix, namespace, locale, case rule and constraint flag
            ' it was serialized with, rather than keeping whatever the base constructor set.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' EnforceConstraints is set before the Merge and before the rows are loaded, so the
            ' flag from the stream is already in effect when later data arrives.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add brings in the columns and any other tables from the loaded
            ' schema. InitVars then binds the column fields to them.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' On this path the schema string goes straight into this dataset and InitVars is not
            ' called, so the cached table field is not assigned during this branch.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Loads the row data only after the schema and table fields are set.
        Me.GetSerializationData(info, context)
        ' As in the other constructors, the handlers are attached last, so the table adds and
        ' merges above run without SchemaChanged firing.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        ' Me.Relations and MyBase.Relations are the same collection here, because the shadowing
        ' Relations property only returns the base one.
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Returns the cached field rather than looking the table up by name each time, so it reflects
    ''' the last InitClass or InitVars. It is Nothing when the dataset holds no table named
    ''' tblCustomer.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblCustomer() As tblCustomerDataTable
        Get
            Return Me.tabletblCustomer
        End Get
    End Property
    
    ''' <summary>
    ''' The value lives in the private field rather than in the base, which is why Clone has to copy
    ''' it by hand. The mode set here is what serialization records, and the readers in this class
    ''' branch on that recorded mode.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            ' Returns IncludeSchema unless a caller or Clone has assigned something else, since
            ' both the field initialiser and InitClass set that value.
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadows the base property only to change its designer visibility. It returns the same
    ''' collection, so code that uses either name sees the same tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Same arrangement as Tables: the base relation collection is returned unchanged, and only its
    ''' designer visibility differs.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' InitClass creates a fresh tblCustomerDataTable and assigns the cached field itself, so the
    ''' tblCustomer property is set once this returns.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' Rebuilds the table the same way the public constructor does, but does not attach the
        ' SchemaChanged handlers.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Returns a copy of the structure with no rows. It comes back typed as dsGetBalance, because
    ''' the base clone makes a new instance of the same runtime type.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base clone copies the schema into a new instance, so InitVars has to rebind the
        ' clone's cached table field. SchemaSerializationMode lives in a separate field and is not
        ' part of that copy, so it is copied by hand.
        Dim cln As dsGetBalance = CType(MyBase.Clone,dsGetBalance)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps the designer from persisting the table and relation collections,
        ' because InitClass rebuilds them.
        Return false
    End Function
    
    ''' <summary>
    ''' Same rule as ShouldSerializeTables, applied to the relation collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Fills this dataset from XML through its XML-serialization path.
    ''' DetermineSchemaSerializationMode inspects the incoming XML to choose between rebuilding the
    ''' schema from scratch and reading the XML directly.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset drops the existing tables and relations, so reading XML replaces the schema
            ' rather than adding to it.
            Me.Reset
            ' The whole XML, schema and data together, goes into a scratch DataSet first, so rows
            ' reach this instance only through the Merge below, after the typed table exists.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            ' When the XML holds no tblCustomer table, this is skipped. The Merge then brings in
            ' whatever tables the XML has, and InitVars leaves the cached field as Nothing.
            If (Not (ds.Tables("tblCustomer")) Is Nothing) Then
                MyBase.Tables.Add(New tblCustomerDataTable(ds.Tables("tblCustomer")))
            End If
            ' As in the deserializing constructor, the scratch dataset's name, prefix, namespace,
            ' locale, case rule and constraint flag replace the values Reset left behind.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With preserveChanges set to False, incoming values replace current ones in matching
            ' rows. The typed table added above is still empty, so each scratch row is simply
            ' copied in, along with any extra columns or tables.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without included schema, InitVars still runs so the cached table field matches
            ' whatever ReadXml left in the collection.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces the dataset's current schema as an XmlSchema object by writing it to memory and
    ''' parsing it back. Both static schema providers in this class call it on a new instance.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        ' WriteXmlSchema writes the schema of every table and relation this instance holds, so the
        ' result depends on the instance's state at the time of the call.
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' WriteXmlSchema leaves the stream at its end, so it is rewound before being read back.
        stream.Position = 0
        ' The Nothing argument is the validation handler. Without one, XmlSchema.Read throws on a
        ' schema error instead of reporting it to a callback.
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Called after any step that can replace table or column objects, such as Clone, Merge or a
    ''' removal, so that both the table field and its column fields point at live objects.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        ' Rebinds the table field and then the table's column fields.
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Passing False rebinds only the table field. This suits the binary path, where the table
    ''' object has already bound its own columns.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The cast yields Nothing when no table of that name exists, so the column rebinding is
        ' skipped.
        Me.tabletblCustomer = CType(MyBase.Tables("tblCustomer"),tblCustomerDataTable)
        If (initTable = true) Then
            ' Guards the case where tblCustomer is missing or was removed. Without the check,
            ' calling InitVars on Nothing would throw NullReferenceException.
            If (Not (Me.tabletblCustomer) Is Nothing) Then
                Me.tabletblCustomer.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the fixed identity of the dataset and adds its single table. The namespace assigned
    ''' here is the one both static schema providers publish, because they read it from a new
    ''' instance.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsGetBalance"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsGetBalance.xsd"
        ' With EnforceConstraints on, the unique key on ID is checked as each row is added, so a
        ' duplicate ID throws ConstraintException at once instead of at a later step.
        Me.EnforceConstraints = true
        ' This assignment goes through the overriding property, so it writes the private field,
        ' which already holds the same value from its initialiser.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' A data set built by this constructor always holds exactly one table, tblCustomer.
        Me.tabletblCustomer = New tblCustomerDataTable()
        MyBase.Tables.Add(Me.tabletblCustomer)
    End Sub
    
    ''' <summary>
    ''' Found by name through the designer's ShouldSerialize naming rule for the tblCustomer
    ''' property. Returning False keeps the designer from writing the table out.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblCustomer() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' One handler serves both the table and relation collections, through the single delegate each
    ''' constructor builds.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals matter. Removing tblCustomer makes InitVars set the cached field to
        ' Nothing, so tblCustomer does not keep returning a table the dataset no longer holds.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Named in this class's XmlSchemaProvider attribute, so XML serialization calls it to learn
    ''' the type's schema. It returns a complex type that accepts any element in the dataset's
    ''' namespace, and it registers the full dataset schema in the set it is given.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A throwaway instance supplies the namespace and schema being published.
        Dim ds As dsGetBalance = New dsGetBalance()
        ' The returned type is only a sequence holding one wildcard element in the dataset
        ' namespace. The real structure of tables and columns is in dsSchema, which is added to
        ' xs.
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        ' The schema comes from the new instance, so it reflects the shape InitClass gives the
        ' dataset and not any live dataset the caller may hold.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' An equal schema already in the set for this namespace is not added again. Candidates are
        ' compared as written bytes, first by length and then byte by byte.
        If xs.Contains(dsSchema.TargetNamespace) Then
            ' Both buffers are closed in the Finally block, including on the early Return when a
            ' match is found.
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' The new schema is written only once. Each candidate is then written into s2 and
                ' compared with these bytes.
                dsSchema.Write(s1)
                ' Only schemas already registered under the same target namespace are candidates.
                ' Schemas in other namespaces are never compared.
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' The second stream is reused for each candidate schema, so it is cleared
                    ' before each write.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' A difference in length rules a candidate out without reading any bytes. For
                    ' example, a 900-byte and a 901-byte schema are never compared byte by byte.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        ' Worked example: for two 4-byte buffers that differ at the third byte,
                        ' the loop reads bytes 1 and 2, stops after reading byte 3, and leaves
                        ' s1.Position at 3 rather than 4, so the candidate is not treated as a
                        ' match.
                        s2.Position = 0
                        
                        ' The loop stops at the end of the first stream or at the first byte that
                        ' differs.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of the first stream counts as a match. In that case the
                        ' type is returned without adding to the set.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block runs on every exit: the early Return, the normal end of the
                ' loop, or an exception thrown by Write or Read.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace is absent or no candidate matched.
        xs.Add(dsSchema)
        ' The same wildcard type is returned whether or not the schema was added, so the caller's
        ' result does not depend on what xs already held.
        Return type
    End Function
    
    ''' <summary>
    ''' Signature of the four typed row events that tblCustomerDataTable raises.
    ''' </summary>
    Public Delegate Sub tblCustomerRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCustomerRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblCustomerDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblCustomerRow)
        
        ''' <summary>
        ''' Each column field caches one DataColumn of this table. InitClass creates them all, and
        ''' InitVars looks them up again by name after cloning, merging or deserialization.
        ''' </summary>
        Private columnCustomerID As Global.System.Data.DataColumn
        
        Private columnCompanyName As Global.System.Data.DataColumn
        
        Private columnPaymentTerm As Global.System.Data.DataColumn
        
        Private columnTermOfDelivery As Global.System.Data.DataColumn
        
        Private columnBAddress1 As Global.System.Data.DataColumn
        
        Private columnBAddress2 As Global.System.Data.DataColumn
        
        Private columnBAddress3 As Global.System.Data.DataColumn
        
        Private columnDAddress1 As Global.System.Data.DataColumn
        
        Private columnDAddress2 As Global.System.Data.DataColumn
        
        Private columnDAddress3 As Global.System.Data.DataColumn
        
        Private columnPhoneNo As Global.System.Data.DataColumn
        
        Private columnMobileNo As Global.System.Data.DataColumn
        
        Private columnEmailAddress As Global.System.Data.DataColumn
        
        Private columnCreditLimit As Global.System.Data.DataColumn
        
        Private columnCreditWarning As Global.System.Data.DataColumn
        
        Private columnHoldSales As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnRemindMe As Global.System.Data.DataColumn
        
        Private columnBalanceLimit As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ID is the last column in position order, and it is the only column that is a key,
        ''' auto-increment and read-only.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds a standalone table with all twenty columns and the ID key. The dataset's
        ''' InitClass and this table's CreateInstance both use it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' The name is set before InitClass, and both the dataset's InitVars and its XML
            ' readers look the table up by exactly this name.
            Me.TableName = "tblCustomer"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' The dataset's XML readers use this to wrap a table loaded into a scratch DataSet.
        ''' Besides leaving out columns, it copies no rows and no constraints; those come through
        ''' the Merge that follows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' In both callers the name is tblCustomer, because they only reach this constructor
            ' after finding a table by that name.
            Me.TableName = table.TableName
            ' The settings are copied only where they differ from the source dataset, so in the
            ' usual case the table inherits them from the dataset it joins. This requires the
            ' source table to belong to a DataSet, since table.DataSet is read without a check.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, so two CultureInfo objects for the same
            ' culture count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Unlike the three settings above, Prefix is copied without comparing it to the
            ' dataset's value.
            Me.Prefix = table.Prefix
            ' No columns are made here. They arrive through Merge, and InitVars binds them
            ' afterwards.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Restores the table from the binary form. This is how the tables come back when the
        ''' dataset's own binary path restores them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' The base restores the columns from the stream, and InitVars binds the typed column
            ' fields to them.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column accessors return the cached fields. They are Nothing until InitClass or
        ''' InitVars has run, and after InitVars runs on a table that lacks the named column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PaymentTermColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentTerm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TermOfDeliveryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTermOfDelivery
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BAddress3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBAddress3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DAddress3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAddress3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PhoneNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhoneNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MobileNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMobileNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmailAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmailAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CreditLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreditLimit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CreditWarningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreditWarning
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HoldSalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoldSales
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RemindMeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemindMe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BalanceLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBalanceLimit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        ''' <summary>
        ''' Equals Rows.Count, which includes rows in the Deleted state, since those stay in Rows
        ''' until their changes are accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes by position in Rows, so the order follows insertion and loading order, not ID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblCustomerRow
            Get
                ' An index outside 0 to Count - 1 throws rather than returning Nothing.
                Return CType(Me.Rows(index),tblCustomerRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events mirror the base RowChanging, RowChanged, RowDeleting and
        ''' RowDeleted events. The On overrides below raise each one after its base version, with
        ''' the row already cast to tblCustomerRow.
        ''' </summary>
        Public Event tblCustomerRowChanging As tblCustomerRowChangeEventHandler
        
        Public Event tblCustomerRowChanged As tblCustomerRowChangeEventHandler
        
        Public Event tblCustomerRowDeleting As tblCustomerRowChangeEventHandler
        
        Public Event tblCustomerRowDeleted As tblCustomerRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblCustomerRow(ByVal row As tblCustomerRow)
            ' The row must come from NewtblCustomerRow on this table. A row from another table, or
            ' one already added, makes Rows.Add throw.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' All nineteen parameters are strings, including the credit and balance fields. A Nothing
        ''' value leaves that column at its default, which is DBNull for these columns, so the
        ''' matching Is...Null method then returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblCustomerRow( _
                    ByVal CustomerID As String,  _
                    ByVal CompanyName As String,  _
                    ByVal PaymentTerm As String,  _
                    ByVal TermOfDelivery As String,  _
                    ByVal BAddress1 As String,  _
                    ByVal BAddress2 As String,  _
                    ByVal BAddress3 As String,  _
                    ByVal DAddress1 As String,  _
                    ByVal DAddress2 As String,  _
                    ByVal DAddress3 As String,  _
                    ByVal PhoneNo As String,  _
                    ByVal MobileNo As String,  _
                    ByVal EmailAddress As String,  _
                    ByVal CreditLimit As String,  _
                    ByVal CreditWarning As String,  _
                    ByVal HoldSales As String,  _
                    ByVal Notes As String,  _
                    ByVal RemindMe As String,  _
                    ByVal BalanceLimit As String) As tblCustomerRow
            ' NewRow creates a detached row through NewRowFromBuilder, so this cast to
            ' tblCustomerRow always succeeds.
            Dim rowtblCustomerRow As tblCustomerRow = CType(Me.NewRow,tblCustomerRow)
            ' The order here must match the column order in InitClass, since ItemArray assigns by
            ' position. The final Nothing is the ID slot, so the auto-increment column fills in
            ' the next negative ID rather than taking a value from the caller.
            Dim columnValuesArray() As Object = New Object() {CustomerID, CompanyName, PaymentTerm, TermOfDelivery, BAddress1, BAddress2, BAddress3, DAddress1, DAddress2, DAddress3, PhoneNo, MobileNo, EmailAddress, CreditLimit, CreditWarning, HoldSales, Notes, RemindMe, BalanceLimit, Nothing}
            ' Setting ItemArray checks each value against its column, so a string longer than its
            ' MaxLength throws here, before the row is ever added.
            rowtblCustomerRow.ItemArray = columnValuesArray
            ' Adding the row attaches it, raises the changing and changed events with the Add
            ' action, and checks the unique key on ID.
            Me.Rows.Add(rowtblCustomerRow)
            Return rowtblCustomerRow
        End Function
        
        ''' <summary>
        ''' In a table with no earlier rows, the first row added through AddtblCustomerRow gets ID
        ''' -1, so FindByID(-1) returns it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Long) As tblCustomerRow
            ' Looks up by primary key. It returns Nothing when no row has this ID, so callers must
            ' check for Nothing before reading fields.
            Return CType(Me.Rows.Find(New Object() {ID}),tblCustomerRow)
        End Function
        
        ''' <summary>
        ''' Copies the columns and constraints into a new tblCustomerDataTable with no rows.
        ''' InitVars then points the copy's column fields at its own columns rather than at the
        ''' original table's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblCustomerDataTable = CType(MyBase.Clone,tblCustomerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Base cloning calls this to make the empty copy, so clones come back as
        ''' tblCustomerDataTable and the cast in Clone succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblCustomerDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Looks columns up by name. A column missing from the schema leaves its field as
            ' Nothing, and the matching row property then fails when used.
            Me.columnCustomerID = MyBase.Columns("CustomerID")
            Me.columnCompanyName = MyBase.Columns("CompanyName")
            Me.columnPaymentTerm = MyBase.Columns("PaymentTerm")
            Me.columnTermOfDelivery = MyBase.Columns("TermOfDelivery")
            Me.columnBAddress1 = MyBase.Columns("BAddress1")
            Me.columnBAddress2 = MyBase.Columns("BAddress2")
            Me.columnBAddress3 = MyBase.Columns("BAddress3")
            Me.columnDAddress1 = MyBase.Columns("DAddress1")
            Me.columnDAddress2 = MyBase.Columns("DAddress2")
            Me.columnDAddress3 = MyBase.Columns("DAddress3")
            Me.columnPhoneNo = MyBase.Columns("PhoneNo")
            Me.columnMobileNo = MyBase.Columns("MobileNo")
            Me.columnEmailAddress = MyBase.Columns("EmailAddress")
            Me.columnCreditLimit = MyBase.Columns("CreditLimit")
            Me.columnCreditWarning = MyBase.Columns("CreditWarning")
            Me.columnHoldSales = MyBase.Columns("HoldSales")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnRemindMe = MyBase.Columns("RemindMe")
            Me.columnBalanceLimit = MyBase.Columns("BalanceLimit")
            ' Each lookup is by name, so the order of these assignments does not affect the
            ' result.
            Me.columnID = MyBase.Columns("ID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' The order in which columns are added sets the positions ItemArray uses in
            ' AddtblCustomerRow.
            Me.columnCustomerID = New Global.System.Data.DataColumn("CustomerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerID)
            Me.columnCompanyName = New Global.System.Data.DataColumn("CompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyName)
            Me.columnPaymentTerm = New Global.System.Data.DataColumn("PaymentTerm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentTerm)
            Me.columnTermOfDelivery = New Global.System.Data.DataColumn("TermOfDelivery", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTermOfDelivery)
            Me.columnBAddress1 = New Global.System.Data.DataColumn("BAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBAddress1)
            Me.columnBAddress2 = New Global.System.Data.DataColumn("BAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBAddress2)
            Me.columnBAddress3 = New Global.System.Data.DataColumn("BAddress3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBAddress3)
            Me.columnDAddress1 = New Global.System.Data.DataColumn("DAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAddress1)
            Me.columnDAddress2 = New Global.System.Data.DataColumn("DAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAddress2)
            Me.columnDAddress3 = New Global.System.Data.DataColumn("DAddress3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAddress3)
            Me.columnPhoneNo = New Global.System.Data.DataColumn("PhoneNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhoneNo)
            Me.columnMobileNo = New Global.System.Data.DataColumn("MobileNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobileNo)
            Me.columnEmailAddress = New Global.System.Data.DataColumn("EmailAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailAddress)
            ' CreditLimit, CreditWarning, HoldSales and BalanceLimit are all typed as String. Any
            ' balance or limit check has to parse them, and that parse can fail on text that is
            ' not a number.
            Me.columnCreditLimit = New Global.System.Data.DataColumn("CreditLimit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreditLimit)
            Me.columnCreditWarning = New Global.System.Data.DataColumn("CreditWarning", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreditWarning)
            Me.columnHoldSales = New Global.System.Data.DataColumn("HoldSales", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoldSales)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnRemindMe = New Global.System.Data.DataColumn("RemindMe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemindMe)
            Me.columnBalanceLimit = New Global.System.Data.DataColumn("BalanceLimit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBalanceLimit)
            ' ID is the only Long column. Every other column in this table holds strings.
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            ' The True argument makes ID the primary key. FindByID depends on this, since
            ' Rows.Find needs a primary key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            ' Assigning a string longer than MaxLength throws ArgumentException. The limit is 100
            ' characters here and 300 for Notes, RemindMe and BalanceLimit.
            Me.columnCustomerID.MaxLength = 100
            Me.columnCompanyName.MaxLength = 100
            Me.columnPaymentTerm.MaxLength = 100
            Me.columnTermOfDelivery.MaxLength = 100
            Me.columnBAddress1.MaxLength = 100
            Me.columnBAddress2.MaxLength = 100
            Me.columnBAddress3.MaxLength = 100
            Me.columnDAddress1.MaxLength = 100
            Me.columnDAddress2.MaxLength = 100
            Me.columnDAddress3.MaxLength = 100
            Me.columnPhoneNo.MaxLength = 100
            Me.columnMobileNo.MaxLength = 100
            Me.columnEmailAddress.MaxLength = 100
            Me.columnCreditLimit.MaxLength = 100
            Me.columnCreditWarning.MaxLength = 100
            Me.columnHoldSales.MaxLength = 100
            Me.columnNotes.MaxLength = 300
            Me.columnRemindMe.MaxLength = 300
            Me.columnBalanceLimit.MaxLength = 300
            Me.columnID.AutoIncrement = true
            ' New rows get IDs counting down from -1, so three rows added in a row get -1, -2 and
            ' -3. Negative IDs stay apart from the non-negative keys loaded from a data source, so
            ' local rows never break the unique key on ID before they are stored and given real
            ' IDs.
            Me.columnID.AutoIncrementSeed = -1
            ' With both seed and step at -1, the nth row added locally gets ID -n, so the fifth
            ' such row gets -5.
            Me.columnID.AutoIncrementStep = -1
            ' ID may not be null and may not be changed once set. Its value comes only from
            ' auto-increment or from loaded data.
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            ' Unique repeats the uniqueness that the primary-key constraint added above already
            ' enforces on ID.
            Me.columnID.Unique = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached row to be filled field by field. It is not in the table until it is
        ''' passed to AddtblCustomerRow, so Count and FindByID do not see it yet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblCustomerRow() As tblCustomerRow
            Return CType(Me.NewRow,tblCustomerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates is a tblCustomerRow, so the casts in the row events and
            ' in Item always succeed for its own rows.
            Return New tblCustomerRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports tblCustomerRow as the row type, matching the rows NewRowFromBuilder creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblCustomerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so handlers on the plain RowChanged event see the
            ' change before the typed event is raised.
            MyBase.OnRowChanged(e)
            ' The typed event carries the same row and the same DataRowAction, for example Add
            ' when a row is first inserted or Change after a field is edited.
            RaiseEvent tblCustomerRowChanged(Me, New tblCustomerRowChangeEvent(CType(e.Row,tblCustomerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the change is applied. An exception thrown by a handler cancels the
            ' change.
            MyBase.OnRowChanging(e)
            RaiseEvent tblCustomerRowChanging(Me, New tblCustomerRowChangeEvent(CType(e.Row,tblCustomerRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised after the row has been marked Deleted. Reading its current values now throws
        ''' DeletedRowInaccessibleException, although the row object is still reachable through the
        ''' event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblCustomerRowDeleted(Me, New tblCustomerRowChangeEvent(CType(e.Row,tblCustomerRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the row is marked Deleted, so handlers can still read its field values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblCustomerRowDeleting(Me, New tblCustomerRowChangeEvent(CType(e.Row,tblCustomerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblCustomerRow(ByVal row As tblCustomerRow)
            ' Rows.Remove takes the row out at once rather than marking it Deleted, so no deletion
            ' is left for a later update to send.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Named in this table's XmlSchemaProvider attribute and called when a tblCustomerDataTable
        ''' is serialized on its own. It returns a type that expects optional schema elements
        ''' followed by diffgram content, and it registers the whole dataset schema in xs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' The namespace and the schema come from a new dataset rather than from any live
            ' table.
            Dim ds As dsGetBalance = New dsGetBalance()
            ' Content is a lax sequence: zero or more elements from the XML Schema namespace,
            ' followed by at least one diffgram element.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaParticle expresses an unbounded upper count, so any
            ' number of schema elements may appear.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs of 1 makes the diffgram element required. MaxOccurs keeps its default of
            ' one.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attributes record the dataset namespace and this table's type name in the
            ' published schema.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblCustomerDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Same call as in GetTypedDataSetSchema, so both providers register an identical
            ' dataset schema under the same namespace.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same duplicate check as in GetTypedDataSetSchema, applied when the schema is
            ' resolved for this table alone.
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
                            ' Returns at the first equal candidate and leaves xs unchanged.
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
            ' Reached when the namespace is new to xs or when no candidate matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblCustomerRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Set once in the constructor, so a row keeps pointing at the table that created it.
        ''' </summary>
        Private tabletblCustomer As tblCustomerDataTable
        
        ''' <summary>
        ''' The table's NewRowFromBuilder is the caller shown here, which is how every row of this
        ''' table comes to be a tblCustomerRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the typed table so each property can reach its column without a cast on every
            ' access.
            Me.tabletblCustomer = CType(Me.Table,tblCustomerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerID() As String
            Get
                Try 
                    ' A DBNull value cannot be cast to String, so the InvalidCastException is
                    ' rethrown as StrongTypingException. Callers should test IsCustomerIDNull
                    ' first; every string property below works the same way.
                    Return CType(Me(Me.tabletblCustomer.CustomerIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerID' in table 'tblCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a string longer than 100 characters throws ArgumentException. The
                ' change also raises the table's RowChanging and RowChanged events, together with
                ' their typed versions.
                Me(Me.tabletblCustomer.CustomerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCustomer.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyName' in table 'tblCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCustomer.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaymentTerm() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCustomer.PaymentTermColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaymentTerm' in table 'tblCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCustomer.PaymentTermColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TermOfDelivery() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCustomer.TermOfDeliveryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TermOfDelivery' in table 'tblCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCustomer.TermOfDeliveryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCustomer.BAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BAddress1' in table 'tblCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCustomer.BAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCustomer.BAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BAddress2' in table 'tblCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCustomer.BAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BAddress3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCustomer.BAddress3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BAddress3' in table 'tblCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCustomer.BAddress3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCustomer.DAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAddress1' in table 'tblCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCustomer.DAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCustomer.DAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAddress2' in table 'tblCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCustomer.DAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DAddress3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCustomer.DAddress3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAddress3' in table 'tblCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCustomer.DAddress3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PhoneNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCustomer.PhoneNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PhoneNo' in table 'tblCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCustomer.PhoneNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MobileNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCustomer.MobileNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MobileNo' in table 'tblCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCustomer.MobileNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmailAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCustomer.EmailAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmailAddress' in table 'tblCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCustomer.EmailAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreditLimit() As String
            Get
                Try 
                    ' Returns the stored text unchanged. Nothing is converted to a number here, so
                    ' callers that compare limits have to parse the value themselves.
                    Return CType(Me(Me.tabletblCustomer.CreditLimitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreditLimit' in table 'tblCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                ' Any text up to 100 characters is accepted, whether or not it is a number.
                Me(Me.tabletblCustomer.CreditLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreditWarning() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCustomer.CreditWarningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreditWarning' in table 'tblCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCustomer.CreditWarningColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HoldSales() As String
            Get
                Try 
                    ' Like CreditLimit, this returns raw text. Whatever values mean a hold are
                    ' decided by the code that reads it, not here.
                    Return CType(Me(Me.tabletblCustomer.HoldSalesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HoldSales' in table 'tblCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCustomer.HoldSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCustomer.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'tblCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                ' Notes allows up to 300 characters, so a longer value throws ArgumentException on
                ' assignment.
                Me(Me.tabletblCustomer.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RemindMe() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCustomer.RemindMeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RemindMe' in table 'tblCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCustomer.RemindMeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BalanceLimit() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCustomer.BalanceLimitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BalanceLimit' in table 'tblCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                ' BalanceLimit shares the 300-character limit with Notes and RemindMe, and is
                ' stored as text like the other limit fields.
                Me(Me.tabletblCustomer.BalanceLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Long
            Get
                ' Unlike the string properties, this has no DBNull guard. ID has AllowDBNull set
                ' to False and is filled by auto-increment, so a row in the table always holds a
                ' value.
                Return CType(Me(Me.tabletblCustomer.IDColumn),Long)
            End Get
            Set
                ' Because IDColumn is ReadOnly, this assignment throws ReadOnlyException for a row
                ' already in the table.
                Me(Me.tabletblCustomer.IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Call this before reading CustomerID. It returns True for a new row whose CustomerID was
        ''' never set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerIDNull() As Boolean
            Return Me.IsNull(Me.tabletblCustomer.CustomerIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerIDNull()
            ' Stores DBNull, after which the matching getter throws StrongTypingException until a
            ' string is assigned again.
            Me(Me.tabletblCustomer.CustomerIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tabletblCustomer.CompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyNameNull()
            Me(Me.tabletblCustomer.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaymentTermNull() As Boolean
            Return Me.IsNull(Me.tabletblCustomer.PaymentTermColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaymentTermNull()
            Me(Me.tabletblCustomer.PaymentTermColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTermOfDeliveryNull() As Boolean
            Return Me.IsNull(Me.tabletblCustomer.TermOfDeliveryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTermOfDeliveryNull()
            Me(Me.tabletblCustomer.TermOfDeliveryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBAddress1Null() As Boolean
            Return Me.IsNull(Me.tabletblCustomer.BAddress1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBAddress1Null()
            Me(Me.tabletblCustomer.BAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBAddress2Null() As Boolean
            Return Me.IsNull(Me.tabletblCustomer.BAddress2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBAddress2Null()
            Me(Me.tabletblCustomer.BAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBAddress3Null() As Boolean
            Return Me.IsNull(Me.tabletblCustomer.BAddress3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBAddress3Null()
            Me(Me.tabletblCustomer.BAddress3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDAddress1Null() As Boolean
            Return Me.IsNull(Me.tabletblCustomer.DAddress1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDAddress1Null()
            Me(Me.tabletblCustomer.DAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDAddress2Null() As Boolean
            Return Me.IsNull(Me.tabletblCustomer.DAddress2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDAddress2Null()
            Me(Me.tabletblCustomer.DAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDAddress3Null() As Boolean
            Return Me.IsNull(Me.tabletblCustomer.DAddress3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDAddress3Null()
            Me(Me.tabletblCustomer.DAddress3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhoneNoNull() As Boolean
            Return Me.IsNull(Me.tabletblCustomer.PhoneNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhoneNoNull()
            Me(Me.tabletblCustomer.PhoneNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMobileNoNull() As Boolean
            Return Me.IsNull(Me.tabletblCustomer.MobileNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMobileNoNull()
            Me(Me.tabletblCustomer.MobileNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailAddressNull() As Boolean
            Return Me.IsNull(Me.tabletblCustomer.EmailAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailAddressNull()
            Me(Me.tabletblCustomer.EmailAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCreditLimitNull() As Boolean
            ' Tests only for DBNull, so a CreditLimit holding an empty string returns False here.
            Return Me.IsNull(Me.tabletblCustomer.CreditLimitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCreditLimitNull()
            Me(Me.tabletblCustomer.CreditLimitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCreditWarningNull() As Boolean
            Return Me.IsNull(Me.tabletblCustomer.CreditWarningColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCreditWarningNull()
            Me(Me.tabletblCustomer.CreditWarningColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHoldSalesNull() As Boolean
            Return Me.IsNull(Me.tabletblCustomer.HoldSalesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHoldSalesNull()
            Me(Me.tabletblCustomer.HoldSalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tabletblCustomer.NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotesNull()
            Me(Me.tabletblCustomer.NotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRemindMeNull() As Boolean
            Return Me.IsNull(Me.tabletblCustomer.RemindMeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRemindMeNull()
            Me(Me.tabletblCustomer.RemindMeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBalanceLimitNull() As Boolean
            ' This is the last null test and setter pair. ID has none, since AllowDBNull is False
            ' on its column.
            Return Me.IsNull(Me.tabletblCustomer.BalanceLimitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBalanceLimitNull()
            Me(Me.tabletblCustomer.BalanceLimitColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblCustomerRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds a reference to the live row, not a copy of its values, so handlers read the row's
        ''' current state.
        ''' </summary>
        Private eventRow As tblCustomerRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built by the table's On overrides for every typed row event, with the row already cast
        ''' and the action passed through unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblCustomerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblCustomerRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' For the delete events this is Delete. For the change events it is the DataRowAction the
        ''' base event reported, such as Add, Change or Commit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
End Namespace
