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
    Public Class T_AuswahlTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.Devart.Data.SQLite.SQLiteDataAdapter
        
        Private _connection As Global.Devart.Data.SQLite.SQLiteConnection
        
        Private _transaction As Global.System.Data.Common.DbTransaction
        
        Private _commandCollection() As Global.Devart.Data.SQLite.SQLiteCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.Devart.Data.SQLite.SQLiteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Connection() As Global.Devart.Data.SQLite.SQLiteConnection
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
                        CType(Me.CommandCollection(i),Global.Devart.Data.SQLite.SQLiteCommand).Connection = value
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
        Protected ReadOnly Property CommandCollection() As Global.Devart.Data.SQLite.SQLiteCommand()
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
            Me._adapter = New Global.Devart.Data.SQLite.SQLiteDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "T_Auswahl"
            tableMapping.ColumnMappings.Add("Key", "Key")
            tableMapping.ColumnMappings.Add("TypNb", "TypNb")
            tableMapping.ColumnMappings.Add("WahlNb", "WahlNb")
            tableMapping.ColumnMappings.Add("Text_1", "Text_1")
            tableMapping.ColumnMappings.Add("Text_2", "Text_2")
            tableMapping.ColumnMappings.Add("Text_3", "Text_3")
            tableMapping.ColumnMappings.Add("Text_4", "Text_4")
            tableMapping.ColumnMappings.Add("Text_5", "Text_5")
            tableMapping.ColumnMappings.Add("Text_6", "Text_6")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM ""main"".""T_Auswahl"" WHERE ((""Key"" = :Original_Key) AND ((:IsNull_Typ"& _ 
                "Nb = 1 AND ""TypNb"" IS NULL) OR (""TypNb"" = :Original_TypNb)) AND ((:IsNull_Wah"& _ 
                "lNb = 1 AND ""WahlNb"" IS NULL) OR (""WahlNb"" = :Original_WahlNb)) AND ((:IsNull_"& _ 
                "Text_1 = 1 AND ""Text_1"" IS NULL) OR (""Text_1"" = :Original_Text_1)) AND ((:IsN"& _ 
                "ull_Text_2 = 1 AND ""Text_2"" IS NULL) OR (""Text_2"" = :Original_Text_2)) AND (("& _ 
                ":IsNull_Text_3 = 1 AND ""Text_3"" IS NULL) OR (""Text_3"" = :Original_Text_3)) AND"& _ 
                " ((:IsNull_Text_4 = 1 AND ""Text_4"" IS NULL) OR (""Text_4"" = :Original_Text_4)) "& _ 
                "AND ((:IsNull_Text_5 = 1 AND ""Text_5"" IS NULL) OR (""Text_5"" = :Original_Text_"& _ 
                "5)) AND ((:IsNull_Text_6 = 1 AND ""Text_6"" IS NULL) OR (""Text_6"" = :Original_T"& _ 
                "ext_6)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.Devart.Data.SQLite.SQLiteParameter = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Key"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_TypNb"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Variant
            param.IsNullable = true
            param.SourceColumn = "TypNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_TypNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "TypNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_WahlNb"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Variant
            param.IsNullable = true
            param.SourceColumn = "WahlNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_WahlNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "WahlNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Text_1"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Variant
            param.IsNullable = true
            param.SourceColumn = "Text_1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Text_1"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Text_1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Text_2"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Variant
            param.IsNullable = true
            param.SourceColumn = "Text_2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Text_2"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Text_2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Text_3"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Variant
            param.IsNullable = true
            param.SourceColumn = "Text_3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Text_3"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Text_3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Text_4"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Variant
            param.IsNullable = true
            param.SourceColumn = "Text_4"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Text_4"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Text_4"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Text_5"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Variant
            param.IsNullable = true
            param.SourceColumn = "Text_5"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Text_5"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Text_5"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Text_6"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Variant
            param.IsNullable = true
            param.SourceColumn = "Text_6"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Text_6"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Text_6"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO ""main"".""T_Auswahl"" (""Key"", ""TypNb"", ""WahlNb"", ""Text_1"", ""Text_2"", ""T"& _ 
                "ext_3"", ""Text_4"", ""Text_5"", ""Text_6"") VALUES (:Key, :TypNb, :WahlNb, :Text_1,"& _ 
                " :Text_2, :Text_3, :Text_4, :Text_5, :Text_6)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Key"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "TypNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "TypNb"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "WahlNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "WahlNb"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_1"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Text_1"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_2"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Text_2"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_3"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Text_3"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_4"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Text_4"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_5"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Text_5"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_6"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Text_6"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE ""main"".""T_Auswahl"" SET ""Key"" = :Key, ""TypNb"" = :TypNb, ""WahlNb"" = :Wahl"& _ 
                "Nb, ""Text_1"" = :Text_1, ""Text_2"" = :Text_2, ""Text_3"" = :Text_3, ""Text_4"" = :T"& _ 
                "ext_4, ""Text_5"" = :Text_5, ""Text_6"" = :Text_6 WHERE ((""Key"" = :Original_Key) "& _ 
                "AND ((:IsNull_TypNb = 1 AND ""TypNb"" IS NULL) OR (""TypNb"" = :Original_TypNb)) "& _ 
                "AND ((:IsNull_WahlNb = 1 AND ""WahlNb"" IS NULL) OR (""WahlNb"" = :Original_WahlNb"& _ 
                ")) AND ((:IsNull_Text_1 = 1 AND ""Text_1"" IS NULL) OR (""Text_1"" = :Original_Te"& _ 
                "xt_1)) AND ((:IsNull_Text_2 = 1 AND ""Text_2"" IS NULL) OR (""Text_2"" = :Original"& _ 
                "_Text_2)) AND ((:IsNull_Text_3 = 1 AND ""Text_3"" IS NULL) OR (""Text_3"" = :Origi"& _ 
                "nal_Text_3)) AND ((:IsNull_Text_4 = 1 AND ""Text_4"" IS NULL) OR (""Text_4"" = :Or"& _ 
                "iginal_Text_4)) AND ((:IsNull_Text_5 = 1 AND ""Text_5"" IS NULL) OR (""Text_5"" ="& _ 
                " :Original_Text_5)) AND ((:IsNull_Text_6 = 1 AND ""Text_6"" IS NULL) OR (""Text_6"""& _ 
                " = :Original_Text_6)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Key"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "TypNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "TypNb"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "WahlNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "WahlNb"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_1"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Text_1"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_2"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Text_2"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_3"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Text_3"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_4"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Text_4"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_5"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Text_5"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_6"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Text_6"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Key"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_TypNb"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Variant
            param.IsNullable = true
            param.SourceColumn = "TypNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_TypNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "TypNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_WahlNb"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Variant
            param.IsNullable = true
            param.SourceColumn = "WahlNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_WahlNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "WahlNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Text_1"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Variant
            param.IsNullable = true
            param.SourceColumn = "Text_1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Text_1"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Text_1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Text_2"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Variant
            param.IsNullable = true
            param.SourceColumn = "Text_2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Text_2"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Text_2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Text_3"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Variant
            param.IsNullable = true
            param.SourceColumn = "Text_3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Text_3"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Text_3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Text_4"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Variant
            param.IsNullable = true
            param.SourceColumn = "Text_4"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Text_4"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Text_4"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Text_5"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Variant
            param.IsNullable = true
            param.SourceColumn = "Text_5"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Text_5"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Text_5"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Text_6"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Variant
            param.IsNullable = true
            param.SourceColumn = "Text_6"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Text_6"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Text_6"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.Devart.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = My.MySettings.Default.Connection_Konfigurator
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.Devart.Data.SQLite.SQLiteCommand(3) {}
            Me._commandCollection(0) = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT ""Key"", TypNb, WahlNb, Text_1, Text_2, Text_3, Text_4, Text_5, Text_6 FROM T_"& _ 
                "Auswahl"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT COUNT(*) FROM T_Auswahl WHERE ""TypNb""=:TypNb"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.Devart.Data.SQLite.SQLiteParameter = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "TypNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "TypNb"
            Me._commandCollection(1).Parameters.Add(param)
            Me._commandCollection(2) = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT ""Key"", TypNb, WahlNb, Text_1, Text_2, Text_3, Text_4, Text_5, Text_6 FROM T_"& _ 
                "Auswahl WHERE (TypNb = :TypNb) AND (Text_1 = :Text) OR (TypNb = :TypNb) AND (Tex"& _ 
                "t_2 = :Text) OR (TypNb = :TypNb) AND (Text_3 = :Text)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "TypNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "TypNb"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Text
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Text_1"
            Me._commandCollection(2).Parameters.Add(param)
            Me._commandCollection(3) = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT ""Key"", TypNb, WahlNb, Text_1, Text_2, Text_3, Text_4, Text_5, Text_6 FROM T_"& _ 
                "Auswahl WHERE (TypNb = :TypNb) AND (WahlNb = :WahlNb)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "TypNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "TypNb"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "WahlNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "WahlNb"
            Me._commandCollection(3).Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSet_Konfigurator.T_AuswahlDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DataSet_Konfigurator.T_AuswahlDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DataSet_Konfigurator.T_AuswahlDataTable = New DataSet_Konfigurator.T_AuswahlDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetRowByTypNbAndText(ByVal TypNb As Global.System.Nullable(Of Long), ByVal Text As String) As DataSet_Konfigurator.T_AuswahlDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (TypNb.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.Devart.Common.DbParameterBase).Value = CType(TypNb.Value,Long)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Text Is Nothing) Then
                CType(Me.Adapter.SelectCommand.Parameters(1),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.SelectCommand.Parameters(1),Global.Devart.Common.DbParameterBase).Value = CType(Text,String)
            End If
            Dim dataTable As DataSet_Konfigurator.T_AuswahlDataTable = New DataSet_Konfigurator.T_AuswahlDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetRowByTypNbANDWahlNb(ByVal TypNb As Global.System.Nullable(Of Long), ByVal WahlNb As Global.System.Nullable(Of Long)) As DataSet_Konfigurator.T_AuswahlDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (TypNb.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.Devart.Common.DbParameterBase).Value = CType(TypNb.Value,Long)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (WahlNb.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(1),Global.Devart.Common.DbParameterBase).Value = CType(WahlNb.Value,Long)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(1),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DataSet_Konfigurator.T_AuswahlDataTable = New DataSet_Konfigurator.T_AuswahlDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DataSet_Konfigurator.T_AuswahlDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DataSet_Konfigurator) As Integer
            Return Me.Adapter.Update(dataSet, "T_Auswahl")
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
        Public Overloads Overridable Function Delete(ByVal Original_Key As Long, ByVal Original_TypNb As Global.System.Nullable(Of Long), ByVal Original_WahlNb As Global.System.Nullable(Of Long), ByVal Original_Text_1 As String, ByVal Original_Text_2 As String, ByVal Original_Text_3 As String, ByVal Original_Text_4 As String, ByVal Original_Text_5 As String, ByVal Original_Text_6 As String) As Integer
            CType(Me.Adapter.DeleteCommand.Parameters(0),Global.Devart.Common.DbParameterBase).Value = CType(Original_Key,Long)
            If (Original_TypNb.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(1),Global.Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(2),Global.Devart.Common.DbParameterBase).Value = CType(Original_TypNb.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(1),Global.Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(2),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_WahlNb.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(3),Global.Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(4),Global.Devart.Common.DbParameterBase).Value = CType(Original_WahlNb.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(3),Global.Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(4),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_Text_1 Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(5),Global.Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(6),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(5),Global.Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(6),Global.Devart.Common.DbParameterBase).Value = CType(Original_Text_1,String)
            End If
            If (Original_Text_2 Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(7),Global.Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(8),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(7),Global.Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(8),Global.Devart.Common.DbParameterBase).Value = CType(Original_Text_2,String)
            End If
            If (Original_Text_3 Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(9),Global.Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(10),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(9),Global.Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(10),Global.Devart.Common.DbParameterBase).Value = CType(Original_Text_3,String)
            End If
            If (Original_Text_4 Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(11),Global.Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(12),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(11),Global.Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(12),Global.Devart.Common.DbParameterBase).Value = CType(Original_Text_4,String)
            End If
            If (Original_Text_5 Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(13),Global.Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(14),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(13),Global.Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(14),Global.Devart.Common.DbParameterBase).Value = CType(Original_Text_5,String)
            End If
            If (Original_Text_6 Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(15),Global.Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(16),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(15),Global.Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(16),Global.Devart.Common.DbParameterBase).Value = CType(Original_Text_6,String)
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
        Public Overloads Overridable Function Insert(ByVal Key As Long, ByVal TypNb As Global.System.Nullable(Of Long), ByVal WahlNb As Global.System.Nullable(Of Long), ByVal Text_1 As String, ByVal Text_2 As String, ByVal Text_3 As String, ByVal Text_4 As String, ByVal Text_5 As String, ByVal Text_6 As String) As Integer
            CType(Me.Adapter.InsertCommand.Parameters(0),Global.Devart.Common.DbParameterBase).Value = CType(Key,Long)
            If (TypNb.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(1),Global.Devart.Common.DbParameterBase).Value = CType(TypNb.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(1),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (WahlNb.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(2),Global.Devart.Common.DbParameterBase).Value = CType(WahlNb.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(2),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Text_1 Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(3),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(3),Global.Devart.Common.DbParameterBase).Value = CType(Text_1,String)
            End If
            If (Text_2 Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(4),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(4),Global.Devart.Common.DbParameterBase).Value = CType(Text_2,String)
            End If
            If (Text_3 Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(5),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(5),Global.Devart.Common.DbParameterBase).Value = CType(Text_3,String)
            End If
            If (Text_4 Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(6),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(6),Global.Devart.Common.DbParameterBase).Value = CType(Text_4,String)
            End If
            If (Text_5 Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(7),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(7),Global.Devart.Common.DbParameterBase).Value = CType(Text_5,String)
            End If
            If (Text_6 Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(8),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(8),Global.Devart.Common.DbParameterBase).Value = CType(Text_6,String)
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
        Public Overloads Overridable Function Update(ByVal Key As Long, ByVal TypNb As Global.System.Nullable(Of Long), ByVal WahlNb As Global.System.Nullable(Of Long), ByVal Text_1 As String, ByVal Text_2 As String, ByVal Text_3 As String, ByVal Text_4 As String, ByVal Text_5 As String, ByVal Text_6 As String, ByVal Original_Key As Long, ByVal Original_TypNb As Global.System.Nullable(Of Long), ByVal Original_WahlNb As Global.System.Nullable(Of Long), ByVal Original_Text_1 As String, ByVal Original_Text_2 As String, ByVal Original_Text_3 As String, ByVal Original_Text_4 As String, ByVal Original_Text_5 As String, ByVal Original_Text_6 As String) As Integer
            CType(Me.Adapter.UpdateCommand.Parameters(0),Global.Devart.Common.DbParameterBase).Value = CType(Key,Long)
            If (TypNb.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(1),Global.Devart.Common.DbParameterBase).Value = CType(TypNb.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(1),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (WahlNb.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(2),Global.Devart.Common.DbParameterBase).Value = CType(WahlNb.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(2),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Text_1 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(3),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(3),Global.Devart.Common.DbParameterBase).Value = CType(Text_1,String)
            End If
            If (Text_2 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(4),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(4),Global.Devart.Common.DbParameterBase).Value = CType(Text_2,String)
            End If
            If (Text_3 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(5),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(5),Global.Devart.Common.DbParameterBase).Value = CType(Text_3,String)
            End If
            If (Text_4 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(6),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(6),Global.Devart.Common.DbParameterBase).Value = CType(Text_4,String)
            End If
            If (Text_5 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(7),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(7),Global.Devart.Common.DbParameterBase).Value = CType(Text_5,String)
            End If
            If (Text_6 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(8),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(8),Global.Devart.Common.DbParameterBase).Value = CType(Text_6,String)
            End If
            CType(Me.Adapter.UpdateCommand.Parameters(9),Global.Devart.Common.DbParameterBase).Value = CType(Original_Key,Long)
            If (Original_TypNb.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(10),Global.Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(11),Global.Devart.Common.DbParameterBase).Value = CType(Original_TypNb.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(10),Global.Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(11),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_WahlNb.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(12),Global.Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(13),Global.Devart.Common.DbParameterBase).Value = CType(Original_WahlNb.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(12),Global.Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(13),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_Text_1 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(14),Global.Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(15),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(14),Global.Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(15),Global.Devart.Common.DbParameterBase).Value = CType(Original_Text_1,String)
            End If
            If (Original_Text_2 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(16),Global.Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(17),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(16),Global.Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(17),Global.Devart.Common.DbParameterBase).Value = CType(Original_Text_2,String)
            End If
            If (Original_Text_3 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(18),Global.Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(19),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(18),Global.Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(19),Global.Devart.Common.DbParameterBase).Value = CType(Original_Text_3,String)
            End If
            If (Original_Text_4 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(20),Global.Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(21),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(20),Global.Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(21),Global.Devart.Common.DbParameterBase).Value = CType(Original_Text_4,String)
            End If
            If (Original_Text_5 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(22),Global.Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(23),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(22),Global.Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(23),Global.Devart.Common.DbParameterBase).Value = CType(Original_Text_5,String)
            End If
            If (Original_Text_6 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(24),Global.Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(25),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(24),Global.Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(25),Global.Devart.Common.DbParameterBase).Value = CType(Original_Text_6,String)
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
        Public Overloads Overridable Function Update(ByVal TypNb As Global.System.Nullable(Of Long), ByVal WahlNb As Global.System.Nullable(Of Long), ByVal Text_1 As String, ByVal Text_2 As String, ByVal Text_3 As String, ByVal Text_4 As String, ByVal Text_5 As String, ByVal Text_6 As String, ByVal Original_Key As Long, ByVal Original_TypNb As Global.System.Nullable(Of Long), ByVal Original_WahlNb As Global.System.Nullable(Of Long), ByVal Original_Text_1 As String, ByVal Original_Text_2 As String, ByVal Original_Text_3 As String, ByVal Original_Text_4 As String, ByVal Original_Text_5 As String, ByVal Original_Text_6 As String) As Integer
            Return Me.Update(Original_Key, TypNb, WahlNb, Text_1, Text_2, Text_3, Text_4, Text_5, Text_6, Original_Key, Original_TypNb, Original_WahlNb, Original_Text_1, Original_Text_2, Original_Text_3, Original_Text_4, Original_Text_5, Original_Text_6)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetCountOfTypNb(ByVal TypNb As Global.System.Nullable(Of Long)) As Global.System.Nullable(Of Long)
            Dim command As Global.Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(1)
            If (TypNb.HasValue = true) Then
                CType(command.Parameters(0),Global.Devart.Common.DbParameterBase).Value = CType(TypNb.Value,Long)
            Else
                CType(command.Parameters(0),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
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
    End Class
    
End Namespace
