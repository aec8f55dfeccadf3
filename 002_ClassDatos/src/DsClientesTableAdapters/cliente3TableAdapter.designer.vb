Namespace DsClientesTableAdapters
    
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
    Public Class cliente3TableAdapter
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
            tableMapping.DataSetTable = "cliente3"
            tableMapping.ColumnMappings.Add("CliLoc", "CliLoc")
            tableMapping.ColumnMappings.Add("CliNom", "CliNom")
            tableMapping.ColumnMappings.Add("CliDir", "CliDir")
            tableMapping.ColumnMappings.Add("CliTel", "CliTel")
            tableMapping.ColumnMappings.Add("CliNif", "CliNif")
            tableMapping.ColumnMappings.Add("CliCpo", "CliCpo")
            tableMapping.ColumnMappings.Add("CliFax", "CliFax")
            tableMapping.ColumnMappings.Add("CliPro", "CliPro")
            tableMapping.ColumnMappings.Add("CliNUm", "CliNUm")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.CoreLab.MySql.MySqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = ""
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand = New Global.CoreLab.MySql.MySqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO cliente"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      (CliLoc, CliNum, CliNom, CliDir, CliTel, CliNif, CliCpo, CliFax, CliPro)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"VALUES     "& _ 
                "(:CliLoc, :CliNum, :CliNom, :CliDir, :CliTel, :CliNif, :CliCpo, :CliFax, :CliPro)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.CoreLab.MySql.MySqlParameter = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "CliLoc"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CliLoc"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "CliNum"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.MediumInt
            param.IsNullable = true
            param.SourceColumn = "CliNum"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "CliNom"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CliNom"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "CliDir"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CliDir"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "CliTel"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CliTel"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "CliNif"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CliNif"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "CliCpo"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CliCpo"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "CliFax"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CliFax"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "CliPro"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CliPro"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.CoreLab.MySql.MySqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE    cliente"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET"& _ 
                "              CliNum = :PARAM1, CliNom = :PARAM2, CliDir = :PARAM3, CliCpo = :PARAM4, CliPro "& _ 
                "= :PARAM5, CliNif = :PARAM6, CliTel = :PARAM7, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      CliFax = :PARAM8, CliLoc = :PARAM9"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (CliNum = :PARAM10)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM1"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.MediumInt
            param.IsNullable = true
            param.SourceColumn = "CliNum"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM2"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CliNom"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM3"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CliDir"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM4"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CliCpo"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM5"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CliPro"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM6"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CliNif"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM7"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CliTel"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM8"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CliFax"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM9"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CliLoc"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM10"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.MediumInt
            param.IsNullable = true
            param.SourceColumn = "CliNum"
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
            Me._commandCollection(0).CommandText = "SELECT     CliLoc, CliNUm, CliNom, CliDir, CliTel, CliNif, CliCpo, CliFax, CliPro"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         cliente"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHE"& _ 
                "RE     (CliNUm = :PARAM10) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    "& _ 
                "  (CliNif LIKE :PARAM11) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    "& _ 
                "  (CliNom LIKE :PARAM12) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    "& _ 
                "  (CliLoc LIKE :PARAM1)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.CoreLab.MySql.MySqlParameter = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM10"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.MediumInt
            param.IsNullable = true
            param.SourceColumn = "CliNUm"
            Me._commandCollection(0).Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM11"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CliNif"
            Me._commandCollection(0).Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM12"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CliNom"
            Me._commandCollection(0).Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM1"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CliLoc"
            Me._commandCollection(0).Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsClientes.cliente3DataTable, ByVal PARAM10 As Global.System.Nullable(Of Integer), ByVal PARAM11 As String, ByVal PARAM12 As String, ByVal PARAM1 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (PARAM10.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM10.Value,Integer)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (PARAM11 Is Nothing) Then
                CType(Me.Adapter.SelectCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.SelectCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM11,String)
            End If
            If (PARAM12 Is Nothing) Then
                CType(Me.Adapter.SelectCommand.Parameters(2),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.SelectCommand.Parameters(2),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM12,String)
            End If
            If (PARAM1 Is Nothing) Then
                CType(Me.Adapter.SelectCommand.Parameters(3),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.SelectCommand.Parameters(3),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM1,String)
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
        Public Overloads Overridable Function GetData(ByVal PARAM10 As Global.System.Nullable(Of Integer), ByVal PARAM11 As String, ByVal PARAM12 As String, ByVal PARAM1 As String) As DsClientes.cliente3DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (PARAM10.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM10.Value,Integer)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (PARAM11 Is Nothing) Then
                CType(Me.Adapter.SelectCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.SelectCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM11,String)
            End If
            If (PARAM12 Is Nothing) Then
                CType(Me.Adapter.SelectCommand.Parameters(2),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.SelectCommand.Parameters(2),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM12,String)
            End If
            If (PARAM1 Is Nothing) Then
                CType(Me.Adapter.SelectCommand.Parameters(3),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.SelectCommand.Parameters(3),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM1,String)
            End If
            Dim dataTable As DsClientes.cliente3DataTable = New DsClientes.cliente3DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsClientes.cliente3DataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsClientes) As Integer
            Return Me.Adapter.Update(dataSet, "cliente3")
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
        Public Overloads Overridable Function Delete() As Integer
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
        Public Overloads Overridable Function Insert(ByVal CliLoc As String, ByVal CliNum As Global.System.Nullable(Of Integer), ByVal CliNom As String, ByVal CliDir As String, ByVal CliTel As String, ByVal CliNif As String, ByVal CliCpo As String, ByVal CliFax As String, ByVal CliPro As String) As Integer
            If (CliLoc Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = CType(CliLoc,String)
            End If
            If (CliNum.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = CType(CliNum.Value,Integer)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (CliNom Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(2),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(2),Global.CoreLab.MySql.MySqlParameter).Value = CType(CliNom,String)
            End If
            If (CliDir Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(3),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(3),Global.CoreLab.MySql.MySqlParameter).Value = CType(CliDir,String)
            End If
            If (CliTel Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(4),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(4),Global.CoreLab.MySql.MySqlParameter).Value = CType(CliTel,String)
            End If
            If (CliNif Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(5),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(5),Global.CoreLab.MySql.MySqlParameter).Value = CType(CliNif,String)
            End If
            If (CliCpo Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(6),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(6),Global.CoreLab.MySql.MySqlParameter).Value = CType(CliCpo,String)
            End If
            If (CliFax Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(7),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(7),Global.CoreLab.MySql.MySqlParameter).Value = CType(CliFax,String)
            End If
            If (CliPro Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(8),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(8),Global.CoreLab.MySql.MySqlParameter).Value = CType(CliPro,String)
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
        Public Overloads Overridable Function Update(ByVal PARAM1 As Global.System.Nullable(Of Integer), ByVal PARAM2 As String, ByVal PARAM3 As String, ByVal PARAM4 As String, ByVal PARAM5 As String, ByVal PARAM6 As String, ByVal PARAM7 As String, ByVal PARAM8 As String, ByVal PARAM9 As String, ByVal PARAM10 As Global.System.Nullable(Of Integer)) As Integer
            If (PARAM1.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM1.Value,Integer)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (PARAM2 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM2,String)
            End If
            If (PARAM3 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(2),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(2),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM3,String)
            End If
            If (PARAM4 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(3),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(3),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM4,String)
            End If
            If (PARAM5 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(4),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(4),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM5,String)
            End If
            If (PARAM6 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(5),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(5),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM6,String)
            End If
            If (PARAM7 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(6),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(6),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM7,String)
            End If
            If (PARAM8 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(7),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(7),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM8,String)
            End If
            If (PARAM9 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(8),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(8),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM9,String)
            End If
            If (PARAM10.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(9),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM10.Value,Integer)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(9),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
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
