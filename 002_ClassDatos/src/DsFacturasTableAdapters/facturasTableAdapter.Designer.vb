Option Strict Off
Option Explicit On

Namespace DsFacturasTableAdapters
    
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
    Public Class facturasTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As CoreLab.MySql.MySqlDataAdapter
        
        Private _connection As CoreLab.MySql.MySqlConnection
        
        Private _commandCollection() As CoreLab.MySql.MySqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As CoreLab.MySql.MySqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As CoreLab.MySql.MySqlConnection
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
                        CType(Me.CommandCollection(i),CoreLab.MySql.MySqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As CoreLab.MySql.MySqlCommand()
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
            Me._adapter = New CoreLab.MySql.MySqlDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "facturas"
            tableMapping.ColumnMappings.Add("Id", "Id")
            tableMapping.ColumnMappings.Add("FacNum", "FacNum")
            tableMapping.ColumnMappings.Add("FacCli", "FacCli")
            tableMapping.ColumnMappings.Add("FacDat", "FacDat")
            tableMapping.ColumnMappings.Add("FacIva", "FacIva")
            tableMapping.ColumnMappings.Add("EXPR1", "EXPR1")
            tableMapping.ColumnMappings.Add("EXPR2", "EXPR2")
            tableMapping.ColumnMappings.Add("FacEst", "FacEst")
            tableMapping.ColumnMappings.Add("FacSer", "FacSer")
            tableMapping.ColumnMappings.Add("FacRet", "FacRet")
            tableMapping.ColumnMappings.Add("FacAno", "FacAno")
            tableMapping.ColumnMappings.Add("FacObs", "FacObs")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New CoreLab.MySql.MySqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM facturas"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (FacNum = :Original_FacNum) AND (FacSer = :Orig"& _ 
                "inal_FacSer) AND (FacAno = :Original_FacAno)"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Dim param As CoreLab.MySql.MySqlParameter = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_FacNum"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CType(9,CoreLab.MySql.MySqlType)
            param.IsNullable = true
            param.SourceColumn = "FacNum"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_FacSer"
            param.MySqlType = CType(15,CoreLab.MySql.MySqlType)
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "FacSer"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_FacAno"
            param.MySqlType = CType(15,CoreLab.MySql.MySqlType)
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "FacAno"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New CoreLab.MySql.MySqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO facturas"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      (FacNum, FacCli, FacDat, FacIva,"& _ 
                " FacEst, FacSer, FacRet, FacAno, FacObs)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"VALUES     (:FacNum, :FacCli, :FacDat, :FacIva, "& _ 
                ":FacEst, :FacSer, :FacRet, :FacAno, :FacObs)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacNum"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CType(9,CoreLab.MySql.MySqlType)
            param.IsNullable = true
            param.SourceColumn = "FacNum"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacCli"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CType(9,CoreLab.MySql.MySqlType)
            param.IsNullable = true
            param.SourceColumn = "FacCli"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacDat"
            param.DbType = System.Data.DbType.Date
            param.MySqlType = CType(4,CoreLab.MySql.MySqlType)
            param.IsNullable = true
            param.SourceColumn = "FacDat"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacIva"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CType(9,CoreLab.MySql.MySqlType)
            param.IsNullable = true
            param.SourceColumn = "FacIva"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacEst"
            param.MySqlType = CType(15,CoreLab.MySql.MySqlType)
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "FacEst"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacSer"
            param.MySqlType = CType(15,CoreLab.MySql.MySqlType)
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "FacSer"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacRet"
            param.DbType = System.Data.DbType.Decimal
            param.MySqlType = CType(7,CoreLab.MySql.MySqlType)
            param.IsNullable = true
            param.SourceColumn = "FacRet"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacAno"
            param.MySqlType = CType(15,CoreLab.MySql.MySqlType)
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "FacAno"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacObs"
            param.DbType = System.Data.DbType.[String]
            param.MySqlType = CType(11,CoreLab.MySql.MySqlType)
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "FacObs"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New CoreLab.MySql.MySqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE    facturas"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET              FacNum = :FacNum, FacCli = :FacCli, FacDa"& _ 
                "t = :FacDat, FacIva = :FacIva, FacEst = :FacEst, FacSer = :FacSer, FacRet = :FacRe"& _ 
                "t, FacAno = :FacAno, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      FacObs = :FacObs"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (FacNum = :Original_FacNum"& _ 
                ") AND (FacSer = :Original_FacSer) AND (FacAno = :Original_FacAno)"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacNum"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CType(9,CoreLab.MySql.MySqlType)
            param.IsNullable = true
            param.SourceColumn = "FacNum"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacCli"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CType(9,CoreLab.MySql.MySqlType)
            param.IsNullable = true
            param.SourceColumn = "FacCli"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacDat"
            param.DbType = System.Data.DbType.Date
            param.MySqlType = CType(4,CoreLab.MySql.MySqlType)
            param.IsNullable = true
            param.SourceColumn = "FacDat"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacIva"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CType(9,CoreLab.MySql.MySqlType)
            param.IsNullable = true
            param.SourceColumn = "FacIva"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacEst"
            param.MySqlType = CType(15,CoreLab.MySql.MySqlType)
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "FacEst"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacSer"
            param.MySqlType = CType(15,CoreLab.MySql.MySqlType)
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "FacSer"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacRet"
            param.DbType = System.Data.DbType.Decimal
            param.MySqlType = CType(7,CoreLab.MySql.MySqlType)
            param.IsNullable = true
            param.SourceColumn = "FacRet"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacAno"
            param.MySqlType = CType(15,CoreLab.MySql.MySqlType)
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "FacAno"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacObs"
            param.DbType = System.Data.DbType.[String]
            param.MySqlType = CType(11,CoreLab.MySql.MySqlType)
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "FacObs"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_FacNum"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CType(9,CoreLab.MySql.MySqlType)
            param.IsNullable = true
            param.SourceColumn = "FacNum"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_FacSer"
            param.MySqlType = CType(15,CoreLab.MySql.MySqlType)
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "FacSer"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_FacAno"
            param.MySqlType = CType(15,CoreLab.MySql.MySqlType)
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "FacAno"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New CoreLab.MySql.MySqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.tpvninoConnectionString1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New CoreLab.MySql.MySqlCommand(0) {}
            Me._commandCollection(0) = New CoreLab.MySql.MySqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     facturas.Id, facturas.FacNum, facturas.FacCli, facturas.FacDa"& _ 
                "t, facturas.FacIva, SUM(productosfactura.PFaVen) AS EXPR1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "SUM(productosfactura.PFaVen) + SUM(productosfactura.PFaVen) * (facturas.FacIva / 1"& _ 
                "00) AS EXPR2, facturas.FacEst, facturas.FacSer, facturas.FacRet, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "facturas.FacAno, facturas.FacObs"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         facturas INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "   productosfactura ON facturas.FacNum = productosfactura.PFaNum AND facturas.FacSe"& _ 
                "r = productosfactura.PFaSer AND "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      facturas.FacAno = productosfactura.PFaAno"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY facturas.Id, facturas.FacNum, facturas.FacCli, facturas.FacDat, facturas.FacIva,"& _ 
                " facturas.FacEst, facturas.FacSer, facturas.FacRet, facturas.FacAno, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "facturas.FacObs"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsFacturas.facturasDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsFacturas.facturasDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsFacturas.facturasDataTable = New DsFacturas.facturasDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsFacturas.facturasDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsFacturas) As Integer
            Return Me.Adapter.Update(dataSet, "facturas")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_FacNum As Integer, ByVal Original_FacSer As String, ByVal Original_FacAno As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_FacNum,Integer)
            If (Original_FacSer Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_FacSer,String)
            End If
            If (Original_FacAno Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_FacAno,String)
            End If
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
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
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal FacNum As Integer, ByVal FacCli As Global.System.Nullable(Of Integer), ByVal FacDat As Global.System.Nullable(Of Date), ByVal FacIva As Global.System.Nullable(Of Integer), ByVal FacEst As String, ByVal FacSer As String, ByVal FacRet As Global.System.Nullable(Of Decimal), ByVal FacAno As String, ByVal FacObs As String, ByVal Original_FacNum As Integer, ByVal Original_FacSer As String, ByVal Original_FacAno As String) As Integer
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
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_FacNum,Integer)
            If (Original_FacSer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_FacSer,String)
            End If
            If (Original_FacAno Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_FacAno,String)
            End If
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class

End Namespace
