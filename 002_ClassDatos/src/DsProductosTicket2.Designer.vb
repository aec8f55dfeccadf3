<Global.System.Serializable(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsProductosTicket2"),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class DsProductosTicket2
    Inherits Global.System.Data.DataSet
    
    Private tableproductosticket As productosticketDataTable
    
    Private tableproductosticket1 As productosticket1DataTable
    
    Private tableproductosticket2 As productosticket2DataTable
    
    Private tableproductosticket3 As productosticket3DataTable
    
    Private tableproductosticket4 As productosticket4DataTable
    
    Private tableproductosticket5 As productosticket5DataTable
    
    Private tableproductosticket6 As productosticket6DataTable
    
    Private tableproductosticket7 As productosticket7DataTable
    
    Private tableproductosticket8 As productosticket8DataTable
    
    Private tableproductosticket9 As productosticket9DataTable
    
    Private tableproductosticket10 As productosticket10DataTable
    
    Private tableproductosticket11 As productosticket11DataTable
    
    Private tableproductosticket12 As productosticket12DataTable
    
    Private tableproductosticket13 As productosticket13DataTable
    
    Private tableproductosticket14 As productosticket14DataTable
    
    Private tableproductosticket15 As productosticket15DataTable
    
    Private tableproductosticket16 As productosticket16DataTable
    
    Private tableproductosticket17 As productosticket17DataTable
    
    Private tableproductosticket18 As productosticket18DataTable
    
    Private tableproductosticket19 As productosticket19DataTable
    
    Private tableproductosticket20 As productosticket20DataTable
    
    Private tableproductosticket21 As productosticket21DataTable
    
    Private tableproductosticket22 As productosticket22DataTable
    
    Private tableproductosticket23 As productosticket23DataTable
    
    Private tableproductosticket24 As productosticket24DataTable
    
    Private tableproductosticket25 As productosticket25DataTable
    
    Private tableproductosticket26 As productosticket26DataTable
    
    Private tableproductosticket27 As productosticket27DataTable
    
    Private tableproductosticket28 As productosticket28DataTable
    
    Private tableproductosticket29 As productosticket29DataTable
    
    Private tableproductosticket30 As productosticket30DataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("productosticket")) Is Nothing) Then
                MyBase.Tables.Add(New productosticketDataTable(ds.Tables("productosticket")))
            End If
            If (Not (ds.Tables("productosticket1")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket1DataTable(ds.Tables("productosticket1")))
            End If
            If (Not (ds.Tables("productosticket2")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket2DataTable(ds.Tables("productosticket2")))
            End If
            If (Not (ds.Tables("productosticket3")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket3DataTable(ds.Tables("productosticket3")))
            End If
            If (Not (ds.Tables("productosticket4")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket4DataTable(ds.Tables("productosticket4")))
            End If
            If (Not (ds.Tables("productosticket5")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket5DataTable(ds.Tables("productosticket5")))
            End If
            If (Not (ds.Tables("productosticket6")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket6DataTable(ds.Tables("productosticket6")))
            End If
            If (Not (ds.Tables("productosticket7")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket7DataTable(ds.Tables("productosticket7")))
            End If
            If (Not (ds.Tables("productosticket8")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket8DataTable(ds.Tables("productosticket8")))
            End If
            If (Not (ds.Tables("productosticket9")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket9DataTable(ds.Tables("productosticket9")))
            End If
            If (Not (ds.Tables("productosticket10")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket10DataTable(ds.Tables("productosticket10")))
            End If
            If (Not (ds.Tables("productosticket11")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket11DataTable(ds.Tables("productosticket11")))
            End If
            If (Not (ds.Tables("productosticket12")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket12DataTable(ds.Tables("productosticket12")))
            End If
            If (Not (ds.Tables("productosticket13")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket13DataTable(ds.Tables("productosticket13")))
            End If
            If (Not (ds.Tables("productosticket14")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket14DataTable(ds.Tables("productosticket14")))
            End If
            If (Not (ds.Tables("productosticket15")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket15DataTable(ds.Tables("productosticket15")))
            End If
            If (Not (ds.Tables("productosticket16")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket16DataTable(ds.Tables("productosticket16")))
            End If
            If (Not (ds.Tables("productosticket17")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket17DataTable(ds.Tables("productosticket17")))
            End If
            If (Not (ds.Tables("productosticket18")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket18DataTable(ds.Tables("productosticket18")))
            End If
            If (Not (ds.Tables("productosticket19")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket19DataTable(ds.Tables("productosticket19")))
            End If
            If (Not (ds.Tables("productosticket20")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket20DataTable(ds.Tables("productosticket20")))
            End If
            If (Not (ds.Tables("productosticket21")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket21DataTable(ds.Tables("productosticket21")))
            End If
            If (Not (ds.Tables("productosticket22")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket22DataTable(ds.Tables("productosticket22")))
            End If
            If (Not (ds.Tables("productosticket23")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket23DataTable(ds.Tables("productosticket23")))
            End If
            If (Not (ds.Tables("productosticket24")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket24DataTable(ds.Tables("productosticket24")))
            End If
            If (Not (ds.Tables("productosticket25")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket25DataTable(ds.Tables("productosticket25")))
            End If
            If (Not (ds.Tables("productosticket26")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket26DataTable(ds.Tables("productosticket26")))
            End If
            If (Not (ds.Tables("productosticket27")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket27DataTable(ds.Tables("productosticket27")))
            End If
            If (Not (ds.Tables("productosticket28")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket28DataTable(ds.Tables("productosticket28")))
            End If
            If (Not (ds.Tables("productosticket29")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket29DataTable(ds.Tables("productosticket29")))
            End If
            If (Not (ds.Tables("productosticket30")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket30DataTable(ds.Tables("productosticket30")))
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
    Public ReadOnly Property productosticket() As productosticketDataTable
        Get
            Return Me.tableproductosticket
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property productosticket1() As productosticket1DataTable
        Get
            Return Me.tableproductosticket1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property productosticket2() As productosticket2DataTable
        Get
            Return Me.tableproductosticket2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property productosticket3() As productosticket3DataTable
        Get
            Return Me.tableproductosticket3
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property productosticket4() As productosticket4DataTable
        Get
            Return Me.tableproductosticket4
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property productosticket5() As productosticket5DataTable
        Get
            Return Me.tableproductosticket5
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property productosticket6() As productosticket6DataTable
        Get
            Return Me.tableproductosticket6
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property productosticket7() As productosticket7DataTable
        Get
            Return Me.tableproductosticket7
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property productosticket8() As productosticket8DataTable
        Get
            Return Me.tableproductosticket8
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property productosticket9() As productosticket9DataTable
        Get
            Return Me.tableproductosticket9
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property productosticket10() As productosticket10DataTable
        Get
            Return Me.tableproductosticket10
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property productosticket11() As productosticket11DataTable
        Get
            Return Me.tableproductosticket11
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property productosticket12() As productosticket12DataTable
        Get
            Return Me.tableproductosticket12
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property productosticket13() As productosticket13DataTable
        Get
            Return Me.tableproductosticket13
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property productosticket14() As productosticket14DataTable
        Get
            Return Me.tableproductosticket14
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property productosticket15() As productosticket15DataTable
        Get
            Return Me.tableproductosticket15
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property productosticket16() As productosticket16DataTable
        Get
            Return Me.tableproductosticket16
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property productosticket17() As productosticket17DataTable
        Get
            Return Me.tableproductosticket17
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property productosticket18() As productosticket18DataTable
        Get
            Return Me.tableproductosticket18
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property productosticket19() As productosticket19DataTable
        Get
            Return Me.tableproductosticket19
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property productosticket20() As productosticket20DataTable
        Get
            Return Me.tableproductosticket20
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property productosticket21() As productosticket21DataTable
        Get
            Return Me.tableproductosticket21
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property productosticket22() As productosticket22DataTable
        Get
            Return Me.tableproductosticket22
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property productosticket23() As productosticket23DataTable
        Get
            Return Me.tableproductosticket23
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property productosticket24() As productosticket24DataTable
        Get
            Return Me.tableproductosticket24
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property productosticket25() As productosticket25DataTable
        Get
            Return Me.tableproductosticket25
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property productosticket26() As productosticket26DataTable
        Get
            Return Me.tableproductosticket26
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property productosticket27() As productosticket27DataTable
        Get
            Return Me.tableproductosticket27
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property productosticket28() As productosticket28DataTable
        Get
            Return Me.tableproductosticket28
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property productosticket29() As productosticket29DataTable
        Get
            Return Me.tableproductosticket29
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property productosticket30() As productosticket30DataTable
        Get
            Return Me.tableproductosticket30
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsProductosTicket2 = CType(MyBase.Clone,DsProductosTicket2)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("productosticket")) Is Nothing) Then
                MyBase.Tables.Add(New productosticketDataTable(ds.Tables("productosticket")))
            End If
            If (Not (ds.Tables("productosticket1")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket1DataTable(ds.Tables("productosticket1")))
            End If
            If (Not (ds.Tables("productosticket2")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket2DataTable(ds.Tables("productosticket2")))
            End If
            If (Not (ds.Tables("productosticket3")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket3DataTable(ds.Tables("productosticket3")))
            End If
            If (Not (ds.Tables("productosticket4")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket4DataTable(ds.Tables("productosticket4")))
            End If
            If (Not (ds.Tables("productosticket5")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket5DataTable(ds.Tables("productosticket5")))
            End If
            If (Not (ds.Tables("productosticket6")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket6DataTable(ds.Tables("productosticket6")))
            End If
            If (Not (ds.Tables("productosticket7")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket7DataTable(ds.Tables("productosticket7")))
            End If
            If (Not (ds.Tables("productosticket8")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket8DataTable(ds.Tables("productosticket8")))
            End If
            If (Not (ds.Tables("productosticket9")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket9DataTable(ds.Tables("productosticket9")))
            End If
            If (Not (ds.Tables("productosticket10")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket10DataTable(ds.Tables("productosticket10")))
            End If
            If (Not (ds.Tables("productosticket11")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket11DataTable(ds.Tables("productosticket11")))
            End If
            If (Not (ds.Tables("productosticket12")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket12DataTable(ds.Tables("productosticket12")))
            End If
            If (Not (ds.Tables("productosticket13")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket13DataTable(ds.Tables("productosticket13")))
            End If
            If (Not (ds.Tables("productosticket14")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket14DataTable(ds.Tables("productosticket14")))
            End If
            If (Not (ds.Tables("productosticket15")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket15DataTable(ds.Tables("productosticket15")))
            End If
            If (Not (ds.Tables("productosticket16")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket16DataTable(ds.Tables("productosticket16")))
            End If
            If (Not (ds.Tables("productosticket17")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket17DataTable(ds.Tables("productosticket17")))
            End If
            If (Not (ds.Tables("productosticket18")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket18DataTable(ds.Tables("productosticket18")))
            End If
            If (Not (ds.Tables("productosticket19")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket19DataTable(ds.Tables("productosticket19")))
            End If
            If (Not (ds.Tables("productosticket20")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket20DataTable(ds.Tables("productosticket20")))
            End If
            If (Not (ds.Tables("productosticket21")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket21DataTable(ds.Tables("productosticket21")))
            End If
            If (Not (ds.Tables("productosticket22")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket22DataTable(ds.Tables("productosticket22")))
            End If
            If (Not (ds.Tables("productosticket23")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket23DataTable(ds.Tables("productosticket23")))
            End If
            If (Not (ds.Tables("productosticket24")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket24DataTable(ds.Tables("productosticket24")))
            End If
            If (Not (ds.Tables("productosticket25")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket25DataTable(ds.Tables("productosticket25")))
            End If
            If (Not (ds.Tables("productosticket26")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket26DataTable(ds.Tables("productosticket26")))
            End If
            If (Not (ds.Tables("productosticket27")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket27DataTable(ds.Tables("productosticket27")))
            End If
            If (Not (ds.Tables("productosticket28")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket28DataTable(ds.Tables("productosticket28")))
            End If
            If (Not (ds.Tables("productosticket29")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket29DataTable(ds.Tables("productosticket29")))
            End If
            If (Not (ds.Tables("productosticket30")) Is Nothing) Then
                MyBase.Tables.Add(New productosticket30DataTable(ds.Tables("productosticket30")))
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
    
End Class
