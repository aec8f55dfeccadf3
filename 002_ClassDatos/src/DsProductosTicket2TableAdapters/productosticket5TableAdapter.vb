' Reads and writes rows of the productosticket MySQL table for the productosticket5 table of the
' DsProductosTicket2 typed dataset. One component builds three things on first use: a connection
' from application settings, a data adapter holding the delete, insert and update commands, and a
' one-element array holding a filtered select command. The Connection setter pushes a new
' connection into all of them. Fill and GetData bind a PtkNum and PtkCaj pair to the select and
' load rows that carry a computed Importe column. The Update overloads hand changed rows to the
' adapter, while Delete, Insert and the parameterised Update run their command directly and bind
' arguments by parameter position.
Namespace DsProductosTicket2TableAdapters
    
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
    Public Class productosticket5TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Created on the first read of Adapter. It holds the table mapping and the delete, insert
        ''' and update commands, which serve both the row-based Update overloads and the direct
        ''' Delete, Insert and Update methods.
        ''' </summary>
        Private WithEvents _adapter As CoreLab.MySql.MySqlDataAdapter
        
        ''' <summary>
        ''' Shared by every command in this component. It is built from settings on the first read
        ''' of Connection, unless a caller assigns one earlier through the setter.
        ''' </summary>
        Private _connection As CoreLab.MySql.MySqlConnection
        
        ''' <summary>
        ''' Holds the select command at index 0. Fill and GetData install it as the adapter's
        ''' SelectCommand each time they run.
        ''' </summary>
        Private _commandCollection() As CoreLab.MySql.MySqlCommand
        
        ''' <summary>
        ''' Only Fill reads this flag. GetData always fills a fresh table, so the flag does not
        ''' affect it.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' Defaults to true, so repeated Fill calls into the same table replace its rows
            ' instead of adding to them.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As CoreLab.MySql.MySqlDataAdapter
            Get
                ' Because of lazy creation, the commands and their parameters exist only after the
                ' first access. Every member that touches the commands goes through this property,
                ' not the field.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As CoreLab.MySql.MySqlConnection
            Get
                ' The connection is built on demand, so InitAdapter and InitCommandCollection,
                ' which read this property, always receive a connection object.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is set before the Adapter and CommandCollection getters run below. If
                ' either still has to be built, it is built with the new connection.
                Me._connection = value
                ' Each command keeps its own Connection reference. All three adapter commands and
                ' the select command must be repointed, or they would keep using the old
                ' connection.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Walks the whole array and skips empty slots; with the single select command,
                ' this repoints index 0.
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
                ' Built once on first access. After that, the same command objects are reused,
                ' along with whatever parameter values the last call left in them.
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
            ' Builds the adapter and its three write commands once. Parameter order in each
            ' Parameters collection matters, because Delete, Insert and the parameterised Update
            ' assign values by index; reordering or inserting a parameter here shifts every value
            ' they bind.
            Me._adapter = New CoreLab.MySql.MySqlDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            ' The select result arrives as a source table named Table. Mapping it to
            ' productosticket5 lets Fill, GetData and Update(dataSet) reach the dataset table by
            ' that name. Column names map one to one, including the Importe alias that the select
            ' computes.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "productosticket5"
            tableMapping.ColumnMappings.Add("Id", "Id")
            tableMapping.ColumnMappings.Add("PtkNum", "PtkNum")
            tableMapping.ColumnMappings.Add("PtkCaj", "PtkCaj")
            tableMapping.ColumnMappings.Add("PtkPro", "PtkPro")
            tableMapping.ColumnMappings.Add("PtkCan", "PtkCan")
            tableMapping.ColumnMappings.Add("PtkPre", "PtkPre")
            tableMapping.ColumnMappings.Add("PtkDto", "PtkDto")
            tableMapping.ColumnMappings.Add("PtkDes", "PtkDes")
            tableMapping.ColumnMappings.Add("PtkIva", "PtkIva")
            tableMapping.ColumnMappings.Add("Importe", "Importe")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New CoreLab.MySql.MySqlCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' Deletes by Id alone. The single parameter below reads that Id from the row being
            ' deleted.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM productosticket"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (Id = :PARAM1)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As CoreLab.MySql.MySqlParameter = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM1"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "Id"
            ' The key is taken from the row's Original version, so a row whose Id was edited in
            ' memory still deletes the database row it was loaded from.
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New CoreLab.MySql.MySqlCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' Sends eight columns taken from the row's current values. Id and Importe are not part
            ' of the statement, so no Id value is sent and the computed Importe is never written
            ' to the table.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO productosticket"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               (PtkNum, PtkCa"& _ 
                "j, PtkPro, PtkCan, PtkPre, PtkDto, PtkDes, PtkIva)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"VALUES  (:P"& _ 
                "tkNum, :PtkCaj, :PtkPro, :PtkCan, :PtkPre, :PtkDto, :PtkDes, :PtkIva)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PtkNum"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkNum"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PtkCaj"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkCaj"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PtkPro"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "PtkPro"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PtkCan"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkCan"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PtkPre"
            ' PtkPre, PtkDto and PtkIva travel as Decimal, matching the Nullable(Of Decimal)
            ' arguments of Insert, so they keep their fractional part. PtkNum, PtkCaj and PtkCan
            ' are sent as whole numbers.
            param.DbType = Global.System.Data.DbType.Decimal
            param.MySqlType = CoreLab.MySql.MySqlType.Number
            param.IsNullable = true
            param.SourceColumn = "PtkPre"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PtkDto"
            param.DbType = Global.System.Data.DbType.Decimal
            param.MySqlType = CoreLab.MySql.MySqlType.Number
            param.IsNullable = true
            param.SourceColumn = "PtkDto"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PtkDes"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "PtkDes"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PtkIva"
            param.DbType = Global.System.Data.DbType.Decimal
            param.MySqlType = CoreLab.MySql.MySqlType.Number
            param.IsNullable = true
            param.SourceColumn = "PtkIva"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New CoreLab.MySql.MySqlCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' Writes back only PtkCan, PtkPre, PtkDto and PtkDes, locating the row by its original
            ' Id. Changes to PtkNum, PtkCaj, PtkPro or PtkIva in a row are not saved by this
            ' command.
            Me._adapter.UpdateCommand.CommandText = "UPDATE productosticket"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET        PtkCan = :PA"& _ 
                "RAM4, PtkPre = :PARAM5, PtkDto = :PARAM6, PtkDes = :PARAM7"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"W"& _ 
                "HERE  (Id = :original_id)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' The parameters are added in the order PARAM4 to PARAM7, then original_id. The
            ' parameterised Update relies on this index order, 0 to 4.
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM4"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkCan"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM5"
            param.DbType = Global.System.Data.DbType.Decimal
            param.MySqlType = CoreLab.MySql.MySqlType.Number
            param.IsNullable = true
            param.SourceColumn = "PtkPre"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM6"
            param.DbType = Global.System.Data.DbType.Decimal
            param.MySqlType = CoreLab.MySql.MySqlType.Number
            param.IsNullable = true
            param.SourceColumn = "PtkDto"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM7"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "PtkDes"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "original_id"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "Id"
            ' Using the Original version ties the WHERE clause to the key the row was read with,
            ' as the delete command does.
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            ' Only the connection string is set here. Opening and closing are left to the adapter
            ' during Fill and Update, and to the direct command methods.
            Me._connection = New CoreLab.MySql.MySqlConnection
            ' The string is read when the connection is first built. A later change in settings
            ' does not reach a connection that already exists.
            Me._connection.ConnectionString = Global.ClassDatos.My.MySettings.Default.alviliaConnectionString1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' A one-element array: index 0 is the only query, and both Fill and GetData use it.
            Me._commandCollection = New CoreLab.MySql.MySqlCommand(0) {}
            Me._commandCollection(0) = New CoreLab.MySql.MySqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            ' Importe is computed in the query as PtkCan times PtkPre, minus that product times
            ' PtkDto over 100. For PtkCan 3, PtkPre 10.00 and PtkDto 15, it gives 30 - 30 * 15 /
            ' 100 = 25.5. Rows are limited to one PtkNum and PtkCaj pair and are returned in Id
            ' order.
            Me._commandCollection(0).CommandText = "SELECT  PtkNum, PtkCaj, PtkPro, PtkCan, PtkPre, PtkDto, PtkCan * PtkPre - PtkCan * "& _ 
                "PtkPre * PtkDto / 100 AS Importe, PtkDes, Id, PtkIva"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     "& _ 
                "productosticket"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (PtkNum = :PARAM1) AND (PtkCaj = :PARA"& _ 
                "M2)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY Id"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            ' PARAM1 must stay at index 0 and PARAM2 at index 1, because Fill and GetData set them
            ' by position.
            Dim param As CoreLab.MySql.MySqlParameter = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM1"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkNum"
            Me._commandCollection(0).Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM2"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkCaj"
            Me._commandCollection(0).Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsProductosTicket2.productosticket5DataTable, ByVal PARAM1 As Global.System.Nullable(Of Integer), ByVal PARAM2 As Global.System.Nullable(Of Integer)) As Integer
            ' Reinstalls the select command on each call. The same command object is reused, so
            ' these parameter values replace whatever the previous Fill or GetData left.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' A missing value is sent as DBNull. In SQL, comparing with = against NULL never
            ' matches, so passing Nothing for either argument returns no rows.
            If (PARAM1.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(0),CoreLab.MySql.MySqlParameter).Value = CType(PARAM1.Value,Integer)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(0),CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (PARAM2.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(1),CoreLab.MySql.MySqlParameter).Value = CType(PARAM2.Value,Integer)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(1),CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            ' With ClearBeforeFill set to false, the new rows are added to the rows already in the
            ' table.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' The adapter opens a closed connection for the fill and closes it afterwards. The
            ' return value is the row count the adapter reports for this fill.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal PARAM1 As Global.System.Nullable(Of Integer), ByVal PARAM2 As Global.System.Nullable(Of Integer)) As DsProductosTicket2.productosticket5DataTable
            ' Binds parameters the same way Fill does, so passing Nothing for either argument also
            ' matches no rows here.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (PARAM1.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(0),CoreLab.MySql.MySqlParameter).Value = CType(PARAM1.Value,Integer)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(0),CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (PARAM2.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(1),CoreLab.MySql.MySqlParameter).Value = CType(PARAM2.Value,Integer)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(1),CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            ' A new table is created on each call, so ClearBeforeFill has no effect here. The row
            ' count returned by Fill is discarded.
            Dim dataTable As DsProductosTicket2.productosticket5DataTable = New DsProductosTicket2.productosticket5DataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsProductosTicket2.productosticket5DataTable) As Integer
            ' The adapter walks the table's changed rows and runs the insert, update or delete
            ' command according to each row's state; unchanged rows send nothing. It opens and
            ' closes a closed connection itself and returns the number of rows it updated.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsProductosTicket2) As Integer
            ' Targets the productosticket5 table through the mapping set up in InitAdapter.
            Return Me.Adapter.Update(dataSet, "productosticket5")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' Wraps the single row in a one-element array so it follows the same row-array path as
            ' the overload below.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            ' The adapter skips rows in the array that have no pending change.
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal PARAM1 As Integer) As Integer
            ' The key is bound directly, not from a row, so this value is matched against Id as it
            ' currently stands in the database.
            CType(Me.Adapter.DeleteCommand.Parameters(0),CoreLab.MySql.MySqlParameter).Value = CType(PARAM1,Integer)
            ' ConnectionState is a flag set, so the open test masks out the Open bit. The prior
            ' state is kept so the method closes only a connection it opened itself.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' A connection the caller opened beforehand stays open afterwards, so several
                ' calls can share one open connection. The Finally block closes a connection
                ' opened here even when the command throws.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal PtkNum As Global.System.Nullable(Of Integer), ByVal PtkCaj As Global.System.Nullable(Of Integer), ByVal PtkPro As String, ByVal PtkCan As Global.System.Nullable(Of Integer), ByVal PtkPre As Global.System.Nullable(Of Decimal), ByVal PtkDto As Global.System.Nullable(Of Decimal), ByVal PtkDes As String, ByVal PtkIva As Global.System.Nullable(Of Decimal)) As Integer
            ' A nullable argument without a value, or a string that is Nothing, is sent as DBNull.
            ' Values go to parameters 0 to 7 in the order the INSERT lists its columns.
            If (PtkNum.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(0),CoreLab.MySql.MySqlParameter).Value = CType(PtkNum.Value,Integer)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(0),CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (PtkCaj.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(1),CoreLab.MySql.MySqlParameter).Value = CType(PtkCaj.Value,Integer)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(1),CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (PtkPro Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(2),CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(2),CoreLab.MySql.MySqlParameter).Value = CType(PtkPro,String)
            End If
            If (PtkCan.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(3),CoreLab.MySql.MySqlParameter).Value = CType(PtkCan.Value,Integer)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(3),CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (PtkPre.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(4),CoreLab.MySql.MySqlParameter).Value = CType(PtkPre.Value,Decimal)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(4),CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (PtkDto.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(5),CoreLab.MySql.MySqlParameter).Value = CType(PtkDto.Value,Decimal)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(5),CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (PtkDes Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(6),CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(6),CoreLab.MySql.MySqlParameter).Value = CType(PtkDes,String)
            End If
            If (PtkIva.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(7),CoreLab.MySql.MySqlParameter).Value = CType(PtkIva.Value,Decimal)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(7),CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            ' Uses the same pattern as Delete: open only if needed, and close only if opened here.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                ' Returns the affected row count reported by the provider for this single-row
                ' INSERT.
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
        Public Overloads Overridable Function Update(ByVal PARAM4 As Global.System.Nullable(Of Integer), ByVal PARAM5 As Global.System.Nullable(Of Decimal), ByVal PARAM6 As Global.System.Nullable(Of Decimal), ByVal PARAM7 As String, ByVal original_id As Integer) As Integer
            ' PARAM4 to PARAM7 become PtkCan, PtkPre, PtkDto and PtkDes. A missing value writes
            ' NULL into that column; it does not leave the column unchanged.
            If (PARAM4.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(0),CoreLab.MySql.MySqlParameter).Value = CType(PARAM4.Value,Integer)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(0),CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (PARAM5.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(1),CoreLab.MySql.MySqlParameter).Value = CType(PARAM5.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(1),CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (PARAM6.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(2),CoreLab.MySql.MySqlParameter).Value = CType(PARAM6.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(2),CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (PARAM7 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(3),CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(3),CoreLab.MySql.MySqlParameter).Value = CType(PARAM7,String)
            End If
            ' original_id is not nullable, so the WHERE clause always has a key. If no row has
            ' that Id, the command affects zero rows and the method returns 0.
            CType(Me.Adapter.UpdateCommand.Parameters(4),CoreLab.MySql.MySqlParameter).Value = CType(original_id,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' As in Delete and Insert, a connection that was already open stays open for the
                ' caller.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
