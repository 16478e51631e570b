Namespace Inventory_Manager
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("dsSearchInDesc"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
Partial Public Class dsSearchInDesc
    Inherits Global.System.Data.DataSet
    
    Private tabletblInvoices As tblInvoicesDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("tblInvoices")) Is Nothing) Then
                MyBase.Tables.Add(New tblInvoicesDataTable(ds.Tables("tblInvoices")))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblInvoices() As tblInvoicesDataTable
        Get
            Return Me.tabletblInvoices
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsSearchInDesc = CType(MyBase.Clone,dsSearchInDesc)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("tblInvoices")) Is Nothing) Then
                MyBase.Tables.Add(New tblInvoicesDataTable(ds.Tables("tblInvoices")))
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletblInvoices = CType(MyBase.Tables("tblInvoices"),tblInvoicesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblInvoices) Is Nothing) Then
                Me.tabletblInvoices.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "dsSearchInDesc"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsSearchInDesc.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblInvoices = New tblInvoicesDataTable()
        MyBase.Tables.Add(Me.tabletblInvoices)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializetblInvoices() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsSearchInDesc = New dsSearchInDesc()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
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
    
    Public Delegate Sub tblInvoicesRowChangeEventHandler(ByVal sender As Object, ByVal e As tblInvoicesRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblInvoicesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblInvoicesRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnInvoiceNo As Global.System.Data.DataColumn
        
        Private columnCustomerID As Global.System.Data.DataColumn
        
        Private columnCustomerName As Global.System.Data.DataColumn
        
        Private columnPaymentTerm As Global.System.Data.DataColumn
        
        Private columnTermOfDelivery As Global.System.Data.DataColumn
        
        Private columnBAddress1 As Global.System.Data.DataColumn
        
        Private columnBAddress2 As Global.System.Data.DataColumn
        
        Private columnBAddress3 As Global.System.Data.DataColumn
        
        Private columnDAddress1 As Global.System.Data.DataColumn
        
        Private columnDAddress2 As Global.System.Data.DataColumn
        
        Private columnDAddress3 As Global.System.Data.DataColumn
        
        Private columnPhoneNo As Global.System.Data.DataColumn
        
        Private columnNotesInv As Global.System.Data.DataColumn
        
        Private columnProductId As Global.System.Data.DataColumn
        
        Private columnProductDesc As Global.System.Data.DataColumn
        
        Private columnCatMark As Global.System.Data.DataColumn
        
        Private columnQnty As Global.System.Data.DataColumn
        
        Private columnUPrice As Global.System.Data.DataColumn
        
        Private columnTotalOfRow As Global.System.Data.DataColumn
        
        Private columnTaxIT As Global.System.Data.DataColumn
        
        Private columnTaxType As Global.System.Data.DataColumn
        
        Private columnTaxRate As Global.System.Data.DataColumn
        
        Private columnTaxableAmnt As Global.System.Data.DataColumn
        
        Private columnTaxAmnt As Global.System.Data.DataColumn
        
        Private columnTotalAmnt As Global.System.Data.DataColumn
        
        Private columnGrandTotal As Global.System.Data.DataColumn
        
        Private columnCurrency As Global.System.Data.DataColumn
        
        Private columnInvDate As Global.System.Data.DataColumn
        
        Private columnBrand As Global.System.Data.DataColumn
        
        Private columnLogo As Global.System.Data.DataColumn
        
        Private columnLogo1 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblInvoices"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property InvoiceNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiceNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CustomerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CustomerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PaymentTermColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentTerm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TermOfDeliveryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTermOfDelivery
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BAddress3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBAddress3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DAddress3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAddress3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PhoneNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhoneNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NotesInvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotesInv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ProductIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ProductDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CatMarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCatMark
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property QntyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQnty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property UPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TotalOfRowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalOfRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TaxITColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxIT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TaxTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TaxRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TaxableAmntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxableAmnt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TaxAmntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxAmnt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TotalAmntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalAmnt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GrandTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrandTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property InvDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BrandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrand
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property LogoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Logo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogo1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblInvoicesRow
            Get
                Return CType(Me.Rows(index),tblInvoicesRow)
            End Get
        End Property
        
        Public Event tblInvoicesRowChanging As tblInvoicesRowChangeEventHandler
        
        Public Event tblInvoicesRowChanged As tblInvoicesRowChangeEventHandler
        
        Public Event tblInvoicesRowDeleting As tblInvoicesRowChangeEventHandler
        
        Public Event tblInvoicesRowDeleted As tblInvoicesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddtblInvoicesRow(ByVal row As tblInvoicesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddtblInvoicesRow( _
                    ByVal InvoiceNo As String,  _
                    ByVal CustomerID As String,  _
                    ByVal CustomerName As String,  _
                    ByVal PaymentTerm As String,  _
                    ByVal TermOfDelivery As String,  _
                    ByVal BAddress1 As String,  _
                    ByVal BAddress2 As String,  _
                    ByVal BAddress3 As String,  _
                    ByVal DAddress1 As String,  _
                    ByVal DAddress2 As String,  _
                    ByVal DAddress3 As String,  _
                    ByVal PhoneNo As String,  _
                    ByVal NotesInv As String,  _
                    ByVal ProductId As String,  _
                    ByVal ProductDesc As String,  _
                    ByVal CatMark As String,  _
                    ByVal Qnty As String,  _
                    ByVal UPrice As String,  _
                    ByVal TotalOfRow As String,  _
                    ByVal TaxIT As String,  _
                    ByVal TaxType As String,  _
                    ByVal TaxRate As String,  _
                    ByVal TaxableAmnt As String,  _
                    ByVal TaxAmnt As String,  _
                    ByVal TotalAmnt As String,  _
                    ByVal GrandTotal As String,  _
                    ByVal Currency As String,  _
                    ByVal InvDate As Date,  _
                    ByVal Brand As String,  _
                    ByVal Logo As String,  _
                    ByVal Logo1() As Byte) As tblInvoicesRow
            Dim rowtblInvoicesRow As tblInvoicesRow = CType(Me.NewRow,tblInvoicesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, InvoiceNo, CustomerID, CustomerName, PaymentTerm, TermOfDelivery, BAddress1, BAddress2, BAddress3, DAddress1, DAddress2, DAddress3, PhoneNo, NotesInv, ProductId, ProductDesc, CatMark, Qnty, UPrice, TotalOfRow, TaxIT, TaxType, TaxRate, TaxableAmnt, TaxAmnt, TotalAmnt, GrandTotal, Currency, InvDate, Brand, Logo, Logo1}
            rowtblInvoicesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblInvoicesRow)
            Return rowtblInvoicesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByID(ByVal ID As Long) As tblInvoicesRow
            Return CType(Me.Rows.Find(New Object() {ID}),tblInvoicesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblInvoicesDataTable = CType(MyBase.Clone,tblInvoicesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblInvoicesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnInvoiceNo = MyBase.Columns("InvoiceNo")
            Me.columnCustomerID = MyBase.Columns("CustomerID")
            Me.columnCustomerName = MyBase.Columns("CustomerName")
            Me.columnPaymentTerm = MyBase.Columns("PaymentTerm")
            Me.columnTermOfDelivery = MyBase.Columns("TermOfDelivery")
            Me.columnBAddress1 = MyBase.Columns("BAddress1")
            Me.columnBAddress2 = MyBase.Columns("BAddress2")
            Me.columnBAddress3 = MyBase.Columns("BAddress3")
            Me.columnDAddress1 = MyBase.Columns("DAddress1")
            Me.columnDAddress2 = MyBase.Columns("DAddress2")
            Me.columnDAddress3 = MyBase.Columns("DAddress3")
            Me.columnPhoneNo = MyBase.Columns("PhoneNo")
            Me.columnNotesInv = MyBase.Columns("NotesInv")
            Me.columnProductId = MyBase.Columns("ProductId")
            Me.columnProductDesc = MyBase.Columns("ProductDesc")
            Me.columnCatMark = MyBase.Columns("CatMark")
            Me.columnQnty = MyBase.Columns("Qnty")
            Me.columnUPrice = MyBase.Columns("UPrice")
            Me.columnTotalOfRow = MyBase.Columns("TotalOfRow")
            Me.columnTaxIT = MyBase.Columns("TaxIT")
            Me.columnTaxType = MyBase.Columns("TaxType")
            Me.columnTaxRate = MyBase.Columns("TaxRate")
            Me.columnTaxableAmnt = MyBase.Columns("TaxableAmnt")
            Me.columnTaxAmnt = MyBase.Columns("TaxAmnt")
            Me.columnTotalAmnt = MyBase.Columns("TotalAmnt")
            Me.columnGrandTotal = MyBase.Columns("GrandTotal")
            Me.columnCurrency = MyBase.Columns("Currency")
            Me.columnInvDate = MyBase.Columns("InvDate")
            Me.columnBrand = MyBase.Columns("Brand")
            Me.columnLogo = MyBase.Columns("Logo")
            Me.columnLogo1 = MyBase.Columns("Logo1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnInvoiceNo = New Global.System.Data.DataColumn("InvoiceNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceNo)
            Me.columnCustomerID = New Global.System.Data.DataColumn("CustomerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerID)
            Me.columnCustomerName = New Global.System.Data.DataColumn("CustomerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerName)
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
            Me.columnNotesInv = New Global.System.Data.DataColumn("NotesInv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotesInv)
            Me.columnProductId = New Global.System.Data.DataColumn("ProductId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductId)
            Me.columnProductDesc = New Global.System.Data.DataColumn("ProductDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductDesc)
            Me.columnCatMark = New Global.System.Data.DataColumn("CatMark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCatMark)
            Me.columnQnty = New Global.System.Data.DataColumn("Qnty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQnty)
            Me.columnUPrice = New Global.System.Data.DataColumn("UPrice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPrice)
            Me.columnTotalOfRow = New Global.System.Data.DataColumn("TotalOfRow", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalOfRow)
            Me.columnTaxIT = New Global.System.Data.DataColumn("TaxIT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxIT)
            Me.columnTaxType = New Global.System.Data.DataColumn("TaxType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxType)
            Me.columnTaxRate = New Global.System.Data.DataColumn("TaxRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxRate)
            Me.columnTaxableAmnt = New Global.System.Data.DataColumn("TaxableAmnt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxableAmnt)
            Me.columnTaxAmnt = New Global.System.Data.DataColumn("TaxAmnt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxAmnt)
            Me.columnTotalAmnt = New Global.System.Data.DataColumn("TotalAmnt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAmnt)
            Me.columnGrandTotal = New Global.System.Data.DataColumn("GrandTotal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrandTotal)
            Me.columnCurrency = New Global.System.Data.DataColumn("Currency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrency)
            Me.columnInvDate = New Global.System.Data.DataColumn("InvDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvDate)
            Me.columnBrand = New Global.System.Data.DataColumn("Brand", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrand)
            Me.columnLogo = New Global.System.Data.DataColumn("Logo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogo)
            Me.columnLogo1 = New Global.System.Data.DataColumn("Logo1", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogo1)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
            Me.columnInvoiceNo.MaxLength = 300
            Me.columnCustomerID.MaxLength = 300
            Me.columnCustomerName.MaxLength = 300
            Me.columnPaymentTerm.MaxLength = 300
            Me.columnTermOfDelivery.MaxLength = 300
            Me.columnBAddress1.MaxLength = 300
            Me.columnBAddress2.MaxLength = 300
            Me.columnBAddress3.MaxLength = 300
            Me.columnDAddress1.MaxLength = 300
            Me.columnDAddress2.MaxLength = 300
            Me.columnDAddress3.MaxLength = 300
            Me.columnPhoneNo.MaxLength = 300
            Me.columnNotesInv.MaxLength = 300
            Me.columnProductId.MaxLength = 300
            Me.columnProductDesc.MaxLength = 300
            Me.columnCatMark.MaxLength = 300
            Me.columnQnty.MaxLength = 300
            Me.columnUPrice.MaxLength = 300
            Me.columnTotalOfRow.MaxLength = 300
            Me.columnTaxIT.MaxLength = 300
            Me.columnTaxType.MaxLength = 300
            Me.columnTaxRate.MaxLength = 300
            Me.columnTaxableAmnt.MaxLength = 300
            Me.columnTaxAmnt.MaxLength = 300
            Me.columnTotalAmnt.MaxLength = 300
            Me.columnGrandTotal.MaxLength = 300
            Me.columnCurrency.MaxLength = 300
            Me.columnBrand.MaxLength = 100
            Me.columnLogo.MaxLength = 100
            Me.columnLogo1.Caption = "Logo"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewtblInvoicesRow() As tblInvoicesRow
            Return CType(Me.NewRow,tblInvoicesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblInvoicesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblInvoicesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblInvoicesRowChangedEvent) Is Nothing) Then
                RaiseEvent tblInvoicesRowChanged(Me, New tblInvoicesRowChangeEvent(CType(e.Row,tblInvoicesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblInvoicesRowChangingEvent) Is Nothing) Then
                RaiseEvent tblInvoicesRowChanging(Me, New tblInvoicesRowChangeEvent(CType(e.Row,tblInvoicesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblInvoicesRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblInvoicesRowDeleted(Me, New tblInvoicesRowChangeEvent(CType(e.Row,tblInvoicesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblInvoicesRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblInvoicesRowDeleting(Me, New tblInvoicesRowChangeEvent(CType(e.Row,tblInvoicesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemovetblInvoicesRow(ByVal row As tblInvoicesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSearchInDesc = New dsSearchInDesc()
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
            attribute2.FixedValue = "tblInvoicesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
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
    Partial Public Class tblInvoicesRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblInvoices As tblInvoicesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblInvoices = CType(Me.Table,tblInvoicesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ID() As Long
            Get
                Return CType(Me(Me.tabletblInvoices.IDColumn),Long)
            End Get
            Set
                Me(Me.tabletblInvoices.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property InvoiceNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoices.InvoiceNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvoiceNo' in table 'tblInvoices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoices.InvoiceNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CustomerID() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoices.CustomerIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerID' in table 'tblInvoices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoices.CustomerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CustomerName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoices.CustomerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerName' in table 'tblInvoices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoices.CustomerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PaymentTerm() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoices.PaymentTermColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaymentTerm' in table 'tblInvoices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoices.PaymentTermColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TermOfDelivery() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoices.TermOfDeliveryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TermOfDelivery' in table 'tblInvoices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoices.TermOfDeliveryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoices.BAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BAddress1' in table 'tblInvoices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoices.BAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoices.BAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BAddress2' in table 'tblInvoices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoices.BAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BAddress3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoices.BAddress3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BAddress3' in table 'tblInvoices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoices.BAddress3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoices.DAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAddress1' in table 'tblInvoices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoices.DAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoices.DAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAddress2' in table 'tblInvoices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoices.DAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DAddress3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoices.DAddress3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAddress3' in table 'tblInvoices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoices.DAddress3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PhoneNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoices.PhoneNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PhoneNo' in table 'tblInvoices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoices.PhoneNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NotesInv() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoices.NotesInvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NotesInv' in table 'tblInvoices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoices.NotesInvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ProductId() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoices.ProductIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProductId' in table 'tblInvoices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoices.ProductIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ProductDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoices.ProductDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProductDesc' in table 'tblInvoices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoices.ProductDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CatMark() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoices.CatMarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CatMark' in table 'tblInvoices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoices.CatMarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Qnty() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoices.QntyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Qnty' in table 'tblInvoices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoices.QntyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UPrice() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoices.UPriceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPrice' in table 'tblInvoices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoices.UPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TotalOfRow() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoices.TotalOfRowColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalOfRow' in table 'tblInvoices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoices.TotalOfRowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TaxIT() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoices.TaxITColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxIT' in table 'tblInvoices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoices.TaxITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TaxType() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoices.TaxTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxType' in table 'tblInvoices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoices.TaxTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TaxRate() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoices.TaxRateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxRate' in table 'tblInvoices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoices.TaxRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TaxableAmnt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoices.TaxableAmntColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxableAmnt' in table 'tblInvoices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoices.TaxableAmntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TaxAmnt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoices.TaxAmntColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxAmnt' in table 'tblInvoices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoices.TaxAmntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TotalAmnt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoices.TotalAmntColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalAmnt' in table 'tblInvoices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoices.TotalAmntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property GrandTotal() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoices.GrandTotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GrandTotal' in table 'tblInvoices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoices.GrandTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Currency() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoices.CurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Currency' in table 'tblInvoices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoices.CurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property InvDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoices.InvDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvDate' in table 'tblInvoices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoices.InvDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Brand() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoices.BrandColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brand' in table 'tblInvoices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoices.BrandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Logo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoices.LogoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Logo' in table 'tblInvoices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoices.LogoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Logo1() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoices.Logo1Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Logo1' in table 'tblInvoices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoices.Logo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsInvoiceNoNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoices.InvoiceNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetInvoiceNoNull()
            Me(Me.tabletblInvoices.InvoiceNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCustomerIDNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoices.CustomerIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCustomerIDNull()
            Me(Me.tabletblInvoices.CustomerIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCustomerNameNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoices.CustomerNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCustomerNameNull()
            Me(Me.tabletblInvoices.CustomerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPaymentTermNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoices.PaymentTermColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPaymentTermNull()
            Me(Me.tabletblInvoices.PaymentTermColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTermOfDeliveryNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoices.TermOfDeliveryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTermOfDeliveryNull()
            Me(Me.tabletblInvoices.TermOfDeliveryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBAddress1Null() As Boolean
            Return Me.IsNull(Me.tabletblInvoices.BAddress1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBAddress1Null()
            Me(Me.tabletblInvoices.BAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBAddress2Null() As Boolean
            Return Me.IsNull(Me.tabletblInvoices.BAddress2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBAddress2Null()
            Me(Me.tabletblInvoices.BAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBAddress3Null() As Boolean
            Return Me.IsNull(Me.tabletblInvoices.BAddress3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBAddress3Null()
            Me(Me.tabletblInvoices.BAddress3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDAddress1Null() As Boolean
            Return Me.IsNull(Me.tabletblInvoices.DAddress1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDAddress1Null()
            Me(Me.tabletblInvoices.DAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDAddress2Null() As Boolean
            Return Me.IsNull(Me.tabletblInvoices.DAddress2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDAddress2Null()
            Me(Me.tabletblInvoices.DAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDAddress3Null() As Boolean
            Return Me.IsNull(Me.tabletblInvoices.DAddress3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDAddress3Null()
            Me(Me.tabletblInvoices.DAddress3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPhoneNoNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoices.PhoneNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPhoneNoNull()
            Me(Me.tabletblInvoices.PhoneNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNotesInvNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoices.NotesInvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNotesInvNull()
            Me(Me.tabletblInvoices.NotesInvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsProductIdNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoices.ProductIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetProductIdNull()
            Me(Me.tabletblInvoices.ProductIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsProductDescNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoices.ProductDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetProductDescNull()
            Me(Me.tabletblInvoices.ProductDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCatMarkNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoices.CatMarkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCatMarkNull()
            Me(Me.tabletblInvoices.CatMarkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsQntyNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoices.QntyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetQntyNull()
            Me(Me.tabletblInvoices.QntyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUPriceNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoices.UPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUPriceNull()
            Me(Me.tabletblInvoices.UPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTotalOfRowNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoices.TotalOfRowColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTotalOfRowNull()
            Me(Me.tabletblInvoices.TotalOfRowColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTaxITNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoices.TaxITColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTaxITNull()
            Me(Me.tabletblInvoices.TaxITColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTaxTypeNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoices.TaxTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTaxTypeNull()
            Me(Me.tabletblInvoices.TaxTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTaxRateNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoices.TaxRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTaxRateNull()
            Me(Me.tabletblInvoices.TaxRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTaxableAmntNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoices.TaxableAmntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTaxableAmntNull()
            Me(Me.tabletblInvoices.TaxableAmntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTaxAmntNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoices.TaxAmntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTaxAmntNull()
            Me(Me.tabletblInvoices.TaxAmntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTotalAmntNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoices.TotalAmntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTotalAmntNull()
            Me(Me.tabletblInvoices.TotalAmntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGrandTotalNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoices.GrandTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGrandTotalNull()
            Me(Me.tabletblInvoices.GrandTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCurrencyNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoices.CurrencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCurrencyNull()
            Me(Me.tabletblInvoices.CurrencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsInvDateNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoices.InvDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetInvDateNull()
            Me(Me.tabletblInvoices.InvDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBrandNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoices.BrandColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBrandNull()
            Me(Me.tabletblInvoices.BrandColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLogoNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoices.LogoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLogoNull()
            Me(Me.tabletblInvoices.LogoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLogo1Null() As Boolean
            Return Me.IsNull(Me.tabletblInvoices.Logo1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLogo1Null()
            Me(Me.tabletblInvoices.Logo1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblInvoicesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblInvoicesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As tblInvoicesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As tblInvoicesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
End Namespace
