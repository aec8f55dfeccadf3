Option Strict Off
Option Explicit On

Partial Public Class DsProductosTicket
    Inherits Global.System.Data.DataSet
    
    Partial Public Class productosticket4DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event productosticket4RowChanging As productosticket4RowChangeEventHandler
        
        Public Event productosticket4RowChanged As productosticket4RowChangeEventHandler
        
        Public Event productosticket4RowDeleting As productosticket4RowChangeEventHandler
        
        Public Event productosticket4RowDeleted As productosticket4RowChangeEventHandler
        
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
        Public ReadOnly Property ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PtkDesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPtkDes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PtkIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPtkIva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As productosticket4Row
            Get
                Return CType(Me.Rows(index),productosticket4Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addproductosticket4Row(ByVal row As productosticket4Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addproductosticket4Row( _
                    ByVal PtkNum As Integer,  _
                    ByVal PtkCaj As Integer,  _
                    ByVal PtkPro As String,  _
                    ByVal PtkCan As Integer,  _
                    ByVal PtkPre As Double,  _
                    ByVal PtkDto As Double,  _
                    ByVal Importe As Double,  _
                    ByVal PtkDes As String,  _
                    ByVal PtkIva As Double) As productosticket4Row
            Dim rowproductosticket4Row As productosticket4Row = CType(Me.NewRow,productosticket4Row)
            Dim columnValuesArray() As Object = New Object() {PtkNum, PtkCaj, PtkPro, PtkCan, PtkPre, PtkDto, Importe, PtkDes, Nothing, PtkIva}
            rowproductosticket4Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowproductosticket4Row)
            Return rowproductosticket4Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindById(ByVal Id As Integer) As productosticket4Row
            Return CType(Me.Rows.Find(New Object() {Id}),productosticket4Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As productosticket4DataTable = CType(MyBase.Clone,productosticket4DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New productosticket4DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPtkNum = MyBase.Columns("PtkNum")
            Me.columnPtkCaj = MyBase.Columns("PtkCaj")
            Me.columnPtkPro = MyBase.Columns("PtkPro")
            Me.columnPtkCan = MyBase.Columns("PtkCan")
            Me.columnPtkPre = MyBase.Columns("PtkPre")
            Me.columnPtkDto = MyBase.Columns("PtkDto")
            Me.columnImporte = MyBase.Columns("Importe")
            Me.columnPtkDes = MyBase.Columns("PtkDes")
            Me.columnId = MyBase.Columns("Id")
            Me.columnPtkIva = MyBase.Columns("PtkIva")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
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
            Me.columnImporte = New Global.System.Data.DataColumn("Importe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte)
            Me.columnPtkDes = New Global.System.Data.DataColumn("PtkDes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPtkDes)
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnPtkIva = New Global.System.Data.DataColumn("PtkIva", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPtkIva)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, true))
            Me.columnPtkPro.MaxLength = 50
            Me.columnPtkDes.MaxLength = 100
            Me.columnId.AutoIncrement = true
            Me.columnId.AllowDBNull = false
            Me.columnId.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newproductosticket4Row() As productosticket4Row
            Return CType(Me.NewRow,productosticket4Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New productosticket4Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(productosticket4Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.productosticket4RowChangedEvent) Is Nothing) Then
                RaiseEvent productosticket4RowChanged(Me, New productosticket4RowChangeEvent(CType(e.Row,productosticket4Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.productosticket4RowChangingEvent) Is Nothing) Then
                RaiseEvent productosticket4RowChanging(Me, New productosticket4RowChangeEvent(CType(e.Row,productosticket4Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.productosticket4RowDeletedEvent) Is Nothing) Then
                RaiseEvent productosticket4RowDeleted(Me, New productosticket4RowChangeEvent(CType(e.Row,productosticket4Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.productosticket4RowDeletingEvent) Is Nothing) Then
                RaiseEvent productosticket4RowDeleting(Me, New productosticket4RowChangeEvent(CType(e.Row,productosticket4Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removeproductosticket4Row(ByVal row As productosticket4Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProductosTicket = New DsProductosTicket()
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
            attribute2.FixedValue = "productosticket4DataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class productosticket5DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPtkNum As Global.System.Data.DataColumn
        
        Private columnPtkCaj As Global.System.Data.DataColumn
        
        Private columnPtkPro As Global.System.Data.DataColumn
        
        Private columnPtkCan As Global.System.Data.DataColumn
        
        Private columnPtkPre As Global.System.Data.DataColumn
        
        Private columnPtkDto As Global.System.Data.DataColumn
        
        Private columnImporte As Global.System.Data.DataColumn
        
        Private columnPtkDes As Global.System.Data.DataColumn
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnPtkIva As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "productosticket5"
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
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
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
        Public ReadOnly Property ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PtkDesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPtkDes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PtkIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPtkIva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As productosticket5Row
            Get
                Return CType(Me.Rows(index),productosticket5Row)
            End Get
        End Property
        
        Public Event productosticket5RowChanging As productosticket5RowChangeEventHandler
        
        Public Event productosticket5RowChanged As productosticket5RowChangeEventHandler
        
        Public Event productosticket5RowDeleting As productosticket5RowChangeEventHandler
        
        Public Event productosticket5RowDeleted As productosticket5RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addproductosticket5Row(ByVal row As productosticket5Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addproductosticket5Row( _
                    ByVal PtkNum As Integer,  _
                    ByVal PtkCaj As Integer,  _
                    ByVal PtkPro As String,  _
                    ByVal PtkCan As Integer,  _
                    ByVal PtkPre As Double,  _
                    ByVal PtkDto As Double,  _
                    ByVal Importe As Double,  _
                    ByVal PtkDes As String,  _
                    ByVal PtkIva As Double) As productosticket5Row
            Dim rowproductosticket5Row As productosticket5Row = CType(Me.NewRow,productosticket5Row)
            Dim columnValuesArray() As Object = New Object() {PtkNum, PtkCaj, PtkPro, PtkCan, PtkPre, PtkDto, Importe, PtkDes, Nothing, PtkIva}
            rowproductosticket5Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowproductosticket5Row)
            Return rowproductosticket5Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindById(ByVal Id As Integer) As productosticket5Row
            Return CType(Me.Rows.Find(New Object() {Id}),productosticket5Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As productosticket5DataTable = CType(MyBase.Clone,productosticket5DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New productosticket5DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPtkNum = MyBase.Columns("PtkNum")
            Me.columnPtkCaj = MyBase.Columns("PtkCaj")
            Me.columnPtkPro = MyBase.Columns("PtkPro")
            Me.columnPtkCan = MyBase.Columns("PtkCan")
            Me.columnPtkPre = MyBase.Columns("PtkPre")
            Me.columnPtkDto = MyBase.Columns("PtkDto")
            Me.columnImporte = MyBase.Columns("Importe")
            Me.columnPtkDes = MyBase.Columns("PtkDes")
            Me.columnId = MyBase.Columns("Id")
            Me.columnPtkIva = MyBase.Columns("PtkIva")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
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
            Me.columnImporte = New Global.System.Data.DataColumn("Importe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte)
            Me.columnPtkDes = New Global.System.Data.DataColumn("PtkDes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPtkDes)
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnPtkIva = New Global.System.Data.DataColumn("PtkIva", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPtkIva)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, true))
            Me.columnPtkPro.MaxLength = 50
            Me.columnPtkDes.MaxLength = 100
            Me.columnId.AutoIncrement = true
            Me.columnId.AllowDBNull = false
            Me.columnId.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newproductosticket5Row() As productosticket5Row
            Return CType(Me.NewRow,productosticket5Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New productosticket5Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(productosticket5Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.productosticket5RowChangedEvent) Is Nothing) Then
                RaiseEvent productosticket5RowChanged(Me, New productosticket5RowChangeEvent(CType(e.Row,productosticket5Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.productosticket5RowChangingEvent) Is Nothing) Then
                RaiseEvent productosticket5RowChanging(Me, New productosticket5RowChangeEvent(CType(e.Row,productosticket5Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.productosticket5RowDeletedEvent) Is Nothing) Then
                RaiseEvent productosticket5RowDeleted(Me, New productosticket5RowChangeEvent(CType(e.Row,productosticket5Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.productosticket5RowDeletingEvent) Is Nothing) Then
                RaiseEvent productosticket5RowDeleting(Me, New productosticket5RowChangeEvent(CType(e.Row,productosticket5Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removeproductosticket5Row(ByVal row As productosticket5Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
