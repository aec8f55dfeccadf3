Option Strict Off
Option Explicit On

Namespace DsProductosTicketTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class productosticket23TableAdapter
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
            tableMapping.DataSetTable = "productosticket23"
            tableMapping.ColumnMappings.Add("PtkNum", "PtkNum")
            tableMapping.ColumnMappings.Add("PtkCaj", "PtkCaj")
            tableMapping.ColumnMappings.Add("PtkPro", "PtkPro")
            tableMapping.ColumnMappings.Add("PtkCan", "PtkCan")
            tableMapping.ColumnMappings.Add("PtkPre", "PtkPre")
            tableMapping.ColumnMappings.Add("PtkDto", "PtkDto")
            tableMapping.ColumnMappings.Add("Importe", "Importe")
            tableMapping.ColumnMappings.Add("PtkDes", "PtkDes")
            tableMapping.ColumnMappings.Add("Id", "Id")
            tableMapping.ColumnMappings.Add("PtkIva", "PtkIva")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.CoreLab.MySql.MySqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `tpvman`.`productosticket` WHERE (((:IsNull_PtkNum = 1 AND `PtkNum` "& _ 
                "IS NULL) OR (`PtkNum` = :Original_PtkNum)) AND ((:IsNull_PtkCaj = 1 AND `PtkCaj`"& _ 
                " IS NULL) OR (`PtkCaj` = :Original_PtkCaj)) AND ((:IsNull_PtkPro = 1 AND `PtkPro"& _ 
                "` IS NULL) OR (`PtkPro` = :Original_PtkPro)) AND ((:IsNull_PtkCan = 1 AND `PtkCa"& _ 
                "n` IS NULL) OR (`PtkCan` = :Original_PtkCan)) AND ((:IsNull_PtkPre = 1 AND `PtkP"& _ 
                "re` IS NULL) OR (`PtkPre` = :Original_PtkPre)) AND ((:IsNull_PtkDto = 1 AND `Ptk"& _ 
                "Dto` IS NULL) OR (`PtkDto` = :Original_PtkDto)) AND ((:IsNull_PtkDes = 1 AND `Pt"& _ 
                "kDes` IS NULL) OR (`PtkDes` = :Original_PtkDes)) AND (`Id` = :Original_Id) AND (("& _ 
                ":IsNull_PtkIva = 1 AND `PtkIva` IS NULL) OR (`PtkIva` = :Original_PtkIva)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.CoreLab.MySql.MySqlParameter = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PtkNum"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkNum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PtkNum"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkNum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PtkCaj"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkCaj"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PtkCaj"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkCaj"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PtkPro"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkPro"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PtkPro"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PtkPro"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PtkCan"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkCan"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PtkCan"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkCan"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PtkPre"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkPre"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PtkPre"
            param.DbType = Global.System.Data.DbType.Double
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Double
            param.IsNullable = true
            param.SourceColumn = "PtkPre"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PtkDto"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkDto"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PtkDto"
            param.DbType = Global.System.Data.DbType.Double
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Double
            param.IsNullable = true
            param.SourceColumn = "PtkDto"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PtkDes"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkDes"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PtkDes"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PtkDes"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_Id"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "Id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PtkIva"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkIva"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PtkIva"
            param.DbType = Global.System.Data.DbType.Double
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Double
            param.IsNullable = true
            param.SourceColumn = "PtkIva"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.CoreLab.MySql.MySqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `tpvman`.`productosticket` (`PtkNum`, `PtkCaj`, `PtkPro`, `PtkCan`, "& _ 
                "`PtkPre`, `PtkDto`, `PtkDes`, `PtkIva`) VALUES (:PtkNum, :PtkCaj, :PtkPro, :PtkC"& _ 
                "an, :PtkPre, :PtkDto, :PtkDes, :PtkIva)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PtkNum"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkNum"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PtkCaj"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkCaj"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PtkPro"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PtkPro"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PtkCan"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkCan"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PtkPre"
            param.DbType = Global.System.Data.DbType.Double
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Double
            param.IsNullable = true
            param.SourceColumn = "PtkPre"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PtkDto"
            param.DbType = Global.System.Data.DbType.Double
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Double
            param.IsNullable = true
            param.SourceColumn = "PtkDto"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PtkDes"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PtkDes"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PtkIva"
            param.DbType = Global.System.Data.DbType.Double
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Double
            param.IsNullable = true
            param.SourceColumn = "PtkIva"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.CoreLab.MySql.MySqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE `tpvman`.`productosticket` SET `PtkNum` = :PtkNum, `PtkCaj` = :PtkCaj, `Ptk"& _ 
                "Pro` = :PtkPro, `PtkCan` = :PtkCan, `PtkPre` = :PtkPre, `PtkDto` = :PtkDto, `Ptk"& _ 
                "Des` = :PtkDes, `PtkIva` = :PtkIva WHERE (((:IsNull_PtkNum = 1 AND `PtkNum` IS N"& _ 
                "ULL) OR (`PtkNum` = :Original_PtkNum)) AND ((:IsNull_PtkCaj = 1 AND `PtkCaj` IS "& _ 
                "NULL) OR (`PtkCaj` = :Original_PtkCaj)) AND ((:IsNull_PtkPro = 1 AND `PtkPro` IS"& _ 
                " NULL) OR (`PtkPro` = :Original_PtkPro)) AND ((:IsNull_PtkCan = 1 AND `PtkCan` I"& _ 
                "S NULL) OR (`PtkCan` = :Original_PtkCan)) AND ((:IsNull_PtkPre = 1 AND `PtkPre` "& _ 
                "IS NULL) OR (`PtkPre` = :Original_PtkPre)) AND ((:IsNull_PtkDto = 1 AND `PtkDto`"& _ 
                " IS NULL) OR (`PtkDto` = :Original_PtkDto)) AND ((:IsNull_PtkDes = 1 AND `PtkDes"& _ 
                "` IS NULL) OR (`PtkDes` = :Original_PtkDes)) AND (`Id` = :Original_Id) AND ((:IsN"& _ 
                "ull_PtkIva = 1 AND `PtkIva` IS NULL) OR (`PtkIva` = :Original_PtkIva)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PtkNum"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkNum"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PtkCaj"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkCaj"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PtkPro"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PtkPro"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PtkCan"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkCan"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PtkPre"
            param.DbType = Global.System.Data.DbType.Double
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Double
            param.IsNullable = true
            param.SourceColumn = "PtkPre"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PtkDto"
            param.DbType = Global.System.Data.DbType.Double
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Double
            param.IsNullable = true
            param.SourceColumn = "PtkDto"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PtkDes"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PtkDes"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PtkIva"
            param.DbType = Global.System.Data.DbType.Double
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Double
            param.IsNullable = true
            param.SourceColumn = "PtkIva"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PtkNum"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkNum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PtkNum"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkNum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PtkCaj"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkCaj"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PtkCaj"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkCaj"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PtkPro"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkPro"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PtkPro"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PtkPro"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PtkCan"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkCan"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PtkCan"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkCan"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PtkPre"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkPre"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PtkPre"
            param.DbType = Global.System.Data.DbType.Double
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Double
            param.IsNullable = true
            param.SourceColumn = "PtkPre"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PtkDto"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkDto"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PtkDto"
            param.DbType = Global.System.Data.DbType.Double
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Double
            param.IsNullable = true
            param.SourceColumn = "PtkDto"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PtkDes"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkDes"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PtkDes"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PtkDes"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_Id"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "Id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PtkIva"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkIva"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PtkIva"
            param.DbType = Global.System.Data.DbType.Double
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Double
            param.IsNullable = true
            param.SourceColumn = "PtkIva"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.CoreLab.MySql.MySqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.tpvninoConnectionString1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.CoreLab.MySql.MySqlCommand(0) {}
            Me._commandCollection(0) = New Global.CoreLab.MySql.MySqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT  PtkNum, PtkCaj, PtkPro, PtkCan, PtkPre, PtkDto, PtkCan * PtkPre - PtkCan *"& _ 
                " PtkPre * PtkDto / 100 AS Importe, PtkDes, Id, PtkIva"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM     productosticket"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE  (PtkNum = :PARAM1) AND (PtkCaj = :PARAM2)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "ORDER BY Id"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.CoreLab.MySql.MySqlParameter = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM1"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkNum"
            Me._commandCollection(0).Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM2"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkCaj"
            Me._commandCollection(0).Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsProductosTicket.productosticket23DataTable, ByVal PARAM1 As Global.System.Nullable(Of Integer), ByVal PARAM2 As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (PARAM1.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM1.Value,Integer)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (PARAM2.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM2.Value,Integer)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal PARAM1 As Global.System.Nullable(Of Integer), ByVal PARAM2 As Global.System.Nullable(Of Integer)) As DsProductosTicket.productosticket23DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (PARAM1.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM1.Value,Integer)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (PARAM2.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM2.Value,Integer)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DsProductosTicket.productosticket23DataTable = New DsProductosTicket.productosticket23DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsProductosTicket.productosticket23DataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsProductosTicket) As Integer
            Return Me.Adapter.Update(dataSet, "productosticket23")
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
        Public Overloads Overridable Function Delete(ByVal Original_PtkNum As Global.System.Nullable(Of Integer), ByVal Original_PtkCaj As Global.System.Nullable(Of Integer), ByVal Original_PtkPro As String, ByVal Original_PtkCan As Global.System.Nullable(Of Integer), ByVal Original_PtkPre As Global.System.Nullable(Of Double), ByVal Original_PtkDto As Global.System.Nullable(Of Double), ByVal Original_PtkDes As String, ByVal Original_Id As Integer, ByVal Original_PtkIva As Global.System.Nullable(Of Double)) As Integer
            If (Original_PtkNum.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_PtkNum.Value,Integer)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_PtkCaj.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(2),Global.CoreLab.MySql.MySqlParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(3),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_PtkCaj.Value,Integer)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(2),Global.CoreLab.MySql.MySqlParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(3),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_PtkPro Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(4),Global.CoreLab.MySql.MySqlParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(5),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(4),Global.CoreLab.MySql.MySqlParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(5),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_PtkPro,String)
            End If
            If (Original_PtkCan.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(6),Global.CoreLab.MySql.MySqlParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(7),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_PtkCan.Value,Integer)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(6),Global.CoreLab.MySql.MySqlParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(7),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_PtkPre.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(8),Global.CoreLab.MySql.MySqlParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(9),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_PtkPre.Value,Double)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(8),Global.CoreLab.MySql.MySqlParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(9),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_PtkDto.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(10),Global.CoreLab.MySql.MySqlParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(11),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_PtkDto.Value,Double)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(10),Global.CoreLab.MySql.MySqlParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(11),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_PtkDes Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(12),Global.CoreLab.MySql.MySqlParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(13),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(12),Global.CoreLab.MySql.MySqlParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(13),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_PtkDes,String)
            End If
            CType(Me.Adapter.DeleteCommand.Parameters(14),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_Id,Integer)
            If (Original_PtkIva.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(15),Global.CoreLab.MySql.MySqlParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(16),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_PtkIva.Value,Double)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(15),Global.CoreLab.MySql.MySqlParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(16),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Insert(ByVal PtkNum As Global.System.Nullable(Of Integer), ByVal PtkCaj As Global.System.Nullable(Of Integer), ByVal PtkPro As String, ByVal PtkCan As Global.System.Nullable(Of Integer), ByVal PtkPre As Global.System.Nullable(Of Double), ByVal PtkDto As Global.System.Nullable(Of Double), ByVal PtkDes As String, ByVal PtkIva As Global.System.Nullable(Of Double)) As Integer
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
                CType(Me.Adapter.InsertCommand.Parameters(4),Global.CoreLab.MySql.MySqlParameter).Value = CType(PtkPre.Value,Double)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(4),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (PtkDto.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(5),Global.CoreLab.MySql.MySqlParameter).Value = CType(PtkDto.Value,Double)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(5),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (PtkDes Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(6),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(6),Global.CoreLab.MySql.MySqlParameter).Value = CType(PtkDes,String)
            End If
            If (PtkIva.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(7),Global.CoreLab.MySql.MySqlParameter).Value = CType(PtkIva.Value,Double)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(7),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Update(ByVal PtkNum As Global.System.Nullable(Of Integer), ByVal PtkCaj As Global.System.Nullable(Of Integer), ByVal PtkPro As String, ByVal PtkCan As Global.System.Nullable(Of Integer), ByVal PtkPre As Global.System.Nullable(Of Double), ByVal PtkDto As Global.System.Nullable(Of Double), ByVal PtkDes As String, ByVal PtkIva As Global.System.Nullable(Of Double), ByVal Original_PtkNum As Global.System.Nullable(Of Integer), ByVal Original_PtkCaj As Global.System.Nullable(Of Integer), ByVal Original_PtkPro As String, ByVal Original_PtkCan As Global.System.Nullable(Of Integer), ByVal Original_PtkPre As Global.System.Nullable(Of Double), ByVal Original_PtkDto As Global.System.Nullable(Of Double), ByVal Original_PtkDes As String, ByVal Original_Id As Integer, ByVal Original_PtkIva As Global.System.Nullable(Of Double)) As Integer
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
                CType(Me.Adapter.UpdateCommand.Parameters(4),Global.CoreLab.MySql.MySqlParameter).Value = CType(PtkPre.Value,Double)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(4),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (PtkDto.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(5),Global.CoreLab.MySql.MySqlParameter).Value = CType(PtkDto.Value,Double)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(5),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (PtkDes Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(6),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(6),Global.CoreLab.MySql.MySqlParameter).Value = CType(PtkDes,String)
            End If
            If (PtkIva.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(7),Global.CoreLab.MySql.MySqlParameter).Value = CType(PtkIva.Value,Double)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(7),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_PtkNum.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(8),Global.CoreLab.MySql.MySqlParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(9),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_PtkNum.Value,Integer)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(8),Global.CoreLab.MySql.MySqlParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(9),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_PtkCaj.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(10),Global.CoreLab.MySql.MySqlParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(11),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_PtkCaj.Value,Integer)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(10),Global.CoreLab.MySql.MySqlParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(11),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_PtkPro Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(12),Global.CoreLab.MySql.MySqlParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(13),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(12),Global.CoreLab.MySql.MySqlParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(13),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_PtkPro,String)
            End If
            If (Original_PtkCan.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(14),Global.CoreLab.MySql.MySqlParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(15),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_PtkCan.Value,Integer)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(14),Global.CoreLab.MySql.MySqlParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(15),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_PtkPre.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(16),Global.CoreLab.MySql.MySqlParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(17),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_PtkPre.Value,Double)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(16),Global.CoreLab.MySql.MySqlParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(17),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_PtkDto.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(18),Global.CoreLab.MySql.MySqlParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(19),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_PtkDto.Value,Double)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(18),Global.CoreLab.MySql.MySqlParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(19),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_PtkDes Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(20),Global.CoreLab.MySql.MySqlParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(21),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(20),Global.CoreLab.MySql.MySqlParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(21),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_PtkDes,String)
            End If
            CType(Me.Adapter.UpdateCommand.Parameters(22),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_Id,Integer)
            If (Original_PtkIva.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(23),Global.CoreLab.MySql.MySqlParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(24),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_PtkIva.Value,Double)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(23),Global.CoreLab.MySql.MySqlParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(24),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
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
