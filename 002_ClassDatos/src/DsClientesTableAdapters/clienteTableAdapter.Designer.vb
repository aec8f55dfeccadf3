Option Strict Off
Option Explicit On

Namespace DsClientesTableAdapters
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class clienteTableAdapter
        Inherits System.ComponentModel.Component
        
        Private WithEvents _adapter As CoreLab.MySql.MySqlDataAdapter
        
        Private _connection As CoreLab.MySql.MySqlConnection
        
        Private _commandCollection() As CoreLab.MySql.MySqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As CoreLab.MySql.MySqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As CoreLab.MySql.MySqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New CoreLab.MySql.MySqlDataAdapter
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "cliente"
            tableMapping.ColumnMappings.Add("CliLoc", "CliLoc")
            tableMapping.ColumnMappings.Add("CliNUm", "CliNUm")
            tableMapping.ColumnMappings.Add("CliNom", "CliNom")
            tableMapping.ColumnMappings.Add("CliDir", "CliDir")
            tableMapping.ColumnMappings.Add("CliTel", "CliTel")
            tableMapping.ColumnMappings.Add("CliNif", "CliNif")
            tableMapping.ColumnMappings.Add("CliCpo", "CliCpo")
            tableMapping.ColumnMappings.Add("CliFax", "CliFax")
            tableMapping.ColumnMappings.Add("CliPro", "CliPro")
            tableMapping.ColumnMappings.Add("CliEma", "CliEma")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.InsertCommand = New CoreLab.MySql.MySqlCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO cliente"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               (CliLoc, CliNUm, CliNom, CliDir, CliTel, CliNif, CliCpo, CliFa"& _ 
                "x, CliPro)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"VALUES  (:CliLoc, :CliNum, :CliNom, :CliDir, :CliTel, :CliNif, :CliCpo, :"& _ 
                "CliFax, :CliPro)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            Dim param As CoreLab.MySql.MySqlParameter = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "CliLoc"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CliLoc"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "CliNum"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int32
            param.IsNullable = true
            param.SourceColumn = "CliNUm"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "CliNom"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CliNom"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "CliDir"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CliDir"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "CliTel"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CliTel"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "CliNif"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CliNif"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "CliCpo"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CliCpo"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "CliFax"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CliFax"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "CliPro"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CliPro"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New CoreLab.MySql.MySqlCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE cliente"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET        CliNUm = :PARAM1, CliNom = :PARAM2, CliDir = :PARAM3, CliCpo = :P"& _ 
                "ARAM4, CliPro = :PARAM5, CliNif = :PARAM6, CliTel = :PARAM7, CliFax = :PARAM8, Cl"& _ 
                "iLoc = :PARAM9"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (CliNUm = :PARAM10)"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM1"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int32
            param.IsNullable = true
            param.SourceColumn = "CliNUm"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM2"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CliNom"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM3"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CliDir"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM4"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CliCpo"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM5"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CliPro"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM6"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CliNif"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM7"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CliTel"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM8"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CliFax"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM9"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CliLoc"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM10"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int32
            param.IsNullable = true
            param.SourceColumn = "CliNUm"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New CoreLab.MySql.MySqlConnection
            Me._connection.ConnectionString = My.MySettings.Default.tpvninoConnectionString1
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New CoreLab.MySql.MySqlCommand(0) {}
            Me._commandCollection(0) = New CoreLab.MySql.MySqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT  CliLoc, CliNUm, CliNom, CliDir, CliTel, CliNif, CliCpo, CliFax, CliPro"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     cliente"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHE"& _ 
                "RE  (CliNUm = :PARAM10) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               (CliNif LIKE :PARAM11) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               (CliNom LIKE :PARAM12) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               (CliLoc LIKE :PARAM1)"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
            Dim param As CoreLab.MySql.MySqlParameter = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM10"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int32
            param.IsNullable = true
            param.SourceColumn = "CliNUm"
            Me._commandCollection(0).Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM11"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CliNif"
            Me._commandCollection(0).Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM12"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CliNom"
            Me._commandCollection(0).Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM1"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CliLoc"
            Me._commandCollection(0).Parameters.Add(param)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsClientes.clienteDataTable, ByVal PARAM10 As System.Nullable(Of Integer), ByVal PARAM11 As String, ByVal PARAM12 As String, ByVal PARAM1 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (PARAM10.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(0),CoreLab.MySql.MySqlParameter).Value = CType(PARAM10.Value,Integer)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(0),CoreLab.MySql.MySqlParameter).Value = System.DBNull.Value
            End If
            If (PARAM11 Is Nothing) Then
                CType(Me.Adapter.SelectCommand.Parameters(1),CoreLab.MySql.MySqlParameter).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.SelectCommand.Parameters(1),CoreLab.MySql.MySqlParameter).Value = CType(PARAM11,String)
            End If
            If (PARAM12 Is Nothing) Then
                CType(Me.Adapter.SelectCommand.Parameters(2),CoreLab.MySql.MySqlParameter).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.SelectCommand.Parameters(2),CoreLab.MySql.MySqlParameter).Value = CType(PARAM12,String)
            End If
            If (PARAM1 Is Nothing) Then
                CType(Me.Adapter.SelectCommand.Parameters(3),CoreLab.MySql.MySqlParameter).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.SelectCommand.Parameters(3),CoreLab.MySql.MySqlParameter).Value = CType(PARAM1,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal PARAM10 As System.Nullable(Of Integer), ByVal PARAM11 As String, ByVal PARAM12 As String, ByVal PARAM1 As String) As DsClientes.clienteDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (PARAM10.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(0),CoreLab.MySql.MySqlParameter).Value = CType(PARAM10.Value,Integer)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(0),CoreLab.MySql.MySqlParameter).Value = System.DBNull.Value
            End If
            If (PARAM11 Is Nothing) Then
                CType(Me.Adapter.SelectCommand.Parameters(1),CoreLab.MySql.MySqlParameter).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.SelectCommand.Parameters(1),CoreLab.MySql.MySqlParameter).Value = CType(PARAM11,String)
            End If
            If (PARAM12 Is Nothing) Then
                CType(Me.Adapter.SelectCommand.Parameters(2),CoreLab.MySql.MySqlParameter).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.SelectCommand.Parameters(2),CoreLab.MySql.MySqlParameter).Value = CType(PARAM12,String)
            End If
            If (PARAM1 Is Nothing) Then
                CType(Me.Adapter.SelectCommand.Parameters(3),CoreLab.MySql.MySqlParameter).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.SelectCommand.Parameters(3),CoreLab.MySql.MySqlParameter).Value = CType(PARAM1,String)
            End If
            Dim dataTable As DsClientes.clienteDataTable = New DsClientes.clienteDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsClientes.clienteDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsClientes) As Integer
            Return Me.Adapter.Update(dataSet, "cliente")
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New System.Data.DataRow() {dataRow})
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal CliLoc As String, ByVal CliNum As System.Nullable(Of Integer), ByVal CliNom As String, ByVal CliDir As String, ByVal CliTel As String, ByVal CliNif As String, ByVal CliCpo As String, ByVal CliFax As String, ByVal CliPro As String) As Integer
            If (CliLoc Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(0),CoreLab.MySql.MySqlParameter).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(0),CoreLab.MySql.MySqlParameter).Value = CType(CliLoc,String)
            End If
            If (CliNum.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(1),CoreLab.MySql.MySqlParameter).Value = CType(CliNum.Value,Integer)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(1),CoreLab.MySql.MySqlParameter).Value = System.DBNull.Value
            End If
            If (CliNom Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(2),CoreLab.MySql.MySqlParameter).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(2),CoreLab.MySql.MySqlParameter).Value = CType(CliNom,String)
            End If
            If (CliDir Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(3),CoreLab.MySql.MySqlParameter).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(3),CoreLab.MySql.MySqlParameter).Value = CType(CliDir,String)
            End If
            If (CliTel Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(4),CoreLab.MySql.MySqlParameter).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(4),CoreLab.MySql.MySqlParameter).Value = CType(CliTel,String)
            End If
            If (CliNif Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(5),CoreLab.MySql.MySqlParameter).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(5),CoreLab.MySql.MySqlParameter).Value = CType(CliNif,String)
            End If
            If (CliCpo Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(6),CoreLab.MySql.MySqlParameter).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(6),CoreLab.MySql.MySqlParameter).Value = CType(CliCpo,String)
            End If
            If (CliFax Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(7),CoreLab.MySql.MySqlParameter).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(7),CoreLab.MySql.MySqlParameter).Value = CType(CliFax,String)
            End If
            If (CliPro Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(8),CoreLab.MySql.MySqlParameter).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(8),CoreLab.MySql.MySqlParameter).Value = CType(CliPro,String)
            End If
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = CType(Me.Adapter.InsertCommand.ExecuteNonQuery,Integer)
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal PARAM1 As System.Nullable(Of Integer), ByVal PARAM2 As String, ByVal PARAM3 As String, ByVal PARAM4 As String, ByVal PARAM5 As String, ByVal PARAM6 As String, ByVal PARAM7 As String, ByVal PARAM8 As String, ByVal PARAM9 As String, ByVal PARAM10 As System.Nullable(Of Integer)) As Integer
            If (PARAM1.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(0),CoreLab.MySql.MySqlParameter).Value = CType(PARAM1.Value,Integer)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(0),CoreLab.MySql.MySqlParameter).Value = System.DBNull.Value
            End If
            If (PARAM2 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(1),CoreLab.MySql.MySqlParameter).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(1),CoreLab.MySql.MySqlParameter).Value = CType(PARAM2,String)
            End If
            If (PARAM3 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(2),CoreLab.MySql.MySqlParameter).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(2),CoreLab.MySql.MySqlParameter).Value = CType(PARAM3,String)
            End If
            If (PARAM4 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(3),CoreLab.MySql.MySqlParameter).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(3),CoreLab.MySql.MySqlParameter).Value = CType(PARAM4,String)
            End If
            If (PARAM5 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(4),CoreLab.MySql.MySqlParameter).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(4),CoreLab.MySql.MySqlParameter).Value = CType(PARAM5,String)
            End If
            If (PARAM6 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(5),CoreLab.MySql.MySqlParameter).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(5),CoreLab.MySql.MySqlParameter).Value = CType(PARAM6,String)
            End If
            If (PARAM7 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(6),CoreLab.MySql.MySqlParameter).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(6),CoreLab.MySql.MySqlParameter).Value = CType(PARAM7,String)
            End If
            If (PARAM8 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(7),CoreLab.MySql.MySqlParameter).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(7),CoreLab.MySql.MySqlParameter).Value = CType(PARAM8,String)
            End If
            If (PARAM9 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(8),CoreLab.MySql.MySqlParameter).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(8),CoreLab.MySql.MySqlParameter).Value = CType(PARAM9,String)
            End If
            If (PARAM10.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(9),CoreLab.MySql.MySqlParameter).Value = CType(PARAM10.Value,Integer)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(9),CoreLab.MySql.MySqlParameter).Value = System.DBNull.Value
            End If
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = CType(Me.Adapter.UpdateCommand.ExecuteNonQuery,Integer)
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
