Namespace DsCajasTableAdapters
    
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
    Public Class cajasTableAdapter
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
            tableMapping.DataSetTable = "cajas"
            tableMapping.ColumnMappings.Add("Id", "Id")
            tableMapping.ColumnMappings.Add("CajNum", "CajNum")
            tableMapping.ColumnMappings.Add("CajDat", "CajDat")
            tableMapping.ColumnMappings.Add("CajCer", "CajCer")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.CoreLab.MySql.MySqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `tpvman`.`cajas` WHERE ((`Id` = :Original_Id) AND ((:IsNull_CajNum ="& _ 
                " 1 AND `CajNum` IS NULL) OR (`CajNum` = :Original_CajNum)) AND ((:IsNull_CajDat "& _ 
                "= 1 AND `CajDat` IS NULL) OR (`CajDat` = :Original_CajDat)) AND ((:IsNull_CajCer"& _ 
                " = 1 AND `CajCer` IS NULL) OR (`CajCer` = :Original_CajCer)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.CoreLab.MySql.MySqlParameter = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_Id"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "Id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_CajNum"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "CajNum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_CajNum"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "CajNum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_CajDat"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "CajDat"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_CajDat"
            param.DbType = Global.System.Data.DbType.[Date]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Date]
            param.IsNullable = true
            param.SourceColumn = "CajDat"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_CajCer"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "CajCer"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_CajCer"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "CajCer"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.CoreLab.MySql.MySqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `tpvman`.`cajas` (`CajNum`, `CajDat`, `CajCer`) VALUES (:CajNum, :Caj"& _ 
                "Dat, :CajCer)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "CajNum"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "CajNum"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "CajDat"
            param.DbType = Global.System.Data.DbType.[Date]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Date]
            param.IsNullable = true
            param.SourceColumn = "CajDat"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "CajCer"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "CajCer"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.CoreLab.MySql.MySqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE `tpvman`.`cajas` SET `CajNum` = :CajNum, `CajDat` = :CajDat, `CajCer` = :C"& _ 
                "ajCer WHERE ((`Id` = :Original_Id) AND ((:IsNull_CajNum = 1 AND `CajNum` IS NUL"& _ 
                "L) OR (`CajNum` = :Original_CajNum)) AND ((:IsNull_CajDat = 1 AND `CajDat` IS NU"& _ 
                "LL) OR (`CajDat` = :Original_CajDat)) AND ((:IsNull_CajCer = 1 AND `CajCer` IS N"& _ 
                "ULL) OR (`CajCer` = :Original_CajCer)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "CajNum"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "CajNum"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "CajDat"
            param.DbType = Global.System.Data.DbType.[Date]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Date]
            param.IsNullable = true
            param.SourceColumn = "CajDat"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "CajCer"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "CajCer"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_Id"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "Id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_CajNum"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "CajNum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_CajNum"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "CajNum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_CajDat"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "CajDat"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_CajDat"
            param.DbType = Global.System.Data.DbType.[Date]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Date]
            param.IsNullable = true
            param.SourceColumn = "CajDat"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_CajCer"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "CajCer"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_CajCer"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "CajCer"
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
            Me._commandCollection(0).CommandText = "SELECT Id, CajNum, CajDat, CajCer FROM tpvman.cajas"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsCajas.cajasDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsCajas.cajasDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsCajas.cajasDataTable = New DsCajas.cajasDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsCajas.cajasDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsCajas) As Integer
            Return Me.Adapter.Update(dataSet, "cajas")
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
        Public Overloads Overridable Function Delete(ByVal Original_Id As Integer, ByVal Original_CajNum As Global.System.Nullable(Of Integer), ByVal Original_CajDat As Global.System.Nullable(Of Date), ByVal Original_CajCer As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Id,Integer)
            If (Original_CajNum.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_CajNum.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Original_CajDat.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_CajDat.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Original_CajCer.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_CajCer.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Insert(ByVal CajNum As Global.System.Nullable(Of Integer), ByVal CajDat As Global.System.Nullable(Of Date), ByVal CajCer As Global.System.Nullable(Of Integer)) As Integer
            If (CajNum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(CajNum.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (CajDat.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(CajDat.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (CajCer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(CajCer.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Update(ByVal CajNum As Global.System.Nullable(Of Integer), ByVal CajDat As Global.System.Nullable(Of Date), ByVal CajCer As Global.System.Nullable(Of Integer), ByVal Original_Id As Integer, ByVal Original_CajNum As Global.System.Nullable(Of Integer), ByVal Original_CajDat As Global.System.Nullable(Of Date), ByVal Original_CajCer As Global.System.Nullable(Of Integer)) As Integer
            If (CajNum.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(CajNum.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (CajDat.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(CajDat.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (CajCer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(CajCer.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Original_Id,Integer)
            If (Original_CajNum.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Original_CajNum.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Original_CajDat.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Original_CajDat.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Original_CajCer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_CajCer.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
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
