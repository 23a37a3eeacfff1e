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
    Public Class T_ParValsTableAdapter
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
            tableMapping.DataSetTable = "T_ParVals"
            tableMapping.ColumnMappings.Add("Key", "Key")
            tableMapping.ColumnMappings.Add("ParNb", "ParNb")
            tableMapping.ColumnMappings.Add("Val", "Val")
            tableMapping.ColumnMappings.Add("Text_1", "Text_1")
            tableMapping.ColumnMappings.Add("Text_2", "Text_2")
            tableMapping.ColumnMappings.Add("Text_3", "Text_3")
            tableMapping.ColumnMappings.Add("Text_4", "Text_4")
            tableMapping.ColumnMappings.Add("Text_5", "Text_5")
            tableMapping.ColumnMappings.Add("Text_6", "Text_6")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM ""main"".""T_ParVals"" WHERE ((""Key"" = :Original_Key) AND ((:IsNull_ParNb"& _ 
                " = 1 AND ""ParNb"" IS NULL) OR (""ParNb"" = :Original_ParNb)) AND ((:IsNull_Val = 1"& _ 
                " AND ""Val"" IS NULL) OR (""Val"" = :Original_Val)) AND ((:IsNull_Text_1 = 1 AND ""T"& _ 
                "ext_1"" IS NULL) OR (""Text_1"" = :Original_Text_1)) AND ((:IsNull_Text_2 = 1 AND "& _ 
                """Text_2"" IS NULL) OR (""Text_2"" = :Original_Text_2)) AND ((:IsNull_Text_3 = 1 AN"& _ 
                "D ""Text_3"" IS NULL) OR (""Text_3"" = :Original_Text_3)) AND ((:IsNull_Text_4 = 1 "& _ 
                "AND ""Text_4"" IS NULL) OR (""Text_4"" = :Original_Text_4)) AND ((:IsNull_Text_5 ="& _ 
                " 1 AND ""Text_5"" IS NULL) OR (""Text_5"" = :Original_Text_5)) AND ((:IsNull_Text_"& _ 
                "6 = 1 AND ""Text_6"" IS NULL) OR (""Text_6"" = :Original_Text_6)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "Key"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_ParNb"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.IsNull
            param.IsNullable = true
            param.SourceColumn = "ParNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_ParNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "ParNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Val"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.IsNull
            param.IsNullable = true
            param.SourceColumn = "Val"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Val"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "Val"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Text_1"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.IsNull
            param.IsNullable = true
            param.SourceColumn = "Text_1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Text_1"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "Text_1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Text_2"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.IsNull
            param.IsNullable = true
            param.SourceColumn = "Text_2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Text_2"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "Text_2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Text_3"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.IsNull
            param.IsNullable = true
            param.SourceColumn = "Text_3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Text_3"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "Text_3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Text_4"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.IsNull
            param.IsNullable = true
            param.SourceColumn = "Text_4"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Text_4"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "Text_4"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Text_5"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.IsNull
            param.IsNullable = true
            param.SourceColumn = "Text_5"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Text_5"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "Text_5"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Text_6"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.IsNull
            param.IsNullable = true
            param.SourceColumn = "Text_6"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Text_6"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "Text_6"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO ""main"".""T_ParVals"" (""Key"", ""ParNb"", ""Val"", ""Text_1"", ""Text_2"", ""Tex"& _ 
                "t_3"", ""Text_4"", ""Text_5"", ""Text_6"") VALUES (:Key, :ParNb, :Val, :Text_1, :Text_"& _ 
                "2, :Text_3, :Text_4, :Text_5, :Text_6)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "Key"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ParNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "ParNb"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Val"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "Val"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_1"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "Text_1"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_2"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "Text_2"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_3"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "Text_3"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_4"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "Text_4"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_5"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "Text_5"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_6"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "Text_6"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE ""main"".""T_ParVals"" SET ""Key"" = :Key, ""ParNb"" = :ParNb, ""Val"" = :Val, ""Te"& _ 
                "xt_1"" = :Text_1, ""Text_2"" = :Text_2, ""Text_3"" = :Text_3, ""Text_4"" = :Text_4, ""T"& _ 
                "ext_5"" = :Text_5, ""Text_6"" = :Text_6 WHERE ((""Key"" = :Original_Key) AND ((:IsNu"& _ 
                "ll_ParNb = 1 AND ""ParNb"" IS NULL) OR (""ParNb"" = :Original_ParNb)) AND ((:IsNull"& _ 
                "_Val = 1 AND ""Val"" IS NULL) OR (""Val"" = :Original_Val)) AND ((:IsNull_Text_1 = "& _ 
                "1 AND ""Text_1"" IS NULL) OR (""Text_1"" = :Original_Text_1)) AND ((:IsNull_Text_2 "& _ 
                "= 1 AND ""Text_2"" IS NULL) OR (""Text_2"" = :Original_Text_2)) AND ((:IsNull_Text"& _ 
                "_3 = 1 AND ""Text_3"" IS NULL) OR (""Text_3"" = :Original_Text_3)) AND ((:IsNull_Te"& _ 
                "xt_4 = 1 AND ""Text_4"" IS NULL) OR (""Text_4"" = :Original_Text_4)) AND ((:IsNull"& _ 
                "_Text_5 = 1 AND ""Text_5"" IS NULL) OR (""Text_5"" = :Original_Text_5)) AND ((:IsNu"& _ 
                "ll_Text_6 = 1 AND ""Text_6"" IS NULL) OR (""Text_6"" = :Original_Text_6)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "Key"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ParNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "ParNb"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Val"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "Val"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_1"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "Text_1"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_2"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "Text_2"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_3"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "Text_3"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_4"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "Text_4"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_5"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "Text_5"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_6"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "Text_6"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "Key"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_ParNb"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.IsNull
            param.IsNullable = true
            param.SourceColumn = "ParNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_ParNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "ParNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Val"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.IsNull
            param.IsNullable = true
            param.SourceColumn = "Val"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Val"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "Val"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Text_1"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.IsNull
            param.IsNullable = true
            param.SourceColumn = "Text_1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Text_1"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "Text_1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Text_2"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.IsNull
            param.IsNullable = true
            param.SourceColumn = "Text_2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Text_2"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "Text_2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Text_3"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.IsNull
            param.IsNullable = true
            param.SourceColumn = "Text_3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Text_3"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "Text_3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Text_4"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.IsNull
            param.IsNullable = true
            param.SourceColumn = "Text_4"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Text_4"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "Text_4"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Text_5"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.IsNull
            param.IsNullable = true
            param.SourceColumn = "Text_5"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Text_5"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "Text_5"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Text_6"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.IsNull
            param.IsNullable = true
            param.SourceColumn = "Text_6"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Text_6"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.VarChar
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
            Me._commandCollection(0).CommandText = "SELECT ""Key"", ParNb, Val, Text_1, Text_2, Text_3, Text_4, Text_5, Text_6 FROM T_Par"& _ 
                "Vals"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT COUNT(*) FROM T_ParVals WHERE ParNb=?"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Dim param As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Param1"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "ParNb"
            Me._commandCollection(1).Parameters.Add(param)
            Me._commandCollection(2) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT ""Key"", ParNb, Val, Text_1, Text_2, Text_3, Text_4, Text_5, Text_6 FROM T_Par"& _ 
                "Vals WHERE (ParNb = :Param1) AND (Val = :Param2)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Param1"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "ParNb"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Param2"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Val"
            Me._commandCollection(2).Parameters.Add(param)
            Me._commandCollection(3) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT ""Key"", ParNb, Val, Text_1, Text_2, Text_3, Text_4, Text_5, Text_6 FROM T_Par"& _ 
                "Vals WHERE (ParNb = :ParNb) AND (Text_1 = :Text) OR (ParNb = :ParNb) AND (Text_2 "& _ 
                "= :Text) OR (ParNb = :ParNb) AND (Text_3 = :Text) OR (ParNb = :ParNb) AND (Text_4"& _ 
                " = :Text) OR (ParNb = :ParNb) AND (Text_5 = :Text) OR (ParNb = :ParNb) AND (Text_"& _ 
                "6 = :Text)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ParNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "ParNb"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text"
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.VarChar
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Text_1"
            Me._commandCollection(3).Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSet_Konfigurator.T_ParValsDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DataSet_Konfigurator.T_ParValsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DataSet_Konfigurator.T_ParValsDataTable = New DataSet_Konfigurator.T_ParValsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetRowByParNbAndParVal(ByVal Param1 As Global.System.Nullable(Of Long), ByVal Param2 As Global.System.Nullable(Of Long)) As DataSet_Konfigurator.T_ParValsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (Param1.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.Devart.Common.DbParameterBase).Value = CType(Param1.Value,Long)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Param2.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(1),Global.Devart.Common.DbParameterBase).Value = CType(Param2.Value,Long)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(1),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DataSet_Konfigurator.T_ParValsDataTable = New DataSet_Konfigurator.T_ParValsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetRowByParNbAndText(ByVal ParNb As Global.System.Nullable(Of Long), ByVal Text As String) As DataSet_Konfigurator.T_ParValsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (ParNb.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.Devart.Common.DbParameterBase).Value = CType(ParNb.Value,Long)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Text Is Nothing) Then
                CType(Me.Adapter.SelectCommand.Parameters(1),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.SelectCommand.Parameters(1),Global.Devart.Common.DbParameterBase).Value = CType(Text,String)
            End If
            Dim dataTable As DataSet_Konfigurator.T_ParValsDataTable = New DataSet_Konfigurator.T_ParValsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DataSet_Konfigurator.T_ParValsDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DataSet_Konfigurator) As Integer
            Return Me.Adapter.Update(dataSet, "T_ParVals")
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
        Public Overloads Overridable Function Delete(ByVal Original_Key As Long, ByVal Original_ParNb As Global.System.Nullable(Of Long), ByVal Original_Val As Global.System.Nullable(Of Long), ByVal Original_Text_1 As String, ByVal Original_Text_2 As String, ByVal Original_Text_3 As String, ByVal Original_Text_4 As String, ByVal Original_Text_5 As String, ByVal Original_Text_6 As String) As Integer
            CType(Me.Adapter.DeleteCommand.Parameters(0),Global.Devart.Common.DbParameterBase).Value = CType(Original_Key,Long)
            If (Original_ParNb.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(1),Global.Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(2),Global.Devart.Common.DbParameterBase).Value = CType(Original_ParNb.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(1),Global.Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(2),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_Val.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(3),Global.Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(4),Global.Devart.Common.DbParameterBase).Value = CType(Original_Val.Value,Long)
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
                Dim returnValue As Integer = CType(Me.Adapter.DeleteCommand,Global.Devart.Data.SQLite.SQLiteCommand).ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    CType(Me.Adapter.DeleteCommand.Connection,Global.Devart.Data.SQLite.SQLiteConnection).Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal Key As Long, ByVal ParNb As Global.System.Nullable(Of Long), ByVal Val As Global.System.Nullable(Of Long), ByVal Text_1 As String, ByVal Text_2 As String, ByVal Text_3 As String, ByVal Text_4 As String, ByVal Text_5 As String, ByVal Text_6 As String) As Integer
            CType(Me.Adapter.InsertCommand.Parameters(0),Global.Devart.Common.DbParameterBase).Value = CType(Key,Long)
            If (ParNb.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(1),Global.Devart.Common.DbParameterBase).Value = CType(ParNb.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(1),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Val.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(2),Global.Devart.Common.DbParameterBase).Value = CType(Val.Value,Long)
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
                Dim returnValue As Integer = CType(Me.Adapter.InsertCommand,Global.Devart.Data.SQLite.SQLiteCommand).ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    CType(Me.Adapter.InsertCommand.Connection,Global.Devart.Data.SQLite.SQLiteConnection).Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal Key As Long, ByVal ParNb As Global.System.Nullable(Of Long), ByVal Val As Global.System.Nullable(Of Long), ByVal Text_1 As String, ByVal Text_2 As String, ByVal Text_3 As String, ByVal Text_4 As String, ByVal Text_5 As String, ByVal Text_6 As String, ByVal Original_Key As Long, ByVal Original_ParNb As Global.System.Nullable(Of Long), ByVal Original_Val As Global.System.Nullable(Of Long), ByVal Original_Text_1 As String, ByVal Original_Text_2 As String, ByVal Original_Text_3 As String, ByVal Original_Text_4 As String, ByVal Original_Text_5 As String, ByVal Original_Text_6 As String) As Integer
            CType(Me.Adapter.UpdateCommand.Parameters(0),Global.Devart.Common.DbParameterBase).Value = CType(Key,Long)
            If (ParNb.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(1),Global.Devart.Common.DbParameterBase).Value = CType(ParNb.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(1),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Val.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(2),Global.Devart.Common.DbParameterBase).Value = CType(Val.Value,Long)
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
            If (Original_ParNb.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(10),Global.Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(11),Global.Devart.Common.DbParameterBase).Value = CType(Original_ParNb.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(10),Global.Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(11),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_Val.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(12),Global.Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(13),Global.Devart.Common.DbParameterBase).Value = CType(Original_Val.Value,Long)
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
                Dim returnValue As Integer = CType(Me.Adapter.UpdateCommand,Global.Devart.Data.SQLite.SQLiteCommand).ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    CType(Me.Adapter.UpdateCommand.Connection,Global.Devart.Data.SQLite.SQLiteConnection).Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal ParNb As Global.System.Nullable(Of Long), ByVal Val As Global.System.Nullable(Of Long), ByVal Text_1 As String, ByVal Text_2 As String, ByVal Text_3 As String, ByVal Text_4 As String, ByVal Text_5 As String, ByVal Text_6 As String, ByVal Original_Key As Long, ByVal Original_ParNb As Global.System.Nullable(Of Long), ByVal Original_Val As Global.System.Nullable(Of Long), ByVal Original_Text_1 As String, ByVal Original_Text_2 As String, ByVal Original_Text_3 As String, ByVal Original_Text_4 As String, ByVal Original_Text_5 As String, ByVal Original_Text_6 As String) As Integer
            Return Me.Update(Original_Key, ParNb, Val, Text_1, Text_2, Text_3, Text_4, Text_5, Text_6, Original_Key, Original_ParNb, Original_Val, Original_Text_1, Original_Text_2, Original_Text_3, Original_Text_4, Original_Text_5, Original_Text_6)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetCountOfRowsByParNb(ByVal Param1 As Global.System.Nullable(Of Long)) As Object
            Dim command As Global.Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(1)
            If (Param1.HasValue = true) Then
                CType(command.Parameters(0),Global.Devart.Common.DbParameterBase).Value = CType(Param1.Value,Long)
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
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
    End Class
    
End Namespace
