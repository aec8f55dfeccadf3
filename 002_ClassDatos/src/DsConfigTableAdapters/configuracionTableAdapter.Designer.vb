Option Strict Off
Option Explicit On

Namespace DsConfigTableAdapters
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class configuracionTableAdapter
        Inherits System.ComponentModel.Component
        
        Private WithEvents _adapter As CoreLab.MySql.MySqlDataAdapter
        
        Private _connection As CoreLab.MySql.MySqlConnection
        
        Private _commandCollection() As CoreLab.MySql.MySqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As CoreLab.MySql.MySqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            Me._adapter = New CoreLab.MySql.MySqlDataAdapter
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "configuracion"
            tableMapping.ColumnMappings.Add("Id", "Id")
            tableMapping.ColumnMappings.Add("Puerto", "Puerto")
            tableMapping.ColumnMappings.Add("Imprimir", "Imprimir")
            tableMapping.ColumnMappings.Add("Pago", "Pago")
            tableMapping.ColumnMappings.Add("Empresa", "Empresa")
            tableMapping.ColumnMappings.Add("Impresora", "Impresora")
            tableMapping.ColumnMappings.Add("IVA", "IVA")
            tableMapping.ColumnMappings.Add("terraza", "Terraza")
            tableMapping.ColumnMappings.Add("Terraza", "Terraza")
            tableMapping.ColumnMappings.Add("portcajon", "portcajon")
            tableMapping.ColumnMappings.Add("stockminimo", "stockminimo")
            tableMapping.ColumnMappings.Add("opencajon", "opencajon")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New CoreLab.MySql.MySqlCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `tpvnino`.`configuracion` WHERE ((`Id` = :Original_Id))"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Dim param As CoreLab.MySql.MySqlParameter = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "Original_Id"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "Id"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New CoreLab.MySql.MySqlCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO configuracion"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      (Puerto, Imprimir, Pago, Empresa, Impresora, "& _ 
                "IVA, Terraza, portcajon, stockminimo, opencajon)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"VALUES     (:Puerto, :Imprimir, :Pago, :Empresa, :Imp"& _ 
                "resora, :IVA, :Terraza, :portcajon, :stockminimo, :opencajon)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "Puerto"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Puerto"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "Imprimir"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Imprimir"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "Pago"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Pago"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "Empresa"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Empresa"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "Impresora"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Impresora"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "IVA"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "IVA"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "Terraza"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Terraza"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "portcajon"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "portcajon"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "stockminimo"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "stockminimo"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "opencajon"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "opencajon"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New CoreLab.MySql.MySqlCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE    configuracion"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET              Puerto = :Puerto, Imprimir = :Imprimir, Pago "& _ 
                "= :Pago, Empresa = :Empresa, Impresora = :Impresora, IVA = :IVA, Terraza = :Terraza"& _ 
                ", "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "portcajon = :portcajon, stockminimo = :stockminimo, opencajon = :opencajon"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (I"& _ 
                "d = :Original_Id)"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "Puerto"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Puerto"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "Imprimir"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Imprimir"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "Pago"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Pago"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "Empresa"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Empresa"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "Impresora"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Impresora"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "IVA"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "IVA"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "Terraza"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "Terraza"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "portcajon"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "portcajon"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "stockminimo"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "stockminimo"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "opencajon"
            param.MySqlType = CoreLab.MySql.MySqlType.VarChar
            param.Size = 1024
            param.IsNullable = true
            param.SourceColumn = "opencajon"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New CoreLab.MySql.MySqlParameter
            param.ParameterName = "Original_Id"
            param.DbType = System.Data.DbType.Int32
            param.MySqlType = CoreLab.MySql.MySqlType.Int
            param.IsNullable = true
            param.SourceColumn = "Id"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New CoreLab.MySql.MySqlConnection
            Me._connection.ConnectionString = Global.ClassDatos.My.MySettings.Default.tpvninoConnectionString1
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New CoreLab.MySql.MySqlCommand(0) {}
            Me._commandCollection(0) = New CoreLab.MySql.MySqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     Id, Puerto, Imprimir, Pago, Empresa, Impresora, IVA, Terraza, portc"& _ 
                "ajon, stockminimo, opencajon, cadcajon"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         configuracion"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsConfig.configuracionDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DsConfig.configuracionDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsConfig.configuracionDataTable = New DsConfig.configuracionDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsConfig.configuracionDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsConfig) As Integer
            Return Me.Adapter.Update(dataSet, "configuracion")
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New System.Data.DataRow() {dataRow})
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_Id As Integer) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Id,Integer)
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal Puerto As String, ByVal Imprimir As String, ByVal Pago As String, ByVal Empresa As String, ByVal Impresora As String, ByVal IVA As String, ByVal Terraza As String, ByVal portcajon As String, ByVal stockminimo As Global.System.Nullable(Of Integer), ByVal opencajon As String) As Integer
            If (Puerto Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Puerto,String)
            End If
            If (Imprimir Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Imprimir,String)
            End If
            If (Pago Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Pago,String)
            End If
            If (Empresa Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Empresa,String)
            End If
            If (Impresora Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Impresora,String)
            End If
            If (IVA Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(IVA,String)
            End If
            If (Terraza Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Terraza,String)
            End If
            If (portcajon Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(portcajon,String)
            End If
            If (stockminimo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(stockminimo.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = System.DBNull.Value
            End If
            If (opencajon Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(opencajon,String)
            End If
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal Puerto As String, ByVal Imprimir As String, ByVal Pago As String, ByVal Empresa As String, ByVal Impresora As String, ByVal IVA As String, ByVal Terraza As String, ByVal portcajon As String, ByVal stockminimo As Global.System.Nullable(Of Integer), ByVal opencajon As String, ByVal Original_Id As Integer) As Integer
            If (Puerto Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Puerto,String)
            End If
            If (Imprimir Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Imprimir,String)
            End If
            If (Pago Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Pago,String)
            End If
            If (Empresa Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Empresa,String)
            End If
            If (Impresora Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Impresora,String)
            End If
            If (IVA Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(IVA,String)
            End If
            If (Terraza Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Terraza,String)
            End If
            If (portcajon Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(portcajon,String)
            End If
            If (stockminimo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(stockminimo.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = System.DBNull.Value
            End If
            If (opencajon Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(opencajon,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_Id,Integer)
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
