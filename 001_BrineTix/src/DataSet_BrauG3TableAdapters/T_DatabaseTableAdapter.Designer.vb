Option Strict Off
Option Explicit On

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
            tableMapping.ColumnMappings.Add("Beschreibung", "Beschreibung")
            tableMapping.ColumnMappings.Add("Version", "Version")
            tableMapping.ColumnMappings.Add("Datum", "Datum")
            tableMapping.ColumnMappings.Add("Zeit", "Zeit")
            tableMapping.ColumnMappings.Add("InfoFile", "InfoFile")
            tableMapping.ColumnMappings.Add("Locked", "Locked")
            tableMapping.ColumnMappings.Add("Typ", "Typ")
            tableMapping.ColumnMappings.Add("Standort", "Standort")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM ""main"".""T_Database"" WHERE ((""Key"" = :Original_Key) AND ((:IsNull_B"& _ 
                "eschreibung = 1 AND ""Beschreibung"" IS NULL) OR (""Beschreibung"" = :Original_Besc"& _ 
                "hreibung)) AND ((:IsNull_Name = 1 AND ""Name"" IS NULL) OR (""Name"" = :Original_Na"& _ 
                "me)) AND ((:IsNull_Version = 1 AND ""Version"" IS NULL) OR (""Version"" = :Original"& _ 
                "_Version)) AND ((:IsNull_Datum = 1 AND ""Datum"" IS NULL) OR (""Datum"" = :Origina"& _ 
                "l_Datum)) AND ((:IsNull_Zeit = 1 AND ""Zeit"" IS NULL) OR (""Zeit"" = :Original_Ze"& _ 
                "it)) AND ((:IsNull_InfoFile = 1 AND ""InfoFile"" IS NULL) OR (""InfoFile"" = :Orig"& _ 
                "inal_InfoFile)) AND ((:IsNull_Locked = 1 AND ""Locked"" IS NULL) OR (""Locked"" = "& _ 
                ":Original_Locked)) AND ((:IsNull_Typ = 1 AND ""Typ"" IS NULL) OR (""Typ"" = :Origi"& _ 
                "nal_Typ)) AND ((:IsNull_Standort = 1 AND ""Standort"" IS NULL) OR (""Standort"" ="& _ 
                " :Original_Standort)))"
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
            param.ParameterName = "IsNull_Beschreibung"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.NVarChar
            param.IsNullable = true
            param.SourceColumn = "Beschreibung"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Beschreibung"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "Beschreibung"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Name"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.NVarChar
            param.IsNullable = true
            param.SourceColumn = "Name"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Name"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "Name"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Version"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.NVarChar
            param.IsNullable = true
            param.SourceColumn = "Version"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Version"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "Version"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Datum"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.NVarChar
            param.IsNullable = true
            param.SourceColumn = "Datum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Datum"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "Datum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Zeit"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.NVarChar
            param.IsNullable = true
            param.SourceColumn = "Zeit"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Zeit"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "Zeit"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_InfoFile"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.NVarChar
            param.IsNullable = true
            param.SourceColumn = "InfoFile"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_InfoFile"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "InfoFile"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Locked"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.NVarChar
            param.IsNullable = true
            param.SourceColumn = "Locked"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Locked"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "Locked"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Typ"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.NVarChar
            param.IsNullable = true
            param.SourceColumn = "Typ"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Typ"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "Typ"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Standort"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.NVarChar
            param.IsNullable = true
            param.SourceColumn = "Standort"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Standort"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "Standort"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO ""main"".""T_Database"" (""Key"", ""Beschreibung"", ""Name"", ""Version"", ""Dat"& _ 
                "um"", ""Zeit"", ""InfoFile"", ""Locked"", ""Typ"", ""Standort"") VALUES (:Key, :Beschreib"& _ 
                "ung, :Name, :Version, :Datum, :Zeit, :InfoFile, :Locked, :Typ, :Standort)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "Key"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Beschreibung"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "Beschreibung"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Name"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "Name"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Version"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "Version"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Datum"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "Datum"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zeit"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "Zeit"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "InfoFile"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "InfoFile"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Locked"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "Locked"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Typ"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "Typ"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Standort"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "Standort"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE ""main"".""T_Database"" SET ""Key"" = :Key, ""Beschreibung"" = :Beschreibung, ""N"& _ 
                "ame"" = :Name, ""Version"" = :Version, ""Datum"" = :Datum, ""Zeit"" = :Zeit, ""InfoFil"& _ 
                "e"" = :InfoFile, ""Locked"" = :Locked, ""Typ"" = :Typ, ""Standort"" = :Standort WHERE (("& _ 
                """Key"" = :Original_Key) AND ((:IsNull_Beschreibung = 1 AND ""Beschreibung"" IS NULL) O"& _ 
                "R (""Beschreibung"" = :Original_Beschreibung)) AND ((:IsNull_Name = 1 AND ""Name"" IS "& _ 
                "NULL) OR (""Name"" = :Original_Name)) AND ((:IsNull_Version = 1 AND ""Version"" IS N"& _ 
                "ULL) OR (""Version"" = :Original_Version)) AND ((:IsNull_Datum = 1 AND ""Datum"" IS N"& _ 
                "ULL) OR (""Datum"" = :Original_Datum)) AND ((:IsNull_Zeit = 1 AND ""Zeit"" IS NULL) O"& _ 
                "R (""Zeit"" = :Original_Zeit)) AND ((:IsNull_InfoFile = 1 AND ""InfoFile"" IS NULL) "& _ 
                "OR (""InfoFile"" = :Original_InfoFile)) AND ((:IsNull_Locked = 1 AND ""Locked"" IS NU"& _ 
                "LL) OR (""Locked"" = :Original_Locked)) AND ((:IsNull_Typ = 1 AND ""Typ"" IS NULL) OR"& _ 
                " (""Typ"" = :Original_Typ)) AND ((:IsNull_Standort = 1 AND ""Standort"" IS NULL) OR ("& _ 
                """Standort"" = :Original_Standort)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "Key"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Beschreibung"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "Beschreibung"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Name"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "Name"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Version"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "Version"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Datum"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "Datum"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zeit"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "Zeit"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "InfoFile"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "InfoFile"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Locked"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "Locked"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Typ"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "Typ"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Standort"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "Standort"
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
            param.ParameterName = "IsNull_Beschreibung"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.NVarChar
            param.IsNullable = true
            param.SourceColumn = "Beschreibung"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Beschreibung"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "Beschreibung"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Name"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.NVarChar
            param.IsNullable = true
            param.SourceColumn = "Name"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Name"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "Name"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Version"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.NVarChar
            param.IsNullable = true
            param.SourceColumn = "Version"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Version"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "Version"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Datum"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.NVarChar
            param.IsNullable = true
            param.SourceColumn = "Datum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Datum"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "Datum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Zeit"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.NVarChar
            param.IsNullable = true
            param.SourceColumn = "Zeit"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Zeit"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "Zeit"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_InfoFile"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.NVarChar
            param.IsNullable = true
            param.SourceColumn = "InfoFile"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_InfoFile"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "InfoFile"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Locked"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.NVarChar
            param.IsNullable = true
            param.SourceColumn = "Locked"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Locked"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.IsNullable = true
            param.SourceColumn = "Locked"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Typ"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.NVarChar
            param.IsNullable = true
            param.SourceColumn = "Typ"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Typ"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "Typ"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Standort"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.NVarChar
            param.IsNullable = true
            param.SourceColumn = "Standort"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Standort"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.VarChar
            param.IsNullable = true
            param.SourceColumn = "Standort"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Devart.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = My.MySettings.Default.Connection_BrauG3
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Devart.Data.SQLite.SQLiteCommand(5) {}
            Me._commandCollection(0) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT ""Key"", Beschreibung, Name, Version, Datum, Zeit, InfoFile, Locked, Typ, Sta"& _ 
                "ndort FROM T_Database"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "UPDATE T_Database SET ""Version"" = :Version, ""Datum"" = :Datum, ""Zeit"" = :Zeit WHE"& _ 
                "RE ""Key""=:Key"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Dim param As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Version"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.VarChar
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Version"
            Me._commandCollection(1).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Datum"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.VarChar
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Datum"
            Me._commandCollection(1).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zeit"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.VarChar
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Zeit"
            Me._commandCollection(1).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Key"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(1).Parameters.Add(param)
            Me._commandCollection(2) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "UPDATE T_Database SET ""InfoFile"" = :InfoFile WHERE ""Key""=1"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "InfoFile"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.VarChar
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "InfoFile"
            Me._commandCollection(2).Parameters.Add(param)
            Me._commandCollection(3) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "UPDATE T_Database SET ""Locked"" = :Locked WHERE ""Key""=:Key"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Locked"
            param.DbType = Global.System.Data.DbType.Boolean
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Bit
            param.Size = 1
            param.IsNullable = true
            param.SourceColumn = "Locked"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Key"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(3).Parameters.Add(param)
            Me._commandCollection(4) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "UPDATE T_Database SET ""Beschreibung"" = :Beschreibung, ""Name"" = :Name, ""Standort"""& _ 
                "=:Standort, ""Typ""=:Typ WHERE ""Key""=:Key"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Beschreibung"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.VarChar
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Beschreibung"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Name"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.VarChar
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Name"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Standort"
            param.DbType = Global.System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Standort"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Typ"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Typ"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Key"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(4).Parameters.Add(param)
            Me._commandCollection(5) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "UPDATE T_Database SET  ""Name"" = :Name, ""Standort""=:Standort, ""Beschreibung"" ="& _ 
                " :Beschreibung, ""Datum"" = :Datum, ""Zeit"" = :Zeit , ""Version"" = :Version, ""Inf"& _ 
                "oFile""=:InfoFile, ""Typ""=:Typ WHERE ""Key""=?"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Name"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.VarChar
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Name"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Standort"
            param.DbType = Global.System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Standort"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Beschreibung"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.VarChar
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Beschreibung"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Datum"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.VarChar
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Datum"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zeit"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.VarChar
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Zeit"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Version"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.VarChar
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Version"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "InfoFile"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.VarChar
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "InfoFile"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Typ"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Typ"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Param1"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Key"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(5).Parameters.Add(param)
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
        Public Overloads Overridable Function Delete(ByVal Original_Key As Long, ByVal Original_Beschreibung As String, ByVal Original_Name As String, ByVal Original_Version As String, ByVal Original_Datum As String, ByVal Original_Zeit As String, ByVal Original_InfoFile As String, ByVal Original_Locked As Global.System.Nullable(Of Short), ByVal Original_Typ As Global.System.Nullable(Of Long), ByVal Original_Standort As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Key,Long)
            If (Original_Beschreibung Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Beschreibung,String)
            End If
            If (Original_Name Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Name,String)
            End If
            If (Original_Version Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Version,String)
            End If
            If (Original_Datum Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Datum,String)
            End If
            If (Original_Zeit Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Zeit,String)
            End If
            If (Original_InfoFile Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_InfoFile,String)
            End If
            If (Original_Locked.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Locked.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Original_Typ.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Typ.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Original_Standort Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Standort,String)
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
        Public Overloads Overridable Function Insert(ByVal Key As Long, ByVal Beschreibung As String, ByVal Name As String, ByVal Version As String, ByVal Datum As String, ByVal Zeit As String, ByVal InfoFile As String, ByVal Locked As Global.System.Nullable(Of Short), ByVal Typ As Global.System.Nullable(Of Long), ByVal Standort As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Key,Long)
            If (Beschreibung Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Beschreibung,String)
            End If
            If (Name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Name,String)
            End If
            If (Version Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Version,String)
            End If
            If (Datum Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Datum,String)
            End If
            If (Zeit Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Zeit,String)
            End If
            If (InfoFile Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(InfoFile,String)
            End If
            If (Locked.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Locked.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Typ.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Typ.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Standort Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Standort,String)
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
        Public Overloads Overridable Function Update(ByVal Key As Long, ByVal Beschreibung As String, ByVal Name As String, ByVal Version As String, ByVal Datum As String, ByVal Zeit As String, ByVal InfoFile As String, ByVal Locked As Global.System.Nullable(Of Short), ByVal Typ As Global.System.Nullable(Of Long), ByVal Standort As String, ByVal Original_Key As Long, ByVal Original_Beschreibung As String, ByVal Original_Name As String, ByVal Original_Version As String, ByVal Original_Datum As String, ByVal Original_Zeit As String, ByVal Original_InfoFile As String, ByVal Original_Locked As Global.System.Nullable(Of Short), ByVal Original_Typ As Global.System.Nullable(Of Long), ByVal Original_Standort As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Key,Long)
            If (Beschreibung Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Beschreibung,String)
            End If
            If (Name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Name,String)
            End If
            If (Version Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Version,String)
            End If
            If (Datum Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Datum,String)
            End If
            If (Zeit Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Zeit,String)
            End If
            If (InfoFile Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(InfoFile,String)
            End If
            If (Locked.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Locked.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Typ.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Typ.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Standort Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Standort,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_Key,Long)
            If (Original_Beschreibung Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_Beschreibung,String)
            End If
            If (Original_Name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_Name,String)
            End If
            If (Original_Version Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_Version,String)
            End If
            If (Original_Datum Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_Datum,String)
            End If
            If (Original_Zeit Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Zeit,String)
            End If
            If (Original_InfoFile Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_InfoFile,String)
            End If
            If (Original_Locked.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Locked.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Original_Typ.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Typ.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Original_Standort Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Standort,String)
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
        Public Overloads Overridable Function Update(ByVal Beschreibung As String, ByVal Name As String, ByVal Version As String, ByVal Datum As String, ByVal Zeit As String, ByVal InfoFile As String, ByVal Locked As Global.System.Nullable(Of Short), ByVal Typ As Global.System.Nullable(Of Long), ByVal Standort As String, ByVal Original_Key As Long, ByVal Original_Beschreibung As String, ByVal Original_Name As String, ByVal Original_Version As String, ByVal Original_Datum As String, ByVal Original_Zeit As String, ByVal Original_InfoFile As String, ByVal Original_Locked As Global.System.Nullable(Of Short), ByVal Original_Typ As Global.System.Nullable(Of Long), ByVal Original_Standort As String) As Integer
            Return Me.Update(Original_Key, Beschreibung, Name, Version, Datum, Zeit, InfoFile, Locked, Typ, Standort, Original_Key, Original_Beschreibung, Original_Name, Original_Version, Original_Datum, Original_Zeit, Original_InfoFile, Original_Locked, Original_Typ, Original_Standort)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateDatumZeitVersionByKey(ByVal Version As String, ByVal Datum As String, ByVal Zeit As String, ByVal Key As Long) As Integer
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(1)
            If (Version Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(Version,String)
            End If
            If (Datum Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(Datum,String)
            End If
            If (Zeit Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(Zeit,String)
            End If
            command.Parameters(3).Value = CType(Key,Long)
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateInfoFile(ByVal InfoFile As String) As Integer
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(2)
            If (InfoFile Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(InfoFile,String)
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateLockedByKey(ByVal Locked As Global.System.Nullable(Of Boolean), ByVal Key As Long) As Integer
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(3)
            If (Locked.HasValue = true) Then
                command.Parameters(0).Value = CType(Locked.Value,Boolean)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            command.Parameters(1).Value = CType(Key,Long)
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateNameBeschStandortTypByKey(ByVal Beschreibung As String, ByVal Name As String, ByVal Standort() As Byte, ByVal Typ As Global.System.Nullable(Of Long), ByVal Key As Long) As Integer
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(4)
            If (Beschreibung Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(Beschreibung,String)
            End If
            If (Name Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(Name,String)
            End If
            If (Standort Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(Standort,Byte())
            End If
            If (Typ.HasValue = true) Then
                command.Parameters(3).Value = CType(Typ.Value,Long)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            command.Parameters(4).Value = CType(Key,Long)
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateRowByKey(ByVal Name As String, ByVal Standort() As Byte, ByVal Beschreibung As String, ByVal Datum As String, ByVal Zeit As String, ByVal Version As String, ByVal InfoFile As String, ByVal Typ As Global.System.Nullable(Of Long), ByVal Param1 As Long) As Integer
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(5)
            If (Name Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(Name,String)
            End If
            If (Standort Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(Standort,Byte())
            End If
            If (Beschreibung Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(Beschreibung,String)
            End If
            If (Datum Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(Datum,String)
            End If
            If (Zeit Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(Zeit,String)
            End If
            If (Version Is Nothing) Then
                command.Parameters(5).Value = Global.System.DBNull.Value
            Else
                command.Parameters(5).Value = CType(Version,String)
            End If
            If (InfoFile Is Nothing) Then
                command.Parameters(6).Value = Global.System.DBNull.Value
            Else
                command.Parameters(6).Value = CType(InfoFile,String)
            End If
            If (Typ.HasValue = true) Then
                command.Parameters(7).Value = CType(Typ.Value,Long)
            Else
                command.Parameters(7).Value = Global.System.DBNull.Value
            End If
            command.Parameters(8).Value = CType(Param1,Long)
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
