Option Strict Off
Option Explicit On

Namespace DsFacturasTableAdapters
    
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
            Me._adapter = New CoreLab.MySql.MySqlDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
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
            Me._adapter.InsertCommand = New CoreLab.MySql.MySqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO cliente"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      (CliLoc, CliNUm, CliNom, CliDir, CliTel, CliNif, CliCpo, CliFax"& _ 
                ", CliPro, CliEma)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"VALUES     (:CliLoc, :CliNUm, :CliNom, :CliDir, :CliTel, :CliNif, :CliCpo, :C"& _ 
                "liFax, :CliPro, :CliEma)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            Dim param As CoreLab.MySql.MySqlParameter = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "CliLoc"
            param.MySqlType = CoreLab.MySql.MySqlType.VarString
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CliLoc"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "CliNUm"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "CliNUm"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "CliNom"
            param.MySqlType = CoreLab.MySql.MySqlType.VarString
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CliNom"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "CliDir"
            param.MySqlType = CoreLab.MySql.MySqlType.VarString
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CliDir"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "CliTel"
            param.MySqlType = CoreLab.MySql.MySqlType.VarString
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CliTel"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "CliNif"
            param.MySqlType = CoreLab.MySql.MySqlType.VarString
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CliNif"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "CliCpo"
            param.MySqlType = CoreLab.MySql.MySqlType.VarString
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CliCpo"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "CliFax"
            param.MySqlType = CoreLab.MySql.MySqlType.VarString
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CliFax"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "CliPro"
            param.MySqlType = CoreLab.MySql.MySqlType.VarString
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CliPro"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "CliEma"
            param.MySqlType = CoreLab.MySql.MySqlType.VarString
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CliEma"
            Me._adapter.InsertCommand.Parameters.Add(param)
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
            Me._commandCollection(0).CommandText = "SELECT     CliLoc, CliNUm, CliNom, CliDir, CliTel, CliNif, CliCpo, CliFax,"& _ 
                " CliPro, CliEma"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         cliente"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (CliNUm "& _ 
                "= :CliNum)"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
            Dim param As CoreLab.MySql.MySqlParameter = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "CliNum"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "CliNUm"
            Me._commandCollection(0).Parameters.Add(param)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsFacturas.clienteDataTable, ByVal CliNum As System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (CliNum.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CliNum.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = System.DBNull.Value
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
        Public Overloads Overridable Function GetData(ByVal CliNum As System.Nullable(Of Integer)) As DsFacturas.clienteDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (CliNum.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CliNum.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = System.DBNull.Value
            End If
            Dim dataTable As DsFacturas.clienteDataTable = New DsFacturas.clienteDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsFacturas.clienteDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsFacturas) As Integer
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
        Public Overloads Overridable Function Insert(ByVal CliLoc As String, ByVal CliNUm As System.Nullable(Of Integer), ByVal CliNom As String, ByVal CliDir As String, ByVal CliTel As String, ByVal CliNif As String, ByVal CliCpo As String, ByVal CliFax As String, ByVal CliPro As String, ByVal CliEma As String) As Integer
            If (CliLoc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(CliLoc,String)
            End If
            If (CliNUm.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(CliNUm.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = System.DBNull.Value
            End If
            If (CliNom Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(CliNom,String)
            End If
            If (CliDir Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(CliDir,String)
            End If
            If (CliTel Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(CliTel,String)
            End If
            If (CliNif Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(CliNif,String)
            End If
            If (CliCpo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(CliCpo,String)
            End If
            If (CliFax Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(CliFax,String)
            End If
            If (CliPro Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(CliPro,String)
            End If
            If (CliEma Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(CliEma,String)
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
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class productosfactura1TableAdapter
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
            tableMapping.DataSetTable = "productosfactura1"
            tableMapping.ColumnMappings.Add("PFaIva", "PFaIva")
            tableMapping.ColumnMappings.Add("Importe", "Importe")
            tableMapping.ColumnMappings.Add("base", "base")
            tableMapping.ColumnMappings.Add("iva", "iva")
            Me._adapter.TableMappings.Add(tableMapping)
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
            Me._commandCollection(0).CommandText = "SELECT  PFaIva, SUM(PFaUnd * PFaVen) AS Importe, SUM(PFaUnd * PFaVen) / (1 + P"& _ 
                "FaIva / 100) AS base,"&" SUM(PFaUnd * PFaVen) - SUM(PFaUnd * PFaVen) / (1 + PFaIva / 100) AS"& _ 
                " iva"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     productosfactura"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (PFaNum = :param1"& _ 
                ") AND (PFaSer = :param2) AND (PFaAno = :param3)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY PFaIva"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
            Dim param As CoreLab.MySql.MySqlParameter = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "param1"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PFaNum"
            Me._commandCollection(0).Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "param2"
            param.MySqlType = CoreLab.MySql.MySqlType.VarString
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "PFaSer"
            Me._commandCollection(0).Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "param3"
            param.MySqlType = CoreLab.MySql.MySqlType.VarString
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "PFaAno"
            Me._commandCollection(0).Parameters.Add(param)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsFacturas.productosfactura1DataTable, ByVal param1 As Integer, ByVal param2 As String, ByVal param3 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(param1,Integer)
            If (param2 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(param2,String)
            End If
            If (param3 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(param3,String)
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
        Public Overloads Overridable Function GetData(ByVal param1 As Integer, ByVal param2 As String, ByVal param3 As String) As DsFacturas.productosfactura1DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(param1,Integer)
            If (param2 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(param2,String)
            End If
            If (param3 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(param3,String)
            End If
            Dim dataTable As DsFacturas.productosfactura1DataTable = New DsFacturas.productosfactura1DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
End Namespace
