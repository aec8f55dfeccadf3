Namespace DsFamiliasTableAdapters
	
	'''<summary>
	'''Represents the connection and commands used to retrieve and save data.
	'''</summary>
	<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 Global.System.ComponentModel.ToolboxItem(true),  _
	 Global.System.ComponentModel.DataObjectAttribute(true),  _
	 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
	 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
	Public Class familiasTableAdapter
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
			tableMapping.DataSetTable = "familias"
			tableMapping.ColumnMappings.Add("Id", "Id")
			tableMapping.ColumnMappings.Add("CodFam", "CodFam")
			tableMapping.ColumnMappings.Add("DesFam", "DesFam")
			tableMapping.ColumnMappings.Add("ImgFam", "ImgFam")
			tableMapping.ColumnMappings.Add("hoja", "hoja")
			tableMapping.ColumnMappings.Add("plato", "plato")
			tableMapping.ColumnMappings.Add("botella", "botella")
			Me._adapter.TableMappings.Add(tableMapping)
			Me._adapter.DeleteCommand = New Global.CoreLab.MySql.MySqlCommand()
			Me._adapter.DeleteCommand.Connection = Me.Connection
			Me._adapter.DeleteCommand.CommandText = "DELETE FROM `tpvman`.`familias` WHERE ((`Id` = :Original_Id) AND ((:IsNull_CodF"& _ 
                "am = 1 AND `CodFam` IS NULL) OR (`CodFam` = :Original_CodFam)) AND ((:IsNull_De"& _ 
                "sFam = 1 AND `DesFam` IS NULL) OR (`DesFam` = :Original_DesFam)) AND ((:IsNull_I"& _ 
                "mgFam = 1 AND `ImgFam` IS NULL) OR (`ImgFam` = :Original_ImgFam)) AND ((:IsNull"& _ 
                "_hoja = 1 AND `hoja` IS NULL) OR (`hoja` = :Original_hoja)) AND ((:IsNull_plato "& _ 
                "= 1 AND `plato` IS NULL) OR (`plato` = :Original_plato)) AND ((:IsNull_botella ="& _ 
                " 1 AND `botella` IS NULL) OR (`botella` = :Original_botella)))"
			Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
			Dim param As Global.CoreLab.MySql.MySqlParameter = New Global.CoreLab.MySql.MySqlParameter()
			param.ParameterName = "Original_Id"
			param.DbType = Global.System.Data.DbType.Int32
			param.MySqlType = CType(9, Global.CoreLab.MySql.MySqlType)
			param.IsNullable = true
			param.SourceColumn = "Id"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			Me._adapter.DeleteCommand.Parameters.Add(param)
			param = New Global.CoreLab.MySql.MySqlParameter()
			param.ParameterName = "IsNull_CodFam"
			param.DbType = Global.System.Data.DbType.Int32
			param.MySqlType = CType(9, Global.CoreLab.MySql.MySqlType)
			param.IsNullable = true
			param.SourceColumn = "CodFam"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			param.SourceColumnNullMapping = true
			Me._adapter.DeleteCommand.Parameters.Add(param)
			param = New Global.CoreLab.MySql.MySqlParameter()
			param.ParameterName = "Original_CodFam"
			param.MySqlType = CType(15, Global.CoreLab.MySql.MySqlType)
			param.IsNullable = true
			param.SourceColumn = "CodFam"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			Me._adapter.DeleteCommand.Parameters.Add(param)
			param = New Global.CoreLab.MySql.MySqlParameter()
			param.ParameterName = "IsNull_DesFam"
			param.DbType = Global.System.Data.DbType.Int32
			param.MySqlType = CType(9, Global.CoreLab.MySql.MySqlType)
			param.IsNullable = true
			param.SourceColumn = "DesFam"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			param.SourceColumnNullMapping = true
			Me._adapter.DeleteCommand.Parameters.Add(param)
			param = New Global.CoreLab.MySql.MySqlParameter()
			param.ParameterName = "Original_DesFam"
			param.MySqlType = CType(15, Global.CoreLab.MySql.MySqlType)
			param.IsNullable = true
			param.SourceColumn = "DesFam"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			Me._adapter.DeleteCommand.Parameters.Add(param)
			param = New Global.CoreLab.MySql.MySqlParameter()
			param.ParameterName = "IsNull_ImgFam"
			param.DbType = Global.System.Data.DbType.Int32
			param.MySqlType = CType(9, Global.CoreLab.MySql.MySqlType)
			param.IsNullable = true
			param.SourceColumn = "ImgFam"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			param.SourceColumnNullMapping = true
			Me._adapter.DeleteCommand.Parameters.Add(param)
			param = New Global.CoreLab.MySql.MySqlParameter()
			param.ParameterName = "Original_ImgFam"
			param.MySqlType = CType(15, Global.CoreLab.MySql.MySqlType)
			param.IsNullable = true
			param.SourceColumn = "ImgFam"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			Me._adapter.DeleteCommand.Parameters.Add(param)
			param = New Global.CoreLab.MySql.MySqlParameter()
			param.ParameterName = "IsNull_hoja"
			param.DbType = Global.System.Data.DbType.Int32
			param.MySqlType = CType(9, Global.CoreLab.MySql.MySqlType)
			param.IsNullable = true
			param.SourceColumn = "hoja"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			param.SourceColumnNullMapping = true
			Me._adapter.DeleteCommand.Parameters.Add(param)
			param = New Global.CoreLab.MySql.MySqlParameter()
			param.ParameterName = "Original_hoja"
			param.DbType = Global.System.Data.DbType.Int32
			param.MySqlType = CType(9, Global.CoreLab.MySql.MySqlType)
			param.IsNullable = true
			param.SourceColumn = "hoja"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			Me._adapter.DeleteCommand.Parameters.Add(param)
			param = New Global.CoreLab.MySql.MySqlParameter()
			param.ParameterName = "IsNull_plato"
			param.DbType = Global.System.Data.DbType.Int32
			param.MySqlType = CType(9, Global.CoreLab.MySql.MySqlType)
			param.IsNullable = true
			param.SourceColumn = "plato"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			param.SourceColumnNullMapping = true
			Me._adapter.DeleteCommand.Parameters.Add(param)
			param = New Global.CoreLab.MySql.MySqlParameter()
			param.ParameterName = "Original_plato"
			param.MySqlType = CType(15, Global.CoreLab.MySql.MySqlType)
			param.IsNullable = true
			param.SourceColumn = "plato"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			Me._adapter.DeleteCommand.Parameters.Add(param)
			param = New Global.CoreLab.MySql.MySqlParameter()
			param.ParameterName = "IsNull_botella"
			param.DbType = Global.System.Data.DbType.Int32
			param.MySqlType = CType(9, Global.CoreLab.MySql.MySqlType)
			param.IsNullable = true
			param.SourceColumn = "botella"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			param.SourceColumnNullMapping = true
			Me._adapter.DeleteCommand.Parameters.Add(param)
			param = New Global.CoreLab.MySql.MySqlParameter()
			param.ParameterName = "Original_botella"
			param.DbType = Global.System.Data.DbType.Int32
			param.MySqlType = CType(9, Global.CoreLab.MySql.MySqlType)
			param.IsNullable = true
			param.SourceColumn = "botella"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			Me._adapter.DeleteCommand.Parameters.Add(param)
			Me._adapter.InsertCommand = New Global.CoreLab.MySql.MySqlCommand()
			Me._adapter.InsertCommand.Connection = Me.Connection
			Me._adapter.InsertCommand.CommandText = "INSERT INTO `tpvman`.`familias` (`CodFam`, `DesFam`, `ImgFam`, `hoja`, `plato`, `"& _ 
                "botella`) VALUES (:CodFam, :DesFam, :ImgFam, :hoja, :plato, :botella)"
			Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
			param = New Global.CoreLab.MySql.MySqlParameter()
			param.ParameterName = "CodFam"
			param.MySqlType = CType(15, Global.CoreLab.MySql.MySqlType)
			param.IsNullable = true
			param.SourceColumn = "CodFam"
			Me._adapter.InsertCommand.Parameters.Add(param)
			param = New Global.CoreLab.MySql.MySqlParameter()
			param.ParameterName = "DesFam"
			param.MySqlType = CType(15, Global.CoreLab.MySql.MySqlType)
			param.IsNullable = true
			param.SourceColumn = "DesFam"
			Me._adapter.InsertCommand.Parameters.Add(param)
			param = New Global.CoreLab.MySql.MySqlParameter()
			param.ParameterName = "ImgFam"
			param.MySqlType = CType(15, Global.CoreLab.MySql.MySqlType)
			param.IsNullable = true
			param.SourceColumn = "ImgFam"
			Me._adapter.InsertCommand.Parameters.Add(param)
			param = New Global.CoreLab.MySql.MySqlParameter()
			param.ParameterName = "hoja"
			param.DbType = Global.System.Data.DbType.Int32
			param.MySqlType = CType(9, Global.CoreLab.MySql.MySqlType)
			param.IsNullable = true
			param.SourceColumn = "hoja"
			Me._adapter.InsertCommand.Parameters.Add(param)
			param = New Global.CoreLab.MySql.MySqlParameter()
			param.ParameterName = "plato"
			param.MySqlType = CType(15, Global.CoreLab.MySql.MySqlType)
			param.IsNullable = true
			param.SourceColumn = "plato"
			Me._adapter.InsertCommand.Parameters.Add(param)
			param = New Global.CoreLab.MySql.MySqlParameter()
			param.ParameterName = "botella"
			param.DbType = Global.System.Data.DbType.Int32
			param.MySqlType = CType(9, Global.CoreLab.MySql.MySqlType)
			param.IsNullable = true
			param.SourceColumn = "botella"
			Me._adapter.InsertCommand.Parameters.Add(param)
			Me._adapter.UpdateCommand = New Global.CoreLab.MySql.MySqlCommand()
			Me._adapter.UpdateCommand.Connection = Me.Connection
			Me._adapter.UpdateCommand.CommandText = "UPDATE `tpvman`.`familias` SET `CodFam` = :CodFam, `DesFam` = :DesFam, `ImgFam` ="& _ 
                " :ImgFam, `hoja` = :hoja, `plato` = :plato, `botella` = :botella WHERE ((`Id` = "& _ 
                ":Original_Id) AND ((:IsNull_CodFam = 1 AND `CodFam` IS NULL) OR (`CodFam` = :Ori"& _ 
                "ginal_CodFam)) AND ((:IsNull_DesFam = 1 AND `DesFam` IS NULL) OR (`DesFam` = :Or"& _ 
                "iginal_DesFam)) AND ((:IsNull_ImgFam = 1 AND `ImgFam` IS NULL) OR (`ImgFam` = :O"& _ 
                "riginal_ImgFam)) AND ((:IsNull_hoja = 1 AND `hoja` IS NULL) OR (`hoja` = :Origin"& _ 
                "al_hoja)) AND ((:IsNull_plato = 1 AND `plato` IS NULL) OR (`plato` = :Original_p"& _ 
                "lato)) AND ((:IsNull_botella = 1 AND `botella` IS NULL) OR (`botella` = :Origina"& _ 
                "l_botella)))"
			Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
			param = New Global.CoreLab.MySql.MySqlParameter()
			param.ParameterName = "CodFam"
			param.MySqlType = CType(15, Global.CoreLab.MySql.MySqlType)
			param.IsNullable = true
			param.SourceColumn = "CodFam"
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Global.CoreLab.MySql.MySqlParameter()
			param.ParameterName = "DesFam"
			param.MySqlType = CType(15, Global.CoreLab.MySql.MySqlType)
			param.IsNullable = true
			param.SourceColumn = "DesFam"
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Global.CoreLab.MySql.MySqlParameter()
			param.ParameterName = "ImgFam"
			param.MySqlType = CType(15, Global.CoreLab.MySql.MySqlType)
			param.IsNullable = true
			param.SourceColumn = "ImgFam"
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Global.CoreLab.MySql.MySqlParameter()
			param.ParameterName = "hoja"
			param.DbType = Global.System.Data.DbType.Int32
			param.MySqlType = CType(9, Global.CoreLab.MySql.MySqlType)
			param.IsNullable = true
			param.SourceColumn = "hoja"
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Global.CoreLab.MySql.MySqlParameter()
			param.ParameterName = "plato"
			param.MySqlType = CType(15, Global.CoreLab.MySql.MySqlType)
			param.IsNullable = true
			param.SourceColumn = "plato"
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Global.CoreLab.MySql.MySqlParameter()
			param.ParameterName = "botella"
			param.DbType = Global.System.Data.DbType.Int32
			param.MySqlType = CType(9, Global.CoreLab.MySql.MySqlType)
			param.IsNullable = true
			param.SourceColumn = "botella"
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Global.CoreLab.MySql.MySqlParameter()
			param.ParameterName = "Original_Id"
			param.DbType = Global.System.Data.DbType.Int32
			param.MySqlType = CType(9, Global.CoreLab.MySql.MySqlType)
			param.IsNullable = true
			param.SourceColumn = "Id"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Global.CoreLab.MySql.MySqlParameter()
			param.ParameterName = "IsNull_CodFam"
			param.DbType = Global.System.Data.DbType.Int32
			param.MySqlType = CType(9, Global.CoreLab.MySql.MySqlType)
			param.IsNullable = true
			param.SourceColumn = "CodFam"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			param.SourceColumnNullMapping = true
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Global.CoreLab.MySql.MySqlParameter()
			param.ParameterName = "Original_CodFam"
			param.MySqlType = CType(15, Global.CoreLab.MySql.MySqlType)
			param.IsNullable = true
			param.SourceColumn = "CodFam"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Global.CoreLab.MySql.MySqlParameter()
			param.ParameterName = "IsNull_DesFam"
			param.DbType = Global.System.Data.DbType.Int32
			param.MySqlType = CType(9, Global.CoreLab.MySql.MySqlType)
			param.IsNullable = true
			param.SourceColumn = "DesFam"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			param.SourceColumnNullMapping = true
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Global.CoreLab.MySql.MySqlParameter()
			param.ParameterName = "Original_DesFam"
			param.MySqlType = CType(15, Global.CoreLab.MySql.MySqlType)
			param.IsNullable = true
			param.SourceColumn = "DesFam"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Global.CoreLab.MySql.MySqlParameter()
			param.ParameterName = "IsNull_ImgFam"
			param.DbType = Global.System.Data.DbType.Int32
			param.MySqlType = CType(9, Global.CoreLab.MySql.MySqlType)
			param.IsNullable = true
			param.SourceColumn = "ImgFam"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			param.SourceColumnNullMapping = true
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Global.CoreLab.MySql.MySqlParameter()
			param.ParameterName = "Original_ImgFam"
			param.MySqlType = CType(15, Global.CoreLab.MySql.MySqlType)
			param.IsNullable = true
			param.SourceColumn = "ImgFam"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Global.CoreLab.MySql.MySqlParameter()
			param.ParameterName = "IsNull_hoja"
			param.DbType = Global.System.Data.DbType.Int32
			param.MySqlType = CType(9, Global.CoreLab.MySql.MySqlType)
			param.IsNullable = true
			param.SourceColumn = "hoja"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			param.SourceColumnNullMapping = true
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Global.CoreLab.MySql.MySqlParameter()
			param.ParameterName = "Original_hoja"
			param.DbType = Global.System.Data.DbType.Int32
			param.MySqlType = CType(9, Global.CoreLab.MySql.MySqlType)
			param.IsNullable = true
			param.SourceColumn = "hoja"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Global.CoreLab.MySql.MySqlParameter()
			param.ParameterName = "IsNull_plato"
			param.DbType = Global.System.Data.DbType.Int32
			param.MySqlType = CType(9, Global.CoreLab.MySql.MySqlType)
			param.IsNullable = true
			param.SourceColumn = "plato"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			param.SourceColumnNullMapping = true
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Global.CoreLab.MySql.MySqlParameter()
			param.ParameterName = "Original_plato"
			param.MySqlType = CType(15, Global.CoreLab.MySql.MySqlType)
			param.IsNullable = true
			param.SourceColumn = "plato"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Global.CoreLab.MySql.MySqlParameter()
			param.ParameterName = "IsNull_botella"
			param.DbType = Global.System.Data.DbType.Int32
			param.MySqlType = CType(9, Global.CoreLab.MySql.MySqlType)
			param.IsNullable = true
			param.SourceColumn = "botella"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			param.SourceColumnNullMapping = true
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Global.CoreLab.MySql.MySqlParameter()
			param.ParameterName = "Original_botella"
			param.DbType = Global.System.Data.DbType.Int32
			param.MySqlType = CType(9, Global.CoreLab.MySql.MySqlType)
			param.IsNullable = true
			param.SourceColumn = "botella"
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
			Me._commandCollection(0).CommandText = "SELECT  Id, CodFam, DesFam, ImgFam, hoja, plato, botella"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM"& _ 
                "     familias"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY plato, hoja"
			Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
		Public Overloads Overridable Function Fill(ByVal dataTable As DsFamilias.familiasDataTable) As Integer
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
		Public Overloads Overridable Function GetData() As DsFamilias.familiasDataTable
			Me.Adapter.SelectCommand = Me.CommandCollection(0)
			Dim dataTable As DsFamilias.familiasDataTable = New DsFamilias.familiasDataTable()
			Me.Adapter.Fill(dataTable)
			Return dataTable
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function Update(ByVal dataTable As DsFamilias.familiasDataTable) As Integer
			Return Me.Adapter.Update(dataTable)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function Update(ByVal dataSet As DsFamilias) As Integer
			Return Me.Adapter.Update(dataSet, "familias")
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
		Public Overloads Overridable Function Delete(ByVal Original_Id As Integer, ByVal Original_CodFam As String, ByVal Original_DesFam As String, ByVal Original_ImgFam As String, ByVal Original_hoja As Global.System.Nullable(Of Integer), ByVal Original_plato As String, ByVal Original_botella As Global.System.Nullable(Of Integer)) As Integer
			Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Id,Integer)
			If (Original_CodFam Is Nothing) Then
				Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
				Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
				Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_CodFam,String)
			End If
			If (Original_DesFam Is Nothing) Then
				Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
				Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
				Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_DesFam,String)
			End If
			If (Original_ImgFam Is Nothing) Then
				Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
				Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
				Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_ImgFam,String)
			End If
			If (Original_hoja.HasValue = true) Then
				Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
				Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_hoja.Value,Integer)
			Else
				Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
				Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
			End If
			If (Original_plato Is Nothing) Then
				Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
				Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
				Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_plato,String)
			End If
			If (Original_botella.HasValue = true) Then
				Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
				Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_botella.Value,Integer)
			Else
				Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
				Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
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
		Public Overloads Overridable Function Insert(ByVal CodFam As String, ByVal DesFam As String, ByVal ImgFam As String, ByVal hoja As Global.System.Nullable(Of Integer), ByVal plato As String, ByVal botella As Global.System.Nullable(Of Integer)) As Integer
			If (CodFam Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(0).Value = CType(CodFam,String)
			End If
			If (DesFam Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(1).Value = CType(DesFam,String)
			End If
			If (ImgFam Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(2).Value = CType(ImgFam,String)
			End If
			If (hoja.HasValue = true) Then
				Me.Adapter.InsertCommand.Parameters(3).Value = CType(hoja.Value,Integer)
			Else
				Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
			End If
			If (plato Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(4).Value = CType(plato,String)
			End If
			If (botella.HasValue = true) Then
				Me.Adapter.InsertCommand.Parameters(5).Value = CType(botella.Value,Integer)
			Else
				Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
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
		Public Overloads Overridable Function Update(ByVal CodFam As String, ByVal DesFam As String, ByVal ImgFam As String, ByVal hoja As Global.System.Nullable(Of Integer), ByVal plato As String, ByVal botella As Global.System.Nullable(Of Integer), ByVal Original_Id As Integer, ByVal Original_CodFam As String, ByVal Original_DesFam As String, ByVal Original_ImgFam As String, ByVal Original_hoja As Global.System.Nullable(Of Integer), ByVal Original_plato As String, ByVal Original_botella As Global.System.Nullable(Of Integer)) As Integer
			If (CodFam Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(0).Value = CType(CodFam,String)
			End If
			If (DesFam Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(1).Value = CType(DesFam,String)
			End If
			If (ImgFam Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(2).Value = CType(ImgFam,String)
			End If
			If (hoja.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(3).Value = CType(hoja.Value,Integer)
			Else
				Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
			End If
			If (plato Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(4).Value = CType(plato,String)
			End If
			If (botella.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(5).Value = CType(botella.Value,Integer)
			Else
				Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
			End If
			Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Original_Id,Integer)
			If (Original_CodFam Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(7).Value = CType(1,Object)
				Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(7).Value = CType(0,Object)
				Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Original_CodFam,String)
			End If
			If (Original_DesFam Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(9).Value = CType(1,Object)
				Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(9).Value = CType(0,Object)
				Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_DesFam,String)
			End If
			If (Original_ImgFam Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(11).Value = CType(1,Object)
				Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(11).Value = CType(0,Object)
				Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_ImgFam,String)
			End If
			If (Original_hoja.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(13).Value = CType(0,Object)
				Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_hoja.Value,Integer)
			Else
				Me.Adapter.UpdateCommand.Parameters(13).Value = CType(1,Object)
				Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
			End If
			If (Original_plato Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(15).Value = CType(1,Object)
				Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(15).Value = CType(0,Object)
				Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_plato,String)
			End If
			If (Original_botella.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(17).Value = CType(0,Object)
				Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_botella.Value,Integer)
			Else
				Me.Adapter.UpdateCommand.Parameters(17).Value = CType(1,Object)
				Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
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
