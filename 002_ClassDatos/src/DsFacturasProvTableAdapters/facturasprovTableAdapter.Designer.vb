Option Strict Off
Option Explicit On

Namespace DsFacturasProvTableAdapters
    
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
    Public Class facturasprovTableAdapter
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
            tableMapping.DataSetTable = "facturasprov"
            tableMapping.ColumnMappings.Add("Id", "Id")
            tableMapping.ColumnMappings.Add("FacNum", "FacNum")
            tableMapping.ColumnMappings.Add("FacPrv", "FacPrv")
            tableMapping.ColumnMappings.Add("FacDat", "FacDat")
            tableMapping.ColumnMappings.Add("FacIva", "FacIva")
            tableMapping.ColumnMappings.Add("FacEst", "FacEst")
            tableMapping.ColumnMappings.Add("FacSer", "FacSer")
            tableMapping.ColumnMappings.Add("FacRet", "FacRet")
            tableMapping.ColumnMappings.Add("FacAno", "FacAno")
            tableMapping.ColumnMappings.Add("FacObs", "FacObs")
            tableMapping.ColumnMappings.Add("FacBas", "FacBas")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.CoreLab.MySql.MySqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM facturasprov" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE  (FacNum = :Original_FacNum) AND (FacAno = :Orig"& _ 
                "inal_FacAno)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.CoreLab.MySql.MySqlParameter = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_FacNum"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "FacNum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_FacAno"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "FacAno"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.CoreLab.MySql.MySqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO facturasprov"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               (FacNum, FacPrv, FacDat, FacIva, FacEst, FacSer, FacRet, FacAno,"& _ 
                " FacObs, FacBas)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"VALUES  (:FacNum, :FacPrv, :FacDat, :FacIva, :FacEst, :FacSe"& _ 
                "r, :FacRet, :FacAno, :FacObs, :FacBas)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacNum"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "FacNum"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacPrv"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "FacPrv"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacDat"
            param.DbType = Global.System.Data.DbType.[Date]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Date]
            param.IsNullable = true
            param.SourceColumn = "FacDat"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacIva"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Decimal]
            param.IsNullable = true
            param.SourceColumn = "FacIva"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacEst"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "FacEst"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacSer"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "FacSer"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacRet"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Decimal]
            param.IsNullable = true
            param.SourceColumn = "FacRet"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacAno"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "FacAno"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacObs"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.MediumText
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "FacObs"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacBas"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Decimal]
            param.IsNullable = true
            param.SourceColumn = "FacBas"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.CoreLab.MySql.MySqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE facturasprov"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET        FacPrv = :FacPrv, FacDat = :FacDat, FacIva = :FacIva, Fac"& _ 
                "Est = :FacEst, FacSer = :FacSer, FacRet = :FacRet, FacObs = :FacObs, FacBas = :F"& _ 
                "acBas"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (FacNum = :Original_FacNum) AND (FacAno = :Original_FacAno)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacPrv"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "FacPrv"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacDat"
            param.DbType = Global.System.Data.DbType.[Date]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Date]
            param.IsNullable = true
            param.SourceColumn = "FacDat"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacIva"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Decimal]
            param.IsNullable = true
            param.SourceColumn = "FacIva"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacEst"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "FacEst"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacSer"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "FacSer"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacRet"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Decimal]
            param.IsNullable = true
            param.SourceColumn = "FacRet"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacObs"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.MediumText
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "FacObs"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "FacBas"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.[Decimal]
            param.IsNullable = true
            param.SourceColumn = "FacBas"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_FacNum"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "FacNum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_FacAno"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "FacAno"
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
            Me._commandCollection(0).CommandText = "SELECT  Id, FacNum, FacPrv, FacDat, FacIva, FacEst, FacSer, FacRet, FacAno, FacOb"& _ 
                "s, FacBas"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     facturasprov"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsFacturasProv.facturasprovDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsFacturasProv.facturasprovDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsFacturasProv.facturasprovDataTable = New DsFacturasProv.facturasprovDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsFacturasProv.facturasprovDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsFacturasProv) As Integer
            Return Me.Adapter.Update(dataSet, "facturasprov")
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
        Public Overloads Overridable Function Delete(ByVal Original_FacNum As String, ByVal Original_FacAno As String) As Integer
            If (Original_FacNum Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FacNum")
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_FacNum,String)
            End If
            If (Original_FacAno Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_FacAno,String)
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
        Public Overloads Overridable Function Insert(ByVal FacNum As String, ByVal FacPrv As String, ByVal FacDat As Global.System.Nullable(Of Date), ByVal FacIva As Global.System.Nullable(Of Decimal), ByVal FacEst As String, ByVal FacSer As String, ByVal FacRet As Global.System.Nullable(Of Decimal), ByVal FacAno As String, ByVal FacObs As String, ByVal FacBas As Global.System.Nullable(Of Decimal)) As Integer
            If (FacNum Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FacNum")
            Else
                CType(Me.Adapter.InsertCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = CType(FacNum,String)
            End If
            If (FacPrv Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = CType(FacPrv,String)
            End If
            If (FacDat.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(2),Global.CoreLab.MySql.MySqlParameter).Value = CType(FacDat.Value,Date)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(2),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (FacIva.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(3),Global.CoreLab.MySql.MySqlParameter).Value = CType(FacIva.Value,Decimal)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(3),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (FacEst Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(4),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(4),Global.CoreLab.MySql.MySqlParameter).Value = CType(FacEst,String)
            End If
            If (FacSer Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(5),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(5),Global.CoreLab.MySql.MySqlParameter).Value = CType(FacSer,String)
            End If
            If (FacRet.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(6),Global.CoreLab.MySql.MySqlParameter).Value = CType(FacRet.Value,Decimal)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(6),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (FacAno Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(7),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(7),Global.CoreLab.MySql.MySqlParameter).Value = CType(FacAno,String)
            End If
            If (FacObs Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(8),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(8),Global.CoreLab.MySql.MySqlParameter).Value = CType(FacObs,String)
            End If
            If (FacBas.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(9),Global.CoreLab.MySql.MySqlParameter).Value = CType(FacBas.Value,Decimal)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(9),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Update(ByVal FacPrv As String, ByVal FacDat As Global.System.Nullable(Of Date), ByVal FacIva As Global.System.Nullable(Of Decimal), ByVal FacEst As String, ByVal FacSer As String, ByVal FacRet As Global.System.Nullable(Of Decimal), ByVal FacObs As String, ByVal FacBas As Global.System.Nullable(Of Decimal), ByVal Original_FacNum As String, ByVal Original_FacAno As String) As Integer
            If (FacPrv Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = CType(FacPrv,String)
            End If
            If (FacDat.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = CType(FacDat.Value,Date)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (FacIva.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(2),Global.CoreLab.MySql.MySqlParameter).Value = CType(FacIva.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(2),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (FacEst Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(3),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(3),Global.CoreLab.MySql.MySqlParameter).Value = CType(FacEst,String)
            End If
            If (FacSer Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(4),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(4),Global.CoreLab.MySql.MySqlParameter).Value = CType(FacSer,String)
            End If
            If (FacRet.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(5),Global.CoreLab.MySql.MySqlParameter).Value = CType(FacRet.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(5),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (FacObs Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(6),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(6),Global.CoreLab.MySql.MySqlParameter).Value = CType(FacObs,String)
            End If
            If (FacBas.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(7),Global.CoreLab.MySql.MySqlParameter).Value = CType(FacBas.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(7),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_FacNum Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FacNum")
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(8),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_FacNum,String)
            End If
            If (Original_FacAno Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(9),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(9),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_FacAno,String)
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
