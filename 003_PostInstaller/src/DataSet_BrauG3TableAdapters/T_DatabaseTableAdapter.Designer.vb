Namespace DataSet_BrauG3TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class T_DatabaseTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Devart.Data.SQLite.SQLiteDataAdapter
        
        Private _connection As Devart.Data.SQLite.SQLiteConnection
        
        Private _transaction As Global.System.Data.Common.DbTransaction
        
        Private _commandCollection() As Devart.Data.SQLite.SQLiteCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Devart.Data.SQLite.SQLiteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
        Protected ReadOnly Property CommandCollection() As Devart.Data.SQLite.SQLiteCommand()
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
            Me._adapter = New Devart.Data.SQLite.SQLiteDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "T_Database"
            tableMapping.ColumnMappings.Add("Key", "Key")
            tableMapping.ColumnMappings.Add("Name", "Name")
            tableMapping.ColumnMappings.Add("Standort", "Standort")
            tableMapping.ColumnMappings.Add("Beschreibung", "Beschreibung")
            tableMapping.ColumnMappings.Add("Datum", "Datum")
            tableMapping.ColumnMappings.Add("Zeit", "Zeit")
            tableMapping.ColumnMappings.Add("Version", "Version")
            tableMapping.ColumnMappings.Add("InfoFile", "InfoFile")
            tableMapping.ColumnMappings.Add("Locked", "Locked")
            tableMapping.ColumnMappings.Add("Typ", "Typ")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM ""main"".""T_Database"" WHERE ((""Key"" = :Original_Key) AND ((:IsNull_"& _ 
                "Name = 1 AND ""Name"" IS NULL) OR (""Name"" = :Original_Name)) AND ((:IsNull_Besch"& _ 
                "reibung = 1 AND ""Beschreibung"" IS NULL) OR (""Beschreibung"" = :Original_Beschre"& _ 
                "ibung)) AND ((:IsNull_Datum = 1 AND ""Datum"" IS NULL) OR (""Datum"" = :Original_Da"& _ 
                "tum)) AND ((:IsNull_Zeit = 1 AND ""Zeit"" IS NULL) OR (""Zeit"" = :Original_Zeit))"& _ 
                " AND ((:IsNull_Version = 1 AND ""Version"" IS NULL) OR (""Version"" = :Original_Ve"& _ 
                "rsion)) AND ((:IsNull_InfoFile = 1 AND ""InfoFile"" IS NULL) OR (""InfoFile"" = :O"& _ 
                "riginal_InfoFile)) AND ((:IsNull_Locked = 1 AND ""Locked"" IS NULL) OR (""Locked"""& _ 
                " = :Original_Locked)) AND ((:IsNull_Typ = 1 AND ""Typ"" IS NULL) OR (""Typ"" = :Ori"& _ 
                "ginal_Typ)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = CType(1, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Key"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Name"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Name"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Name"
            param.SQLiteType = CType(3, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Name"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Beschreibung"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Beschreibung"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Beschreibung"
            param.SQLiteType = CType(3, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Beschreibung"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Datum"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Datum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Datum"
            param.SQLiteType = CType(3, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Datum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Zeit"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Zeit"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Zeit"
            param.SQLiteType = CType(3, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Zeit"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Version"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Version"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Version"
            param.SQLiteType = CType(3, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Version"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_InfoFile"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "InfoFile"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_InfoFile"
            param.SQLiteType = CType(3, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "InfoFile"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Locked"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Locked"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Locked"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = CType(30, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Locked"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Typ"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Typ"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Typ"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = CType(1, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Typ"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO ""main"".""T_Database"" (""Key"", ""Name"", ""Standort"", ""Beschreibung"", """& _ 
                "Datum"", ""Zeit"", ""Version"", ""InfoFile"", ""Locked"", ""Typ"") VALUES (:Key, :Name, "& _ 
                ":Standort, :Beschreibung, :Datum, :Zeit, :Version, :InfoFile, :Locked, :Typ)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = CType(1, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Key"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Name"
            param.SQLiteType = CType(3, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Name"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Standort"
            param.DbType = Global.System.Data.DbType.Binary
            param.SQLiteType = CType(4, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Standort"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Beschreibung"
            param.SQLiteType = CType(3, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Beschreibung"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Datum"
            param.SQLiteType = CType(3, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Datum"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zeit"
            param.SQLiteType = CType(3, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Zeit"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Version"
            param.SQLiteType = CType(3, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Version"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "InfoFile"
            param.SQLiteType = CType(3, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "InfoFile"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Locked"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = CType(30, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Locked"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Typ"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = CType(1, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Typ"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE ""main"".""T_Database"" SET ""Key"" = :Key, ""Name"" = :Name, ""Standort"" = :Sta"& _ 
                "ndort, ""Beschreibung"" = :Beschreibung, ""Datum"" = :Datum, ""Zeit"" = :Zeit, ""Ve"& _ 
                "rsion"" = :Version, ""InfoFile"" = :InfoFile, ""Locked"" = :Locked, ""Typ"" = :Typ"& _ 
                " WHERE ((""Key"" = :Original_Key) AND ((:IsNull_Name = 1 AND ""Name"" IS NULL) OR (""Na"& _ 
                "me"" = :Original_Name)) AND ((:IsNull_Beschreibung = 1 AND ""Beschreibung"" IS NU"& _ 
                "LL) OR (""Beschreibung"" = :Original_Beschreibung)) AND ((:IsNull_Datum = 1 AND ""D"& _ 
                "atum"" IS NULL) OR (""Datum"" = :Original_Datum)) AND ((:IsNull_Zeit = 1 AND ""Zeit"" "& _ 
                "IS NULL) OR (""Zeit"" = :Original_Zeit)) AND ((:IsNull_Version = 1 AND ""Version"" "& _ 
                "IS NULL) OR (""Version"" = :Original_Version)) AND ((:IsNull_InfoFile = 1 AND ""Inf"& _ 
                "oFile"" IS NULL) OR (""InfoFile"" = :Original_InfoFile)) AND ((:IsNull_Locked = 1 "& _ 
                "AND ""Locked"" IS NULL) OR (""Locked"" = :Original_Locked)) AND ((:IsNull_Typ = 1 A"& _ 
                "ND ""Typ"" IS NULL) OR (""Typ"" = :Original_Typ)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = CType(1, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Key"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Name"
            param.SQLiteType = CType(3, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Name"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Standort"
            param.DbType = Global.System.Data.DbType.Binary
            param.SQLiteType = CType(4, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Standort"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Beschreibung"
            param.SQLiteType = CType(3, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Beschreibung"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Datum"
            param.SQLiteType = CType(3, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Datum"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zeit"
            param.SQLiteType = CType(3, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Zeit"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Version"
            param.SQLiteType = CType(3, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Version"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "InfoFile"
            param.SQLiteType = CType(3, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "InfoFile"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Locked"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = CType(30, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Locked"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Typ"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = CType(1, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Typ"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = CType(1, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Key"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Name"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Name"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Name"
            param.SQLiteType = CType(3, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Name"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Beschreibung"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Beschreibung"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Beschreibung"
            param.SQLiteType = CType(3, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Beschreibung"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Datum"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Datum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Datum"
            param.SQLiteType = CType(3, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Datum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Zeit"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Zeit"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Zeit"
            param.SQLiteType = CType(3, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Zeit"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Version"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Version"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Version"
            param.SQLiteType = CType(3, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Version"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_InfoFile"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "InfoFile"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_InfoFile"
            param.SQLiteType = CType(3, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "InfoFile"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Locked"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Locked"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Locked"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = CType(30, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Locked"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Typ"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Typ"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Typ"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = CType(1, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Typ"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Devart.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = Global.PostInstaller.My.MySettings.Default.Connection_BrauG3
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Devart.Data.SQLite.SQLiteCommand(0) {}
            Me._commandCollection(0) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT ""Key"", Name, Standort, Beschreibung, Datum, Zeit, Version, InfoFile, Locked"& _ 
                ", Typ FROM ""main"".T_Database"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSet_BrauG3.T_DatabaseDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DataSet_BrauG3.T_DatabaseDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DataSet_BrauG3.T_DatabaseDataTable = New DataSet_BrauG3.T_DatabaseDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DataSet_BrauG3.T_DatabaseDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DataSet_BrauG3) As Integer
            Return Me.Adapter.Update(dataSet, "T_Database")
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
        Public Overloads Overridable Function Delete( _
                    ByVal Original_Key As Long,  _
                    ByVal Original_Name As String,  _
                    ByVal Original_Beschreibung As String,  _
                    ByVal Original_Datum As String,  _
                    ByVal Original_Zeit As String,  _
                    ByVal Original_Version As String,  _
                    ByVal Original_InfoFile As String,  _
                    ByVal Original_Locked As Global.System.Nullable(Of Short),  _
                    ByVal Original_Typ As Global.System.Nullable(Of Long)) As Integer
            CType(Me.Adapter.DeleteCommand.Parameters(0),Devart.Common.DbParameterBase).Value = CType(Original_Key,Long)
            If (Original_Name Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(1),Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(2),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(1),Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(2),Devart.Common.DbParameterBase).Value = CType(Original_Name,String)
            End If
            If (Original_Beschreibung Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(3),Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(4),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(3),Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(4),Devart.Common.DbParameterBase).Value = CType(Original_Beschreibung,String)
            End If
            If (Original_Datum Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(5),Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(6),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(5),Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(6),Devart.Common.DbParameterBase).Value = CType(Original_Datum,String)
            End If
            If (Original_Zeit Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(7),Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(8),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(7),Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(8),Devart.Common.DbParameterBase).Value = CType(Original_Zeit,String)
            End If
            If (Original_Version Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(9),Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(10),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(9),Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(10),Devart.Common.DbParameterBase).Value = CType(Original_Version,String)
            End If
            If (Original_InfoFile Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(11),Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(12),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(11),Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(12),Devart.Common.DbParameterBase).Value = CType(Original_InfoFile,String)
            End If
            If (Original_Locked.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(13),Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(14),Devart.Common.DbParameterBase).Value = CType(Original_Locked.Value,Short)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(13),Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(14),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_Typ.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(15),Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(16),Devart.Common.DbParameterBase).Value = CType(Original_Typ.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(15),Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(16),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Insert( _
                    ByVal Key As Long,  _
                    ByVal Name As String,  _
                    ByVal Standort() As Byte,  _
                    ByVal Beschreibung As String,  _
                    ByVal Datum As String,  _
                    ByVal Zeit As String,  _
                    ByVal Version As String,  _
                    ByVal InfoFile As String,  _
                    ByVal Locked As Global.System.Nullable(Of Short),  _
                    ByVal Typ As Global.System.Nullable(Of Long)) As Integer
            CType(Me.Adapter.InsertCommand.Parameters(0),Devart.Common.DbParameterBase).Value = CType(Key,Long)
            If (Name Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(1),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(1),Devart.Common.DbParameterBase).Value = CType(Name,String)
            End If
            If (Standort Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(2),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(2),Devart.Common.DbParameterBase).Value = CType(Standort,Byte())
            End If
            If (Beschreibung Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(3),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(3),Devart.Common.DbParameterBase).Value = CType(Beschreibung,String)
            End If
            If (Datum Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(4),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(4),Devart.Common.DbParameterBase).Value = CType(Datum,String)
            End If
            If (Zeit Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(5),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(5),Devart.Common.DbParameterBase).Value = CType(Zeit,String)
            End If
            If (Version Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(6),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(6),Devart.Common.DbParameterBase).Value = CType(Version,String)
            End If
            If (InfoFile Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(7),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(7),Devart.Common.DbParameterBase).Value = CType(InfoFile,String)
            End If
            If (Locked.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(8),Devart.Common.DbParameterBase).Value = CType(Locked.Value,Short)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(8),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Typ.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(9),Devart.Common.DbParameterBase).Value = CType(Typ.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(9),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Update( _
                    ByVal Key As Long,  _
                    ByVal Name As String,  _
                    ByVal Standort() As Byte,  _
                    ByVal Beschreibung As String,  _
                    ByVal Datum As String,  _
                    ByVal Zeit As String,  _
                    ByVal Version As String,  _
                    ByVal InfoFile As String,  _
                    ByVal Locked As Global.System.Nullable(Of Short),  _
                    ByVal Typ As Global.System.Nullable(Of Long),  _
                    ByVal Original_Key As Long,  _
                    ByVal Original_Name As String,  _
                    ByVal Original_Beschreibung As String,  _
                    ByVal Original_Datum As String,  _
                    ByVal Original_Zeit As String,  _
                    ByVal Original_Version As String,  _
                    ByVal Original_InfoFile As String,  _
                    ByVal Original_Locked As Global.System.Nullable(Of Short),  _
                    ByVal Original_Typ As Global.System.Nullable(Of Long)) As Integer
            CType(Me.Adapter.UpdateCommand.Parameters(0),Devart.Common.DbParameterBase).Value = CType(Key,Long)
            If (Name Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(1),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(1),Devart.Common.DbParameterBase).Value = CType(Name,String)
            End If
            If (Standort Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(2),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(2),Devart.Common.DbParameterBase).Value = CType(Standort,Byte())
            End If
            If (Beschreibung Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(3),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(3),Devart.Common.DbParameterBase).Value = CType(Beschreibung,String)
            End If
            If (Datum Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(4),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(4),Devart.Common.DbParameterBase).Value = CType(Datum,String)
            End If
            If (Zeit Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(5),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(5),Devart.Common.DbParameterBase).Value = CType(Zeit,String)
            End If
            If (Version Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(6),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(6),Devart.Common.DbParameterBase).Value = CType(Version,String)
            End If
            If (InfoFile Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(7),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(7),Devart.Common.DbParameterBase).Value = CType(InfoFile,String)
            End If
            If (Locked.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(8),Devart.Common.DbParameterBase).Value = CType(Locked.Value,Short)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(8),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Typ.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(9),Devart.Common.DbParameterBase).Value = CType(Typ.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(9),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            CType(Me.Adapter.UpdateCommand.Parameters(10),Devart.Common.DbParameterBase).Value = CType(Original_Key,Long)
            If (Original_Name Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(11),Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(12),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(11),Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(12),Devart.Common.DbParameterBase).Value = CType(Original_Name,String)
            End If
            If (Original_Beschreibung Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(13),Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(14),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(13),Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(14),Devart.Common.DbParameterBase).Value = CType(Original_Beschreibung,String)
            End If
            If (Original_Datum Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(15),Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(16),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(15),Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(16),Devart.Common.DbParameterBase).Value = CType(Original_Datum,String)
            End If
            If (Original_Zeit Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(17),Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(18),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(17),Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(18),Devart.Common.DbParameterBase).Value = CType(Original_Zeit,String)
            End If
            If (Original_Version Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(19),Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(20),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(19),Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(20),Devart.Common.DbParameterBase).Value = CType(Original_Version,String)
            End If
            If (Original_InfoFile Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(21),Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(22),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(21),Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(22),Devart.Common.DbParameterBase).Value = CType(Original_InfoFile,String)
            End If
            If (Original_Locked.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(23),Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(24),Devart.Common.DbParameterBase).Value = CType(Original_Locked.Value,Short)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(23),Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(24),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_Typ.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(25),Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(26),Devart.Common.DbParameterBase).Value = CType(Original_Typ.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(25),Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(26),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Update( _
                    ByVal Name As String,  _
                    ByVal Standort() As Byte,  _
                    ByVal Beschreibung As String,  _
                    ByVal Datum As String,  _
                    ByVal Zeit As String,  _
                    ByVal Version As String,  _
                    ByVal InfoFile As String,  _
                    ByVal Locked As Global.System.Nullable(Of Short),  _
                    ByVal Typ As Global.System.Nullable(Of Long),  _
                    ByVal Original_Key As Long,  _
                    ByVal Original_Name As String,  _
                    ByVal Original_Beschreibung As String,  _
                    ByVal Original_Datum As String,  _
                    ByVal Original_Zeit As String,  _
                    ByVal Original_Version As String,  _
                    ByVal Original_InfoFile As String,  _
                    ByVal Original_Locked As Global.System.Nullable(Of Short),  _
                    ByVal Original_Typ As Global.System.Nullable(Of Long)) As Integer
            Return Me.Update(Original_Key, Name, Standort, Beschreibung, Datum, Zeit, Version, InfoFile, Locked, Typ, Original_Key, Original_Name, Original_Beschreibung, Original_Datum, Original_Zeit, Original_Version, Original_InfoFile, Original_Locked, Original_Typ)
        End Function
    End Class
    
End Namespace
