Option Strict Off
Option Explicit On

Namespace DsFacturasTableAdapters
    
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
    Public Class productosfacturaTableAdapter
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
            tableMapping.DataSetTable = "productosfactura"
            tableMapping.ColumnMappings.Add("Id", "Id")
            tableMapping.ColumnMappings.Add("PFaNum", "PFaNum")
            tableMapping.ColumnMappings.Add("PFaRef", "PFaRef")
            tableMapping.ColumnMappings.Add("PFaCod", "PFaCod")
            tableMapping.ColumnMappings.Add("PFaUnd", "PFaUnd")
            tableMapping.ColumnMappings.Add("PFaCos", "PFaCos")
            tableMapping.ColumnMappings.Add("PFaBen", "PFaBen")
            tableMapping.ColumnMappings.Add("PFaDto", "PFaDto")
            tableMapping.ColumnMappings.Add("PFaVen", "PFaVen")
            tableMapping.ColumnMappings.Add("PFaCon", "PFaCon")
            tableMapping.ColumnMappings.Add("PFaSer", "PFaSer")
            tableMapping.ColumnMappings.Add("PFaAno", "PFaAno")
            tableMapping.ColumnMappings.Add("PFaIva", "PFaIva")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.CoreLab.MySql.MySqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM productosfactura"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (PFaNum = :Original_PFaNum) AND (P"& _ 
                "FaSer = :Original_PFaSer) AND (PFaAno = :Original_PFaAno) AND (PFaCod = :Original"& _ 
                "_PFaCod)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.CoreLab.MySql.MySqlParameter = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PFaNum"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Long
            param.IsNullable = true
            param.SourceColumn = "PFaNum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PFaSer"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "PFaSer"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PFaAno"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "PFaAno"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PFaCod"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "PFaCod"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.CoreLab.MySql.MySqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO productosfactura"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               (PFaNum, PFaRef, PFaCod, PFaUnd"& _ 
                ", PFaCos, PFaBen, PFaDto, PFaVen, PFaCon, PFaSer, PFaAno, PFaIva)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"VALUES  (:PFaNum, :PFaRef, :PF"& _ 
                "aCod, :PFaUnd, :PFaCos, :PFaBen, :PFaDto, :PFaVen, :PFaCon, :PFaSer, :PFaAno, :PF"& _ 
                "aIva)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaNum"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Long
            param.IsNullable = true
            param.SourceColumn = "PFaNum"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaRef"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "PFaRef"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaCod"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "PFaCod"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaUnd"
            param.DbType = Global.System.Data.DbType.Decimal
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Decimal
            param.IsNullable = true
            param.SourceColumn = "PFaUnd"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaCos"
            param.DbType = Global.System.Data.DbType.Decimal
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Decimal
            param.IsNullable = true
            param.SourceColumn = "PFaCos"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaBen"
            param.DbType = Global.System.Data.DbType.Decimal
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Decimal
            param.IsNullable = true
            param.SourceColumn = "PFaBen"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaDto"
            param.DbType = Global.System.Data.DbType.Decimal
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Decimal
            param.IsNullable = true
            param.SourceColumn = "PFaDto"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaVen"
            param.DbType = Global.System.Data.DbType.Decimal
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Decimal
            param.IsNullable = true
            param.SourceColumn = "PFaVen"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaCon"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "PFaCon"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaSer"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "PFaSer"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaAno"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "PFaAno"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaIva"
            param.DbType = Global.System.Data.DbType.Decimal
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Decimal
            param.IsNullable = true
            param.SourceColumn = "PFaIva"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.CoreLab.MySql.MySqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE productosfactura"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET        PFaNum = :PFaNum, PFaRef = :PFaR"& _ 
                "ef, PFaCod = :PFaCod, PFaUnd = :PFaUnd, PFaCos = :PFaCos, PFaBen = :PFaBen, PFaDt"& _ 
                "o = :PFaDto, PFaVen = :PFaVen, PFaCon = :PFaCon, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               PFaSer = :PFaS"& _ 
                "er, PFaAno = :PFaAno, PFaIva = :PFaIva"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (PFaNum = :Original_PFaNum) AND (PFaS"& _ 
                "er = :Original_PFaSer) AND (PFaAno = :Original_PFaAno) AND (PFaCod = :Original_PF"& _ 
                "aCod)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaNum"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Long
            param.IsNullable = true
            param.SourceColumn = "PFaNum"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaRef"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "PFaRef"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaCod"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "PFaCod"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaUnd"
            param.DbType = Global.System.Data.DbType.Decimal
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Decimal
            param.IsNullable = true
            param.SourceColumn = "PFaUnd"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaCos"
            param.DbType = Global.System.Data.DbType.Decimal
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Decimal
            param.IsNullable = true
            param.SourceColumn = "PFaCos"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaBen"
            param.DbType = Global.System.Data.DbType.Decimal
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Decimal
            param.IsNullable = true
            param.SourceColumn = "PFaBen"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaDto"
            param.DbType = Global.System.Data.DbType.Decimal
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Decimal
            param.IsNullable = true
            param.SourceColumn = "PFaDto"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaVen"
            param.DbType = Global.System.Data.DbType.Decimal
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Decimal
            param.IsNullable = true
            param.SourceColumn = "PFaVen"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaCon"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "PFaCon"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaSer"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "PFaSer"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaAno"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "PFaAno"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaIva"
            param.DbType = Global.System.Data.DbType.Decimal
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Decimal
            param.IsNullable = true
            param.SourceColumn = "PFaIva"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PFaNum"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Long
            param.IsNullable = true
            param.SourceColumn = "PFaNum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PFaSer"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "PFaSer"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PFaAno"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "PFaAno"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PFaCod"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "PFaCod"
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
            Me._commandCollection(0).CommandText = "SELECT  Id, PFaNum, PFaRef, PFaCod, PFaUnd, PFaCos, PFaBen, PFaDto, PFaVen, PFaCon"& _ 
                ", PFaSer, PFaAno, PFaIva"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     productosfactura"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORD"& _ 
                "ER BY PFaCod"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsFacturas.productosfacturaDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsFacturas.productosfacturaDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsFacturas.productosfacturaDataTable = New DsFacturas.productosfacturaDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsFacturas.productosfacturaDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsFacturas) As Integer
            Return Me.Adapter.Update(dataSet, "productosfactura")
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
        Public Overloads Overridable Function Delete(ByVal Original_PFaNum As Integer, ByVal Original_PFaSer As String, ByVal Original_PFaAno As String, ByVal Original_PFaCod As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_PFaNum,Integer)
            If (Original_PFaSer Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PFaSer")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_PFaSer,String)
            End If
            If (Original_PFaAno Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PFaAno")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_PFaAno,String)
            End If
            If (Original_PFaCod Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_PFaCod,String)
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
        Public Overloads Overridable Function Insert(ByVal PFaNum As Integer, ByVal PFaRef As String, ByVal PFaCod As String, ByVal PFaUnd As Global.System.Nullable(Of Decimal), ByVal PFaCos As Global.System.Nullable(Of Decimal), ByVal PFaBen As Global.System.Nullable(Of Decimal), ByVal PFaDto As Global.System.Nullable(Of Decimal), ByVal PFaVen As Global.System.Nullable(Of Decimal), ByVal PFaCon As String, ByVal PFaSer As String, ByVal PFaAno As String, ByVal PFaIva As Global.System.Nullable(Of Decimal)) As Integer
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
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(PFaUnd.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (PFaCos.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(PFaCos.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (PFaBen.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(PFaBen.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (PFaDto.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(PFaDto.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (PFaVen.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(PFaVen.Value,Decimal)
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
            If (PFaIva.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(PFaIva.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Update(ByVal PFaNum As Integer, ByVal PFaRef As String, ByVal PFaCod As String, ByVal PFaUnd As Global.System.Nullable(Of Decimal), ByVal PFaCos As Global.System.Nullable(Of Decimal), ByVal PFaBen As Global.System.Nullable(Of Decimal), ByVal PFaDto As Global.System.Nullable(Of Decimal), ByVal PFaVen As Global.System.Nullable(Of Decimal), ByVal PFaCon As String, ByVal PFaSer As String, ByVal PFaAno As String, ByVal PFaIva As Global.System.Nullable(Of Decimal), ByVal Original_PFaNum As Integer, ByVal Original_PFaSer As String, ByVal Original_PFaAno As String, ByVal Original_PFaCod As String) As Integer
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
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(PFaUnd.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (PFaCos.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(PFaCos.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (PFaBen.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(PFaBen.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (PFaDto.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(PFaDto.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (PFaVen.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(PFaVen.Value,Decimal)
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
            If (PFaIva.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(PFaIva.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_PFaNum,Integer)
            If (Original_PFaSer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_PFaSer,String)
            End If
            If (Original_PFaAno Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_PFaAno,String)
            End If
            If (Original_PFaCod Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_PFaCod,String)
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
