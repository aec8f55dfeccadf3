Option Strict Off
Option Explicit On

Namespace ProductosFacturaTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class ProductosTicketTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.CoreLab.MySql.MySqlDataAdapter
        
        Private _connection As Global.CoreLab.MySql.MySqlConnection
        
        Private _commandCollection() As Global.CoreLab.MySql.MySqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.CoreLab.MySql.MySqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.CoreLab.MySql.MySqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.CoreLab.MySql.MySqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.CoreLab.MySql.MySqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.CoreLab.MySql.MySqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "ProductosTicket"
            tableMapping.ColumnMappings.Add("Id", "Id")
            tableMapping.ColumnMappings.Add("PtkNum", "PtkNum")
            tableMapping.ColumnMappings.Add("PtkCaj", "PtkCaj")
            tableMapping.ColumnMappings.Add("PtkPro", "PtkPro")
            tableMapping.ColumnMappings.Add("PtkCan", "PtkCan")
            tableMapping.ColumnMappings.Add("PtkPre", "PtkPre")
            tableMapping.ColumnMappings.Add("DesPro", "DesPro")
            tableMapping.ColumnMappings.Add("PtkDto", "PtkDto")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.CoreLab.MySql.MySqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `ProductosTicket` WHERE ((`Id` = ?) AND ((? = 1 AND `PtkNum` IS NULL"& _ 
                ") OR (`PtkNum` = ?)) AND ((? = 1 AND `PtkCaj` IS NULL) OR (`PtkCaj` = ?)) AND (("& _ 
                "? = 1 AND `PtkPro` IS NULL) OR (`PtkPro` = ?)) AND ((? = 1 AND `PtkCan` IS NULL)"& _ 
                " OR (`PtkCan` = ?)) AND ((? = 1 AND `PtkPre` IS NULL) OR (`PtkPre` = ?)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.CoreLab.MySql.MySqlParameter = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_Id"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "Id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PtkNum"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PtkNum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PtkNum"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PtkNum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PtkCaj"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PtkCaj"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PtkCaj"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PtkCaj"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PtkPro"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PtkPro"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PtkPro"
            param.DbType = Global.System.Data.DbType.[String]
            param.IsNullable = true
            param.SourceColumn = "PtkPro"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PtkCan"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PtkCan"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PtkCan"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PtkCan"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PtkPre"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PtkPre"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PtkPre"
            param.DbType = Global.System.Data.DbType.Currency
            param.IsNullable = true
            param.SourceColumn = "PtkPre"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.CoreLab.MySql.MySqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `ProductosTicket` (`PtkNum`, `PtkCaj`, `PtkPro`, `PtkCan`, `PtkPre`)"& _ 
                " VALUES (?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PtkNum"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PtkNum"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PtkCaj"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PtkCaj"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PtkPro"
            param.DbType = Global.System.Data.DbType.[String]
            param.IsNullable = true
            param.SourceColumn = "PtkPro"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PtkCan"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PtkCan"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PtkPre"
            param.DbType = Global.System.Data.DbType.Currency
            param.IsNullable = true
            param.SourceColumn = "PtkPre"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.CoreLab.MySql.MySqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE `ProductosTicket` SET `PtkNum` = ?, `PtkCaj` = ?, `PtkPro` = ?, `PtkCan` "& _ 
                "= ?, `PtkPre` = ? WHERE ((`Id` = ?) AND ((? = 1 AND `PtkNum` IS NULL) OR (`PtkNu"& _ 
                "m` = ?)) AND ((? = 1 AND `PtkCaj` IS NULL) OR (`PtkCaj` = ?)) AND ((? = 1 AND `P"& _ 
                "tkPro` IS NULL) OR (`PtkPro` = ?)) AND ((? = 1 AND `PtkCan` IS NULL) OR (`PtkCan"& _ 
                "` = ?)) AND ((? = 1 AND `PtkPre` IS NULL) OR (`PtkPre` = ?)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PtkNum"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PtkNum"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PtkCaj"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PtkCaj"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PtkPro"
            param.DbType = Global.System.Data.DbType.[String]
            param.IsNullable = true
            param.SourceColumn = "PtkPro"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PtkCan"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PtkCan"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PtkPre"
            param.DbType = Global.System.Data.DbType.Currency
            param.IsNullable = true
            param.SourceColumn = "PtkPre"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_Id"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "Id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PtkNum"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PtkNum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PtkNum"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PtkNum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PtkCaj"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PtkCaj"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PtkCaj"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PtkCaj"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PtkPro"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PtkPro"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PtkPro"
            param.DbType = Global.System.Data.DbType.[String]
            param.IsNullable = true
            param.SourceColumn = "PtkPro"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PtkCan"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PtkCan"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PtkCan"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PtkCan"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PtkPre"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PtkPre"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PtkPre"
            param.DbType = Global.System.Data.DbType.Currency
            param.IsNullable = true
            param.SourceColumn = "PtkPre"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.CoreLab.MySql.MySqlConnection()
            Me._connection.ConnectionString = Global.ClassDatos.My.MySettings.Default.tpvninoConnectionString1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.CoreLab.MySql.MySqlCommand(0) {}
            Me._commandCollection(0) = New Global.CoreLab.MySql.MySqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     ProductosTicket.Id, ProductosTicket.PtkNum, ProductosTicket.PtkCa"& _ 
                "j, ProductosTicket.PtkPro, Productos.DesPro, ProductosTicket.PtkCan, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "   ProductosTicket.PtkPre, ProductosTicket.PtkDto"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         "& _ 
                "(ProductosTicket INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Productos ON Produ"& _ 
                "ctosTicket.PtkPro = Productos.CodPro)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (ProductosTicket.P"& _ 
                "tkNum = ?) AND (ProductosTicket.PtkCaj = ?)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY ProductosTick"& _ 
                "et.Id"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.CoreLab.MySql.MySqlParameter = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PtkNum"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PtkNum"
            Me._commandCollection(0).Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PtkCaj"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PtkCaj"
            Me._commandCollection(0).Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As ProductosFactura.ProductosTicketDataTable, ByVal PtkNum As Integer, ByVal PtkCaj As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            CType(Me.Adapter.SelectCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = CType(PtkNum,Integer)
            CType(Me.Adapter.SelectCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = CType(PtkCaj,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal PtkNum As Integer, ByVal PtkCaj As Integer) As ProductosFactura.ProductosTicketDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            CType(Me.Adapter.SelectCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = CType(PtkNum,Integer)
            CType(Me.Adapter.SelectCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = CType(PtkCaj,Integer)
            Dim dataTable As ProductosFactura.ProductosTicketDataTable = New ProductosFactura.ProductosTicketDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As ProductosFactura.ProductosTicketDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As ProductosFactura) As Integer
            Return Me.Adapter.Update(dataSet, "ProductosTicket")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_Id As Global.System.Nullable(Of Integer), ByVal Original_PtkNum As Global.System.Nullable(Of Integer), ByVal Original_PtkCaj As Global.System.Nullable(Of Integer), ByVal Original_PtkPro As String, ByVal Original_PtkCan As Global.System.Nullable(Of Integer), ByVal Original_PtkPre As Global.System.Nullable(Of Decimal)) As Integer
            If (Original_Id.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_Id.Value,Integer)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_PtkNum.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(2),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_PtkNum.Value,Integer)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(2),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_PtkCaj.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(3),Global.CoreLab.MySql.MySqlParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(4),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_PtkCaj.Value,Integer)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(3),Global.CoreLab.MySql.MySqlParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(4),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_PtkPro Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(5),Global.CoreLab.MySql.MySqlParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(6),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(5),Global.CoreLab.MySql.MySqlParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(6),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_PtkPro,String)
            End If
            If (Original_PtkCan.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(7),Global.CoreLab.MySql.MySqlParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(8),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_PtkCan.Value,Integer)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(7),Global.CoreLab.MySql.MySqlParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(8),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_PtkPre.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(9),Global.CoreLab.MySql.MySqlParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(10),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_PtkPre.Value,Decimal)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(9),Global.CoreLab.MySql.MySqlParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(10),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal PtkNum As Global.System.Nullable(Of Integer), ByVal PtkCaj As Global.System.Nullable(Of Integer), ByVal PtkPro As String, ByVal PtkCan As Global.System.Nullable(Of Integer), ByVal PtkPre As Global.System.Nullable(Of Decimal)) As Integer
            If (PtkNum.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = CType(PtkNum.Value,Integer)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (PtkCaj.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = CType(PtkCaj.Value,Integer)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (PtkPro Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(2),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(2),Global.CoreLab.MySql.MySqlParameter).Value = CType(PtkPro,String)
            End If
            If (PtkCan.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(3),Global.CoreLab.MySql.MySqlParameter).Value = CType(PtkCan.Value,Integer)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(3),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (PtkPre.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(4),Global.CoreLab.MySql.MySqlParameter).Value = CType(PtkPre.Value,Decimal)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(4),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal PtkNum As Global.System.Nullable(Of Integer), ByVal PtkCaj As Global.System.Nullable(Of Integer), ByVal PtkPro As String, ByVal PtkCan As Global.System.Nullable(Of Integer), ByVal PtkPre As Global.System.Nullable(Of Decimal), ByVal Original_Id As Global.System.Nullable(Of Integer), ByVal Original_PtkNum As Global.System.Nullable(Of Integer), ByVal Original_PtkCaj As Global.System.Nullable(Of Integer), ByVal Original_PtkPro As String, ByVal Original_PtkCan As Global.System.Nullable(Of Integer), ByVal Original_PtkPre As Global.System.Nullable(Of Decimal)) As Integer
            If (PtkNum.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = CType(PtkNum.Value,Integer)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (PtkCaj.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = CType(PtkCaj.Value,Integer)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (PtkPro Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(2),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(2),Global.CoreLab.MySql.MySqlParameter).Value = CType(PtkPro,String)
            End If
            If (PtkCan.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(3),Global.CoreLab.MySql.MySqlParameter).Value = CType(PtkCan.Value,Integer)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(3),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (PtkPre.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(4),Global.CoreLab.MySql.MySqlParameter).Value = CType(PtkPre.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(4),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_Id.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(5),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_Id.Value,Integer)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(5),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_PtkNum.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(6),Global.CoreLab.MySql.MySqlParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(7),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_PtkNum.Value,Integer)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(6),Global.CoreLab.MySql.MySqlParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(7),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_PtkCaj.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(8),Global.CoreLab.MySql.MySqlParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(9),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_PtkCaj.Value,Integer)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(8),Global.CoreLab.MySql.MySqlParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(9),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_PtkPro Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(10),Global.CoreLab.MySql.MySqlParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(11),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(10),Global.CoreLab.MySql.MySqlParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(11),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_PtkPro,String)
            End If
            If (Original_PtkCan.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(12),Global.CoreLab.MySql.MySqlParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(13),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_PtkCan.Value,Integer)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(12),Global.CoreLab.MySql.MySqlParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(13),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_PtkPre.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(14),Global.CoreLab.MySql.MySqlParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(15),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_PtkPre.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(14),Global.CoreLab.MySql.MySqlParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(15),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
