Namespace DsPresupuestosTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class detallepresupuestoTableAdapter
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
            tableMapping.DataSetTable = "detallepresupuesto"
            tableMapping.ColumnMappings.Add("PPrNum", "PPrNum")
            tableMapping.ColumnMappings.Add("PPrRef", "PPrRef")
            tableMapping.ColumnMappings.Add("PPrCod", "PPrCod")
            tableMapping.ColumnMappings.Add("PPrUnd", "PPrUnd")
            tableMapping.ColumnMappings.Add("PPrCos", "PPrCos")
            tableMapping.ColumnMappings.Add("PPrBen", "PPrBen")
            tableMapping.ColumnMappings.Add("PPrVen", "PPrVen")
            tableMapping.ColumnMappings.Add("PPrCon", "PPrCon")
            tableMapping.ColumnMappings.Add("Id", "Id")
            tableMapping.ColumnMappings.Add("PPrDto", "PPrDto")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.CoreLab.MySql.MySqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `tpvman`.`detallepresupuesto` WHERE ((`PPrNum` = :Original_PPrNum) A"& _ 
                "ND ((:IsNull_PPrRef = 1 AND `PPrRef` IS NULL) OR (`PPrRef` = :Original_PPrRef))"& _ 
                " AND ((:IsNull_PPrCod = 1 AND `PPrCod` IS NULL) OR (`PPrCod` = :Original_PPrCod)"& _ 
                ") AND ((:IsNull_PPrUnd = 1 AND `PPrUnd` IS NULL) OR (`PPrUnd` = :Original_PPrUnd"& _ 
                ")) AND ((:IsNull_PPrCos = 1 AND `PPrCos` IS NULL) OR (`PPrCos` = :Original_PPrCo"& _ 
                "s)) AND ((:IsNull_PPrBen = 1 AND `PPrBen` IS NULL) OR (`PPrBen` = :Original_PPrB"& _ 
                "en)) AND ((:IsNull_PPrVen = 1 AND `PPrVen` IS NULL) OR (`PPrVen` = :Original_PPr"& _ 
                "Ven)) AND (`Id` = :Original_Id) AND ((:IsNull_PPrDto = 1 AND `PPrDto` IS NULL) O"& _ 
                "R (`PPrDto` = :Original_PPrDto)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.CoreLab.MySql.MySqlParameter = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PPrNum"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int32
            param.IsNullable = true
            param.SourceColumn = "PPrNum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PPrRef"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int32
            param.IsNullable = true
            param.SourceColumn = "PPrRef"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PPrRef"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Text
            param.IsNullable = true
            param.SourceColumn = "PPrRef"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PPrCod"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int32
            param.IsNullable = true
            param.SourceColumn = "PPrCod"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PPrCod"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Text
            param.IsNullable = true
            param.SourceColumn = "PPrCod"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PPrUnd"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int32
            param.IsNullable = true
            param.SourceColumn = "PPrUnd"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PPrUnd"
            param.DbType = Global.System.Data.DbType.Double
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Double
            param.IsNullable = true
            param.SourceColumn = "PPrUnd"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PPrCos"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int32
            param.IsNullable = true
            param.SourceColumn = "PPrCos"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PPrCos"
            param.DbType = Global.System.Data.DbType.Double
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Double
            param.IsNullable = true
            param.SourceColumn = "PPrCos"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PPrBen"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int32
            param.IsNullable = true
            param.SourceColumn = "PPrBen"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PPrBen"
            param.DbType = Global.System.Data.DbType.Double
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Double
            param.IsNullable = true
            param.SourceColumn = "PPrBen"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PPrVen"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int32
            param.IsNullable = true
            param.SourceColumn = "PPrVen"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PPrVen"
            param.DbType = Global.System.Data.DbType.Double
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Double
            param.IsNullable = true
            param.SourceColumn = "PPrVen"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_Id"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int32
            param.IsNullable = true
            param.SourceColumn = "Id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PPrDto"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int32
            param.IsNullable = true
            param.SourceColumn = "PPrDto"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PPrDto"
            param.DbType = Global.System.Data.DbType.Double
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Double
            param.IsNullable = true
            param.SourceColumn = "PPrDto"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.CoreLab.MySql.MySqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `tpvman`.`detallepresupuesto` (`PPrNum`, `PPrRef`, `PPrCod`, `PPrUnd"& _ 
                "`, `PPrCos`, `PPrBen`, `PPrVen`, `PPrCon`, `PPrDto`) VALUES (:PPrNum, :PPrRef, :"& _ 
                "PPrCod, :PPrUnd, :PPrCos, :PPrBen, :PPrVen, :PPrCon, :PPrDto)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PPrNum"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int32
            param.IsNullable = true
            param.SourceColumn = "PPrNum"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PPrRef"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Text
            param.IsNullable = true
            param.SourceColumn = "PPrRef"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PPrCod"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Text
            param.IsNullable = true
            param.SourceColumn = "PPrCod"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PPrUnd"
            param.DbType = Global.System.Data.DbType.Double
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Double
            param.IsNullable = true
            param.SourceColumn = "PPrUnd"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PPrCos"
            param.DbType = Global.System.Data.DbType.Double
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Double
            param.IsNullable = true
            param.SourceColumn = "PPrCos"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PPrBen"
            param.DbType = Global.System.Data.DbType.Double
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Double
            param.IsNullable = true
            param.SourceColumn = "PPrBen"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PPrVen"
            param.DbType = Global.System.Data.DbType.Double
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Double
            param.IsNullable = true
            param.SourceColumn = "PPrVen"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PPrCon"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PPrCon"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PPrDto"
            param.DbType = Global.System.Data.DbType.Double
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Double
            param.IsNullable = true
            param.SourceColumn = "PPrDto"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.CoreLab.MySql.MySqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE `tpvman`.`detallepresupuesto` SET `PPrNum` = :PPrNum, `PPrRef` = :PPrRef, "& _ 
                "`PPrCod` = :PPrCod, `PPrUnd` = :PPrUnd, `PPrCos` = :PPrCos, `PPrBen` = :PPrBen, "& _ 
                "`PPrVen` = :PPrVen, `PPrCon` = :PPrCon, `PPrDto` = :PPrDto WHERE ((`PPrNum` = :O"& _ 
                "riginal_PPrNum) AND ((:IsNull_PPrRef = 1 AND `PPrRef` IS NULL) OR (`PPrRef` = :O"& _ 
                "riginal_PPrRef)) AND ((:IsNull_PPrCod = 1 AND `PPrCod` IS NULL) OR (`PPrCod` = :"& _ 
                "Original_PPrCod)) AND ((:IsNull_PPrUnd = 1 AND `PPrUnd` IS NULL) OR (`PPrUnd` = "& _ 
                ":Original_PPrUnd)) AND ((:IsNull_PPrCos = 1 AND `PPrCos` IS NULL) OR (`PPrCos` ="& _ 
                " :Original_PPrCos)) AND ((:IsNull_PPrBen = 1 AND `PPrBen` IS NULL) OR (`PPrBen`"& _ 
                " = :Original_PPrBen)) AND ((:IsNull_PPrVen = 1 AND `PPrVen` IS NULL) OR (`PPrVen"& _ 
                "` = :Original_PPrVen)) AND (`Id` = :Original_Id) AND ((:IsNull_PPrDto = 1 AND `P"& _ 
                "PrDto` IS NULL) OR (`PPrDto` = :Original_PPrDto)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PPrNum"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int32
            param.IsNullable = true
            param.SourceColumn = "PPrNum"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PPrRef"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Text
            param.IsNullable = true
            param.SourceColumn = "PPrRef"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PPrCod"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Text
            param.IsNullable = true
            param.SourceColumn = "PPrCod"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PPrUnd"
            param.DbType = Global.System.Data.DbType.Double
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Double
            param.IsNullable = true
            param.SourceColumn = "PPrUnd"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PPrCos"
            param.DbType = Global.System.Data.DbType.Double
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Double
            param.IsNullable = true
            param.SourceColumn = "PPrCos"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PPrBen"
            param.DbType = Global.System.Data.DbType.Double
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Double
            param.IsNullable = true
            param.SourceColumn = "PPrBen"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PPrVen"
            param.DbType = Global.System.Data.DbType.Double
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Double
            param.IsNullable = true
            param.SourceColumn = "PPrVen"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PPrCon"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = true
            param.SourceColumn = "PPrCon"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PPrDto"
            param.DbType = Global.System.Data.DbType.Double
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Double
            param.IsNullable = true
            param.SourceColumn = "PPrDto"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PPrNum"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int32
            param.IsNullable = true
            param.SourceColumn = "PPrNum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PPrRef"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int32
            param.IsNullable = true
            param.SourceColumn = "PPrRef"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PPrRef"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Text
            param.IsNullable = true
            param.SourceColumn = "PPrRef"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PPrCod"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int32
            param.IsNullable = true
            param.SourceColumn = "PPrCod"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PPrCod"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Text
            param.IsNullable = true
            param.SourceColumn = "PPrCod"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PPrUnd"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int32
            param.IsNullable = true
            param.SourceColumn = "PPrUnd"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PPrUnd"
            param.DbType = Global.System.Data.DbType.Double
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Double
            param.IsNullable = true
            param.SourceColumn = "PPrUnd"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PPrCos"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int32
            param.IsNullable = true
            param.SourceColumn = "PPrCos"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PPrCos"
            param.DbType = Global.System.Data.DbType.Double
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Double
            param.IsNullable = true
            param.SourceColumn = "PPrCos"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PPrBen"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int32
            param.IsNullable = true
            param.SourceColumn = "PPrBen"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PPrBen"
            param.DbType = Global.System.Data.DbType.Double
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Double
            param.IsNullable = true
            param.SourceColumn = "PPrBen"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PPrVen"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int32
            param.IsNullable = true
            param.SourceColumn = "PPrVen"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PPrVen"
            param.DbType = Global.System.Data.DbType.Double
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Double
            param.IsNullable = true
            param.SourceColumn = "PPrVen"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_Id"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int32
            param.IsNullable = true
            param.SourceColumn = "Id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_PPrDto"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int32
            param.IsNullable = true
            param.SourceColumn = "PPrDto"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PPrDto"
            param.DbType = Global.System.Data.DbType.Double
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Double
            param.IsNullable = true
            param.SourceColumn = "PPrDto"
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
            Me._commandCollection(0).CommandText = "SELECT PPrNum, PPrRef, PPrCod, PPrUnd, PPrCos, PPrBen, PPrVen, PPrCon, Id, PPrDto"& _ 
                " FROM tpvman.detallepresupuesto"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsPresupuestos.detallepresupuestoDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DsPresupuestos.detallepresupuestoDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsPresupuestos.detallepresupuestoDataTable = New DsPresupuestos.detallepresupuestoDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsPresupuestos.detallepresupuestoDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsPresupuestos) As Integer
            Return Me.Adapter.Update(dataSet, "detallepresupuesto")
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
        Public Overloads Overridable Function Delete(ByVal Original_PPrNum As Integer, ByVal Original_PPrRef As String, ByVal Original_PPrCod As String, ByVal Original_PPrUnd As Global.System.Nullable(Of Double), ByVal Original_PPrCos As Global.System.Nullable(Of Double), ByVal Original_PPrBen As Global.System.Nullable(Of Double), ByVal Original_PPrVen As Global.System.Nullable(Of Double), ByVal Original_Id As Integer, ByVal Original_PPrDto As Global.System.Nullable(Of Double)) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_PPrNum,Integer)
            If (Original_PPrRef Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_PPrRef,String)
            End If
            If (Original_PPrCod Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_PPrCod,String)
            End If
            If (Original_PPrUnd.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_PPrUnd.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Original_PPrCos.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_PPrCos.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Original_PPrBen.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_PPrBen.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Original_PPrVen.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_PPrVen.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Id,Integer)
            If (Original_PPrDto.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_PPrDto.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(15).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Insert(ByVal PPrNum As Integer, ByVal PPrRef As String, ByVal PPrCod As String, ByVal PPrUnd As Global.System.Nullable(Of Double), ByVal PPrCos As Global.System.Nullable(Of Double), ByVal PPrBen As Global.System.Nullable(Of Double), ByVal PPrVen As Global.System.Nullable(Of Double), ByVal PPrCon As String, ByVal PPrDto As Global.System.Nullable(Of Double)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(PPrNum,Integer)
            If (PPrRef Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(PPrRef,String)
            End If
            If (PPrCod Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(PPrCod,String)
            End If
            If (PPrUnd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(PPrUnd.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (PPrCos.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(PPrCos.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (PPrBen.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(PPrBen.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (PPrVen.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(PPrVen.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (PPrCon Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(PPrCon,String)
            End If
            If (PPrDto.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(PPrDto.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Update(ByVal PPrNum As Integer, ByVal PPrRef As String, ByVal PPrCod As String, ByVal PPrUnd As Global.System.Nullable(Of Double), ByVal PPrCos As Global.System.Nullable(Of Double), ByVal PPrBen As Global.System.Nullable(Of Double), ByVal PPrVen As Global.System.Nullable(Of Double), ByVal PPrCon As String, ByVal PPrDto As Global.System.Nullable(Of Double), ByVal Original_PPrNum As Integer, ByVal Original_PPrRef As String, ByVal Original_PPrCod As String, ByVal Original_PPrUnd As Global.System.Nullable(Of Double), ByVal Original_PPrCos As Global.System.Nullable(Of Double), ByVal Original_PPrBen As Global.System.Nullable(Of Double), ByVal Original_PPrVen As Global.System.Nullable(Of Double), ByVal Original_Id As Integer, ByVal Original_PPrDto As Global.System.Nullable(Of Double)) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(PPrNum,Integer)
            If (PPrRef Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(PPrRef,String)
            End If
            If (PPrCod Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(PPrCod,String)
            End If
            If (PPrUnd.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(PPrUnd.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (PPrCos.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(PPrCos.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (PPrBen.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(PPrBen.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (PPrVen.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(PPrVen.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (PPrCon Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(PPrCon,String)
            End If
            If (PPrDto.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(PPrDto.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_PPrNum,Integer)
            If (Original_PPrRef Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_PPrRef,String)
            End If
            If (Original_PPrCod Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_PPrCod,String)
            End If
            If (Original_PPrUnd.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_PPrUnd.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Original_PPrCos.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_PPrCos.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Original_PPrBen.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_PPrBen.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Original_PPrVen.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_PPrVen.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Id,Integer)
            If (Original_PPrDto.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_PPrDto.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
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
