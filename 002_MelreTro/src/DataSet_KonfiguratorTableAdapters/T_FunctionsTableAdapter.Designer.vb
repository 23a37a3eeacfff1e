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
    Public Class T_FunctionsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.Devart.Data.SQLite.SQLiteDataAdapter
        
        Private _connection As Global.Devart.Data.SQLite.SQLiteConnection
        
        Private _transaction As Global.System.Data.Common.DbTransaction
        
        Private _commandCollection() As Global.Devart.Data.SQLite.SQLiteCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.Devart.Data.SQLite.SQLiteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Property Connection() As Global.Devart.Data.SQLite.SQLiteConnection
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.Devart.Data.SQLite.SQLiteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.Devart.Data.SQLite.SQLiteDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "T_Functions"
            tableMapping.ColumnMappings.Add("Key", "Key")
            tableMapping.ColumnMappings.Add("FuncNb", "FuncNb")
            tableMapping.ColumnMappings.Add("NoDuration", "NoDuration")
            tableMapping.ColumnMappings.Add("MinDur", "MinDur")
            tableMapping.ColumnMappings.Add("MaxDur", "MaxDur")
            tableMapping.ColumnMappings.Add("Text_1", "Text_1")
            tableMapping.ColumnMappings.Add("Text_2", "Text_2")
            tableMapping.ColumnMappings.Add("Text_3", "Text_3")
            tableMapping.ColumnMappings.Add("Text_4", "Text_4")
            tableMapping.ColumnMappings.Add("Text_5", "Text_5")
            tableMapping.ColumnMappings.Add("Text_6", "Text_6")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM ""main"".""T_Functions"" WHERE ((""Key"" = :Original_Key) AND ((:IsNull_F"& _ 
                "uncNb = 1 AND ""FuncNb"" IS NULL) OR (""FuncNb"" = :Original_FuncNb)) AND ((:IsNull"& _ 
                "_NoDuration = 1 AND ""NoDuration"" IS NULL) OR (""NoDuration"" = :Original_NoDurat"& _ 
                "ion)) AND ((:IsNull_MinDur = 1 AND ""MinDur"" IS NULL) OR (""MinDur"" = :Original"& _ 
                "_MinDur)) AND ((:IsNull_MaxDur = 1 AND ""MaxDur"" IS NULL) OR (""MaxDur"" = :Origi"& _ 
                "nal_MaxDur)) AND ((:IsNull_Text_1 = 1 AND ""Text_1"" IS NULL) OR (""Text_1"" = :Or"& _ 
                "iginal_Text_1)) AND ((:IsNull_Text_2 = 1 AND ""Text_2"" IS NULL) OR (""Text_2"" = "& _ 
                ":Original_Text_2)) AND ((:IsNull_Text_3 = 1 AND ""Text_3"" IS NULL) OR (""Text_3"""& _ 
                " = :Original_Text_3)) AND ((:IsNull_Text_4 = 1 AND ""Text_4"" IS NULL) OR (""Text"& _ 
                "_4"" = :Original_Text_4)) AND ((:IsNull_Text_5 = 1 AND ""Text_5"" IS NULL) OR (""T"& _ 
                "ext_5"" = :Original_Text_5)) AND ((:IsNull_Text_6 = 1 AND ""Text_6"" IS NULL) OR "& _ 
                "(""Text_6"" = :Original_Text_6)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.Devart.Data.SQLite.SQLiteParameter = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "Key"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FuncNb"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FuncNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FuncNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FuncNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_NoDuration"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "NoDuration"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_NoDuration"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int16
            param.IsNullable = true
            param.SourceColumn = "NoDuration"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_MinDur"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "MinDur"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_MinDur"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "MinDur"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_MaxDur"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "MaxDur"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_MaxDur"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "MaxDur"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Text_1"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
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
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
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
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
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
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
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
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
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
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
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
            Me._adapter.InsertCommand.CommandText = "INSERT INTO ""main"".""T_Functions"" (""Key"", ""FuncNb"", ""NoDuration"", ""MinDur"", ""MaxDur"","& _ 
                " ""Text_1"", ""Text_2"", ""Text_3"", ""Text_4"", ""Text_5"", ""Text_6"") VALUES (:Key, :FuncNb, :"& _ 
                "NoDuration, :MinDur, :MaxDur, :Text_1, :Text_2, :Text_3, :Text_4, :Text_5, :Text"& _ 
                "_6)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "Key"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FuncNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FuncNb"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "NoDuration"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int16
            param.IsNullable = true
            param.SourceColumn = "NoDuration"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "MinDur"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "MinDur"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "MaxDur"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "MaxDur"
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
            Me._adapter.UpdateCommand.CommandText = "UPDATE ""main"".""T_Functions"" SET ""Key"" = :Key, ""FuncNb"" = :FuncNb, ""NoDuration"" = "& _ 
                ":NoDuration, ""MinDur"" = :MinDur, ""MaxDur"" = :MaxDur, ""Text_1"" = :Text_1, ""Te"& _ 
                "xt_2"" = :Text_2, ""Text_3"" = :Text_3, ""Text_4"" = :Text_4, ""Text_5"" = :Text_5, """& _ 
                "Text_6"" = :Text_6 WHERE ((""Key"" = :Original_Key) AND ((:IsNull_FuncNb = 1 AND ""F"& _ 
                "uncNb"" IS NULL) OR (""FuncNb"" = :Original_FuncNb)) AND ((:IsNull_NoDuration = 1 "& _ 
                "AND ""NoDuration"" IS NULL) OR (""NoDuration"" = :Original_NoDuration)) AND ((:IsN"& _ 
                "ull_MinDur = 1 AND ""MinDur"" IS NULL) OR (""MinDur"" = :Original_MinDur)) AND ((:"& _ 
                "IsNull_MaxDur = 1 AND ""MaxDur"" IS NULL) OR (""MaxDur"" = :Original_MaxDur)) AND "& _ 
                "((:IsNull_Text_1 = 1 AND ""Text_1"" IS NULL) OR (""Text_1"" = :Original_Text_1)) A"& _ 
                "ND ((:IsNull_Text_2 = 1 AND ""Text_2"" IS NULL) OR (""Text_2"" = :Original_Text_2))"& _ 
                " AND ((:IsNull_Text_3 = 1 AND ""Text_3"" IS NULL) OR (""Text_3"" = :Original_Text_"& _ 
                "3)) AND ((:IsNull_Text_4 = 1 AND ""Text_4"" IS NULL) OR (""Text_4"" = :Original_Te"& _ 
                "xt_4)) AND ((:IsNull_Text_5 = 1 AND ""Text_5"" IS NULL) OR (""Text_5"" = :Original"& _ 
                "_Text_5)) AND ((:IsNull_Text_6 = 1 AND ""Text_6"" IS NULL) OR (""Text_6"" = :Origin"& _ 
                "al_Text_6)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "Key"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FuncNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FuncNb"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "NoDuration"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int16
            param.IsNullable = true
            param.SourceColumn = "NoDuration"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "MinDur"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "MinDur"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "MaxDur"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "MaxDur"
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
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "Key"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FuncNb"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "FuncNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FuncNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FuncNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_NoDuration"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "NoDuration"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_NoDuration"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int16
            param.IsNullable = true
            param.SourceColumn = "NoDuration"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_MinDur"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "MinDur"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_MinDur"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "MinDur"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_MaxDur"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "MaxDur"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_MaxDur"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "MaxDur"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Text_1"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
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
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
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
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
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
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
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
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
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
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int32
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.Devart.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = Global.MelreTro.My.MySettings.Default.Connection_Konfigurator
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.Devart.Data.SQLite.SQLiteCommand(1) {}
            Me._commandCollection(0) = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT ""Key"", FuncNb, NoDuration, MinDur, MaxDur, Text_1, Text_2, Text_3, Text_4, Te"& _ 
                "xt_5, Text_6 FROM T_Functions"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT ""Key"", FuncNb, NoDuration, MinDur, MaxDur, Text_1, Text_2, Text_3, Text_4, Te"& _ 
                "xt_5, Text_6 FROM T_Functions WHERE (FuncNb = :FuncNb)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.Devart.Data.SQLite.SQLiteParameter = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FuncNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "FuncNb"
            Me._commandCollection(1).Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSet_Konfigurator.T_FunctionsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DataSet_Konfigurator.T_FunctionsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DataSet_Konfigurator.T_FunctionsDataTable = New DataSet_Konfigurator.T_FunctionsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetRowByFuncNb(ByVal FuncNb As Global.System.Nullable(Of Long)) As DataSet_Konfigurator.T_FunctionsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (FuncNb.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(FuncNb.Value,Long)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DataSet_Konfigurator.T_FunctionsDataTable = New DataSet_Konfigurator.T_FunctionsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DataSet_Konfigurator.T_FunctionsDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DataSet_Konfigurator) As Integer
            Return Me.Adapter.Update(dataSet, "T_Functions")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_Key As Long, ByVal Original_FuncNb As Global.System.Nullable(Of Long), ByVal Original_NoDuration As Global.System.Nullable(Of Short), ByVal Original_MinDur As Global.System.Nullable(Of Long), ByVal Original_MaxDur As Global.System.Nullable(Of Long), ByVal Original_Text_1 As String, ByVal Original_Text_2 As String, ByVal Original_Text_3 As String, ByVal Original_Text_4 As String, ByVal Original_Text_5 As String, ByVal Original_Text_6 As String) As Integer
            CType(Me.Adapter.DeleteCommand.Parameters(0),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Key,Long)
            If (Original_FuncNb.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(1),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(2),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_FuncNb.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(1),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(2),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_NoDuration.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(3),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(4),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_NoDuration.Value,Short)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(3),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(4),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_MinDur.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(5),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(6),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_MinDur.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(5),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(6),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_MaxDur.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(7),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(8),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_MaxDur.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(7),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(8),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_Text_1 Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(9),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(10),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(9),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(10),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Text_1,String)
            End If
            If (Original_Text_2 Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(11),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(12),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(11),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(12),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Text_2,String)
            End If
            If (Original_Text_3 Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(13),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(14),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(13),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(14),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Text_3,String)
            End If
            If (Original_Text_4 Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(15),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(16),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(15),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(16),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Text_4,String)
            End If
            If (Original_Text_5 Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(17),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(18),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(17),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(18),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Text_5,String)
            End If
            If (Original_Text_6 Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(19),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(20),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(19),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(20),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Text_6,String)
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal Key As Long, ByVal FuncNb As Global.System.Nullable(Of Long), ByVal NoDuration As Global.System.Nullable(Of Short), ByVal MinDur As Global.System.Nullable(Of Long), ByVal MaxDur As Global.System.Nullable(Of Long), ByVal Text_1 As String, ByVal Text_2 As String, ByVal Text_3 As String, ByVal Text_4 As String, ByVal Text_5 As String, ByVal Text_6 As String) As Integer
            CType(Me.Adapter.InsertCommand.Parameters(0),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Key,Long)
            If (FuncNb.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(1),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(FuncNb.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(1),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (NoDuration.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(2),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(NoDuration.Value,Short)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(2),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (MinDur.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(3),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(MinDur.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(3),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (MaxDur.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(4),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(MaxDur.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(4),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Text_1 Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(5),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(5),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Text_1,String)
            End If
            If (Text_2 Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(6),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(6),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Text_2,String)
            End If
            If (Text_3 Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(7),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(7),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Text_3,String)
            End If
            If (Text_4 Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(8),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(8),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Text_4,String)
            End If
            If (Text_5 Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(9),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(9),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Text_5,String)
            End If
            If (Text_6 Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(10),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(10),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Text_6,String)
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal Key As Long, ByVal FuncNb As Global.System.Nullable(Of Long), ByVal NoDuration As Global.System.Nullable(Of Short), ByVal MinDur As Global.System.Nullable(Of Long), ByVal MaxDur As Global.System.Nullable(Of Long), ByVal Text_1 As String, ByVal Text_2 As String, ByVal Text_3 As String, ByVal Text_4 As String, ByVal Text_5 As String, ByVal Text_6 As String, ByVal Original_Key As Long, ByVal Original_FuncNb As Global.System.Nullable(Of Long), ByVal Original_NoDuration As Global.System.Nullable(Of Short), ByVal Original_MinDur As Global.System.Nullable(Of Long), ByVal Original_MaxDur As Global.System.Nullable(Of Long), ByVal Original_Text_1 As String, ByVal Original_Text_2 As String, ByVal Original_Text_3 As String, ByVal Original_Text_4 As String, ByVal Original_Text_5 As String, ByVal Original_Text_6 As String) As Integer
            CType(Me.Adapter.UpdateCommand.Parameters(0),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Key,Long)
            If (FuncNb.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(1),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(FuncNb.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(1),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (NoDuration.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(2),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(NoDuration.Value,Short)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(2),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (MinDur.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(3),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(MinDur.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(3),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (MaxDur.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(4),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(MaxDur.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(4),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Text_1 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(5),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(5),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Text_1,String)
            End If
            If (Text_2 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(6),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(6),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Text_2,String)
            End If
            If (Text_3 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(7),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(7),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Text_3,String)
            End If
            If (Text_4 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(8),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(8),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Text_4,String)
            End If
            If (Text_5 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(9),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(9),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Text_5,String)
            End If
            If (Text_6 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(10),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(10),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Text_6,String)
            End If
            CType(Me.Adapter.UpdateCommand.Parameters(11),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Key,Long)
            If (Original_FuncNb.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(12),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(13),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_FuncNb.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(12),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(13),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_NoDuration.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(14),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(15),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_NoDuration.Value,Short)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(14),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(15),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_MinDur.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(16),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(17),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_MinDur.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(16),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(17),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_MaxDur.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(18),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(19),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_MaxDur.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(18),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(19),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_Text_1 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(20),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(21),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(20),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(21),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Text_1,String)
            End If
            If (Original_Text_2 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(22),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(23),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(22),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(23),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Text_2,String)
            End If
            If (Original_Text_3 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(24),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(25),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(24),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(25),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Text_3,String)
            End If
            If (Original_Text_4 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(26),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(27),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(26),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(27),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Text_4,String)
            End If
            If (Original_Text_5 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(28),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(29),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(28),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(29),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Text_5,String)
            End If
            If (Original_Text_6 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(30),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(31),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(30),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(31),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Text_6,String)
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal FuncNb As Global.System.Nullable(Of Long), ByVal NoDuration As Global.System.Nullable(Of Short), ByVal MinDur As Global.System.Nullable(Of Long), ByVal MaxDur As Global.System.Nullable(Of Long), ByVal Text_1 As String, ByVal Text_2 As String, ByVal Text_3 As String, ByVal Text_4 As String, ByVal Text_5 As String, ByVal Text_6 As String, ByVal Original_Key As Long, ByVal Original_FuncNb As Global.System.Nullable(Of Long), ByVal Original_NoDuration As Global.System.Nullable(Of Short), ByVal Original_MinDur As Global.System.Nullable(Of Long), ByVal Original_MaxDur As Global.System.Nullable(Of Long), ByVal Original_Text_1 As String, ByVal Original_Text_2 As String, ByVal Original_Text_3 As String, ByVal Original_Text_4 As String, ByVal Original_Text_5 As String, ByVal Original_Text_6 As String) As Integer
            Return Me.Update(Original_Key, FuncNb, NoDuration, MinDur, MaxDur, Text_1, Text_2, Text_3, Text_4, Text_5, Text_6, Original_Key, Original_FuncNb, Original_NoDuration, Original_MinDur, Original_MaxDur, Original_Text_1, Original_Text_2, Original_Text_3, Original_Text_4, Original_Text_5, Original_Text_6)
        End Function
    End Class
    
End Namespace
