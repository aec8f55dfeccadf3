Namespace DsEmpresaTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True), _
     Global.System.ComponentModel.DataObjectAttribute(True), _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesig" & _
        "ner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class empresaTableAdapter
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
            tableMapping.DataSetTable = "empresa"
            tableMapping.ColumnMappings.Add("Id", "Id")
            tableMapping.ColumnMappings.Add("Nombre", "Nombre")
            tableMapping.ColumnMappings.Add("Direccion", "Direccion")
            tableMapping.ColumnMappings.Add("Localidad", "Localidad")
            tableMapping.ColumnMappings.Add("Cod Postal", "Cod Postal")
            tableMapping.ColumnMappings.Add("Provincia", "Provincia")
            tableMapping.ColumnMappings.Add("CIF", "CIF")
            tableMapping.ColumnMappings.Add("Telefono", "Telefono")
            tableMapping.ColumnMappings.Add("Fax", "Fax")
            tableMapping.ColumnMappings.Add("Logo", "Logo")
            tableMapping.ColumnMappings.Add("Imagen", "Imagen")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.CoreLab.MySql.MySqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM empresa" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE  (Id = :Original_Id)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param1 As Global.CoreLab.MySql.MySqlParameter = New Global.CoreLab.MySql.MySqlParameter()
            param1.ParameterName = "Original_Id"
            param1.DbType = System.Data.DbType.Int32
            param1.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param1.IsNullable = True
            param1.SourceColumn = "Id"
            param1.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param1)
            Me._adapter.InsertCommand = New Global.CoreLab.MySql.MySqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO empresa" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "               (Nombre, Direc" & _
                "cion, Localidad, `Cod Postal`, Provincia, CIF, Telefono, Fax, Logo, Imagen)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "VALUES  (:Nombre, :" & _
                "Direccion, :Localidad, :Cod_Postal, :Provincia, :CIF, :Telefono, :Fax, :Logo, :Im" & _
                "agen)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param2 As Global.CoreLab.MySql.MySqlParameter = New Global.CoreLab.MySql.MySqlParameter()
            param2.ParameterName = "Nombre"
            param2.MySqlType = Global.CoreLab.MySql.MySqlType.LongVarChar
            param2.Size = 1024
            param2.IsNullable = True
            param2.SourceColumn = "Nombre"
            Me._adapter.InsertCommand.Parameters.Add(param2)
            Dim param3 As Global.CoreLab.MySql.MySqlParameter = New Global.CoreLab.MySql.MySqlParameter()
            param3.ParameterName = "Direccion"
            param3.MySqlType = Global.CoreLab.MySql.MySqlType.LongVarChar
            param3.Size = 1024
            param3.IsNullable = True
            param3.SourceColumn = "Direccion"
            Me._adapter.InsertCommand.Parameters.Add(param3)
            Dim param4 As Global.CoreLab.MySql.MySqlParameter = New Global.CoreLab.MySql.MySqlParameter()
            param4.ParameterName = "Localidad"
            param4.MySqlType = Global.CoreLab.MySql.MySqlType.LongVarChar
            param4.Size = 1024
            param4.IsNullable = True
            param4.SourceColumn = "Localidad"
            Me._adapter.InsertCommand.Parameters.Add(param4)
            Dim param5 As Global.CoreLab.MySql.MySqlParameter = New Global.CoreLab.MySql.MySqlParameter()
            param5.ParameterName = "Cod_Postal"
            param5.MySqlType = Global.CoreLab.MySql.MySqlType.LongVarChar
            param5.Size = 1024
            param5.IsNullable = True
            param5.SourceColumn = "Cod Postal"
            Me._adapter.InsertCommand.Parameters.Add(param5)
            Dim param6 As Global.CoreLab.MySql.MySqlParameter = New Global.CoreLab.MySql.MySqlParameter()
            param6.ParameterName = "Provincia"
            param6.MySqlType = Global.CoreLab.MySql.MySqlType.LongVarChar
            param6.Size = 1024
            param6.IsNullable = True
            param6.SourceColumn = "Provincia"
            Me._adapter.InsertCommand.Parameters.Add(param6)
            Dim param7 As Global.CoreLab.MySql.MySqlParameter = New Global.CoreLab.MySql.MySqlParameter()
            param7.ParameterName = "CIF"
            param7.MySqlType = Global.CoreLab.MySql.MySqlType.LongVarChar
            param7.Size = 1024
            param7.IsNullable = True
            param7.SourceColumn = "CIF"
            Me._adapter.InsertCommand.Parameters.Add(param7)
            Dim param8 As Global.CoreLab.MySql.MySqlParameter = New Global.CoreLab.MySql.MySqlParameter()
            param8.ParameterName = "Telefono"
            param8.MySqlType = Global.CoreLab.MySql.MySqlType.LongVarChar
            param8.Size = 1024
            param8.IsNullable = True
            param8.SourceColumn = "Telefono"
            Me._adapter.InsertCommand.Parameters.Add(param8)
            Dim param9 As Global.CoreLab.MySql.MySqlParameter = New Global.CoreLab.MySql.MySqlParameter()
            param9.ParameterName = "Fax"
            param9.MySqlType = Global.CoreLab.MySql.MySqlType.LongVarChar
            param9.Size = 1024
            param9.IsNullable = True
            param9.SourceColumn = "Fax"
            Me._adapter.InsertCommand.Parameters.Add(param9)
            Dim param10 As Global.CoreLab.MySql.MySqlParameter = New Global.CoreLab.MySql.MySqlParameter()
            param10.ParameterName = "Logo"
            param10.MySqlType = Global.CoreLab.MySql.MySqlType.LongVarChar
            param10.Size = 1024
            param10.IsNullable = True
            param10.SourceColumn = "Logo"
            Me._adapter.InsertCommand.Parameters.Add(param10)
            Dim param11 As Global.CoreLab.MySql.MySqlParameter = New Global.CoreLab.MySql.MySqlParameter()
            param11.ParameterName = "Imagen"
            param11.DbType = System.Data.DbType.[Binary]
            param11.MySqlType = Global.CoreLab.MySql.MySqlType.Blob
            param11.Size = 1024
            param11.IsNullable = True
            param11.SourceColumn = "Imagen"
            Me._adapter.InsertCommand.Parameters.Add(param11)
            Me._adapter.UpdateCommand = New Global.CoreLab.MySql.MySqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE empresa" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SET        Nombre = :Nombre, Direc" & _
                "cion = :Direccion, Localidad = :Localidad, `Cod Postal` = :Cod_Postal, Provincia " & _
                "= :Provincia, CIF = :CIF, Telefono = :Telefono, Fax = :Fax, Logo = :Logo, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "               Ima" & _
                "gen = :Imagen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE  (Id = :Original_Id)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param12 As Global.CoreLab.MySql.MySqlParameter = New Global.CoreLab.MySql.MySqlParameter()
            param12.ParameterName = "Nombre"
            param12.MySqlType = Global.CoreLab.MySql.MySqlType.LongVarChar
            param12.Size = 1024
            param12.IsNullable = True
            param12.SourceColumn = "Nombre"
            Me._adapter.UpdateCommand.Parameters.Add(param12)
            Dim param13 As Global.CoreLab.MySql.MySqlParameter = New Global.CoreLab.MySql.MySqlParameter()
            param13.ParameterName = "Direccion"
            param13.MySqlType = Global.CoreLab.MySql.MySqlType.LongVarChar
            param13.Size = 1024
            param13.IsNullable = True
            param13.SourceColumn = "Direccion"
            Me._adapter.UpdateCommand.Parameters.Add(param13)
            Dim param14 As Global.CoreLab.MySql.MySqlParameter = New Global.CoreLab.MySql.MySqlParameter()
            param14.ParameterName = "Localidad"
            param14.MySqlType = Global.CoreLab.MySql.MySqlType.LongVarChar
            param14.Size = 1024
            param14.IsNullable = True
            param14.SourceColumn = "Localidad"
            Me._adapter.UpdateCommand.Parameters.Add(param14)
            Dim param15 As Global.CoreLab.MySql.MySqlParameter = New Global.CoreLab.MySql.MySqlParameter()
            param15.ParameterName = "Cod_Postal"
            param15.MySqlType = Global.CoreLab.MySql.MySqlType.LongVarChar
            param15.Size = 1024
            param15.IsNullable = True
            param15.SourceColumn = "Cod Postal"
            Me._adapter.UpdateCommand.Parameters.Add(param15)
            Dim param16 As Global.CoreLab.MySql.MySqlParameter = New Global.CoreLab.MySql.MySqlParameter()
            param16.ParameterName = "Provincia"
            param16.MySqlType = Global.CoreLab.MySql.MySqlType.LongVarChar
            param16.Size = 1024
            param16.IsNullable = True
            param16.SourceColumn = "Provincia"
            Me._adapter.UpdateCommand.Parameters.Add(param16)
            Dim param17 As Global.CoreLab.MySql.MySqlParameter = New Global.CoreLab.MySql.MySqlParameter()
            param17.ParameterName = "CIF"
            param17.MySqlType = Global.CoreLab.MySql.MySqlType.LongVarChar
            param17.Size = 1024
            param17.IsNullable = True
            param17.SourceColumn = "CIF"
            Me._adapter.UpdateCommand.Parameters.Add(param17)
            Dim param18 As Global.CoreLab.MySql.MySqlParameter = New Global.CoreLab.MySql.MySqlParameter()
            param18.ParameterName = "Telefono"
            param18.MySqlType = Global.CoreLab.MySql.MySqlType.LongVarChar
            param18.Size = 1024
            param18.IsNullable = True
            param18.SourceColumn = "Telefono"
            Me._adapter.UpdateCommand.Parameters.Add(param18)
            Dim param19 As Global.CoreLab.MySql.MySqlParameter = New Global.CoreLab.MySql.MySqlParameter()
            param19.ParameterName = "Fax"
            param19.MySqlType = Global.CoreLab.MySql.MySqlType.LongVarChar
            param19.Size = 1024
            param19.IsNullable = True
            param19.SourceColumn = "Fax"
            Me._adapter.UpdateCommand.Parameters.Add(param19)
            Dim param20 As Global.CoreLab.MySql.MySqlParameter = New Global.CoreLab.MySql.MySqlParameter()
            param20.ParameterName = "Logo"
            param20.MySqlType = Global.CoreLab.MySql.MySqlType.LongVarChar
            param20.Size = 1024
            param20.IsNullable = True
            param20.SourceColumn = "Logo"
            Me._adapter.UpdateCommand.Parameters.Add(param20)
            Dim param21 As Global.CoreLab.MySql.MySqlParameter = New Global.CoreLab.MySql.MySqlParameter()
            param21.ParameterName = "Imagen"
            param21.DbType = System.Data.DbType.[Binary]
            param21.MySqlType = Global.CoreLab.MySql.MySqlType.Blob
            param21.Size = 1024
            param21.IsNullable = True
            param21.SourceColumn = "Imagen"
            Me._adapter.UpdateCommand.Parameters.Add(param21)
            Dim param22 As Global.CoreLab.MySql.MySqlParameter = New Global.CoreLab.MySql.MySqlParameter()
            param22.ParameterName = "Original_Id"
            param22.DbType = System.Data.DbType.Int32
            param22.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param22.IsNullable = True
            param22.SourceColumn = "Id"
            param22.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param22)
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
            Me._commandCollection(0).CommandText = "SELECT  Id, Nombre, Direccion, Localidad, Provincia, `Cod Postal`, CIF, Telefono, F" & _
                "ax, Logo, Imagen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM     empresa"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsEmpresa.empresaDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsEmpresa.empresaDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsEmpresa.empresaDataTable = New DsEmpresa.empresaDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataTable As DsEmpresa.empresaDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataSet As DsEmpresa) As Integer
            Return Me.Adapter.Update(dataSet, "empresa")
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
            CType(Me.Adapter.DeleteCommand.Parameters(0), Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_Id, Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close()
                End If
            End Try
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, True)> _
        Public Overloads Overridable Function Insert(ByVal Nombre As String, ByVal Direccion As String, ByVal Localidad As String, ByVal Cod_Postal As String, ByVal Provincia As String, ByVal CIF As String, ByVal Telefono As String, ByVal Fax As String, ByVal Logo As String, ByVal Imagen() As Byte) As Integer
            If (Nombre Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(0), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(0), Global.CoreLab.MySql.MySqlParameter).Value = CType(Nombre, String)
            End If
            If (Direccion Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(1), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(1), Global.CoreLab.MySql.MySqlParameter).Value = CType(Direccion, String)
            End If
            If (Localidad Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(2), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(2), Global.CoreLab.MySql.MySqlParameter).Value = CType(Localidad, String)
            End If
            If (Cod_Postal Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(3), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(3), Global.CoreLab.MySql.MySqlParameter).Value = CType(Cod_Postal, String)
            End If
            If (Provincia Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(4), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(4), Global.CoreLab.MySql.MySqlParameter).Value = CType(Provincia, String)
            End If
            If (CIF Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(5), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(5), Global.CoreLab.MySql.MySqlParameter).Value = CType(CIF, String)
            End If
            If (Telefono Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(6), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(6), Global.CoreLab.MySql.MySqlParameter).Value = CType(Telefono, String)
            End If
            If (Fax Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(7), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(7), Global.CoreLab.MySql.MySqlParameter).Value = CType(Fax, String)
            End If
            If (Logo Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(8), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(8), Global.CoreLab.MySql.MySqlParameter).Value = CType(Logo, String)
            End If
            If (Imagen Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(9), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(9), Global.CoreLab.MySql.MySqlParameter).Value = CType(Imagen, Byte())
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close()
                End If
            End Try
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
        Public Overloads Overridable Function Update(ByVal Nombre As String, ByVal Direccion As String, ByVal Localidad As String, ByVal Cod_Postal As String, ByVal Provincia As String, ByVal CIF As String, ByVal Telefono As String, ByVal Fax As String, ByVal Logo As String, ByVal Imagen() As Byte, ByVal Original_Id As Integer) As Integer
            If (Nombre Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(0), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(0), Global.CoreLab.MySql.MySqlParameter).Value = CType(Nombre, String)
            End If
            If (Direccion Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(1), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(1), Global.CoreLab.MySql.MySqlParameter).Value = CType(Direccion, String)
            End If
            If (Localidad Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(2), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(2), Global.CoreLab.MySql.MySqlParameter).Value = CType(Localidad, String)
            End If
            If (Cod_Postal Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(3), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(3), Global.CoreLab.MySql.MySqlParameter).Value = CType(Cod_Postal, String)
            End If
            If (Provincia Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(4), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(4), Global.CoreLab.MySql.MySqlParameter).Value = CType(Provincia, String)
            End If
            If (CIF Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(5), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(5), Global.CoreLab.MySql.MySqlParameter).Value = CType(CIF, String)
            End If
            If (Telefono Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(6), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(6), Global.CoreLab.MySql.MySqlParameter).Value = CType(Telefono, String)
            End If
            If (Fax Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(7), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(7), Global.CoreLab.MySql.MySqlParameter).Value = CType(Fax, String)
            End If
            If (Logo Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(8), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(8), Global.CoreLab.MySql.MySqlParameter).Value = CType(Logo, String)
            End If
            If (Imagen Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(9), Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(9), Global.CoreLab.MySql.MySqlParameter).Value = CType(Imagen, Byte())
            End If
            CType(Me.Adapter.UpdateCommand.Parameters(10), Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_Id, Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close()
                End If
            End Try
        End Function
    End Class

End Namespace
