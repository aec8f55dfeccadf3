' Reads, inserts, updates and deletes rows of the productos table through a MySql data adapter,
' loading them into the typed DsProductosFamilia.productosDataTable. The adapter, its connection
' and the single select command are each built on first use of their property, and all share one
' connection object, which the Connection setter re-points in one place. Fill and GetData bind
' three strings to the select command and run it through the adapter. The table-based Update
' overloads let the adapter pick the insert, update or delete command for each changed row.
' Insert, Delete and the many-argument Update bind arguments by position and run their command
' directly.
Namespace DsProductosFamiliaTableAdapters
    
    ''' <summary>
    ''' The DataObject attributes let data-bound designers and controls use this component as a data
    ''' source. The DataObjectMethodAttribute marks on the methods below choose which method serves
    ''' as the default Fill, Select, Insert, Update and Delete.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class productosTableAdapter
        Inherits System.ComponentModel.Component
        
        ''' <summary>
        ''' Created by InitAdapter with the insert, update and delete commands. Its SelectCommand
        ''' stays unset until Fill or GetData assigns CommandCollection(0).
        ''' </summary>
        Private WithEvents _adapter As CoreLab.MySql.MySqlDataAdapter
        
        ''' <summary>
        ''' One connection shared by every command of this instance, whether it is the adapter's
        ''' three commands or the select command. It stays Nothing until it is read through
        ''' Connection or assigned through it.
        ''' </summary>
        Private _connection As CoreLab.MySql.MySqlConnection
        
        ''' <summary>
        ''' Array of select commands. InitCommandCollection gives it exactly one element, and Fill
        ''' and GetData both use element 0.
        ''' </summary>
        Private _commandCollection() As CoreLab.MySql.MySqlCommand
        
        ''' <summary>
        ''' Set to true by the constructor. Only Fill reads it.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As CoreLab.MySql.MySqlDataAdapter
            Get
                ' Because the adapter is built on demand, InitAdapter runs only when a method
                ' first needs it, and so may the default connection that InitAdapter reads.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        ''' <summary>
        ''' Friend, so only code in this assembly can read or swap the connection. The first read
        ''' creates the default connection if none was assigned.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As CoreLab.MySql.MySqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is stored before Adapter is read. If the adapter does not exist yet,
                ' InitAdapter reads Me.Connection, gets this value and never builds a default
                ' connection only for it to be replaced below.
                Me._connection = value
                ' Reading Adapter builds the adapter and all three commands if needed. The shown
                ' code never clears them, so each check finds a command to re-point.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' The select commands are re-pointed here as well. SelectCommand is not handled
                ' separately because Fill and GetData set it to CommandCollection(0), which is the
                ' same object this loop updates. Reading CommandCollection builds the array if
                ' needed, and that build already uses the new connection.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),CoreLab.MySql.MySqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        ''' <summary>
        ''' Built on first read like Adapter. Because it is Protected, a derived adapter can reach
        ''' the select command.
        ''' </summary>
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
            ' Each command gets its connection through the Connection property. That read creates
            ' the default connection here unless a connection was assigned first.
            Me._adapter = New CoreLab.MySql.MySqlDataAdapter
            ' The adapter delivers results under the default source name "Table". This mapping
            ' links that name to productos and links each result column to the typed table's
            ' column of the same name. Renaming a column in one place without the other breaks the
            ' load.
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "productos"
            tableMapping.ColumnMappings.Add("Id", "Id")
            tableMapping.ColumnMappings.Add("CodPro", "CodPro")
            tableMapping.ColumnMappings.Add("DesPro", "DesPro")
            tableMapping.ColumnMappings.Add("PreCom", "PreCom")
            tableMapping.ColumnMappings.Add("PrePro", "PrePro")
            tableMapping.ColumnMappings.Add("BenPro", "BenPro")
            tableMapping.ColumnMappings.Add("StoPro", "StoPro")
            tableMapping.ColumnMappings.Add("FamPro", "FamPro")
            tableMapping.ColumnMappings.Add("DtoPro", "DtoPro")
            tableMapping.ColumnMappings.Add("IvaPro", "IvaPro")
            tableMapping.ColumnMappings.Add("ImgPro", "ImgPro")
            tableMapping.ColumnMappings.Add("BarPro", "BarPro")
            tableMapping.ColumnMappings.Add("PreMed", "PreMed")
            tableMapping.ColumnMappings.Add("PreRac", "PreRac")
            tableMapping.ColumnMappings.Add("deftck", "deftck")
            tableMapping.ColumnMappings.Add("OrdPro", "OrdPro")
            Me._adapter.TableMappings.Add(tableMapping)
            ' The delete matches on Id alone. Its parameter reads the row's Original version, so a
            ' row whose Id was edited before deletion still removes the database row it was loaded
            ' with. The direct Delete method sets this same parameter by index 0.
            Me._adapter.DeleteCommand = New CoreLab.MySql.MySqlCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' The carriage-return and line-feed pairs inside the SQL text only split the statement
            ' into lines. The database reads them as whitespace.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM productos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE     (Id = :Original_Id)"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Dim param As CoreLab.MySql.MySqlParameter = New CoreLab.MySql.MySqlParameter
            ' The SQL writes placeholders with a leading colon, and each one is bound to the
            ' parameter of the same name without the colon.
            param.ParameterName = "Original_Id"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int32
            param.IsNullable = true
            param.SourceColumn = "Id"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            ' Id is not among the inserted columns, so the adapter never sends a row's Id on
            ' insert. The fifteen parameters below are added in column order, and the direct
            ' Insert method fills them by indexes 0 to 14. Any reordering here must be matched
            ' there.
            Me._adapter.InsertCommand = New CoreLab.MySql.MySqlCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO productos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "               (CodPro, DesPro, PreCom, PrePro, BenPro, StoPro, FamPro, D"& _ 
                "toPro, IvaPro, ImgPro, BarPro, PreMed, PreRac, deftck, OrdPro)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "VALUES  (:CodPro, :DesPro, :PreCom, "& _ 
                ":PrePro, :BenPro, :StoPro, :FamPro, :DtoPro, :IvaPro, :ImgPro, :BarPro, :PreMed, :"& _ 
                "PreRac, :deftck, :ordpro)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            ' String columns use VarChar parameters sized 1024, while numeric ones set both DbType
            ' and MySqlType. No SourceVersion is set, so during an adapter update each parameter
            ' reads the row's Current value.
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "CodPro"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CodPro"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "DesPro"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "DesPro"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PreCom"
            param.DbType = System.Data.DbType.Decimal
            param.MySqlType = CoreLab.MySql.MySqlType.Decimal
            param.IsNullable = true
            param.SourceColumn = "PreCom"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PrePro"
            param.DbType = System.Data.DbType.Decimal
            param.MySqlType = CoreLab.MySql.MySqlType.Decimal
            param.IsNullable = true
            param.SourceColumn = "PrePro"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "BenPro"
            param.DbType = System.Data.DbType.Decimal
            param.MySqlType = CoreLab.MySql.MySqlType.Decimal
            param.IsNullable = true
            param.SourceColumn = "BenPro"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "StoPro"
            param.DbType = System.Data.DbType.Decimal
            param.MySqlType = CoreLab.MySql.MySqlType.Decimal
            param.IsNullable = true
            param.SourceColumn = "StoPro"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "FamPro"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "FamPro"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "DtoPro"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int32
            param.IsNullable = true
            param.SourceColumn = "DtoPro"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "IvaPro"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int32
            param.IsNullable = true
            param.SourceColumn = "IvaPro"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "ImgPro"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "ImgPro"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "BarPro"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "BarPro"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PreMed"
            param.DbType = System.Data.DbType.Decimal
            param.MySqlType = CoreLab.MySql.MySqlType.Decimal
            param.IsNullable = true
            param.SourceColumn = "PreMed"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PreRac"
            param.DbType = System.Data.DbType.Decimal
            param.MySqlType = CoreLab.MySql.MySqlType.Decimal
            param.IsNullable = true
            param.SourceColumn = "PreRac"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "deftck"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "deftck"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            ' The SQL placeholder is :ordpro, so this parameter name is lower-case while its
            ' SourceColumn keeps the table's OrdPro spelling.
            param.ParameterName = "ordpro"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int32
            param.IsNullable = true
            param.SourceColumn = "OrdPro"
            Me._adapter.InsertCommand.Parameters.Add(param)
            ' The placeholders run PARAM1 to PARAM11, then PARAM13 to PARAM15, then param16, with
            ' no PARAM12. The sixteen parameters below therefore sit at indexes 0 to 15 in that
            ' order: PARAM13 (PreMed) is index 11 and Original_Id is index 15. The many-argument
            ' Update binds by these indexes.
            Me._adapter.UpdateCommand = New CoreLab.MySql.MySqlCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE productos"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET        CodPro = :PARAM1, DesPro = :PARAM2, PreCom = :PARAM3, PrePro = :PARAM4, BenPro = :PARAM5, StoPro = :PARAM6, FamPro = :PARAM7, DtoPro "& _ 
                "= :PARAM8, IvaPro = :PARAM9, "& Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               ImgPro = :PARAM10, BarPro = :PARAM11, PreMed = :PARAM13, PreRac = :PARAM14, deftck = :PARAM15"& _ 
                ", OrdPro = :param16"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (Id = :Original_Id)"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            ' The SET values take the row's current values. Id is not in the SET list, so an
            ' update never changes the stored Id. The row is found by the Id it was loaded with.
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM1"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CodPro"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM2"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "DesPro"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM3"
            param.DbType = System.Data.DbType.Decimal
            param.MySqlType = CoreLab.MySql.MySqlType.Decimal
            param.IsNullable = true
            param.SourceColumn = "PreCom"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM4"
            param.DbType = System.Data.DbType.Decimal
            param.MySqlType = CoreLab.MySql.MySqlType.Decimal
            param.IsNullable = true
            param.SourceColumn = "PrePro"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM5"
            param.DbType = System.Data.DbType.Decimal
            param.MySqlType = CoreLab.MySql.MySqlType.Decimal
            param.IsNullable = true
            param.SourceColumn = "BenPro"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM6"
            param.DbType = System.Data.DbType.Decimal
            param.MySqlType = CoreLab.MySql.MySqlType.Decimal
            param.IsNullable = true
            param.SourceColumn = "StoPro"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM7"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "FamPro"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM8"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int32
            param.IsNullable = true
            param.SourceColumn = "DtoPro"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM9"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int32
            param.IsNullable = true
            param.SourceColumn = "IvaPro"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM10"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "ImgPro"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM11"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "BarPro"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM13"
            param.DbType = System.Data.DbType.Decimal
            param.MySqlType = CoreLab.MySql.MySqlType.Decimal
            param.IsNullable = true
            param.SourceColumn = "PreMed"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM14"
            param.DbType = System.Data.DbType.Decimal
            param.MySqlType = CoreLab.MySql.MySqlType.Decimal
            param.IsNullable = true
            param.SourceColumn = "PreRac"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM15"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "deftck"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "param16"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int32
            param.IsNullable = true
            param.SourceColumn = "OrdPro"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            ' Added last so that it lands at index 15, where the many-argument Update writes
            ' Original_Id.
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "Original_Id"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int32
            param.IsNullable = true
            param.SourceColumn = "Id"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            ' Called only from the Connection getter, and only while _connection is Nothing.
            Me._connection = New CoreLab.MySql.MySqlConnection
            ' The connection string comes from the project setting alviliaConnectionString1. This
            ' is used only when no connection was assigned through the Connection property before
            ' first use.
            Me._connection.ConnectionString = Global.ClassDatos.My.MySettings.Default.alviliaConnectionString1
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' New MySqlCommand(0) {} allocates a one-element array, since 0 is the upper bound.
            ' The query returns the rows where FamPro, BarPro or CodPro equals its parameter, with
            ' any one match enough, sorted by DesPro.
            Me._commandCollection = New CoreLab.MySql.MySqlCommand(0) {}
            Me._commandCollection(0) = New CoreLab.MySql.MySqlCommand
            ' The select command shares the adapter commands' connection through the Connection
            ' property.
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT  Id, CodPro, DesPro, PreCom, PrePro, BenPro, StoPro, FamPro, DtoPro, IvaPr"& _ 
                "o, ImgPro, BarPro, PreMed, PreRac, deftck, OrdPro"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     productos"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WH"& _ 
                "ERE  (FamPro = :PARAM1) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               (BarPro = :param2) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               (CodPro = :param3)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY"& _ 
                " DesPro"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
            ' The parameters take positions 0, 1 and 2: PARAM1 (FamPro), param2 (BarPro) and
            ' param3 (CodPro). Fill and GetData set them by these indexes, so their order must
            ' stay as added here.
            Dim param As CoreLab.MySql.MySqlParameter = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM1"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "FamPro"
            Me._commandCollection(0).Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "param2"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "BarPro"
            Me._commandCollection(0).Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "param3"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CodPro"
            Me._commandCollection(0).Parameters.Add(param)
        End Sub
        
        ''' <summary>
        ''' The adapter has no select command until this method or GetData assigns
        ''' CommandCollection(0). Assigning it on every call makes sure the adapter runs this query.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsProductosFamilia.productosDataTable, ByVal PARAM1 As String, ByVal param2 As String, ByVal param3 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' A Nothing argument is sent as DBNull. SQL's = never matches NULL, so that condition
            ' selects nothing and only the other OR branches count. For example, Fill(t, Nothing,
            ' "B1", Nothing) loads only the rows whose BarPro is B1. With all three arguments
            ' Nothing, no rows are loaded.
            If (PARAM1 Is Nothing) Then
                CType(Me.Adapter.SelectCommand.Parameters(0),IDataParameter).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.SelectCommand.Parameters(0),IDataParameter).Value = PARAM1
            End If
            If (param2 Is Nothing) Then
                CType(Me.Adapter.SelectCommand.Parameters(1),IDataParameter).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.SelectCommand.Parameters(1),IDataParameter).Value = param2
            End If
            If (param3 Is Nothing) Then
                CType(Me.Adapter.SelectCommand.Parameters(2),IDataParameter).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.SelectCommand.Parameters(2),IDataParameter).Value = param3
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Adapter.Fill opens the connection if it is closed and closes it again afterwards. It
            ' returns the number of rows it loaded, so three matching products give 3.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Binds the same three values as Fill, with the same DBNull rule, but loads them into a
        ''' new productosDataTable. The result never contains earlier rows, and ClearBeforeFill has
        ''' no effect. The row count from Fill is discarded, so callers count the rows of the
        ''' returned table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal PARAM1 As String, ByVal param2 As String, ByVal param3 As String) As DsProductosFamilia.productosDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (PARAM1 Is Nothing) Then
                CType(Me.Adapter.SelectCommand.Parameters(0),IDataParameter).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.SelectCommand.Parameters(0),IDataParameter).Value = PARAM1
            End If
            If (param2 Is Nothing) Then
                CType(Me.Adapter.SelectCommand.Parameters(1),IDataParameter).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.SelectCommand.Parameters(1),IDataParameter).Value = param2
            End If
            If (param3 Is Nothing) Then
                CType(Me.Adapter.SelectCommand.Parameters(2),IDataParameter).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.SelectCommand.Parameters(2),IDataParameter).Value = param3
            End If
            Dim dataTable As DsProductosFamilia.productosDataTable = New DsProductosFamilia.productosDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        ''' <summary>
        ''' The adapter checks each row's RowState. It runs InsertCommand for Added rows,
        ''' UpdateCommand for Modified rows and DeleteCommand for Deleted rows, and skips Unchanged
        ''' rows. The method returns the number of rows processed. If a command affects no row, for
        ''' example a delete of an Id that is already gone, the adapter raises a concurrency
        ''' exception by default. The adapter opens and closes the connection itself.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsProductosFamilia.productosDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        ''' <summary>
        ''' Applies the same row handling to the dataset's productos table only. Other tables in the
        ''' dataset are left alone.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsProductosFamilia) As Integer
            Return Me.Adapter.Update(dataSet, "productos")
        End Function
        
        ''' <summary>
        ''' Wraps the single row in a one-element array, so it is handled exactly like the array
        ''' overload.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New System.Data.DataRow() {dataRow})
        End Function
        
        ''' <summary>
        ''' Only the given rows are processed. Their columns must carry the names used as
        ''' SourceColumn by the commands, such as Id and CodPro, or the parameters cannot be filled.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        ''' <summary>
        ''' Removes the database row with the given Id directly, without any DataTable. It returns
        ''' the number of rows affected, so 0 means no row had that Id.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_Id As Integer) As Integer
            CType(Me.Adapter.DeleteCommand.Parameters(0),IDataParameter).Value = CType(Original_Id,Integer)
            ' The prior state is kept so that the connection is closed afterwards only if this
            ' method opened it. A connection the caller opened stays open, which lets the caller
            ' open it once around several calls.
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' The And with ConnectionState.Open tests the Open flag alone. ConnectionState is a
            ' flags value, and Open can be combined with others such as Executing or Fetching.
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
        
        ''' <summary>
        ''' Binds the fifteen arguments to InsertCommand.Parameters by position, in the order
        ''' InitAdapter added them, and runs the insert directly. A Nothing string or an empty
        ''' Nullable becomes DBNull, so passing Nothing for PreCom stores NULL in that column.
        ''' Returns the rows affected by the insert.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal CodPro As String, ByVal DesPro As String, ByVal PreCom As Global.System.Nullable(Of Decimal), ByVal PrePro As Global.System.Nullable(Of Decimal), ByVal BenPro As Global.System.Nullable(Of Decimal), ByVal StoPro As Global.System.Nullable(Of Decimal), ByVal FamPro As String, ByVal DtoPro As Global.System.Nullable(Of Integer), ByVal IvaPro As Global.System.Nullable(Of Integer), ByVal ImgPro As String, ByVal BarPro As String, ByVal PreMed As Global.System.Nullable(Of Decimal), ByVal PreRac As Global.System.Nullable(Of Decimal), ByVal deftck As String, ByVal ordpro As Global.System.Nullable(Of Integer)) As Integer
            If (CodPro Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(0),IDataParameter).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(0),IDataParameter).Value = CType(CodPro,String)
            End If
            If (DesPro Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(1),IDataParameter).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(1),IDataParameter).Value = CType(DesPro,String)
            End If
            ' Nullable arguments are tested with HasValue rather than Is Nothing, so an empty
            ' Nullable(Of Decimal) is sent as DBNull and not as a value.
            If (PreCom.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(2),IDataParameter).Value = CType(PreCom.Value,Decimal)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(2),IDataParameter).Value = System.DBNull.Value
            End If
            If (PrePro.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(3),IDataParameter).Value = CType(PrePro.Value,Decimal)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(3),IDataParameter).Value = System.DBNull.Value
            End If
            If (BenPro.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(4),IDataParameter).Value = CType(BenPro.Value,Decimal)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(4),IDataParameter).Value = System.DBNull.Value
            End If
            If (StoPro.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(5),IDataParameter).Value = CType(StoPro.Value,Decimal)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(5),IDataParameter).Value = System.DBNull.Value
            End If
            If (FamPro Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(6),IDataParameter).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(6),IDataParameter).Value = CType(FamPro,String)
            End If
            If (DtoPro.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(7),IDataParameter).Value = CType(DtoPro.Value,Integer)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(7),IDataParameter).Value = System.DBNull.Value
            End If
            If (IvaPro.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(8),IDataParameter).Value = CType(IvaPro.Value,Integer)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(8),IDataParameter).Value = System.DBNull.Value
            End If
            If (ImgPro Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(9),IDataParameter).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(9),IDataParameter).Value = CType(ImgPro,String)
            End If
            If (BarPro Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(10),IDataParameter).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(10),IDataParameter).Value = CType(BarPro,String)
            End If
            If (PreMed.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(11),IDataParameter).Value = CType(PreMed.Value,Decimal)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(11),IDataParameter).Value = System.DBNull.Value
            End If
            If (PreRac.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(12),IDataParameter).Value = CType(PreRac.Value,Decimal)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(12),IDataParameter).Value = System.DBNull.Value
            End If
            If (deftck Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(13),IDataParameter).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(13),IDataParameter).Value = CType(deftck,String)
            End If
            If (ordpro.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(14),IDataParameter).Value = CType(ordpro.Value,Integer)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(14),IDataParameter).Value = System.DBNull.Value
            End If
            ' Uses the same pattern as Delete: the connection is opened only if needed and closed
            ' only if it was opened here, even when the insert fails.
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
        
        ''' <summary>
        ''' Overwrites every column of the row whose Id equals Original_Id, without a DataTable. The
        ''' arguments bind by index: PARAM1 to PARAM11 go to indexes 0 to 10, PARAM13 to 11, PARAM14
        ''' to 12, PARAM15 to 13, param16 to 14 and Original_Id to 15. An argument passed as Nothing
        ''' sets its column to NULL rather than leaving it unchanged.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal PARAM1 As String, ByVal PARAM2 As String, ByVal PARAM3 As Global.System.Nullable(Of Decimal), ByVal PARAM4 As Global.System.Nullable(Of Decimal), ByVal PARAM5 As Global.System.Nullable(Of Decimal), ByVal PARAM6 As Global.System.Nullable(Of Decimal), ByVal PARAM7 As String, ByVal PARAM8 As Global.System.Nullable(Of Integer), ByVal PARAM9 As Global.System.Nullable(Of Integer), ByVal PARAM10 As String, ByVal PARAM11 As String, ByVal PARAM13 As Global.System.Nullable(Of Decimal), ByVal PARAM14 As Global.System.Nullable(Of Decimal), ByVal PARAM15 As String, ByVal param16 As Global.System.Nullable(Of Integer), ByVal Original_Id As Integer) As Integer
            If (PARAM1 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(0),IDataParameter).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(0),IDataParameter).Value = CType(PARAM1,String)
            End If
            If (PARAM2 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(1),IDataParameter).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(1),IDataParameter).Value = CType(PARAM2,String)
            End If
            If (PARAM3.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(2),IDataParameter).Value = CType(PARAM3.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(2),IDataParameter).Value = System.DBNull.Value
            End If
            If (PARAM4.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(3),IDataParameter).Value = CType(PARAM4.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(3),IDataParameter).Value = System.DBNull.Value
            End If
            If (PARAM5.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(4),IDataParameter).Value = CType(PARAM5.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(4),IDataParameter).Value = System.DBNull.Value
            End If
            If (PARAM6.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(5),IDataParameter).Value = CType(PARAM6.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(5),IDataParameter).Value = System.DBNull.Value
            End If
            If (PARAM7 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(6),IDataParameter).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(6),IDataParameter).Value = CType(PARAM7,String)
            End If
            If (PARAM8.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(7),IDataParameter).Value = CType(PARAM8.Value,Integer)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(7),IDataParameter).Value = System.DBNull.Value
            End If
            If (PARAM9.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(8),IDataParameter).Value = CType(PARAM9.Value,Integer)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(8),IDataParameter).Value = System.DBNull.Value
            End If
            If (PARAM10 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(9),IDataParameter).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(9),IDataParameter).Value = CType(PARAM10,String)
            End If
            If (PARAM11 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(10),IDataParameter).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(10),IDataParameter).Value = CType(PARAM11,String)
            End If
            If (PARAM13.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(11),IDataParameter).Value = CType(PARAM13.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(11),IDataParameter).Value = System.DBNull.Value
            End If
            If (PARAM14.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(12),IDataParameter).Value = CType(PARAM14.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(12),IDataParameter).Value = System.DBNull.Value
            End If
            If (PARAM15 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(13),IDataParameter).Value = System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(13),IDataParameter).Value = CType(PARAM15,String)
            End If
            If (param16.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(14),IDataParameter).Value = CType(param16.Value,Integer)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(14),IDataParameter).Value = System.DBNull.Value
            End If
            ' Original_Id is a plain Integer, not a Nullable, so the WHERE clause always receives
            ' a value.
            CType(Me.Adapter.UpdateCommand.Parameters(15),IDataParameter).Value = CType(Original_Id,Integer)
            ' Opens the connection only if needed and closes it in Finally only if it was opened
            ' here, as in Delete and Insert. The return value is the affected-row count that the
            ' database reports for the update.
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
