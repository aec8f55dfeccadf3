Option Strict Off
Option Explicit On

Namespace DsNewfacturaTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True), _
     Global.System.ComponentModel.DataObjectAttribute(True), _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class facturaslavTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As CoreLab.MySql.MySqlDataAdapter

        Private _connection As CoreLab.MySql.MySqlConnection

        Private _commandCollection() As Global.CoreLab.MySql.MySqlCommand

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private ReadOnly Property Adapter() As Global.CoreLab.MySql.MySqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Property Connection() As Global.CoreLab.MySql.MySqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(ByVal value As Global.CoreLab.MySql.MySqlConnection)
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
                        CType(Me.CommandCollection(i), Global.CoreLab.MySql.MySqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected ReadOnly Property CommandCollection() As Global.CoreLab.MySql.MySqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitAdapter()
            Me._adapter = New Global.CoreLab.MySql.MySqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "facturaslav"
            tableMapping.ColumnMappings.Add("FacNum", "FacNum")
            tableMapping.ColumnMappings.Add("FacCli", "FacCli")
            tableMapping.ColumnMappings.Add("FacDat", "FacDat")
            tableMapping.ColumnMappings.Add("FacEst", "FacEst")
            tableMapping.ColumnMappings.Add("FacRet", "FacRet")
            tableMapping.ColumnMappings.Add("FacObs", "FacObs")
            tableMapping.ColumnMappings.Add("PFaBen", "PFaBen")
            tableMapping.ColumnMappings.Add("CliNom", "CliNom")
            tableMapping.ColumnMappings.Add("base", "base")
            tableMapping.ColumnMappings.Add("iva", "iva")
            tableMapping.ColumnMappings.Add("Importe", "Importe")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.CoreLab.MySql.MySqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `tpvman`.`facturaslav` WHERE ((`Id` = :Original_Id) AND (`FacNum` = :" & _
                "Original_FacNum) AND ((:IsNull_FacCli = 1 AND `FacCli` IS NULL) OR (`FacCli` = :O" & _
                "riginal_FacCli)) AND ((:IsNull_FacDat = 1 AND `FacDat` IS NULL) OR (`FacDat` = :O" & _
                "riginal_FacDat)) AND ((:IsNull_FacIva = 1 AND `FacIva` IS NULL) OR (`FacIva` = :O" & _
                "riginal_FacIva)) AND ((:IsNull_FacEst = 1 AND `FacEst` IS NULL) OR (`FacEst` = :O" & _
                "riginal_FacEst)) AND ((:IsNull_FacSer = 1 AND `FacSer` IS NULL) OR (`FacSer` = :O" & _
                "riginal_FacSer)) AND ((:IsNull_FacRet = 1 AND `FacRet` IS NULL) OR (`FacRet` = :O" & _
                "riginal_FacRet)) AND ((:IsNull_FacAno = 1 AND `FacAno` IS NULL) OR (`FacAno` = :O" & _
                "riginal_FacAno)) AND ((:IsNull_FacTar = 1 AND `FacTar` IS NULL) OR (`FacTar` = :O" & _
                "riginal_FacTar)) AND ((:IsNull_FacEmp = 1 AND `FacEmp` IS NULL) OR (`FacEmp` = :O" & _
                "riginal_FacEmp)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.CoreLab.MySql.MySqlParameter = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_Id"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int]
            param.IsNullable = True
            param.SourceColumn = "Id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_FacNum"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int]
            param.IsNullable = True
            param.SourceColumn = "FacNum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_FacCli"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int]
            param.IsNullable = True
            param.SourceColumn = "FacCli"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_FacCli"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int]
            param.IsNullable = True
            param.SourceColumn = "FacCli"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_FacDat"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int]
            param.IsNullable = True
            param.SourceColumn = "FacDat"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_FacDat"
            param.DbType = Global.System.Data.DbType.[Date]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Date
            param.IsNullable = True
            param.SourceColumn = "FacDat"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_FacIva"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int]
            param.IsNullable = True
            param.SourceColumn = "FacIva"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_FacIva"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int]
            param.IsNullable = True
            param.SourceColumn = "FacIva"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_FacEst"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int]
            param.IsNullable = True
            param.SourceColumn = "FacEst"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_FacEst"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Char]
            param.IsNullable = True
            param.SourceColumn = "FacEst"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_FacSer"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int]
            param.IsNullable = True
            param.SourceColumn = "FacSer"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_FacSer"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Char]
            param.IsNullable = True
            param.SourceColumn = "FacSer"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_FacRet"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int]
            param.IsNullable = True
            param.SourceColumn = "FacRet"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_FacRet"
            param.DbType = Global.System.Data.DbType.[Double]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Double]
            param.IsNullable = True
            param.SourceColumn = "FacRet"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_FacAno"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int]
            param.IsNullable = True
            param.SourceColumn = "FacAno"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_FacAno"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Char]
            param.IsNullable = True
            param.SourceColumn = "FacAno"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_FacTar"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int]
            param.IsNullable = True
            param.SourceColumn = "FacTar"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_FacTar"
            param.DbType = Global.System.Data.DbType.[Double]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Double]
            param.IsNullable = True
            param.SourceColumn = "FacTar"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_FacEmp"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int]
            param.IsNullable = True
            param.SourceColumn = "FacEmp"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_FacEmp"
            param.DbType = Global.System.Data.DbType.Int16
            param.MySqlType = Global.CoreLab.MySql.MySqlType.SmallInt
            param.IsNullable = True
            param.SourceColumn = "FacEmp"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.CoreLab.MySql.MySqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `tpvman`.`facturaslav` (`FacNum`, `FacCli`, `FacDat`, `FacIva`, `FacE" & _
                "st`, `FacSer`, `FacRet`, `FacAno`, `FacObs`, `FacTar`, `FacEmp`) VALUES (:FacNum" & _
                ", :FacCli, :FacDat, :FacIva, :FacEst, :FacSer, :FacRet, :FacAno, :FacObs, :FacTar" & _
                ", :FacEmp)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacNum"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int]
            param.IsNullable = True
            param.SourceColumn = "FacNum"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacCli"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int]
            param.IsNullable = True
            param.SourceColumn = "FacCli"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacDat"
            param.DbType = Global.System.Data.DbType.[Date]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Date
            param.IsNullable = True
            param.SourceColumn = "FacDat"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacIva"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int]
            param.IsNullable = True
            param.SourceColumn = "FacIva"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacEst"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Char]
            param.IsNullable = True
            param.SourceColumn = "FacEst"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacSer"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Char]
            param.IsNullable = True
            param.SourceColumn = "FacSer"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacRet"
            param.DbType = Global.System.Data.DbType.[Double]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Double]
            param.IsNullable = True
            param.SourceColumn = "FacRet"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacAno"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Char]
            param.IsNullable = True
            param.SourceColumn = "FacAno"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacObs"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Text
            param.IsNullable = True
            param.SourceColumn = "FacObs"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacTar"
            param.DbType = Global.System.Data.DbType.[Double]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Double]
            param.IsNullable = True
            param.SourceColumn = "FacTar"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacEmp"
            param.DbType = Global.System.Data.DbType.Int16
            param.MySqlType = Global.CoreLab.MySql.MySqlType.SmallInt
            param.IsNullable = True
            param.SourceColumn = "FacEmp"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.CoreLab.MySql.MySqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE `tpvman`.`facturaslav` SET `FacNum` = :FacNum, `FacCli` = :FacCli, `FacDat" & _
                "` = :FacDat, `FacIva` = :FacIva, `FacEst` = :FacEst, `FacSer` = :FacSer, `FacRet" & _
                "` = :FacRet, `FacAno` = :FacAno, `FacObs` = :FacObs, `FacTar` = :FacTar, `FacEmp" & _
                "` = :FacEmp WHERE ((`Id` = :Original_Id) AND (`FacNum` = :Original_FacNum) AND ((" & _
                ":IsNull_FacCli = 1 AND `FacCli` IS NULL) OR (`FacCli` = :Original_FacCli)) AND ((" & _
                ":IsNull_FacDat = 1 AND `FacDat` IS NULL) OR (`FacDat` = :Original_FacDat)) AND ((" & _
                ":IsNull_FacIva = 1 AND `FacIva` IS NULL) OR (`FacIva` = :Original_FacIva)) AND (" & _
                "(:IsNull_FacEst = 1 AND `FacEst` IS NULL) OR (`FacEst` = :Original_FacEst)) AND (" & _
                "(:IsNull_FacSer = 1 AND `FacSer` IS NULL) OR (`FacSer` = :Original_FacSer)) AND ((" & _
                ":IsNull_FacRet = 1 AND `FacRet` IS NULL) OR (`FacRet` = :Original_FacRet)) AND (" & _
                "(:IsNull_FacAno = 1 AND `FacAno` IS NULL) OR (`FacAno` = :Original_FacAno)) AND " & _
                "((:IsNull_FacTar = 1 AND `FacTar` IS NULL) OR (`FacTar` = :Original_FacTar)) AND " & _
                "((:IsNull_FacEmp = 1 AND `FacEmp` IS NULL) OR (`FacEmp` = :Original_FacEmp)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacNum"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int]
            param.IsNullable = True
            param.SourceColumn = "FacNum"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacCli"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int]
            param.IsNullable = True
            param.SourceColumn = "FacCli"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacDat"
            param.DbType = Global.System.Data.DbType.[Date]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Date
            param.IsNullable = True
            param.SourceColumn = "FacDat"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacIva"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int]
            param.IsNullable = True
            param.SourceColumn = "FacIva"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacEst"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Char]
            param.IsNullable = True
            param.SourceColumn = "FacEst"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacSer"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Char]
            param.IsNullable = True
            param.SourceColumn = "FacSer"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacRet"
            param.DbType = Global.System.Data.DbType.[Double]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Double]
            param.IsNullable = True
            param.SourceColumn = "FacRet"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacAno"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Char]
            param.IsNullable = True
            param.SourceColumn = "FacAno"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacObs"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Text
            param.IsNullable = True
            param.SourceColumn = "FacObs"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacTar"
            param.DbType = Global.System.Data.DbType.[Double]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Double]
            param.IsNullable = True
            param.SourceColumn = "FacTar"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacEmp"
            param.DbType = Global.System.Data.DbType.Int16
            param.MySqlType = Global.CoreLab.MySql.MySqlType.SmallInt
            param.IsNullable = True
            param.SourceColumn = "FacEmp"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_Id"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int]
            param.IsNullable = True
            param.SourceColumn = "Id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_FacNum"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int]
            param.IsNullable = True
            param.SourceColumn = "FacNum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_FacCli"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int]
            param.IsNullable = True
            param.SourceColumn = "FacCli"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_FacCli"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int]
            param.IsNullable = True
            param.SourceColumn = "FacCli"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_FacDat"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int]
            param.IsNullable = True
            param.SourceColumn = "FacDat"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_FacDat"
            param.DbType = Global.System.Data.DbType.[Date]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Date
            param.IsNullable = True
            param.SourceColumn = "FacDat"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_FacIva"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int]
            param.IsNullable = True
            param.SourceColumn = "FacIva"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_FacIva"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int]
            param.IsNullable = True
            param.SourceColumn = "FacIva"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_FacEst"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int]
            param.IsNullable = True
            param.SourceColumn = "FacEst"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_FacEst"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Char]
            param.IsNullable = True
            param.SourceColumn = "FacEst"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_FacSer"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int]
            param.IsNullable = True
            param.SourceColumn = "FacSer"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_FacSer"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Char]
            param.IsNullable = True
            param.SourceColumn = "FacSer"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_FacRet"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int]
            param.IsNullable = True
            param.SourceColumn = "FacRet"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_FacRet"
            param.DbType = Global.System.Data.DbType.[Double]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Double]
            param.IsNullable = True
            param.SourceColumn = "FacRet"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_FacAno"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int]
            param.IsNullable = True
            param.SourceColumn = "FacAno"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_FacAno"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Char]
            param.IsNullable = True
            param.SourceColumn = "FacAno"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_FacTar"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int]
            param.IsNullable = True
            param.SourceColumn = "FacTar"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_FacTar"
            param.DbType = Global.System.Data.DbType.[Double]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Double]
            param.IsNullable = True
            param.SourceColumn = "FacTar"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_FacEmp"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Int]
            param.IsNullable = True
            param.SourceColumn = "FacEmp"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_FacEmp"
            param.DbType = Global.System.Data.DbType.Int16
            param.MySqlType = Global.CoreLab.MySql.MySqlType.SmallInt
            param.IsNullable = True
            param.SourceColumn = "FacEmp"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitConnection()
            Me._connection = New Global.CoreLab.MySql.MySqlConnection()
            Me._connection.ConnectionString = Global.ClassDatos.My.MySettings.Default.tpvninoConnectionString1
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.CoreLab.MySql.MySqlCommand(0) {}
            Me._commandCollection(0) = New Global.CoreLab.MySql.MySqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT  facturaslav.FacNum, productosfacturalav.PFaBen, facturaslav.FacCli, clien" & _
                "te.CliNom, facturaslav.FacDat, facturaslav.FacRet, facturaslav.FacObs, facturasla" & _
                "v.FacEst, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "               SUM(productosfacturalav.PFaUnd * productosfacturalav.PFaVen) AS ba" & _
                "se, SUM((productosfacturalav.PFaUnd * productosfacturalav.PFaVen) * (productosfa" & _
                "cturalav.PFaBen / 100)) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "               AS iva, SUM(productosfacturalav.PFaUnd * productosfacturalav.PFa" & _
                "Ven + (productosfacturalav.PFaUnd * productosfacturalav.PFaVen) * (productosfact" & _
                "uralav.PFaBen / 100)) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "               AS Importe" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM     factura" & _
                "slav INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "               productosfacturalav ON facturas" & _
                "lav.FacNum = productosfacturalav.PFaNum AND facturaslav.FacSer = productosfactura" & _
                "lav.PFaSer AND " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "               facturaslav.FacA" & _
                "no = productosfacturalav.PFaAno AND facturaslav.FacDat >= :param1 AND facturaslav" & _
                ".FacDat <= :param2 INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "               cliente ON f" & _
                "acturaslav.FacCli = cliente.CliNUm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "GROUP BY facturaslav.Fa" & _
                "cNum, productosfacturalav.PFaBen, facturaslav.FacCli, facturaslav.FacDat" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & _
                "ORDER BY facturaslav.FacNum, productosfacturalav.PFaBen, facturaslav.FacCli, fact" & _
                "uraslav.FacDat"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.CoreLab.MySql.MySqlParameter = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "param1"
            param.DbType = Global.System.Data.DbType.[Date]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Date
            param.IsNullable = True
            param.SourceColumn = "FacDat"
            Me._commandCollection(0).Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "param2"
            param.DbType = Global.System.Data.DbType.[Date]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Date
            param.IsNullable = True
            param.SourceColumn = "FacDat"
            Me._commandCollection(0).Parameters.Add(param)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsNewfactura.facturaslavDataTable, ByVal param1 As Global.System.Nullable(Of Date), ByVal param2 As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (param1.HasValue = True) Then
                CType(Me.Adapter.SelectCommand.Parameters(0), Global.CoreLab.MySql.MySqlParameter).Value = CType(param1.Value, Date)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(0), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (param2.HasValue = True) Then
                CType(Me.Adapter.SelectCommand.Parameters(1), Global.CoreLab.MySql.MySqlParameter).Value = CType(param2.Value, Date)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(1), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True)> _
        Public Overloads Overridable Function GetData(ByVal param1 As Global.System.Nullable(Of Date), ByVal param2 As Global.System.Nullable(Of Date)) As DsNewfactura.facturaslavDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (param1.HasValue = True) Then
                CType(Me.Adapter.SelectCommand.Parameters(0), Global.CoreLab.MySql.MySqlParameter).Value = CType(param1.Value, Date)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(0), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (param2.HasValue = True) Then
                CType(Me.Adapter.SelectCommand.Parameters(1), Global.CoreLab.MySql.MySqlParameter).Value = CType(param2.Value, Date)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(1), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DsNewfactura.facturaslavDataTable = New DsNewfactura.facturaslavDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataTable As DsNewfactura.facturaslavDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataSet As DsNewfactura) As Integer
            Return Me.Adapter.Update(dataSet, "facturaslav")
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, True)> _
        Public Overloads Overridable Function Delete(ByVal Original_Id As Integer, ByVal Original_FacNum As Integer, ByVal Original_FacCli As Global.System.Nullable(Of Integer), ByVal Original_FacDat As Global.System.Nullable(Of Date), ByVal Original_FacIva As Global.System.Nullable(Of Integer), ByVal Original_FacEst As String, ByVal Original_FacSer As String, ByVal Original_FacRet As Global.System.Nullable(Of Double), ByVal Original_FacAno As String, ByVal Original_FacTar As Global.System.Nullable(Of Double), ByVal Original_FacEmp As Global.System.Nullable(Of Short)) As Integer
            CType(Me.Adapter.DeleteCommand.Parameters(0), Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_Id, Integer)
            CType(Me.Adapter.DeleteCommand.Parameters(1), Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_FacNum, Integer)
            If (Original_FacCli.HasValue = True) Then
                CType(Me.Adapter.DeleteCommand.Parameters(2), Global.CoreLab.MySql.MySqlParameter).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(3), Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_FacCli.Value, Integer)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(2), Global.CoreLab.MySql.MySqlParameter).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(3), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_FacDat.HasValue = True) Then
                CType(Me.Adapter.DeleteCommand.Parameters(4), Global.CoreLab.MySql.MySqlParameter).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(5), Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_FacDat.Value, Date)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(4), Global.CoreLab.MySql.MySqlParameter).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(5), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_FacIva.HasValue = True) Then
                CType(Me.Adapter.DeleteCommand.Parameters(6), Global.CoreLab.MySql.MySqlParameter).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(7), Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_FacIva.Value, Integer)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(6), Global.CoreLab.MySql.MySqlParameter).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(7), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_FacEst Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(8), Global.CoreLab.MySql.MySqlParameter).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(9), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(8), Global.CoreLab.MySql.MySqlParameter).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(9), Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_FacEst, String)
            End If
            If (Original_FacSer Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(10), Global.CoreLab.MySql.MySqlParameter).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(11), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(10), Global.CoreLab.MySql.MySqlParameter).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(11), Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_FacSer, String)
            End If
            If (Original_FacRet.HasValue = True) Then
                CType(Me.Adapter.DeleteCommand.Parameters(12), Global.CoreLab.MySql.MySqlParameter).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(13), Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_FacRet.Value, Double)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(12), Global.CoreLab.MySql.MySqlParameter).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(13), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_FacAno Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(14), Global.CoreLab.MySql.MySqlParameter).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(15), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(14), Global.CoreLab.MySql.MySqlParameter).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(15), Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_FacAno, String)
            End If
            If (Original_FacTar.HasValue = True) Then
                CType(Me.Adapter.DeleteCommand.Parameters(16), Global.CoreLab.MySql.MySqlParameter).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(17), Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_FacTar.Value, Double)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(16), Global.CoreLab.MySql.MySqlParameter).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(17), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_FacEmp.HasValue = True) Then
                CType(Me.Adapter.DeleteCommand.Parameters(18), Global.CoreLab.MySql.MySqlParameter).Value = CType(0, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(19), Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_FacEmp.Value, Short)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(18), Global.CoreLab.MySql.MySqlParameter).Value = CType(1, Object)
                CType(Me.Adapter.DeleteCommand.Parameters(19), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close()
                End If
            End Try
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, True)> _
        Public Overloads Overridable Function Insert(ByVal FacNum As Integer, ByVal FacCli As Global.System.Nullable(Of Integer), ByVal FacDat As Global.System.Nullable(Of Date), ByVal FacIva As Global.System.Nullable(Of Integer), ByVal FacEst As String, ByVal FacSer As String, ByVal FacRet As Global.System.Nullable(Of Double), ByVal FacAno As String, ByVal FacObs As String, ByVal FacTar As Global.System.Nullable(Of Double), ByVal FacEmp As Global.System.Nullable(Of Short)) As Integer
            CType(Me.Adapter.InsertCommand.Parameters(0), Global.CoreLab.MySql.MySqlParameter).Value = CType(FacNum, Integer)
            If (FacCli.HasValue = True) Then
                CType(Me.Adapter.InsertCommand.Parameters(1), Global.CoreLab.MySql.MySqlParameter).Value = CType(FacCli.Value, Integer)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(1), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (FacDat.HasValue = True) Then
                CType(Me.Adapter.InsertCommand.Parameters(2), Global.CoreLab.MySql.MySqlParameter).Value = CType(FacDat.Value, Date)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(2), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (FacIva.HasValue = True) Then
                CType(Me.Adapter.InsertCommand.Parameters(3), Global.CoreLab.MySql.MySqlParameter).Value = CType(FacIva.Value, Integer)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(3), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (FacEst Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(4), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(4), Global.CoreLab.MySql.MySqlParameter).Value = CType(FacEst, String)
            End If
            If (FacSer Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(5), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(5), Global.CoreLab.MySql.MySqlParameter).Value = CType(FacSer, String)
            End If
            If (FacRet.HasValue = True) Then
                CType(Me.Adapter.InsertCommand.Parameters(6), Global.CoreLab.MySql.MySqlParameter).Value = CType(FacRet.Value, Double)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(6), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (FacAno Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(7), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(7), Global.CoreLab.MySql.MySqlParameter).Value = CType(FacAno, String)
            End If
            If (FacObs Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(8), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(8), Global.CoreLab.MySql.MySqlParameter).Value = CType(FacObs, String)
            End If
            If (FacTar.HasValue = True) Then
                CType(Me.Adapter.InsertCommand.Parameters(9), Global.CoreLab.MySql.MySqlParameter).Value = CType(FacTar.Value, Double)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(9), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (FacEmp.HasValue = True) Then
                CType(Me.Adapter.InsertCommand.Parameters(10), Global.CoreLab.MySql.MySqlParameter).Value = CType(FacEmp.Value, Short)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(10), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close()
                End If
            End Try
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
        Public Overloads Overridable Function Update(ByVal FacNum As Integer, ByVal FacCli As Global.System.Nullable(Of Integer), ByVal FacDat As Global.System.Nullable(Of Date), ByVal FacIva As Global.System.Nullable(Of Integer), ByVal FacEst As String, ByVal FacSer As String, ByVal FacRet As Global.System.Nullable(Of Double), ByVal FacAno As String, ByVal FacObs As String, ByVal FacTar As Global.System.Nullable(Of Double), ByVal FacEmp As Global.System.Nullable(Of Short), ByVal Original_Id As Integer, ByVal Original_FacNum As Integer, ByVal Original_FacCli As Global.System.Nullable(Of Integer), ByVal Original_FacDat As Global.System.Nullable(Of Date), ByVal Original_FacIva As Global.System.Nullable(Of Integer), ByVal Original_FacEst As String, ByVal Original_FacSer As String, ByVal Original_FacRet As Global.System.Nullable(Of Double), ByVal Original_FacAno As String, ByVal Original_FacTar As Global.System.Nullable(Of Double), ByVal Original_FacEmp As Global.System.Nullable(Of Short)) As Integer
            CType(Me.Adapter.UpdateCommand.Parameters(0), Global.CoreLab.MySql.MySqlParameter).Value = CType(FacNum, Integer)
            If (FacCli.HasValue = True) Then
                CType(Me.Adapter.UpdateCommand.Parameters(1), Global.CoreLab.MySql.MySqlParameter).Value = CType(FacCli.Value, Integer)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(1), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (FacDat.HasValue = True) Then
                CType(Me.Adapter.UpdateCommand.Parameters(2), Global.CoreLab.MySql.MySqlParameter).Value = CType(FacDat.Value, Date)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(2), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (FacIva.HasValue = True) Then
                CType(Me.Adapter.UpdateCommand.Parameters(3), Global.CoreLab.MySql.MySqlParameter).Value = CType(FacIva.Value, Integer)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(3), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (FacEst Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(4), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(4), Global.CoreLab.MySql.MySqlParameter).Value = CType(FacEst, String)
            End If
            If (FacSer Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(5), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(5), Global.CoreLab.MySql.MySqlParameter).Value = CType(FacSer, String)
            End If
            If (FacRet.HasValue = True) Then
                CType(Me.Adapter.UpdateCommand.Parameters(6), Global.CoreLab.MySql.MySqlParameter).Value = CType(FacRet.Value, Double)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(6), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (FacAno Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(7), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(7), Global.CoreLab.MySql.MySqlParameter).Value = CType(FacAno, String)
            End If
            If (FacObs Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(8), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(8), Global.CoreLab.MySql.MySqlParameter).Value = CType(FacObs, String)
            End If
            If (FacTar.HasValue = True) Then
                CType(Me.Adapter.UpdateCommand.Parameters(9), Global.CoreLab.MySql.MySqlParameter).Value = CType(FacTar.Value, Double)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(9), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (FacEmp.HasValue = True) Then
                CType(Me.Adapter.UpdateCommand.Parameters(10), Global.CoreLab.MySql.MySqlParameter).Value = CType(FacEmp.Value, Short)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(10), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            CType(Me.Adapter.UpdateCommand.Parameters(11), Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_Id, Integer)
            CType(Me.Adapter.UpdateCommand.Parameters(12), Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_FacNum, Integer)
            If (Original_FacCli.HasValue = True) Then
                CType(Me.Adapter.UpdateCommand.Parameters(13), Global.CoreLab.MySql.MySqlParameter).Value = CType(0, Object)
                CType(Me.Adapter.UpdateCommand.Parameters(14), Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_FacCli.Value, Integer)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(13), Global.CoreLab.MySql.MySqlParameter).Value = CType(1, Object)
                CType(Me.Adapter.UpdateCommand.Parameters(14), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_FacDat.HasValue = True) Then
                CType(Me.Adapter.UpdateCommand.Parameters(15), Global.CoreLab.MySql.MySqlParameter).Value = CType(0, Object)
                CType(Me.Adapter.UpdateCommand.Parameters(16), Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_FacDat.Value, Date)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(15), Global.CoreLab.MySql.MySqlParameter).Value = CType(1, Object)
                CType(Me.Adapter.UpdateCommand.Parameters(16), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_FacIva.HasValue = True) Then
                CType(Me.Adapter.UpdateCommand.Parameters(17), Global.CoreLab.MySql.MySqlParameter).Value = CType(0, Object)
                CType(Me.Adapter.UpdateCommand.Parameters(18), Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_FacIva.Value, Integer)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(17), Global.CoreLab.MySql.MySqlParameter).Value = CType(1, Object)
                CType(Me.Adapter.UpdateCommand.Parameters(18), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_FacEst Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(19), Global.CoreLab.MySql.MySqlParameter).Value = CType(1, Object)
                CType(Me.Adapter.UpdateCommand.Parameters(20), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(19), Global.CoreLab.MySql.MySqlParameter).Value = CType(0, Object)
                CType(Me.Adapter.UpdateCommand.Parameters(20), Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_FacEst, String)
            End If
            If (Original_FacSer Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(21), Global.CoreLab.MySql.MySqlParameter).Value = CType(1, Object)
                CType(Me.Adapter.UpdateCommand.Parameters(22), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(21), Global.CoreLab.MySql.MySqlParameter).Value = CType(0, Object)
                CType(Me.Adapter.UpdateCommand.Parameters(22), Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_FacSer, String)
            End If
            If (Original_FacRet.HasValue = True) Then
                CType(Me.Adapter.UpdateCommand.Parameters(23), Global.CoreLab.MySql.MySqlParameter).Value = CType(0, Object)
                CType(Me.Adapter.UpdateCommand.Parameters(24), Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_FacRet.Value, Double)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(23), Global.CoreLab.MySql.MySqlParameter).Value = CType(1, Object)
                CType(Me.Adapter.UpdateCommand.Parameters(24), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_FacAno Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(25), Global.CoreLab.MySql.MySqlParameter).Value = CType(1, Object)
                CType(Me.Adapter.UpdateCommand.Parameters(26), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(25), Global.CoreLab.MySql.MySqlParameter).Value = CType(0, Object)
                CType(Me.Adapter.UpdateCommand.Parameters(26), Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_FacAno, String)
            End If
            If (Original_FacTar.HasValue = True) Then
                CType(Me.Adapter.UpdateCommand.Parameters(27), Global.CoreLab.MySql.MySqlParameter).Value = CType(0, Object)
                CType(Me.Adapter.UpdateCommand.Parameters(28), Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_FacTar.Value, Double)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(27), Global.CoreLab.MySql.MySqlParameter).Value = CType(1, Object)
                CType(Me.Adapter.UpdateCommand.Parameters(28), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_FacEmp.HasValue = True) Then
                CType(Me.Adapter.UpdateCommand.Parameters(29), Global.CoreLab.MySql.MySqlParameter).Value = CType(0, Object)
                CType(Me.Adapter.UpdateCommand.Parameters(30), Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_FacEmp.Value, Short)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(29), Global.CoreLab.MySql.MySqlParameter).Value = CType(1, Object)
                CType(Me.Adapter.UpdateCommand.Parameters(30), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close()
                End If
            End Try
        End Function
    End Class

End Namespace
