Option Strict Off
Option Explicit On

Namespace DsfacturaslavTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True), _
     Global.System.ComponentModel.DataObjectAttribute(True), _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Class productosfacturalavTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.CoreLab.MySql.MySqlDataAdapter

        Private _connection As Global.CoreLab.MySql.MySqlConnection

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
            tableMapping.DataSetTable = "productosfacturalav"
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
            tableMapping.ColumnMappings.Add("FacUnd", "FacUnd")
            tableMapping.ColumnMappings.Add("Piezas", "Piezas")
            tableMapping.ColumnMappings.Add("Importe", "Importe")
            tableMapping.ColumnMappings.Add("PFaALB", "PFaALB")
            tableMapping.ColumnMappings.Add("PFaASE", "PFaASE")
            tableMapping.ColumnMappings.Add("PFaAAN", "PFaAAN")
            tableMapping.ColumnMappings.Add("PED", "PED")
            tableMapping.ColumnMappings.Add("FamMat", "FamMat")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.CoreLab.MySql.MySqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM productosfacturalav" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE  (Id = :Original_Id)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.CoreLab.MySql.MySqlParameter = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_Id"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = True
            param.SourceColumn = "Id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.CoreLab.MySql.MySqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO productosfacturalav" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "               (PFaNu" & _
                                                    "m, PFaRef, PFaCod, PFaUnd, PFaCos, PFaBen, PFaDto, PFaVen, PFaCon, PFaSer, PFaAno" & _
                                                    ", PFaALB, PFaASE, PFaAAN)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "VALUES  (:PFaN" & _
                                                    "um, :PFaRef, :PFaCod, :PFaUnd, :PFaCos, :PFaBen, :PFaDto, :PFaVen, :PFaCon, :PFaS" & _
                                                    "er, :PFaAno, :PFaAlb, :PFaASE, :PFaAAN)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaNum"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = True
            param.SourceColumn = "PFaNum"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaRef"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = True
            param.SourceColumn = "PFaRef"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaCod"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = True
            param.SourceColumn = "PFaCod"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaUnd"
            param.DbType = Global.System.Data.DbType.Decimal
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Decimal]
            param.IsNullable = True
            param.SourceColumn = "PFaUnd"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaCos"
            param.DbType = Global.System.Data.DbType.Decimal
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Decimal]
            param.IsNullable = True
            param.SourceColumn = "PFaCos"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaBen"
            param.DbType = Global.System.Data.DbType.Decimal
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Decimal]
            param.IsNullable = True
            param.SourceColumn = "PFaBen"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaDto"
            param.DbType = Global.System.Data.DbType.Decimal
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Decimal]
            param.IsNullable = True
            param.SourceColumn = "PFaDto"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaVen"
            param.DbType = Global.System.Data.DbType.Decimal
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Decimal]
            param.IsNullable = True
            param.SourceColumn = "PFaVen"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaCon"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Text
            param.Size = 1024
            param.IsNullable = True
            param.SourceColumn = "PFaCon"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaSer"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = True
            param.SourceColumn = "PFaSer"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaAno"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = True
            param.SourceColumn = "PFaAno"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaAlb"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = True
            param.SourceColumn = "PFaALB"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaASE"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = True
            param.SourceColumn = "PFaASE"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaAAN"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = True
            param.SourceColumn = "PFaAAN"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.CoreLab.MySql.MySqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE productosfacturalav" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SET        PFaRef = :PFaRef, PFaCod = :PFa" & _
                                                    "Cod, PFaUnd = :PFaUnd, PFaCos = :PFaCos, PFaBen = :PFaBen, PFaDto = :PFaDto, PFaV" & _
                                                    "en = :PFaVen, PFaCon = :PFaCon, PFaALB = :PFaAlb, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " & _
                                                    " PFaASE = :PFaASE, PFaAAN = :PFaAAN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE  (Id = :Original_Id)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaRef"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = True
            param.SourceColumn = "PFaRef"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaCod"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = True
            param.SourceColumn = "PFaCod"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaUnd"
            param.DbType = Global.System.Data.DbType.Decimal
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Decimal]
            param.IsNullable = True
            param.SourceColumn = "PFaUnd"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaCos"
            param.DbType = Global.System.Data.DbType.Decimal
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Decimal]
            param.IsNullable = True
            param.SourceColumn = "PFaCos"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaBen"
            param.DbType = Global.System.Data.DbType.Decimal
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Decimal]
            param.IsNullable = True
            param.SourceColumn = "PFaBen"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaDto"
            param.DbType = Global.System.Data.DbType.Decimal
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Decimal]
            param.IsNullable = True
            param.SourceColumn = "PFaDto"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaVen"
            param.DbType = Global.System.Data.DbType.Decimal
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Decimal]
            param.IsNullable = True
            param.SourceColumn = "PFaVen"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaCon"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Text
            param.Size = 1024
            param.IsNullable = True
            param.SourceColumn = "PFaCon"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaAlb"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = True
            param.SourceColumn = "PFaALB"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaASE"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = True
            param.SourceColumn = "PFaASE"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PFaAAN"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = True
            param.SourceColumn = "PFaAAN"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_Id"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = True
            param.SourceColumn = "Id"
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
            Me._commandCollection(0).CommandText = "SELECT  productosfacturalav.Id, productosfacturalav.PFaSer, productosfacturalav.P" & _
                                                   "FaAno, productosfacturalav.PFaNum, productosfacturalav.PFaRef, productosfacturala" & _
                                                   "v.PFaCod, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "               productosfacturalav.PFaUnd, stockconsumible.FacUnd" & _
                                                   ", productosfacturalav.PFaUnd * stockconsumible.FacUnd AS Piezas, productosfactura" & _
                                                   "lav.PFaCos, productosfacturalav.PFaBen, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "               pr" & _
                                                   "oductosfacturalav.PFaDto, productosfacturalav.PFaVen, productosfacturalav.PFaCon" & _
                                                   ", " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "               IFNULL(productosfacturalav.PFaUnd * productosfacturala" & _
                                                   "v.PFaVen - (productosfacturalav.PFaUnd * productosfacturalav.PFaVen) * (productosf" & _
                                                   "acturalav.PFaDto / 100), 0) AS Importe, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "               prod" & _
                                                   "uctosfacturalav.PFaALB, productosfacturalav.PFaASE, productosfacturalav.PFaAAN, " & _
                                                   "CONCAT(productosfacturalav.PFaNum, " & Global.Microsoft.VisualBasic.ChrW(39) & "/" & Global.Microsoft.VisualBasic.ChrW(39) & ", productosfacturalav.PFaAno) AS" & _
                                                   " PED, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "               stockconsumible.FamMat" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM" & _
                                                   "     productosfacturalav INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "               stockconsumible ON productosfacturalav.PFaCod = stockconsumi" & _
                                                   "ble.CodMat" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY productosfacturalav.PFaCod"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
        Public Overloads Overridable Function Fill(ByVal dataTable As Dsfacturaslav.productosfacturalavDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True)> _
        Public Overloads Overridable Function GetData() As Dsfacturaslav.productosfacturalavDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As Dsfacturaslav.productosfacturalavDataTable = New Dsfacturaslav.productosfacturalavDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataTable As Dsfacturaslav.productosfacturalavDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataSet As Dsfacturaslav) As Integer
            Return Me.Adapter.Update(dataSet, "productosfacturalav")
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
        Public Overloads Overridable Function Delete(ByVal Original_Id As Integer) As Integer
            CType(Me.Adapter.DeleteCommand.Parameters(0), Global.CoreLab.Common.DbParameterBase).Value = CType(Original_Id, Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = CType(Me.Adapter.DeleteCommand.ExecuteNonQuery(), Integer)
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    CType(Me.Adapter.DeleteCommand.Connection, Global.CoreLab.Common.DbConnectionBase).Close()
                End If
            End Try
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, True)> _
        Public Overloads Overridable Function Insert(ByVal PFaNum As Integer, ByVal PFaRef As String, ByVal PFaCod As String, ByVal PFaUnd As Global.System.Nullable(Of Decimal), ByVal PFaCos As Global.System.Nullable(Of Decimal), ByVal PFaBen As Global.System.Nullable(Of Decimal), ByVal PFaDto As Global.System.Nullable(Of Decimal), ByVal PFaVen As Global.System.Nullable(Of Decimal), ByVal PFaCon As String, ByVal PFaSer As String, ByVal PFaAno As String, ByVal PFaAlb As Global.System.Nullable(Of Integer), ByVal PFaASE As String, ByVal PFaAAN As String) As Integer
            CType(Me.Adapter.InsertCommand.Parameters(0), Global.CoreLab.Common.DbParameterBase).Value = CType(PFaNum, Integer)
            If (PFaRef Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(1), Global.CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(1), Global.CoreLab.Common.DbParameterBase).Value = CType(PFaRef, String)
            End If
            If (PFaCod Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(2), Global.CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(2), Global.CoreLab.Common.DbParameterBase).Value = CType(PFaCod, String)
            End If
            If (PFaUnd.HasValue = True) Then
                CType(Me.Adapter.InsertCommand.Parameters(3), Global.CoreLab.Common.DbParameterBase).Value = CType(PFaUnd.Value, Decimal)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(3), Global.CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (PFaCos.HasValue = True) Then
                CType(Me.Adapter.InsertCommand.Parameters(4), Global.CoreLab.Common.DbParameterBase).Value = CType(PFaCos.Value, Decimal)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(4), Global.CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (PFaBen.HasValue = True) Then
                CType(Me.Adapter.InsertCommand.Parameters(5), Global.CoreLab.Common.DbParameterBase).Value = CType(PFaBen.Value, Decimal)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(5), Global.CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (PFaDto.HasValue = True) Then
                CType(Me.Adapter.InsertCommand.Parameters(6), Global.CoreLab.Common.DbParameterBase).Value = CType(PFaDto.Value, Decimal)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(6), Global.CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (PFaVen.HasValue = True) Then
                CType(Me.Adapter.InsertCommand.Parameters(7), Global.CoreLab.Common.DbParameterBase).Value = CType(PFaVen.Value, Decimal)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(7), Global.CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (PFaCon Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(8), Global.CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(8), Global.CoreLab.Common.DbParameterBase).Value = CType(PFaCon, String)
            End If
            If (PFaSer Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(9), Global.CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(9), Global.CoreLab.Common.DbParameterBase).Value = CType(PFaSer, String)
            End If
            If (PFaAno Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(10), Global.CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(10), Global.CoreLab.Common.DbParameterBase).Value = CType(PFaAno, String)
            End If
            If (PFaAlb.HasValue = True) Then
                CType(Me.Adapter.InsertCommand.Parameters(11), Global.CoreLab.Common.DbParameterBase).Value = CType(PFaAlb.Value, Integer)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(11), Global.CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (PFaASE Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(12), Global.CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(12), Global.CoreLab.Common.DbParameterBase).Value = CType(PFaASE, String)
            End If
            If (PFaAAN Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(13), Global.CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(13), Global.CoreLab.Common.DbParameterBase).Value = CType(PFaAAN, String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = CType(Me.Adapter.InsertCommand.ExecuteNonQuery(), Integer)
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    CType(Me.Adapter.InsertCommand.Connection, Global.CoreLab.Common.DbConnectionBase).Close()
                End If
            End Try
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
        Public Overloads Overridable Function Update(ByVal PFaRef As String, ByVal PFaCod As String, ByVal PFaUnd As Global.System.Nullable(Of Decimal), ByVal PFaCos As Global.System.Nullable(Of Decimal), ByVal PFaBen As Global.System.Nullable(Of Decimal), ByVal PFaDto As Global.System.Nullable(Of Decimal), ByVal PFaVen As Global.System.Nullable(Of Decimal), ByVal PFaCon As String, ByVal PFaAlb As Global.System.Nullable(Of Integer), ByVal PFaASE As String, ByVal PFaAAN As String, ByVal Original_Id As Integer) As Integer
            If (PFaRef Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(0), Global.CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(0), Global.CoreLab.Common.DbParameterBase).Value = CType(PFaRef, String)
            End If
            If (PFaCod Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(1), Global.CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(1), Global.CoreLab.Common.DbParameterBase).Value = CType(PFaCod, String)
            End If
            If (PFaUnd.HasValue = True) Then
                CType(Me.Adapter.UpdateCommand.Parameters(2), Global.CoreLab.Common.DbParameterBase).Value = CType(PFaUnd.Value, Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(2), Global.CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (PFaCos.HasValue = True) Then
                CType(Me.Adapter.UpdateCommand.Parameters(3), Global.CoreLab.Common.DbParameterBase).Value = CType(PFaCos.Value, Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(3), Global.CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (PFaBen.HasValue = True) Then
                CType(Me.Adapter.UpdateCommand.Parameters(4), Global.CoreLab.Common.DbParameterBase).Value = CType(PFaBen.Value, Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(4), Global.CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (PFaDto.HasValue = True) Then
                CType(Me.Adapter.UpdateCommand.Parameters(5), Global.CoreLab.Common.DbParameterBase).Value = CType(PFaDto.Value, Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(5), Global.CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (PFaVen.HasValue = True) Then
                CType(Me.Adapter.UpdateCommand.Parameters(6), Global.CoreLab.Common.DbParameterBase).Value = CType(PFaVen.Value, Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(6), Global.CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (PFaCon Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(7), Global.CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(7), Global.CoreLab.Common.DbParameterBase).Value = CType(PFaCon, String)
            End If
            If (PFaAlb.HasValue = True) Then
                CType(Me.Adapter.UpdateCommand.Parameters(8), Global.CoreLab.Common.DbParameterBase).Value = CType(PFaAlb.Value, Integer)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(8), Global.CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (PFaASE Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(9), Global.CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(9), Global.CoreLab.Common.DbParameterBase).Value = CType(PFaASE, String)
            End If
            If (PFaAAN Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(10), Global.CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(10), Global.CoreLab.Common.DbParameterBase).Value = CType(PFaAAN, String)
            End If
            CType(Me.Adapter.UpdateCommand.Parameters(11), Global.CoreLab.Common.DbParameterBase).Value = CType(Original_Id, Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = CType(Me.Adapter.UpdateCommand.ExecuteNonQuery(), Integer)
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    CType(Me.Adapter.UpdateCommand.Connection, Global.CoreLab.Common.DbConnectionBase).Close()
                End If
            End Try
        End Function
    End Class

End Namespace
