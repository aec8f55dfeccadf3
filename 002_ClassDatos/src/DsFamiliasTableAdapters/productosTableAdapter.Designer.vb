Option Strict Off
Option Explicit On

Namespace DsFamiliasTableAdapters

    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.ComponentModel.ToolboxItem(True), _
     System.ComponentModel.DataObjectAttribute(True), _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class productosTableAdapter
        Inherits System.ComponentModel.Component

        Private WithEvents _adapter As CoreLab.MySql.MySqlDataAdapter

        Private _connection As CoreLab.MySql.MySqlConnection

        Private _commandCollection() As CoreLab.MySql.MySqlCommand

        Private _clearBeforeFill As Boolean

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private ReadOnly Property Adapter() As CoreLab.MySql.MySqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Property Connection() As CoreLab.MySql.MySqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(ByVal value As CoreLab.MySql.MySqlConnection)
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
                        CType(Me.CommandCollection(i), CoreLab.MySql.MySqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected ReadOnly Property CommandCollection() As CoreLab.MySql.MySqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitAdapter()
            Me._adapter = New CoreLab.MySql.MySqlDataAdapter
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "productos"
            tableMapping.ColumnMappings.Add("Id", "Id")
            tableMapping.ColumnMappings.Add("CodPro", "CodPro")
            tableMapping.ColumnMappings.Add("DesPro", "DesPro")
            tableMapping.ColumnMappings.Add("PreCom", "PreCom")
            tableMapping.ColumnMappings.Add("PrePro", "PrePro")
            tableMapping.ColumnMappings.Add("BenPro", "BenPro")
            tableMapping.ColumnMappings.Add("StoPro", "StoPro")
            tableMapping.ColumnMappings.Add("FamPro", "FamPro")
            tableMapping.ColumnMappings.Add("DtoPro", "DtoPro")
            tableMapping.ColumnMappings.Add("IvaPro", "IvaPro")
            tableMapping.ColumnMappings.Add("ImgPro", "ImgPro")
            tableMapping.ColumnMappings.Add("BarPro", "BarPro")
            tableMapping.ColumnMappings.Add("OrdPro", "OrdPro")
            tableMapping.ColumnMappings.Add("PreMed", "PreMed")
            tableMapping.ColumnMappings.Add("PreRac", "PreRac")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New CoreLab.MySql.MySqlCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `tpvnino`.`productos` WHERE ((`Id` = :Original_Id) AND ((:IsNull_CodPro = 1 AND `CodPro` IS NULL) OR (`CodPro` = :Original_CodPro)) AND ((:IsNull_DesPro = 1 AND `DesPro` IS NULL) OR (`DesPro` = :Original_DesPro)) AND ((:IsNull_PreCom = 1 AND `PreCom` IS NULL) OR (`PreCom` = :Original_PreCom)) AND ((:IsNull_PrePro = 1 AND `PrePro` IS NULL) OR (`PrePro` = :Original_PrePro)) AND ((:IsNull_BenPro = 1 AND `BenPro` IS NULL) OR (`BenPro` = :Original_BenPro)) AND ((:IsNull_StoPro = 1 AND `StoPro` IS NULL) OR (`StoPro` = :Original_StoPro)) AND ((:IsNull_FamPro = 1 AND `FamPro` IS NULL) OR (`FamPro` = :Original_FamPro)) AND ((:IsNull_DtoPro = 1 AND `DtoPro` IS NULL) OR (`DtoPro` = :Original_DtoPro)) AND ((:IsNull_IvaPro = 1 AND `IvaPro` IS NULL) OR (`IvaPro` = :Original_IvaPro)) AND ((:IsNull_ImgPro = 1 AND `ImgPro` IS NULL) OR (`ImgPro` = :Original_ImgPro)) AND ((:IsNull_BarPro = 1 AND `BarPro` IS NULL) OR (`BarPro` = :Original_BarPro)) AND ((:IsNull_OrdPro = 1 AND `OrdPro` IS NULL) OR (`OrdPro` = :Original_OrdPro)) AND ((:IsNull_PreMed = 1 AND `PreMed` IS NULL) OR (`PreMed` = :Original_PreMed)) AND ((:IsNull_PreRac = 1 AND `PreRac` IS NULL) OR (`PreRac` = :Original_PreRac)))"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Dim param As CoreLab.MySql.MySqlParameter = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "Original_Id"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = True
            param.SourceColumn = "Id"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "IsNull_CodPro"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = True
            param.SourceColumn = "CodPro"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "Original_CodPro"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = True
            param.SourceColumn = "CodPro"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "IsNull_DesPro"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = True
            param.SourceColumn = "DesPro"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "Original_DesPro"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = True
            param.SourceColumn = "DesPro"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "IsNull_PreCom"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = True
            param.SourceColumn = "PreCom"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "Original_PreCom"
            param.DbType = System.Data.DbType.Double
            param.MySqlType = CoreLab.MySql.MySqlType.Double
            param.IsNullable = True
            param.SourceColumn = "PreCom"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "IsNull_PrePro"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = True
            param.SourceColumn = "PrePro"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "Original_PrePro"
            param.DbType = System.Data.DbType.Double
            param.MySqlType = CoreLab.MySql.MySqlType.Double
            param.IsNullable = True
            param.SourceColumn = "PrePro"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "IsNull_BenPro"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = True
            param.SourceColumn = "BenPro"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "Original_BenPro"
            param.DbType = System.Data.DbType.Double
            param.MySqlType = CoreLab.MySql.MySqlType.Double
            param.IsNullable = True
            param.SourceColumn = "BenPro"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "IsNull_StoPro"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = True
            param.SourceColumn = "StoPro"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "Original_StoPro"
            param.DbType = System.Data.DbType.Double
            param.MySqlType = CoreLab.MySql.MySqlType.Double
            param.IsNullable = True
            param.SourceColumn = "StoPro"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "IsNull_FamPro"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = True
            param.SourceColumn = "FamPro"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "Original_FamPro"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = True
            param.SourceColumn = "FamPro"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "IsNull_DtoPro"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = True
            param.SourceColumn = "DtoPro"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "Original_DtoPro"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = True
            param.SourceColumn = "DtoPro"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "IsNull_IvaPro"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = True
            param.SourceColumn = "IvaPro"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "Original_IvaPro"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = True
            param.SourceColumn = "IvaPro"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "IsNull_ImgPro"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = True
            param.SourceColumn = "ImgPro"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "Original_ImgPro"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = True
            param.SourceColumn = "ImgPro"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "IsNull_BarPro"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = True
            param.SourceColumn = "BarPro"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "Original_BarPro"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = True
            param.SourceColumn = "BarPro"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "IsNull_OrdPro"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = True
            param.SourceColumn = "OrdPro"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "Original_OrdPro"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = True
            param.SourceColumn = "OrdPro"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "IsNull_PreMed"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = True
            param.SourceColumn = "PreMed"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "Original_PreMed"
            param.DbType = System.Data.DbType.Double
            param.MySqlType = CoreLab.MySql.MySqlType.Double
            param.IsNullable = True
            param.SourceColumn = "PreMed"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "IsNull_PreRac"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = True
            param.SourceColumn = "PreRac"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "Original_PreRac"
            param.DbType = System.Data.DbType.Double
            param.MySqlType = CoreLab.MySql.MySqlType.Double
            param.IsNullable = True
            param.SourceColumn = "PreRac"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New CoreLab.MySql.MySqlCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `tpvnino`.`productos` (`CodPro`, `DesPro`, `PreCom`, `PrePro`, `BenPro`, `StoPro`, `FamPro`, `DtoPro`, `IvaPro`, `ImgPro`, `BarPro`, `OrdPro`, `PreMed`, `PreRac`) VALUES (:CodPro, :DesPro, :PreCom, :PrePro, :BenPro, :StoPro, :FamPro, :DtoPro, :IvaPro, :ImgPro, :BarPro, :OrdPro, :PreMed, :PreRac)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "CodPro"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = True
            param.SourceColumn = "CodPro"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "DesPro"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = True
            param.SourceColumn = "DesPro"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PreCom"
            param.DbType = System.Data.DbType.Double
            param.MySqlType = CoreLab.MySql.MySqlType.Double
            param.IsNullable = True
            param.SourceColumn = "PreCom"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PrePro"
            param.DbType = System.Data.DbType.Double
            param.MySqlType = CoreLab.MySql.MySqlType.Double
            param.IsNullable = True
            param.SourceColumn = "PrePro"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "BenPro"
            param.DbType = System.Data.DbType.Double
            param.MySqlType = CoreLab.MySql.MySqlType.Double
            param.IsNullable = True
            param.SourceColumn = "BenPro"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "StoPro"
            param.DbType = System.Data.DbType.Double
            param.MySqlType = CoreLab.MySql.MySqlType.Double
            param.IsNullable = True
            param.SourceColumn = "StoPro"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "FamPro"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = True
            param.SourceColumn = "FamPro"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "DtoPro"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = True
            param.SourceColumn = "DtoPro"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "IvaPro"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = True
            param.SourceColumn = "IvaPro"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "ImgPro"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = True
            param.SourceColumn = "ImgPro"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "BarPro"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = True
            param.SourceColumn = "BarPro"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "OrdPro"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = True
            param.SourceColumn = "OrdPro"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PreMed"
            param.DbType = System.Data.DbType.Double
            param.MySqlType = CoreLab.MySql.MySqlType.Double
            param.IsNullable = True
            param.SourceColumn = "PreMed"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PreRac"
            param.DbType = System.Data.DbType.Double
            param.MySqlType = CoreLab.MySql.MySqlType.Double
            param.IsNullable = True
            param.SourceColumn = "PreRac"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New CoreLab.MySql.MySqlCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE `tpvnino`.`productos` SET `CodPro` = :CodPro, `DesPro` = :DesPro, `PreCom` = :PreCom, `PrePro` = :PrePro, `BenPro` = :BenPro, `StoPro` = :StoPro, `FamPro` = :FamPro, `DtoPro` = :DtoPro, `IvaPro` = :IvaPro, `ImgPro` = :ImgPro, `BarPro` = :BarPro, `OrdPro` = :OrdPro, `PreMed` = :PreMed, `PreRac` = :PreRac WHERE ((`Id` = :Original_Id) AND ((:IsNull_CodPro = 1 AND `CodPro` IS NULL) OR (`CodPro` = :Original_CodPro)) AND ((:IsNull_DesPro = 1 AND `DesPro` IS NULL) OR (`DesPro` = :Original_DesPro)) AND ((:IsNull_PreCom = 1 AND `PreCom` IS NULL) OR (`PreCom` = :Original_PreCom)) AND ((:IsNull_PrePro = 1 AND `PrePro` IS NULL) OR (`PrePro` = :Original_PrePro)) AND ((:IsNull_BenPro = 1 AND `BenPro` IS NULL) OR (`BenPro` = :Original_BenPro)) AND ((:IsNull_StoPro = 1 AND `StoPro` IS NULL) OR (`StoPro` = :Original_StoPro)) AND ((:IsNull_FamPro = 1 AND `FamPro` IS NULL) OR (`FamPro` = :Original_FamPro)) AND ((:IsNull_DtoPro = 1 AND `DtoPro` IS NULL) OR (`DtoPro` = :Original_DtoPro)) AND ((:IsNull_IvaPro = 1 AND `IvaPro` IS NULL) OR (`IvaPro` = :Original_IvaPro)) AND ((:IsNull_ImgPro = 1 AND `ImgPro` IS NULL) OR (`ImgPro` = :Original_ImgPro)) AND ((:IsNull_BarPro = 1 AND `BarPro` IS NULL) OR (`BarPro` = :Original_BarPro)) AND ((:IsNull_OrdPro = 1 AND `OrdPro` IS NULL) OR (`OrdPro` = :Original_OrdPro)) AND ((:IsNull_PreMed = 1 AND `PreMed` IS NULL) OR (`PreMed` = :Original_PreMed)) AND ((:IsNull_PreRac = 1 AND `PreRac` IS NULL) OR (`PreRac` = :Original_PreRac)))"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "CodPro"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = True
            param.SourceColumn = "CodPro"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "DesPro"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = True
            param.SourceColumn = "DesPro"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PreCom"
            param.DbType = System.Data.DbType.Double
            param.MySqlType = CoreLab.MySql.MySqlType.Double
            param.IsNullable = True
            param.SourceColumn = "PreCom"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PrePro"
            param.DbType = System.Data.DbType.Double
            param.MySqlType = CoreLab.MySql.MySqlType.Double
            param.IsNullable = True
            param.SourceColumn = "PrePro"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "BenPro"
            param.DbType = System.Data.DbType.Double
            param.MySqlType = CoreLab.MySql.MySqlType.Double
            param.IsNullable = True
            param.SourceColumn = "BenPro"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "StoPro"
            param.DbType = System.Data.DbType.Double
            param.MySqlType = CoreLab.MySql.MySqlType.Double
            param.IsNullable = True
            param.SourceColumn = "StoPro"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "FamPro"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = True
            param.SourceColumn = "FamPro"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "DtoPro"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = True
            param.SourceColumn = "DtoPro"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "IvaPro"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = True
            param.SourceColumn = "IvaPro"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "ImgPro"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = True
            param.SourceColumn = "ImgPro"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "BarPro"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = True
            param.SourceColumn = "BarPro"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "OrdPro"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = True
            param.SourceColumn = "OrdPro"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PreMed"
            param.DbType = System.Data.DbType.Double
            param.MySqlType = CoreLab.MySql.MySqlType.Double
            param.IsNullable = True
            param.SourceColumn = "PreMed"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PreRac"
            param.DbType = System.Data.DbType.Double
            param.MySqlType = CoreLab.MySql.MySqlType.Double
            param.IsNullable = True
            param.SourceColumn = "PreRac"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "Original_Id"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = True
            param.SourceColumn = "Id"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "IsNull_CodPro"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = True
            param.SourceColumn = "CodPro"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "Original_CodPro"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = True
            param.SourceColumn = "CodPro"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "IsNull_DesPro"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = True
            param.SourceColumn = "DesPro"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "Original_DesPro"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = True
            param.SourceColumn = "DesPro"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "IsNull_PreCom"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = True
            param.SourceColumn = "PreCom"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "Original_PreCom"
            param.DbType = System.Data.DbType.Double
            param.MySqlType = CoreLab.MySql.MySqlType.Double
            param.IsNullable = True
            param.SourceColumn = "PreCom"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "IsNull_PrePro"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = True
            param.SourceColumn = "PrePro"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "Original_PrePro"
            param.DbType = System.Data.DbType.Double
            param.MySqlType = CoreLab.MySql.MySqlType.Double
            param.IsNullable = True
            param.SourceColumn = "PrePro"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "IsNull_BenPro"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = True
            param.SourceColumn = "BenPro"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "Original_BenPro"
            param.DbType = System.Data.DbType.Double
            param.MySqlType = CoreLab.MySql.MySqlType.Double
            param.IsNullable = True
            param.SourceColumn = "BenPro"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "IsNull_StoPro"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = True
            param.SourceColumn = "StoPro"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "Original_StoPro"
            param.DbType = System.Data.DbType.Double
            param.MySqlType = CoreLab.MySql.MySqlType.Double
            param.IsNullable = True
            param.SourceColumn = "StoPro"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "IsNull_FamPro"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = True
            param.SourceColumn = "FamPro"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "Original_FamPro"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = True
            param.SourceColumn = "FamPro"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "IsNull_DtoPro"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = True
            param.SourceColumn = "DtoPro"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "Original_DtoPro"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = True
            param.SourceColumn = "DtoPro"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "IsNull_IvaPro"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = True
            param.SourceColumn = "IvaPro"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "Original_IvaPro"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = True
            param.SourceColumn = "IvaPro"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "IsNull_ImgPro"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = True
            param.SourceColumn = "ImgPro"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "Original_ImgPro"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = True
            param.SourceColumn = "ImgPro"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "IsNull_BarPro"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = True
            param.SourceColumn = "BarPro"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "Original_BarPro"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = True
            param.SourceColumn = "BarPro"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "IsNull_OrdPro"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = True
            param.SourceColumn = "OrdPro"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "Original_OrdPro"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = True
            param.SourceColumn = "OrdPro"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "IsNull_PreMed"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = True
            param.SourceColumn = "PreMed"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "Original_PreMed"
            param.DbType = System.Data.DbType.Double
            param.MySqlType = CoreLab.MySql.MySqlType.Double
            param.IsNullable = True
            param.SourceColumn = "PreMed"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "IsNull_PreRac"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = True
            param.SourceColumn = "PreRac"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "Original_PreRac"
            param.DbType = System.Data.DbType.Double
            param.MySqlType = CoreLab.MySql.MySqlType.Double
            param.IsNullable = True
            param.SourceColumn = "PreRac"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitConnection()
            Me._connection = New CoreLab.MySql.MySqlConnection
            Me._connection.ConnectionString = My.MySettings.Default.tpvninoConnectionString1
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitCommandCollection()
            Me._commandCollection = New CoreLab.MySql.MySqlCommand(0) {}
            Me._commandCollection(0) = New CoreLab.MySql.MySqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Id, CodPro, DesPro, PreCom, PrePro, BenPro, StoPro, FamPro, DtoPro, IvaPro, ImgPro, BarPro, OrdPro, PreMed, PreRac FROM tpvnino.productos"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, True)> _
        Public Overridable Overloads Function Fill(ByVal dataTable As DsFamilias.productosDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], True)> _
        Public Overridable Overloads Function GetData() As DsFamilias.productosDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsFamilias.productosDataTable = New DsFamilias.productosDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overridable Overloads Function Update(ByVal dataTable As DsFamilias.productosDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overridable Overloads Function Update(ByVal dataSet As DsFamilias) As Integer
            Return Me.Adapter.Update(dataSet, "productos")
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overridable Overloads Function Update(ByVal dataRow As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New System.Data.DataRow() {dataRow})
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overridable Overloads Function Update(ByVal dataRows() As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, True)> _
        Public Overridable Overloads Function Delete(ByVal Original_Id As Integer, ByVal Original_CodPro As String, ByVal Original_DesPro As String, ByVal Original_PreCom As System.Nullable(Of Double), ByVal Original_PrePro As System.Nullable(Of Double), ByVal Original_BenPro As System.Nullable(Of Double), ByVal Original_StoPro As System.Nullable(Of Double), ByVal Original_FamPro As String, ByVal Original_DtoPro As System.Nullable(Of Integer), ByVal Original_IvaPro As System.Nullable(Of Integer), ByVal Original_ImgPro As String, ByVal Original_BarPro As String, ByVal Original_OrdPro As System.Nullable(Of Integer), ByVal Original_PreMed As System.Nullable(Of Double), ByVal Original_PreRac As System.Nullable(Of Double)) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Id, Integer)
            If (Original_CodPro Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_CodPro, String)
            End If
            If (Original_DesPro Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_DesPro, String)
            End If
            If (Original_PreCom.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_PreCom.Value, Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = System.DBNull.Value
            End If
            If (Original_PrePro.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_PrePro.Value, Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = System.DBNull.Value
            End If
            If (Original_BenPro.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_BenPro.Value, Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = System.DBNull.Value
            End If
            If (Original_StoPro.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_StoPro.Value, Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = System.DBNull.Value
            End If
            If (Original_FamPro Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_FamPro, String)
            End If
            If (Original_DtoPro.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_DtoPro.Value, Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = System.DBNull.Value
            End If
            If (Original_IvaPro.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_IvaPro.Value, Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = System.DBNull.Value
            End If
            If (Original_ImgPro Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_ImgPro, String)
            End If
            If (Original_BarPro Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_BarPro, String)
            End If
            If (Original_OrdPro.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_OrdPro.Value, Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = System.DBNull.Value
            End If
            If (Original_PreMed.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_PreMed.Value, Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = System.DBNull.Value
            End If
            If (Original_PreRac.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_PreRac.Value, Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = System.DBNull.Value
            End If
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And System.Data.ConnectionState.Open) _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close()
                End If
            End Try
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Insert, True)> _
        Public Overridable Overloads Function Insert(ByVal CodPro As String, ByVal DesPro As String, ByVal PreCom As System.Nullable(Of Double), ByVal PrePro As System.Nullable(Of Double), ByVal BenPro As System.Nullable(Of Double), ByVal StoPro As System.Nullable(Of Double), ByVal FamPro As String, ByVal DtoPro As System.Nullable(Of Integer), ByVal IvaPro As System.Nullable(Of Integer), ByVal ImgPro As String, ByVal BarPro As String, ByVal OrdPro As System.Nullable(Of Integer), ByVal PreMed As System.Nullable(Of Double), ByVal PreRac As System.Nullable(Of Double)) As Integer
            If (CodPro Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(CodPro, String)
            End If
            If (DesPro Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(DesPro, String)
            End If
            If (PreCom.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(PreCom.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = System.DBNull.Value
            End If
            If (PrePro.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(PrePro.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = System.DBNull.Value
            End If
            If (BenPro.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(BenPro.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = System.DBNull.Value
            End If
            If (StoPro.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(StoPro.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = System.DBNull.Value
            End If
            If (FamPro Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(FamPro, String)
            End If
            If (DtoPro.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(DtoPro.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = System.DBNull.Value
            End If
            If (IvaPro.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(IvaPro.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = System.DBNull.Value
            End If
            If (ImgPro Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(ImgPro, String)
            End If
            If (BarPro Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(BarPro, String)
            End If
            If (OrdPro.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(OrdPro.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = System.DBNull.Value
            End If
            If (PreMed.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(PreMed.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = System.DBNull.Value
            End If
            If (PreRac.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(PreRac.Value, Double)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = System.DBNull.Value
            End If
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And System.Data.ConnectionState.Open) _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close()
                End If
            End Try
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, True)> _
        Public Overridable Overloads Function Update(ByVal CodPro As String, ByVal DesPro As String, ByVal PreCom As System.Nullable(Of Double), ByVal PrePro As System.Nullable(Of Double), ByVal BenPro As System.Nullable(Of Double), ByVal StoPro As System.Nullable(Of Double), ByVal FamPro As String, ByVal DtoPro As System.Nullable(Of Integer), ByVal IvaPro As System.Nullable(Of Integer), ByVal ImgPro As String, ByVal BarPro As String, ByVal OrdPro As System.Nullable(Of Integer), ByVal PreMed As System.Nullable(Of Double), ByVal PreRac As System.Nullable(Of Double), ByVal Original_Id As Integer, ByVal Original_CodPro As String, ByVal Original_DesPro As String, ByVal Original_PreCom As System.Nullable(Of Double), ByVal Original_PrePro As System.Nullable(Of Double), ByVal Original_BenPro As System.Nullable(Of Double), ByVal Original_StoPro As System.Nullable(Of Double), ByVal Original_FamPro As String, ByVal Original_DtoPro As System.Nullable(Of Integer), ByVal Original_IvaPro As System.Nullable(Of Integer), ByVal Original_ImgPro As String, ByVal Original_BarPro As String, ByVal Original_OrdPro As System.Nullable(Of Integer), ByVal Original_PreMed As System.Nullable(Of Double), ByVal Original_PreRac As System.Nullable(Of Double)) As Integer
            If (CodPro Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(CodPro, String)
            End If
            If (DesPro Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(DesPro, String)
            End If
            If (PreCom.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(PreCom.Value, Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = System.DBNull.Value
            End If
            If (PrePro.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(PrePro.Value, Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = System.DBNull.Value
            End If
            If (BenPro.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(BenPro.Value, Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = System.DBNull.Value
            End If
            If (StoPro.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(StoPro.Value, Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = System.DBNull.Value
            End If
            If (FamPro Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(FamPro, String)
            End If
            If (DtoPro.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(DtoPro.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = System.DBNull.Value
            End If
            If (IvaPro.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(IvaPro.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = System.DBNull.Value
            End If
            If (ImgPro Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(ImgPro, String)
            End If
            If (BarPro Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(BarPro, String)
            End If
            If (OrdPro.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(OrdPro.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = System.DBNull.Value
            End If
            If (PreMed.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(PreMed.Value, Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = System.DBNull.Value
            End If
            If (PreRac.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(PreRac.Value, Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_Id, Integer)
            If (Original_CodPro Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(16).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_CodPro, String)
            End If
            If (Original_DesPro Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(18).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_DesPro, String)
            End If
            If (Original_PreCom.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_PreCom.Value, Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(20).Value = System.DBNull.Value
            End If
            If (Original_PrePro.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_PrePro.Value, Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(22).Value = System.DBNull.Value
            End If
            If (Original_BenPro.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_BenPro.Value, Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(24).Value = System.DBNull.Value
            End If
            If (Original_StoPro.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_StoPro.Value, Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(26).Value = System.DBNull.Value
            End If
            If (Original_FamPro Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(28).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_FamPro, String)
            End If
            If (Original_DtoPro.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_DtoPro.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(30).Value = System.DBNull.Value
            End If
            If (Original_IvaPro.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_IvaPro.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(32).Value = System.DBNull.Value
            End If
            If (Original_ImgPro Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(34).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_ImgPro, String)
            End If
            If (Original_BarPro Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(36).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_BarPro, String)
            End If
            If (Original_OrdPro.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_OrdPro.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(38).Value = System.DBNull.Value
            End If
            If (Original_PreMed.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_PreMed.Value, Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(40).Value = System.DBNull.Value
            End If
            If (Original_PreRac.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_PreRac.Value, Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(42).Value = System.DBNull.Value
            End If
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And System.Data.ConnectionState.Open) _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close()
                End If
            End Try
        End Function
    End Class

End Namespace
