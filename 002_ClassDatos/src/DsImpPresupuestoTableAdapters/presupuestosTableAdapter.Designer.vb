Namespace DsImpPresupuestoTableAdapters
	
	'''<summary>
	'''Represents the connection and commands used to retrieve and save data.
	'''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class presupuestosTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As CoreLab.MySql.MySqlDataAdapter
        
        Private _connection As CoreLab.MySql.MySqlConnection
        
        Private _commandCollection() As CoreLab.MySql.MySqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As CoreLab.MySql.MySqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As CoreLab.MySql.MySqlCommand()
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
            Me._adapter = New CoreLab.MySql.MySqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "presupuestos"
            tableMapping.ColumnMappings.Add("NumPre", "NumPre")
            tableMapping.ColumnMappings.Add("DatPre", "DatPre")
            tableMapping.ColumnMappings.Add("ComPre", "ComPre")
            tableMapping.ColumnMappings.Add("CliPre", "CliPre")
            tableMapping.ColumnMappings.Add("IvaPre", "IvaPre")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New CoreLab.MySql.MySqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM presupuestos"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (:IsNu"& _ 
                "ll_DatPre = 1) AND (:IsNull_ComPre = 1) AND (NumPre = :Original_NumPre) AND (Dat"& _ 
                "Pre IS NULL) AND (ComPre IS NULL) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Space(15)&"(:IsNull_ComPre "& _ 
                "= 1) AND (NumPre = :Original_NumPre) AND (DatPre = :Original_DatPre) AND (ComPre "& _ 
                "IS NULL) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Space(15)&"(:IsNull_DatPre = 1) AND (NumPre = :Origin"& _ 
                "al_NumPre) AND (DatPre IS NULL) AND (ComPre = :Original_ComPre) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Space(15)&"(NumPr"& _ 
                "e = :Original_NumPre) AND (DatPre = :Original_DatPre) AND (ComPre = :Original_Co"& _ 
                "mPre)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param1 As CoreLab.MySql.MySqlParameter
            param1 = New CoreLab.MySql.MySqlParameter()
            param1.ParameterName = "IsNull_DatPre"
            param1.Size = 1024
            param1.IsNullable = true
            param1.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param1)
            param1 = New CoreLab.MySql.MySqlParameter()
            param1.ParameterName = "IsNull_ComPre"
            param1.Size = 1024
            param1.IsNullable = true
            param1.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param1)
            param1 = New CoreLab.MySql.MySqlParameter()
            param1.ParameterName = "Original_NumPre"
            param1.DbType = Global.System.Data.DbType.Int32
            param1.MySqlType = CType(CoreLab.MySql.MySqlType.Int32,CoreLab.MySql.MySqlType)
            param1.IsNullable = true
            param1.SourceColumn = "NumPre"
            param1.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param1)
            param1 = New CoreLab.MySql.MySqlParameter()
            param1.ParameterName = "Original_DatPre"
            param1.DbType = Global.System.Data.DbType.[Date]
            param1.MySqlType = CType(CoreLab.MySql.MySqlType.Date,CoreLab.MySql.MySqlType)
            param1.IsNullable = true
            param1.SourceColumn = "DatPre"
            param1.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param1)
            param1 = New CoreLab.MySql.MySqlParameter()
            param1.ParameterName = "Original_ComPre"
            param1.MySqlType = CType(CoreLab.MySql.MySqlType.VarChar,CoreLab.MySql.MySqlType)
            param1.Size = 1024
            param1.IsNullable = true
            param1.SourceColumn = "ComPre"
            param1.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param1)
            Me._adapter.InsertCommand = New CoreLab.MySql.MySqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO presupuestos"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Space(15)&"(NumPre, DatPre, ComPre)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"VALUES  ("& _ 
                ":NumPre, :DatPre, :ComPre)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param1 = New CoreLab.MySql.MySqlParameter()
            param1.ParameterName = "NumPre"
            param1.DbType = Global.System.Data.DbType.Int32
            param1.MySqlType = CType(CoreLab.MySql.MySqlType.Int32,CoreLab.MySql.MySqlType)
            param1.IsNullable = true
            param1.SourceColumn = "NumPre"
            Me._adapter.InsertCommand.Parameters.Add(param1)
            param1 = New CoreLab.MySql.MySqlParameter()
            param1.ParameterName = "DatPre"
            param1.DbType = Global.System.Data.DbType.[Date]
            param1.MySqlType = CType(CoreLab.MySql.MySqlType.Date,CoreLab.MySql.MySqlType)
            param1.IsNullable = true
            param1.SourceColumn = "DatPre"
            Me._adapter.InsertCommand.Parameters.Add(param1)
            param1 = New CoreLab.MySql.MySqlParameter()
            param1.ParameterName = "ComPre"
            param1.MySqlType = CType(CoreLab.MySql.MySqlType.VarChar,CoreLab.MySql.MySqlType)
            param1.Size = 1024
            param1.IsNullable = true
            param1.SourceColumn = "ComPre"
            Me._adapter.InsertCommand.Parameters.Add(param1)
            Me._adapter.UpdateCommand = New CoreLab.MySql.MySqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE    presupuestos"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET              NumPre = :NumPre, DatPre = :DatPre,"& _ 
                " ComPre = :ComPre"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (NumPre = :Original_NumPre)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param1 = New CoreLab.MySql.MySqlParameter()
            param1.ParameterName = "NumPre"
            param1.DbType = Global.System.Data.DbType.Int32
            param1.MySqlType = CType(CoreLab.MySql.MySqlType.Int32,CoreLab.MySql.MySqlType)
            param1.IsNullable = true
            param1.SourceColumn = "NumPre"
            Me._adapter.UpdateCommand.Parameters.Add(param1)
            param1 = New CoreLab.MySql.MySqlParameter()
            param1.ParameterName = "DatPre"
            param1.DbType = Global.System.Data.DbType.[Date]
            param1.MySqlType = CType(CoreLab.MySql.MySqlType.Date,CoreLab.MySql.MySqlType)
            param1.IsNullable = true
            param1.SourceColumn = "DatPre"
            Me._adapter.UpdateCommand.Parameters.Add(param1)
            param1 = New CoreLab.MySql.MySqlParameter()
            param1.ParameterName = "ComPre"
            param1.MySqlType = CType(CoreLab.MySql.MySqlType.VarChar,CoreLab.MySql.MySqlType)
            param1.Size = 1024
            param1.IsNullable = true
            param1.SourceColumn = "ComPre"
            Me._adapter.UpdateCommand.Parameters.Add(param1)
            param1 = New CoreLab.MySql.MySqlParameter()
            param1.ParameterName = "Original_NumPre"
            param1.DbType = Global.System.Data.DbType.Int32
            param1.MySqlType = CType(CoreLab.MySql.MySqlType.Int32,CoreLab.MySql.MySqlType)
            param1.IsNullable = true
            param1.SourceColumn = "NumPre"
            param1.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param1)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New CoreLab.MySql.MySqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.tpvninoConnectionString1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New CoreLab.MySql.MySqlCommand(0) {}
            Me._commandCollection(0) = New CoreLab.MySql.MySqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     NumPre, DatPre, ComPre, CliPre, IvaPre"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         presupue"& _ 
                "stos"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (NumPre = :PARAM1)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Dim param0 As CoreLab.MySql.MySqlParameter = New CoreLab.MySql.MySqlParameter()
            param0.ParameterName = "PARAM1"
            param0.DbType = Global.System.Data.DbType.Int32
            param0.MySqlType = CType(CoreLab.MySql.MySqlType.Int32,CoreLab.MySql.MySqlType)
            param0.IsNullable = true
            param0.SourceColumn = "NumPre"
            Me._commandCollection(0).Parameters.Add(param0)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsImpPresupuesto.presupuestosDataTable, ByVal PARAM1 As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            CType(Me.Adapter.SelectCommand.Parameters(0),CoreLab.Common.DbParameterBase).Value = CType(PARAM1,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal PARAM1 As Integer) As DsImpPresupuesto.presupuestosDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            CType(Me.Adapter.SelectCommand.Parameters(0),CoreLab.Common.DbParameterBase).Value = CType(PARAM1,Integer)
            Dim dataTable As DsImpPresupuesto.presupuestosDataTable = New DsImpPresupuesto.presupuestosDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsImpPresupuesto.presupuestosDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsImpPresupuesto) As Integer
            Return Me.Adapter.Update(dataSet, "presupuestos")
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
        Public Overloads Overridable Function Delete(ByVal IsNull_DatPre As String, ByVal IsNull_ComPre As String, ByVal Original_NumPre As Integer, ByVal Original_DatPre As Global.System.Nullable(Of Date), ByVal Original_ComPre As String) As Integer
            If (IsNull_DatPre Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IsNull_DatPre")
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(0),CoreLab.Common.DbParameterBase).Value = CType(IsNull_DatPre,String)
            End If
            If (IsNull_ComPre Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IsNull_ComPre")
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(1),CoreLab.Common.DbParameterBase).Value = CType(IsNull_ComPre,String)
            End If
            CType(Me.Adapter.DeleteCommand.Parameters(2),CoreLab.Common.DbParameterBase).Value = CType(Original_NumPre,Integer)
            If (Original_DatPre.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(3),CoreLab.Common.DbParameterBase).Value = CType(Original_DatPre.Value,Date)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(3),CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_ComPre Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(4),CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(4),CoreLab.Common.DbParameterBase).Value = CType(Original_ComPre,String)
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
        Public Overloads Overridable Function Insert(ByVal NumPre As Integer, ByVal DatPre As Global.System.Nullable(Of Date), ByVal ComPre As String) As Integer
            CType(Me.Adapter.InsertCommand.Parameters(0),CoreLab.Common.DbParameterBase).Value = CType(NumPre,Integer)
            If (DatPre.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(1),CoreLab.Common.DbParameterBase).Value = CType(DatPre.Value,Date)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(1),CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (ComPre Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(2),CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(2),CoreLab.Common.DbParameterBase).Value = CType(ComPre,String)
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
        Public Overloads Overridable Function Update(ByVal NumPre As Integer, ByVal DatPre As Global.System.Nullable(Of Date), ByVal ComPre As String, ByVal Original_NumPre As Integer) As Integer
            CType(Me.Adapter.UpdateCommand.Parameters(0),CoreLab.Common.DbParameterBase).Value = CType(NumPre,Integer)
            If (DatPre.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(1),CoreLab.Common.DbParameterBase).Value = CType(DatPre.Value,Date)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(1),CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (ComPre Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(2),CoreLab.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(2),CoreLab.Common.DbParameterBase).Value = CType(ComPre,String)
            End If
            CType(Me.Adapter.UpdateCommand.Parameters(3),CoreLab.Common.DbParameterBase).Value = CType(Original_NumPre,Integer)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal DatPre As Global.System.Nullable(Of Date), ByVal ComPre As String, ByVal Original_NumPre As Integer) As Integer
            Return Me.Update(Original_NumPre, DatPre, ComPre, Original_NumPre)
        End Function
    End Class
    
End Namespace
