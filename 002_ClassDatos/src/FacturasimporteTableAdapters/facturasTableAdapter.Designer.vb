Option Strict Off
Option Explicit On

Namespace FacturasimporteTableAdapters
    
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
    Public Class facturasTableAdapter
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
            tableMapping.DataSetTable = "facturas"
            tableMapping.ColumnMappings.Add("FacCli", "FacCli")
            tableMapping.ColumnMappings.Add("CliNom", "CliNom")
            tableMapping.ColumnMappings.Add("CliNif", "CliNif")
            tableMapping.ColumnMappings.Add("CliDir", "CliDir")
            tableMapping.ColumnMappings.Add("EXPR1", "EXPR1")
            tableMapping.ColumnMappings.Add("EXPR2", "EXPR2")
            tableMapping.ColumnMappings.Add("CliLoc", "CliLoc")
            tableMapping.ColumnMappings.Add("CliCpo", "CliCpo")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.InsertCommand = New Global.CoreLab.MySql.MySqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO facturas" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "               (Fa"& _ 
                "cNum, FacCli, FacDat, FacIva, FacEst, FacSer, FacRet, FacAno, FacObs)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "VALUES  (:FacNum, :FacCli, :FacDat, :FacIva, :"& _ 
                "FacEst, :FacSer, :FacRet, :FacAno, :FacObs)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.CoreLab.MySql.MySqlParameter = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacNum"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "FacNum"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacCli"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "FacCli"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacDat"
            param.DbType = Global.System.Data.DbType.DateTime
            param.MySqlType = Global.CoreLab.MySql.MySqlType.DateTime
            param.IsNullable = true
            param.SourceColumn = "FacDat"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacIva"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "FacIva"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacEst"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "FacEst"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacSer"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "FacSer"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacRet"
            param.DbType = Global.System.Data.DbType.Decimal
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Decimal
            param.IsNullable = true
            param.SourceColumn = "FacRet"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacAno"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "FacAno"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacObs"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Text
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "FacObs"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.CoreLab.MySql.MySqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE facturas" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SET        FacNum = :FacNum, FacCli ="& _ 
                " :FacCli, FacDat = :FacDat, FacIva = :FacIva, FacEst = :FacEst, FacSer = :FacSer"& _ 
                ", FacRet = :FacRet, FacAno = :FacAno, FacObs = :FacObs" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE  (:IsNull_FacCli = 1 AND FacCli IS NUL"& _ 
                "L OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "               FacCli = :Original_FacCli) AND (:IsNull_FacDat = "& _ 
                "1 AND FacDat IS NULL OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "               FacDat = :Original_FacDat) AND (:IsNull_FacIva ="& _ 
                " 1 AND FacIva IS NULL OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "               FacIva = :Original_FacIva) AND (:IsNull_FacEst "& _ 
                "= 1 AND FacEst IS NULL OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "               FacEst = :Original_FacEst) AND (:IsNull_FacSer"& _ 
                " = 1 AND FacSer IS NULL OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "               FacSer = :Original_FacSer) AND (:IsNull_FacRet "& _ 
                "= 1 AND FacRet IS NULL OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "               FacRet = :Original_FacRet) AND (:IsNull_FacAno "& _ 
                "= 1 AND FacAno IS NULL OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "               FacAno = :Original_FacAno) AND (Id = :Original_"& _ 
                "Id) AND (FacNum = :Original_FacNum)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacNum"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "FacNum"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacCli"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "FacCli"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacDat"
            param.DbType = Global.System.Data.DbType.DateTime
            param.MySqlType = Global.CoreLab.MySql.MySqlType.DateTime
            param.IsNullable = true
            param.SourceColumn = "FacDat"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacIva"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "FacIva"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacEst"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "FacEst"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacSer"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "FacSer"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacRet"
            param.DbType = Global.System.Data.DbType.Decimal
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Decimal
            param.IsNullable = true
            param.SourceColumn = "FacRet"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacAno"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "FacAno"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacObs"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Text
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "FacObs"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_FacCli"
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "FacCli"
            param.SourceColumnNullMapping = true
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_FacCli"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "FacCli"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_FacDat"
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "FacDat"
            param.SourceColumnNullMapping = true
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_FacDat"
            param.DbType = Global.System.Data.DbType.DateTime
            param.MySqlType = Global.CoreLab.MySql.MySqlType.DateTime
            param.IsNullable = true
            param.SourceColumn = "FacDat"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_FacIva"
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "FacIva"
            param.SourceColumnNullMapping = true
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_FacIva"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "FacIva"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_FacEst"
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "FacEst"
            param.SourceColumnNullMapping = true
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_FacEst"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "FacEst"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_FacSer"
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "FacSer"
            param.SourceColumnNullMapping = true
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_FacSer"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "FacSer"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_FacRet"
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "FacRet"
            param.SourceColumnNullMapping = true
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_FacRet"
            param.DbType = Global.System.Data.DbType.Decimal
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Decimal
            param.IsNullable = true
            param.SourceColumn = "FacRet"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_FacAno"
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "FacAno"
            param.SourceColumnNullMapping = true
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_FacAno"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "FacAno"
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
            param.ParameterName = "Original_FacNum"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "FacNum"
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
            Me._commandCollection(0).CommandText = "SELECT  facturas.FacCli, cliente.CliNom, cliente.CliNif, cliente.CliDir, IFNULL("& _ 
                "SUM(productosfactura.PFaUnd * productosfactura.PFaVen - (productosfactura.PFaUnd"& _ 
                " * productosfactura.PFaVen) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "               * (productosfactura.PFaDto / 100)), 0) AS EXPR1, IFN"& _ 
                "ULL(SUM(productosfactura.PFaUnd * productosfactura.PFaVen - (productosfactura.PF"& _ 
                "aUnd * productosfactura.PFaVen) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "               * (productosfactura.PFaDto / 100)) - SUM(productos"& _ 
                "factura.PFaUnd * productosfactura.PFaVen - (productosfactura.PFaUnd * producto"& _ 
                "sfactura.PFaVen) * (productosfactura.PFaDto / 100)) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "               * (facturas.FacRet / 100) + S"& _ 
                "UM(productosfactura.PFaUnd * productosfactura.PFaVen - (productosfactura.PFaUnd "& _ 
                "* productosfactura.PFaVen) * (productosfactura.PFaDto / 100)) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "               * (facturas.FacIva / 100), 0) "& _ 
                "AS EXPR2, cliente.CliLoc, cliente.CliCpo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM     facturas LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "               productosfactu"& _ 
                "ra ON facturas.FacNum = productosfactura.PFaNum AND facturas.FacSer = productosf"& _ 
                "actura.PFaSer AND facturas.FacAno = productosfactura.PFaAno LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "               cliente ON fact"& _ 
                "uras.FacCli = cliente.CliNUm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE  (facturas.FacDat >= :fi) AND (facturas.FacDat <= :ff)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "GROUP BY facturas.FacCli, cli"& _ 
                "ente.CliLoc, cliente.CliCpo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "HAVING  (expr2 >= 100)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY facturas.FacCli"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.CoreLab.MySql.MySqlParameter = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "fi"
            param.DbType = Global.System.Data.DbType.[Date]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Date
            param.SourceColumn = "FacDat"
            Me._commandCollection(0).Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "ff"
            param.DbType = Global.System.Data.DbType.[Date]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Date
            param.SourceColumn = "FacDat"
            Me._commandCollection(0).Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As Facturasimporte.facturasDataTable, ByVal fi As Date, ByVal ff As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            CType(Me.Adapter.SelectCommand.Parameters(0),Global.CoreLab.Common.DbParameterBase).Value = CType(fi,Date)
            CType(Me.Adapter.SelectCommand.Parameters(1),Global.CoreLab.Common.DbParameterBase).Value = CType(ff,Date)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal fi As Date, ByVal ff As Date) As Facturasimporte.facturasDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            CType(Me.Adapter.SelectCommand.Parameters(0),Global.CoreLab.Common.DbParameterBase).Value = CType(fi,Date)
            CType(Me.Adapter.SelectCommand.Parameters(1),Global.CoreLab.Common.DbParameterBase).Value = CType(ff,Date)
            Dim dataTable As Facturasimporte.facturasDataTable = New Facturasimporte.facturasDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As Facturasimporte.facturasDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As Facturasimporte) As Integer
            Return Me.Adapter.Update(dataSet, "facturas")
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal FacNum As Integer, ByVal FacCli As Global.System.Nullable(Of Integer), ByVal FacDat As Global.System.Nullable(Of Date), ByVal FacIva As Global.System.Nullable(Of Integer), ByVal FacEst As String, ByVal FacSer As String, ByVal FacRet As Global.System.Nullable(Of Decimal), ByVal FacAno As String, ByVal FacObs As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(FacNum,Integer)
            If (FacCli.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(FacCli.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (FacDat.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(FacDat.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (FacIva.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(FacIva.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (FacEst Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(FacEst,String)
            End If
            If (FacSer Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(FacSer,String)
            End If
            If (FacRet.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(FacRet.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (FacAno Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(FacAno,String)
            End If
            If (FacObs Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(FacObs,String)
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
        Public Overloads Overridable Function Update(ByVal FacNum As Integer, ByVal FacCli As Global.System.Nullable(Of Integer), ByVal FacDat As Global.System.Nullable(Of Date), ByVal FacIva As Global.System.Nullable(Of Integer), ByVal FacEst As String, ByVal FacSer As String, ByVal FacRet As Global.System.Nullable(Of Decimal), ByVal FacAno As String, ByVal FacObs As String, ByVal IsNull_FacCli As String, ByVal Original_FacCli As Global.System.Nullable(Of Integer), ByVal IsNull_FacDat As String, ByVal Original_FacDat As Global.System.Nullable(Of Date), ByVal IsNull_FacIva As String, ByVal Original_FacIva As Global.System.Nullable(Of Integer), ByVal IsNull_FacEst As String, ByVal Original_FacEst As String, ByVal IsNull_FacSer As String, ByVal Original_FacSer As String, ByVal IsNull_FacRet As String, ByVal Original_FacRet As Global.System.Nullable(Of Decimal), ByVal IsNull_FacAno As String, ByVal Original_FacAno As String, ByVal Original_Id As Integer, ByVal Original_FacNum As Integer) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(FacNum,Integer)
            If (FacCli.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(FacCli.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (FacDat.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(FacDat.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (FacIva.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(FacIva.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (FacEst Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(FacEst,String)
            End If
            If (FacSer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(FacSer,String)
            End If
            If (FacRet.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(FacRet.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (FacAno Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(FacAno,String)
            End If
            If (FacObs Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(FacObs,String)
            End If
            If (IsNull_FacCli Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IsNull_FacCli")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(IsNull_FacCli,String)
            End If
            If (Original_FacCli.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_FacCli.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (IsNull_FacDat Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IsNull_FacDat")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(IsNull_FacDat,String)
            End If
            If (Original_FacDat.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_FacDat.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (IsNull_FacIva Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IsNull_FacIva")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(IsNull_FacIva,String)
            End If
            If (Original_FacIva.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_FacIva.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (IsNull_FacEst Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IsNull_FacEst")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(IsNull_FacEst,String)
            End If
            If (Original_FacEst Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_FacEst,String)
            End If
            If (IsNull_FacSer Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IsNull_FacSer")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(IsNull_FacSer,String)
            End If
            If (Original_FacSer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_FacSer,String)
            End If
            If (IsNull_FacRet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IsNull_FacRet")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(IsNull_FacRet,String)
            End If
            If (Original_FacRet.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_FacRet.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (IsNull_FacAno Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IsNull_FacAno")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(IsNull_FacAno,String)
            End If
            If (Original_FacAno Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_FacAno,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Id,Integer)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_FacNum,Integer)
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
