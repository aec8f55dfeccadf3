' Loads, inserts, updates and deletes rows of the productosticket table in a MySQL database for
' the ProductosTicket data table of DsControlTickets. The connection, the data adapter with its
' delete, insert and update commands, and the one-element select command array are each built on
' first access. Each of these commands is given the connection held by the component. Fill and
' GetData run the select command filtered by PtkNum and PtkCaj. The table-based Update overloads
' hand changed rows to the adapter, while the scalar Delete, Insert and Update overloads fill the
' adapter's command parameters by position and run them directly. Those positional indexes depend
' on the order in which InitAdapter adds parameters.
Option Strict Off
Option Explicit On

Namespace DsControlTicketsTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class ProductosTicketTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Created on first use by the Adapter property. It holds the table mapping and the delete,
        ''' insert and update commands, and Fill and GetData put the select command on it before
        ''' each call.
        ''' </summary>
        Private WithEvents _adapter As Global.CoreLab.MySql.MySqlDataAdapter
        
        ''' <summary>
        ''' Null until the Connection getter or setter first runs; every command built by this
        ''' component is pointed at it.
        ''' </summary>
        Private _connection As Global.CoreLab.MySql.MySqlConnection
        
        ''' <summary>
        ''' InitCommandCollection makes this a one-element array, so index 0 is the only valid entry
        ''' and it holds the select query.
        ''' </summary>
        Private _commandCollection() As Global.CoreLab.MySql.MySqlCommand
        
        ''' <summary>
        ''' Backing field read only by Fill.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' Set through the property so that Fill clears the target table before loading by
            ' default. GetData is unaffected because it always fills a new table.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.CoreLab.MySql.MySqlDataAdapter
            Get
                ' Builds the adapter on first access. InitAdapter in turn reads Connection, so
                ' touching Adapter may also create the connection.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.CoreLab.MySql.MySqlConnection
            Get
                ' Creates the connection from the application settings the first time, so a caller
                ' that never sets Connection gets the configured connection string.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is set before Adapter and CommandCollection are read. If either has
                ' not been built yet, its Init method reads Connection and so already picks up the
                ' new value.
                Me._connection = value
                ' Only non-null commands are rewired. The adapter's SelectCommand is not touched
                ' here, but Fill and GetData replace it with an entry of CommandCollection, which
                ' the loop below updates.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Walks the select command array by index; with the current one-entry array this
                ' updates command 0 alone.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.CoreLab.MySql.MySqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        ''' <summary>
        ''' Protected so a derived adapter can reach the select commands; the array is built on
        ''' first access.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.CoreLab.MySql.MySqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        ''' <summary>
        ''' Changing this affects later Fill calls on this instance only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        ''' <summary>
        ''' Builds the adapter's table mapping and its three change commands. Each command's
        ''' parameters are added in a fixed order, and the scalar Delete, Insert and Update methods
        ''' address them by index. Reordering any Add call here therefore shifts which argument
        ''' lands in which SQL placeholder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.CoreLab.MySql.MySqlDataAdapter()
            ' Maps the adapter's default result name Table onto the productosticket data table,
            ' keeping each column under its own name. Expr1 is the computed column of the select
            ' query, and Id is listed though the query only uses it for ordering.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "productosticket"
            tableMapping.ColumnMappings.Add("Id", "Id")
            tableMapping.ColumnMappings.Add("PtkNum", "PtkNum")
            tableMapping.ColumnMappings.Add("PtkCaj", "PtkCaj")
            tableMapping.ColumnMappings.Add("PtkPro", "PtkPro")
            tableMapping.ColumnMappings.Add("PtkCan", "PtkCan")
            tableMapping.ColumnMappings.Add("PtkDto", "PtkDto")
            tableMapping.ColumnMappings.Add("Expr1", "Expr1")
            tableMapping.ColumnMappings.Add("PtkPre", "PtkPre")
            tableMapping.ColumnMappings.Add("PtkDes", "PtkDes")
            tableMapping.ColumnMappings.Add("PtkIva", "PtkIva")
            Me._adapter.TableMappings.Add(tableMapping)
            ' Deletes by the row's original PtkNum, PtkCaj and PtkPro, so these three columns
            ' together locate the row. A NULL in any of them makes its equality test false in SQL,
            ' so no row matches and nothing is deleted.
            Me._adapter.DeleteCommand = New Global.CoreLab.MySql.MySqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM productosticket"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (PtkNum = :original_PtkNum) AND (PtkCaj = :Or"& _ 
                "iginal_PtkCaj) AND (PtkPro = :Original_PtkPro)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.CoreLab.MySql.MySqlParameter = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "original_PtkNum"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkNum"
            ' Original version means a row-based Update binds the value as read from the database,
            ' not one edited since. A row whose key columns were changed in memory still finds its
            ' stored row.
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PtkCaj"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkCaj"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PtkPro"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            ' PtkPro is bound as a VarChar of up to 1024 characters with no DbType set, unlike the
            ' integer key columns.
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "PtkPro"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            ' Inserts only six columns; PtkDes, PtkIva and Id are not sent, so the database
            ' decides their values on insert. The colon-prefixed names in the SQL must match the
            ' ParameterName values added below.
            Me._adapter.InsertCommand = New Global.CoreLab.MySql.MySqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO productosticket"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      ("& _ 
                "PtkNum, PtkCaj, PtkPro, PtkCan, PtkPre, PtkDto)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"VALUES     (:PARAM1, :PARAM2, :PA"& _ 
                "RAM3, :PARAM4, :PARAM5, :PARAM6)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Insert parameters leave SourceVersion at its default, the current row version, since
            ' an added row has no original values.
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM1"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkNum"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM2"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkCaj"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM3"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "PtkPro"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM4"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkCan"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM5"
            param.DbType = Global.System.Data.DbType.Decimal
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Decimal
            param.IsNullable = true
            param.SourceColumn = "PtkPre"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM6"
            param.DbType = Global.System.Data.DbType.Decimal
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Decimal
            param.IsNullable = true
            param.SourceColumn = "PtkDto"
            Me._adapter.InsertCommand.Parameters.Add(param)
            ' Only PtkCan, PtkPro and PtkDto are rewritten? No: only PtkCan, PtkPre and PtkDto are
            ' rewritten, and the three key columns appear only in the WHERE clause, so editing
            ' PtkNum, PtkCaj or PtkPro in a row is not written back. PARAM17 is the name tied to
            ' PtkDto here, while the insert command calls it PARAM6.
            Me._adapter.UpdateCommand = New Global.CoreLab.MySql.MySqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE       productosticket"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                PtkCan = :PARAM4,"& _ 
                " PtkPre = :PARAM5, PtkDto = :PARAM17"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (PtkNum = :original_PtkNum) AND ("& _ 
                "PtkCaj = :Original_PtkCaj) AND (PtkPro = :Original_PtkPro)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM4"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkCan"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM5"
            param.DbType = Global.System.Data.DbType.Decimal
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Decimal
            param.IsNullable = true
            param.SourceColumn = "PtkPre"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM17"
            param.DbType = Global.System.Data.DbType.Decimal
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Decimal
            param.IsNullable = true
            param.SourceColumn = "PtkDto"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            ' The key parameters come after the three SET values, at indexes 3 to 5, which is the
            ' order the scalar Update overload fills them.
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "original_PtkNum"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkNum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PtkCaj"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkCaj"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_PtkPro"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "PtkPro"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.CoreLab.MySql.MySqlConnection()
            ' Reads the connection string from the application settings entry
            ' alviliaConnectionString1. The connection is not opened here; each caller opens it as
            ' needed.
            Me._connection.ConnectionString = My.MySettings.Default.alviliaConnectionString1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' VB array bounds are inclusive, so an upper bound of 0 gives exactly one element.
            Me._commandCollection = New Global.CoreLab.MySql.MySqlCommand(0) {}
            Me._commandCollection(0) = New Global.CoreLab.MySql.MySqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Returns the lines of one PtkNum and PtkCaj pair ordered by Id. Expr1 is the line
            ' total after a percentage discount: with PtkCan 3, PtkPre 10.00 and PtkDto 15 it is
            ' 30 - 30 * 15 / 100 = 25.5. Binding NULL to either filter matches no row, so the
            ' result is empty.
            Me._commandCollection(0).CommandText = "SELECT  PtkNum, PtkCaj, PtkPro, PtkCan, PtkPre, PtkDto, PtkCan * PtkPre - PtkCan *"& _ 
                " PtkPre * PtkDto / 100 AS Expr1, PtkDes, PtkIva"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     productosticket"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  "& _ 
                "(PtkNum = :PARAM1) AND (PtkCaj = :PARAM2)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY Id"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.CoreLab.MySql.MySqlParameter = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM1"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkNum"
            Me._commandCollection(0).Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "PARAM2"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "PtkCaj"
            Me._commandCollection(0).Parameters.Add(param)
        End Sub
        
        ''' <summary>
        ''' Loads the lines of one ticket into the caller's table and returns the number of rows the
        ''' adapter reports as added. SelectCommand is reassigned on every call, so Fill and GetData
        ''' share one adapter and one command whose parameter values persist between calls.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsControlTickets.ProductosTicketDataTable, ByVal PARAM1 As Global.System.Nullable(Of Integer), ByVal PARAM2 As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' A missing filter value becomes DBNull rather than keeping the value of the previous
            ' call, since the parameter objects are reused.
            If (PARAM1.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM1.Value,Integer)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (PARAM2.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM2.Value,Integer)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            ' With ClearBeforeFill false the loaded rows are added to what the table already
            ' holds.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Runs the same query as Fill but always fills a new ProductosTicketDataTable, so
        ''' ClearBeforeFill has no effect and the caller owns the returned table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal PARAM1 As Global.System.Nullable(Of Integer), ByVal PARAM2 As Global.System.Nullable(Of Integer)) As DsControlTickets.ProductosTicketDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (PARAM1.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM1.Value,Integer)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (PARAM2.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM2.Value,Integer)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DsControlTickets.ProductosTicketDataTable = New DsControlTickets.ProductosTicketDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        ''' <summary>
        ''' Sends each added, modified or deleted row of the table through the insert, update or
        ''' delete command chosen by its row state, and returns the number of rows processed. The
        ''' adapter opens and closes the connection as needed, and by default a row whose command
        ''' affects no database row raises a concurrency exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsControlTickets.ProductosTicketDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsControlTickets) As Integer
            Return Me.Adapter.Update(dataSet, "productosticket")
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
        
        ''' <summary>
        ''' Deletes by key values passed directly, without any DataTable, and returns the number of
        ''' rows the statement affected, 0 when no row matches.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal original_PtkNum As Global.System.Nullable(Of Integer), ByVal Original_PtkCaj As Global.System.Nullable(Of Integer), ByVal Original_PtkPro As String) As Integer
            If (original_PtkNum.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = CType(original_PtkNum.Value,Integer)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_PtkCaj.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_PtkCaj.Value,Integer)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            ' A Nothing string becomes DBNull, which matches no row; an empty string is sent as
            ' is.
            If (Original_PtkPro Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(2),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(2),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_PtkPro,String)
            End If
            ' The state is captured before opening so that the Finally block can restore it. A
            ' connection the caller already opened stays open, and one opened here is closed even
            ' if the command throws.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' Tests the Open flag with a bitwise And because ConnectionState is a flags
            ' enumeration.
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' Only a connection found Closed is closed again; any other prior state is left
                ' alone.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        ''' <summary>
        ''' Inserts one line from the six arguments in the column order PtkNum, PtkCaj, PtkPro,
        ''' PtkCan, PtkPre, PtkDto, filling InsertCommand parameters 0 to 5, and returns the
        ''' affected row count. Any Nothing argument is sent as NULL.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal PARAM1 As Global.System.Nullable(Of Integer), ByVal PARAM2 As Global.System.Nullable(Of Integer), ByVal PARAM3 As String, ByVal PARAM4 As Global.System.Nullable(Of Integer), ByVal PARAM5 As Global.System.Nullable(Of Decimal), ByVal PARAM6 As Global.System.Nullable(Of Decimal)) As Integer
            If (PARAM1.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM1.Value,Integer)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (PARAM2.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM2.Value,Integer)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (PARAM3 Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(2),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(2),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM3,String)
            End If
            If (PARAM4.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(3),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM4.Value,Integer)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(3),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (PARAM5.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(4),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM5.Value,Decimal)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(4),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (PARAM6.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(5),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM6.Value,Decimal)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(5),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            ' Uses the same open-if-needed, restore-afterwards pattern as Delete.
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
        
        ''' <summary>
        ''' Sets PtkCan, PtkPre and PtkDto from the first three arguments on the row whose key
        ''' equals the last three, and returns the affected row count. A result of 0 means no row
        ''' matched, which also happens whenever any key argument is Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal PARAM4 As Global.System.Nullable(Of Integer), ByVal PARAM5 As Global.System.Nullable(Of Decimal), ByVal PARAM17 As Global.System.Nullable(Of Decimal), ByVal original_PtkNum As Global.System.Nullable(Of Integer), ByVal Original_PtkCaj As Global.System.Nullable(Of Integer), ByVal Original_PtkPro As String) As Integer
            If (PARAM4.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM4.Value,Integer)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (PARAM5.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM5.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            ' PARAM17 carries the discount percentage written to PtkDto, at parameter index 2.
            If (PARAM17.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(2),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM17.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(2),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (original_PtkNum.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(3),Global.CoreLab.MySql.MySqlParameter).Value = CType(original_PtkNum.Value,Integer)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(3),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_PtkCaj.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(4),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_PtkCaj.Value,Integer)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(4),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_PtkPro Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(5),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(5),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_PtkPro,String)
            End If
            ' Uses the same open-if-needed, restore-afterwards pattern as Delete and Insert.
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
