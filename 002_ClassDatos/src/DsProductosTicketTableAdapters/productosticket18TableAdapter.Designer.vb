Namespace DsProductosTicketTableAdapters
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSD"& _ 
        "esigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class productosticket18TableAdapter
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
            tableMapping.DataSetTable = "productosticket18"
            tableMapping.ColumnMappings.Add("PtkNum", "PtkNum")
            tableMapping.ColumnMappings.Add("PtkCaj", "PtkCaj")
            tableMapping.ColumnMappings.Add("PtkPro", "PtkPro")
            tableMapping.ColumnMappings.Add("PtkCan", "PtkCan")
            tableMapping.ColumnMappings.Add("PtkPre", "PtkPre")
            tableMapping.ColumnMappings.Add("PtkDto", "PtkDto")
            tableMapping.ColumnMappings.Add("Importe", "Importe")
            tableMapping.ColumnMappings.Add("PtkDes", "PtkDes")
            tableMapping.ColumnMappings.Add("Id", "Id")
            tableMapping.ColumnMappings.Add("PtkIva", "PtkIva")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New CoreLab.MySql.MySqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM productosticket"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (Id = :PARAM1)"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Dim param As CoreLab.MySql.MySqlParameter = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM1"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "Id"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New CoreLab.MySql.MySqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO productosticket"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               (PtkNum, PtkCaj, P"& _ 
                "tkPro, PtkCan, PtkPre, PtkDto, PtkDes, PtkIva)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"VALUES "& _ 
                " (:PtkNum, :PtkCaj, :PtkPro, :PtkCan, :PtkPre, :PtkDto, :PtkDes, :PtkIva)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PtkNum"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkNum"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PtkCaj"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkCaj"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PtkPro"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "PtkPro"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PtkCan"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkCan"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PtkPre"
            param.DbType = System.Data.DbType.Decimal
            param.MySqlType = CoreLab.MySql.MySqlType.Decimal
            param.IsNullable = true
            param.SourceColumn = "PtkPre"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PtkDto"
            param.DbType = System.Data.DbType.Decimal
            param.MySqlType = CoreLab.MySql.MySqlType.Decimal
            param.IsNullable = true
            param.SourceColumn = "PtkDto"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PtkDes"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "PtkDes"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PtkIva"
            param.DbType = System.Data.DbType.Decimal
            param.MySqlType = CoreLab.MySql.MySqlType.Decimal
            param.IsNullable = true
            param.SourceColumn = "PtkIva"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New CoreLab.MySql.MySqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE    productosticket"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET              PtkCan = :PARAM4, PtkPre = :P"& _ 
                "ARAM5, PtkDto = :PARAM6, PtkDes = :PARAM7"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE    "& _ 
                " (Id = :original_id)"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM4"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkCan"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM5"
            param.DbType = System.Data.DbType.Decimal
            param.MySqlType = CoreLab.MySql.MySqlType.Decimal
            param.IsNullable = true
            param.SourceColumn = "PtkPre"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM6"
            param.DbType = System.Data.DbType.Decimal
            param.MySqlType = CoreLab.MySql.MySqlType.Decimal
            param.IsNullable = true
            param.SourceColumn = "PtkDto"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM7"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "PtkDes"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "original_id"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "Id"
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
            Me._commandCollection(0).CommandText = "SELECT  PtkNum, PtkCaj, PtkPro, PtkCan, PtkPre, PtkDto, PtkCan * PtkPre - PtkCan "& _ 
                "* PtkPre * PtkDto / 100 AS Importe, PtkDes, Id, PtkIva"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     productosticke"& _ 
                "t"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (PtkNum = :PARAM1) AND (PtkCaj = :PARAM2)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY Id"& _ 
                ""
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
            Dim param As CoreLab.MySql.MySqlParameter = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM1"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkNum"
            Me._commandCollection(0).Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM2"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkCaj"
            Me._commandCollection(0).Parameters.Add(param)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsProductosTicket.productosticket18DataTable, ByVal PARAM1 As System.Nullable(Of Integer), ByVal PARAM2 As System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (PARAM1.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(0),CoreLab.MySql.MySqlParameter).Value = CType(PARAM1.Value,Integer)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(0),CoreLab.MySql.MySqlParameter).Value = System.DBNull.Value
            End If
            If (PARAM2.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(1),CoreLab.MySql.MySqlParameter).Value = CType(PARAM2.Value,Integer)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(1),CoreLab.MySql.MySqlParameter).Value = System.DBNull.Value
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
        Public Overloads Overridable Function GetData(ByVal PARAM1 As System.Nullable(Of Integer), ByVal PARAM2 As System.Nullable(Of Integer)) As DsProductosTicket.productosticket18DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (PARAM1.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(0),CoreLab.MySql.MySqlParameter).Value = CType(PARAM1.Value,Integer)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(0),CoreLab.MySql.MySqlParameter).Value = System.DBNull.Value
            End If
            If (PARAM2.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(1),CoreLab.MySql.MySqlParameter).Value = CType(PARAM2.Value,Integer)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(1),CoreLab.MySql.MySqlParameter).Value = System.DBNull.Value
            End If
            Dim dataTable As DsProductosTicket.productosticket18DataTable = New DsProductosTicket.productosticket18DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsProductosTicket.productosticket18DataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsProductosTicket) As Integer
            Return Me.Adapter.Update(dataSet, "productosticket18")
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
                CType(Me.Adapter.DeleteCommand.Parameters(0),CoreLab.MySql.MySqlParameter).Value = CType(PARAM1.Value,Integer)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(0),CoreLab.MySql.MySqlParameter).Value = System.DBNull.Value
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal PtkNum As System.Nullable(Of Integer), ByVal PtkCaj As System.Nullable(Of Integer), ByVal PtkPro As String, ByVal PtkCan As System.Nullable(Of Integer), ByVal PtkPre As System.Nullable(Of Decimal), ByVal PtkDto As System.Nullable(Of Decimal), ByVal PtkDes As String, ByVal PtkIva As System.Nullable(Of Decimal)) As Integer
            If (PtkNum.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(0),CoreLab.MySql.MySqlParameter).Value = CType(PtkNum.Value,Integer)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(0),CoreLab.MySql.MySqlParameter).Value = System.DBNull.Value
            End If
            If (PtkCaj.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(1),CoreLab.MySql.MySqlParameter).Value = CType(PtkCaj.Value,Integer)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(1),CoreLab.MySql.MySqlParameter).Value = System.DBNull.Value
            End If
            If (PtkPro Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(2),CoreLab.MySql.MySqlParameter).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(2),CoreLab.MySql.MySqlParameter).Value = CType(PtkPro,String)
            End If
            If (PtkCan.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(3),CoreLab.MySql.MySqlParameter).Value = CType(PtkCan.Value,Integer)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(3),CoreLab.MySql.MySqlParameter).Value = System.DBNull.Value
            End If
            If (PtkPre.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(4),CoreLab.MySql.MySqlParameter).Value = CType(PtkPre.Value,Decimal)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(4),CoreLab.MySql.MySqlParameter).Value = System.DBNull.Value
            End If
            If (PtkDto.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(5),CoreLab.MySql.MySqlParameter).Value = CType(PtkDto.Value,Decimal)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(5),CoreLab.MySql.MySqlParameter).Value = System.DBNull.Value
            End If
            If (PtkDes Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(6),CoreLab.MySql.MySqlParameter).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(6),CoreLab.MySql.MySqlParameter).Value = CType(PtkDes,String)
            End If
            If (PtkIva.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(7),CoreLab.MySql.MySqlParameter).Value = CType(PtkIva.Value,Decimal)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(7),CoreLab.MySql.MySqlParameter).Value = System.DBNull.Value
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal PARAM4 As System.Nullable(Of Integer), ByVal PARAM5 As System.Nullable(Of Decimal), ByVal PARAM6 As System.Nullable(Of Decimal), ByVal PARAM7 As String, ByVal original_id As Integer) As Integer
            If (PARAM4.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(0),CoreLab.MySql.MySqlParameter).Value = CType(PARAM4.Value,Integer)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(0),CoreLab.MySql.MySqlParameter).Value = System.DBNull.Value
            End If
            If (PARAM5.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(1),CoreLab.MySql.MySqlParameter).Value = CType(PARAM5.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(1),CoreLab.MySql.MySqlParameter).Value = System.DBNull.Value
            End If
            If (PARAM6.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(2),CoreLab.MySql.MySqlParameter).Value = CType(PARAM6.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(2),CoreLab.MySql.MySqlParameter).Value = System.DBNull.Value
            End If
            If (PARAM7 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(3),CoreLab.MySql.MySqlParameter).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(3),CoreLab.MySql.MySqlParameter).Value = CType(PARAM7,String)
            End If
            CType(Me.Adapter.UpdateCommand.Parameters(4),CoreLab.MySql.MySqlParameter).Value = CType(original_id,Integer)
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
