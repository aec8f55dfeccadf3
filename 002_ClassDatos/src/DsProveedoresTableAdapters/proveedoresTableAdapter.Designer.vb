Namespace DsProveedoresTableAdapters
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSD"& _  
        "esigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class proveedoresTableAdapter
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
            Me._adapter = New CoreLab.MySql.MySqlDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "proveedores"
            tableMapping.ColumnMappings.Add("ProLoc", "ProLoc")
            tableMapping.ColumnMappings.Add("ProNUm", "ProNUm")
            tableMapping.ColumnMappings.Add("ProNom", "ProNom")
            tableMapping.ColumnMappings.Add("ProDir", "ProDir")
            tableMapping.ColumnMappings.Add("ProTel", "ProTel")
            tableMapping.ColumnMappings.Add("ProNif", "ProNif")
            tableMapping.ColumnMappings.Add("ProCpo", "ProCpo")
            tableMapping.ColumnMappings.Add("ProFax", "ProFax")
            tableMapping.ColumnMappings.Add("ProPro", "ProPro")
            tableMapping.ColumnMappings.Add("ProEma", "ProEma")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New CoreLab.MySql.MySqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM proveedores"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE"& _ 
                     "     (ProNUm = :PARAM1)"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Dim param As CoreLab.MySql.MySqlParameter = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM1"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "ProNUm"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New CoreLab.MySql.MySqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO proveedores"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      (ProLoc, ProNUm, ProNom,"& _ 
                     " ProDir, ProTel, ProNif, ProCpo, ProFax, ProPro, ProEma)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"VALUES "& _ 
                     "    (:ProLoc, :ProNUm, :ProNom, :ProDir, :ProTel, :ProNif, :ProCpo, :ProFax, :ProPro"& _ 
                     ", :ProEma)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "ProLoc"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "ProLoc"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "ProNUm"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "ProNUm"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "ProNom"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "ProNom"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "ProDir"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "ProDir"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "ProTel"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "ProTel"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "ProNif"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "ProNif"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "ProCpo"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "ProCpo"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "ProFax"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "ProFax"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "ProPro"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "ProPro"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "ProEma"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "ProEma"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New CoreLab.MySql.MySqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE    proveedores"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET              ProLoc = :PARAM1, ProNom = :PARA"& _ 
                     "M2, ProDir = :PARAM3, ProTel = :PARAM4, ProNif = :PARAM5, ProCpo = :PARAM6, ProFa"& _ 
                     "x = :PARAM7, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      ProPro = :PARAM8, ProEma = :PARAM9"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE"& _ 
                     "     (ProNUm = :PARAM10)"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM1"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "ProLoc"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM2"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "ProNom"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM3"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "ProDir"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM4"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "ProTel"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM5"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "ProNif"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM6"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "ProCpo"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM7"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "ProFax"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM8"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "ProPro"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM9"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "ProEma"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM10"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "ProNUm"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New CoreLab.MySql.MySqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.tpvninoConnectionString1
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New CoreLab.MySql.MySqlCommand(0) {}
            Me._commandCollection(0) = New CoreLab.MySql.MySqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     ProLoc, ProNUm, ProNom, ProDir, ProTel, ProNif, ProCpo, ProFax, P"& _ 
                     "roPro, ProEma"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         proveedores"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsProveedores.proveedoresDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DsProveedores.proveedoresDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsProveedores.proveedoresDataTable = New DsProveedores.proveedoresDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsProveedores.proveedoresDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsProveedores) As Integer
            Return Me.Adapter.Update(dataSet, "proveedores")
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
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal PARAM1 As System.Nullable(Of Integer)) As Integer
            If (PARAM1.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(0),CoreLab.Common.DbParameterBase).Value = CType(PARAM1.Value,Integer)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(0),CoreLab.Common.DbParameterBase).Value = System.DBNull.Value
            End If
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = CType(Me.Adapter.DeleteCommand,CoreLab.Common.DbCommandBase).ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    CType(Me.Adapter.DeleteCommand.Connection,CoreLab.Common.DbConnectionBase).Close
                End If
            End Try
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal ProLoc As String, ByVal ProNUm As System.Nullable(Of Integer), ByVal ProNom As String, ByVal ProDir As String, ByVal ProTel As String, ByVal ProNif As String, ByVal ProCpo As String, ByVal ProFax As String, ByVal ProPro As String, ByVal ProEma As String) As Integer
            If (ProLoc Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(0),CoreLab.Common.DbParameterBase).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(0),CoreLab.Common.DbParameterBase).Value = CType(ProLoc,String)
            End If
            If (ProNUm.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(1),CoreLab.Common.DbParameterBase).Value = CType(ProNUm.Value,Integer)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(1),CoreLab.Common.DbParameterBase).Value = System.DBNull.Value
            End If
            If (ProNom Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(2),CoreLab.Common.DbParameterBase).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(2),CoreLab.Common.DbParameterBase).Value = CType(ProNom,String)
            End If
            If (ProDir Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(3),CoreLab.Common.DbParameterBase).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(3),CoreLab.Common.DbParameterBase).Value = CType(ProDir,String)
            End If
            If (ProTel Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(4),CoreLab.Common.DbParameterBase).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(4),CoreLab.Common.DbParameterBase).Value = CType(ProTel,String)
            End If
            If (ProNif Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(5),CoreLab.Common.DbParameterBase).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(5),CoreLab.Common.DbParameterBase).Value = CType(ProNif,String)
            End If
            If (ProCpo Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(6),CoreLab.Common.DbParameterBase).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(6),CoreLab.Common.DbParameterBase).Value = CType(ProCpo,String)
            End If
            If (ProFax Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(7),CoreLab.Common.DbParameterBase).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(7),CoreLab.Common.DbParameterBase).Value = CType(ProFax,String)
            End If
            If (ProPro Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(8),CoreLab.Common.DbParameterBase).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(8),CoreLab.Common.DbParameterBase).Value = CType(ProPro,String)
            End If
            If (ProEma Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(9),CoreLab.Common.DbParameterBase).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(9),CoreLab.Common.DbParameterBase).Value = CType(ProEma,String)
            End If
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = CType(Me.Adapter.InsertCommand,CoreLab.Common.DbCommandBase).ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    CType(Me.Adapter.InsertCommand.Connection,CoreLab.Common.DbConnectionBase).Close
                End If
            End Try
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal PARAM1 As String, ByVal PARAM2 As String, ByVal PARAM3 As String, ByVal PARAM4 As String, ByVal PARAM5 As String, ByVal PARAM6 As String, ByVal PARAM7 As String, ByVal PARAM8 As String, ByVal PARAM9 As String, ByVal PARAM10 As System.Nullable(Of Integer)) As Integer
            If (PARAM1 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(0),CoreLab.Common.DbParameterBase).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(0),CoreLab.Common.DbParameterBase).Value = CType(PARAM1,String)
            End If
            If (PARAM2 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(1),CoreLab.Common.DbParameterBase).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(1),CoreLab.Common.DbParameterBase).Value = CType(PARAM2,String)
            End If
            If (PARAM3 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(2),CoreLab.Common.DbParameterBase).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(2),CoreLab.Common.DbParameterBase).Value = CType(PARAM3,String)
            End If
            If (PARAM4 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(3),CoreLab.Common.DbParameterBase).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(3),CoreLab.Common.DbParameterBase).Value = CType(PARAM4,String)
            End If
            If (PARAM5 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(4),CoreLab.Common.DbParameterBase).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(4),CoreLab.Common.DbParameterBase).Value = CType(PARAM5,String)
            End If
            If (PARAM6 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(5),CoreLab.Common.DbParameterBase).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(5),CoreLab.Common.DbParameterBase).Value = CType(PARAM6,String)
            End If
            If (PARAM7 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(6),CoreLab.Common.DbParameterBase).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(6),CoreLab.Common.DbParameterBase).Value = CType(PARAM7,String)
            End If
            If (PARAM8 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(7),CoreLab.Common.DbParameterBase).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(7),CoreLab.Common.DbParameterBase).Value = CType(PARAM8,String)
            End If
            If (PARAM9 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(8),CoreLab.Common.DbParameterBase).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(8),CoreLab.Common.DbParameterBase).Value = CType(PARAM9,String)
            End If
            If (PARAM10.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(9),CoreLab.Common.DbParameterBase).Value = CType(PARAM10.Value,Integer)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(9),CoreLab.Common.DbParameterBase).Value = System.DBNull.Value
            End If
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = CType(Me.Adapter.UpdateCommand,CoreLab.Common.DbCommandBase).ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    CType(Me.Adapter.UpdateCommand.Connection,CoreLab.Common.DbConnectionBase).Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
