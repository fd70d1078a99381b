' Holds invoice detail lines in memory as a DataSet with one typed table of 32 columns, plus the
' row and event-argument classes that give typed access to it. InitClass builds the schema on
' ordinary construction. After deserialization, XML reading, cloning or removal of a table,
' InitVars finds the table again by the name invoice_details, and the table finds each column
' again by name, so the cached fields point into the current schema. Each typed row reads and
' writes through the column fields of its owning table and turns a DBNull read into
' StrongTypingException. The table re-raises the base row events as typed events, and two shared
' schema-provider functions register the dataset schema in an XmlSchemaSet unless a byte-identical
' copy is already there.
Option Strict Off
Option Explicit On

Namespace talvovio
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("invoice_DataSet_details"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class invoice_DataSet_details
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached typed reference to the table named invoice_details in Tables, set by InitClass and
    ''' re-read by InitVars. It is Nothing when no table of that name exists, for example after the
    ''' table is removed, so callers of the invoice_details property must allow for that.
    ''' </summary>
    Private tableinvoice_details As invoice_detailsDataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode property. It starts as
    ''' IncludeSchema and InitClass assigns the same value again, so a new instance writes its
    ''' schema alongside its data unless a caller changes the mode before serializing.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds the fixed schema inside BeginInit/EndInit so the table and its columns are added as
    ''' one initialization step. The schema-change handler is attached only after InitClass has
    ''' added the table. One delegate instance serves both Tables and Relations, and it reacts only
    ''' to removals, when it re-binds the cached table field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Serialization constructor. The third argument False asks the base DataSet not to construct
    ''' the schema from the serialized data itself, so the schema is rebuilt here. Binary payloads
    ''' only need the field re-bound. XML payloads carry a schema string that is read first, and the
    ''' row data follows it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' Binary format: the tables already exist at this point, so InitVars(False) only re-binds
        ' the dataset field. The table-level rebind is skipped because the typed table's own
        ' serialization constructor has already run its InitVars. Handlers are attached and the
        ' constructor returns before any of the XML schema work below.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The XML path needs the schema text stored under the XmlSchema entry.
        ' SerializationInfo.GetValue throws SerializationException if that entry is absent, so an
        ' XML payload without it cannot be read.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema the schema is parsed into a scratch DataSet first, so the
        ' invoice_details table can be re-created as the typed class rather than as a plain
        ' DataTable. Dataset-level settings are copied before Merge so they are in place when the
        ' scratch schema's columns and constraints arrive.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("invoice_details")) Is Nothing) Then
                ' The Friend constructor copies only table-level settings and creates no columns;
                ' the columns come in through the Merge below. If the schema has no
                ' invoice_details table, nothing typed is added and InitVars later leaves the
                ' field Nothing.
                MyBase.Tables.Add(New invoice_detailsDataTable(ds.Tables("invoice_details")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' preserveChanges False with MissingSchemaAction.Add merges every table, column and
            ' constraint of the scratch schema into this instance, including the columns of the
            ' empty typed table added above. The scratch DataSet holds schema only, so no rows
            ' move here; rows are loaded by GetSerializationData.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Re-binds the dataset field and, through the default overload, every column field of
            ' the typed table to the columns the Merge just created.
            Me.InitVars
        Else
            ' Without an included schema, the stored schema text is read straight into this
            ' instance. This branch does not call InitVars, so the cached fields keep whatever
            ' they referred to before.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' In both branches, row data is read only after the schema is in place, because rows need
        ' existing columns to load into.
        Me.GetSerializationData(info, context)
        ' From here on, removing a table or a relation makes SchemaChanged re-run InitVars, the
        ' same behavior as an instance built by the public constructor.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Typed access to the single table. It returns the cached field, which InitVars refreshes, so
    ''' after the table is removed it returns Nothing rather than throwing.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property invoice_details() As invoice_detailsDataTable
        Get
            Return Me.tableinvoice_details
        End Get
    End Property
    
    ''' <summary>
    ''' Overrides the base property with a plain field, so the mode set here is the one the base
    ''' reads when serializing. Clone copies it to the new instance explicitly.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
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
    
    ''' <summary>
    ''' Shadows the base Tables property only to hide it from designer serialization. It returns the
    ''' same collection, so adding or removing tables through it has the same effect on the typed
    ''' field as going through MyBase.Tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the base collection unchanged; only the designer visibility differs, as with Tables.
    ''' InitClass creates no relations, so the collection is empty unless other code adds to it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' Called by the base DataSet when it needs the typed schema without running the public
    ''' constructor. It repeats the InitClass step inside BeginInit/EndInit but attaches no
    ''' schema-change handlers itself.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone returns a new invoice_DataSet_details with a copy of the schema and no rows.
    ''' InitVars then points the clone's cached field at the table the clone's own Tables holds.
    ''' SchemaSerializationMode is copied by hand because it lives in this class's own field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As invoice_DataSet_details = CType(MyBase.Clone,invoice_DataSet_details)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False keeps design-time serialization from writing out the Tables collection,
    ''' since InitClass rebuilds the table whenever an instance is constructed.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Keeps Relations out of design-time serialization in the same way; this class defines no
    ''' relations of its own.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reads this instance from XML when it is deserialized through IXmlSerializable. With an
    ''' inline schema, Reset empties all tables and relations, which leaves the cached field stale
    ''' until InitVars at the end re-binds it. The XML, schema and rows together, is read into a
    ''' scratch DataSet and merged in, with invoice_details wrapped as the typed class. Without an
    ''' inline schema, the XML is read directly into the typed schema that already exists.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' ds.ReadXml reads both the inline schema and the rows, so unlike the serialization
            ' constructor this Merge brings data as well as columns. Any other table in the XML
            ' arrives as a plain DataTable, because only invoice_details is wrapped.
            ds.ReadXml(reader)
            If (Not (ds.Tables("invoice_details")) Is Nothing) Then
                MyBase.Tables.Add(New invoice_detailsDataTable(ds.Tables("invoice_details")))
            End If
            ' Dataset-level settings from the incoming XML replace this instance's settings before
            ' the merge, the same order as in the serialization constructor.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Reads rows into the schema InitClass already built, then refreshes the cached
            ' fields.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces the XmlSchema that describes the current schema by writing it to memory and parsing
    ''' it back. Both schema-provider functions call this on a fresh instance to get the schema they
    ''' register.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinding is required: after writing, the position is at the end of the stream, and
        ' XmlSchema.Read would find no content.
        stream.Position = 0
        ' A Nothing validation handler means any schema error surfaces as an exception rather than
        ' through a callback.
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Shorthand that re-binds the dataset field and, when the table exists, the table's column
    ''' fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks the table up by name on every call rather than trusting the old reference. The lookup
    ''' gives Nothing when no table of that name exists. If a plain DataTable has that name, the
    ''' CType conversion throws InvalidCastException. Passing initTable False skips the column
    ''' re-bind for callers whose table has already bound its own columns.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableinvoice_details = CType(MyBase.Tables("invoice_details"),invoice_detailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableinvoice_details) Is Nothing) Then
                Me.tableinvoice_details.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Defines the schema of a new instance: dataset name, empty prefix, XML namespace, enforced
    ''' constraints and IncludeSchema. The typed table is created with its public constructor, which
    ''' builds all 32 columns, and it is added last, so it joins a dataset whose properties are
    ''' already set.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "invoice_DataSet_details"
        Me.Prefix = ""
        ' This namespace is the target namespace of the schema GetSchemaSerializable returns, and
        ' the namespace both schema-provider functions match and register under.
        Me.Namespace = "http://tempuri.org/invoice_DataSet_details.xsd"
        Me.EnforceConstraints = true
        ' Assigns the same IncludeSchema value the backing field starts with.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableinvoice_details = New invoice_detailsDataTable()
        MyBase.Tables.Add(Me.tableinvoice_details)
    End Sub
    
    ''' <summary>
    ''' Follows the ShouldSerialize naming pattern for the invoice_details property. Returning False
    ''' keeps design-time serialization from persisting that property, since InitClass recreates the
    ''' table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeinvoice_details() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Handles CollectionChanged for both Tables and Relations. Only Remove actions trigger a
    ''' re-bind; removing the invoice_details table leaves the cached field Nothing. Add and Refresh
    ''' actions are ignored here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named in the XmlSchemaProviderAttribute on this class. It returns a complex
    ''' type whose content is a single xs:any limited to this dataset's namespace, and it makes sure
    ''' the full dataset schema is present in xs. A fresh instance is constructed only to read its
    ''' namespace and schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As invoice_DataSet_details = New invoice_DataSet_details()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        ' Serializing both schemas to bytes and comparing them detects an already registered
        ' identical schema. This stops the same schema from being added to xs again on each call.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' A comparison is needed only when xs already holds some schema for this target namespace;
        ' otherwise the schema is added directly below.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' The candidate schema is written once to s1. s2 is truncated and reused for each
                ' registered schema in the namespace.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Different lengths rule out a match without reading any bytes. Example: a
                    ' 500-byte candidate checked against a 480-byte registered schema is skipped
                    ' at once.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Advances both streams while their bytes agree. Example: two 500-byte
                        ' schemas first differ at index 120. Both ReadByte calls consume that
                        ' byte, so the loop stops with s1.Position at 121, the test below fails,
                        ' and the next schema is tried. When every byte matches, s1.Position
                        ' reaches 500 and the type is returned without adding anything.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Runs on the early Return as well as on normal exit, so both memory streams are
                ' closed on every path through the Try.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when xs had no schema for the namespace, or none of those it had matched byte
        ' for byte. The schema is added and the complex type returned.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the four typed row events of the table. The argument carries the typed
    ''' row and the DataRowAction taken from the base event.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub invoice_detailsRowChangeEventHandler(ByVal sender As Object, ByVal e As invoice_detailsRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class invoice_detailsDataTable
        Inherits Global.System.Data.TypedTableBase(Of invoice_detailsRow)
        
        ''' <summary>
        ''' Each column field caches one DataColumn of this table. InitClass creates and assigns
        ''' them on construction, and InitVars re-reads them by column name after cloning,
        ''' deserialization or a merge. A name that is not found leaves the field Nothing, and the
        ''' typed row accessors for that column then fail.
        ''' </summary>
        Private columnid As Global.System.Data.DataColumn
        
        Private columninvoiceID As Global.System.Data.DataColumn
        
        Private columnsortno As Global.System.Data.DataColumn
        
        Private columnitemID As Global.System.Data.DataColumn
        
        Private columnqty As Global.System.Data.DataColumn
        
        Private columnprice As Global.System.Data.DataColumn
        
        Private columnStoreID As Global.System.Data.DataColumn
        
        Private columndiscount As Global.System.Data.DataColumn
        
        Private columnTaxAmount As Global.System.Data.DataColumn
        
        Private columndescription As Global.System.Data.DataColumn
        
        Private columnunitID As Global.System.Data.DataColumn
        
        Private columncartons As Global.System.Data.DataColumn
        
        Private columninCartons As Global.System.Data.DataColumn
        
        Private columnTotalinCartons As Global.System.Data.DataColumn
        
        Private columnTotal As Global.System.Data.DataColumn
        
        Private columnimage1 As Global.System.Data.DataColumn
        
        Private columnimage2 As Global.System.Data.DataColumn
        
        Private columnimageid As Global.System.Data.DataColumn
        
        Private columnwidth As Global.System.Data.DataColumn
        
        Private columnheight As Global.System.Data.DataColumn
        
        Private columnlenght As Global.System.Data.DataColumn
        
        Private columnsize As Global.System.Data.DataColumn
        
        Private columnwage As Global.System.Data.DataColumn
        
        Private columnWagePercent As Global.System.Data.DataColumn
        
        Private columncolor As Global.System.Data.DataColumn
        
        Private columnshape As Global.System.Data.DataColumn
        
        Private columnSaleCondition As Global.System.Data.DataColumn
        
        Private columnitemDescrption As Global.System.Data.DataColumn
        
        Private columnserialid As Global.System.Data.DataColumn
        
        Private columnserialno As Global.System.Data.DataColumn
        
        Private columncurrencyID As Global.System.Data.DataColumn
        
        Private columnCurrencyRate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates a complete table on its own: the name is set first, then InitClass adds all
        ''' columns inside BeginInit/EndInit. The dataset's InitClass and this table's
        ''' CreateInstance both use this constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "invoice_details"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Carries over the settings of an untyped table read from a schema, so the table can be
        ''' re-created as this typed class. It creates no columns; they arrive when the caller
        ''' merges the untyped DataSet in. The source table must belong to a DataSet, because its
        ''' settings are compared with that DataSet's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when the source table
            ' overrides its dataset, so values it only inherited stay inherited here. Example: a
            ' table with locale en-US in a dataset with locale de-DE keeps en-US; if both are
            ' en-US, nothing is copied.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Serialization constructor: the base restores the columns and rows, then InitVars binds
        ''' the column fields to them by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Integer column at index 0, and the only column with AllowDBNull False; for that reason
        ''' the row class has no IsNull or SetNull helpers for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        ''' <summary>
        ''' Integer column at index 1, the second value in the Addinvoice_detailsRow array. It
        ''' accepts DBNull, so rows test it with IsinvoiceIDNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property invoiceIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvoiceID
            End Get
        End Property
        
        ''' <summary>
        ''' Integer column at index 2, nullable, read through the row's sortno property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sortnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsortno
            End Get
        End Property
        
        ''' <summary>
        ''' Integer column at index 3 of the order InitClass creates, which is also its position in
        ''' ItemArray.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property itemIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnitemID
            End Get
        End Property
        
        ''' <summary>
        ''' Decimal column at index 4; it accepts DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property qtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqty
            End Get
        End Property
        
        ''' <summary>
        ''' Decimal column at index 5, directly after qty in the column order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property priceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprice
            End Get
        End Property
        
        ''' <summary>
        ''' Integer column at index 6, placed between the Decimal price and discount columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StoreIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStoreID
            End Get
        End Property
        
        ''' <summary>
        ''' Decimal column at index 7; the column imposes no range, so any Decimal value is stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property discountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndiscount
            End Get
        End Property
        
        ''' <summary>
        ''' Decimal column at index 8, stored as assigned rather than computed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TaxAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxAmount
            End Get
        End Property
        
        ''' <summary>
        ''' String column at index 9 whose MaxLength is Integer.MaxValue, so the column sets no
        ''' practical length limit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property descriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescription
            End Get
        End Property
        
        ''' <summary>
        ''' Integer column at index 10, nullable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property unitIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunitID
            End Get
        End Property
        
        ''' <summary>
        ''' Integer column at index 11; unlike inCartons and TotalinCartons, it holds whole numbers
        ''' only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cartonsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncartons
            End Get
        End Property
        
        ''' <summary>
        ''' Decimal column at index 12.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property inCartonsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninCartons
            End Get
        End Property
        
        ''' <summary>
        ''' Decimal column at index 13, a stored value with no expression.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalinCartonsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalinCartons
            End Get
        End Property
        
        ''' <summary>
        ''' Decimal column at index 14. InitClass gives it no expression, so it does not follow
        ''' changes to qty or price.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property
        
        ''' <summary>
        ''' Byte-array column at index 15, nullable like every column except id.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property image1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnimage1
            End Get
        End Property
        
        ''' <summary>
        ''' Byte-array column at index 16, defined the same way as image1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property image2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnimage2
            End Get
        End Property
        
        ''' <summary>
        ''' Integer column at index 17; nothing in this table links it to image1 or image2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property imageidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimageid
            End Get
        End Property
        
        ''' <summary>
        ''' Decimal column at index 18.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property widthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwidth
            End Get
        End Property
        
        ''' <summary>
        ''' Decimal column at index 19.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property heightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheight
            End Get
        End Property
        
        ''' <summary>
        ''' Decimal column at index 20. InitVars finds it by the exact string lenght, so that
        ''' spelling must stay the same in InitClass, InitVars and the row accessors.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lenghtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlenght
            End Get
        End Property
        
        ''' <summary>
        ''' Decimal column at index 21, stored independently of width, height and lenght.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsize
            End Get
        End Property
        
        ''' <summary>
        ''' Decimal column at index 22.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property wageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwage
            End Get
        End Property
        
        ''' <summary>
        ''' Decimal column at index 23; the stored number is kept exactly as written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WagePercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWagePercent
            End Get
        End Property
        
        ''' <summary>
        ''' String column at index 24, limited to 50 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property colorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolor
            End Get
        End Property
        
        ''' <summary>
        ''' String column at index 25, limited to 50 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property shapeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshape
            End Get
        End Property
        
        ''' <summary>
        ''' String column at index 26, limited to 50 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaleConditionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaleCondition
            End Get
        End Property
        
        ''' <summary>
        ''' String column at index 27, limited to 250 characters. The column name is spelled
        ''' itemDescrption, and lookups by name must use that spelling.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property itemDescrptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnitemDescrption
            End Get
        End Property
        
        ''' <summary>
        ''' Integer column at index 28.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property serialidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnserialid
            End Get
        End Property
        
        ''' <summary>
        ''' String column at index 29, limited to 50 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property serialnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnserialno
            End Get
        End Property
        
        ''' <summary>
        ''' Integer column at index 30.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property currencyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrencyID
            End Get
        End Property
        
        ''' <summary>
        ''' Decimal column at index 31, the last column and the last value in the
        ''' Addinvoice_detailsRow array.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CurrencyRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrencyRate
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted whose changes have not been
        ''' accepted, so it is not necessarily the number of live rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes Rows by position and casts the result to the typed row. The cast holds because
        ''' NewRowFromBuilder creates every row of this table. An index outside 0 to Count - 1
        ''' throws from the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As invoice_detailsRow
            Get
                Return CType(Me.Rows(index),invoice_detailsRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging after the base RowChanging event, while the change is still
        ''' pending.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event invoice_detailsRowChanging As invoice_detailsRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged once the base RowChanged handling has run.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event invoice_detailsRowChanged As invoice_detailsRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting before the row enters the Deleted state, while its values can
        ''' still be read.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event invoice_detailsRowDeleting As invoice_detailsRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the row is marked Deleted. Reading its columns through
        ''' the typed properties at that point throws, because a deleted row's current values cannot
        ''' be accessed.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event invoice_detailsRowDeleted As invoice_detailsRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row created by Newinvoice_detailsRow. Rows.Add rejects a row that belongs to
        ''' another table or has already been added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addinvoice_detailsRow(ByVal row As invoice_detailsRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one call. Values are assigned by position through
        ''' ItemArray, so the array order must match the column order InitClass builds. Adding,
        ''' removing or reordering a column requires changing the parameter list and this array
        ''' together.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addinvoice_detailsRow( _
                    ByVal id As Integer,  _
                    ByVal invoiceID As Integer,  _
                    ByVal sortno As Integer,  _
                    ByVal itemID As Integer,  _
                    ByVal qty As Decimal,  _
                    ByVal price As Decimal,  _
                    ByVal StoreID As Integer,  _
                    ByVal discount As Decimal,  _
                    ByVal TaxAmount As Decimal,  _
                    ByVal description As String,  _
                    ByVal unitID As Integer,  _
                    ByVal cartons As Integer,  _
                    ByVal inCartons As Decimal,  _
                    ByVal TotalinCartons As Decimal,  _
                    ByVal Total As Decimal,  _
                    ByVal image1() As Byte,  _
                    ByVal image2() As Byte,  _
                    ByVal imageid As Integer,  _
                    ByVal width As Decimal,  _
                    ByVal height As Decimal,  _
                    ByVal lenght As Decimal,  _
                    ByVal size As Decimal,  _
                    ByVal wage As Decimal,  _
                    ByVal WagePercent As Decimal,  _
                    ByVal color As String,  _
                    ByVal shape As String,  _
                    ByVal SaleCondition As String,  _
                    ByVal itemDescrption As String,  _
                    ByVal serialid As Integer,  _
                    ByVal serialno As String,  _
                    ByVal currencyID As Integer,  _
                    ByVal CurrencyRate As Decimal) As invoice_detailsRow
            Dim rowinvoice_detailsRow As invoice_detailsRow = CType(Me.NewRow,invoice_detailsRow)
            Dim columnValuesArray() As Object = New Object() {id, invoiceID, sortno, itemID, qty, price, StoreID, discount, TaxAmount, description, unitID, cartons, inCartons, TotalinCartons, Total, image1, image2, imageid, width, height, lenght, size, wage, WagePercent, color, shape, SaleCondition, itemDescrption, serialid, serialno, currencyID, CurrencyRate}
            ' Each value is checked against its column's type and MaxLength as it is set. A
            ' 51-character color, for example, breaks its 50-character limit and throws, and
            ' because Rows.Add has not run yet, no row is added.
            rowinvoice_detailsRow.ItemArray = columnValuesArray
            ' The row joins the table only here, after every value is in place, so the change
            ' events report a single Add.
            Me.Rows.Add(rowinvoice_detailsRow)
            Return rowinvoice_detailsRow
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into an instance made by CreateInstance. InitVars then
        ''' binds the clone's column fields by name to the columns that instance actually holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As invoice_detailsDataTable = CType(MyBase.Clone,invoice_detailsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base operations that need another table of the same kind, such as Clone, produce
        ''' this typed class with its full set of columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New invoice_detailsDataTable()
        End Function
        
        ''' <summary>
        ''' Re-reads every column field by name from Columns, and must run whenever the column
        ''' objects may have been replaced. A name missing from Columns sets its field to Nothing
        ''' instead of failing here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columninvoiceID = MyBase.Columns("invoiceID")
            Me.columnsortno = MyBase.Columns("sortno")
            Me.columnitemID = MyBase.Columns("itemID")
            Me.columnqty = MyBase.Columns("qty")
            Me.columnprice = MyBase.Columns("price")
            Me.columnStoreID = MyBase.Columns("StoreID")
            Me.columndiscount = MyBase.Columns("discount")
            Me.columnTaxAmount = MyBase.Columns("TaxAmount")
            Me.columndescription = MyBase.Columns("description")
            Me.columnunitID = MyBase.Columns("unitID")
            Me.columncartons = MyBase.Columns("cartons")
            Me.columninCartons = MyBase.Columns("inCartons")
            Me.columnTotalinCartons = MyBase.Columns("TotalinCartons")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnimage1 = MyBase.Columns("image1")
            Me.columnimage2 = MyBase.Columns("image2")
            Me.columnimageid = MyBase.Columns("imageid")
            Me.columnwidth = MyBase.Columns("width")
            Me.columnheight = MyBase.Columns("height")
            Me.columnlenght = MyBase.Columns("lenght")
            Me.columnsize = MyBase.Columns("size")
            Me.columnwage = MyBase.Columns("wage")
            Me.columnWagePercent = MyBase.Columns("WagePercent")
            Me.columncolor = MyBase.Columns("color")
            Me.columnshape = MyBase.Columns("shape")
            Me.columnSaleCondition = MyBase.Columns("SaleCondition")
            Me.columnitemDescrption = MyBase.Columns("itemDescrption")
            Me.columnserialid = MyBase.Columns("serialid")
            Me.columnserialno = MyBase.Columns("serialno")
            Me.columncurrencyID = MyBase.Columns("currencyID")
            Me.columnCurrencyRate = MyBase.Columns("CurrencyRate")
        End Sub
        
        ''' <summary>
        ''' Creates the 32 columns in a fixed order, all mapped as XML elements with no expression,
        ''' then applies the column rules: only id forbids DBNull, and the string columns get
        ''' maximum lengths.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columninvoiceID = New Global.System.Data.DataColumn("invoiceID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvoiceID)
            Me.columnsortno = New Global.System.Data.DataColumn("sortno", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsortno)
            Me.columnitemID = New Global.System.Data.DataColumn("itemID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnitemID)
            Me.columnqty = New Global.System.Data.DataColumn("qty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqty)
            Me.columnprice = New Global.System.Data.DataColumn("price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprice)
            Me.columnStoreID = New Global.System.Data.DataColumn("StoreID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStoreID)
            Me.columndiscount = New Global.System.Data.DataColumn("discount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndiscount)
            Me.columnTaxAmount = New Global.System.Data.DataColumn("TaxAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxAmount)
            Me.columndescription = New Global.System.Data.DataColumn("description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescription)
            Me.columnunitID = New Global.System.Data.DataColumn("unitID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunitID)
            Me.columncartons = New Global.System.Data.DataColumn("cartons", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncartons)
            Me.columninCartons = New Global.System.Data.DataColumn("inCartons", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninCartons)
            Me.columnTotalinCartons = New Global.System.Data.DataColumn("TotalinCartons", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalinCartons)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnimage1 = New Global.System.Data.DataColumn("image1", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimage1)
            Me.columnimage2 = New Global.System.Data.DataColumn("image2", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimage2)
            Me.columnimageid = New Global.System.Data.DataColumn("imageid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimageid)
            Me.columnwidth = New Global.System.Data.DataColumn("width", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwidth)
            Me.columnheight = New Global.System.Data.DataColumn("height", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnheight)
            Me.columnlenght = New Global.System.Data.DataColumn("lenght", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlenght)
            Me.columnsize = New Global.System.Data.DataColumn("size", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsize)
            Me.columnwage = New Global.System.Data.DataColumn("wage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwage)
            Me.columnWagePercent = New Global.System.Data.DataColumn("WagePercent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWagePercent)
            Me.columncolor = New Global.System.Data.DataColumn("color", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolor)
            Me.columnshape = New Global.System.Data.DataColumn("shape", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshape)
            Me.columnSaleCondition = New Global.System.Data.DataColumn("SaleCondition", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaleCondition)
            Me.columnitemDescrption = New Global.System.Data.DataColumn("itemDescrption", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnitemDescrption)
            Me.columnserialid = New Global.System.Data.DataColumn("serialid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnserialid)
            Me.columnserialno = New Global.System.Data.DataColumn("serialno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnserialno)
            Me.columncurrencyID = New Global.System.Data.DataColumn("currencyID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrencyID)
            Me.columnCurrencyRate = New Global.System.Data.DataColumn("CurrencyRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrencyRate)
            ' Only id rejects DBNull. A row from Newinvoice_detailsRow starts with id as DBNull
            ' because the column has no default value, so id must be set before Rows.Add accepts
            ' the row.
            Me.columnid.AllowDBNull = false
            ' description's limit is Integer.MaxValue. The other limits below are 50 characters
            ' for color, shape, SaleCondition and serialno, and 250 for itemDescrption.
            Me.columndescription.MaxLength = 2147483647
            Me.columncolor.MaxLength = 50
            Me.columnshape.MaxLength = 50
            Me.columnSaleCondition.MaxLength = 50
            Me.columnitemDescrption.MaxLength = 250
            Me.columnserialno.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Creates a detached row with this table's schema. It is not in Rows until
        ''' Addinvoice_detailsRow or Rows.Add is called.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newinvoice_detailsRow() As invoice_detailsRow
            Return CType(Me.NewRow,invoice_detailsRow)
        End Function
        
        ''' <summary>
        ''' Called by the base whenever it creates a row, which makes every row of this table an
        ''' invoice_detailsRow and lets the typed casts elsewhere succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New invoice_detailsRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base which row class to use when it builds arrays of rows for this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(invoice_detailsRow)
        End Function
        
        ''' <summary>
        ''' Runs the base handling first, including the plain RowChanged event, then raises the
        ''' typed event only when it has subscribers. The check reads the event's hidden backing
        ''' field, so no argument object is built when nobody listens.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.invoice_detailsRowChangedEvent) Is Nothing) Then
                RaiseEvent invoice_detailsRowChanged(Me, New invoice_detailsRowChangeEvent(CType(e.Row,invoice_detailsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same order as OnRowChanged: base RowChanging first, then the typed event. An exception
        ''' thrown by a typed handler propagates to the code that made the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.invoice_detailsRowChangingEvent) Is Nothing) Then
                RaiseEvent invoice_detailsRowChanging(Me, New invoice_detailsRowChangeEvent(CType(e.Row,invoice_detailsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Base RowDeleted first, then the typed event with a row that is now marked Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.invoice_detailsRowDeletedEvent) Is Nothing) Then
                RaiseEvent invoice_detailsRowDeleted(Me, New invoice_detailsRowChangeEvent(CType(e.Row,invoice_detailsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Base RowDeleting first, then the typed event, while the row still holds readable values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.invoice_detailsRowDeletingEvent) Is Nothing) Then
                RaiseEvent invoice_detailsRowDeleting(Me, New invoice_detailsRowChangeEvent(CType(e.Row,invoice_detailsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once instead of only marking it Deleted.
        ''' No pending deletion is left behind, so RejectChanges cannot bring the row back.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removeinvoice_detailsRow(ByVal row As invoice_detailsRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider named on the table class. The returned type allows any number of XML
        ''' Schema elements followed by exactly one diffgram element, both validated laxly. It fixes
        ''' the namespace attribute to this dataset's namespace and tableTypeName to the typed
        ''' table's class name. It then registers the dataset schema in xs with the same
        ''' byte-for-byte check as GetTypedDataSetSchema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As invoice_DataSet_details = New invoice_DataSet_details()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny represents an unbounded maxOccurs.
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
            attribute2.FixedValue = "invoice_detailsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' As in the dataset-level function, a namespace already present in xs triggers a
            ' comparison of serialized bytes against each schema registered under it.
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
            ' Reached when no registered schema matched, so the dataset schema is added exactly
            ' once on this path.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class invoice_detailsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning table, cached once in the constructor. Every typed property reads its column from
        ''' here, so a row addresses the columns of the table that created it.
        ''' </summary>
        Private tableinvoice_details As invoice_detailsDataTable
        
        ''' <summary>
        ''' Called only through NewRowFromBuilder. The base constructor attaches the row to its
        ''' table first, and the cast throws InvalidCastException if that table is not the typed
        ''' class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableinvoice_details = CType(Me.Table,invoice_detailsDataTable)
        End Sub
        
        ''' <summary>
        ''' Reads without the DBNull guard the other properties use, because the column forbids
        ''' DBNull in added rows. On a new row whose id was never set, the cast throws a plain
        ''' InvalidCastException instead of StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tableinvoice_details.idColumn),Integer)
            End Get
            Set
                Me(Me.tableinvoice_details.idColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter converts the stored Object to Integer. DBNull makes that conversion throw
        ''' InvalidCastException, which is rethrown as StrongTypingException naming the column, with
        ''' the original as inner exception. Call IsinvoiceIDNull first when the value may be
        ''' missing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property invoiceID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.invoiceIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invoiceID' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.invoiceIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer accessor with the same DBNull translation. The setter always stores an Integer,
        ''' so it can never write DBNull; SetsortnoNull does that.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sortno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.sortnoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sortno' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.sortnoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer accessor. On a row in the Deleted state the row indexer throws
        ''' DeletedRowInaccessibleException, which passes through untranslated because only
        ''' InvalidCastException is caught.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property itemID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.itemIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'itemID' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.itemIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor. Assigning through the row indexer can raise the table's change events,
        ''' and so the typed events, when the row belongs to the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property qty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.qtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qty' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.qtyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor. The column stores only Decimal or DBNull, so the Catch is reached for
        ''' DBNull reads.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.priceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'price' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.priceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer accessor. The typed parameter already matches the column type, so the row's type
        ''' check on write cannot fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StoreID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.StoreIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StoreID' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.StoreIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor. The column sets no range, so negative or very large values are stored
        ''' as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.discountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'discount' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.discountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor. Nothing in this class derives it from other columns; it holds exactly
        ''' what was assigned or loaded.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.TaxAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxAmount' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.TaxAmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor. A DBNull value throws StrongTypingException rather than returning
        ''' Nothing or an empty string, so test IsdescriptionNull first. The column's MaxLength of
        ''' Integer.MaxValue puts no practical limit on writes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property description() As String
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.descriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'description' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.descriptionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer accessor with the standard DBNull translation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property unitID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.unitIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unitID' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.unitIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer accessor. The neighbouring inCartons and TotalinCartons columns are Decimal, so
        ''' fractional amounts can be stored only in those.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cartons() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.cartonsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cartons' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.cartonsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor. The value is stored as assigned, and nothing in this class computes it
        ''' from cartons.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property inCartons() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.inCartonsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inCartons' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.inCartonsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor for a stored column, not an expression column, so it must be set
        ''' explicitly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalinCartons() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.TotalinCartonsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalinCartons' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.TotalinCartonsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor for a plain stored column. Changing qty or price leaves Total unchanged
        ''' until code assigns it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.TotalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Byte-array accessor. A row without an image throws StrongTypingException here, so check
        ''' Isimage1Null first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property image1() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.image1Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'image1' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.image1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Second byte-array accessor, with the same DBNull handling as image1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property image2() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.image2Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'image2' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.image2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer accessor. Nothing in this class ties it to the two image columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property imageid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.imageidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'imageid' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.imageidColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor for a stored value. The column enforces no unit or range.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property width() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.widthColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'width' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.widthColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor, stored independently of width and lenght.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property height() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.heightColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'height' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.heightColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor named exactly as its column. Renaming it means changing the column
        ''' string in InitClass and InitVars as well, since InitVars finds columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lenght() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.lenghtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lenght' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.lenghtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor. Nothing in this class computes it from width, height or lenght.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property size() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.sizeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'size' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.sizeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor with the standard translation of DBNull reads.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property wage() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.wageColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wage' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.wageColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor. The number is stored as given, so the scale of the value is set by the
        ''' code that writes it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WagePercent() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.WagePercentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WagePercent' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.WagePercentColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor. A write longer than 50 characters is rejected by the column's MaxLength
        ''' with an exception, and the row keeps its old value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property color() As String
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.colorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'color' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.colorColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor with a 50-character limit on writes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property shape() As String
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.shapeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'shape' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.shapeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor with the same 50-character limit as color and shape.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SaleCondition() As String
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.SaleConditionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaleCondition' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.SaleConditionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor whose column allows up to 250 characters. The spelling itemDescrption
        ''' must match the column name, since InitVars and the error message use that exact string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property itemDescrption() As String
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.itemDescrptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'itemDescrption' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.itemDescrptionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer accessor, placed just before the string serialno in the column order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property serialid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.serialidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'serialid' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.serialidColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor limited to 50 characters on write. DBNull reads throw
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property serialno() As String
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.serialnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'serialno' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.serialnoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer accessor with the standard DBNull translation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property currencyID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.currencyIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'currencyID' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.currencyIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor for the last column, index 31, which is also the last value in the
        ''' Addinvoice_detailsRow array. It throws StrongTypingException on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CurrencyRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableinvoice_details.CurrencyRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrencyRate' in table 'invoice_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvoice_details.CurrencyRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True exactly when the stored value is DBNull, which is the case in which the invoiceID
        ''' getter throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsinvoiceIDNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_details.invoiceIDColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull through the indexer. Afterwards IsinvoiceIDNull returns True and the
        ''' invoiceID getter throws until a value is assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetinvoiceIDNull()
            Me(Me.tableinvoice_details.invoiceIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guards the sortno getter: True means reading sortno would throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IssortnoNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_details.sortnoColumn)
        End Function
        
        ''' <summary>
        ''' Clears sortno to DBNull, which the column allows because only id forbids DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetsortnoNull()
            Me(Me.tableinvoice_details.sortnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test before reading itemID when the row may have been loaded without one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsitemIDNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_details.itemIDColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to itemID. Like any value write, it changes an Unchanged row in a table to
        ''' Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetitemIDNull()
            Me(Me.tableinvoice_details.itemIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Example: after SetqtyNull this returns True, and reading qty then throws
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsqtyNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_details.qtyColumn)
        End Function
        
        ''' <summary>
        ''' Sets qty to DBNull rather than zero, so code that sums quantities must check for such
        ''' rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetqtyNull()
            Me(Me.tableinvoice_details.qtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks price for DBNull before it is read or used in arithmetic.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspriceNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_details.priceColumn)
        End Function
        
        ''' <summary>
        ''' Makes price DBNull; the price getter throws until a value is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpriceNull()
            Me(Me.tableinvoice_details.priceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when StoreID holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStoreIDNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_details.StoreIDColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to StoreID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStoreIDNull()
            Me(Me.tableinvoice_details.StoreIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when discount holds DBNull, which is distinct from a stored zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdiscountNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_details.discountColumn)
        End Function
        
        ''' <summary>
        ''' Makes discount DBNull rather than zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdiscountNull()
            Me(Me.tableinvoice_details.discountColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when TaxAmount holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTaxAmountNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_details.TaxAmountColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to TaxAmount; the getter throws until a value is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTaxAmountNull()
            Me(Me.tableinvoice_details.TaxAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The only way to tell a missing description apart without catching StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdescriptionNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_details.descriptionColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to description, which is distinct from storing an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdescriptionNull()
            Me(Me.tableinvoice_details.descriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when unitID holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsunitIDNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_details.unitIDColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to unitID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetunitIDNull()
            Me(Me.tableinvoice_details.unitIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when cartons holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscartonsNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_details.cartonsColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to cartons.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcartonsNull()
            Me(Me.tableinvoice_details.cartonsColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when inCartons holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsinCartonsNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_details.inCartonsColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to inCartons.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetinCartonsNull()
            Me(Me.tableinvoice_details.inCartonsColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when TotalinCartons holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTotalinCartonsNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_details.TotalinCartonsColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to TotalinCartons.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTotalinCartonsNull()
            Me(Me.tableinvoice_details.TotalinCartonsColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when Total holds DBNull. Nothing recomputes Total, so it stays DBNull until code
        ''' sets it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_details.TotalColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to Total.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTotalNull()
            Me(Me.tableinvoice_details.TotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when no first image is stored, in which case the image1 getter would throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isimage1Null() As Boolean
            Return Me.IsNull(Me.tableinvoice_details.image1Column)
        End Function
        
        ''' <summary>
        ''' Removes the stored first image by writing DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setimage1Null()
            Me(Me.tableinvoice_details.image1Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when no second image is stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isimage2Null() As Boolean
            Return Me.IsNull(Me.tableinvoice_details.image2Column)
        End Function
        
        ''' <summary>
        ''' Removes the stored second image by writing DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setimage2Null()
            Me(Me.tableinvoice_details.image2Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when imageid holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsimageidNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_details.imageidColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to imageid; the image columns are left as they are.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetimageidNull()
            Me(Me.tableinvoice_details.imageidColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when width holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IswidthNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_details.widthColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to width.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetwidthNull()
            Me(Me.tableinvoice_details.widthColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when height holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsheightNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_details.heightColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to height.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetheightNull()
            Me(Me.tableinvoice_details.heightColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when lenght holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IslenghtNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_details.lenghtColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to lenght.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetlenghtNull()
            Me(Me.tableinvoice_details.lenghtColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when size holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IssizeNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_details.sizeColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to size.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetsizeNull()
            Me(Me.tableinvoice_details.sizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when wage holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IswageNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_details.wageColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to wage.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetwageNull()
            Me(Me.tableinvoice_details.wageColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when WagePercent holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWagePercentNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_details.WagePercentColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to WagePercent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWagePercentNull()
            Me(Me.tableinvoice_details.WagePercentColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when color holds DBNull, which is distinct from an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscolorNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_details.colorColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to color.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcolorNull()
            Me(Me.tableinvoice_details.colorColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when shape holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsshapeNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_details.shapeColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to shape.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetshapeNull()
            Me(Me.tableinvoice_details.shapeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when SaleCondition holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSaleConditionNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_details.SaleConditionColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to SaleCondition.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSaleConditionNull()
            Me(Me.tableinvoice_details.SaleConditionColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when itemDescrption holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsitemDescrptionNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_details.itemDescrptionColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to itemDescrption.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetitemDescrptionNull()
            Me(Me.tableinvoice_details.itemDescrptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when serialid holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsserialidNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_details.serialidColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to serialid; serialno is not affected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetserialidNull()
            Me(Me.tableinvoice_details.serialidColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when serialno holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsserialnoNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_details.serialnoColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to serialno.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetserialnoNull()
            Me(Me.tableinvoice_details.serialnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when currencyID holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscurrencyIDNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_details.currencyIDColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to currencyID; CurrencyRate keeps its value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcurrencyIDNull()
            Me(Me.tableinvoice_details.currencyIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when CurrencyRate holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCurrencyRateNull() As Boolean
            Return Me.IsNull(Me.tableinvoice_details.CurrencyRateColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to CurrencyRate, the last nullable column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCurrencyRateNull()
            Me(Me.tableinvoice_details.CurrencyRateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class invoice_detailsRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row the event concerns, as passed in by the table's OnRow overrides.
        ''' </summary>
        Private eventRow As invoice_detailsRow
        
        ''' <summary>
        ''' Action reported by the base event, such as Add, Change or Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both values once; they are exposed read-only through Row and Action and never
        ''' change afterwards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As invoice_detailsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The typed row. During the Deleted event it is already marked Deleted, so its typed
        ''' properties throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As invoice_detailsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Action copied from the base DataRowChangeEventArgs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
End Namespace
