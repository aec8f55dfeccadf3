Option Strict Off
Option Explicit On

Namespace DsImpPresupuestoTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class empresaTableAdapter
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
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM empresa"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (:IsNull_Nombre = 1 AND Nombre IS NULL OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               Nombre = :Original_Nombre) AND (:IsNull_Direccion = 1 AND "& _ 
                "Direccion IS NULL OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               Direccion = :Original_Direc"& _ 
                "cion) AND (:IsNull_Localidad = 1 AND Localidad IS NULL OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               Localidad = "& _ 
                ":Original_Localidad) AND (:IsNull_Cod_Postal = 1 AND `Cod Postal` IS NULL OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    "& _ 
                "           `Cod Postal` = :Original_Cod_Postal) AND (:IsNull_Provincia = 1 AND Provinc"& _ 
                "ia IS NULL OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               Provincia = :Original_Provincia) AND (:IsNull_CIF = 1 AND CIF IS NULL OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               CIF "& _ 
                "= :Original_CIF) AND (:IsNull_Telefono = 1 AND Telefono IS NULL OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               Te"& _ 
                "lefono = :Original_Telefono) AND (:IsNull_Fax = 1 AND Fax IS NULL OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               "& _ 
                "Fax = :Original_Fax) AND (:IsNull_Logo = 1 AND Logo IS NULL OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               Logo "& _ 
                "= :Original_Logo) AND (Id = :Original_Id)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.CoreLab.MySql.MySqlParameter = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_Nombre"
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Nombre"
            param.SourceColumnNullMapping = true
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_Nombre"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Nombre"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_Direccion"
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Direccion"
            param.SourceColumnNullMapping = true
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_Direccion"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Direccion"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_Localidad"
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Localidad"
            param.SourceColumnNullMapping = true
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_Localidad"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Localidad"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_Cod_Postal"
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Cod Postal"
            param.SourceColumnNullMapping = true
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_Cod_Postal"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Cod Postal"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_Provincia"
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Provincia"
            param.SourceColumnNullMapping = true
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_Provincia"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Provincia"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_CIF"
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CIF"
            param.SourceColumnNullMapping = true
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_CIF"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CIF"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_Telefono"
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Telefono"
            param.SourceColumnNullMapping = true
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_Telefono"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Telefono"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_Fax"
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Fax"
            param.SourceColumnNullMapping = true
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_Fax"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Fax"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_Logo"
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Logo"
            param.SourceColumnNullMapping = true
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_Logo"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Logo"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_Id"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "Id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.CoreLab.MySql.MySqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO empresa"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               (Nombre, Direccion, Localidad, `Cod Postal`, Provincia, CIF, T"& _ 
                "elefono, Fax, Logo, Imagen)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"VALUES  (:Nombre, :Direccio"& _ 
                "n, :Localidad, :Cod_Postal, :Provincia, :CIF, :Telefono, :Fax, :Logo, :Imagen)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Nombre"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Nombre"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Direccion"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Direccion"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Localidad"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Localidad"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Cod_Postal"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Cod Postal"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Provincia"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Provincia"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "CIF"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CIF"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Telefono"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Telefono"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Fax"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Fax"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Logo"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Logo"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Imagen"
            param.DbType = Global.System.Data.DbType.Binary
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Binary
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Imagen"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.CoreLab.MySql.MySqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE empresa"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET        Nombre = :Nombre, Direccion = :Direccion, Localidad ="& _ 
                " :Localidad, `Cod Postal` = :Cod_Postal, Provincia = :Provincia, CIF = :CIF, T"& _ 
                "elefono = :Telefono, Fax = :Fax, Logo = :Logo, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               Imagen "& _ 
                "= :Imagen"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (:IsNull_Nombre = 1 AND Nombre IS NULL OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"            "& _ 
                "   Nombre = :Original_Nombre) AND (:IsNull_Direccion = 1 AND Direccion IS NULL OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               Di"& _ 
                "reccion = :Original_Direccion) AND (:IsNull_Localidad = 1 AND Localidad IS NULL "& _ 
                "OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               Localidad = :Original_Localidad) AND (:IsNull_Co"& _ 
                "d_Postal = 1 AND `Cod Postal` IS NULL OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               `Cod Postal` = :Original_"& _ 
                "Cod_Postal) AND (:IsNull_Provincia = 1 AND Provincia IS NULL OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               Prov"& _ 
                "incia = :Original_Provincia) AND (:IsNull_CIF = 1 AND CIF IS NULL OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"           "& _ 
                "    CIF = :Original_CIF) AND (:IsNull_Telefono = 1 AND Telefono IS NULL OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"         "& _ 
                "      Telefono = :Original_Telefono) AND (:IsNull_Fax = 1 AND Fax IS NULL OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _ 
                "       Fax = :Original_Fax) AND (:IsNull_Logo = 1 AND Logo IS NULL OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"          "& _ 
                "     Logo = :Original_Logo) AND (Id = :Original_Id)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Nombre"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Nombre"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Direccion"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Direccion"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Localidad"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Localidad"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Cod_Postal"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Cod Postal"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Provincia"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Provincia"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "CIF"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CIF"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Telefono"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Telefono"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Fax"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Fax"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Logo"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Logo"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Imagen"
            param.DbType = Global.System.Data.DbType.Binary
            param.MySqlType = Global.CoreLab.MySql.MySqlType.Binary
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Imagen"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_Nombre"
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Nombre"
            param.SourceColumnNullMapping = true
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_Nombre"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Nombre"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_Direccion"
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Direccion"
            param.SourceColumnNullMapping = true
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_Direccion"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Direccion"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_Localidad"
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Localidad"
            param.SourceColumnNullMapping = true
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_Localidad"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Localidad"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_Cod_Postal"
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Cod Postal"
            param.SourceColumnNullMapping = true
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_Cod_Postal"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Cod Postal"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_Provincia"
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Provincia"
            param.SourceColumnNullMapping = true
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_Provincia"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Provincia"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_CIF"
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CIF"
            param.SourceColumnNullMapping = true
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_CIF"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "CIF"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_Telefono"
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Telefono"
            param.SourceColumnNullMapping = true
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_Telefono"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Telefono"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_Fax"
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Fax"
            param.SourceColumnNullMapping = true
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_Fax"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Fax"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "IsNull_Logo"
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Logo"
            param.SourceColumnNullMapping = true
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
            param.ParameterName = "Original_Logo"
            param.MySqlType = Global.CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Logo"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.CoreLab.MySql.MySqlParameter()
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
            Me._connection = New Global.CoreLab.MySql.MySqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.alviliaConnectionString1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.CoreLab.MySql.MySqlCommand(0) {}
            Me._commandCollection(0) = New Global.CoreLab.MySql.MySqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     Id, Nombre, Direccion, Localidad, `Cod Postal`, Provincia, CIF, Tele"& _ 
                "fono, Fax, Logo, Imagen"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         empresa"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsImpPresupuesto.empresaDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsImpPresupuesto.empresaDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsImpPresupuesto.empresaDataTable = New DsImpPresupuesto.empresaDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsImpPresupuesto.empresaDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsImpPresupuesto) As Integer
            Return Me.Adapter.Update(dataSet, "empresa")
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
        Public Overloads Overridable Function Delete(ByVal IsNull_Nombre As String, ByVal Original_Nombre As String, ByVal IsNull_Direccion As String, ByVal Original_Direccion As String, ByVal IsNull_Localidad As String, ByVal Original_Localidad As String, ByVal IsNull_Cod_Postal As String, ByVal Original_Cod_Postal As String, ByVal IsNull_Provincia As String, ByVal Original_Provincia As String, ByVal IsNull_CIF As String, ByVal Original_CIF As String, ByVal IsNull_Telefono As String, ByVal Original_Telefono As String, ByVal IsNull_Fax As String, ByVal Original_Fax As String, ByVal IsNull_Logo As String, ByVal Original_Logo As String, ByVal Original_Id As Integer) As Integer
            If (IsNull_Nombre Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IsNull_Nombre")
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = CType(IsNull_Nombre,String)
            End If
            If (Original_Nombre Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_Nombre,String)
            End If
            If (IsNull_Direccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IsNull_Direccion")
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(2),Global.CoreLab.MySql.MySqlParameter).Value = CType(IsNull_Direccion,String)
            End If
            If (Original_Direccion Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(3),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(3),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_Direccion,String)
            End If
            If (IsNull_Localidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IsNull_Localidad")
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(4),Global.CoreLab.MySql.MySqlParameter).Value = CType(IsNull_Localidad,String)
            End If
            If (Original_Localidad Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(5),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(5),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_Localidad,String)
            End If
            If (IsNull_Cod_Postal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IsNull_Cod_Postal")
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(6),Global.CoreLab.MySql.MySqlParameter).Value = CType(IsNull_Cod_Postal,String)
            End If
            If (Original_Cod_Postal Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(7),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(7),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_Cod_Postal,String)
            End If
            If (IsNull_Provincia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IsNull_Provincia")
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(8),Global.CoreLab.MySql.MySqlParameter).Value = CType(IsNull_Provincia,String)
            End If
            If (Original_Provincia Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(9),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(9),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_Provincia,String)
            End If
            If (IsNull_CIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IsNull_CIF")
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(10),Global.CoreLab.MySql.MySqlParameter).Value = CType(IsNull_CIF,String)
            End If
            If (Original_CIF Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(11),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(11),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_CIF,String)
            End If
            If (IsNull_Telefono Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IsNull_Telefono")
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(12),Global.CoreLab.MySql.MySqlParameter).Value = CType(IsNull_Telefono,String)
            End If
            If (Original_Telefono Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(13),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(13),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_Telefono,String)
            End If
            If (IsNull_Fax Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IsNull_Fax")
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(14),Global.CoreLab.MySql.MySqlParameter).Value = CType(IsNull_Fax,String)
            End If
            If (Original_Fax Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(15),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(15),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_Fax,String)
            End If
            If (IsNull_Logo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IsNull_Logo")
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(16),Global.CoreLab.MySql.MySqlParameter).Value = CType(IsNull_Logo,String)
            End If
            If (Original_Logo Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(17),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(17),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_Logo,String)
            End If
            CType(Me.Adapter.DeleteCommand.Parameters(18),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_Id,Integer)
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
        Public Overloads Overridable Function Insert(ByVal Nombre As String, ByVal Direccion As String, ByVal Localidad As String, ByVal Cod_Postal As String, ByVal Provincia As String, ByVal CIF As String, ByVal Telefono As String, ByVal Fax As String, ByVal Logo As String, ByVal Imagen() As Byte) As Integer
            If (Nombre Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = CType(Nombre,String)
            End If
            If (Direccion Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = CType(Direccion,String)
            End If
            If (Localidad Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(2),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(2),Global.CoreLab.MySql.MySqlParameter).Value = CType(Localidad,String)
            End If
            If (Cod_Postal Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(3),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(3),Global.CoreLab.MySql.MySqlParameter).Value = CType(Cod_Postal,String)
            End If
            If (Provincia Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(4),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(4),Global.CoreLab.MySql.MySqlParameter).Value = CType(Provincia,String)
            End If
            If (CIF Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(5),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(5),Global.CoreLab.MySql.MySqlParameter).Value = CType(CIF,String)
            End If
            If (Telefono Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(6),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(6),Global.CoreLab.MySql.MySqlParameter).Value = CType(Telefono,String)
            End If
            If (Fax Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(7),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(7),Global.CoreLab.MySql.MySqlParameter).Value = CType(Fax,String)
            End If
            If (Logo Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(8),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(8),Global.CoreLab.MySql.MySqlParameter).Value = CType(Logo,String)
            End If
            If (Imagen Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(9),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(9),Global.CoreLab.MySql.MySqlParameter).Value = CType(Imagen,Byte())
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
        Public Overloads Overridable Function Update(ByVal Nombre As String, ByVal Direccion As String, ByVal Localidad As String, ByVal Cod_Postal As String, ByVal Provincia As String, ByVal CIF As String, ByVal Telefono As String, ByVal Fax As String, ByVal Logo As String, ByVal Imagen() As Byte, ByVal IsNull_Nombre As String, ByVal Original_Nombre As String, ByVal IsNull_Direccion As String, ByVal Original_Direccion As String, ByVal IsNull_Localidad As String, ByVal Original_Localidad As String, ByVal IsNull_Cod_Postal As String, ByVal Original_Cod_Postal As String, ByVal IsNull_Provincia As String, ByVal Original_Provincia As String, ByVal IsNull_CIF As String, ByVal Original_CIF As String, ByVal IsNull_Telefono As String, ByVal Original_Telefono As String, ByVal IsNull_Fax As String, ByVal Original_Fax As String, ByVal IsNull_Logo As String, ByVal Original_Logo As String, ByVal Original_Id As Integer) As Integer
            If (Nombre Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(0),Global.CoreLab.MySql.MySqlParameter).Value = CType(Nombre,String)
            End If
            If (Direccion Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(1),Global.CoreLab.MySql.MySqlParameter).Value = CType(Direccion,String)
            End If
            If (Localidad Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(2),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(2),Global.CoreLab.MySql.MySqlParameter).Value = CType(Localidad,String)
            End If
            If (Cod_Postal Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(3),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(3),Global.CoreLab.MySql.MySqlParameter).Value = CType(Cod_Postal,String)
            End If
            If (Provincia Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(4),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(4),Global.CoreLab.MySql.MySqlParameter).Value = CType(Provincia,String)
            End If
            If (CIF Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(5),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(5),Global.CoreLab.MySql.MySqlParameter).Value = CType(CIF,String)
            End If
            If (Telefono Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(6),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(6),Global.CoreLab.MySql.MySqlParameter).Value = CType(Telefono,String)
            End If
            If (Fax Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(7),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(7),Global.CoreLab.MySql.MySqlParameter).Value = CType(Fax,String)
            End If
            If (Logo Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(8),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(8),Global.CoreLab.MySql.MySqlParameter).Value = CType(Logo,String)
            End If
            If (Imagen Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(9),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(9),Global.CoreLab.MySql.MySqlParameter).Value = CType(Imagen,Byte())
            End If
            If (IsNull_Nombre Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IsNull_Nombre")
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(10),Global.CoreLab.MySql.MySqlParameter).Value = CType(IsNull_Nombre,String)
            End If
            If (Original_Nombre Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(11),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(11),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_Nombre,String)
            End If
            If (IsNull_Direccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IsNull_Direccion")
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(12),Global.CoreLab.MySql.MySqlParameter).Value = CType(IsNull_Direccion,String)
            End If
            If (Original_Direccion Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(13),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(13),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_Direccion,String)
            End If
            If (IsNull_Localidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IsNull_Localidad")
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(14),Global.CoreLab.MySql.MySqlParameter).Value = CType(IsNull_Localidad,String)
            End If
            If (Original_Localidad Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(15),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(15),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_Localidad,String)
            End If
            If (IsNull_Cod_Postal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IsNull_Cod_Postal")
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(16),Global.CoreLab.MySql.MySqlParameter).Value = CType(IsNull_Cod_Postal,String)
            End If
            If (Original_Cod_Postal Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(17),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(17),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_Cod_Postal,String)
            End If
            If (IsNull_Provincia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IsNull_Provincia")
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(18),Global.CoreLab.MySql.MySqlParameter).Value = CType(IsNull_Provincia,String)
            End If
            If (Original_Provincia Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(19),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(19),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_Provincia,String)
            End If
            If (IsNull_CIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IsNull_CIF")
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(20),Global.CoreLab.MySql.MySqlParameter).Value = CType(IsNull_CIF,String)
            End If
            If (Original_CIF Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(21),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(21),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_CIF,String)
            End If
            If (IsNull_Telefono Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IsNull_Telefono")
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(22),Global.CoreLab.MySql.MySqlParameter).Value = CType(IsNull_Telefono,String)
            End If
            If (Original_Telefono Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(23),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(23),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_Telefono,String)
            End If
            If (IsNull_Fax Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IsNull_Fax")
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(24),Global.CoreLab.MySql.MySqlParameter).Value = CType(IsNull_Fax,String)
            End If
            If (Original_Fax Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(25),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(25),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_Fax,String)
            End If
            If (IsNull_Logo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IsNull_Logo")
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(26),Global.CoreLab.MySql.MySqlParameter).Value = CType(IsNull_Logo,String)
            End If
            If (Original_Logo Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(27),Global.CoreLab.MySql.MySqlParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(27),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_Logo,String)
            End If
            CType(Me.Adapter.UpdateCommand.Parameters(28),Global.CoreLab.MySql.MySqlParameter).Value = CType(Original_Id,Integer)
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
