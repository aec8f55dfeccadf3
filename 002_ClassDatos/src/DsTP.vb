' Holds two related tables in memory, ticketpred and productos, linked by a relation from
' ticketpred.id to productos.deftck, together with typed row classes, row-change event arguments
' and delegates for working with them. The outer DsTP class builds the fixed schema in InitClass
' and caches its tables and relation in private fields. InitVars re-reads those fields by name
' whenever tables or relations are removed, cloned or read back from serialized data. Each table
' caches its own columns the same way, and each row reads and writes its values through those
' cached columns. Serialization paths embed the schema by default and rebuild the typed tables by
' name when reading it back.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsTP"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class DsTP
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Typed reference to the ticketpred table in MyBase.Tables. InitClass sets it on construction
    ''' and InitVars refreshes it by name, so after InitVars it is Nothing if no table of that name
    ''' is present.
    ''' </summary>
    Private tableticketpred As ticketpredDataTable
    
    ''' <summary>
    ''' Typed reference to the productos table, kept in step with MyBase.Tables in the same way as
    ''' the ticketpred field.
    ''' </summary>
    Private tableproductos As productosDataTable
    
    ''' <summary>
    ''' The ticketpred_productos relation, which links parent ticketpred.id to child
    ''' productos.deftck. It is re-read by name in InitVars, so it may become Nothing if the
    ''' relation is absent.
    ''' </summary>
    Private relationticketpred_productos As Global.System.Data.DataRelation
    
    ''' <summary>
    ''' Backing value for SchemaSerializationMode. It starts as IncludeSchema, which makes the
    ''' deserialization constructor and ReadXmlSerializable rebuild the typed tables from an
    ''' embedded schema, and Clone copies it to the new instance.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds the fixed schema inside BeginInit/EndInit. It then subscribes SchemaChanged to both
    ''' the table and the relation collections, so that removing either one re-caches the typed
    ''' fields; adding to them does not.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One handler instance serves both collections, since SchemaChanged only checks the action
        ' and ignores the sender.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Deserialization constructor; passing False to the base constructor leaves schema
    ''' construction to this code. Binary data takes the short path and only re-binds the set-level
    ''' fields. Otherwise the schema text stored under "XmlSchema" is read back, either into typed
    ''' tables by name or straight into this set, and the rows are loaded afterwards by
    ''' GetSerializationData.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' IsBinarySerialized inspects the serialization info to tell whether the set was written
        ' in binary remoting format rather than as XML text.
        If (Me.IsBinarySerialized(info, context) = true) Then
            ' False skips the per-table InitVars calls; each typed table's own deserialization
            ' constructor calls InitVars on its columns.
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' Returning here skips both the schema reading and the GetSerializationData call
            ' below.
            Return
        End If
        ' The schema arrives as a single XSD string, which is parsed through a StringReader
        ' wrapped in an XmlTextReader.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema the schema is first loaded into a plain DataSet. Only tables named
        ' ticketpred and productos are recreated as typed classes; the Merge below brings in any
        ' other table in the schema as an ordinary DataTable.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' Each typed table is created through its copy constructor, which takes only the name
            ' and table-level settings; the Merge below supplies its columns.
            If (Not (ds.Tables("ticketpred")) Is Nothing) Then
                MyBase.Tables.Add(New ticketpredDataTable(ds.Tables("ticketpred")))
            End If
            If (Not (ds.Tables("productos")) Is Nothing) Then
                MyBase.Tables.Add(New productosDataTable(ds.Tables("productos")))
            End If
            ' Set-level name, prefix, namespace, locale, case rule and constraint setting are
            ' copied from the parsed schema before the Merge brings in columns and relations.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets the Merge add the columns, constraints and relations
            ' that the freshly created typed tables lack; False is the preserveChanges flag.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Re-binds the cached table, column and relation fields now that the merged schema
            ' exists.
            Me.InitVars
        Else
            ' Without IncludeSchema the schema string is applied directly to this instance.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Loads the serialized rows into the schema built above, whichever branch produced it.
        Me.GetSerializationData(info, context)
        ' Handlers are attached only after the schema and data are in place.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Returns the cached field, not a fresh lookup. After the table is removed, SchemaChanged has
    ''' run InitVars, so this returns Nothing.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ticketpred() As ticketpredDataTable
        Get
            Return Me.tableticketpred
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property productos() As productosDataTable
        Get
            Return Me.tableproductos
        End Get
    End Property
    
    ''' <summary>
    ''' Kept in this class's own field; InitClass sets it to IncludeSchema and Clone copies it
    ''' across.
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
    ''' Shadows the base collections only to hide them from designer serialization; both return the
    ''' base collection unchanged.
    ''' </summary>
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
    
    ''' <summary>
    ''' Override the base DataSet calls to set up a derived instance. It reruns InitClass, so the
    ''' instance gets both tables and the relation with the same column definitions as a new DsTP.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Clones the schema through the base class, then re-reads the typed fields by name from the
    ''' clone's own Tables and Relations and copies the serialization mode.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The CType succeeds because the base clone is created as the same derived type as the
        ' source.
        Dim cln As DsTP = CType(MyBase.Clone,DsTP)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Both return False, so design-time serialization does not write the Tables and Relations
    ''' collections; constructing a DsTP builds them through InitClass instead.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reads XML written for this type. With an embedded schema it clears this set, parses
    ''' everything into a plain DataSet, wraps the two known tables as typed tables and merges the
    ''' rest, mirroring the deserialization constructor. Otherwise it reads the XML into the
    ''' existing schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset empties the tables and relations first; without it, the typed tables added
            ' below would clash by name with those InitClass created, and Tables.Add rejects
            ' duplicate names.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' Unlike the constructor, this reads schema and data together from the reader, so the
            ' Merge below also brings in the rows.
            ds.ReadXml(reader)
            If (Not (ds.Tables("ticketpred")) Is Nothing) Then
                MyBase.Tables.Add(New ticketpredDataTable(ds.Tables("ticketpred")))
            End If
            If (Not (ds.Tables("productos")) Is Nothing) Then
                MyBase.Tables.Add(New productosDataTable(ds.Tables("productos")))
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
            ' Reading into the existing schema keeps the typed tables. InitVars then re-reads the
            ' cached fields by name from whatever ReadXml left in the collections.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Returns the set's schema as an XmlSchema object. It writes the XSD into a memory stream,
    ''' rewinds the stream to position 0 and parses it back. Without the rewind, the reader would
    ''' start at the end of the written data and find nothing to read.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' The parameterless form re-caches the tables, each table's columns and the relation.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Re-reads the typed fields by name from the current collections. A missing table or relation
    ''' leaves its field Nothing. A table present under the right name but not of the typed class
    ''' makes the CType throw InvalidCastException. initTable controls whether each table also
    ''' re-caches its column fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableticketpred = CType(MyBase.Tables("ticketpred"),ticketpredDataTable)
        ' The table-level InitVars calls are guarded because a table missing from the set leaves
        ' its field Nothing.
        If (initTable = true) Then
            If (Not (Me.tableticketpred) Is Nothing) Then
                Me.tableticketpred.InitVars
            End If
        End If
        Me.tableproductos = CType(MyBase.Tables("productos"),productosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableproductos) Is Nothing) Then
                Me.tableproductos.InitVars
            End If
        End If
        ' Relations(name) returns Nothing when the relation is absent, for example after reading a
        ' schema that does not define it.
        Me.relationticketpred_productos = Me.Relations("ticketpred_productos")
    End Sub
    
    ''' <summary>
    ''' Builds the fixed schema: the set name, namespace and constraint enforcement, then the two
    ''' typed tables, then the relation. The tables must be added before the relation, because
    ''' Relations.Add requires both columns to belong to tables in this set.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DsTP"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsTP.xsd"
        ' With EnforceConstraints on, the unique primary keys on ticketpred.id and productos.Id
        ' are checked on every change.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableticketpred = New ticketpredDataTable()
        MyBase.Tables.Add(Me.tableticketpred)
        Me.tableproductos = New productosDataTable()
        MyBase.Tables.Add(Me.tableproductos)
        ' The final False means no unique or foreign-key constraint is created for the relation. A
        ' productos row may therefore hold a deftck value with no matching ticketpred.id, while
        ' the relation still drives GetChildRows and GetParentRow.
        Me.relationticketpred_productos = New Global.System.Data.DataRelation("ticketpred_productos", New Global.System.Data.DataColumn() {Me.tableticketpred.idColumn}, New Global.System.Data.DataColumn() {Me.tableproductos.deftckColumn}, false)
        Me.Relations.Add(Me.relationticketpred_productos)
    End Sub
    
    ''' <summary>
    ''' Both return False to keep the typed table properties out of design-time serialization,
    ''' matching ShouldSerializeTables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeticketpred() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeproductos() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Only a Remove on the table or relation collection re-caches the fields; Add and Refresh are
    ''' ignored. Code that adds a table or relation of a known name must call InitVars itself for
    ''' the typed accessors to see it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named in the class's XmlSchemaProvider attribute. It returns a complex type
    ''' holding a single wildcard in the set's namespace. It also adds the set's XSD to xs, unless
    ''' an identical schema for the same target namespace is already there.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DsTP = New DsTP()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' The wildcard admits any element from the set's namespace; the actual structure comes
        ' from the XSD added to xs.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        ' A new DsTP instance is built only to produce the schema that is compared and added.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Duplicate check: each schema already in xs under the same target namespace is written to
        ' s2 and compared with this set's schema in s1.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' SetLength(0) clears s2, so each candidate schema is written into an empty
                    ' stream.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Lengths are compared first, and a candidate of a different length is skipped
                    ' without reading any bytes. For example, 1200 bytes against 1180 goes
                    ' straight to the next candidate.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Walks both streams byte by byte while the bytes agree; the walk ends
                        ' when s1 reaches its end.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 counts as a match, so the type is returned
                        ' without adding a second copy of the schema.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The streams are closed in Finally, which also runs on the early Return.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when no candidate matched or xs held nothing under this namespace, so this set's
        ' schema is added to xs.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Delegates for the typed row events. Handlers receive the raising table as sender and a typed
    ''' argument that carries the row and the action.
    ''' </summary>
    Public Delegate Sub ticketpredRowChangeEventHandler(ByVal sender As Object, ByVal e As ticketpredRowChangeEvent)
    
    Public Delegate Sub productosRowChangeEventHandler(ByVal sender As Object, ByVal e As productosRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ticketpredDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column fields for the ticketpred table. InitClass sets them when the table is built, and
        ''' InitVars re-reads them by name after cloning, merging or deserialization.
        ''' </summary>
        Private columnid As Global.System.Data.DataColumn
        
        Private columnnombre As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds a ticketpred table with its two columns and key; the table name is set before
        ''' InitClass runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ticketpred"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copy constructor used while reading schemas. It takes the name and table-level settings
        ''' from a table of a plain DataSet, but no columns or rows. table.DataSet must not be
        ''' Nothing, because each comparison reads it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Each setting is copied only where the source table differs from its DataSet. For
            ' example, a table with CaseSensitive True inside a set with False gets True here,
            ' while a table that matches its set keeps the new table's default.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names rather than as objects.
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
        ''' Deserialization constructor: the base restores the columns and rows, then InitVars binds
        ''' the column fields to them by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnombre
            End Get
        End Property
        
        ''' <summary>
        ''' Rows.Count also counts rows marked Deleted whose deletion has not yet been accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Typed indexer over Rows. An index outside 0 to Count - 1 throws from the Rows
        ''' collection. The cast holds because NewRowFromBuilder creates each row as a
        ''' ticketpredRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ticketpredRow
            Get
                Return CType(Me.Rows(index),ticketpredRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of RowChanging, RowChanged, RowDeleting and RowDeleted, raised by the
        ''' On... overrides below after the untyped events.
        ''' </summary>
        Public Event ticketpredRowChanging As ticketpredRowChangeEventHandler
        
        Public Event ticketpredRowChanged As ticketpredRowChangeEventHandler
        
        Public Event ticketpredRowDeleting As ticketpredRowChangeEventHandler
        
        Public Event ticketpredRowDeleted As ticketpredRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row built with NewticketpredRow; Rows.Add rejects a row that already belongs to
        ''' another table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddticketpredRow(ByVal row As ticketpredRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row from a name. Nothing in position 0 leaves id to AutoIncrement:
        ''' with the default seed 0 and step 1, the first two rows added to an empty table get id 0
        ''' and 1. A name longer than 100 characters is rejected by the column's MaxLength.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddticketpredRow(ByVal nombre As String) As ticketpredRow
            Dim rowticketpredRow As ticketpredRow = CType(Me.NewRow,ticketpredRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, nombre}
            rowticketpredRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowticketpredRow)
            Return rowticketpredRow
        End Function
        
        ''' <summary>
        ''' Searches by primary key, which is the id column set up in InitClass; returns Nothing
        ''' when no row has that id.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid(ByVal id As Integer) As ticketpredRow
            Return CType(Me.Rows.Find(New Object() {id}),ticketpredRow)
        End Function
        
        ''' <summary>
        ''' Enumerates Rows, so For Each over the table yields DataRow items that can be cast to
        ''' ticketpredRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' After the base clone copies the schema, InitVars re-reads the column fields by name from
        ''' the clone's own Columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ticketpredDataTable = CType(MyBase.Clone,ticketpredDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Gives the base class a typed, fully built instance whenever it needs a new table of this
        ''' type, for example in Clone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ticketpredDataTable()
        End Function
        
        ''' <summary>
        ''' A column lookup by name returns Nothing for a missing column, which leaves that field
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnnombre = MyBase.Columns("nombre")
        End Sub
        
        ''' <summary>
        ''' Defines id as an auto-incrementing, non-null, unique Integer and nombre as a String of
        ''' at most 100 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnnombre = New Global.System.Data.DataColumn("nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnombre)
            ' True makes Constraint1 the primary key that FindByid and Rows.Find rely on; a second
            ' row with an existing id is rejected while EnforceConstraints is on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            ' When a row is added without an id, AutoIncrement supplies one, starting at the
            ' column's seed and advancing by its step.
            Me.columnid.AutoIncrement = true
            Me.columnid.AllowDBNull = false
            Me.columnid.Unique = true
            ' nombre allows DBNull, and assigning a string over 100 characters throws.
            Me.columnnombre.MaxLength = 100
        End Sub
        
        ''' <summary>
        ''' New rows are returned detached; they join the table only through AddticketpredRow or
        ''' Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewticketpredRow() As ticketpredRow
            Return CType(Me.NewRow,ticketpredRow)
        End Function
        
        ''' <summary>
        ''' The base class calls this to create every row, which is what makes each row in this
        ''' table a ticketpredRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ticketpredRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ticketpredRow)
        End Function
        
        ''' <summary>
        ''' Each override calls the base first, which raises the untyped event, and then raises the
        ''' typed event with the row cast to ticketpredRow and the same action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ticketpredRowChanged(Me, New ticketpredRowChangeEvent(CType(e.Row,ticketpredRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ticketpredRowChanging(Me, New ticketpredRowChangeEvent(CType(e.Row,ticketpredRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ticketpredRowDeleted(Me, New ticketpredRowChangeEvent(CType(e.Row,ticketpredRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ticketpredRowDeleting(Me, New ticketpredRowChangeEvent(CType(e.Row,ticketpredRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once, rather than marking it Deleted as
        ''' row.Delete does.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveticketpredRow(ByVal row As ticketpredRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the table alone. It returns a complex type holding a wildcard for
        ''' any number of XML Schema elements, then one required element from the diffgram
        ''' namespace, plus fixed attributes naming the set's namespace and the table type. The
        ''' set's XSD is then added to xs after the same duplicate check as GetTypedDataSetSchema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsTP = New DsTP()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for an unbounded MaxOccurs, and MinOccurs 0 makes the schema
            ' elements optional.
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
            ' The namespace value comes from a new DsTP instance, which also supplies the XSD
            ' compared below.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ticketpredDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same byte-by-byte duplicate check as GetTypedDataSetSchema: a schema equal to one
            ' already in xs is not added again.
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class productosDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column fields for the sixteen productos columns, in the order InitClass adds them;
        ''' InitVars re-reads them by name.
        ''' </summary>
        Private columnId As Global.System.Data.DataColumn
        
        Private columnCodPro As Global.System.Data.DataColumn
        
        Private columnDesPro As Global.System.Data.DataColumn
        
        Private columnPreCom As Global.System.Data.DataColumn
        
        Private columnPrePro As Global.System.Data.DataColumn
        
        Private columnBenPro As Global.System.Data.DataColumn
        
        Private columnStoPro As Global.System.Data.DataColumn
        
        Private columnFamPro As Global.System.Data.DataColumn
        
        Private columnDtoPro As Global.System.Data.DataColumn
        
        Private columnIvaPro As Global.System.Data.DataColumn
        
        Private columnImgPro As Global.System.Data.DataColumn
        
        Private columnBarPro As Global.System.Data.DataColumn
        
        Private columnOrdPro As Global.System.Data.DataColumn
        
        Private columnPreMed As Global.System.Data.DataColumn
        
        Private columnPreRac As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' deftck is the child side of the ticketpred_productos relation.
        ''' </summary>
        Private columndeftck As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds an empty productos table with its sixteen columns and key; the table name is set
        ''' before InitClass runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "productos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Same copy constructor as in ticketpredDataTable: only the name and the table-level
        ''' settings that differ from the owning set are copied, and table.DataSet must not be
        ''' Nothing.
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
        ''' Deserialization constructor: the base restores the columns and rows, then InitVars binds
        ''' the sixteen column fields by name.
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
        Public ReadOnly Property CodProColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodPro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DesProColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesPro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PreComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreCom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PreProColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrePro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BenProColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBenPro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StoProColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStoPro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FamProColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFamPro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DtoProColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDtoPro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IvaProColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIvaPro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImgProColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImgPro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BarProColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBarPro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OrdProColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrdPro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PreMedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreMed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PreRacColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreRac
            End Get
        End Property
        
        ''' <summary>
        ''' DsTP.InitClass reads this accessor when it builds the relation, so the field must
        ''' already be set by the table's InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property deftckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndeftck
            End Get
        End Property
        
        ''' <summary>
        ''' Rows.Count also counts rows marked Deleted whose deletion has not yet been accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As productosRow
            Get
                Return CType(Me.Rows(index),productosRow)
            End Get
        End Property
        
        Public Event productosRowChanging As productosRowChangeEventHandler
        
        Public Event productosRowChanged As productosRowChangeEventHandler
        
        Public Event productosRowDeleting As productosRowChangeEventHandler
        
        Public Event productosRowDeleted As productosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddproductosRow(ByVal row As productosRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a product row from values plus an optional parent row. The array order
        ''' must match the column order in InitClass: position 0 is Id, left Nothing so
        ''' AutoIncrement supplies it, and position 15 is deftck.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddproductosRow(ByVal CodPro As String, ByVal DesPro As String, ByVal PreCom As Double, ByVal PrePro As Double, ByVal BenPro As Double, ByVal StoPro As Double, ByVal FamPro As String, ByVal DtoPro As Integer, ByVal IvaPro As Integer, ByVal ImgPro As String, ByVal BarPro As String, ByVal OrdPro As Integer, ByVal PreMed As Double, ByVal PreRac As Double, ByVal parentticketpredRowByticketpred_productos As ticketpredRow) As productosRow
            Dim rowproductosRow As productosRow = CType(Me.NewRow,productosRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CodPro, DesPro, PreCom, PrePro, BenPro, StoPro, FamPro, DtoPro, IvaPro, ImgPro, BarPro, OrdPro, PreMed, PreRac, Nothing}
            ' With a parent, deftck takes the parent's first column, its id; for a parent with id
            ' 3 the new row gets deftck 3. With Nothing, deftck stays DBNull and the row has no
            ' parent.
            If (Not (parentticketpredRowByticketpred_productos) Is Nothing) Then
                columnValuesArray(15) = parentticketpredRowByticketpred_productos(0)
            End If
            ' String values longer than their column's MaxLength are rejected when ItemArray is
            ' assigned, before the row is added.
            rowproductosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowproductosRow)
            Return rowproductosRow
        End Function
        
        ''' <summary>
        ''' Searches by the primary key on Id; returns Nothing when no row matches.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindById(ByVal Id As Integer) As productosRow
            Return CType(Me.Rows.Find(New Object() {Id}),productosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As productosDataTable = CType(MyBase.Clone,productosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New productosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnCodPro = MyBase.Columns("CodPro")
            Me.columnDesPro = MyBase.Columns("DesPro")
            Me.columnPreCom = MyBase.Columns("PreCom")
            Me.columnPrePro = MyBase.Columns("PrePro")
            Me.columnBenPro = MyBase.Columns("BenPro")
            Me.columnStoPro = MyBase.Columns("StoPro")
            Me.columnFamPro = MyBase.Columns("FamPro")
            Me.columnDtoPro = MyBase.Columns("DtoPro")
            Me.columnIvaPro = MyBase.Columns("IvaPro")
            Me.columnImgPro = MyBase.Columns("ImgPro")
            Me.columnBarPro = MyBase.Columns("BarPro")
            Me.columnOrdPro = MyBase.Columns("OrdPro")
            Me.columnPreMed = MyBase.Columns("PreMed")
            Me.columnPreRac = MyBase.Columns("PreRac")
            ' deftck must be bound here, because GetproductosRows and the relation accessors read
            ' rows through this column.
            Me.columndeftck = MyBase.Columns("deftck")
        End Sub
        
        ''' <summary>
        ''' Defines the sixteen columns. Only Id carries constraints: auto-increment, non-null,
        ''' unique and primary key. Every other column allows DBNull, which is why its getter guards
        ''' against DBNull and it has Is...Null and Set...Null methods.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnCodPro = New Global.System.Data.DataColumn("CodPro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodPro)
            Me.columnDesPro = New Global.System.Data.DataColumn("DesPro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesPro)
            Me.columnPreCom = New Global.System.Data.DataColumn("PreCom", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreCom)
            Me.columnPrePro = New Global.System.Data.DataColumn("PrePro", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrePro)
            Me.columnBenPro = New Global.System.Data.DataColumn("BenPro", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBenPro)
            Me.columnStoPro = New Global.System.Data.DataColumn("StoPro", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStoPro)
            Me.columnFamPro = New Global.System.Data.DataColumn("FamPro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFamPro)
            Me.columnDtoPro = New Global.System.Data.DataColumn("DtoPro", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDtoPro)
            Me.columnIvaPro = New Global.System.Data.DataColumn("IvaPro", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIvaPro)
            Me.columnImgPro = New Global.System.Data.DataColumn("ImgPro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImgPro)
            Me.columnBarPro = New Global.System.Data.DataColumn("BarPro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBarPro)
            Me.columnOrdPro = New Global.System.Data.DataColumn("OrdPro", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrdPro)
            Me.columnPreMed = New Global.System.Data.DataColumn("PreMed", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreMed)
            Me.columnPreRac = New Global.System.Data.DataColumn("PreRac", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreRac)
            ' deftck is an Integer to match ticketpred.id, because a DataRelation requires both
            ' columns to have the same type.
            Me.columndeftck = New Global.System.Data.DataColumn("deftck", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeftck)
            ' The primary key on Id is what FindById and Rows.Find search.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, true))
            Me.columnId.AutoIncrement = true
            Me.columnId.AllowDBNull = false
            Me.columnId.Unique = true
            ' Only the string columns get a MaxLength: 50 characters for CodPro, FamPro and
            ' BarPro, 100 for DesPro and 250 for ImgPro.
            Me.columnCodPro.MaxLength = 50
            Me.columnDesPro.MaxLength = 100
            Me.columnFamPro.MaxLength = 50
            Me.columnImgPro.MaxLength = 250
            Me.columnBarPro.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewproductosRow() As productosRow
            Return CType(Me.NewRow,productosRow)
        End Function
        
        ''' <summary>
        ''' The base class calls this to create every row, so each row in this table is a
        ''' productosRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New productosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(productosRow)
        End Function
        
        ''' <summary>
        ''' Each override raises the untyped event through the base first, then the typed event with
        ''' the row cast to productosRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent productosRowChanged(Me, New productosRowChangeEvent(CType(e.Row,productosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent productosRowChanging(Me, New productosRowChangeEvent(CType(e.Row,productosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent productosRowDeleted(Me, New productosRowChangeEvent(CType(e.Row,productosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent productosRowDeleting(Me, New productosRowChangeEvent(CType(e.Row,productosRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out at once instead of marking it Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveproductosRow(ByVal row As productosRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same schema provider as ticketpredDataTable.GetTypedTableSchema, except that the
        ''' tableTypeName attribute names productosDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsTP = New DsTP()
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
            attribute2.FixedValue = "productosDataTable"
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
    Partial Public Class ticketpredRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning table is cast once in the constructor. Every property reads through that
        ''' table's cached column fields, so those fields must be bound by InitClass or InitVars
        ''' before row values are read or written.
        ''' </summary>
        Private tableticketpred As ticketpredDataTable
        
        ''' <summary>
        ''' Only the table creates rows, through NewRowFromBuilder; the builder ties the row to that
        ''' table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableticketpred = CType(Me.Table,ticketpredDataTable)
        End Sub
        
        ''' <summary>
        ''' id has no Try block, so a DBNull would surface as a plain InvalidCastException rather
        ''' than StrongTypingException; the column does not allow nulls.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tableticketpred.idColumn),Integer)
            End Get
            Set
                Me(Me.tableticketpred.idColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter turns the InvalidCastException that CType raises on DBNull into a
        ''' StrongTypingException whose message says the column value is DBNull; call IsnombreNull
        ''' first to avoid it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableticketpred.nombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nombre' de la tabla 'ticketpred' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableticketpred.nombreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsnombreNull tests for DBNull, and SetnombreNull stores DBNull directly in the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnombreNull() As Boolean
            Return Me.IsNull(Me.tableticketpred.nombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnombreNull()
            Me(Me.tableticketpred.nombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns the product rows whose deftck equals this row's id. For example, with this row's
        ''' id 3 and products whose deftck values are 3, 3 and 5, it returns the two with 3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetproductosRows() As productosRow()
            ' The relation is looked up by name in ChildRelations on each call, not taken from
            ' DsTP's cached relation field.
            If (Me.Table.ChildRelations("ticketpred_productos") Is Nothing) Then
                ' productosRow(-1) declares an array with upper bound -1, that is, with zero
                ' elements, so callers can loop over the result without a Nothing check.
                Return New productosRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("ticketpred_productos")),productosRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class productosRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning productos table, cast once; every property below reads through its cached
        ''' column fields.
        ''' </summary>
        Private tableproductos As productosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableproductos = CType(Me.Table,productosDataTable)
        End Sub
        
        ''' <summary>
        ''' Id has no Try block; the column does not allow nulls, so a DBNull here would surface as
        ''' a plain InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id() As Integer
            Get
                Return CType(Me(Me.tableproductos.IdColumn),Integer)
            End Get
            Set
                Me(Me.tableproductos.IdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like every other column property in this row except Id, the getter wraps CType in a Try
        ''' that turns DBNull into StrongTypingException; check IsCodProNull first when the value
        ''' may be missing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodPro() As String
            Get
                Try 
                    Return CType(Me(Me.tableproductos.CodProColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodPro' de la tabla 'productos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductos.CodProColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DesPro() As String
            Get
                Try 
                    Return CType(Me(Me.tableproductos.DesProColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DesPro' de la tabla 'productos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductos.DesProColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' For Double and Integer columns the same guard applies: a null PreCom does not read as 0
        ''' but throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PreCom() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproductos.PreComColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PreCom' de la tabla 'productos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductos.PreComColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrePro() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproductos.PreProColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PrePro' de la tabla 'productos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductos.PreProColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BenPro() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproductos.BenProColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BenPro' de la tabla 'productos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductos.BenProColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StoPro() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproductos.StoProColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'StoPro' de la tabla 'productos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductos.StoProColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FamPro() As String
            Get
                Try 
                    Return CType(Me(Me.tableproductos.FamProColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FamPro' de la tabla 'productos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductos.FamProColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DtoPro() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproductos.DtoProColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DtoPro' de la tabla 'productos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductos.DtoProColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IvaPro() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproductos.IvaProColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IvaPro' de la tabla 'productos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductos.IvaProColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImgPro() As String
            Get
                Try 
                    Return CType(Me(Me.tableproductos.ImgProColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImgPro' de la tabla 'productos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductos.ImgProColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BarPro() As String
            Get
                Try 
                    Return CType(Me(Me.tableproductos.BarProColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BarPro' de la tabla 'productos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductos.BarProColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrdPro() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproductos.OrdProColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'OrdPro' de la tabla 'productos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductos.OrdProColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PreMed() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproductos.PreMedColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PreMed' de la tabla 'productos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductos.PreMedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PreRac() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproductos.PreRacColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PreRac' de la tabla 'productos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductos.PreRacColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' deftck holds the parent's id. Writing it directly re-links the row to another ticketpred
        ''' row, and because the relation carries no constraint, any integer is accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property deftck() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproductos.deftckColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'deftck' de la tabla 'productos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductos.deftckColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the relation from this product to its ticketpred parent. The getter returns
        ''' Nothing when deftck is DBNull or matches no id. The setter copies the parent's id into
        ''' deftck, and setting Nothing clears deftck.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ticketpredRow() As ticketpredRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ticketpred_productos")),ticketpredRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("ticketpred_productos"))
            End Set
        End Property
        
        ''' <summary>
        ''' Each Is...Null and Set...Null pair tests for or stores DBNull in its column, for use
        ''' before reading a guarded property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodProNull() As Boolean
            Return Me.IsNull(Me.tableproductos.CodProColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodProNull()
            Me(Me.tableproductos.CodProColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDesProNull() As Boolean
            Return Me.IsNull(Me.tableproductos.DesProColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDesProNull()
            Me(Me.tableproductos.DesProColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPreComNull() As Boolean
            Return Me.IsNull(Me.tableproductos.PreComColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPreComNull()
            Me(Me.tableproductos.PreComColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPreProNull() As Boolean
            Return Me.IsNull(Me.tableproductos.PreProColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPreProNull()
            Me(Me.tableproductos.PreProColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBenProNull() As Boolean
            Return Me.IsNull(Me.tableproductos.BenProColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBenProNull()
            Me(Me.tableproductos.BenProColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStoProNull() As Boolean
            Return Me.IsNull(Me.tableproductos.StoProColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStoProNull()
            Me(Me.tableproductos.StoProColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFamProNull() As Boolean
            Return Me.IsNull(Me.tableproductos.FamProColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFamProNull()
            Me(Me.tableproductos.FamProColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDtoProNull() As Boolean
            Return Me.IsNull(Me.tableproductos.DtoProColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDtoProNull()
            Me(Me.tableproductos.DtoProColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIvaProNull() As Boolean
            Return Me.IsNull(Me.tableproductos.IvaProColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIvaProNull()
            Me(Me.tableproductos.IvaProColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImgProNull() As Boolean
            Return Me.IsNull(Me.tableproductos.ImgProColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImgProNull()
            Me(Me.tableproductos.ImgProColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBarProNull() As Boolean
            Return Me.IsNull(Me.tableproductos.BarProColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBarProNull()
            Me(Me.tableproductos.BarProColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrdProNull() As Boolean
            Return Me.IsNull(Me.tableproductos.OrdProColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrdProNull()
            Me(Me.tableproductos.OrdProColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPreMedNull() As Boolean
            Return Me.IsNull(Me.tableproductos.PreMedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPreMedNull()
            Me(Me.tableproductos.PreMedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPreRacNull() As Boolean
            Return Me.IsNull(Me.tableproductos.PreRacColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPreRacNull()
            Me(Me.tableproductos.PreRacColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A DBNull deftck means the product is linked to no ticketpred row, so its ticketpredRow
        ''' property returns Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdeftckNull() As Boolean
            Return Me.IsNull(Me.tableproductos.deftckColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdeftckNull()
            Me(Me.tableproductos.deftckColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ticketpredRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row and action are captured at construction and exposed read-only.
        ''' </summary>
        Private eventRow As ticketpredRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The tables pass e.Row, cast to ticketpredRow, and e.Action unchanged from the base row
        ''' event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ticketpredRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ticketpredRow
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
    Public Class productosRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row and action are captured at construction and exposed read-only; the productos table
        ''' passes e.Row, cast to productosRow, and e.Action unchanged.
        ''' </summary>
        Private eventRow As productosRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As productosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As productosRow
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
