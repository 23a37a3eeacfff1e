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
    Public Class T_Konfigurator_PropertyTableAdapter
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
            tableMapping.DataSetTable = "T_Konfigurator_Property"
            tableMapping.ColumnMappings.Add("Key", "Key")
            tableMapping.ColumnMappings.Add("Version", "Version")
            tableMapping.ColumnMappings.Add("Datum", "Datum")
            tableMapping.ColumnMappings.Add("Zeit", "Zeit")
            tableMapping.ColumnMappings.Add("Language", "Language")
            tableMapping.ColumnMappings.Add("WindowHeight", "WindowHeight")
            tableMapping.ColumnMappings.Add("WindowWidth", "WindowWidth")
            tableMapping.ColumnMappings.Add("Login", "Login")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM ""main"".""T_Konfigurator_Property"" WHERE ((""Key"" = :Original_Key) AN"& _ 
                "D ((:IsNull_Version = 1 AND ""Version"" IS NULL) OR (""Version"" = :Original_Version"& _ 
                ")) AND ((:IsNull_Datum = 1 AND ""Datum"" IS NULL) OR (""Datum"" = :Original_Datum))"& _ 
                " AND ((:IsNull_Zeit = 1 AND ""Zeit"" IS NULL) OR (""Zeit"" = :Original_Zeit)) AND ((:"& _ 
                "IsNull_Language = 1 AND ""Language"" IS NULL) OR (""Language"" = :Original_Language"& _ 
                ")) AND ((:IsNull_WindowHeight = 1 AND ""WindowHeight"" IS NULL) OR (""WindowHeight"""& _ 
                " = :Original_WindowHeight)) AND ((:IsNull_WindowWidth = 1 AND ""WindowWidth"" IS N"& _ 
                "ULL) OR (""WindowWidth"" = :Original_WindowWidth)) AND ((:IsNull_Login = 1 AND ""Lo"& _ 
                "gin"" IS NULL) OR (""Login"" = :Original_Login)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.Devart.Data.SQLite.SQLiteParameter = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = CType(1, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Key"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Version"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Version"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Version"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Version"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Datum"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Datum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Datum"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = CType(10, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Datum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Zeit"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Zeit"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Zeit"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = CType(10, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Zeit"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Language"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Language"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Language"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = CType(1, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Language"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_WindowHeight"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "WindowHeight"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_WindowHeight"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = CType(1, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "WindowHeight"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_WindowWidth"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "WindowWidth"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_WindowWidth"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = CType(1, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "WindowWidth"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Login"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Login"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Login"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = CType(1, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Login"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO ""main"".""T_Konfigurator_Property"" (""Key"", ""Version"", ""Datum"", ""Zeit"""& _ 
                ", ""Language"", ""WindowHeight"", ""WindowWidth"", ""Login"") VALUES (:Key, :Version"& _ 
                ", :Datum, :Zeit, :Language, :WindowHeight, :WindowWidth, :Login)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = CType(1, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Key"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Version"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Version"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Datum"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = CType(10, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Datum"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zeit"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = CType(10, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Zeit"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Language"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = CType(1, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Language"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "WindowHeight"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = CType(1, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "WindowHeight"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "WindowWidth"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = CType(1, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "WindowWidth"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Login"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = CType(1, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Login"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE ""main"".""T_Konfigurator_Property"" SET ""Key"" = :Key, ""Version"" = :Versio"& _ 
                "n, ""Datum"" = :Datum, ""Zeit"" = :Zeit, ""Language"" = :Language, ""WindowHeight"" "& _ 
                "= :WindowHeight, ""WindowWidth"" = :WindowWidth, ""Login"" = :Login WHERE ((""Key"" "& _ 
                "= :Original_Key) AND ((:IsNull_Version = 1 AND ""Version"" IS NULL) OR (""Version"""& _ 
                " = :Original_Version)) AND ((:IsNull_Datum = 1 AND ""Datum"" IS NULL) OR (""Datum"""& _ 
                " = :Original_Datum)) AND ((:IsNull_Zeit = 1 AND ""Zeit"" IS NULL) OR (""Zeit"" = :O"& _ 
                "riginal_Zeit)) AND ((:IsNull_Language = 1 AND ""Language"" IS NULL) OR (""Languag"& _ 
                "e"" = :Original_Language)) AND ((:IsNull_WindowHeight = 1 AND ""WindowHeight"" IS "& _ 
                "NULL) OR (""WindowHeight"" = :Original_WindowHeight)) AND ((:IsNull_WindowWidth = "& _ 
                "1 AND ""WindowWidth"" IS NULL) OR (""WindowWidth"" = :Original_WindowWidth)) AND ("& _ 
                "(:IsNull_Login = 1 AND ""Login"" IS NULL) OR (""Login"" = :Original_Login)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = CType(1, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Key"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Version"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Version"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Datum"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = CType(10, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Datum"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zeit"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = CType(10, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Zeit"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Language"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = CType(1, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Language"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "WindowHeight"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = CType(1, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "WindowHeight"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "WindowWidth"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = CType(1, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "WindowWidth"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Login"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = CType(1, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Login"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = CType(1, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Key"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Version"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Version"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Version"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Version"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Datum"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Datum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Datum"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = CType(10, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Datum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Zeit"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Zeit"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Zeit"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = CType(10, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Zeit"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Language"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Language"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Language"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = CType(1, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Language"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_WindowHeight"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "WindowHeight"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_WindowHeight"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = CType(1, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "WindowHeight"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_WindowWidth"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "WindowWidth"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_WindowWidth"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = CType(1, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "WindowWidth"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Login"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Login"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Login"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = CType(1, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Login"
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
            Me._commandCollection = New Global.Devart.Data.SQLite.SQLiteCommand(2) {}
            Me._commandCollection(0) = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT ""Key"", Version, Datum, Zeit, Language, WindowHeight, WindowWidth, Login FR"& _ 
                "OM T_Konfigurator_Property"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "UPDATE T_Konfigurator_Property SET Language=? WHERE ""Key""=0"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Dim dbParam As Global.Devart.Data.SQLite.SQLiteParameter = New Global.Devart.Data.SQLite.SQLiteParameter()
            dbParam.ParameterName = "Param1"
            dbParam.DbType = Global.System.Data.DbType.Int64
            dbParam.SQLiteType = CType(1, Global.Devart.Data.SQLite.SQLiteType)
            dbParam.Size = 8
            dbParam.IsNullable = true
            dbParam.SourceColumn = "Language"
            Me._commandCollection(1).Parameters.Add(dbParam)
            Me._commandCollection(2) = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "UPDATE T_Konfigurator_Property SET ""Login"" = :Login WHERE ""Key""=0"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            dbParam = New Global.Devart.Data.SQLite.SQLiteParameter()
            dbParam.ParameterName = "Login"
            dbParam.DbType = Global.System.Data.DbType.Int64
            dbParam.SQLiteType = CType(1, Global.Devart.Data.SQLite.SQLiteType)
            dbParam.Size = 8
            dbParam.IsNullable = true
            dbParam.SourceColumn = "Login"
            Me._commandCollection(2).Parameters.Add(dbParam)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSet_Konfigurator.T_Konfigurator_PropertyDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DataSet_Konfigurator.T_Konfigurator_PropertyDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DataSet_Konfigurator.T_Konfigurator_PropertyDataTable = New DataSet_Konfigurator.T_Konfigurator_PropertyDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DataSet_Konfigurator.T_Konfigurator_PropertyDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DataSet_Konfigurator) As Integer
            Return Me.Adapter.Update(dataSet, "T_Konfigurator_Property")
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
        Public Overloads Overridable Function Delete(ByVal Original_Key As Long, ByVal Original_Version As String, ByVal Original_Datum As Global.System.Nullable(Of Date), ByVal Original_Zeit As Global.System.Nullable(Of Date), ByVal Original_Language As Global.System.Nullable(Of Long), ByVal Original_WindowHeight As Global.System.Nullable(Of Long), ByVal Original_WindowWidth As Global.System.Nullable(Of Long), ByVal Original_Login As Global.System.Nullable(Of Long)) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Key,Long)
            If (Original_Version Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Version,String)
            End If
            If (Original_Datum.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Datum.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Original_Zeit.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Zeit.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Original_Language.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Language.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Original_WindowHeight.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_WindowHeight.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Original_WindowWidth.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_WindowWidth.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Original_Login.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Login.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Insert(ByVal Key As Long, ByVal Version As String, ByVal Datum As Global.System.Nullable(Of Date), ByVal Zeit As Global.System.Nullable(Of Date), ByVal Language As Global.System.Nullable(Of Long), ByVal WindowHeight As Global.System.Nullable(Of Long), ByVal WindowWidth As Global.System.Nullable(Of Long), ByVal Login As Global.System.Nullable(Of Long)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Key,Long)
            If (Version Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Version,String)
            End If
            If (Datum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Datum.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Zeit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Zeit.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Language.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Language.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (WindowHeight.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(WindowHeight.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (WindowWidth.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(WindowWidth.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Login.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Login.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Update(ByVal Key As Long, ByVal Version As String, ByVal Datum As Global.System.Nullable(Of Date), ByVal Zeit As Global.System.Nullable(Of Date), ByVal Language As Global.System.Nullable(Of Long), ByVal WindowHeight As Global.System.Nullable(Of Long), ByVal WindowWidth As Global.System.Nullable(Of Long), ByVal Login As Global.System.Nullable(Of Long), ByVal Original_Key As Long, ByVal Original_Version As String, ByVal Original_Datum As Global.System.Nullable(Of Date), ByVal Original_Zeit As Global.System.Nullable(Of Date), ByVal Original_Language As Global.System.Nullable(Of Long), ByVal Original_WindowHeight As Global.System.Nullable(Of Long), ByVal Original_WindowWidth As Global.System.Nullable(Of Long), ByVal Original_Login As Global.System.Nullable(Of Long)) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Key,Long)
            If (Version Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Version,String)
            End If
            If (Datum.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Datum.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Zeit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Zeit.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Language.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Language.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (WindowHeight.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(WindowHeight.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (WindowWidth.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(WindowWidth.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Login.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Login.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Original_Key,Long)
            If (Original_Version Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_Version,String)
            End If
            If (Original_Datum.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_Datum.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Original_Zeit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_Zeit.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Original_Language.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_Language.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Original_WindowHeight.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_WindowHeight.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Original_WindowWidth.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_WindowWidth.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Original_Login.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Login.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Update(ByVal Version As String, ByVal Datum As Global.System.Nullable(Of Date), ByVal Zeit As Global.System.Nullable(Of Date), ByVal Language As Global.System.Nullable(Of Long), ByVal WindowHeight As Global.System.Nullable(Of Long), ByVal WindowWidth As Global.System.Nullable(Of Long), ByVal Login As Global.System.Nullable(Of Long), ByVal Original_Key As Long, ByVal Original_Version As String, ByVal Original_Datum As Global.System.Nullable(Of Date), ByVal Original_Zeit As Global.System.Nullable(Of Date), ByVal Original_Language As Global.System.Nullable(Of Long), ByVal Original_WindowHeight As Global.System.Nullable(Of Long), ByVal Original_WindowWidth As Global.System.Nullable(Of Long), ByVal Original_Login As Global.System.Nullable(Of Long)) As Integer
            Return Me.Update(Original_Key, Version, Datum, Zeit, Language, WindowHeight, WindowWidth, Login, Original_Key, Original_Version, Original_Datum, Original_Zeit, Original_Language, Original_WindowHeight, Original_WindowWidth, Original_Login)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateLanguage(ByVal Param1 As Global.System.Nullable(Of Long)) As Integer
            Dim command As Global.Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(1)
            If (Param1.HasValue = true) Then
                command.Parameters(0).Value = CType(Param1.Value,Long)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateLogin(ByVal Login As Global.System.Nullable(Of Long)) As Integer
            Dim command As Global.Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(2)
            If (Login.HasValue = true) Then
                command.Parameters(0).Value = CType(Login.Value,Long)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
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
