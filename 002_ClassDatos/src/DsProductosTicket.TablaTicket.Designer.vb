Option Strict Off
Option Explicit On

Partial Public Class DsProductosTicket
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableproductosticket = CType(MyBase.Tables("productosticket"),productosticketDataTable)
        If (initTable = true) Then
            If (Not (Me.tableproductosticket) Is Nothing) Then
                Me.tableproductosticket.InitVars
            End If
        End If
        Me.tableproductosticket1 = CType(MyBase.Tables("productosticket1"),productosticket1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableproductosticket1) Is Nothing) Then
                Me.tableproductosticket1.InitVars
            End If
        End If
        Me.tableproductosticket2 = CType(MyBase.Tables("productosticket2"),productosticket2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableproductosticket2) Is Nothing) Then
                Me.tableproductosticket2.InitVars
            End If
        End If
        Me.tableproductosticket3 = CType(MyBase.Tables("productosticket3"),productosticket3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableproductosticket3) Is Nothing) Then
                Me.tableproductosticket3.InitVars
            End If
        End If
        Me.tableproductosticket4 = CType(MyBase.Tables("productosticket4"),productosticket4DataTable)
        If (initTable = true) Then
            If (Not (Me.tableproductosticket4) Is Nothing) Then
                Me.tableproductosticket4.InitVars
            End If
        End If
        Me.tableproductosticket5 = CType(MyBase.Tables("productosticket5"),productosticket5DataTable)
        If (initTable = true) Then
            If (Not (Me.tableproductosticket5) Is Nothing) Then
                Me.tableproductosticket5.InitVars
            End If
        End If
        Me.tableproductosticket6 = CType(MyBase.Tables("productosticket6"),productosticket6DataTable)
        If (initTable = true) Then
            If (Not (Me.tableproductosticket6) Is Nothing) Then
                Me.tableproductosticket6.InitVars
            End If
        End If
        Me.tableproductosticket7 = CType(MyBase.Tables("productosticket7"),productosticket7DataTable)
        If (initTable = true) Then
            If (Not (Me.tableproductosticket7) Is Nothing) Then
                Me.tableproductosticket7.InitVars
            End If
        End If
        Me.tableproductosticket8 = CType(MyBase.Tables("productosticket8"),productosticket8DataTable)
        If (initTable = true) Then
            If (Not (Me.tableproductosticket8) Is Nothing) Then
                Me.tableproductosticket8.InitVars
            End If
        End If
        Me.tableproductosticket9 = CType(MyBase.Tables("productosticket9"),productosticket9DataTable)
        If (initTable = true) Then
            If (Not (Me.tableproductosticket9) Is Nothing) Then
                Me.tableproductosticket9.InitVars
            End If
        End If
        Me.tableproductosticket10 = CType(MyBase.Tables("productosticket10"),productosticket10DataTable)
        If (initTable = true) Then
            If (Not (Me.tableproductosticket10) Is Nothing) Then
                Me.tableproductosticket10.InitVars
            End If
        End If
        Me.tableproductosticket11 = CType(MyBase.Tables("productosticket11"),productosticket11DataTable)
        If (initTable = true) Then
            If (Not (Me.tableproductosticket11) Is Nothing) Then
                Me.tableproductosticket11.InitVars
            End If
        End If
        Me.tableproductosticket12 = CType(MyBase.Tables("productosticket12"),productosticket12DataTable)
        If (initTable = true) Then
            If (Not (Me.tableproductosticket12) Is Nothing) Then
                Me.tableproductosticket12.InitVars
            End If
        End If
        Me.tableproductosticket13 = CType(MyBase.Tables("productosticket13"),productosticket13DataTable)
        If (initTable = true) Then
            If (Not (Me.tableproductosticket13) Is Nothing) Then
                Me.tableproductosticket13.InitVars
            End If
        End If
        Me.tableproductosticket14 = CType(MyBase.Tables("productosticket14"),productosticket14DataTable)
        If (initTable = true) Then
            If (Not (Me.tableproductosticket14) Is Nothing) Then
                Me.tableproductosticket14.InitVars
            End If
        End If
        Me.tableproductosticket15 = CType(MyBase.Tables("productosticket15"),productosticket15DataTable)
        If (initTable = true) Then
            If (Not (Me.tableproductosticket15) Is Nothing) Then
                Me.tableproductosticket15.InitVars
            End If
        End If
        Me.tableproductosticket16 = CType(MyBase.Tables("productosticket16"),productosticket16DataTable)
        If (initTable = true) Then
            If (Not (Me.tableproductosticket16) Is Nothing) Then
                Me.tableproductosticket16.InitVars
            End If
        End If
        Me.tableproductosticket17 = CType(MyBase.Tables("productosticket17"),productosticket17DataTable)
        If (initTable = true) Then
            If (Not (Me.tableproductosticket17) Is Nothing) Then
                Me.tableproductosticket17.InitVars
            End If
        End If
        Me.tableproductosticket18 = CType(MyBase.Tables("productosticket18"),productosticket18DataTable)
        If (initTable = true) Then
            If (Not (Me.tableproductosticket18) Is Nothing) Then
                Me.tableproductosticket18.InitVars
            End If
        End If
        Me.tableproductosticket19 = CType(MyBase.Tables("productosticket19"),productosticket19DataTable)
        If (initTable = true) Then
            If (Not (Me.tableproductosticket19) Is Nothing) Then
                Me.tableproductosticket19.InitVars
            End If
        End If
        Me.tableproductosticket20 = CType(MyBase.Tables("productosticket20"),productosticket20DataTable)
        If (initTable = true) Then
            If (Not (Me.tableproductosticket20) Is Nothing) Then
                Me.tableproductosticket20.InitVars
            End If
        End If
        Me.tableproductosticket21 = CType(MyBase.Tables("productosticket21"),productosticket21DataTable)
        If (initTable = true) Then
            If (Not (Me.tableproductosticket21) Is Nothing) Then
                Me.tableproductosticket21.InitVars
            End If
        End If
        Me.tableproductosticket22 = CType(MyBase.Tables("productosticket22"),productosticket22DataTable)
        If (initTable = true) Then
            If (Not (Me.tableproductosticket22) Is Nothing) Then
                Me.tableproductosticket22.InitVars
            End If
        End If
        Me.tableproductosticket23 = CType(MyBase.Tables("productosticket23"),productosticket23DataTable)
        If (initTable = true) Then
            If (Not (Me.tableproductosticket23) Is Nothing) Then
                Me.tableproductosticket23.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DsProductosTicket"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsProductosTicket.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableproductosticket = New productosticketDataTable()
        MyBase.Tables.Add(Me.tableproductosticket)
        Me.tableproductosticket1 = New productosticket1DataTable()
        MyBase.Tables.Add(Me.tableproductosticket1)
        Me.tableproductosticket2 = New productosticket2DataTable()
        MyBase.Tables.Add(Me.tableproductosticket2)
        Me.tableproductosticket3 = New productosticket3DataTable()
        MyBase.Tables.Add(Me.tableproductosticket3)
        Me.tableproductosticket4 = New productosticket4DataTable()
        MyBase.Tables.Add(Me.tableproductosticket4)
        Me.tableproductosticket5 = New productosticket5DataTable()
        MyBase.Tables.Add(Me.tableproductosticket5)
        Me.tableproductosticket6 = New productosticket6DataTable()
        MyBase.Tables.Add(Me.tableproductosticket6)
        Me.tableproductosticket7 = New productosticket7DataTable()
        MyBase.Tables.Add(Me.tableproductosticket7)
        Me.tableproductosticket8 = New productosticket8DataTable()
        MyBase.Tables.Add(Me.tableproductosticket8)
        Me.tableproductosticket9 = New productosticket9DataTable()
        MyBase.Tables.Add(Me.tableproductosticket9)
        Me.tableproductosticket10 = New productosticket10DataTable()
        MyBase.Tables.Add(Me.tableproductosticket10)
        Me.tableproductosticket11 = New productosticket11DataTable()
        MyBase.Tables.Add(Me.tableproductosticket11)
        Me.tableproductosticket12 = New productosticket12DataTable()
        MyBase.Tables.Add(Me.tableproductosticket12)
        Me.tableproductosticket13 = New productosticket13DataTable()
        MyBase.Tables.Add(Me.tableproductosticket13)
        Me.tableproductosticket14 = New productosticket14DataTable()
        MyBase.Tables.Add(Me.tableproductosticket14)
        Me.tableproductosticket15 = New productosticket15DataTable()
        MyBase.Tables.Add(Me.tableproductosticket15)
        Me.tableproductosticket16 = New productosticket16DataTable()
        MyBase.Tables.Add(Me.tableproductosticket16)
        Me.tableproductosticket17 = New productosticket17DataTable()
        MyBase.Tables.Add(Me.tableproductosticket17)
        Me.tableproductosticket18 = New productosticket18DataTable()
        MyBase.Tables.Add(Me.tableproductosticket18)
        Me.tableproductosticket19 = New productosticket19DataTable()
        MyBase.Tables.Add(Me.tableproductosticket19)
        Me.tableproductosticket20 = New productosticket20DataTable()
        MyBase.Tables.Add(Me.tableproductosticket20)
        Me.tableproductosticket21 = New productosticket21DataTable()
        MyBase.Tables.Add(Me.tableproductosticket21)
        Me.tableproductosticket22 = New productosticket22DataTable()
        MyBase.Tables.Add(Me.tableproductosticket22)
        Me.tableproductosticket23 = New productosticket23DataTable()
        MyBase.Tables.Add(Me.tableproductosticket23)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeproductosticket() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeproductosticket1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeproductosticket2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeproductosticket3() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeproductosticket4() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeproductosticket5() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeproductosticket6() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeproductosticket7() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeproductosticket8() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeproductosticket9() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeproductosticket10() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeproductosticket11() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeproductosticket12() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeproductosticket13() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeproductosticket14() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeproductosticket15() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeproductosticket16() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeproductosticket17() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeproductosticket18() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeproductosticket19() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeproductosticket20() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeproductosticket21() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeproductosticket22() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeproductosticket23() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DsProductosTicket = New DsProductosTicket()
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class productosticketDataTable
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
            Me.TableName = "productosticket"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As productosticketRow
            Get
                Return CType(Me.Rows(index),productosticketRow)
            End Get
        End Property
        
        Public Event productosticketRowChanging As productosticketRowChangeEventHandler
        
        Public Event productosticketRowChanged As productosticketRowChangeEventHandler
        
        Public Event productosticketRowDeleting As productosticketRowChangeEventHandler
        
        Public Event productosticketRowDeleted As productosticketRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddproductosticketRow(ByVal row As productosticketRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddproductosticketRow(ByVal PtkNum As Integer, ByVal PtkCaj As Integer, ByVal PtkPro As String, ByVal PtkCan As Integer, ByVal PtkPre As Double, ByVal PtkDto As Double, ByVal Importe As Double, ByVal PtkDes As String, ByVal PtkIva As Double) As productosticketRow
            Dim rowproductosticketRow As productosticketRow = CType(Me.NewRow,productosticketRow)
            Dim columnValuesArray() As Object = New Object() {PtkNum, PtkCaj, PtkPro, PtkCan, PtkPre, PtkDto, Importe, PtkDes, Nothing, PtkIva}
            rowproductosticketRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowproductosticketRow)
            Return rowproductosticketRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindById(ByVal Id As Integer) As productosticketRow
            Return CType(Me.Rows.Find(New Object() {Id}),productosticketRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As productosticketDataTable = CType(MyBase.Clone,productosticketDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New productosticketDataTable()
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
        Public Function NewproductosticketRow() As productosticketRow
            Return CType(Me.NewRow,productosticketRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New productosticketRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(productosticketRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.productosticketRowChangedEvent) Is Nothing) Then
                RaiseEvent productosticketRowChanged(Me, New productosticketRowChangeEvent(CType(e.Row,productosticketRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.productosticketRowChangingEvent) Is Nothing) Then
                RaiseEvent productosticketRowChanging(Me, New productosticketRowChangeEvent(CType(e.Row,productosticketRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.productosticketRowDeletedEvent) Is Nothing) Then
                RaiseEvent productosticketRowDeleted(Me, New productosticketRowChangeEvent(CType(e.Row,productosticketRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.productosticketRowDeletingEvent) Is Nothing) Then
                RaiseEvent productosticketRowDeleting(Me, New productosticketRowChangeEvent(CType(e.Row,productosticketRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveproductosticketRow(ByVal row As productosticketRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
