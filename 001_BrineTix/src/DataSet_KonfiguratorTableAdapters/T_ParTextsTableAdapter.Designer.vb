Option Strict Off
Option Explicit On

Namespace DataSet_KonfiguratorTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class T_ParTextsTableAdapter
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
        Public Property Connection() As Devart.Data.SQLite.SQLiteConnection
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
                        CType(Me.CommandCollection(i),Global.System.Data.IDbCommand).Connection = value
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
                    CType(Me.CommandCollection(i),Global.System.Data.Common.DbCommand).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    CType(Me.Adapter.DeleteCommand,Global.System.Data.Common.DbCommand).Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    CType(Me.Adapter.InsertCommand,Global.System.Data.Common.DbCommand).Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    CType(Me.Adapter.UpdateCommand,Global.System.Data.Common.DbCommand).Transaction = Me._transaction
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
            tableMapping.DataSetTable = "T_ParTexts"
            tableMapping.ColumnMappings.Add("ParNb", "ParNb")
            tableMapping.ColumnMappings.Add("Text_1", "Text_1")
            tableMapping.ColumnMappings.Add("Text_2", "Text_2")
            tableMapping.ColumnMappings.Add("Text_3", "Text_3")
            tableMapping.ColumnMappings.Add("Einheit", "Einheit")
            tableMapping.ColumnMappings.Add("Auswahl", "Auswahl")
            tableMapping.ColumnMappings.Add("Key", "Key")
            tableMapping.ColumnMappings.Add("Default", "Default")
            tableMapping.ColumnMappings.Add("Text_4", "Text_4")
            tableMapping.ColumnMappings.Add("Text_5", "Text_5")
            tableMapping.ColumnMappings.Add("Text_6", "Text_6")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM ""main"".""T_ParTexts"" WHERE (((:IsNull_ParNb = 1 AND ""ParNb"" IS NULL) O"& _ 
                "R (""ParNb"" = :Original_ParNb)) AND ((:IsNull_Text_1 = 1 AND ""Text_1"" IS NULL) OR "& _ 
                "(""Text_1"" = :Original_Text_1)) AND ((:IsNull_Text_2 = 1 AND ""Text_2"" IS NULL) OR "& _ 
                "(""Text_2"" = :Original_Text_2)) AND ((:IsNull_Text_3 = 1 AND ""Text_3"" IS NULL) OR "& _ 
                "(""Text_3"" = :Original_Text_3)) AND ((:IsNull_Einheit = 1 AND ""Einheit"" IS NULL) O"& _ 
                "R (""Einheit"" = :Original_Einheit)) AND ((:IsNull_Auswahl = 1 AND ""Auswahl"" IS NU"& _ 
                "LL) OR (""Auswahl"" = :Original_Auswahl)) AND (""Key"" = :Original_Key) AND ((:IsNull"& _ 
                "_Default = 1 AND ""Default"" IS NULL) OR (""Default"" = :Original_Default)) AND ((:Is"& _ 
                "Null_Text_4 = 1 AND ""Text_4"" IS NULL) OR (""Text_4"" = :Original_Text_4)) AND ((:I"& _ 
                "sNull_Text_5 = 1 AND ""Text_5"" IS NULL) OR (""Text_5"" = :Original_Text_5)) AND ((:"& _ 
                "IsNull_Text_6 = 1 AND ""Text_6"" IS NULL) OR (""Text_6"" = :Original_Text_6)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_ParNb"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "ParNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_ParNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "ParNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Text_1"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "Text_1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Text_1"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Text_1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Text_2"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "Text_2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Text_2"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Text_2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Text_3"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "Text_3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Text_3"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Text_3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Einheit"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "Einheit"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Einheit"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Einheit"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Auswahl"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "Auswahl"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Auswahl"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int16
            param.IsNullable = true
            param.SourceColumn = "Auswahl"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Key"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Default"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "Default"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Default"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Default"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Text_4"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "Text_4"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Text_4"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Text_4"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Text_5"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "Text_5"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Text_5"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Text_5"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Text_6"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "Text_6"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Text_6"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Text_6"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO ""main"".""T_ParTexts"" (""ParNb"", ""Text_1"", ""Text_2"", ""Text_3"", ""Einhe"& _ 
                "it"", ""Auswahl"", ""Key"", ""Default"", ""Text_4"", ""Text_5"", ""Text_6"") VALUES (:ParNb, "& _ 
                ":Text_1, :Text_2, :Text_3, :Einheit, :Auswahl, :Key, :Default, :Text_4, :Text_5, :"& _ 
                "Text_6)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ParNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "ParNb"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_1"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Text_1"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_2"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Text_2"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_3"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Text_3"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Einheit"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Einheit"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Auswahl"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int16
            param.IsNullable = true
            param.SourceColumn = "Auswahl"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Key"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Default"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Default"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_4"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Text_4"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_5"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Text_5"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_6"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Text_6"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE ""main"".""T_ParTexts"" SET ""ParNb"" = :ParNb, ""Text_1"" = :Text_1, ""Text_2"""& _ 
                " = :Text_2, ""Text_3"" = :Text_3, ""Einheit"" = :Einheit, ""Auswahl"" = :Auswahl, ""Ke"& _ 
                "y"" = :Key, ""Default"" = :Default, ""Text_4"" = :Text_4, ""Text_5"" = :Text_5, ""Text_"& _ 
                "6"" = :Text_6 WHERE (((:IsNull_ParNb = 1 AND ""ParNb"" IS NULL) OR (""ParNb"" = :Orig"& _ 
                "inal_ParNb)) AND ((:IsNull_Text_1 = 1 AND ""Text_1"" IS NULL) OR (""Text_1"" = :Orig"& _ 
                "inal_Text_1)) AND ((:IsNull_Text_2 = 1 AND ""Text_2"" IS NULL) OR (""Text_2"" = :Orig"& _ 
                "inal_Text_2)) AND ((:IsNull_Text_3 = 1 AND ""Text_3"" IS NULL) OR (""Text_3"" = :Orig"& _ 
                "inal_Text_3)) AND ((:IsNull_Einheit = 1 AND ""Einheit"" IS NULL) OR (""Einheit"" = :"& _ 
                "Original_Einheit)) AND ((:IsNull_Auswahl = 1 AND ""Auswahl"" IS NULL) OR (""Auswahl"""& _ 
                " = :Original_Auswahl)) AND (""Key"" = :Original_Key) AND ((:IsNull_Default = 1 AND """& _ 
                "Default"" IS NULL) OR (""Default"" = :Original_Default)) AND ((:IsNull_Text_4 = 1 AND"& _ 
                " ""Text_4"" IS NULL) OR (""Text_4"" = :Original_Text_4)) AND ((:IsNull_Text_5 = 1 AND "& _ 
                """Text_5"" IS NULL) OR (""Text_5"" = :Original_Text_5)) AND ((:IsNull_Text_6 = 1 AND"& _ 
                " ""Text_6"" IS NULL) OR (""Text_6"" = :Original_Text_6)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ParNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "ParNb"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_1"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Text_1"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_2"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Text_2"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_3"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Text_3"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Einheit"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Einheit"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Auswahl"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int16
            param.IsNullable = true
            param.SourceColumn = "Auswahl"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Key"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Default"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Default"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_4"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Text_4"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_5"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Text_5"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_6"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Text_6"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_ParNb"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "ParNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_ParNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "ParNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Text_1"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "Text_1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Text_1"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Text_1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Text_2"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "Text_2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Text_2"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Text_2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Text_3"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "Text_3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Text_3"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Text_3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Einheit"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "Einheit"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Einheit"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Einheit"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Auswahl"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "Auswahl"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Auswahl"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int16
            param.IsNullable = true
            param.SourceColumn = "Auswahl"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Key"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Default"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "Default"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Default"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Default"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Text_4"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "Text_4"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Text_4"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Text_4"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Text_5"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "Text_5"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Text_5"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Text_5"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Text_6"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "Text_6"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Text_6"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Text_6"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Devart.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = My.MySettings.Default.Connection_Konfigurator
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Devart.Data.SQLite.SQLiteCommand(1) {}
            Me._commandCollection(0) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT ParNb, Text_1, Text_2, Text_3, Einheit, Auswahl, ""Key"", ""Default"", Text_4,"& _ 
                " Text_5, Text_6 FROM T_ParTexts"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT ParNb, Text_1, Text_2, Text_3, Einheit, Auswahl, ""Key"", ""Default"", Text_4,"& _ 
                " Text_5, Text_6 FROM T_ParTexts WHERE (ParNb = :Param1)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Dim param As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Param1"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "ParNb"
            Me._commandCollection(1).Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSet_Konfigurator.T_ParTextsDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DataSet_Konfigurator.T_ParTextsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DataSet_Konfigurator.T_ParTextsDataTable = New DataSet_Konfigurator.T_ParTextsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetRowByParNb(ByVal Param1 As Global.System.Nullable(Of Long)) As DataSet_Konfigurator.T_ParTextsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Param1.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.System.Data.IDataParameter).Value = CType(Param1.Value,Long)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DataSet_Konfigurator.T_ParTextsDataTable = New DataSet_Konfigurator.T_ParTextsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DataSet_Konfigurator.T_ParTextsDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DataSet_Konfigurator) As Integer
            Return Me.Adapter.Update(dataSet, "T_ParTexts")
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
        Public Overloads Overridable Function Delete(ByVal Original_ParNb As Global.System.Nullable(Of Long), ByVal Original_Text_1 As String, ByVal Original_Text_2 As String, ByVal Original_Text_3 As String, ByVal Original_Einheit As String, ByVal Original_Auswahl As Global.System.Nullable(Of Short), ByVal Original_Key As Long, ByVal Original_Default As Global.System.Nullable(Of Long), ByVal Original_Text_4 As String, ByVal Original_Text_5 As String, ByVal Original_Text_6 As String) As Integer
            If (Original_ParNb.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(0),Global.System.Data.IDataParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(1),Global.System.Data.IDataParameter).Value = CType(Original_ParNb.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(0),Global.System.Data.IDataParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(1),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_Text_1 Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(2),Global.System.Data.IDataParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(3),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(2),Global.System.Data.IDataParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(3),Global.System.Data.IDataParameter).Value = CType(Original_Text_1,String)
            End If
            If (Original_Text_2 Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(4),Global.System.Data.IDataParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(5),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(4),Global.System.Data.IDataParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(5),Global.System.Data.IDataParameter).Value = CType(Original_Text_2,String)
            End If
            If (Original_Text_3 Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(6),Global.System.Data.IDataParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(7),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(6),Global.System.Data.IDataParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(7),Global.System.Data.IDataParameter).Value = CType(Original_Text_3,String)
            End If
            If (Original_Einheit Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(8),Global.System.Data.IDataParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(9),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(8),Global.System.Data.IDataParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(9),Global.System.Data.IDataParameter).Value = CType(Original_Einheit,String)
            End If
            If (Original_Auswahl.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(10),Global.System.Data.IDataParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(11),Global.System.Data.IDataParameter).Value = CType(Original_Auswahl.Value,Short)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(10),Global.System.Data.IDataParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(11),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            End If
            CType(Me.Adapter.DeleteCommand.Parameters(12),Global.System.Data.IDataParameter).Value = CType(Original_Key,Long)
            If (Original_Default.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(13),Global.System.Data.IDataParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(14),Global.System.Data.IDataParameter).Value = CType(Original_Default.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(13),Global.System.Data.IDataParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(14),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_Text_4 Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(15),Global.System.Data.IDataParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(16),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(15),Global.System.Data.IDataParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(16),Global.System.Data.IDataParameter).Value = CType(Original_Text_4,String)
            End If
            If (Original_Text_5 Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(17),Global.System.Data.IDataParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(18),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(17),Global.System.Data.IDataParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(18),Global.System.Data.IDataParameter).Value = CType(Original_Text_5,String)
            End If
            If (Original_Text_6 Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(19),Global.System.Data.IDataParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(20),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(19),Global.System.Data.IDataParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(20),Global.System.Data.IDataParameter).Value = CType(Original_Text_6,String)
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
        Public Overloads Overridable Function Insert(ByVal ParNb As Global.System.Nullable(Of Long), ByVal Text_1 As String, ByVal Text_2 As String, ByVal Text_3 As String, ByVal Einheit As String, ByVal Auswahl As Global.System.Nullable(Of Short), ByVal Key As Long, ByVal _Default As Global.System.Nullable(Of Long), ByVal Text_4 As String, ByVal Text_5 As String, ByVal Text_6 As String) As Integer
            If (ParNb.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(0),Global.System.Data.IDataParameter).Value = CType(ParNb.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(0),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            End If
            If (Text_1 Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(1),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(1),Global.System.Data.IDataParameter).Value = CType(Text_1,String)
            End If
            If (Text_2 Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(2),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(2),Global.System.Data.IDataParameter).Value = CType(Text_2,String)
            End If
            If (Text_3 Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(3),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(3),Global.System.Data.IDataParameter).Value = CType(Text_3,String)
            End If
            If (Einheit Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(4),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(4),Global.System.Data.IDataParameter).Value = CType(Einheit,String)
            End If
            If (Auswahl.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(5),Global.System.Data.IDataParameter).Value = CType(Auswahl.Value,Short)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(5),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            End If
            CType(Me.Adapter.InsertCommand.Parameters(6),Global.System.Data.IDataParameter).Value = CType(Key,Long)
            If (_Default.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(7),Global.System.Data.IDataParameter).Value = CType(_Default.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(7),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            End If
            If (Text_4 Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(8),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(8),Global.System.Data.IDataParameter).Value = CType(Text_4,String)
            End If
            If (Text_5 Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(9),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(9),Global.System.Data.IDataParameter).Value = CType(Text_5,String)
            End If
            If (Text_6 Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(10),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(10),Global.System.Data.IDataParameter).Value = CType(Text_6,String)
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
        Public Overloads Overridable Function Update(ByVal ParNb As Global.System.Nullable(Of Long), ByVal Text_1 As String, ByVal Text_2 As String, ByVal Text_3 As String, ByVal Einheit As String, ByVal Auswahl As Global.System.Nullable(Of Short), ByVal Key As Long, ByVal _Default As Global.System.Nullable(Of Long), ByVal Text_4 As String, ByVal Text_5 As String, ByVal Text_6 As String, ByVal Original_ParNb As Global.System.Nullable(Of Long), ByVal Original_Text_1 As String, ByVal Original_Text_2 As String, ByVal Original_Text_3 As String, ByVal Original_Einheit As String, ByVal Original_Auswahl As Global.System.Nullable(Of Short), ByVal Original_Key As Long, ByVal Original_Default As Global.System.Nullable(Of Long), ByVal Original_Text_4 As String, ByVal Original_Text_5 As String, ByVal Original_Text_6 As String) As Integer
            If (ParNb.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(0),Global.System.Data.IDataParameter).Value = CType(ParNb.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(0),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            End If
            If (Text_1 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(1),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(1),Global.System.Data.IDataParameter).Value = CType(Text_1,String)
            End If
            If (Text_2 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(2),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(2),Global.System.Data.IDataParameter).Value = CType(Text_2,String)
            End If
            If (Text_3 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(3),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(3),Global.System.Data.IDataParameter).Value = CType(Text_3,String)
            End If
            If (Einheit Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(4),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(4),Global.System.Data.IDataParameter).Value = CType(Einheit,String)
            End If
            If (Auswahl.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(5),Global.System.Data.IDataParameter).Value = CType(Auswahl.Value,Short)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(5),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            End If
            CType(Me.Adapter.UpdateCommand.Parameters(6),Global.System.Data.IDataParameter).Value = CType(Key,Long)
            If (_Default.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(7),Global.System.Data.IDataParameter).Value = CType(_Default.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(7),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            End If
            If (Text_4 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(8),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(8),Global.System.Data.IDataParameter).Value = CType(Text_4,String)
            End If
            If (Text_5 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(9),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(9),Global.System.Data.IDataParameter).Value = CType(Text_5,String)
            End If
            If (Text_6 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(10),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(10),Global.System.Data.IDataParameter).Value = CType(Text_6,String)
            End If
            If (Original_ParNb.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(11),Global.System.Data.IDataParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(12),Global.System.Data.IDataParameter).Value = CType(Original_ParNb.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(11),Global.System.Data.IDataParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(12),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_Text_1 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(13),Global.System.Data.IDataParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(14),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(13),Global.System.Data.IDataParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(14),Global.System.Data.IDataParameter).Value = CType(Original_Text_1,String)
            End If
            If (Original_Text_2 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(15),Global.System.Data.IDataParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(16),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(15),Global.System.Data.IDataParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(16),Global.System.Data.IDataParameter).Value = CType(Original_Text_2,String)
            End If
            If (Original_Text_3 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(17),Global.System.Data.IDataParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(18),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(17),Global.System.Data.IDataParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(18),Global.System.Data.IDataParameter).Value = CType(Original_Text_3,String)
            End If
            If (Original_Einheit Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(19),Global.System.Data.IDataParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(20),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(19),Global.System.Data.IDataParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(20),Global.System.Data.IDataParameter).Value = CType(Original_Einheit,String)
            End If
            If (Original_Auswahl.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(21),Global.System.Data.IDataParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(22),Global.System.Data.IDataParameter).Value = CType(Original_Auswahl.Value,Short)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(21),Global.System.Data.IDataParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(22),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            End If
            CType(Me.Adapter.UpdateCommand.Parameters(23),Global.System.Data.IDataParameter).Value = CType(Original_Key,Long)
            If (Original_Default.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(24),Global.System.Data.IDataParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(25),Global.System.Data.IDataParameter).Value = CType(Original_Default.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(24),Global.System.Data.IDataParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(25),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_Text_4 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(26),Global.System.Data.IDataParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(27),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(26),Global.System.Data.IDataParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(27),Global.System.Data.IDataParameter).Value = CType(Original_Text_4,String)
            End If
            If (Original_Text_5 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(28),Global.System.Data.IDataParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(29),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(28),Global.System.Data.IDataParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(29),Global.System.Data.IDataParameter).Value = CType(Original_Text_5,String)
            End If
            If (Original_Text_6 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(30),Global.System.Data.IDataParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(31),Global.System.Data.IDataParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(30),Global.System.Data.IDataParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(31),Global.System.Data.IDataParameter).Value = CType(Original_Text_6,String)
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
        Public Overloads Overridable Function Update(ByVal Text_1 As String, ByVal Text_2 As String, ByVal Text_3 As String, ByVal Einheit As String, ByVal Auswahl As Global.System.Nullable(Of Short), ByVal Key As Long, ByVal _Default As Global.System.Nullable(Of Long), ByVal Text_4 As String, ByVal Text_5 As String, ByVal Text_6 As String, ByVal Original_ParNb As Global.System.Nullable(Of Long), ByVal Original_Text_1 As String, ByVal Original_Text_2 As String, ByVal Original_Text_3 As String, ByVal Original_Einheit As String, ByVal Original_Auswahl As Global.System.Nullable(Of Short), ByVal Original_Key As Long, ByVal Original_Default As Global.System.Nullable(Of Long), ByVal Original_Text_4 As String, ByVal Original_Text_5 As String, ByVal Original_Text_6 As String) As Integer
            Return Me.Update(Original_ParNb, Text_1, Text_2, Text_3, Einheit, Auswahl, Key, _Default, Text_4, Text_5, Text_6, Original_ParNb, Original_Text_1, Original_Text_2, Original_Text_3, Original_Einheit, Original_Auswahl, Original_Key, Original_Default, Original_Text_4, Original_Text_5, Original_Text_6)
        End Function
    End Class
    
End Namespace
