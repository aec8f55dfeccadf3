' Reads and writes the lines of a ticket held in the productosticket MySQL table through a typed
' DataTable named productosticket15. A data adapter is built on first use. It maps the query
' columns onto that table and carries the delete, insert and update commands. A one-entry command
' collection holds the SELECT that filters by PtkNum and PtkCaj. All commands share one
' connection, created from application settings on first use, and assigning Connection pushes the
' new one to every command. Fill and GetData load rows, the Update overloads send DataTable
' changes back, and Insert, Update and Delete run single statements directly, opening the
' connection only for that call.
Namespace DsProductosTicket2TableAdapters
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class productosticket15TableAdapter
        Inherits System.ComponentModel.Component
        
        ''' <summary>
        ''' Built on the first read of Adapter by InitAdapter; holds the table mapping and the
        ''' insert, update and delete commands, and receives the SELECT command only when Fill or
        ''' GetData assign it.
        ''' </summary>
        Private WithEvents _adapter As CoreLab.MySql.MySqlDataAdapter
        
        ''' <summary>
        ''' Shared by every command; stays Nothing until Connection is first read or assigned, so
        ''' the settings string is read only when a command is built or used without an assigned
        ''' connection.
        ''' </summary>
        Private _connection As CoreLab.MySql.MySqlConnection
        
        ''' <summary>
        ''' Holds the single SELECT command at index 0; Fill and GetData rely on that index and on
        ''' its two parameters being in PtkNum, PtkCaj order.
        ''' </summary>
        Private _commandCollection() As CoreLab.MySql.MySqlCommand
        
        ''' <summary>
        ''' Decides whether Fill empties the target table before loading; the constructor sets it to
        ''' True.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' With the True default, repeated Fill calls replace the table contents rather than
            ' accumulate rows; callers who want to append must set it to False after construction.
            Me.ClearBeforeFill = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As CoreLab.MySql.MySqlDataAdapter
            Get
                ' The first access builds the adapter and, because InitAdapter reads Connection,
                ' may create the connection as well.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As CoreLab.MySql.MySqlConnection
            Get
                ' Without an assigned connection, one is created here from the settings string, so
                ' every command built later shares this same instance.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is stored before Adapter is touched, so if reading Adapter below runs
                ' InitAdapter, the newly built commands already pick up this connection.
                Me._connection = value
                ' Commands that already exist keep their old connection reference, so each one is
                ' repointed; the Nothing checks skip any command that is absent.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' The SELECT command lives in the collection rather than on the adapter, so
                ' updating it here is what makes later Fill and GetData calls use the new
                ' connection; reading CommandCollection may itself build the command with the
                ' value just stored.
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
                ' Built on first use, so the SQL and its parameters are constructed only when a
                ' query runs or a connection is assigned.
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
            ' Runs once, from the first Adapter read; reading Connection for each command may in
            ' turn create the connection from settings.
            Me._adapter = New CoreLab.MySql.MySqlDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            ' The provider names the first result set "Table"; mapping it to productosticket15
            ' lets Fill and Update(dataSet) resolve the typed table by that name.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "productosticket15"
            tableMapping.ColumnMappings.Add("Id", "Id")
            tableMapping.ColumnMappings.Add("PtkNum", "PtkNum")
            tableMapping.ColumnMappings.Add("PtkCaj", "PtkCaj")
            tableMapping.ColumnMappings.Add("PtkPro", "PtkPro")
            tableMapping.ColumnMappings.Add("PtkCan", "PtkCan")
            tableMapping.ColumnMappings.Add("PtkPre", "PtkPre")
            tableMapping.ColumnMappings.Add("PtkDto", "PtkDto")
            tableMapping.ColumnMappings.Add("PtkDes", "PtkDes")
            tableMapping.ColumnMappings.Add("PtkIva", "PtkIva")
            ' Importe is mapped for reading only: it is computed in the SELECT, and none of the
            ' write commands below uses it.
            tableMapping.ColumnMappings.Add("Importe", "Importe")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New CoreLab.MySql.MySqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' Rows are identified by Id alone, so a delete removes the stored rows whose Id
            ' matches, whatever happened to their other columns.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM productosticket"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (Id = :PARAM1)"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Dim param As CoreLab.MySql.MySqlParameter = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM1"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CType(9, CoreLab.MySql.MySqlType)
            param.IsNullable = true
            param.SourceColumn = "Id"
            ' With the Original version, a row whose Id was edited in memory is still deleted by
            ' the key it had when it was loaded.
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New CoreLab.MySql.MySqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' Id is left out of the column list, so its value is left to the database, and Importe
            ' is not stored. Parameters are added below in the same order as the VALUES list,
            ' which the positional Insert method depends on.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO productosticket"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               (PtkNum, PtkCaj, PtkPro, PtkCan, PtkPre"& _ 
                ", PtkDto, PtkDes, PtkIva)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"VALUES  (:PtkNum, :PtkCaj, :PtkPro, :P"& _ 
                "tkCan, :PtkPre, :PtkDto, :PtkDes, :PtkIva)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PtkNum"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CType(9, CoreLab.MySql.MySqlType)
            param.IsNullable = true
            param.SourceColumn = "PtkNum"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PtkCaj"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CType(9, CoreLab.MySql.MySqlType)
            param.IsNullable = true
            param.SourceColumn = "PtkCaj"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PtkPro"
            param.MySqlType = CType(15, CoreLab.MySql.MySqlType)
            ' PtkPro is sent with a declared size of 1024 and no DbType; PtkDes and the update's
            ' PARAM7 are set up the same way.
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "PtkPro"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PtkCan"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CType(9, CoreLab.MySql.MySqlType)
            param.IsNullable = true
            param.SourceColumn = "PtkCan"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PtkPre"
            param.DbType = System.Data.DbType.Decimal
            param.MySqlType = CType(7, CoreLab.MySql.MySqlType)
            param.IsNullable = true
            param.SourceColumn = "PtkPre"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PtkDto"
            param.DbType = System.Data.DbType.Decimal
            param.MySqlType = CType(7, CoreLab.MySql.MySqlType)
            param.IsNullable = true
            param.SourceColumn = "PtkDto"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PtkDes"
            param.MySqlType = CType(15, CoreLab.MySql.MySqlType)
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "PtkDes"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PtkIva"
            param.DbType = System.Data.DbType.Decimal
            param.MySqlType = CType(7, CoreLab.MySql.MySqlType)
            param.IsNullable = true
            param.SourceColumn = "PtkIva"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New CoreLab.MySql.MySqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' Only PtkCan, PtkPre, PtkDto and PtkDes are written; PtkNum, PtkCaj, PtkPro and
            ' PtkIva keep their stored values even if they were edited in the DataTable.
            Me._adapter.UpdateCommand.CommandText = "UPDATE productosticket"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET        PtkCan = :PARAM4, PtkPre = :PARAM5, Ptk"& _ 
                "Dto = :PARAM6, PtkDes = :PARAM7"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (Id = :original_id)"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            ' The PARAMn names are bound to row columns through SourceColumn, so indexes 0 to 3
            ' carry PtkCan, PtkPre, PtkDto and PtkDes, and index 4 carries the key.
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM4"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CType(9, CoreLab.MySql.MySqlType)
            param.IsNullable = true
            param.SourceColumn = "PtkCan"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM5"
            param.DbType = System.Data.DbType.Decimal
            param.MySqlType = CType(7, CoreLab.MySql.MySqlType)
            param.IsNullable = true
            param.SourceColumn = "PtkPre"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM6"
            param.DbType = System.Data.DbType.Decimal
            param.MySqlType = CType(7, CoreLab.MySql.MySqlType)
            param.IsNullable = true
            param.SourceColumn = "PtkDto"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM7"
            param.MySqlType = CType(15, CoreLab.MySql.MySqlType)
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "PtkDes"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "original_id"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CType(9, CoreLab.MySql.MySqlType)
            param.IsNullable = true
            param.SourceColumn = "Id"
            ' The WHERE clause uses the Id as loaded, so a row whose Id changed in memory still
            ' updates the record it came from, and the new Id is never written.
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            ' Only the connection string is set; the connection stays closed until a command
            ' method or the adapter opens it.
            Me._connection = New CoreLab.MySql.MySqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.alviliaConnectionString1
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' A one-element array: index 0 is the only query this adapter has.
            Me._commandCollection = New CoreLab.MySql.MySqlCommand(0) {}
            Me._commandCollection(0) = New CoreLab.MySql.MySqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Importe is PtkCan * PtkPre reduced by PtkDto percent. For example, with PtkCan 3,
            ' PtkPre 10.00 and PtkDto 20 it gives 30 - 30 * 20 / 100 = 24. Rows are limited to one
            ' PtkNum and PtkCaj pair and come back in Id order.
            Me._commandCollection(0).CommandText = "SELECT  PtkNum, PtkCaj, PtkPro, PtkCan, PtkPre, PtkDto, PtkCan * PtkPre - PtkCan "& _ 
                "* PtkPre * PtkDto / 100 AS Importe, PtkDes, Id, PtkIva"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     productosticket"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHE"& _ 
                "RE  (PtkNum = :PARAM1) AND (PtkCaj = :PARAM2)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY Id"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
            Dim param As CoreLab.MySql.MySqlParameter = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM1"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CType(9, CoreLab.MySql.MySqlType)
            param.IsNullable = true
            ' Fill and GetData set these values by index, so PARAM1 must stay first and PARAM2
            ' second.
            param.SourceColumn = "PtkNum"
            Me._commandCollection(0).Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM2"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CType(9, CoreLab.MySql.MySqlType)
            param.IsNullable = true
            param.SourceColumn = "PtkCaj"
            Me._commandCollection(0).Parameters.Add(param)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsProductosTicket2.productosticket15DataTable, ByVal PARAM1 As System.Nullable(Of Integer), ByVal PARAM2 As System.Nullable(Of Integer)) As Integer
            ' SelectCommand is reassigned on every call, so it always points at the current
            ' command at index 0, including after a connection change.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' A missing value is sent as DBNull; since the SQL compares with =, a NULL filter
            ' matches no rows and nothing is loaded.
            If (PARAM1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(PARAM1.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = System.DBNull.Value
            End If
            If (PARAM2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(PARAM2.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = System.DBNull.Value
            End If
            ' When ClearBeforeFill is False, the loaded rows are added to, or merged with,
            ' whatever the table already holds.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Returns the count the adapter reports for this call, not the table's total when the
            ' table was not cleared.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal PARAM1 As System.Nullable(Of Integer), ByVal PARAM2 As System.Nullable(Of Integer)) As DsProductosTicket2.productosticket15DataTable
            ' Parameters are handled the same way as in Fill, but the rows go into a new table, so
            ' ClearBeforeFill has no effect and the caller gets only the matching rows.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (PARAM1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(PARAM1.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = System.DBNull.Value
            End If
            If (PARAM2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(PARAM2.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = System.DBNull.Value
            End If
            Dim dataTable As DsProductosTicket2.productosticket15DataTable = New DsProductosTicket2.productosticket15DataTable()
            ' The adapter's row count is discarded; Fill returns it when it is needed.
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsProductosTicket2.productosticket15DataTable) As Integer
            ' For each row, the adapter picks the insert, update or delete command by row state
            ' and skips unchanged rows; the result is the number of rows it updated successfully.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsProductosTicket2) As Integer
            ' Uses the dataset's table named productosticket15, the same name set in the table
            ' mapping.
            Return Me.Adapter.Update(dataSet, "productosticket15")
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As System.Data.DataRow) As Integer
            ' Wraps the single row in an array so the array overload handles it.
            Return Me.Adapter.Update(New System.Data.DataRow() {dataRow})
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As System.Data.DataRow) As Integer
            ' Only the rows in the array are sent, in the array's order.
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal PARAM1 As Integer) As Integer
            ' Deletes by key directly, without a DataTable; the return is the number of rows the
            ' statement removed, 0 when no row has that Id.
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(PARAM1,Integer)
            ' The state is captured before opening so the Finally block can tell whether this
            ' method opened the connection.
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' The bitwise test looks only at the Open flag, so a connection that is already open,
            ' even while fetching or executing, is reused as it is.
            If ((Me.Adapter.DeleteCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' Closes only when the connection was Closed on entry, leaving a caller-opened
                ' connection open; this also runs when ExecuteNonQuery throws.
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal PtkNum As System.Nullable(Of Integer), ByVal PtkCaj As System.Nullable(Of Integer), ByVal PtkPro As String, ByVal PtkCan As System.Nullable(Of Integer), ByVal PtkPre As System.Nullable(Of Decimal), ByVal PtkDto As System.Nullable(Of Decimal), ByVal PtkDes As String, ByVal PtkIva As System.Nullable(Of Decimal)) As Integer
            ' An empty Nullable or a Nothing string is sent as DBNull, so that column is stored as
            ' NULL; indexes 0 to 7 follow the order the parameters were added in InitAdapter.
            If (PtkNum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(PtkNum.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = System.DBNull.Value
            End If
            If (PtkCaj.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(PtkCaj.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = System.DBNull.Value
            End If
            If (PtkPro Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(PtkPro,String)
            End If
            If (PtkCan.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(PtkCan.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = System.DBNull.Value
            End If
            If (PtkPre.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(PtkPre.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = System.DBNull.Value
            End If
            If (PtkDto.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(PtkDto.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = System.DBNull.Value
            End If
            If (PtkDes Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(PtkDes,String)
            End If
            If (PtkIva.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(PtkIva.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = System.DBNull.Value
            End If
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                ' Returns the affected row count; the Id given to the new row is not read back.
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
            ' Indexes 0 to 3 are the SET values for PtkCan, PtkPre, PtkDto and PtkDes, and index 4
            ' is the key; a missing value writes NULL to its column.
            If (PARAM4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(PARAM4.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = System.DBNull.Value
            End If
            If (PARAM5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(PARAM5.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = System.DBNull.Value
            End If
            If (PARAM6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(PARAM6.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = System.DBNull.Value
            End If
            If (PARAM7 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(PARAM7,String)
            End If
            ' original_id is a plain Integer, so the key can never be NULL; when no row has that
            ' Id, the call returns 0.
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(original_id,Integer)
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                ' Returns the number of rows the Id matched; a DataTable loaded earlier is not
                ' refreshed, so its Importe stays as computed at load time.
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
