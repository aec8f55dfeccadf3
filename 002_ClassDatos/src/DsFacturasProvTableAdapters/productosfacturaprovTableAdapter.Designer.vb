Option Strict Off
Option Explicit On

Namespace DsFacturasProvTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class productosfacturaprovTableAdapter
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
            tableMapping.DataSetTable = "productosfacturaprov"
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
            tableMapping.ColumnMappings.Add("PFaAlb", "PFaAlb")
            tableMapping.ColumnMappings.Add("FacUnd", "FacUnd")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.CoreLab.MySql.MySqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM productosfacturaprov"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (PFaNum = :Original_PFaNum) AND (PFaAn"& _ 
                "o = :Original_PFaAno) AND (PFaCod = :Original_PFaCod)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.CoreLab.MySql.MySqlParameter = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PFaNum"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "PFaNum"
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
            Me._adapter.InsertCommand.CommandText = "INSERT INTO productosfacturaprov"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               (PFaNum, PFaRef, PFaCod, PFaUnd, PFaCos, P"& _ 
                "FaBen, PFaDto, PFaVen, PFaCon, PFaSer, PFaAno, PFaAlb)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"VALUES  (:PFaNum, :PFaRef,"& _ 
                " :PFaCod, :PFaUnd, :PFaCos, :PFaBen, :PFaDto, :PFaVen, :PFaCon, :PFaSer, :PFaAno,"& _ 
                " :PFaAlb)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaNum"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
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
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Text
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
            param.ParameterName = "PFaAlb"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PFaAlb"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.CoreLab.MySql.MySqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE productosfacturaprov"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET        PFaUnd = :PFaUnd, PFaCos = :PFaCos, PFaBe"& _ 
                "n = :PFaBen, PFaDto = :PFaDto, PFaVen = :PFaVen, PFaCon = :PFaCon, PFaSer = :PFaS"& _ 
                "er, PFaAno = :PFaAno, PFaAlb = :PFaAlb"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (PFaNum = :Original_PFaNum) AND (PFa"& _ 
                "Ano = :Original_PFaAno) AND (PFaCod = :Original_PFaCod)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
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
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Text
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
            param.ParameterName = "PFaAlb"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PFaAlb"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PFaNum"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "PFaNum"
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
            Me._connection.ConnectionString = Global.ClassDatos.My.MySettings.Default.tpvninoConnectionString1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.CoreLab.MySql.MySqlCommand(0) {}
            Me._commandCollection(0) = New Global.CoreLab.MySql.MySqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT  productosfacturaprov.Id, productosfacturaprov.PFaNum, productosfacturaprov"& _ 
                ".PFaRef, productosfacturaprov.PFaCod, productosfacturaprov.PFaUnd, productosfactu"& _ 
                "raprov.PFaCos, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               productosfacturaprov.PFaBen, productosfacturaprov.PFaDto, pr"& _ 
                "oductosfacturaprov.PFaVen, productosfacturaprov.PFaCon, productosfacturaprov.PFaS"& _ 
                "er, productosfacturaprov.PFaAno, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               productosfacturaprov.PFaAlb, stockconsumibl"& _ 
                "e.FacUnd"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     productosfacturaprov INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               stockconsumible ON productosfacturapro"& _ 
                "v.PFaCod = stockconsumible.CodMat"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsFacturasProv.productosfacturaprovDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsFacturasProv.productosfacturaprovDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsFacturasProv.productosfacturaprovDataTable = New DsFacturasProv.productosfacturaprovDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsFacturasProv.productosfacturaprovDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsFacturasProv) As Integer
            Return Me.Adapter.Update(dataSet, "productosfacturaprov")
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
        Public Overloads Overridable Function Delete(ByVal Original_PFaNum As String, ByVal Original_PFaAno As String, ByVal Original_PFaCod As String) As Integer
            If (Original_PFaNum Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PFaNum")
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(0),Global.CoreLab.Common.DbParameterBase).Value = CType(Original_PFaNum,String)
            End If
            If (Original_PFaAno Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(1),Global.CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(1),Global.CoreLab.Common.DbParameterBase).Value = CType(Original_PFaAno,String)
            End If
            If (Original_PFaCod Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(2),Global.CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(2),Global.CoreLab.Common.DbParameterBase).Value = CType(Original_PFaCod,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = CType(Me.Adapter.DeleteCommand,Global.CoreLab.Common.DbCommandBase).ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    CType(Me.Adapter.DeleteCommand.Connection,Global.CoreLab.Common.DbConnectionBase).Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal PFaNum As String, ByVal PFaRef As String, ByVal PFaCod As String, ByVal PFaUnd As Global.System.Nullable(Of Decimal), ByVal PFaCos As Global.System.Nullable(Of Decimal), ByVal PFaBen As Global.System.Nullable(Of Decimal), ByVal PFaDto As Global.System.Nullable(Of Decimal), ByVal PFaVen As Global.System.Nullable(Of Decimal), ByVal PFaCon As String, ByVal PFaSer As String, ByVal PFaAno As String, ByVal PFaAlb As Global.System.Nullable(Of Integer)) As Integer
            If (PFaNum Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PFaNum")
            Else
                CType(Me.Adapter.InsertCommand.Parameters(0),Global.CoreLab.Common.DbParameterBase).Value = CType(PFaNum,String)
            End If
            If (PFaRef Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(1),Global.CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(1),Global.CoreLab.Common.DbParameterBase).Value = CType(PFaRef,String)
            End If
            If (PFaCod Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(2),Global.CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(2),Global.CoreLab.Common.DbParameterBase).Value = CType(PFaCod,String)
            End If
            If (PFaUnd.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(3),Global.CoreLab.Common.DbParameterBase).Value = CType(PFaUnd.Value,Decimal)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(3),Global.CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (PFaCos.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(4),Global.CoreLab.Common.DbParameterBase).Value = CType(PFaCos.Value,Decimal)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(4),Global.CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (PFaBen.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(5),Global.CoreLab.Common.DbParameterBase).Value = CType(PFaBen.Value,Decimal)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(5),Global.CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (PFaDto.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(6),Global.CoreLab.Common.DbParameterBase).Value = CType(PFaDto.Value,Decimal)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(6),Global.CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (PFaVen.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(7),Global.CoreLab.Common.DbParameterBase).Value = CType(PFaVen.Value,Decimal)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(7),Global.CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (PFaCon Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(8),Global.CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(8),Global.CoreLab.Common.DbParameterBase).Value = CType(PFaCon,String)
            End If
            If (PFaSer Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(9),Global.CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(9),Global.CoreLab.Common.DbParameterBase).Value = CType(PFaSer,String)
            End If
            If (PFaAno Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(10),Global.CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(10),Global.CoreLab.Common.DbParameterBase).Value = CType(PFaAno,String)
            End If
            If (PFaAlb.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(11),Global.CoreLab.Common.DbParameterBase).Value = CType(PFaAlb.Value,Integer)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(11),Global.CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = CType(Me.Adapter.InsertCommand,Global.CoreLab.Common.DbCommandBase).ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    CType(Me.Adapter.InsertCommand.Connection,Global.CoreLab.Common.DbConnectionBase).Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal PFaUnd As Global.System.Nullable(Of Decimal), ByVal PFaCos As Global.System.Nullable(Of Decimal), ByVal PFaBen As Global.System.Nullable(Of Decimal), ByVal PFaDto As Global.System.Nullable(Of Decimal), ByVal PFaVen As Global.System.Nullable(Of Decimal), ByVal PFaCon As String, ByVal PFaSer As String, ByVal PFaAno As String, ByVal PFaAlb As Global.System.Nullable(Of Integer), ByVal Original_PFaNum As String, ByVal Original_PFaAno As String, ByVal Original_PFaCod As String) As Integer
            If (PFaUnd.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(0),Global.CoreLab.Common.DbParameterBase).Value = CType(PFaUnd.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(0),Global.CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (PFaCos.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(1),Global.CoreLab.Common.DbParameterBase).Value = CType(PFaCos.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(1),Global.CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (PFaBen.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(2),Global.CoreLab.Common.DbParameterBase).Value = CType(PFaBen.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(2),Global.CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (PFaDto.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(3),Global.CoreLab.Common.DbParameterBase).Value = CType(PFaDto.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(3),Global.CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (PFaVen.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(4),Global.CoreLab.Common.DbParameterBase).Value = CType(PFaVen.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(4),Global.CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (PFaCon Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(5),Global.CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(5),Global.CoreLab.Common.DbParameterBase).Value = CType(PFaCon,String)
            End If
            If (PFaSer Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(6),Global.CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(6),Global.CoreLab.Common.DbParameterBase).Value = CType(PFaSer,String)
            End If
            If (PFaAno Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(7),Global.CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(7),Global.CoreLab.Common.DbParameterBase).Value = CType(PFaAno,String)
            End If
            If (PFaAlb.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(8),Global.CoreLab.Common.DbParameterBase).Value = CType(PFaAlb.Value,Integer)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(8),Global.CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_PFaNum Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PFaNum")
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(9),Global.CoreLab.Common.DbParameterBase).Value = CType(Original_PFaNum,String)
            End If
            If (Original_PFaAno Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(10),Global.CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(10),Global.CoreLab.Common.DbParameterBase).Value = CType(Original_PFaAno,String)
            End If
            If (Original_PFaCod Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(11),Global.CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(11),Global.CoreLab.Common.DbParameterBase).Value = CType(Original_PFaCod,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = CType(Me.Adapter.UpdateCommand,Global.CoreLab.Common.DbCommandBase).ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    CType(Me.Adapter.UpdateCommand.Connection,Global.CoreLab.Common.DbConnectionBase).Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
