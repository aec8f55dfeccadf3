' Typed ADO.NET table and row classes for a dataset of ticket product lines, built on DataSet,
' DataTable and DataRow. productosticket30DataTable creates ten typed columns in a fixed order,
' keys rows by an auto-incrementing Id, and re-raises the base row events as typed events; its
' field-based Addproductosticket30Row overload depends on that column order. A new table builds
' its columns in InitClass, while deserialized and cloned tables point their cached column fields
' at existing columns by name through InitVars. The row accessors go through the owning table's
' column properties and turn DBNull cast failures into StrongTypingException, with Is…Null and
' Set…Null helpers for null checks. Each GetTypedTableSchema returns an XML schema type for its
' table and adds the dataset's schema to the caller's schema set only when no byte-identical
' schema for that namespace is already there.
Option Strict Off
Option Explicit On

Partial Public Class DsProductosTicket2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class productosticket29DataTable
        Inherits Global.System.Data.DataTable
        
        ''' <summary>
        ''' Builds the XML schema type for productosticket29DataTable as a sequence of two
        ''' wildcards, tagged with the dataset namespace and the table type name. It also makes sure
        ''' the dataset schema is present in xs. The same type object is returned whether the schema
        ''' was added or found, so the caller gets the same result on repeated calls. Only the
        ''' register-or-skip step touches xs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProductosTicket2 = New DsProductosTicket2()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' First wildcard: zero to unbounded elements from the XSD namespace, processed laxly,
            ' so an inline schema may come before the data or be left out.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Second wildcard: MinOccurs 1 with the default MaxOccurs of 1, so exactly one
            ' diffgram element must follow and carry the row data.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed attribute values bind the type to this dataset's namespace and name the table
            ' class, so a reader can tell which typed table the XML belongs to.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "productosticket29DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The full dataset schema is fetched once and used both for the duplicate check and
            ' for the final xs.Add.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The byte comparison runs only when xs already holds at least one schema for the same
            ' target namespace; otherwise the schema is added straight away.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' Our schema is serialized once into s1. Each candidate already in xs is
                    ' serialized into s2 in turn and compared with it.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write drops the previous candidate's bytes, so
                        ' the length check below compares only the current candidate.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is checked first because streams of different lengths
                        ' cannot match, which skips the byte loop for most non-matching
                        ' candidates.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream per step and stops at the end of s1
                            ' or at the first pair that differs. Example: for 3-byte streams that
                            ' differ at index 1, byte 0 matches (Position 1), byte 1 differs
                            ' (Position 2), and the loop exits with 2 ≠ 3.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, so the dataset schema is
                            ' not added a second time and the type is returned at once.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block runs even on the early Return inside the Try, so both
                    ' memory streams are closed on every exit path, including exceptions thrown
                    ' while writing a schema.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no candidate matched. A differing schema
            ' for the same namespace therefore ends up next to the existing one in xs.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class productosticket30DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column objects behind the public …Column properties and the row accessors.
        ''' InitClass fills them when it creates the columns, and InitVars fills them when the
        ''' columns already exist. Until one of the two runs, they are Nothing.
        ''' </summary>
        Private columnId As Global.System.Data.DataColumn
        
        Private columnPtkNum As Global.System.Data.DataColumn
        
        Private columnPtkCaj As Global.System.Data.DataColumn
        
        Private columnPtkPro As Global.System.Data.DataColumn
        
        Private columnPtkCan As Global.System.Data.DataColumn
        
        Private columnPtkPre As Global.System.Data.DataColumn
        
        Private columnPtkDto As Global.System.Data.DataColumn
        
        Private columnPtkDes As Global.System.Data.DataColumn
        
        Private columnPtkIva As Global.System.Data.DataColumn
        
        Private columnImporte As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets the table name first, then creates all columns and constraints between BeginInit
        ''' and EndInit, so the schema is applied as one initialization step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "productosticket30"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from another table but creates no columns, so the column
        ''' fields stay Nothing until InitVars runs. Case sensitivity, locale and namespace are
        ''' copied only when they differ from the source's dataset, so inherited values stay
        ''' inherited. table.DataSet must not be Nothing, or the comparisons throw
        ''' NullReferenceException.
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
        ''' Deserialization path: the base constructor restores the columns from info, so InitVars
        ''' only has to look them up by name instead of creating them again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each …Column property returns its cached field unchanged. Row accessors and callers rely
        ''' on these to index rows without string lookups.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PtkNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPtkNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PtkCajColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPtkCaj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PtkProColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPtkPro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PtkCanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPtkCan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PtkPreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPtkPre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PtkDtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPtkDto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PtkDesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPtkDes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PtkIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPtkIva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte
            End Get
        End Property
        
        ''' <summary>
        ''' Hidden from property grids, and always equal to Rows.Count, deleted-but-unaccepted rows
        ''' included.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the base row to the typed row. That works because NewRowFromBuilder makes every
        ''' row of this table a productosticket30Row. An out-of-range index throws from Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As productosticket30Row
            Get
                Return CType(Me.Rows(index),productosticket30Row)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base row events. The On… overrides below raise them after the
        ''' base handlers have run.
        ''' </summary>
        Public Event productosticket30RowChanging As productosticket30RowChangeEventHandler
        
        Public Event productosticket30RowChanged As productosticket30RowChangeEventHandler
        
        Public Event productosticket30RowDeleting As productosticket30RowChangeEventHandler
        
        Public Event productosticket30RowDeleted As productosticket30RowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row built elsewhere, normally from Newproductosticket30Row. DataRowCollection.Add
        ''' rejects a row that belongs to another table or is already added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addproductosticket30Row(ByVal row As productosticket30Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates a row, fills it from an array whose slot order must match the column order set
        ''' in InitClass, and adds it. Slot 0 is Nothing, and ItemArray skips Nothing entries, so Id
        ''' keeps the value AutoIncrement gave it in NewRow. Example: the first call on an empty
        ''' table gets Id 0 with the default seed 0 and step 1, and the next call gets Id 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addproductosticket30Row(ByVal PtkNum As Integer, ByVal PtkCaj As Integer, ByVal PtkPro As String, ByVal PtkCan As Integer, ByVal PtkPre As Double, ByVal PtkDto As Double, ByVal PtkDes As String, ByVal PtkIva As Double, ByVal Importe As Double) As productosticket30Row
            Dim rowproductosticket30Row As productosticket30Row = CType(Me.NewRow,productosticket30Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, PtkNum, PtkCaj, PtkPro, PtkCan, PtkPre, PtkDto, PtkDes, PtkIva, Importe}
            rowproductosticket30Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowproductosticket30Row)
            Return rowproductosticket30Row
        End Function
        
        ''' <summary>
        ''' Rows.Find needs a primary key, which Constraint1 on Id gives. It returns Nothing when no
        ''' row has that Id.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindById(ByVal Id As Integer) As productosticket30Row
            Return CType(Me.Rows.Find(New Object() {Id}),productosticket30Row)
        End Function
        
        ''' <summary>
        ''' Lets For Each run over the table directly. Items come from Rows and are typed DataRow
        ''' instances that need a cast to productosticket30Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into an instance made by CreateInstance. InitVars then
        ''' points the cached fields at the clone's own columns by name, so the clone's …Column
        ''' properties do not return this table's columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As productosticket30DataTable = CType(MyBase.Clone,productosticket30DataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Used by base operations such as Clone so that copies are productosticket30DataTable and
        ''' not a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New productosticket30DataTable
        End Function
        
        ''' <summary>
        ''' Looks up each column by name. The DataColumnCollection name indexer returns Nothing for
        ''' a missing name, so a renamed or absent column leaves its field Nothing instead of
        ''' throwing here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnPtkNum = MyBase.Columns("PtkNum")
            Me.columnPtkCaj = MyBase.Columns("PtkCaj")
            Me.columnPtkPro = MyBase.Columns("PtkPro")
            Me.columnPtkCan = MyBase.Columns("PtkCan")
            Me.columnPtkPre = MyBase.Columns("PtkPre")
            Me.columnPtkDto = MyBase.Columns("PtkDto")
            Me.columnPtkDes = MyBase.Columns("PtkDes")
            Me.columnPtkIva = MyBase.Columns("PtkIva")
            Me.columnImporte = MyBase.Columns("Importe")
        End Sub
        
        ''' <summary>
        ''' Column ordinals follow the Add order: Id 0, PtkNum 1, PtkCaj 2, PtkPro 3, PtkCan 4,
        ''' PtkPre 5, PtkDto 6, PtkDes 7, PtkIva 8, Importe 9. The array in Addproductosticket30Row
        ''' depends on this order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnPtkNum = New Global.System.Data.DataColumn("PtkNum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPtkNum)
            Me.columnPtkCaj = New Global.System.Data.DataColumn("PtkCaj", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPtkCaj)
            Me.columnPtkPro = New Global.System.Data.DataColumn("PtkPro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPtkPro)
            Me.columnPtkCan = New Global.System.Data.DataColumn("PtkCan", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPtkCan)
            Me.columnPtkPre = New Global.System.Data.DataColumn("PtkPre", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPtkPre)
            Me.columnPtkDto = New Global.System.Data.DataColumn("PtkDto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPtkDto)
            Me.columnPtkDes = New Global.System.Data.DataColumn("PtkDes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPtkDes)
            Me.columnPtkIva = New Global.System.Data.DataColumn("PtkIva", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPtkIva)
            Me.columnImporte = New Global.System.Data.DataColumn("Importe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte)
            ' The final True makes Constraint1 the table's primary key on Id, which FindById and
            ' Rows.Find require.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, true))
            ' Id is generated, required and unique, so callers leave it unset on new rows.
            Me.columnId.AutoIncrement = true
            Me.columnId.AllowDBNull = false
            Me.columnId.Unique = true
            ' Assigning a longer string to PtkPro (over 50) or PtkDes (over 100) makes DataColumn
            ' throw ArgumentException.
            Me.columnPtkPro.MaxLength = 50
            Me.columnPtkDes.MaxLength = 100
            ' Importe is flagged ReadOnly, and DataColumn checks that flag when row values are
            ' edited.
            Me.columnImporte.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row with column defaults and the next auto-increment Id. It
        ''' stays out of the table until passed to Addproductosticket30Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newproductosticket30Row() As productosticket30Row
            Return CType(Me.NewRow,productosticket30Row)
        End Function
        
        ''' <summary>
        ''' Called by NewRow. Returning the typed row here is what makes the casts in Item, NewRow
        ''' callers and the event handlers valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New productosticket30Row(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row type it creates, so that matches the type
        ''' NewRowFromBuilder returns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(productosticket30Row)
        End Function
        
        ''' <summary>
        ''' Base handlers run first. Checking for subscribers before RaiseEvent avoids building the
        ''' typed event args when nobody listens.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.productosticket30RowChangedEvent) Is Nothing) Then
                RaiseEvent productosticket30RowChanged(Me, New productosticket30RowChangeEvent(CType(e.Row,productosticket30Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a row change is committed. The same order and subscriber check apply as in
        ''' OnRowChanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.productosticket30RowChangingEvent) Is Nothing) Then
                RaiseEvent productosticket30RowChanging(Me, New productosticket30RowChangeEvent(CType(e.Row,productosticket30Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after a row is deleted. The typed args wrap the same row object, whose state is
        ''' Deleted by now.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.productosticket30RowDeletedEvent) Is Nothing) Then
                RaiseEvent productosticket30RowDeleted(Me, New productosticket30RowChangeEvent(CType(e.Row,productosticket30Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a deletion takes effect. The same base-first order and subscriber check
        ''' apply.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.productosticket30RowDeletingEvent) Is Nothing) Then
                RaiseEvent productosticket30RowDeleting(Me, New productosticket30RowChangeEvent(CType(e.Row,productosticket30Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' DataRowCollection.Remove takes the row out at once, like Delete followed by
        ''' AcceptChanges, so no Deleted state is left to be sent to a data source.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removeproductosticket30Row(ByVal row As productosticket30Row)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Named by the XmlSchemaProvider attribute on this class, so XML serialization calls it to
        ''' get this table's schema type. It registers the dataset schema in xs unless a
        ''' byte-identical schema for the namespace is already there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProductosTicket2 = New DsProductosTicket2()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Optional, repeatable inline-schema wildcard in the XSD namespace, processed laxly.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Exactly one diffgram element is required after the optional schema.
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
            ' The fixed table type name lets the schema type be mapped back to
            ' productosticket30DataTable.
            attribute2.FixedValue = "productosticket30DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Duplicate check runs only if xs already has schemas under the dataset's target
            ' namespace.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' s1 holds our serialized schema for the whole loop. s2 is rewritten for each
                    ' candidate.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clearing s2 keeps bytes from an earlier, longer candidate out of this
                        ' comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams one byte at a time until the end of s1 or
                            ' until a pair differs. Example: 4-byte streams differing at index 2
                            ' leave Position 3, which is not 4, so there is no match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Ending at the end of s1 is taken as an identical schema, so xs is
                            ' left unchanged.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on the early Return as well as on normal exit or an exception,
                    ' releasing both memory streams.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' No identical schema was found, so the dataset schema is added and the same type is
            ' returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class productosticketRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Caches the owning table cast to productosticketDataTable so every accessor can reach its
        ''' column objects. A row built for a table of another type fails this cast with
        ''' InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableproductosticket = CType(Me.Table,productosticketDataTable)
        End Sub
        
        ''' <summary>
        ''' Unlike the other accessors, Id does not wrap its cast. A DBNull Id surfaces as a plain
        ''' InvalidCastException, not as StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id() As Integer
            Get
                Return CType(Me(Me.tableproductosticket.IdColumn),Integer)
            End Get
            Set
                Me(Me.tableproductosticket.IdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading a DBNull cell makes CType throw InvalidCastException, which is rethrown as
        ''' StrongTypingException with a message naming the column and table. Callers should test
        ''' IsPtkNumNull first. The setter writes through the DataRow indexer, so column type and
        ''' constraint checks apply.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkNum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket.PtkNumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkNum' de la tabla 'productosticket' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket.PtkNumColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern: a DBNull cell turns into StrongTypingException on read, so check
        ''' IsPtkCajNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkCaj() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket.PtkCajColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkCaj' de la tabla 'productosticket' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket.PtkCajColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CType of DBNull to String also throws InvalidCastException in Visual Basic, so an unset
        ''' PtkPro is reported as StrongTypingException, not returned as Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkPro() As String
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket.PtkProColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkPro' de la tabla 'productosticket' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket.PtkProColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer accessor using the same DBNull-to-StrongTypingException translation.
        ''' IsPtkCanNull is the way to test for it first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkCan() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket.PtkCanColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkCan' de la tabla 'productosticket' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket.PtkCanColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double accessor. A DBNull cell gives StrongTypingException, never 0. IsPtkPreNull
        ''' detects that case without throwing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkPre() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket.PtkPreColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkPre' de la tabla 'productosticket' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket.PtkPreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double accessor. An unset discount reads as an exception, not 0, so callers that treat a
        ''' missing value as 0 must check for null first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkDto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket.PtkDtoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkDto' de la tabla 'productosticket' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket.PtkDtoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor. DBNull gives StrongTypingException, so a missing description must be
        ''' checked for, not read as Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkDes() As String
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket.PtkDesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkDes' de la tabla 'productosticket' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket.PtkDesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double accessor with the same behaviour on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkIva() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket.PtkIvaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkIva' de la tabla 'productosticket' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket.PtkIvaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double accessor with the same behaviour on DBNull. Writes go through the DataRow
        ''' indexer, so any ReadOnly flag on the owning table's Importe column is checked there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Importe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket.ImporteColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Importe' de la tabla 'productosticket' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket.ImporteColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tests the cell without a cast, so it never throws for DBNull. Use it before reading
        ''' PtkNum.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkNumNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket.PtkNumColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in the cell, after which the PtkNum getter throws StrongTypingException
        ''' until a value is set again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkNumNull()
            Me(Me.tableproductosticket.PtkNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for PtkCaj that goes through IsNull, not through the throwing getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkCajNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket.PtkCajColumn)
        End Function
        
        ''' <summary>
        ''' Clears PtkCaj to DBNull. Reading it afterwards throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkCajNull()
            Me(Me.tableproductosticket.PtkCajColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for PtkPro. It also tells a DBNull cell apart from a stored empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkProNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket.PtkProColumn)
        End Function
        
        ''' <summary>
        ''' Clears PtkPro to DBNull. Reading it afterwards throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkProNull()
            Me(Me.tableproductosticket.PtkProColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for PtkCan, checked before reading the Integer accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkCanNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket.PtkCanColumn)
        End Function
        
        ''' <summary>
        ''' Clears PtkCan to DBNull. Reading it afterwards throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkCanNull()
            Me(Me.tableproductosticket.PtkCanColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for PtkPre, checked before reading the Double accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkPreNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket.PtkPreColumn)
        End Function
        
    End Class
    
End Class
