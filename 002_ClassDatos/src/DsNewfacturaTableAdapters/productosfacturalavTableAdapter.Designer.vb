Namespace DsNewfacturaTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class productosfacturalavTableAdapter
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
            tableMapping.DataSetTable = "productosfacturalav"
            tableMapping.ColumnMappings.Add("PFaBen", "PFaBen")
            tableMapping.ColumnMappings.Add("base", "base")
            tableMapping.ColumnMappings.Add("iva", "iva")
            tableMapping.ColumnMappings.Add("Importe", "Importe")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.CoreLab.MySql.MySqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `tpvman`.`productosfacturalav` WHERE ((`Id` = :Original_Id) AND (`PF"& _ 
                "aNum` = :Original_PFaNum) AND ((:IsNull_PFaRef = 1 AND `PFaRef` IS NULL) OR (`PF"& _ 
                "aRef` = :Original_PFaRef)) AND ((:IsNull_PFaCod = 1 AND `PFaCod` IS NULL) OR (`P"& _ 
                "FaCod` = :Original_PFaCod)) AND ((:IsNull_PFaUnd = 1 AND `PFaUnd` IS NULL) OR (`"& _ 
                "PFaUnd` = :Original_PFaUnd)) AND ((:IsNull_PFaCos = 1 AND `PFaCos` IS NULL) OR ("& _ 
                "`PFaCos` = :Original_PFaCos)) AND ((:IsNull_PFaBen = 1 AND `PFaBen` IS NULL) OR "& _ 
                "(`PFaBen` = :Original_PFaBen)) AND ((:IsNull_PFaDto = 1 AND `PFaDto` IS NULL) OR"& _ 
                " (`PFaDto` = :Original_PFaDto)) AND ((:IsNull_PFaVen = 1 AND `PFaVen` IS NULL) O"& _ 
                "R (`PFaVen` = :Original_PFaVen)) AND ((:IsNull_PFaSer = 1 AND `PFaSer` IS NULL) "& _ 
                "OR (`PFaSer` = :Original_PFaSer)) AND ((:IsNull_PFaAno = 1 AND `PFaAno` IS NULL)"& _ 
                " OR (`PFaAno` = :Original_PFaAno)) AND ((:IsNull_PFaALB = 1 AND `PFaALB` IS NULL"& _ 
                ") OR (`PFaALB` = :Original_PFaALB)) AND ((:IsNull_PFaASE = 1 AND `PFaASE` IS NUL"& _ 
                "L) OR (`PFaASE` = :Original_PFaASE)) AND ((:IsNull_PFaAAN = 1 AND `PFaAAN` IS NU"& _ 
                "LL) OR (`PFaAAN` = :Original_PFaAAN)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.CoreLab.MySql.MySqlParameter = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_Id"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "Id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PFaNum"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PFaNum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PFaRef"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PFaRef"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PFaRef"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PFaRef"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PFaCod"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PFaCod"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PFaCod"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PFaCod"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PFaUnd"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PFaUnd"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PFaUnd"
            param.DbType = Global.System.Data.DbType.[Double]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Double]
            param.IsNullable = true
            param.SourceColumn = "PFaUnd"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PFaCos"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PFaCos"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PFaCos"
            param.DbType = Global.System.Data.DbType.[Double]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Double]
            param.IsNullable = true
            param.SourceColumn = "PFaCos"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PFaBen"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PFaBen"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PFaBen"
            param.DbType = Global.System.Data.DbType.[Double]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Double]
            param.IsNullable = true
            param.SourceColumn = "PFaBen"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PFaDto"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PFaDto"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PFaDto"
            param.DbType = Global.System.Data.DbType.[Double]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Double]
            param.IsNullable = true
            param.SourceColumn = "PFaDto"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PFaVen"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PFaVen"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PFaVen"
            param.DbType = Global.System.Data.DbType.[Double]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Double]
            param.IsNullable = true
            param.SourceColumn = "PFaVen"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PFaSer"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PFaSer"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PFaSer"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PFaSer"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PFaAno"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PFaAno"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PFaAno"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PFaAno"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PFaALB"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PFaALB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PFaALB"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PFaALB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PFaASE"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PFaASE"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PFaASE"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PFaASE"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PFaAAN"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PFaAAN"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PFaAAN"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PFaAAN"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.CoreLab.MySql.MySqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `tpvman`.`productosfacturalav` (`PFaNum`, `PFaRef`, `PFaCod`, `PFaUn"& _ 
                "d`, `PFaCos`, `PFaBen`, `PFaDto`, `PFaVen`, `PFaCon`, `PFaSer`, `PFaAno`, `PFaAL"& _ 
                "B`, `PFaASE`, `PFaAAN`) VALUES (:PFaNum, :PFaRef, :PFaCod, :PFaUnd, :PFaCos, :PF"& _ 
                "aBen, :PFaDto, :PFaVen, :PFaCon, :PFaSer, :PFaAno, :PFaALB, :PFaASE, :PFaAAN)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaNum"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PFaNum"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaRef"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PFaRef"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaCod"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PFaCod"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaUnd"
            param.DbType = Global.System.Data.DbType.[Double]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Double]
            param.IsNullable = true
            param.SourceColumn = "PFaUnd"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaCos"
            param.DbType = Global.System.Data.DbType.[Double]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Double]
            param.IsNullable = true
            param.SourceColumn = "PFaCos"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaBen"
            param.DbType = Global.System.Data.DbType.[Double]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Double]
            param.IsNullable = true
            param.SourceColumn = "PFaBen"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaDto"
            param.DbType = Global.System.Data.DbType.[Double]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Double]
            param.IsNullable = true
            param.SourceColumn = "PFaDto"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaVen"
            param.DbType = Global.System.Data.DbType.[Double]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Double]
            param.IsNullable = true
            param.SourceColumn = "PFaVen"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaCon"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Text
            param.IsNullable = true
            param.SourceColumn = "PFaCon"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaSer"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PFaSer"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaAno"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PFaAno"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaALB"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PFaALB"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaASE"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PFaASE"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaAAN"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PFaAAN"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.CoreLab.MySql.MySqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE `tpvman`.`productosfacturalav` SET `PFaNum` = :PFaNum, `PFaRef` = :PFaRef,"& _ 
                " `PFaCod` = :PFaCod, `PFaUnd` = :PFaUnd, `PFaCos` = :PFaCos, `PFaBen` = :PFaBen, "& _ 
                "`PFaDto` = :PFaDto, `PFaVen` = :PFaVen, `PFaCon` = :PFaCon, `PFaSer` = :PFaSer, "& _ 
                "`PFaAno` = :PFaAno, `PFaALB` = :PFaALB, `PFaASE` = :PFaASE, `PFaAAN` = :PFaAAN W"& _ 
                "HERE ((`Id` = :Original_Id) AND (`PFaNum` = :Original_PFaNum) AND ((:IsNull_PFaR"& _ 
                "ef = 1 AND `PFaRef` IS NULL) OR (`PFaRef` = :Original_PFaRef)) AND ((:IsNull_PFa"& _ 
                "Cod = 1 AND `PFaCod` IS NULL) OR (`PFaCod` = :Original_PFaCod)) AND ((:IsNull_PF"& _ 
                "aUnd = 1 AND `PFaUnd` IS NULL) OR (`PFaUnd` = :Original_PFaUnd)) AND ((:IsNull_P"& _ 
                "FaCos = 1 AND `PFaCos` IS NULL) OR (`PFaCos` = :Original_PFaCos)) AND ((:IsNull_"& _ 
                "PFaBen = 1 AND `PFaBen` IS NULL) OR (`PFaBen` = :Original_PFaBen)) AND ((:IsNull"& _ 
                "_PFaDto = 1 AND `PFaDto` IS NULL) OR (`PFaDto` = :Original_PFaDto)) AND ((:IsNul"& _ 
                "l_PFaVen = 1 AND `PFaVen` IS NULL) OR (`PFaVen` = :Original_PFaVen)) AND ((:IsNu"& _ 
                "ll_PFaSer = 1 AND `PFaSer` IS NULL) OR (`PFaSer` = :Original_PFaSer)) AND ((:IsN"& _ 
                "ull_PFaAno = 1 AND `PFaAno` IS NULL) OR (`PFaAno` = :Original_PFaAno)) AND ((:Is"& _ 
                "Null_PFaALB = 1 AND `PFaALB` IS NULL) OR (`PFaALB` = :Original_PFaALB)) AND ((:I"& _ 
                "sNull_PFaASE = 1 AND `PFaASE` IS NULL) OR (`PFaASE` = :Original_PFaASE)) AND ((:"& _ 
                "IsNull_PFaAAN = 1 AND `PFaAAN` IS NULL) OR (`PFaAAN` = :Original_PFaAAN)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaNum"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PFaNum"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaRef"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PFaRef"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaCod"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PFaCod"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaUnd"
            param.DbType = Global.System.Data.DbType.[Double]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Double]
            param.IsNullable = true
            param.SourceColumn = "PFaUnd"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaCos"
            param.DbType = Global.System.Data.DbType.[Double]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Double]
            param.IsNullable = true
            param.SourceColumn = "PFaCos"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaBen"
            param.DbType = Global.System.Data.DbType.[Double]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Double]
            param.IsNullable = true
            param.SourceColumn = "PFaBen"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaDto"
            param.DbType = Global.System.Data.DbType.[Double]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Double]
            param.IsNullable = true
            param.SourceColumn = "PFaDto"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaVen"
            param.DbType = Global.System.Data.DbType.[Double]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Double]
            param.IsNullable = true
            param.SourceColumn = "PFaVen"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaCon"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Text
            param.IsNullable = true
            param.SourceColumn = "PFaCon"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaSer"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PFaSer"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaAno"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PFaAno"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaALB"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PFaALB"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaASE"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PFaASE"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaAAN"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PFaAAN"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_Id"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "Id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PFaNum"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PFaNum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PFaRef"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PFaRef"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PFaRef"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PFaRef"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PFaCod"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PFaCod"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PFaCod"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PFaCod"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PFaUnd"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PFaUnd"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PFaUnd"
            param.DbType = Global.System.Data.DbType.[Double]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Double]
            param.IsNullable = true
            param.SourceColumn = "PFaUnd"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PFaCos"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PFaCos"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PFaCos"
            param.DbType = Global.System.Data.DbType.[Double]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Double]
            param.IsNullable = true
            param.SourceColumn = "PFaCos"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PFaBen"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PFaBen"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PFaBen"
            param.DbType = Global.System.Data.DbType.[Double]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Double]
            param.IsNullable = true
            param.SourceColumn = "PFaBen"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PFaDto"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PFaDto"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PFaDto"
            param.DbType = Global.System.Data.DbType.[Double]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Double]
            param.IsNullable = true
            param.SourceColumn = "PFaDto"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PFaVen"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PFaVen"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PFaVen"
            param.DbType = Global.System.Data.DbType.[Double]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Double]
            param.IsNullable = true
            param.SourceColumn = "PFaVen"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PFaSer"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PFaSer"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PFaSer"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PFaSer"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PFaAno"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PFaAno"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PFaAno"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PFaAno"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PFaALB"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PFaALB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PFaALB"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PFaALB"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PFaASE"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PFaASE"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PFaASE"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PFaASE"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PFaAAN"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int32]
            param.IsNullable = true
            param.SourceColumn = "PFaAAN"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PFaAAN"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PFaAAN"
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
            Me._commandCollection(0).CommandText = "SELECT  productosfacturalav.PFaBen, SUM(productosfacturalav.PFaUnd * productosf"& _ 
                "acturalav.PFaVen) AS base, SUM((productosfacturalav.PFaUnd * productosfacturalav"& _ 
                ".PFaVen) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               * (productosfacturalav.PFaBen /"& _ 
                " 100)) AS iva, SUM(productosfacturalav.PFaUnd * productosfacturalav.PFaVen + (pr"& _ 
                "oductosfacturalav.PFaUnd * productosfacturalav.PFaVen) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               * ("& _ 
                "productosfacturalav.PFaBen / 100)) AS Importe"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     facturasla"& _ 
                "v INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               productosfacturalav ON facturaslav.FacN"& _ 
                "um = productosfacturalav.PFaNum AND facturaslav.FacSer = productosfacturalav.PFa"& _ 
                "Ser AND "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               facturaslav.FacAno = productosfactura"& _ 
                "lav.PFaAno"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (facturaslav.FacDat >= :param1) AND (facturasla"& _ 
                "v.FacDat <= :param2)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY productosfacturalav.PFaBen"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY "& _ 
                "productosfacturalav.PFaBen"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.CoreLab.MySql.MySqlParameter = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "param1"
            param.DbType = Global.System.Data.DbType.Date
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Date
            param.IsNullable = true
            param.SourceColumn = "FacDat"
            Me._commandCollection(0).Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "param2"
            param.DbType = Global.System.Data.DbType.Date
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Date
            param.IsNullable = true
            param.SourceColumn = "FacDat"
            Me._commandCollection(0).Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsNewfactura.productosfacturalavDataTable, ByVal param1 As Global.System.Nullable(Of Date), ByVal param2 As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (param1.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = CType(param1.Value,Date)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (param2.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = CType(param2.Value,Date)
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
        Public Overloads Overridable Function GetData(ByVal param1 As Global.System.Nullable(Of Date), ByVal param2 As Global.System.Nullable(Of Date)) As DsNewfactura.productosfacturalavDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (param1.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = CType(param1.Value,Date)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (param2.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = CType(param2.Value,Date)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DsNewfactura.productosfacturalavDataTable = New DsNewfactura.productosfacturalavDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsNewfactura.productosfacturalavDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsNewfactura) As Integer
            Return Me.Adapter.Update(dataSet, "productosfacturalav")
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
        Public Overloads Overridable Function Delete(ByVal Original_Id As Integer, ByVal Original_PFaNum As Integer, ByVal Original_PFaRef As String, ByVal Original_PFaCod As String, ByVal Original_PFaUnd As Global.System.Nullable(Of Double), ByVal Original_PFaCos As Global.System.Nullable(Of Double), ByVal Original_PFaBen As Global.System.Nullable(Of Double), ByVal Original_PFaDto As Global.System.Nullable(Of Double), ByVal Original_PFaVen As Global.System.Nullable(Of Double), ByVal Original_PFaSer As String, ByVal Original_PFaAno As String, ByVal Original_PFaALB As Global.System.Nullable(Of Integer), ByVal Original_PFaASE As String, ByVal Original_PFaAAN As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Id,Integer)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_PFaNum,Integer)
            If (Original_PFaRef Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_PFaRef,String)
            End If
            If (Original_PFaCod Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_PFaCod,String)
            End If
            If (Original_PFaUnd.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_PFaUnd.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Original_PFaCos.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_PFaCos.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (Original_PFaBen.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_PFaBen.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Original_PFaDto.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_PFaDto.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Original_PFaVen.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_PFaVen.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Original_PFaSer Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_PFaSer,String)
            End If
            If (Original_PFaAno Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_PFaAno,String)
            End If
            If (Original_PFaALB.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_PFaALB.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (Original_PFaASE Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_PFaASE,String)
            End If
            If (Original_PFaAAN Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_PFaAAN,String)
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
        Public Overloads Overridable Function Insert(ByVal PFaNum As Integer, ByVal PFaRef As String, ByVal PFaCod As String, ByVal PFaUnd As Global.System.Nullable(Of Double), ByVal PFaCos As Global.System.Nullable(Of Double), ByVal PFaBen As Global.System.Nullable(Of Double), ByVal PFaDto As Global.System.Nullable(Of Double), ByVal PFaVen As Global.System.Nullable(Of Double), ByVal PFaCon As String, ByVal PFaSer As String, ByVal PFaAno As String, ByVal PFaALB As Global.System.Nullable(Of Integer), ByVal PFaASE As String, ByVal PFaAAN As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(PFaNum,Integer)
            If (PFaRef Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(PFaRef,String)
            End If
            If (PFaCod Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(PFaCod,String)
            End If
            If (PFaUnd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(PFaUnd.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (PFaCos.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(PFaCos.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (PFaBen.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(PFaBen.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (PFaDto.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(PFaDto.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (PFaVen.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(PFaVen.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (PFaCon Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(PFaCon,String)
            End If
            If (PFaSer Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(PFaSer,String)
            End If
            If (PFaAno Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(PFaAno,String)
            End If
            If (PFaALB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(PFaALB.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (PFaASE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(PFaASE,String)
            End If
            If (PFaAAN Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(PFaAAN,String)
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
        Public Overloads Overridable Function Update(ByVal PFaNum As Integer, ByVal PFaRef As String, ByVal PFaCod As String, ByVal PFaUnd As Global.System.Nullable(Of Double), ByVal PFaCos As Global.System.Nullable(Of Double), ByVal PFaBen As Global.System.Nullable(Of Double), ByVal PFaDto As Global.System.Nullable(Of Double), ByVal PFaVen As Global.System.Nullable(Of Double), ByVal PFaCon As String, ByVal PFaSer As String, ByVal PFaAno As String, ByVal PFaALB As Global.System.Nullable(Of Integer), ByVal PFaASE As String, ByVal PFaAAN As String, ByVal Original_Id As Integer, ByVal Original_PFaNum As Integer, ByVal Original_PFaRef As String, ByVal Original_PFaCod As String, ByVal Original_PFaUnd As Global.System.Nullable(Of Double), ByVal Original_PFaCos As Global.System.Nullable(Of Double), ByVal Original_PFaBen As Global.System.Nullable(Of Double), ByVal Original_PFaDto As Global.System.Nullable(Of Double), ByVal Original_PFaVen As Global.System.Nullable(Of Double), ByVal Original_PFaSer As String, ByVal Original_PFaAno As String, ByVal Original_PFaALB As Global.System.Nullable(Of Integer), ByVal Original_PFaASE As String, ByVal Original_PFaAAN As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(PFaNum,Integer)
            If (PFaRef Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(PFaRef,String)
            End If
            If (PFaCod Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(PFaCod,String)
            End If
            If (PFaUnd.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(PFaUnd.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (PFaCos.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(PFaCos.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (PFaBen.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(PFaBen.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (PFaDto.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(PFaDto.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (PFaVen.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(PFaVen.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (PFaCon Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(PFaCon,String)
            End If
            If (PFaSer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(PFaSer,String)
            End If
            If (PFaAno Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(PFaAno,String)
            End If
            If (PFaALB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(PFaALB.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (PFaASE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(PFaASE,String)
            End If
            If (PFaAAN Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(PFaAAN,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_Id,Integer)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_PFaNum,Integer)
            If (Original_PFaRef Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_PFaRef,String)
            End If
            If (Original_PFaCod Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_PFaCod,String)
            End If
            If (Original_PFaUnd.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_PFaUnd.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (Original_PFaCos.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_PFaCos.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (Original_PFaBen.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_PFaBen.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Original_PFaDto.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_PFaDto.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Original_PFaVen.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_PFaVen.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (Original_PFaSer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_PFaSer,String)
            End If
            If (Original_PFaAno Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_PFaAno,String)
            End If
            If (Original_PFaALB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_PFaALB.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (Original_PFaASE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_PFaASE,String)
            End If
            If (Original_PFaAAN Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_PFaAAN,String)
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
