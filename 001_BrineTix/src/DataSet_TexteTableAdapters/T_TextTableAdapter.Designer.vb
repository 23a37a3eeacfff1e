Option Strict Off
Option Explicit On

Namespace DataSet_TexteTableAdapters
	
	''' <summary>
	'''Represents the connection and commands used to retrieve and save data.
	'''</summary>
	<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 Global.System.ComponentModel.ToolboxItem(true),  _
	 Global.System.ComponentModel.DataObjectAttribute(true),  _
	 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
	    ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
	 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
	Public Class T_TextTableAdapter
		Inherits Global.System.ComponentModel.Component
		
		Private WithEvents _adapter As Devart.Data.SQLite.SQLiteDataAdapter
		
		Private _connection As Devart.Data.SQLite.SQLiteConnection
		
		Private _transaction As Global.System.Data.Common.DbTransaction
		
		Private _commandCollection() As Devart.Data.SQLite.SQLiteCommand
		
		Private _clearBeforeFill As Boolean
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Sub New()
			MyBase.New
			Me.ClearBeforeFill = true
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Protected Friend ReadOnly Property Adapter() As Devart.Data.SQLite.SQLiteDataAdapter
			Get
				If (Me._adapter Is Nothing) Then
					Me.InitAdapter
				End If
				Return Me._adapter
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Friend Property Connection() As Devart.Data.SQLite.SQLiteConnection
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
						CType(Me.CommandCollection(i),Devart.Data.SQLite.SQLiteCommand).Connection = value
					End If
					i = (i + 1)
				Loop
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Friend Property Transaction() As Global.System.Data.Common.DbTransaction
			Get
				Return Me._transaction
			End Get
			Set
				Me._transaction = value
				Dim i As Integer = 0
				Do While (i < Me.CommandCollection.Length)
					Me.CommandCollection(i).Transaction = Me._transaction
					i = (i + 1)
				Loop
				If ((Not (Me.Adapter) Is Nothing)  _
							AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
					Me.Adapter.DeleteCommand.Transaction = Me._transaction
				End If
				If ((Not (Me.Adapter) Is Nothing)  _
							AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
					Me.Adapter.InsertCommand.Transaction = Me._transaction
				End If
				If ((Not (Me.Adapter) Is Nothing)  _
							AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
					Me.Adapter.UpdateCommand.Transaction = Me._transaction
				End If
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Protected ReadOnly Property CommandCollection() As Devart.Data.SQLite.SQLiteCommand()
			Get
				If (Me._commandCollection Is Nothing) Then
					Me.InitCommandCollection
				End If
				Return Me._commandCollection
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property ClearBeforeFill() As Boolean
			Get
				Return Me._clearBeforeFill
			End Get
			Set
				Me._clearBeforeFill = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Private Sub InitAdapter()
			Me._adapter = New Devart.Data.SQLite.SQLiteDataAdapter()
			Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
			tableMapping.SourceTable = "Table"
			tableMapping.DataSetTable = "T_Text"
			tableMapping.ColumnMappings.Add("Key", "Key")
			tableMapping.ColumnMappings.Add("TextNb", "TextNb")
			tableMapping.ColumnMappings.Add("Length", "Length")
			tableMapping.ColumnMappings.Add("Text_1", "Text_1")
			tableMapping.ColumnMappings.Add("Text_2", "Text_2")
			tableMapping.ColumnMappings.Add("Text_3", "Text_3")
			tableMapping.ColumnMappings.Add("Text_4", "Text_4")
			tableMapping.ColumnMappings.Add("Text_5", "Text_5")
			tableMapping.ColumnMappings.Add("Text_6", "Text_6")
			Me._adapter.TableMappings.Add(tableMapping)
			Me._adapter.DeleteCommand = New Devart.Data.SQLite.SQLiteCommand()
			Me._adapter.DeleteCommand.Connection = Me.Connection
			Me._adapter.DeleteCommand.CommandText = "DELETE FROM ""main"".""T_Text"" WHERE ((""Key"" = :Original_Key) AND ((:IsNull_TextNb"& _ 
			    " = 1 AND ""TextNb"" IS NULL) OR (""TextNb"" = :Original_TextNb)) AND ((:IsNull_Lengt"& _ 
			    "h = 1 AND ""Length"" IS NULL) OR (""Length"" = :Original_Length)))"
			Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
			Dim param As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "Original_Key"
			param.DbType = Global.System.Data.DbType.Int64
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
			param.IsNullable = true
			param.SourceColumn = "Key"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			Me._adapter.DeleteCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "IsNull_TextNb"
			param.DbType = Global.System.Data.DbType.Int32
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.NullBool
			param.IsNullable = true
			param.SourceColumn = "TextNb"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			param.SourceColumnNullMapping = true
			Me._adapter.DeleteCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "Original_TextNb"
			param.DbType = Global.System.Data.DbType.Int64
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
			param.IsNullable = true
			param.SourceColumn = "TextNb"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			Me._adapter.DeleteCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "IsNull_Length"
			param.DbType = Global.System.Data.DbType.Int32
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.NullBool
			param.IsNullable = true
			param.SourceColumn = "Length"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			param.SourceColumnNullMapping = true
			Me._adapter.DeleteCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "Original_Length"
			param.DbType = Global.System.Data.DbType.Int64
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
			param.IsNullable = true
			param.SourceColumn = "Length"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			Me._adapter.DeleteCommand.Parameters.Add(param)
			Me._adapter.InsertCommand = New Devart.Data.SQLite.SQLiteCommand()
			Me._adapter.InsertCommand.Connection = Me.Connection
			Me._adapter.InsertCommand.CommandText = "INSERT INTO ""main"".""T_Text"" (""Key"", ""TextNb"", ""Length"", ""Text_1"", ""Text_2"", ""T"& _ 
			    "ext_3"", ""Text_4"", ""Text_5"", ""Text_6"") VALUES (:Key, :TextNb, :Length, :Text_1, :"& _ 
			    "Text_2, :Text_3, :Text_4, :Text_5, :Text_6)"
			Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "Key"
			param.DbType = Global.System.Data.DbType.Int64
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
			param.IsNullable = true
			param.SourceColumn = "Key"
			Me._adapter.InsertCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "TextNb"
			param.DbType = Global.System.Data.DbType.Int64
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
			param.IsNullable = true
			param.SourceColumn = "TextNb"
			Me._adapter.InsertCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "Length"
			param.DbType = Global.System.Data.DbType.Int64
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
			param.IsNullable = true
			param.SourceColumn = "Length"
			Me._adapter.InsertCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "Text_1"
			param.DbType = Global.System.Data.DbType.Binary
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
			param.IsNullable = true
			param.SourceColumn = "Text_1"
			Me._adapter.InsertCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "Text_2"
			param.DbType = Global.System.Data.DbType.Binary
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
			param.IsNullable = true
			param.SourceColumn = "Text_2"
			Me._adapter.InsertCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "Text_3"
			param.DbType = Global.System.Data.DbType.Binary
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
			param.IsNullable = true
			param.SourceColumn = "Text_3"
			Me._adapter.InsertCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "Text_4"
			param.DbType = Global.System.Data.DbType.Binary
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
			param.IsNullable = true
			param.SourceColumn = "Text_4"
			Me._adapter.InsertCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "Text_5"
			param.DbType = Global.System.Data.DbType.Binary
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
			param.IsNullable = true
			param.SourceColumn = "Text_5"
			Me._adapter.InsertCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "Text_6"
			param.DbType = Global.System.Data.DbType.Binary
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
			param.IsNullable = true
			param.SourceColumn = "Text_6"
			Me._adapter.InsertCommand.Parameters.Add(param)
			Me._adapter.UpdateCommand = New Devart.Data.SQLite.SQLiteCommand()
			Me._adapter.UpdateCommand.Connection = Me.Connection
			Me._adapter.UpdateCommand.CommandText = "UPDATE ""main"".""T_Text"" SET ""Key"" = :Key, ""TextNb"" = :TextNb, ""Length"" = :Length"& _ 
			    ", ""Text_1"" = :Text_1, ""Text_2"" = :Text_2, ""Text_3"" = :Text_3, ""Text_4"" = :Text_"& _ 
			    "4, ""Text_5"" = :Text_5, ""Text_6"" = :Text_6 WHERE ((""Key"" = :Original_Key) AND ((:"& _ 
			    "IsNull_TextNb = 1 AND ""TextNb"" IS NULL) OR (""TextNb"" = :Original_TextNb)) AND ((:"& _ 
			    "IsNull_Length = 1 AND ""Length"" IS NULL) OR (""Length"" = :Original_Length)))"
			Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "Key"
			param.DbType = Global.System.Data.DbType.Int64
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
			param.IsNullable = true
			param.SourceColumn = "Key"
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "TextNb"
			param.DbType = Global.System.Data.DbType.Int64
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
			param.IsNullable = true
			param.SourceColumn = "TextNb"
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "Length"
			param.DbType = Global.System.Data.DbType.Int64
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
			param.IsNullable = true
			param.SourceColumn = "Length"
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "Text_1"
			param.DbType = Global.System.Data.DbType.Binary
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
			param.IsNullable = true
			param.SourceColumn = "Text_1"
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "Text_2"
			param.DbType = Global.System.Data.DbType.Binary
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
			param.IsNullable = true
			param.SourceColumn = "Text_2"
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "Text_3"
			param.DbType = Global.System.Data.DbType.Binary
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
			param.IsNullable = true
			param.SourceColumn = "Text_3"
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "Text_4"
			param.DbType = Global.System.Data.DbType.Binary
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
			param.IsNullable = true
			param.SourceColumn = "Text_4"
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "Text_5"
			param.DbType = Global.System.Data.DbType.Binary
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
			param.IsNullable = true
			param.SourceColumn = "Text_5"
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "Text_6"
			param.DbType = Global.System.Data.DbType.Binary
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
			param.IsNullable = true
			param.SourceColumn = "Text_6"
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "Original_Key"
			param.DbType = Global.System.Data.DbType.Int64
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
			param.IsNullable = true
			param.SourceColumn = "Key"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "IsNull_TextNb"
			param.DbType = Global.System.Data.DbType.Int32
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.NullBool
			param.IsNullable = true
			param.SourceColumn = "TextNb"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			param.SourceColumnNullMapping = true
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "Original_TextNb"
			param.DbType = Global.System.Data.DbType.Int64
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
			param.IsNullable = true
			param.SourceColumn = "TextNb"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "IsNull_Length"
			param.DbType = Global.System.Data.DbType.Int32
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.NullBool
			param.IsNullable = true
			param.SourceColumn = "Length"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			param.SourceColumnNullMapping = true
			Me._adapter.UpdateCommand.Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "Original_Length"
			param.DbType = Global.System.Data.DbType.Int64
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
			param.IsNullable = true
			param.SourceColumn = "Length"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			Me._adapter.UpdateCommand.Parameters.Add(param)
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Private Sub InitConnection()
			Me._connection = New Devart.Data.SQLite.SQLiteConnection()
			Me._connection.ConnectionString = My.MySettings.Default.Connection_TexteArchiv
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Private Sub InitCommandCollection()
			Me._commandCollection = New Devart.Data.SQLite.SQLiteCommand(3) {}
			Me._commandCollection(0) = New Devart.Data.SQLite.SQLiteCommand()
			Me._commandCollection(0).Connection = Me.Connection
			Me._commandCollection(0).CommandText = "SELECT ""Key"", TextNb, Length, Text_1, Text_2, Text_3, Text_4, Text_5, Text_6 FRO"& _ 
			    "M T_Text"
			Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
			Me._commandCollection(1) = New Devart.Data.SQLite.SQLiteCommand()
			Me._commandCollection(1).Connection = Me.Connection
			Me._commandCollection(1).CommandText = "SELECT COUNT(*) FROM T_Text"
			Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
			Me._commandCollection(2) = New Devart.Data.SQLite.SQLiteCommand()
			Me._commandCollection(2).Connection = Me.Connection
			Me._commandCollection(2).CommandText = "SELECT ""Key"", TextNb, Length, Text_1, Text_2, Text_3, Text_4, Text_5, Text_6 FRO"& _ 
			    "M T_Text WHERE (TextNb = :TextNb)"
			Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
			Dim param As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "TextNb"
			param.DbType = Global.System.Data.DbType.Int64
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
			param.Size = 8
			param.IsNullable = true
			param.SourceColumn = "TextNb"
			Me._commandCollection(2).Parameters.Add(param)
			Me._commandCollection(3) = New Devart.Data.SQLite.SQLiteCommand()
			Me._commandCollection(3).Connection = Me.Connection
			Me._commandCollection(3).CommandText = "UPDATE T_Text SET ""Length"" = :Length, ""Text_1"" = :Text_1, ""Text_2"" = :Text_2, """& _ 
			    "Text_3"" = :Text_3, ""Text_4"" = :Text_4, ""Text_5"" = :Text_5, ""Text_6"" = :Text_6 WH"& _ 
			    "ERE ""TextNb""=:TextNb"
			Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "Length"
			param.DbType = Global.System.Data.DbType.Int64
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
			param.Size = 8
			param.IsNullable = true
			param.SourceColumn = "Length"
			Me._commandCollection(3).Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "Text_1"
			param.DbType = Global.System.Data.DbType.Binary
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
			param.Size = 2147483647
			param.IsNullable = true
			param.SourceColumn = "Text_1"
			Me._commandCollection(3).Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "Text_2"
			param.DbType = Global.System.Data.DbType.Binary
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
			param.Size = 2147483647
			param.IsNullable = true
			param.SourceColumn = "Text_2"
			Me._commandCollection(3).Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "Text_3"
			param.DbType = Global.System.Data.DbType.Binary
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
			param.Size = 2147483647
			param.IsNullable = true
			param.SourceColumn = "Text_3"
			Me._commandCollection(3).Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "Text_4"
			param.DbType = Global.System.Data.DbType.Binary
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
			param.Size = 2147483647
			param.IsNullable = true
			param.SourceColumn = "Text_4"
			Me._commandCollection(3).Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "Text_5"
			param.DbType = Global.System.Data.DbType.Binary
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
			param.Size = 2147483647
			param.IsNullable = true
			param.SourceColumn = "Text_5"
			Me._commandCollection(3).Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "Text_6"
			param.DbType = Global.System.Data.DbType.Binary
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
			param.Size = 2147483647
			param.IsNullable = true
			param.SourceColumn = "Text_6"
			Me._commandCollection(3).Parameters.Add(param)
			param = New Devart.Data.SQLite.SQLiteParameter()
			param.ParameterName = "TextNb"
			param.DbType = Global.System.Data.DbType.Int64
			param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
			param.Size = 8
			param.IsNullable = true
			param.SourceColumn = "TextNb"
			param.SourceVersion = Global.System.Data.DataRowVersion.Original
			Me._commandCollection(3).Parameters.Add(param)
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
		Public Overloads Overridable Function Fill(ByVal dataTable As DataSet_Texte.T_TextDataTable) As Integer
			Me.Adapter.SelectCommand = Me.CommandCollection(0)
			If (Me.ClearBeforeFill = true) Then
				dataTable.Clear
			End If
			Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
			Return returnValue
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
		Public Overloads Overridable Function GetData() As DataSet_Texte.T_TextDataTable
			Me.Adapter.SelectCommand = Me.CommandCollection(0)
			Dim dataTable As DataSet_Texte.T_TextDataTable = New DataSet_Texte.T_TextDataTable()
			Me.Adapter.Fill(dataTable)
			Return dataTable
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
		Public Overloads Overridable Function GetRowByTextNb(ByVal TextNb As Global.System.Nullable(Of Long)) As DataSet_Texte.T_TextDataTable
			Me.Adapter.SelectCommand = Me.CommandCollection(2)
			If (TextNb.HasValue = true) Then
				CType(Me.Adapter.SelectCommand.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = CType(TextNb.Value,Long)
			Else
				CType(Me.Adapter.SelectCommand.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
			End If
			Dim dataTable As DataSet_Texte.T_TextDataTable = New DataSet_Texte.T_TextDataTable()
			Me.Adapter.Fill(dataTable)
			Return dataTable
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function Update(ByVal dataTable As DataSet_Texte.T_TextDataTable) As Integer
			Return Me.Adapter.Update(dataTable)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function Update(ByVal dataSet As DataSet_Texte) As Integer
			Return Me.Adapter.Update(dataSet, "T_Text")
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
			Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
			Return Me.Adapter.Update(dataRows)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
		Public Overloads Overridable Function Delete(ByVal Original_Key As Long, ByVal Original_TextNb As Global.System.Nullable(Of Long), ByVal Original_Length As Global.System.Nullable(Of Long)) As Integer
			CType(Me.Adapter.DeleteCommand.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Key,Long)
			If (Original_TextNb.HasValue = true) Then
				CType(Me.Adapter.DeleteCommand.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
				CType(Me.Adapter.DeleteCommand.Parameters(2),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_TextNb.Value,Long)
			Else
				CType(Me.Adapter.DeleteCommand.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
				CType(Me.Adapter.DeleteCommand.Parameters(2),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
			End If
			If (Original_Length.HasValue = true) Then
				CType(Me.Adapter.DeleteCommand.Parameters(3),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
				CType(Me.Adapter.DeleteCommand.Parameters(4),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Length.Value,Long)
			Else
				CType(Me.Adapter.DeleteCommand.Parameters(3),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
				CType(Me.Adapter.DeleteCommand.Parameters(4),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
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
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
		Public Overloads Overridable Function Insert(ByVal Key As Long, ByVal TextNb As Global.System.Nullable(Of Long), ByVal Length As Global.System.Nullable(Of Long), ByVal Text_1() As Byte, ByVal Text_2() As Byte, ByVal Text_3() As Byte, ByVal Text_4() As Byte, ByVal Text_5() As Byte, ByVal Text_6() As Byte) As Integer
			CType(Me.Adapter.InsertCommand.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = CType(Key,Long)
			If (TextNb.HasValue = true) Then
				CType(Me.Adapter.InsertCommand.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = CType(TextNb.Value,Long)
			Else
				CType(Me.Adapter.InsertCommand.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
			End If
			If (Length.HasValue = true) Then
				CType(Me.Adapter.InsertCommand.Parameters(2),Devart.Data.SQLite.SQLiteParameter).Value = CType(Length.Value,Long)
			Else
				CType(Me.Adapter.InsertCommand.Parameters(2),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
			End If
			If (Text_1 Is Nothing) Then
				CType(Me.Adapter.InsertCommand.Parameters(3),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
			Else
				CType(Me.Adapter.InsertCommand.Parameters(3),Devart.Data.SQLite.SQLiteParameter).Value = CType(Text_1,Byte())
			End If
			If (Text_2 Is Nothing) Then
				CType(Me.Adapter.InsertCommand.Parameters(4),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
			Else
				CType(Me.Adapter.InsertCommand.Parameters(4),Devart.Data.SQLite.SQLiteParameter).Value = CType(Text_2,Byte())
			End If
			If (Text_3 Is Nothing) Then
				CType(Me.Adapter.InsertCommand.Parameters(5),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
			Else
				CType(Me.Adapter.InsertCommand.Parameters(5),Devart.Data.SQLite.SQLiteParameter).Value = CType(Text_3,Byte())
			End If
			If (Text_4 Is Nothing) Then
				CType(Me.Adapter.InsertCommand.Parameters(6),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
			Else
				CType(Me.Adapter.InsertCommand.Parameters(6),Devart.Data.SQLite.SQLiteParameter).Value = CType(Text_4,Byte())
			End If
			If (Text_5 Is Nothing) Then
				CType(Me.Adapter.InsertCommand.Parameters(7),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
			Else
				CType(Me.Adapter.InsertCommand.Parameters(7),Devart.Data.SQLite.SQLiteParameter).Value = CType(Text_5,Byte())
			End If
			If (Text_6 Is Nothing) Then
				CType(Me.Adapter.InsertCommand.Parameters(8),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
			Else
				CType(Me.Adapter.InsertCommand.Parameters(8),Devart.Data.SQLite.SQLiteParameter).Value = CType(Text_6,Byte())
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
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
		Public Overloads Overridable Function Update(ByVal Key As Long, ByVal TextNb As Global.System.Nullable(Of Long), ByVal Length As Global.System.Nullable(Of Long), ByVal Text_1() As Byte, ByVal Text_2() As Byte, ByVal Text_3() As Byte, ByVal Text_4() As Byte, ByVal Text_5() As Byte, ByVal Text_6() As Byte, ByVal Original_Key As Long, ByVal Original_TextNb As Global.System.Nullable(Of Long), ByVal Original_Length As Global.System.Nullable(Of Long)) As Integer
			CType(Me.Adapter.UpdateCommand.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = CType(Key,Long)
			If (TextNb.HasValue = true) Then
				CType(Me.Adapter.UpdateCommand.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = CType(TextNb.Value,Long)
			Else
				CType(Me.Adapter.UpdateCommand.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
			End If
			If (Length.HasValue = true) Then
				CType(Me.Adapter.UpdateCommand.Parameters(2),Devart.Data.SQLite.SQLiteParameter).Value = CType(Length.Value,Long)
			Else
				CType(Me.Adapter.UpdateCommand.Parameters(2),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
			End If
			If (Text_1 Is Nothing) Then
				CType(Me.Adapter.UpdateCommand.Parameters(3),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
			Else
				CType(Me.Adapter.UpdateCommand.Parameters(3),Devart.Data.SQLite.SQLiteParameter).Value = CType(Text_1,Byte())
			End If
			If (Text_2 Is Nothing) Then
				CType(Me.Adapter.UpdateCommand.Parameters(4),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
			Else
				CType(Me.Adapter.UpdateCommand.Parameters(4),Devart.Data.SQLite.SQLiteParameter).Value = CType(Text_2,Byte())
			End If
			If (Text_3 Is Nothing) Then
				CType(Me.Adapter.UpdateCommand.Parameters(5),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
			Else
				CType(Me.Adapter.UpdateCommand.Parameters(5),Devart.Data.SQLite.SQLiteParameter).Value = CType(Text_3,Byte())
			End If
			If (Text_4 Is Nothing) Then
				CType(Me.Adapter.UpdateCommand.Parameters(6),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
			Else
				CType(Me.Adapter.UpdateCommand.Parameters(6),Devart.Data.SQLite.SQLiteParameter).Value = CType(Text_4,Byte())
			End If
			If (Text_5 Is Nothing) Then
				CType(Me.Adapter.UpdateCommand.Parameters(7),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
			Else
				CType(Me.Adapter.UpdateCommand.Parameters(7),Devart.Data.SQLite.SQLiteParameter).Value = CType(Text_5,Byte())
			End If
			If (Text_6 Is Nothing) Then
				CType(Me.Adapter.UpdateCommand.Parameters(8),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
			Else
				CType(Me.Adapter.UpdateCommand.Parameters(8),Devart.Data.SQLite.SQLiteParameter).Value = CType(Text_6,Byte())
			End If
			CType(Me.Adapter.UpdateCommand.Parameters(9),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Key,Long)
			If (Original_TextNb.HasValue = true) Then
				CType(Me.Adapter.UpdateCommand.Parameters(10),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
				CType(Me.Adapter.UpdateCommand.Parameters(11),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_TextNb.Value,Long)
			Else
				CType(Me.Adapter.UpdateCommand.Parameters(10),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
				CType(Me.Adapter.UpdateCommand.Parameters(11),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
			End If
			If (Original_Length.HasValue = true) Then
				CType(Me.Adapter.UpdateCommand.Parameters(12),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
				CType(Me.Adapter.UpdateCommand.Parameters(13),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Length.Value,Long)
			Else
				CType(Me.Adapter.UpdateCommand.Parameters(12),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
				CType(Me.Adapter.UpdateCommand.Parameters(13),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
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
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
		Public Overloads Overridable Function Update(ByVal TextNb As Global.System.Nullable(Of Long), ByVal Length As Global.System.Nullable(Of Long), ByVal Text_1() As Byte, ByVal Text_2() As Byte, ByVal Text_3() As Byte, ByVal Text_4() As Byte, ByVal Text_5() As Byte, ByVal Text_6() As Byte, ByVal Original_Key As Long, ByVal Original_TextNb As Global.System.Nullable(Of Long), ByVal Original_Length As Global.System.Nullable(Of Long)) As Integer
			Return Me.Update(Original_Key, TextNb, Length, Text_1, Text_2, Text_3, Text_4, Text_5, Text_6, Original_Key, Original_TextNb, Original_Length)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function GetCountOfRows() As Global.System.Nullable(Of Long)
			Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(1)
			Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
			If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
						<> Global.System.Data.ConnectionState.Open) Then
				command.Connection.Open
			End If
			Dim returnValue As Object
			Try 
				returnValue = command.ExecuteScalar
			Finally
				If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
					command.Connection.Close
				End If
			End Try
			If ((returnValue Is Nothing)  _
						OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
				Return New Global.System.Nullable(Of Long)()
			Else
				Return New Global.System.Nullable(Of Long)(CType(returnValue,Long))
			End If
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
		Public Overloads Overridable Function UpdateByTextNb(ByVal Length As Global.System.Nullable(Of Long), ByVal Text_1() As Byte, ByVal Text_2() As Byte, ByVal Text_3() As Byte, ByVal Text_4() As Byte, ByVal Text_5() As Byte, ByVal Text_6() As Byte, ByVal TextNb As Global.System.Nullable(Of Long)) As Integer
			Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(3)
			If (Length.HasValue = true) Then
				CType(command.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = CType(Length.Value,Long)
			Else
				CType(command.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
			End If
			If (Text_1 Is Nothing) Then
				CType(command.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
			Else
				CType(command.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = CType(Text_1,Byte())
			End If
			If (Text_2 Is Nothing) Then
				CType(command.Parameters(2),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
			Else
				CType(command.Parameters(2),Devart.Data.SQLite.SQLiteParameter).Value = CType(Text_2,Byte())
			End If
			If (Text_3 Is Nothing) Then
				CType(command.Parameters(3),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
			Else
				CType(command.Parameters(3),Devart.Data.SQLite.SQLiteParameter).Value = CType(Text_3,Byte())
			End If
			If (Text_4 Is Nothing) Then
				CType(command.Parameters(4),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
			Else
				CType(command.Parameters(4),Devart.Data.SQLite.SQLiteParameter).Value = CType(Text_4,Byte())
			End If
			If (Text_5 Is Nothing) Then
				CType(command.Parameters(5),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
			Else
				CType(command.Parameters(5),Devart.Data.SQLite.SQLiteParameter).Value = CType(Text_5,Byte())
			End If
			If (Text_6 Is Nothing) Then
				CType(command.Parameters(6),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
			Else
				CType(command.Parameters(6),Devart.Data.SQLite.SQLiteParameter).Value = CType(Text_6,Byte())
			End If
			If (TextNb.HasValue = true) Then
				CType(command.Parameters(7),Devart.Data.SQLite.SQLiteParameter).Value = CType(TextNb.Value,Long)
			Else
				CType(command.Parameters(7),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
			End If
			Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
			If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
						<> Global.System.Data.ConnectionState.Open) Then
				command.Connection.Open
			End If
			Dim returnValue As Integer
			Try 
				returnValue = command.ExecuteNonQuery
			Finally
				If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
					command.Connection.Close
				End If
			End Try
			Return returnValue
		End Function
	End Class
	
End Namespace
