Namespace DsProductosFamiliaNewTableAdapters
    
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
    Public Class productosTableAdapter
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
            Me._adapter = New Global.CoreLab.MySql.MySqlDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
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
            tableMapping.ColumnMappings.Add("OrdPro", "OrdPro")
            tableMapping.ColumnMappings.Add("PreMed", "PreMed")
            tableMapping.ColumnMappings.Add("PreRac", "PreRac")
            tableMapping.ColumnMappings.Add("deftck", "deftck")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.CoreLab.MySql.MySqlCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM productos"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (Id = :Original_Id)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.CoreLab.MySql.MySqlParameter = New Global.CoreLab.MySql.MySqlParameter
            param.ParameterName = "Original_Id"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "Id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.CoreLab.MySql.MySqlCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `tpvman`.`productos` (`CodPro`, `DesPro`, `PreCom`, `PrePro`, `BenPro`"& _ 
                ", `StoPro`, `FamPro`, `DtoPro`, `IvaPro`, `ImgPro`, `BarPro`, `OrdPro`, `PreMed`"& _ 
                ", `PreRac`, `deftck`, `ProNum`, `RefPro`) VALUES (:CodPro, :DesPro, :PreCom, :Pr"& _ 
                "ePro, :BenPro, :StoPro, :FamPro, :DtoPro, :IvaPro, :ImgPro, :BarPro, :OrdPro, :P"& _ 
                "reMed, :PreRac, :deftck, :ProNum, :RefPro)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.CoreLab.MySql.MySqlParameter
            param.ParameterName = "CodPro"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CodPro"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter
            param.ParameterName = "DesPro"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = true
            param.SourceColumn = "DesPro"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter
            param.ParameterName = "PreCom"
            param.DbType = Global.System.Data.DbType.Double
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Double
            param.IsNullable = true
            param.SourceColumn = "PreCom"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter
            param.ParameterName = "PrePro"
            param.DbType = Global.System.Data.DbType.Double
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Double
            param.IsNullable = true
            param.SourceColumn = "PrePro"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter
            param.ParameterName = "BenPro"
            param.DbType = Global.System.Data.DbType.Double
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Double
            param.IsNullable = true
            param.SourceColumn = "BenPro"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter
            param.ParameterName = "StoPro"
            param.DbType = Global.System.Data.DbType.Double
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Double
            param.IsNullable = true
            param.SourceColumn = "StoPro"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter
            param.ParameterName = "FamPro"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = true
            param.SourceColumn = "FamPro"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter
            param.ParameterName = "DtoPro"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "DtoPro"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter
            param.ParameterName = "IvaPro"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "IvaPro"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter
            param.ParameterName = "ImgPro"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = true
            param.SourceColumn = "ImgPro"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter
            param.ParameterName = "BarPro"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = true
            param.SourceColumn = "BarPro"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter
            param.ParameterName = "OrdPro"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "OrdPro"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter
            param.ParameterName = "PreMed"
            param.DbType = Global.System.Data.DbType.Double
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Double
            param.IsNullable = true
            param.SourceColumn = "PreMed"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter
            param.ParameterName = "PreRac"
            param.DbType = Global.System.Data.DbType.Double
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Double
            param.IsNullable = true
            param.SourceColumn = "PreRac"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter
            param.ParameterName = "deftck"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = true
            param.SourceColumn = "deftck"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter
            param.ParameterName = "ProNum"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = true
            param.SourceColumn = "ProNum"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter
            param.ParameterName = "RefPro"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.IsNullable = true
            param.SourceColumn = "RefPro"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.CoreLab.MySql.MySqlCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE productos"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET        CodPro = :PARAM1, DesPro = :PARAM2, PreCom = :PARAM3, PrePro ="& _ 
                " :PARAM4, BenPro = :PARAM5, StoPro = :PARAM6, FamPro = :PARAM7, DtoPro = :PARAM8"& _ 
                ", IvaPro = :PARAM9, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               ImgPro = :PARAM10, BarPro = :PARAM11, PreMed = :PARAM13, PreRac = :PARAM14,"& _ 
                " deftck = :PARAM15, OrdPro = :param16"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (Id = :Original_Id)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM1"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CodPro"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM2"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "DesPro"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM3"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Double
            param.IsNullable = true
            param.SourceColumn = "PreCom"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM4"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Double
            param.IsNullable = true
            param.SourceColumn = "PrePro"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM5"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Double
            param.IsNullable = true
            param.SourceColumn = "BenPro"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM6"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Double
            param.IsNullable = true
            param.SourceColumn = "StoPro"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM7"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "FamPro"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM8"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "DtoPro"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM9"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "IvaPro"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM10"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "ImgPro"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM11"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "BarPro"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM13"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Double
            param.IsNullable = true
            param.SourceColumn = "PreMed"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM14"
            param.DbType = Global.System.Data.DbType.[Decimal]
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Double
            param.IsNullable = true
            param.SourceColumn = "PreRac"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter
            param.ParameterName = "PARAM15"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "deftck"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter
            param.ParameterName = "param16"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "OrdPro"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter
            param.ParameterName = "Original_Id"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "Id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.CoreLab.MySql.MySqlConnection
            Me._connection.ConnectionString = My.MySettings.Default.alviliaConnectionString1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.CoreLab.MySql.MySqlCommand(0) {}
            Me._commandCollection(0) = New Global.CoreLab.MySql.MySqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT  Id, CodPro, DesPro, PreCom, PrePro, BenPro, StoPro, FamPro, DtoPro, IvaPro"& _ 
                ", ImgPro, BarPro, PreMed, PreRac, deftck, OrdPro"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     product"& _ 
                "os"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  ((FamPro = :PARAM1) OR (:PARAM1 = '-0')) AND (CodPro >= :param2)"& _ 
                " AND (DesPro IS NOT NULL)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY OrdPro"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Dim param1 As Global.CoreLab.MySql.MySqlParameter = New Global.CoreLab.MySql.MySqlParameter
            param1.ParameterName = "PARAM1"
            param1.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param1.Size = 1024
            param1.IsNullable = true
            param1.SourceColumn = "FamPro"
            Me._commandCollection(0).Parameters.Add(param1)
            Dim param2 As Global.CoreLab.MySql.MySqlParameter = New Global.CoreLab.MySql.MySqlParameter
            param2.ParameterName = "param2"
            param2.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param2.Size = 1024
            param2.IsNullable = true
            param2.SourceColumn = "CodPro"
            Me._commandCollection(0).Parameters.Add(param2)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsProductosFamiliaNew.productosDataTable, ByVal PARAM1 As String, ByVal param2 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (PARAM1 Is Nothing) Then
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM1,String)
            End If
            If (param2 Is Nothing) Then
                CType(Me.Adapter.SelectCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.SelectCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = CType(param2,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal PARAM1 As String, ByVal param2 As String) As DsProductosFamiliaNew.productosDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (PARAM1 Is Nothing) Then
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM1,String)
            End If
            If (param2 Is Nothing) Then
                CType(Me.Adapter.SelectCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.SelectCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = CType(param2,String)
            End If
            Dim dataTable As DsProductosFamiliaNew.productosDataTable = New DsProductosFamiliaNew.productosDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsProductosFamiliaNew.productosDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsProductosFamiliaNew) As Integer
            Return Me.Adapter.Update(dataSet, "productos")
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
        Public Overloads Overridable Function Delete(ByVal Original_Id As Integer) As Integer
            CType(Me.Adapter.DeleteCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_Id,Integer)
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
        Public Overloads Overridable Function Insert(ByVal CodPro As String, ByVal DesPro As String, ByVal PreCom As Global.System.Nullable(Of Double), ByVal PrePro As Global.System.Nullable(Of Double), ByVal BenPro As Global.System.Nullable(Of Double), ByVal StoPro As Global.System.Nullable(Of Double), ByVal FamPro As String, ByVal DtoPro As Global.System.Nullable(Of Integer), ByVal IvaPro As Global.System.Nullable(Of Integer), ByVal ImgPro As String, ByVal BarPro As String, ByVal OrdPro As Global.System.Nullable(Of Integer), ByVal PreMed As Global.System.Nullable(Of Double), ByVal PreRac As Global.System.Nullable(Of Double), ByVal deftck As String, ByVal ProNum As String, ByVal RefPro As String) As Integer
            If (CodPro Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = CType(CodPro,String)
            End If
            If (DesPro Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = CType(DesPro,String)
            End If
            If (PreCom.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(2),Global.CoreLab.MySql.MySqlParameter).Value = CType(PreCom.Value,Double)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(2),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (PrePro.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(3),Global.CoreLab.MySql.MySqlParameter).Value = CType(PrePro.Value,Double)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(3),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (BenPro.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(4),Global.CoreLab.MySql.MySqlParameter).Value = CType(BenPro.Value,Double)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(4),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (StoPro.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(5),Global.CoreLab.MySql.MySqlParameter).Value = CType(StoPro.Value,Double)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(5),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (FamPro Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(6),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(6),Global.CoreLab.MySql.MySqlParameter).Value = CType(FamPro,String)
            End If
            If (DtoPro.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(7),Global.CoreLab.MySql.MySqlParameter).Value = CType(DtoPro.Value,Integer)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(7),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (IvaPro.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(8),Global.CoreLab.MySql.MySqlParameter).Value = CType(IvaPro.Value,Integer)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(8),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (ImgPro Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(9),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(9),Global.CoreLab.MySql.MySqlParameter).Value = CType(ImgPro,String)
            End If
            If (BarPro Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(10),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(10),Global.CoreLab.MySql.MySqlParameter).Value = CType(BarPro,String)
            End If
            If (OrdPro.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(11),Global.CoreLab.MySql.MySqlParameter).Value = CType(OrdPro.Value,Integer)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(11),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (PreMed.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(12),Global.CoreLab.MySql.MySqlParameter).Value = CType(PreMed.Value,Double)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(12),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (PreRac.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(13),Global.CoreLab.MySql.MySqlParameter).Value = CType(PreRac.Value,Double)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(13),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (deftck Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(14),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(14),Global.CoreLab.MySql.MySqlParameter).Value = CType(deftck,String)
            End If
            If (ProNum Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(15),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(15),Global.CoreLab.MySql.MySqlParameter).Value = CType(ProNum,String)
            End If
            If (RefPro Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(16),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(16),Global.CoreLab.MySql.MySqlParameter).Value = CType(RefPro,String)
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
        Public Overloads Overridable Function Update(ByVal PARAM1 As String, ByVal PARAM2 As String, ByVal PARAM3 As Global.System.Nullable(Of Decimal), ByVal PARAM4 As Global.System.Nullable(Of Decimal), ByVal PARAM5 As Global.System.Nullable(Of Decimal), ByVal PARAM6 As Global.System.Nullable(Of Decimal), ByVal PARAM7 As String, ByVal PARAM8 As Global.System.Nullable(Of Integer), ByVal PARAM9 As Global.System.Nullable(Of Integer), ByVal PARAM10 As String, ByVal PARAM11 As String, ByVal PARAM13 As Global.System.Nullable(Of Decimal), ByVal PARAM14 As Global.System.Nullable(Of Decimal), ByVal PARAM15 As String, ByVal param16 As Global.System.Nullable(Of Integer), ByVal Original_Id As Integer) As Integer
            If (PARAM1 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM1,String)
            End If
            If (PARAM2 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM2,String)
            End If
            If (PARAM3.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(2),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM3.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(2),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (PARAM4.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(3),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM4.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(3),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (PARAM5.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(4),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM5.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(4),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (PARAM6.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(5),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM6.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(5),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (PARAM7 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(6),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(6),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM7,String)
            End If
            If (PARAM8.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(7),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM8.Value,Integer)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(7),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (PARAM9.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(8),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM9.Value,Integer)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(8),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (PARAM10 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(9),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(9),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM10,String)
            End If
            If (PARAM11 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(10),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(10),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM11,String)
            End If
            If (PARAM13.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(11),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM13.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(11),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (PARAM14.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(12),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM14.Value,Decimal)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(12),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            If (PARAM15 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(13),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(13),Global.CoreLab.MySql.MySqlParameter).Value = CType(PARAM15,String)
            End If
            If (param16.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(14),Global.CoreLab.MySql.MySqlParameter).Value = CType(param16.Value,Integer)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(14),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            End If
            CType(Me.Adapter.UpdateCommand.Parameters(15),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_Id,Integer)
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
