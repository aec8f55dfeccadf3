' Defines an in-memory data set of four typed tables, each with columns, keys and length limits
' fixed in code, plus a typed row class and typed row-change events for each table. The normal
' constructor builds every table through InitClass. Deserialization and XML reading rebuild the
' typed tables from a schema, merge in columns and data, and then call InitVars. InitVars re-binds
' the cached table fields and column fields by name. Removing a table or relation triggers the
' same re-binding. Because row properties read values through those cached fields, InitVars has to
' run after any change to the tables or columns, or the typed accessors point at stale or missing
' columns.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsImpPresupuesto"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class DsImpPresupuesto
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached typed reference to the table named presupuestos in MyBase.Tables, returned by the
    ''' presupuestos property. InitClass sets it when the set is built, and InitVars re-reads it by
    ''' name afterwards. It is Nothing whenever no table of that name is present, for example after
    ''' deserializing a schema that lacked it or after the table was removed.
    ''' </summary>
    Private tablepresupuestos As presupuestosDataTable
    
    ''' <summary>
    ''' Same role as tablepresupuestos, for the table named detallepresupuesto. It is re-read by
    ''' name in InitVars and is Nothing when that table is absent.
    ''' </summary>
    Private tabledetallepresupuesto As detallepresupuestoDataTable
    
    ''' <summary>
    ''' Cached reference to the empresa table. It is refreshed with the others whenever InitVars
    ''' runs.
    ''' </summary>
    Private tableempresa As empresaDataTable
    
    ''' <summary>
    ''' Cached reference to the cliente table, following the same rule as the other three table
    ''' fields.
    ''' </summary>
    Private tablecliente As clienteDataTable
    
    ''' <summary>
    ''' Backing field for the overridden SchemaSerializationMode property. It starts as
    ''' IncludeSchema, InitClass assigns the same value again, and Clone copies it to the copy.
    ''' DataSet serialization reads it through the property to decide whether the schema travels
    ''' with the data.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds an empty set holding all four typed tables. BeginInit and EndInit wrap InitClass so
    ''' the table and constraint additions count as one initialization. The CollectionChanged
    ''' handlers are attached only after InitClass, so the four Tables.Add calls made there never
    ''' reach SchemaChanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One handler instance serves both the table and relation collections. SchemaChanged
        ' re-runs InitVars when either collection loses a member, which keeps the cached table
        ' fields in step with MyBase.Tables.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Deserialization constructor. The base call passes False so the schema is not read yet, and
    ''' this code decides how to rebuild it. A binary payload already carries the typed tables, so
    ''' only the fields need re-binding. Otherwise the schema arrives as an XML string stored under
    ''' the key XmlSchema, and it is turned back into typed tables before the row data is loaded.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            ' False skips the per-table InitVars calls. Binary deserialization restores each typed
            ' table through that table's own serialization constructor, which already re-binds its
            ' column fields.
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema string is read before the branch because both the IncludeSchema path and the
        ' other path parse it.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is first loaded into a separate plain DataSet. Each known
        ' table can then be wrapped in its typed class before any columns exist on this instance.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' A table is added only if the parsed schema names it. The typed copy constructor
            ' takes the name, case sensitivity, locale, namespace, prefix and capacity, but no
            ' columns. A table missing from the schema leaves its field Nothing after InitVars.
            If (Not (ds.Tables("presupuestos")) Is Nothing) Then
                MyBase.Tables.Add(New presupuestosDataTable(ds.Tables("presupuestos")))
            End If
            If (Not (ds.Tables("detallepresupuesto")) Is Nothing) Then
                MyBase.Tables.Add(New detallepresupuestoDataTable(ds.Tables("detallepresupuesto")))
            End If
            If (Not (ds.Tables("empresa")) Is Nothing) Then
                MyBase.Tables.Add(New empresaDataTable(ds.Tables("empresa")))
            End If
            If (Not (ds.Tables("cliente")) Is Nothing) Then
                MyBase.Tables.Add(New clienteDataTable(ds.Tables("cliente")))
            End If
            ' Set-level settings come from the parsed schema here, because InitClass does not run
            ' on this path. Without these assignments the set would keep the DataSet defaults,
            ' including its default name and namespace.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with preserveChanges False and MissingSchemaAction.Add copies the columns and
            ' constraints of the parsed schema into the typed tables added above, matched by table
            ' name. InitVars has to follow so the cached column fields point at these newly added
            ' columns.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' On this path the schema string is read straight into this instance rather than
            ' through typed wrappers.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Loads the serialized rows into the tables that now exist. It must come after the schema
        ' is in place, because the data is matched to the tables by name.
        Me.GetSerializationData(info, context)
        ' The handlers are attached last, so the table additions made while rebuilding do not
        ' trigger SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Returns the cached field instead of looking the table up, so it is only as current as the
    ''' last InitVars call. It can be Nothing after deserializing a schema that had no presupuestos
    ''' table. Browsable False hides it from the property grid, and
    ''' DesignerSerializationVisibility.Content serializes the table's contents rather than the
    ''' reference.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property presupuestos() As presupuestosDataTable
        Get
            Return Me.tablepresupuestos
        End Get
    End Property
    
    ''' <summary>
    ''' Typed access to the detail table. Like the presupuestos property, it returns the field that
    ''' InitVars last bound.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property detallepresupuesto() As detallepresupuestoDataTable
        Get
            Return Me.tabledetallepresupuesto
        End Get
    End Property
    
    ''' <summary>
    ''' Typed access to the empresa table through its cached field. It is Nothing when the set holds
    ''' no table of that name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property empresa() As empresaDataTable
        Get
            Return Me.tableempresa
        End Get
    End Property
    
    ''' <summary>
    ''' Typed access to the cliente table through its cached field, with the same staleness rule as
    ''' the other table properties.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cliente() As clienteDataTable
        Get
            Return Me.tablecliente
        End Get
    End Property
    
    ''' <summary>
    ''' Overrides the DataSet property with a plain field, so the value can be copied by Clone and
    ''' reported to serialization code. Setting it has no other side effect.
    ''' </summary>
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
    
    ''' <summary>
    ''' Shadows the base property only to hide it from designer serialization. It returns the same
    ''' collection, so additions and removals made through it still raise the CollectionChanged
    ''' events that SchemaChanged listens to.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Hides the relations collection from designer serialization in the same way. InitClass
    ''' defines no relations, but removing one that was added later still re-binds the fields
    ''' through SchemaChanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' Called by the DataSet base when the typed layout has to be rebuilt on an existing instance.
    ''' It repeats the constructor's InitClass inside BeginInit and EndInit, but it does not attach
    ''' the SchemaChanged handlers again.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone copies the structure without the rows. InitVars then binds the clone's cached
    ''' table and column fields to the tables the clone holds, so the typed properties on the copy
    ''' do not refer to this instance's tables. The serialization mode is copied by hand because it
    ''' lives in a field of this class.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsImpPresupuesto = CType(MyBase.Clone,DsImpPresupuesto)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False stops designer code serialization from writing out the Tables collection.
    ''' The tables are recreated by InitClass instead.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Relations are likewise not written by designer serialization, since none are defined in
    ''' code.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Rebuilds the set when it is read as XML through XmlSerializer. When the XML embeds a schema,
    ''' the set is emptied, typed tables are built from a plain DataSet that read the XML, and Merge
    ''' copies the columns and rows across. Otherwise ReadXml fills the existing typed tables
    ''' directly. Both branches end with InitVars.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset drops the existing tables and rows. The typed tables built below can then be
            ' added under the same names without a DuplicateNameException from the tables created
            ' by InitClass.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ' ReadXml on the plain DataSet reads both the inline schema and the rows, so the typed
            ' classes never parse the raw XML themselves.
            ds.ReadXml(reader)
            If (Not (ds.Tables("presupuestos")) Is Nothing) Then
                MyBase.Tables.Add(New presupuestosDataTable(ds.Tables("presupuestos")))
            End If
            If (Not (ds.Tables("detallepresupuesto")) Is Nothing) Then
                MyBase.Tables.Add(New detallepresupuestoDataTable(ds.Tables("detallepresupuesto")))
            End If
            If (Not (ds.Tables("empresa")) Is Nothing) Then
                MyBase.Tables.Add(New empresaDataTable(ds.Tables("empresa")))
            End If
            If (Not (ds.Tables("cliente")) Is Nothing) Then
                MyBase.Tables.Add(New clienteDataTable(ds.Tables("cliente")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Unlike the deserialization constructor, the merged set here carries rows as well, so
            ' Merge copies both the columns and the data into the typed tables.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an inline schema, the XML is read into the typed tables that InitClass
            ' built, matched by element name. InitVars then refreshes the cached fields.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces the set's XSD as an XmlSchema object by writing it into memory and parsing it back.
    ''' Position is reset to 0 between the two steps, because otherwise the reader would start at
    ''' the end of the stream and find no content. A Nothing encoding makes XmlTextWriter write
    ''' UTF-8.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Convenience overload used after Clone, Merge, ReadXml and table removal. It always asks each
    ''' present table to re-bind its column fields as well.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Re-reads each table field by name from MyBase.Tables. A missing table yields Nothing, and
    ''' that table's own InitVars is skipped. A table present under the name but not of the typed
    ''' class makes CType throw InvalidCastException. With initTable True, each typed table also
    ''' re-reads its column fields, which matters after Merge or ReadXml has added columns.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablepresupuestos = CType(MyBase.Tables("presupuestos"),presupuestosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepresupuestos) Is Nothing) Then
                Me.tablepresupuestos.InitVars
            End If
        End If
        Me.tabledetallepresupuesto = CType(MyBase.Tables("detallepresupuesto"),detallepresupuestoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledetallepresupuesto) Is Nothing) Then
                Me.tabledetallepresupuesto.InitVars
            End If
        End If
        Me.tableempresa = CType(MyBase.Tables("empresa"),empresaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableempresa) Is Nothing) Then
                Me.tableempresa.InitVars
            End If
        End If
        Me.tablecliente = CType(MyBase.Tables("cliente"),clienteDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecliente) Is Nothing) Then
                Me.tablecliente.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Defines the set in code: its name, namespace, constraint enforcement, and the four tables,
    ''' each built by its own InitClass. The tables are added in the order presupuestos,
    ''' detallepresupuesto, empresa, cliente, which gives them indexes 0 to 3 in MyBase.Tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DsImpPresupuesto"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsImpPresupuesto.xsd"
        ' With EnforceConstraints on, the primary keys on presupuestos.NumPre and empresa.Id
        ' reject duplicate or null keys as rows are added. Turning it off would postpone that
        ' check until it is switched back on.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Each field is assigned before its table is added, so the typed properties are usable
        ' immediately without a separate InitVars call.
        Me.tablepresupuestos = New presupuestosDataTable
        MyBase.Tables.Add(Me.tablepresupuestos)
        Me.tabledetallepresupuesto = New detallepresupuestoDataTable
        MyBase.Tables.Add(Me.tabledetallepresupuesto)
        Me.tableempresa = New empresaDataTable
        MyBase.Tables.Add(Me.tableempresa)
        Me.tablecliente = New clienteDataTable
        MyBase.Tables.Add(Me.tablecliente)
    End Sub
    
    ''' <summary>
    ''' The component model finds private methods named ShouldSerialize plus a property name through
    ''' reflection. Returning False keeps designers from persisting the typed table property, which
    ''' InitClass rebuilds anyway.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializepresupuestos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedetallepresupuesto() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeempresa() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecliente() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Only Remove actions re-bind the fields, and additions are ignored. A table added later under
    ''' one of the four names is therefore not seen by the typed properties until InitVars runs for
    ''' another reason. For example, removing the cliente table makes InitVars find no table of that
    ''' name, so the cliente property returns Nothing afterwards.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named in the XmlSchemaProviderAttribute on the class. It returns a complex
    ''' type whose content is any element from the set's namespace, and it makes sure the set's full
    ''' XSD is registered in xs. A fresh instance is created only to obtain that namespace and
    ''' schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DsImpPresupuesto = New DsImpPresupuesto
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        ' The XSD is compared with each schema already registered under the same target namespace,
        ' so the same schema is not added twice. The complex type is returned in either case.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' The set's schema is serialized once into s1. Each candidate is serialized into
                ' s2, and SetLength(0) empties s2 before every write so earlier candidates leave
                ' no bytes behind.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Streams of different lengths cannot match, so the byte loop runs only for
                    ' equal sizes. Both streams are rewound first because Write left them at their
                    ' ends.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Reads one byte from each stream per test and stops at the first unequal
                        ' pair or when s1 runs out. The loop body is empty because ReadByte itself
                        ' advances both positions.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Having read s1 to its end is taken as a match. The schema already in xs
                        ' is then reused by returning before xs.Add.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The streams are closed in Finally, so they are released on the early return as
                ' well as when Write or the enumeration throws.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when xs held nothing under the target namespace or no registered schema compared
        ' equal. xs.Add then registers this schema.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Handler type for the four typed row events of presupuestosDataTable. Handlers receive the
    ''' table as sender and a presupuestosRowChangeEvent carrying the typed row and its
    ''' DataRowAction.
    ''' </summary>
    Public Delegate Sub presupuestosRowChangeEventHandler(ByVal sender As Object, ByVal e As presupuestosRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for the typed row events of detallepresupuestoDataTable.
    ''' </summary>
    Public Delegate Sub detallepresupuestoRowChangeEventHandler(ByVal sender As Object, ByVal e As detallepresupuestoRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for the typed row events of empresaDataTable.
    ''' </summary>
    Public Delegate Sub empresaRowChangeEventHandler(ByVal sender As Object, ByVal e As empresaRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for the typed row events of clienteDataTable.
    ''' </summary>
    Public Delegate Sub clienteRowChangeEventHandler(ByVal sender As Object, ByVal e As clienteRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class presupuestosDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached reference to the NumPre column, set by InitClass and re-read by name in InitVars.
        ''' The row properties reach values through these column fields, so the fields must be
        ''' refreshed by InitVars whenever the columns are replaced.
        ''' </summary>
        Private columnNumPre As Global.System.Data.DataColumn
        
        Private columnDatPre As Global.System.Data.DataColumn
        
        Private columnComPre As Global.System.Data.DataColumn
        
        Private columnCliPre As Global.System.Data.DataColumn
        
        Private columnIvaPre As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates an empty presupuestos table with its five columns and its key. TableName is set
        ''' before InitClass, so the table already has its final name when the columns and the
        ''' constraint are added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "presupuestos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from a table read out of a schema, without its columns or
        ''' rows. Case sensitivity, locale and namespace are taken only when they differ from the
        ''' source table's DataSet, so values the source merely inherited are inherited from this
        ''' set too. The source must belong to a DataSet, as it does when taken from ds.Tables.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names, so two CultureInfo objects for the same
            ' culture count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, unlike the three settings
            ' above.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Binary deserialization path for a single table. The base constructor restores the
        ''' columns and rows, and InitVars then binds the cached column fields to them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Exposes the cached column object, for use in DataView filters, sorting or binding. It is
        ''' Nothing if InitVars found no NumPre column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumPreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumPre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatPreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatPre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ComPreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComPre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CliPreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliPre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IvaPreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIvaPre
            End Get
        End Property
        
        ''' <summary>
        ''' Same value as Rows.Count, which includes rows marked Deleted but not yet accepted.
        ''' Browsable False hides it from the property grid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default indexer, zero-based over Rows. An index outside 0 to Count - 1 throws
        ''' IndexOutOfRangeException from the row collection. The cast holds for rows this table
        ''' created, because NewRowFromBuilder builds presupuestosRow objects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As presupuestosRow
            Get
                Return CType(Me.Rows(index),presupuestosRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of RowChanging, RowChanged, RowDeleting and RowDeleted. They are
        ''' raised from the overrides below, after the untyped event of the same kind.
        ''' </summary>
        Public Event presupuestosRowChanging As presupuestosRowChangeEventHandler
        
        Public Event presupuestosRowChanged As presupuestosRowChangeEventHandler
        
        Public Event presupuestosRowDeleting As presupuestosRowChangeEventHandler
        
        Public Event presupuestosRowDeleted As presupuestosRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row obtained from NewpresupuestosRow. Rows.Add checks the constraints, so a
        ''' NumPre that is null or already present is rejected and the row stays detached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddpresupuestosRow(ByVal row As presupuestosRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row in one call, and the value order must match the column order set
        ''' in InitClass. For example, AddpresupuestosRow(12, d, "texto", 3, 21) stores 12 in
        ''' NumPre, d in DatPre, "texto" in ComPre, 3 in CliPre and 21 in IvaPre. The Integer and
        ''' Date parameters cannot carry a null; use the SetXxxNull methods on a row from
        ''' NewpresupuestosRow instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddpresupuestosRow(ByVal NumPre As Integer, ByVal DatPre As Date, ByVal ComPre As String, ByVal CliPre As Integer, ByVal IvaPre As Integer) As presupuestosRow
            Dim rowpresupuestosRow As presupuestosRow = CType(Me.NewRow,presupuestosRow)
            Dim columnValuesArray() As Object = New Object() {NumPre, DatPre, ComPre, CliPre, IvaPre}
            rowpresupuestosRow.ItemArray = columnValuesArray
            ' A duplicate NumPre makes Rows.Add throw ConstraintException. The row keeps its
            ' values but does not become part of the table.
            Me.Rows.Add(rowpresupuestosRow)
            Return rowpresupuestosRow
        End Function
        
        ''' <summary>
        ''' Looks up a row through the primary key set in InitClass. For example, after rows with
        ''' NumPre 5 and 7 are added, FindByNumPre(7) returns the second row and FindByNumPre(9)
        ''' returns Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNumPre(ByVal NumPre As Integer) As presupuestosRow
            Return CType(Me.Rows.Find(New Object() {NumPre}),presupuestosRow)
        End Function
        
        ''' <summary>
        ''' Lets For Each run over the table itself. Items come back as Object and are cast to
        ''' presupuestosRow by the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone builds the copy through CreateInstance and gives it this table's
        ''' structure. InitVars then binds the copy's cached column fields to the copy's own
        ''' columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As presupuestosDataTable = CType(MyBase.Clone,presupuestosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base operations such as Clone and Copy produce a presupuestosDataTable instead of a
        ''' plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New presupuestosDataTable
        End Function
        
        ''' <summary>
        ''' Re-reads each column field by name, and a name that is not found gives Nothing. It is
        ''' called after Clone, after binary deserialization, and from the set's InitVars after
        ''' merges, so the row properties address the columns the table currently holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNumPre = MyBase.Columns("NumPre")
            Me.columnDatPre = MyBase.Columns("DatPre")
            Me.columnComPre = MyBase.Columns("ComPre")
            Me.columnCliPre = MyBase.Columns("CliPre")
            Me.columnIvaPre = MyBase.Columns("IvaPre")
        End Sub
        
        ''' <summary>
        ''' Defines the columns in the order that ItemArray and AddpresupuestosRow use, then the
        ''' key. MappingType.Element writes each column as a child element in XML.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNumPre = New Global.System.Data.DataColumn("NumPre", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumPre)
            Me.columnDatPre = New Global.System.Data.DataColumn("DatPre", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatPre)
            Me.columnComPre = New Global.System.Data.DataColumn("ComPre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComPre)
            Me.columnCliPre = New Global.System.Data.DataColumn("CliPre", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliPre)
            Me.columnIvaPre = New Global.System.Data.DataColumn("IvaPre", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIvaPre)
            ' Constraint1 is created with isPrimaryKey True, which makes NumPre the table's
            ' primary key. Rows.Find and FindByNumPre rely on that key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNumPre}, true))
            ' AllowDBNull False and Unique True match what the primary key already enforces on
            ' NumPre.
            Me.columnNumPre.AllowDBNull = false
            Me.columnNumPre.Unique = true
            ' Assigning a ComPre string longer than 500 characters throws ArgumentException. The
            ' Integer and Date columns have no length setting.
            Me.columnComPre.MaxLength = 500
        End Sub
        
        ''' <summary>
        ''' Creates a detached row with this table's columns. It is not in Rows until passed to
        ''' AddpresupuestosRow, so constraints are not checked while it is being filled.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewpresupuestosRow() As presupuestosRow
            Return CType(Me.NewRow,presupuestosRow)
        End Function
        
        ''' <summary>
        ''' NewRow calls this to create each row. It is what makes every row of this table a
        ''' presupuestosRow, and so what makes the casts in Item and the Add methods valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New presupuestosRow(builder)
        End Function
        
        ''' <summary>
        ''' Gives the base class the row type, which it uses when it creates arrays of rows, for
        ''' example the result of Select.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(presupuestosRow)
        End Function
        
        ''' <summary>
        ''' The base call runs first, so handlers on the untyped RowChanged see a change before the
        ''' typed presupuestosRowChanged handlers do. e.Action is passed through unchanged, for
        ''' example Add, Change or Commit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent presupuestosRowChanged(Me, New presupuestosRowChangeEvent(CType(e.Row,presupuestosRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the change is applied. An exception thrown by a handler propagates to the
        ''' caller of the row operation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent presupuestosRowChanging(Me, New presupuestosRowChangeEvent(CType(e.Row,presupuestosRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised after a row has been marked deleted. The row object is passed on even though its
        ''' current values are no longer readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent presupuestosRowDeleted(Me, New presupuestosRowChangeEvent(CType(e.Row,presupuestosRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before a deletion takes effect, in the same order as the other events: the
        ''' untyped event first, then the typed one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent presupuestosRowDeleting(Me, New presupuestosRowChangeEvent(CType(e.Row,presupuestosRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table entirely. Delete, by contrast, only marks it
        ''' Deleted, so after Remove no Deleted version remains to be sent back to a data source.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovepresupuestosRow(ByVal row As presupuestosRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider used when the table is serialized on its own. The content model is any
        ''' number of XML Schema elements followed by at least one diffgram element, both processed
        ''' laxly. Two fixed attributes record the set's namespace and the table class name. The
        ''' set's full schema is added to xs unless an equal one is already present, using the byte
        ''' comparison described in GetTypedDataSetSchema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            ' A whole DsImpPresupuesto is created because the table's schema is emitted as part of
            ' the set's schema and namespace.
            Dim ds As DsImpPresupuesto = New DsImpPresupuesto
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 together with MaxOccurs Decimal.MaxValue makes the schema part optional
            ' and unbounded.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 requires the diffgram part, which is where the rows travel.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            ' The table class name is fixed in the type, so readers of the schema can tell which
            ' typed table it describes.
            attribute2.FixedValue = "presupuestosDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class detallepresupuestoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached reference to the PPrNum column. Like the other column fields, it is set by
        ''' InitClass and re-read by InitVars.
        ''' </summary>
        Private columnPPrNum As Global.System.Data.DataColumn
        
        Private columnPPrUnd As Global.System.Data.DataColumn
        
        Private columnPPrVen As Global.System.Data.DataColumn
        
        Private columnPPrCod As Global.System.Data.DataColumn
        
        Private columnPPrCon As Global.System.Data.DataColumn
        
        Private columnPPrDto As Global.System.Data.DataColumn
        
        Private columnimporte As Global.System.Data.DataColumn
        
        Private columnPPrBen As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates an empty detail table with eight columns. Unlike presupuestos, it has no key and
        ''' no unique constraint.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "detallepresupuesto"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from a schema-read table, with the same
        ''' inherit-unless-different rule as the presupuestos copy constructor.
        ''' </summary>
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
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Binary deserialization for the detail table. InitVars re-binds all eight column fields
        ''' after the base constructor restores them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PPrNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPrNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PPrUndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPrUnd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PPrVenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPrVen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PPrCodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPrCod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PPrConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPrCon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PPrDtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPrDto
            End Get
        End Property
        
        ''' <summary>
        ''' Exposes the importe column, which InitClass marks ReadOnly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property importeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimporte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PPrBenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPrBen
            End Get
        End Property
        
        ''' <summary>
        ''' Row count including rows marked Deleted, hidden from the property grid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Zero-based typed access to the rows. Out-of-range indexes throw
        ''' IndexOutOfRangeException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As detallepresupuestoRow
            Get
                Return CType(Me.Rows(index),detallepresupuestoRow)
            End Get
        End Property
        
        Public Event detallepresupuestoRowChanging As detallepresupuestoRowChangeEventHandler
        
        Public Event detallepresupuestoRowChanged As detallepresupuestoRowChangeEventHandler
        
        Public Event detallepresupuestoRowDeleting As detallepresupuestoRowChangeEventHandler
        
        Public Event detallepresupuestoRowDeleted As detallepresupuestoRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a prepared detail row. The only constraint checked is that PPrNum is not null, so
        ''' repeated PPrNum values are accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddetallepresupuestoRow(ByVal row As detallepresupuestoRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a detail row, with the values taken in column order. For example,
        ''' AdddetallepresupuestoRow(12, 2, 10.5, "A1", "texto", 0, 21, 0) fills PPrNum, PPrUnd,
        ''' PPrVen, PPrCod, PPrCon, PPrDto, importe and PPrBen in that order. A PPrCod longer than
        ''' 30 characters is rejected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddetallepresupuestoRow(ByVal PPrNum As Integer, ByVal PPrUnd As Double, ByVal PPrVen As Double, ByVal PPrCod As String, ByVal PPrCon As String, ByVal PPrDto As Double, ByVal importe As Double, ByVal PPrBen As Double) As detallepresupuestoRow
            Dim rowdetallepresupuestoRow As detallepresupuestoRow = CType(Me.NewRow,detallepresupuestoRow)
            Dim columnValuesArray() As Object = New Object() {PPrNum, PPrUnd, PPrVen, PPrCod, PPrCon, PPrDto, importe, PPrBen}
            rowdetallepresupuestoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdetallepresupuestoRow)
            Return rowdetallepresupuestoRow
        End Function
        
        ''' <summary>
        ''' Enumerates the rows as Object for For Each. The items are detallepresupuestoRow
        ''' instances.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Clones the structure and then re-binds the copy's column fields through InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As detallepresupuestoDataTable = CType(MyBase.Clone,detallepresupuestoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets Clone and Copy produce a detallepresupuestoDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New detallepresupuestoDataTable
        End Function
        
        ''' <summary>
        ''' Re-binds the eight column fields by name. A column missing after a merge leaves its
        ''' field Nothing, and the matching row property then fails when used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPPrNum = MyBase.Columns("PPrNum")
            Me.columnPPrUnd = MyBase.Columns("PPrUnd")
            Me.columnPPrVen = MyBase.Columns("PPrVen")
            Me.columnPPrCod = MyBase.Columns("PPrCod")
            Me.columnPPrCon = MyBase.Columns("PPrCon")
            Me.columnPPrDto = MyBase.Columns("PPrDto")
            Me.columnimporte = MyBase.Columns("importe")
            Me.columnPPrBen = MyBase.Columns("PPrBen")
        End Sub
        
        ''' <summary>
        ''' Defines the detail columns in ItemArray order: one Integer, then Double and String
        ''' columns, with importe in seventh position.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPPrNum = New Global.System.Data.DataColumn("PPrNum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPrNum)
            Me.columnPPrUnd = New Global.System.Data.DataColumn("PPrUnd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPrUnd)
            Me.columnPPrVen = New Global.System.Data.DataColumn("PPrVen", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPrVen)
            Me.columnPPrCod = New Global.System.Data.DataColumn("PPrCod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPrCod)
            Me.columnPPrCon = New Global.System.Data.DataColumn("PPrCon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPrCon)
            Me.columnPPrDto = New Global.System.Data.DataColumn("PPrDto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPrDto)
            Me.columnimporte = New Global.System.Data.DataColumn("importe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimporte)
            Me.columnPPrBen = New Global.System.Data.DataColumn("PPrBen", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPrBen)
            ' PPrNum must not be null, but with no unique constraint several detail rows may share
            ' one PPrNum. That is also why this table has no Find method.
            Me.columnPPrNum.AllowDBNull = false
            ' PPrCod is limited to 30 characters. Longer strings throw ArgumentException on
            ' assignment.
            Me.columnPPrCod.MaxLength = 30
            ' 2147483647 is Integer.MaxValue, so PPrCon has in effect no length limit.
            Me.columnPPrCon.MaxLength = 2147483647
            ' The importe column is flagged ReadOnly. Once a row has been added to the table,
            ' DataRow rejects writes to this column with ReadOnlyException.
            Me.columnimporte.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' Creates a detached detail row for filling before AdddetallepresupuestoRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdetallepresupuestoRow() As detallepresupuestoRow
            Return CType(Me.NewRow,detallepresupuestoRow)
        End Function
        
        ''' <summary>
        ''' Makes NewRow build detallepresupuestoRow objects, so the typed casts in this class hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New detallepresupuestoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(detallepresupuestoRow)
        End Function
        
        ''' <summary>
        ''' The untyped RowChanged handlers run first, then the typed detallepresupuestoRowChanged
        ''' handlers with the same DataRowAction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent detallepresupuestoRowChanged(Me, New detallepresupuestoRowChangeEvent(CType(e.Row,detallepresupuestoRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Typed pre-change notification, raised after the base handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent detallepresupuestoRowChanging(Me, New detallepresupuestoRowChangeEvent(CType(e.Row,detallepresupuestoRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Typed notification after deletion, raised after the base handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent detallepresupuestoRowDeleted(Me, New detallepresupuestoRowChangeEvent(CType(e.Row,detallepresupuestoRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Typed notification before deletion, raised after the base handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent detallepresupuestoRowDeleting(Me, New detallepresupuestoRowChangeEvent(CType(e.Row,detallepresupuestoRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Removes the detail row outright instead of marking it Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedetallepresupuestoRow(ByVal row As detallepresupuestoRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Table-level schema provider with the same content model and schema registration as
        ''' presupuestosDataTable.GetTypedTableSchema. The only difference is the tableTypeName
        ''' value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DsImpPresupuesto = New DsImpPresupuesto
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "detallepresupuestoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class empresaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached reference to the Id column, the auto-numbered key of the empresa table.
        ''' </summary>
        Private columnId As Global.System.Data.DataColumn
        
        Private columnNombre As Global.System.Data.DataColumn
        
        Private columnDireccion As Global.System.Data.DataColumn
        
        Private columnLocalidad As Global.System.Data.DataColumn
        
        Private columnCod_Postal As Global.System.Data.DataColumn
        
        Private columnProvincia As Global.System.Data.DataColumn
        
        Private columnCIF As Global.System.Data.DataColumn
        
        Private columnTelefono As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private columnLogo As Global.System.Data.DataColumn
        
        Private columnImagen As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates an empty empresa table with eleven columns and the Id key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "empresa"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from a schema-read empresa table, without columns.
        ''' </summary>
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
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Binary deserialization for empresa. InitVars re-binds the eleven column fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DireccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocalidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalidad
            End Get
        End Property
        
        ''' <summary>
        ''' The property name uses an underscore, but the column it returns is named with a space,
        ''' as InitClass defines it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cod_PostalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Postal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProvinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvincia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CIFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCIF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TelefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LogoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImagenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImagen
            End Get
        End Property
        
        ''' <summary>
        ''' Row count including rows marked Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Zero-based typed access to empresa rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As empresaRow
            Get
                Return CType(Me.Rows(index),empresaRow)
            End Get
        End Property
        
        Public Event empresaRowChanging As empresaRowChangeEventHandler
        
        Public Event empresaRowChanged As empresaRowChangeEventHandler
        
        Public Event empresaRowDeleting As empresaRowChangeEventHandler
        
        Public Event empresaRowDeleted As empresaRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a prepared empresa row. Leaving Id unset lets AutoIncrement assign it when the row
        ''' is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddempresaRow(ByVal row As empresaRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Id is not a parameter. Nothing in the first slot of ItemArray lets the AutoIncrement
        ''' column assign the next value. For example, with the default seed 0 and step 1, the first
        ''' two rows added this way receive Id 0 and Id 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddempresaRow(ByVal Nombre As String, ByVal Direccion As String, ByVal Localidad As String, ByVal Cod_Postal As String, ByVal Provincia As String, ByVal CIF As String, ByVal Telefono As String, ByVal Fax As String, ByVal Logo As String, ByVal Imagen() As Byte) As empresaRow
            Dim rowempresaRow As empresaRow = CType(Me.NewRow,empresaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nombre, Direccion, Localidad, Cod_Postal, Provincia, CIF, Telefono, Fax, Logo, Imagen}
            rowempresaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowempresaRow)
            Return rowempresaRow
        End Function
        
        ''' <summary>
        ''' Looks up an empresa row by its primary key Id. For example, FindById(0) returns the
        ''' first row added through AddempresaRow under the default seed, and an unknown Id returns
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindById(ByVal Id As Integer) As empresaRow
            Return CType(Me.Rows.Find(New Object() {Id}),empresaRow)
        End Function
        
        ''' <summary>
        ''' Enumerates empresa rows as Object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Clones the structure, including the AutoIncrement setting of Id, and re-binds the copy's
        ''' column fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As empresaDataTable = CType(MyBase.Clone,empresaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets Clone and Copy produce an empresaDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New empresaDataTable
        End Function
        
        ''' <summary>
        ''' Re-binds the eleven column fields by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnDireccion = MyBase.Columns("Direccion")
            Me.columnLocalidad = MyBase.Columns("Localidad")
            ' The lookup name contains a space. Renaming the column would need this string,
            ' InitClass and the row property's message changed together.
            Me.columnCod_Postal = MyBase.Columns("Cod Postal")
            Me.columnProvincia = MyBase.Columns("Provincia")
            Me.columnCIF = MyBase.Columns("CIF")
            Me.columnTelefono = MyBase.Columns("Telefono")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnLogo = MyBase.Columns("Logo")
            Me.columnImagen = MyBase.Columns("Imagen")
        End Sub
        
        ''' <summary>
        ''' Defines the empresa columns in ItemArray order, ending with the binary Imagen column,
        ''' then the key and the length limits.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.columnDireccion = New Global.System.Data.DataColumn("Direccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion)
            Me.columnLocalidad = New Global.System.Data.DataColumn("Localidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalidad)
            Me.columnCod_Postal = New Global.System.Data.DataColumn("Cod Postal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Postal)
            Me.columnProvincia = New Global.System.Data.DataColumn("Provincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia)
            Me.columnCIF = New Global.System.Data.DataColumn("CIF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIF)
            Me.columnTelefono = New Global.System.Data.DataColumn("Telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnLogo = New Global.System.Data.DataColumn("Logo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogo)
            ' Imagen holds a Byte array. MaxLength is not set for it, since that setting applies
            ' only to string columns.
            Me.columnImagen = New Global.System.Data.DataColumn("Imagen", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImagen)
            ' Makes Id the primary key, which FindById depends on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, true))
            ' AutoIncrement fills Id for new rows, so callers normally do not set it. An explicit
            ' Id that collides with an existing one still fails the key check.
            Me.columnId.AutoIncrement = true
            Me.columnId.AllowDBNull = false
            Me.columnId.Unique = true
            ' Most text columns here are limited to 50 characters, and Logo further down allows
            ' 255. A longer string throws ArgumentException when assigned.
            Me.columnNombre.MaxLength = 50
            Me.columnDireccion.MaxLength = 50
            Me.columnLocalidad.MaxLength = 50
            Me.columnCod_Postal.MaxLength = 50
            Me.columnProvincia.MaxLength = 50
            Me.columnCIF.MaxLength = 50
            Me.columnTelefono.MaxLength = 50
            Me.columnFax.MaxLength = 50
            Me.columnLogo.MaxLength = 255
        End Sub
        
        ''' <summary>
        ''' Creates a detached empresa row. Its Id is already filled by AutoIncrement when the row
        ''' is created.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewempresaRow() As empresaRow
            Return CType(Me.NewRow,empresaRow)
        End Function
        
        ''' <summary>
        ''' Makes NewRow build empresaRow objects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New empresaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(empresaRow)
        End Function
        
        ''' <summary>
        ''' The untyped RowChanged handlers run first, then the typed empresaRowChanged handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent empresaRowChanged(Me, New empresaRowChangeEvent(CType(e.Row,empresaRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Typed pre-change notification for empresa rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent empresaRowChanging(Me, New empresaRowChangeEvent(CType(e.Row,empresaRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Typed post-deletion notification for empresa rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent empresaRowDeleted(Me, New empresaRowChangeEvent(CType(e.Row,empresaRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Typed pre-deletion notification for empresa rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent empresaRowDeleting(Me, New empresaRowChangeEvent(CType(e.Row,empresaRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Removes an empresa row outright. Its Id is not handed out again by AutoIncrement.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveempresaRow(ByVal row As empresaRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the empresa table alone, identical in shape to the other table
        ''' providers except for the tableTypeName value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DsImpPresupuesto = New DsImpPresupuesto
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "empresaDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class clienteDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached reference to the CliLoc column. The cliente columns are cached like those of the
        ''' other tables.
        ''' </summary>
        Private columnCliLoc As Global.System.Data.DataColumn
        
        Private columnCliNUm As Global.System.Data.DataColumn
        
        Private columnCliNom As Global.System.Data.DataColumn
        
        Private columnCliDir As Global.System.Data.DataColumn
        
        Private columnCliTel As Global.System.Data.DataColumn
        
        Private columnCliNif As Global.System.Data.DataColumn
        
        Private columnCliCpo As Global.System.Data.DataColumn
        
        Private columnCliFax As Global.System.Data.DataColumn
        
        Private columnCliPro As Global.System.Data.DataColumn
        
        Private columnCliEma As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates an empty cliente table with ten columns and no key or unique constraint.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "cliente"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from a schema-read cliente table, without columns.
        ''' </summary>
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
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Binary deserialization for cliente. InitVars re-binds the ten column fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CliLocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliLoc
            End Get
        End Property
        
        ''' <summary>
        ''' Exposes the Integer column CliNUm. Unlike the key columns of the other tables, it
        ''' accepts nulls.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CliNUmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliNUm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CliNomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliNom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CliDirColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliDir
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CliTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliTel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CliNifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliNif
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CliCpoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliCpo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CliFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CliProColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliPro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CliEmaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliEma
            End Get
        End Property
        
        ''' <summary>
        ''' Row count including rows marked Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Zero-based typed access to cliente rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As clienteRow
            Get
                Return CType(Me.Rows(index),clienteRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row events for cliente. Their handlers receive a clienteRowChangeEvent.
        ''' </summary>
        Public Event clienteRowChanging As clienteRowChangeEventHandler
        
        Public Event clienteRowChanged As clienteRowChangeEventHandler
        
        Public Event clienteRowDeleting As clienteRowChangeEventHandler
        
        Public Event clienteRowDeleted As clienteRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a prepared cliente row. Because no column is required or unique, the only checks
        ''' are types and string lengths.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddclienteRow(ByVal row As clienteRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a cliente row, with the values in column order starting with CliLoc and
        ''' ending with CliEma. Passing Nothing for a string parameter stores DBNull in that column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddclienteRow(ByVal CliLoc As String, ByVal CliNUm As Integer, ByVal CliNom As String, ByVal CliDir As String, ByVal CliTel As String, ByVal CliNif As String, ByVal CliCpo As String, ByVal CliFax As String, ByVal CliPro As String, ByVal CliEma As String) As clienteRow
            Dim rowclienteRow As clienteRow = CType(Me.NewRow,clienteRow)
            Dim columnValuesArray() As Object = New Object() {CliLoc, CliNUm, CliNom, CliDir, CliTel, CliNif, CliCpo, CliFax, CliPro, CliEma}
            rowclienteRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowclienteRow)
            Return rowclienteRow
        End Function
        
        ''' <summary>
        ''' Enumerates cliente rows as Object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Clones the cliente structure and re-binds the copy's column fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As clienteDataTable = CType(MyBase.Clone,clienteDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets Clone and Copy produce a clienteDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New clienteDataTable
        End Function
        
        ''' <summary>
        ''' Re-binds the ten cliente column fields by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCliLoc = MyBase.Columns("CliLoc")
            Me.columnCliNUm = MyBase.Columns("CliNUm")
            Me.columnCliNom = MyBase.Columns("CliNom")
            Me.columnCliDir = MyBase.Columns("CliDir")
            Me.columnCliTel = MyBase.Columns("CliTel")
            Me.columnCliNif = MyBase.Columns("CliNif")
            Me.columnCliCpo = MyBase.Columns("CliCpo")
            Me.columnCliFax = MyBase.Columns("CliFax")
            Me.columnCliPro = MyBase.Columns("CliPro")
            Me.columnCliEma = MyBase.Columns("CliEma")
        End Sub
        
        ''' <summary>
        ''' Defines the cliente columns and their string limits. With no primary key, the table has
        ''' no Find method, and duplicate rows are allowed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCliLoc = New Global.System.Data.DataColumn("CliLoc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliLoc)
            Me.columnCliNUm = New Global.System.Data.DataColumn("CliNUm", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliNUm)
            Me.columnCliNom = New Global.System.Data.DataColumn("CliNom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliNom)
            Me.columnCliDir = New Global.System.Data.DataColumn("CliDir", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliDir)
            Me.columnCliTel = New Global.System.Data.DataColumn("CliTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliTel)
            Me.columnCliNif = New Global.System.Data.DataColumn("CliNif", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliNif)
            Me.columnCliCpo = New Global.System.Data.DataColumn("CliCpo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliCpo)
            Me.columnCliFax = New Global.System.Data.DataColumn("CliFax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliFax)
            Me.columnCliPro = New Global.System.Data.DataColumn("CliPro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliPro)
            Me.columnCliEma = New Global.System.Data.DataColumn("CliEma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliEma)
            ' Limits: CliLoc, CliNom, CliDir, CliFax and CliPro allow 255 characters, CliTel,
            ' CliNif and CliCpo allow 50, and CliEma allows 100. A longer value throws
            ' ArgumentException.
            Me.columnCliLoc.MaxLength = 255
            Me.columnCliNom.MaxLength = 255
            Me.columnCliDir.MaxLength = 255
            Me.columnCliTel.MaxLength = 50
            Me.columnCliNif.MaxLength = 50
            Me.columnCliCpo.MaxLength = 50
            Me.columnCliFax.MaxLength = 255
            Me.columnCliPro.MaxLength = 255
            Me.columnCliEma.MaxLength = 100
        End Sub
        
        ''' <summary>
        ''' Creates a detached cliente row in which every column starts as DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewclienteRow() As clienteRow
            Return CType(Me.NewRow,clienteRow)
        End Function
        
        ''' <summary>
        ''' Makes NewRow build clienteRow objects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New clienteRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(clienteRow)
        End Function
        
        ''' <summary>
        ''' The untyped RowChanged handlers run first, then the typed clienteRowChanged handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent clienteRowChanged(Me, New clienteRowChangeEvent(CType(e.Row,clienteRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Typed pre-change notification for cliente rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent clienteRowChanging(Me, New clienteRowChangeEvent(CType(e.Row,clienteRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Typed post-deletion notification for cliente rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent clienteRowDeleted(Me, New clienteRowChangeEvent(CType(e.Row,clienteRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Typed pre-deletion notification for cliente rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent clienteRowDeleting(Me, New clienteRowChangeEvent(CType(e.Row,clienteRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Removes a cliente row outright instead of marking it Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveclienteRow(ByVal row As clienteRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the cliente table alone, the same as the other table providers apart
        ''' from the tableTypeName value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DsImpPresupuesto = New DsImpPresupuesto
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "clienteDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Public Class presupuestosRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning table, cast once in the constructor. Every property uses it to reach the
        ''' cached column objects.
        ''' </summary>
        Private tablepresupuestos As presupuestosDataTable
        
        ''' <summary>
        ''' Rows are created only by the table, through NewRowFromBuilder. The builder ties the row
        ''' to its table, so the cast of Me.Table to the typed table succeeds and is kept for the
        ''' column lookups below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepresupuestos = CType(Me.Table,presupuestosDataTable)
        End Sub
        
        ''' <summary>
        ''' There is no DBNull handling here because NumPre is declared non-null. On a fresh row
        ''' from NewpresupuestosRow whose NumPre is still DBNull, the CType fails with
        ''' InvalidCastException rather than StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumPre() As Integer
            Get
                Return CType(Me(Me.tablepresupuestos.NumPreColumn),Integer)
            End Get
            Set
                Me(Me.tablepresupuestos.NumPreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DBNull cannot be converted to Date, so the InvalidCastException is caught and rethrown
        ''' as StrongTypingException. The new exception carries a message naming the column and
        ''' table, with the original exception as its inner exception. Call IsDatPreNull first to
        ''' avoid it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatPre() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepresupuestos.DatPreColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DatPre' de la tabla 'presupuestos' es DBNull.", e)
                End Try
            End Get
            Set
                ' Writes go through the DataRow indexer, which checks the column type and raises
                ' the changing and changed events. To store a null, use SetDatPreNull, since a
                ' Date value cannot be DBNull.
                Me(Me.tablepresupuestos.DatPreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A null ComPre is not returned as Nothing or as an empty string. Converting DBNull to
        ''' String throws, and the getter rethrows that as StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ComPre() As String
            Get
                Try 
                    Return CType(Me(Me.tablepresupuestos.ComPreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ComPre' de la tabla 'presupuestos' es DBNull.", e)
                End Try
            End Get
            Set
                ' Values longer than the column's 500-character MaxLength are rejected here with
                ' ArgumentException.
                Me(Me.tablepresupuestos.ComPreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guarded pattern as DatPre, for an Integer column that may hold DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CliPre() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepresupuestos.CliPreColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CliPre' de la tabla 'presupuestos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepresupuestos.CliPreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded Integer getter. Use IsIvaPreNull before reading a row that might not have the
        ''' value set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IvaPre() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepresupuestos.IvaPreColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IvaPre' de la tabla 'presupuestos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepresupuestos.IvaPreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True means the DatPre getter would throw, and IsNull checks the row's current values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatPreNull() As Boolean
            Return Me.IsNull(Me.tablepresupuestos.DatPreColumn)
        End Function
        
        ''' <summary>
        ''' Convert.DBNull is DBNull.Value. The write passes through the same indexer as a normal
        ''' assignment, so the row events fire for it too.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatPreNull()
            Me(Me.tablepresupuestos.DatPreColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for ComPre. A True result means the getter would throw StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsComPreNull() As Boolean
            Return Me.IsNull(Me.tablepresupuestos.ComPreColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in ComPre, which MaxLength does not restrict.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetComPreNull()
            Me(Me.tablepresupuestos.ComPreColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for CliPre, to use before reading the Integer getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCliPreNull() As Boolean
            Return Me.IsNull(Me.tablepresupuestos.CliPreColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in CliPre. The column allows it because only NumPre is declared non-null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCliPreNull()
            Me(Me.tablepresupuestos.CliPreColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for IvaPre.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIvaPreNull() As Boolean
            Return Me.IsNull(Me.tablepresupuestos.IvaPreColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in IvaPre.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIvaPreNull()
            Me(Me.tablepresupuestos.IvaPreColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class detallepresupuestoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning detail table, cast once in the constructor and used to reach its column
        ''' fields.
        ''' </summary>
        Private tabledetallepresupuesto As detallepresupuestoDataTable
        
        ''' <summary>
        ''' Detail rows are created only through the table's NewRowFromBuilder, so the cast to
        ''' detallepresupuestoDataTable holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledetallepresupuesto = CType(Me.Table,detallepresupuestoDataTable)
        End Sub
        
        ''' <summary>
        ''' Unguarded because PPrNum is non-null in the table definition. It has no matching Is or
        ''' SetNull method.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PPrNum() As Integer
            Get
                Return CType(Me(Me.tabledetallepresupuesto.PPrNumColumn),Integer)
            End Get
            Set
                Me(Me.tabledetallepresupuesto.PPrNumColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded Double getter. DBNull cannot become a Double, so the cast failure is rethrown as
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PPrUnd() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledetallepresupuesto.PPrUndColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PPrUnd' de la tabla 'detallepresupuesto' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledetallepresupuesto.PPrUndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PPrVen() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledetallepresupuesto.PPrVenColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PPrVen' de la tabla 'detallepresupuesto' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledetallepresupuesto.PPrVenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PPrCod() As String
            Get
                Try 
                    Return CType(Me(Me.tabledetallepresupuesto.PPrCodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PPrCod' de la tabla 'detallepresupuesto' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledetallepresupuesto.PPrCodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PPrCon() As String
            Get
                Try 
                    Return CType(Me(Me.tabledetallepresupuesto.PPrConColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PPrCon' de la tabla 'detallepresupuesto' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledetallepresupuesto.PPrConColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PPrDto() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledetallepresupuesto.PPrDtoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PPrDto' de la tabla 'detallepresupuesto' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledetallepresupuesto.PPrDtoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter is guarded like the others, because importe may hold DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property importe() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledetallepresupuesto.importeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'importe' de la tabla 'detallepresupuesto' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' importe's column is ReadOnly, so once a row belongs to the table this assignment
                ' fails with ReadOnlyException, as described at InitClass.
                Me(Me.tabledetallepresupuesto.importeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PPrBen() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledetallepresupuesto.PPrBenColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PPrBen' de la tabla 'detallepresupuesto' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledetallepresupuesto.PPrBenColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Null test for PPrUnd, to call before the Double getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPPrUndNull() As Boolean
            Return Me.IsNull(Me.tabledetallepresupuesto.PPrUndColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in PPrUnd.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPPrUndNull()
            Me(Me.tabledetallepresupuesto.PPrUndColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for PPrVen.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPPrVenNull() As Boolean
            Return Me.IsNull(Me.tabledetallepresupuesto.PPrVenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPPrVenNull()
            Me(Me.tabledetallepresupuesto.PPrVenColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for PPrCod. A True result means the String getter would throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPPrCodNull() As Boolean
            Return Me.IsNull(Me.tabledetallepresupuesto.PPrCodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPPrCodNull()
            Me(Me.tabledetallepresupuesto.PPrCodColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for PPrCon.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPPrConNull() As Boolean
            Return Me.IsNull(Me.tabledetallepresupuesto.PPrConColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPPrConNull()
            Me(Me.tabledetallepresupuesto.PPrConColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for PPrDto.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPPrDtoNull() As Boolean
            Return Me.IsNull(Me.tabledetallepresupuesto.PPrDtoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPPrDtoNull()
            Me(Me.tabledetallepresupuesto.PPrDtoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for importe.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsimporteNull() As Boolean
            Return Me.IsNull(Me.tabledetallepresupuesto.importeColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to importe through the indexer, so the column's ReadOnly flag applies to
        ''' this write as well.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetimporteNull()
            Me(Me.tabledetallepresupuesto.importeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for PPrBen.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPPrBenNull() As Boolean
            Return Me.IsNull(Me.tabledetallepresupuesto.PPrBenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPPrBenNull()
            Me(Me.tabledetallepresupuesto.PPrBenColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class empresaRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning empresa table, cast once and used for all column access.
        ''' </summary>
        Private tableempresa As empresaDataTable
        
        ''' <summary>
        ''' Empresa rows come only from the table's NewRowFromBuilder, which makes the cast valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableempresa = CType(Me.Table,empresaDataTable)
        End Sub
        
        ''' <summary>
        ''' Unguarded because Id is non-null and auto-numbered. Setting it by hand must keep it
        ''' unique under the primary key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id() As Integer
            Get
                Return CType(Me(Me.tableempresa.IdColumn),Integer)
            End Get
            Set
                Me(Me.tableempresa.IdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded String getter. A DBNull Nombre throws StrongTypingException instead of returning
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableempresa.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Nombre' de la tabla 'empresa' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableempresa.NombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Direccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableempresa.DireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Direccion' de la tabla 'empresa' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableempresa.DireccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Localidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableempresa.LocalidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Localidad' de la tabla 'empresa' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableempresa.LocalidadColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads the column named with a space through the cached field, so the space never appears
        ''' in calling code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cod_Postal() As String
            Get
                Try 
                    Return CType(Me(Me.tableempresa.Cod_PostalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cod Postal' de la tabla 'empresa' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableempresa.Cod_PostalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Provincia() As String
            Get
                Try 
                    Return CType(Me(Me.tableempresa.ProvinciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Provincia' de la tabla 'empresa' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableempresa.ProvinciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CIF() As String
            Get
                Try 
                    Return CType(Me(Me.tableempresa.CIFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CIF' de la tabla 'empresa' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableempresa.CIFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Telefono() As String
            Get
                Try 
                    Return CType(Me(Me.tableempresa.TelefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Telefono' de la tabla 'empresa' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableempresa.TelefonoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableempresa.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Fax' de la tabla 'empresa' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableempresa.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Logo() As String
            Get
                Try 
                    Return CType(Me(Me.tableempresa.LogoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Logo' de la tabla 'empresa' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableempresa.LogoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded getter for the binary column. A DBNull value cannot be cast to Byte(), so it is
        ''' rethrown as StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Imagen() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableempresa.ImagenColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Imagen' de la tabla 'empresa' es DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the given Byte array through the indexer, which raises the row events.
                Me(Me.tableempresa.ImagenColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Null test for Nombre, to call before the String getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tableempresa.NombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreNull()
            Me(Me.tableempresa.NombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDireccionNull() As Boolean
            Return Me.IsNull(Me.tableempresa.DireccionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDireccionNull()
            Me(Me.tableempresa.DireccionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocalidadNull() As Boolean
            Return Me.IsNull(Me.tableempresa.LocalidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocalidadNull()
            Me(Me.tableempresa.LocalidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the column named with a space.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCod_PostalNull() As Boolean
            Return Me.IsNull(Me.tableempresa.Cod_PostalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCod_PostalNull()
            Me(Me.tableempresa.Cod_PostalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProvinciaNull() As Boolean
            Return Me.IsNull(Me.tableempresa.ProvinciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProvinciaNull()
            Me(Me.tableempresa.ProvinciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCIFNull() As Boolean
            Return Me.IsNull(Me.tableempresa.CIFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCIFNull()
            Me(Me.tableempresa.CIFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelefonoNull() As Boolean
            Return Me.IsNull(Me.tableempresa.TelefonoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelefonoNull()
            Me(Me.tableempresa.TelefonoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxNull() As Boolean
            Return Me.IsNull(Me.tableempresa.FaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxNull()
            Me(Me.tableempresa.FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogoNull() As Boolean
            Return Me.IsNull(Me.tableempresa.LogoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogoNull()
            Me(Me.tableempresa.LogoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for Imagen. Use it before reading the Byte() getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImagenNull() As Boolean
            Return Me.IsNull(Me.tableempresa.ImagenColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in Imagen.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImagenNull()
            Me(Me.tableempresa.ImagenColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class clienteRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning cliente table, cast once and used for all column access.
        ''' </summary>
        Private tablecliente As clienteDataTable
        
        ''' <summary>
        ''' Cliente rows come only from the table's NewRowFromBuilder, so the cast holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecliente = CType(Me.Table,clienteDataTable)
        End Sub
        
        ''' <summary>
        ''' Guarded String getter for CliLoc, which rethrows a DBNull conversion failure as
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CliLoc() As String
            Get
                Try 
                    Return CType(Me(Me.tablecliente.CliLocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CliLoc' de la tabla 'cliente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecliente.CliLocColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CliNUm may be null, unlike NumPre and Id in the other tables. That is why this Integer
        ''' getter is guarded and why it has an IsCliNUmNull and SetCliNUmNull pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CliNUm() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecliente.CliNUmColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CliNUm' de la tabla 'cliente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecliente.CliNUmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CliNom() As String
            Get
                Try 
                    Return CType(Me(Me.tablecliente.CliNomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CliNom' de la tabla 'cliente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecliente.CliNomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CliDir() As String
            Get
                Try 
                    Return CType(Me(Me.tablecliente.CliDirColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CliDir' de la tabla 'cliente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecliente.CliDirColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CliTel() As String
            Get
                Try 
                    Return CType(Me(Me.tablecliente.CliTelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CliTel' de la tabla 'cliente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecliente.CliTelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CliNif() As String
            Get
                Try 
                    Return CType(Me(Me.tablecliente.CliNifColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CliNif' de la tabla 'cliente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecliente.CliNifColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CliCpo() As String
            Get
                Try 
                    Return CType(Me(Me.tablecliente.CliCpoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CliCpo' de la tabla 'cliente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecliente.CliCpoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CliFax() As String
            Get
                Try 
                    Return CType(Me(Me.tablecliente.CliFaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CliFax' de la tabla 'cliente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecliente.CliFaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CliPro() As String
            Get
                Try 
                    Return CType(Me(Me.tablecliente.CliProColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CliPro' de la tabla 'cliente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecliente.CliProColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CliEma() As String
            Get
                Try 
                    Return CType(Me(Me.tablecliente.CliEmaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CliEma' de la tabla 'cliente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecliente.CliEmaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Null test for CliLoc. Every cliente column has such a test, because none is declared
        ''' non-null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCliLocNull() As Boolean
            Return Me.IsNull(Me.tablecliente.CliLocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCliLocNull()
            Me(Me.tablecliente.CliLocColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the Integer column CliNUm.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCliNUmNull() As Boolean
            Return Me.IsNull(Me.tablecliente.CliNUmColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in CliNUm, which its column permits.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCliNUmNull()
            Me(Me.tablecliente.CliNUmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCliNomNull() As Boolean
            Return Me.IsNull(Me.tablecliente.CliNomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCliNomNull()
            Me(Me.tablecliente.CliNomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCliDirNull() As Boolean
            Return Me.IsNull(Me.tablecliente.CliDirColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCliDirNull()
            Me(Me.tablecliente.CliDirColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCliTelNull() As Boolean
            Return Me.IsNull(Me.tablecliente.CliTelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCliTelNull()
            Me(Me.tablecliente.CliTelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCliNifNull() As Boolean
            Return Me.IsNull(Me.tablecliente.CliNifColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCliNifNull()
            Me(Me.tablecliente.CliNifColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCliCpoNull() As Boolean
            Return Me.IsNull(Me.tablecliente.CliCpoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCliCpoNull()
            Me(Me.tablecliente.CliCpoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCliFaxNull() As Boolean
            Return Me.IsNull(Me.tablecliente.CliFaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCliFaxNull()
            Me(Me.tablecliente.CliFaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCliProNull() As Boolean
            Return Me.IsNull(Me.tablecliente.CliProColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCliProNull()
            Me(Me.tablecliente.CliProColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCliEmaNull() As Boolean
            Return Me.IsNull(Me.tablecliente.CliEmaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCliEmaNull()
            Me(Me.tablecliente.CliEmaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class presupuestosRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The typed row the event refers to. It is fixed at construction and exposed through Row.
        ''' </summary>
        Private eventRow As presupuestosRow
        
        ''' <summary>
        ''' The DataRowAction copied from the untyped event arguments, for example Add, Change,
        ''' Delete or Commit.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built by the On... overrides of presupuestosDataTable from the base event's row and
        ''' action. Nothing here checks either value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As presupuestosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the row as a presupuestosRow, so handlers need no cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As presupuestosRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the action unchanged from the underlying DataRowChangeEventArgs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class detallepresupuestoRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed row carried by detail-table events.
        ''' </summary>
        Private eventRow As detallepresupuestoRow
        
        ''' <summary>
        ''' The action copied from the untyped detail-table event.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built by the detallepresupuestoDataTable overrides, right after the untyped event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As detallepresupuestoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As detallepresupuestoRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class empresaRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed row carried by empresa events.
        ''' </summary>
        Private eventRow As empresaRow
        
        ''' <summary>
        ''' The action copied from the untyped empresa event.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built by the empresaDataTable overrides, right after the untyped event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As empresaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As empresaRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class clienteRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed row carried by cliente events.
        ''' </summary>
        Private eventRow As clienteRow
        
        ''' <summary>
        ''' The action copied from the untyped cliente event.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built by the clienteDataTable overrides, right after the untyped event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As clienteRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As clienteRow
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
