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
    Public Class T_FuncParTypeTableAdapter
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
            tableMapping.DataSetTable = "T_FuncParType"
            tableMapping.ColumnMappings.Add("Key", "Key")
            tableMapping.ColumnMappings.Add("FuncNb", "FuncNb")
            tableMapping.ColumnMappings.Add("ParNb", "ParNb")
            tableMapping.ColumnMappings.Add("Auswahl", "Auswahl")
            tableMapping.ColumnMappings.Add("Text_1", "Text_1")
            tableMapping.ColumnMappings.Add("Text_2", "Text_2")
            tableMapping.ColumnMappings.Add("Text_3", "Text_3")
            tableMapping.ColumnMappings.Add("Zutat", "Zutat")
            tableMapping.ColumnMappings.Add("Text_4", "Text_4")
            tableMapping.ColumnMappings.Add("Text_5", "Text_5")
            tableMapping.ColumnMappings.Add("Text_6", "Text_6")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM ""main"".""T_FuncParType"" WHERE ((""Key"" = :Original_Key) AND ((:IsNu"& _ 
                "ll_FuncNb = 1 AND ""FuncNb"" IS NULL) OR (""FuncNb"" = :Original_FuncNb)) AND ((:Is"& _ 
                "Null_ParNb = 1 AND ""ParNb"" IS NULL) OR (""ParNb"" = :Original_ParNb)) AND ((:IsNu"& _ 
                "ll_Auswahl = 1 AND ""Auswahl"" IS NULL) OR (""Auswahl"" = :Original_Auswahl)) AND ("& _ 
                "(:IsNull_Text_1 = 1 AND ""Text_1"" IS NULL) OR (""Text_1"" = :Original_Text_1)) AND"& _ 
                " ((:IsNull_Text_2 = 1 AND ""Text_2"" IS NULL) OR (""Text_2"" = :Original_Text_2)) "& _ 
                "AND ((:IsNull_Text_3 = 1 AND ""Text_3"" IS NULL) OR (""Text_3"" = :Original_Text_3"& _ 
                ")) AND ((:IsNull_Zutat = 1 AND ""Zutat"" IS NULL) OR (""Zutat"" = :Original_Zutat))"& _ 
                " AND ((:IsNull_Text_4 = 1 AND ""Text_4"" IS NULL) OR (""Text_4"" = :Original_Text_4"& _ 
                ")) AND ((:IsNull_Text_5 = 1 AND ""Text_5"" IS NULL) OR (""Text_5"" = :Original_Text"& _ 
                "_5)) AND ((:IsNull_Text_6 = 1 AND ""Text_6"" IS NULL) OR (""Text_6"" = :Original_Te"& _ 
                "xt_6)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "Key"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FuncNb"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Decimal
            param.IsNullable = true
            param.SourceColumn = "FuncNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FuncNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FuncNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_ParNb"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Decimal
            param.IsNullable = true
            param.SourceColumn = "ParNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_ParNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "ParNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Auswahl"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Decimal
            param.IsNullable = true
            param.SourceColumn = "Auswahl"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Auswahl"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Numeric
            param.IsNullable = true
            param.SourceColumn = "Auswahl"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Text_1"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Decimal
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
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Decimal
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
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Decimal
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
            param.ParameterName = "IsNull_Zutat"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Decimal
            param.IsNullable = true
            param.SourceColumn = "Zutat"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Zutat"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Numeric
            param.IsNullable = true
            param.SourceColumn = "Zutat"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Text_4"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Decimal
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
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Decimal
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
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Decimal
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
            Me._adapter.InsertCommand.CommandText = "INSERT INTO ""main"".""T_FuncParType"" (""Key"", ""FuncNb"", ""ParNb"", ""Auswahl"", ""Text"& _ 
                "_1"", ""Text_2"", ""Text_3"", ""Zutat"", ""Text_4"", ""Text_5"", ""Text_6"") VALUES (:Key, :"& _ 
                "FuncNb, :ParNb, :Auswahl, :Text_1, :Text_2, :Text_3, :Zutat, :Text_4, :Text_5, :T"& _ 
                "ext_6)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "Key"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FuncNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FuncNb"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ParNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "ParNb"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Auswahl"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Numeric
            param.IsNullable = true
            param.SourceColumn = "Auswahl"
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
            param.ParameterName = "Zutat"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Numeric
            param.IsNullable = true
            param.SourceColumn = "Zutat"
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
            Me._adapter.UpdateCommand.CommandText = "UPDATE ""main"".""T_FuncParType"" SET ""Key"" = :Key, ""FuncNb"" = :FuncNb, ""ParNb"" = "& _ 
                ":ParNb, ""Auswahl"" = :Auswahl, ""Text_1"" = :Text_1, ""Text_2"" = :Text_2, ""Text_3"" = "& _ 
                ":Text_3, ""Zutat"" = :Zutat, ""Text_4"" = :Text_4, ""Text_5"" = :Text_5, ""Text_6"" = :T"& _ 
                "ext_6 WHERE ((""Key"" = :Original_Key) AND ((:IsNull_FuncNb = 1 AND ""FuncNb"" IS N"& _ 
                "ULL) OR (""FuncNb"" = :Original_FuncNb)) AND ((:IsNull_ParNb = 1 AND ""ParNb"" IS NU"& _ 
                "LL) OR (""ParNb"" = :Original_ParNb)) AND ((:IsNull_Auswahl = 1 AND ""Auswahl"" IS "& _ 
                "NULL) OR (""Auswahl"" = :Original_Auswahl)) AND ((:IsNull_Text_1 = 1 AND ""Text_1"""& _ 
                " IS NULL) OR (""Text_1"" = :Original_Text_1)) AND ((:IsNull_Text_2 = 1 AND ""Text_"& _ 
                "2"" IS NULL) OR (""Text_2"" = :Original_Text_2)) AND ((:IsNull_Text_3 = 1 AND ""Tex"& _ 
                "t_3"" IS NULL) OR (""Text_3"" = :Original_Text_3)) AND ((:IsNull_Zutat = 1 AND ""Zu"& _ 
                "tat"" IS NULL) OR (""Zutat"" = :Original_Zutat)) AND ((:IsNull_Text_4 = 1 AND ""Tex"& _ 
                "t_4"" IS NULL) OR (""Text_4"" = :Original_Text_4)) AND ((:IsNull_Text_5 = 1 AND ""T"& _ 
                "ext_5"" IS NULL) OR (""Text_5"" = :Original_Text_5)) AND ((:IsNull_Text_6 = 1 AND "& _ 
                """Text_6"" IS NULL) OR (""Text_6"" = :Original_Text_6)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "Key"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FuncNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FuncNb"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ParNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "ParNb"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Auswahl"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Numeric
            param.IsNullable = true
            param.SourceColumn = "Auswahl"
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
            param.ParameterName = "Zutat"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Numeric
            param.IsNullable = true
            param.SourceColumn = "Zutat"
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
            param.ParameterName = "Original_Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "Key"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_FuncNb"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Decimal
            param.IsNullable = true
            param.SourceColumn = "FuncNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_FuncNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "FuncNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_ParNb"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Decimal
            param.IsNullable = true
            param.SourceColumn = "ParNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_ParNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "ParNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Auswahl"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Decimal
            param.IsNullable = true
            param.SourceColumn = "Auswahl"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Auswahl"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Numeric
            param.IsNullable = true
            param.SourceColumn = "Auswahl"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Text_1"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Decimal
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
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Decimal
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
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Decimal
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
            param.ParameterName = "IsNull_Zutat"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Decimal
            param.IsNullable = true
            param.SourceColumn = "Zutat"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Zutat"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Numeric
            param.IsNullable = true
            param.SourceColumn = "Zutat"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Text_4"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Decimal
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
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Decimal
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
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Decimal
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
            Me._commandCollection = New Devart.Data.SQLite.SQLiteCommand(3) {}
            Me._commandCollection(0) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT ""Key"", FuncNb, ParNb, Auswahl, Text_1, Text_2, Text_3, Zutat, Text_4, Text_5,"& _ 
                " Text_6 FROM T_FuncParType"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT COUNT(*) FROM T_FuncParType WHERE ""FuncNb""=:FuncNb AND ""ParNb""=:ParNb"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Dim param As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FuncNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "FuncNb"
            Me._commandCollection(1).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ParNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "ParNb"
            Me._commandCollection(1).Parameters.Add(param)
            Me._commandCollection(2) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT COUNT(*) FROM T_FuncParType WHERE ""FuncNb""=:FuncNb"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FuncNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "FuncNb"
            Me._commandCollection(2).Parameters.Add(param)
            Me._commandCollection(3) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT ""Key"", FuncNb, ParNb, Auswahl, Zutat, Text_1, Text_2, Text_3, Text_4, Text_5"& _ 
                ", Text_6 FROM T_FuncParType WHERE (FuncNb = :FuncNb) AND (ParNb = :ParNb)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FuncNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "FuncNb"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ParNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "ParNb"
            Me._commandCollection(3).Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSet_Konfigurator.T_FuncParTypeDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DataSet_Konfigurator.T_FuncParTypeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DataSet_Konfigurator.T_FuncParTypeDataTable = New DataSet_Konfigurator.T_FuncParTypeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetRowByFuncNbAndParNb(ByVal FuncNb As Global.System.Nullable(Of Long), ByVal ParNb As Global.System.Nullable(Of Long)) As DataSet_Konfigurator.T_FuncParTypeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (FuncNb.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = CType(FuncNb.Value,Long)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (ParNb.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = CType(ParNb.Value,Long)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DataSet_Konfigurator.T_FuncParTypeDataTable = New DataSet_Konfigurator.T_FuncParTypeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DataSet_Konfigurator.T_FuncParTypeDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DataSet_Konfigurator) As Integer
            Return Me.Adapter.Update(dataSet, "T_FuncParType")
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
        Public Overloads Overridable Function Delete(ByVal Original_Key As Long, ByVal Original_FuncNb As Global.System.Nullable(Of Long), ByVal Original_ParNb As Global.System.Nullable(Of Long), ByVal Original_Auswahl As Global.System.Nullable(Of Short), ByVal Original_Text_1 As String, ByVal Original_Text_2 As String, ByVal Original_Text_3 As String, ByVal Original_Zutat As Global.System.Nullable(Of Short), ByVal Original_Text_4 As String, ByVal Original_Text_5 As String, ByVal Original_Text_6 As String) As Integer
            CType(Me.Adapter.DeleteCommand.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Key,Long)
            If (Original_FuncNb.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(2),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_FuncNb.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(2),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_ParNb.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(3),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(4),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_ParNb.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(3),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(4),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_Auswahl.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(5),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(6),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Auswahl.Value,Short)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(5),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(6),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_Text_1 Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(7),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(8),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(7),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(8),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Text_1,String)
            End If
            If (Original_Text_2 Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(9),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(10),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(9),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(10),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Text_2,String)
            End If
            If (Original_Text_3 Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(11),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(12),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(11),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(12),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Text_3,String)
            End If
            If (Original_Zutat.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(13),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(14),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Zutat.Value,Short)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(13),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(14),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_Text_4 Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(15),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(16),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(15),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(16),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Text_4,String)
            End If
            If (Original_Text_5 Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(17),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(18),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(17),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(18),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Text_5,String)
            End If
            If (Original_Text_6 Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(19),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(20),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(19),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(20),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Text_6,String)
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
        Public Overloads Overridable Function Insert(ByVal Key As Long, ByVal FuncNb As Global.System.Nullable(Of Long), ByVal ParNb As Global.System.Nullable(Of Long), ByVal Auswahl As Global.System.Nullable(Of Short), ByVal Text_1 As String, ByVal Text_2 As String, ByVal Text_3 As String, ByVal Zutat As Global.System.Nullable(Of Short), ByVal Text_4 As String, ByVal Text_5 As String, ByVal Text_6 As String) As Integer
            CType(Me.Adapter.InsertCommand.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = CType(Key,Long)
            If (FuncNb.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = CType(FuncNb.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (ParNb.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(2),Devart.Data.SQLite.SQLiteParameter).Value = CType(ParNb.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(2),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Auswahl.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(3),Devart.Data.SQLite.SQLiteParameter).Value = CType(Auswahl.Value,Short)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(3),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Text_1 Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(4),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(4),Devart.Data.SQLite.SQLiteParameter).Value = CType(Text_1,String)
            End If
            If (Text_2 Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(5),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(5),Devart.Data.SQLite.SQLiteParameter).Value = CType(Text_2,String)
            End If
            If (Text_3 Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(6),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(6),Devart.Data.SQLite.SQLiteParameter).Value = CType(Text_3,String)
            End If
            If (Zutat.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(7),Devart.Data.SQLite.SQLiteParameter).Value = CType(Zutat.Value,Short)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(7),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Text_4 Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(8),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(8),Devart.Data.SQLite.SQLiteParameter).Value = CType(Text_4,String)
            End If
            If (Text_5 Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(9),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(9),Devart.Data.SQLite.SQLiteParameter).Value = CType(Text_5,String)
            End If
            If (Text_6 Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(10),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(10),Devart.Data.SQLite.SQLiteParameter).Value = CType(Text_6,String)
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
        Public Overloads Overridable Function Update(ByVal Key As Long, ByVal FuncNb As Global.System.Nullable(Of Long), ByVal ParNb As Global.System.Nullable(Of Long), ByVal Auswahl As Global.System.Nullable(Of Short), ByVal Text_1 As String, ByVal Text_2 As String, ByVal Text_3 As String, ByVal Zutat As Global.System.Nullable(Of Short), ByVal Text_4 As String, ByVal Text_5 As String, ByVal Text_6 As String, ByVal Original_Key As Long, ByVal Original_FuncNb As Global.System.Nullable(Of Long), ByVal Original_ParNb As Global.System.Nullable(Of Long), ByVal Original_Auswahl As Global.System.Nullable(Of Short), ByVal Original_Text_1 As String, ByVal Original_Text_2 As String, ByVal Original_Text_3 As String, ByVal Original_Zutat As Global.System.Nullable(Of Short), ByVal Original_Text_4 As String, ByVal Original_Text_5 As String, ByVal Original_Text_6 As String) As Integer
            CType(Me.Adapter.UpdateCommand.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = CType(Key,Long)
            If (FuncNb.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = CType(FuncNb.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (ParNb.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(2),Devart.Data.SQLite.SQLiteParameter).Value = CType(ParNb.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(2),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Auswahl.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(3),Devart.Data.SQLite.SQLiteParameter).Value = CType(Auswahl.Value,Short)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(3),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Text_1 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(4),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(4),Devart.Data.SQLite.SQLiteParameter).Value = CType(Text_1,String)
            End If
            If (Text_2 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(5),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(5),Devart.Data.SQLite.SQLiteParameter).Value = CType(Text_2,String)
            End If
            If (Text_3 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(6),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(6),Devart.Data.SQLite.SQLiteParameter).Value = CType(Text_3,String)
            End If
            If (Zutat.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(7),Devart.Data.SQLite.SQLiteParameter).Value = CType(Zutat.Value,Short)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(7),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Text_4 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(8),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(8),Devart.Data.SQLite.SQLiteParameter).Value = CType(Text_4,String)
            End If
            If (Text_5 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(9),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(9),Devart.Data.SQLite.SQLiteParameter).Value = CType(Text_5,String)
            End If
            If (Text_6 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(10),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(10),Devart.Data.SQLite.SQLiteParameter).Value = CType(Text_6,String)
            End If
            CType(Me.Adapter.UpdateCommand.Parameters(11),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Key,Long)
            If (Original_FuncNb.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(12),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(13),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_FuncNb.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(12),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(13),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_ParNb.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(14),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(15),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_ParNb.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(14),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(15),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_Auswahl.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(16),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(17),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Auswahl.Value,Short)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(16),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(17),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_Text_1 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(18),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(19),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(18),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(19),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Text_1,String)
            End If
            If (Original_Text_2 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(20),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(21),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(20),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(21),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Text_2,String)
            End If
            If (Original_Text_3 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(22),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(23),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(22),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(23),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Text_3,String)
            End If
            If (Original_Zutat.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(24),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(25),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Zutat.Value,Short)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(24),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(25),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_Text_4 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(26),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(27),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(26),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(27),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Text_4,String)
            End If
            If (Original_Text_5 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(28),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(29),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(28),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(29),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Text_5,String)
            End If
            If (Original_Text_6 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(30),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(31),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(30),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(31),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Text_6,String)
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
        Public Overloads Overridable Function Update(ByVal FuncNb As Global.System.Nullable(Of Long), ByVal ParNb As Global.System.Nullable(Of Long), ByVal Auswahl As Global.System.Nullable(Of Short), ByVal Text_1 As String, ByVal Text_2 As String, ByVal Text_3 As String, ByVal Zutat As Global.System.Nullable(Of Short), ByVal Text_4 As String, ByVal Text_5 As String, ByVal Text_6 As String, ByVal Original_Key As Long, ByVal Original_FuncNb As Global.System.Nullable(Of Long), ByVal Original_ParNb As Global.System.Nullable(Of Long), ByVal Original_Auswahl As Global.System.Nullable(Of Short), ByVal Original_Text_1 As String, ByVal Original_Text_2 As String, ByVal Original_Text_3 As String, ByVal Original_Zutat As Global.System.Nullable(Of Short), ByVal Original_Text_4 As String, ByVal Original_Text_5 As String, ByVal Original_Text_6 As String) As Integer
            Return Me.Update(Original_Key, FuncNb, ParNb, Auswahl, Text_1, Text_2, Text_3, Zutat, Text_4, Text_5, Text_6, Original_Key, Original_FuncNb, Original_ParNb, Original_Auswahl, Original_Text_1, Original_Text_2, Original_Text_3, Original_Zutat, Original_Text_4, Original_Text_5, Original_Text_6)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetCountByFuncNbAndParNb(ByVal FuncNb As Global.System.Nullable(Of Long), ByVal ParNb As Global.System.Nullable(Of Long)) As Global.System.Nullable(Of Long)
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(1)
            If (FuncNb.HasValue = true) Then
                CType(command.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = CType(FuncNb.Value,Long)
            Else
                CType(command.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (ParNb.HasValue = true) Then
                CType(command.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = CType(ParNb.Value,Long)
            Else
                CType(command.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetCountOfRowsByFuncNb(ByVal FuncNb As Global.System.Nullable(Of Long)) As Global.System.Nullable(Of Long)
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(2)
            If (FuncNb.HasValue = true) Then
                CType(command.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = CType(FuncNb.Value,Long)
            Else
                CType(command.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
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
