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
    Public Class T_Archiv_KonfigurationTableAdapter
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
            tableMapping.DataSetTable = "T_Archiv_Konfiguration"
            tableMapping.ColumnMappings.Add("Key", "Key")
            tableMapping.ColumnMappings.Add("Name", "Name")
            tableMapping.ColumnMappings.Add("Beschreibung", "Beschreibung")
            tableMapping.ColumnMappings.Add("Datum", "Datum")
            tableMapping.ColumnMappings.Add("Zeit", "Zeit")
            tableMapping.ColumnMappings.Add("Version", "Version")
            tableMapping.ColumnMappings.Add("Locked", "Locked")
            tableMapping.ColumnMappings.Add("Typ", "Typ")
            tableMapping.ColumnMappings.Add("Standort", "Standort")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM ""main"".""T_Archiv_Konfiguration"" WHERE ((""Key"" = :Original_Key) AND ("& _ 
                "(:IsNull_Name = 1 AND ""Name"" IS NULL) OR (""Name"" = :Original_Name)) AND ((:IsN"& _ 
                "ull_Beschreibung = 1 AND ""Beschreibung"" IS NULL) OR (""Beschreibung"" = :Original"& _ 
                "_Beschreibung)) AND ((:IsNull_Datum = 1 AND ""Datum"" IS NULL) OR (""Datum"" = :Ori"& _ 
                "ginal_Datum)) AND ((:IsNull_Zeit = 1 AND ""Zeit"" IS NULL) OR (""Zeit"" = :Original"& _ 
                "_Zeit)) AND ((:IsNull_Version = 1 AND ""Version"" IS NULL) OR (""Version"" = :Origi"& _ 
                "nal_Version)) AND ((:IsNull_Locked = 1 AND ""Locked"" IS NULL) OR (""Locked"" = :Ori"& _ 
                "ginal_Locked)) AND ((:IsNull_Typ = 1 AND ""Typ"" IS NULL) OR (""Typ"" = :Original_T"& _ 
                "yp)) AND ((:IsNull_Standort = 1 AND ""Standort"" IS NULL) OR (""Standort"" = :Origi"& _ 
                "nal_Standort)))"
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
            param.ParameterName = "IsNull_Name"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Null
            param.IsNullable = true
            param.SourceColumn = "Name"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Name"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.IsNullable = true
            param.SourceColumn = "Name"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Beschreibung"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Null
            param.IsNullable = true
            param.SourceColumn = "Beschreibung"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Beschreibung"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.IsNullable = true
            param.SourceColumn = "Beschreibung"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Datum"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Null
            param.IsNullable = true
            param.SourceColumn = "Datum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Datum"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.IsNullable = true
            param.SourceColumn = "Datum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Zeit"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Null
            param.IsNullable = true
            param.SourceColumn = "Zeit"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Zeit"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.IsNullable = true
            param.SourceColumn = "Zeit"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Version"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Null
            param.IsNullable = true
            param.SourceColumn = "Version"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Version"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.IsNullable = true
            param.SourceColumn = "Version"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Locked"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Null
            param.IsNullable = true
            param.SourceColumn = "Locked"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Locked"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "Locked"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Typ"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Null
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
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Null
            param.IsNullable = true
            param.SourceColumn = "Standort"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Standort"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.IsNullable = true
            param.SourceColumn = "Standort"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO ""main"".""T_Archiv_Konfiguration"" (""Key"", ""Name"", ""Beschreibung"", ""Da"& _ 
                "tum"", ""Zeit"", ""Version"", ""Locked"", ""Typ"", ""Standort"") VALUES (:Key, :Name, :B"& _ 
                "eschreibung, :Datum, :Zeit, :Version, :Locked, :Typ, :Standort)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "Key"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Name"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.IsNullable = true
            param.SourceColumn = "Name"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Beschreibung"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.IsNullable = true
            param.SourceColumn = "Beschreibung"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Datum"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.IsNullable = true
            param.SourceColumn = "Datum"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zeit"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.IsNullable = true
            param.SourceColumn = "Zeit"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Version"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.IsNullable = true
            param.SourceColumn = "Version"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Locked"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Boolean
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
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.IsNullable = true
            param.SourceColumn = "Standort"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE ""main"".""T_Archiv_Konfiguration"" SET ""Key"" = :Key, ""Name"" = :Name, ""Beschr"& _ 
                "eibung"" = :Beschreibung, ""Datum"" = :Datum, ""Zeit"" = :Zeit, ""Version"" = :Versio"& _ 
                "n, ""Locked"" = :Locked, ""Typ"" = :Typ, ""Standort"" = :Standort WHERE ((""Key"" = :O"& _ 
                "riginal_Key) AND ((:IsNull_Name = 1 AND ""Name"" IS NULL) OR (""Name"" = :Original_"& _ 
                "Name)) AND ((:IsNull_Beschreibung = 1 AND ""Beschreibung"" IS NULL) OR (""Beschrei"& _ 
                "bung"" = :Original_Beschreibung)) AND ((:IsNull_Datum = 1 AND ""Datum"" IS NULL) OR"& _ 
                " (""Datum"" = :Original_Datum)) AND ((:IsNull_Zeit = 1 AND ""Zeit"" IS NULL) OR (""Z"& _ 
                "eit"" = :Original_Zeit)) AND ((:IsNull_Version = 1 AND ""Version"" IS NULL) OR (""V"& _ 
                "ersion"" = :Original_Version)) AND ((:IsNull_Locked = 1 AND ""Locked"" IS NULL) OR"& _ 
                " (""Locked"" = :Original_Locked)) AND ((:IsNull_Typ = 1 AND ""Typ"" IS NULL) OR (""T"& _ 
                "yp"" = :Original_Typ)) AND ((:IsNull_Standort = 1 AND ""Standort"" IS NULL) OR (""S"& _ 
                "tandort"" = :Original_Standort)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.IsNullable = true
            param.SourceColumn = "Key"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Name"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.IsNullable = true
            param.SourceColumn = "Name"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Beschreibung"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.IsNullable = true
            param.SourceColumn = "Beschreibung"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Datum"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.IsNullable = true
            param.SourceColumn = "Datum"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zeit"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.IsNullable = true
            param.SourceColumn = "Zeit"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Version"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.IsNullable = true
            param.SourceColumn = "Version"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Locked"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Boolean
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
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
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
            param.ParameterName = "IsNull_Name"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Null
            param.IsNullable = true
            param.SourceColumn = "Name"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Name"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.IsNullable = true
            param.SourceColumn = "Name"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Beschreibung"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Null
            param.IsNullable = true
            param.SourceColumn = "Beschreibung"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Beschreibung"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.IsNullable = true
            param.SourceColumn = "Beschreibung"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Datum"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Null
            param.IsNullable = true
            param.SourceColumn = "Datum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Datum"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.IsNullable = true
            param.SourceColumn = "Datum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Zeit"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Null
            param.IsNullable = true
            param.SourceColumn = "Zeit"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Zeit"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.IsNullable = true
            param.SourceColumn = "Zeit"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Version"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Null
            param.IsNullable = true
            param.SourceColumn = "Version"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Version"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.IsNullable = true
            param.SourceColumn = "Version"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Locked"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Null
            param.IsNullable = true
            param.SourceColumn = "Locked"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Locked"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "Locked"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Typ"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Null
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
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Null
            param.IsNullable = true
            param.SourceColumn = "Standort"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Standort"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.IsNullable = true
            param.SourceColumn = "Standort"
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
            Me._commandCollection = New Devart.Data.SQLite.SQLiteCommand(12) {}
            Me._commandCollection(0) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT ""Key"", Name, Beschreibung, Datum, Zeit, Version, Locked, Typ, Standort FROM T"& _ 
                "_Archiv_Konfiguration"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "DELETE FROM T_Archiv_Konfiguration"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "DELETE FROM T_Archiv_Konfiguration WHERE ""Name""=:Name AND ""Standort""=:Standort"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Dim param As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Name"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Name"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(2).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Standort"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Standort"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(2).Parameters.Add(param)
            Me._commandCollection(3) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT COUNT(*) FROM T_Archiv_Konfiguration WHERE ""Name""=:Name AND ""Standort""=:S"& _ 
                "tandort"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Name"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Name"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Standort"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Standort"
            Me._commandCollection(3).Parameters.Add(param)
            Me._commandCollection(4) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT COUNT(*) FROM T_Archiv_Konfiguration "
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT MAX(""Key"") FROM T_Archiv_Konfiguration"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT ""Key"", Name, Beschreibung, Datum, Zeit, Version, Locked, Typ, Standort FROM T"& _ 
                "_Archiv_Konfiguration WHERE ""Name""=:Name AND ""Standort""=:Standort"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Name"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Name"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Standort"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Standort"
            Me._commandCollection(6).Parameters.Add(param)
            Me._commandCollection(7) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "INSERT INTO T_Archiv_Konfiguration (""Key"", ""Name"", ""Standort"", ""Beschreibung"", ""D"& _ 
                "atum"", ""Zeit"", ""Version"", ""Locked"", ""Typ"") VALUES (:Key, :Name, :Standort, :Bes"& _ 
                "chreibung, :Datum, :Zeit, :Version, :Locked, :Typ)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Key"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Name"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Name"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Standort"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Standort"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Beschreibung"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Beschreibung"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Datum"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Datum"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zeit"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Zeit"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Version"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Version"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Locked"
            param.DbType = Global.System.Data.DbType.Boolean
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Boolean
            param.Size = 1
            param.IsNullable = true
            param.SourceColumn = "Locked"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Typ"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Typ"
            Me._commandCollection(7).Parameters.Add(param)
            Me._commandCollection(8) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "UPDATE T_Archiv_Konfiguration SET ""Datum"" = :Datum, ""Zeit"" = :Zeit, ""Version"" = :Ve"& _ 
                "rsion WHERE ""Key""=:Key"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Datum"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Datum"
            Me._commandCollection(8).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zeit"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Zeit"
            Me._commandCollection(8).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Version"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Version"
            Me._commandCollection(8).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Key"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(8).Parameters.Add(param)
            Me._commandCollection(9) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "UPDATE T_Archiv_Konfiguration SET ""Key"" = :Key WHERE ""Key""=? "
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Key"
            Me._commandCollection(9).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Param1"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Key"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(9).Parameters.Add(param)
            Me._commandCollection(10) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "UPDATE T_Archiv_Konfiguration SET ""Locked"" = :Locked WHERE ""Name""=:Name AND ""Stand"& _ 
                "ort""=:Standort"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Locked"
            param.DbType = Global.System.Data.DbType.Boolean
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Boolean
            param.Size = 1
            param.IsNullable = true
            param.SourceColumn = "Locked"
            Me._commandCollection(10).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Name"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Name"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(10).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Standort"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Standort"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(10).Parameters.Add(param)
            Me._commandCollection(11) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "UPDATE T_Archiv_Konfiguration SET ""Name"" = :Name, ""Standort""=:Standort, ""Beschre"& _ 
                "ibung""=:Beschreibung, ""Typ""=:Typ WHERE Name=? AND Standort=?"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Name"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Name"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Standort"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Standort"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Beschreibung"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Beschreibung"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Typ"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Typ"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Param1"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Name"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(11).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Param2"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Standort"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(11).Parameters.Add(param)
            Me._commandCollection(12) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(12).Connection = Me.Connection
            Me._commandCollection(12).CommandText = "UPDATE T_Archiv_Konfiguration SET ""Beschreibung"" = :Beschreibung, ""Datum"" = :Datum"& _ 
                ", ""Zeit"" = :Zeit, ""Version"" = :Version, ""Locked""=:Locked, ""Typ""=:Typ WHERE """& _ 
                "Name""=:Name AND ""Standort""=:Standort"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Beschreibung"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Beschreibung"
            Me._commandCollection(12).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Datum"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Datum"
            Me._commandCollection(12).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zeit"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Zeit"
            Me._commandCollection(12).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Version"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Version"
            Me._commandCollection(12).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Locked"
            param.DbType = Global.System.Data.DbType.Boolean
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Boolean
            param.Size = 1
            param.IsNullable = true
            param.SourceColumn = "Locked"
            Me._commandCollection(12).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Typ"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Typ"
            Me._commandCollection(12).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Name"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Name"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(12).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Standort"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.String
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Standort"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(12).Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSet_Konfigurator.T_Archiv_KonfigurationDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DataSet_Konfigurator.T_Archiv_KonfigurationDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DataSet_Konfigurator.T_Archiv_KonfigurationDataTable = New DataSet_Konfigurator.T_Archiv_KonfigurationDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetRowByNameAndStandort(ByVal Name As String, ByVal Standort As String) As DataSet_Konfigurator.T_Archiv_KonfigurationDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            If (Name Is Nothing) Then
                CType(Me.Adapter.SelectCommand.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.SelectCommand.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = CType(Name,String)
            End If
            If (Standort Is Nothing) Then
                CType(Me.Adapter.SelectCommand.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.SelectCommand.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = CType(Standort,String)
            End If
            Dim dataTable As DataSet_Konfigurator.T_Archiv_KonfigurationDataTable = New DataSet_Konfigurator.T_Archiv_KonfigurationDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DataSet_Konfigurator.T_Archiv_KonfigurationDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DataSet_Konfigurator) As Integer
            Return Me.Adapter.Update(dataSet, "T_Archiv_Konfiguration")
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
        Public Overloads Overridable Function Delete(ByVal Original_Key As Long, ByVal Original_Name As String, ByVal Original_Beschreibung As String, ByVal Original_Datum As String, ByVal Original_Zeit As String, ByVal Original_Version As String, ByVal Original_Locked As Global.System.Nullable(Of Short), ByVal Original_Typ As Global.System.Nullable(Of Long), ByVal Original_Standort As String) As Integer
            CType(Me.Adapter.DeleteCommand.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Key,Long)
            If (Original_Name Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(2),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(2),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Name,String)
            End If
            If (Original_Beschreibung Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(3),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(4),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(3),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(4),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Beschreibung,String)
            End If
            If (Original_Datum Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(5),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(6),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(5),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(6),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Datum,String)
            End If
            If (Original_Zeit Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(7),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(8),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(7),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(8),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Zeit,String)
            End If
            If (Original_Version Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(9),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(10),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(9),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(10),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Version,String)
            End If
            If (Original_Locked.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(11),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(12),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Locked.Value,Short)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(11),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(12),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_Typ.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(13),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(14),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Typ.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(13),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(14),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_Standort Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(15),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(16),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(15),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(16),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Standort,String)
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
        Public Overloads Overridable Function Insert(ByVal Key As Long, ByVal Name As String, ByVal Beschreibung As String, ByVal Datum As String, ByVal Zeit As String, ByVal Version As String, ByVal Locked As Global.System.Nullable(Of Short), ByVal Typ As Global.System.Nullable(Of Long), ByVal Standort As String) As Integer
            CType(Me.Adapter.InsertCommand.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = CType(Key,Long)
            If (Name Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = CType(Name,String)
            End If
            If (Beschreibung Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(2),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(2),Devart.Data.SQLite.SQLiteParameter).Value = CType(Beschreibung,String)
            End If
            If (Datum Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(3),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(3),Devart.Data.SQLite.SQLiteParameter).Value = CType(Datum,String)
            End If
            If (Zeit Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(4),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(4),Devart.Data.SQLite.SQLiteParameter).Value = CType(Zeit,String)
            End If
            If (Version Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(5),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(5),Devart.Data.SQLite.SQLiteParameter).Value = CType(Version,String)
            End If
            If (Locked.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(6),Devart.Data.SQLite.SQLiteParameter).Value = CType(Locked.Value,Short)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(6),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Typ.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(7),Devart.Data.SQLite.SQLiteParameter).Value = CType(Typ.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(7),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Standort Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(8),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(8),Devart.Data.SQLite.SQLiteParameter).Value = CType(Standort,String)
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
        Public Overloads Overridable Function Update(ByVal Key As Long, ByVal Name As String, ByVal Beschreibung As String, ByVal Datum As String, ByVal Zeit As String, ByVal Version As String, ByVal Locked As Global.System.Nullable(Of Short), ByVal Typ As Global.System.Nullable(Of Long), ByVal Standort As String, ByVal Original_Key As Long, ByVal Original_Name As String, ByVal Original_Beschreibung As String, ByVal Original_Datum As String, ByVal Original_Zeit As String, ByVal Original_Version As String, ByVal Original_Locked As Global.System.Nullable(Of Short), ByVal Original_Typ As Global.System.Nullable(Of Long), ByVal Original_Standort As String) As Integer
            CType(Me.Adapter.UpdateCommand.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = CType(Key,Long)
            If (Name Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = CType(Name,String)
            End If
            If (Beschreibung Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(2),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(2),Devart.Data.SQLite.SQLiteParameter).Value = CType(Beschreibung,String)
            End If
            If (Datum Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(3),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(3),Devart.Data.SQLite.SQLiteParameter).Value = CType(Datum,String)
            End If
            If (Zeit Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(4),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(4),Devart.Data.SQLite.SQLiteParameter).Value = CType(Zeit,String)
            End If
            If (Version Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(5),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(5),Devart.Data.SQLite.SQLiteParameter).Value = CType(Version,String)
            End If
            If (Locked.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(6),Devart.Data.SQLite.SQLiteParameter).Value = CType(Locked.Value,Short)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(6),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Typ.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(7),Devart.Data.SQLite.SQLiteParameter).Value = CType(Typ.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(7),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Standort Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(8),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(8),Devart.Data.SQLite.SQLiteParameter).Value = CType(Standort,String)
            End If
            CType(Me.Adapter.UpdateCommand.Parameters(9),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Key,Long)
            If (Original_Name Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(10),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(11),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(10),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(11),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Name,String)
            End If
            If (Original_Beschreibung Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(12),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(13),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(12),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(13),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Beschreibung,String)
            End If
            If (Original_Datum Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(14),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(15),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(14),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(15),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Datum,String)
            End If
            If (Original_Zeit Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(16),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(17),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(16),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(17),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Zeit,String)
            End If
            If (Original_Version Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(18),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(19),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(18),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(19),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Version,String)
            End If
            If (Original_Locked.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(20),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(21),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Locked.Value,Short)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(20),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(21),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_Typ.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(22),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(23),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Typ.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(22),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(23),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_Standort Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(24),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(25),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(24),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(25),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Standort,String)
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
        Public Overloads Overridable Function Update(ByVal Name As String, ByVal Beschreibung As String, ByVal Datum As String, ByVal Zeit As String, ByVal Version As String, ByVal Locked As Global.System.Nullable(Of Short), ByVal Typ As Global.System.Nullable(Of Long), ByVal Standort As String, ByVal Original_Key As Long, ByVal Original_Name As String, ByVal Original_Beschreibung As String, ByVal Original_Datum As String, ByVal Original_Zeit As String, ByVal Original_Version As String, ByVal Original_Locked As Global.System.Nullable(Of Short), ByVal Original_Typ As Global.System.Nullable(Of Long), ByVal Original_Standort As String) As Integer
            Return Me.Update(Original_Key, Name, Beschreibung, Datum, Zeit, Version, Locked, Typ, Standort, Original_Key, Original_Name, Original_Beschreibung, Original_Datum, Original_Zeit, Original_Version, Original_Locked, Original_Typ, Original_Standort)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteAll() As Integer
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(1)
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteByNameAndStandort(ByVal Name As String, ByVal Standort As String) As Integer
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(2)
            If (Name Is Nothing) Then
                CType(command.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(command.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = CType(Name,String)
            End If
            If (Standort Is Nothing) Then
                CType(command.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(command.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = CType(Standort,String)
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
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetCountByNameAndStandort(ByVal Name As String, ByVal Standort As String) As Object
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(3)
            If (Name Is Nothing) Then
                CType(command.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(command.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = CType(Name,String)
            End If
            If (Standort Is Nothing) Then
                CType(command.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(command.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = CType(Standort,String)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetCountOfRows() As Global.System.Nullable(Of Long)
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(4)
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
        Public Overloads Overridable Function GetMaxKey() As String
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(5)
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
                Return CType(returnValue,String)
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, false)>  _
        Public Overloads Overridable Function InsertRow(ByVal Key As Long, ByVal Name As String, ByVal Standort As String, ByVal Beschreibung As String, ByVal Datum As String, ByVal Zeit As String, ByVal Version As String, ByVal Locked As Global.System.Nullable(Of Boolean), ByVal Typ As Global.System.Nullable(Of Long)) As Integer
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(7)
            CType(command.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = CType(Key,Long)
            If (Name Is Nothing) Then
                CType(command.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(command.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = CType(Name,String)
            End If
            If (Standort Is Nothing) Then
                CType(command.Parameters(2),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(command.Parameters(2),Devart.Data.SQLite.SQLiteParameter).Value = CType(Standort,String)
            End If
            If (Beschreibung Is Nothing) Then
                CType(command.Parameters(3),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(command.Parameters(3),Devart.Data.SQLite.SQLiteParameter).Value = CType(Beschreibung,String)
            End If
            If (Datum Is Nothing) Then
                CType(command.Parameters(4),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(command.Parameters(4),Devart.Data.SQLite.SQLiteParameter).Value = CType(Datum,String)
            End If
            If (Zeit Is Nothing) Then
                CType(command.Parameters(5),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(command.Parameters(5),Devart.Data.SQLite.SQLiteParameter).Value = CType(Zeit,String)
            End If
            If (Version Is Nothing) Then
                CType(command.Parameters(6),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(command.Parameters(6),Devart.Data.SQLite.SQLiteParameter).Value = CType(Version,String)
            End If
            If (Locked.HasValue = true) Then
                CType(command.Parameters(7),Devart.Data.SQLite.SQLiteParameter).Value = CType(Locked.Value,Boolean)
            Else
                CType(command.Parameters(7),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Typ.HasValue = true) Then
                CType(command.Parameters(8),Devart.Data.SQLite.SQLiteParameter).Value = CType(Typ.Value,Long)
            Else
                CType(command.Parameters(8),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function UpdateDatumZeitVersionByKey(ByVal Datum As String, ByVal Zeit As String, ByVal Version As String, ByVal Key As Long) As Integer
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(8)
            If (Datum Is Nothing) Then
                CType(command.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(command.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = CType(Datum,String)
            End If
            If (Zeit Is Nothing) Then
                CType(command.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(command.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = CType(Zeit,String)
            End If
            If (Version Is Nothing) Then
                CType(command.Parameters(2),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(command.Parameters(2),Devart.Data.SQLite.SQLiteParameter).Value = CType(Version,String)
            End If
            CType(command.Parameters(3),Devart.Data.SQLite.SQLiteParameter).Value = CType(Key,Long)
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
        Public Overloads Overridable Function UpdateKeyByKey(ByVal Key As Long, ByVal Param1 As Long) As Integer
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(9)
            CType(command.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = CType(Key,Long)
            CType(command.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = CType(Param1,Long)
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
        Public Overloads Overridable Function UpdateLockedByNameAndStandort(ByVal Locked As Global.System.Nullable(Of Boolean), ByVal Name As String, ByVal Standort As String) As Integer
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(10)
            If (Locked.HasValue = true) Then
                CType(command.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = CType(Locked.Value,Boolean)
            Else
                CType(command.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Name Is Nothing) Then
                CType(command.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(command.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = CType(Name,String)
            End If
            If (Standort Is Nothing) Then
                CType(command.Parameters(2),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(command.Parameters(2),Devart.Data.SQLite.SQLiteParameter).Value = CType(Standort,String)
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
        Public Overloads Overridable Function UpdateNameBeschrStandortTypByNameANDStandort(ByVal Name As String, ByVal Standort As String, ByVal Beschreibung As String, ByVal Typ As Global.System.Nullable(Of Long), ByVal Param1 As String, ByVal Param2 As String) As Integer
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(11)
            If (Name Is Nothing) Then
                CType(command.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(command.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = CType(Name,String)
            End If
            If (Standort Is Nothing) Then
                CType(command.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(command.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = CType(Standort,String)
            End If
            If (Beschreibung Is Nothing) Then
                CType(command.Parameters(2),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(command.Parameters(2),Devart.Data.SQLite.SQLiteParameter).Value = CType(Beschreibung,String)
            End If
            If (Typ.HasValue = true) Then
                CType(command.Parameters(3),Devart.Data.SQLite.SQLiteParameter).Value = CType(Typ.Value,Long)
            Else
                CType(command.Parameters(3),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Param1 Is Nothing) Then
                CType(command.Parameters(4),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(command.Parameters(4),Devart.Data.SQLite.SQLiteParameter).Value = CType(Param1,String)
            End If
            If (Param2 Is Nothing) Then
                CType(command.Parameters(5),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(command.Parameters(5),Devart.Data.SQLite.SQLiteParameter).Value = CType(Param2,String)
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
        Public Overloads Overridable Function UpdateRowByNameAndStandort(ByVal Beschreibung As String, ByVal Datum As String, ByVal Zeit As String, ByVal Version As String, ByVal Locked As Global.System.Nullable(Of Boolean), ByVal Typ As Global.System.Nullable(Of Long), ByVal Name As String, ByVal Standort As String) As Integer
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(12)
            If (Beschreibung Is Nothing) Then
                CType(command.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(command.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = CType(Beschreibung,String)
            End If
            If (Datum Is Nothing) Then
                CType(command.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(command.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = CType(Datum,String)
            End If
            If (Zeit Is Nothing) Then
                CType(command.Parameters(2),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(command.Parameters(2),Devart.Data.SQLite.SQLiteParameter).Value = CType(Zeit,String)
            End If
            If (Version Is Nothing) Then
                CType(command.Parameters(3),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(command.Parameters(3),Devart.Data.SQLite.SQLiteParameter).Value = CType(Version,String)
            End If
            If (Locked.HasValue = true) Then
                CType(command.Parameters(4),Devart.Data.SQLite.SQLiteParameter).Value = CType(Locked.Value,Boolean)
            Else
                CType(command.Parameters(4),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Typ.HasValue = true) Then
                CType(command.Parameters(5),Devart.Data.SQLite.SQLiteParameter).Value = CType(Typ.Value,Long)
            Else
                CType(command.Parameters(5),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Name Is Nothing) Then
                CType(command.Parameters(6),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(command.Parameters(6),Devart.Data.SQLite.SQLiteParameter).Value = CType(Name,String)
            End If
            If (Standort Is Nothing) Then
                CType(command.Parameters(7),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(command.Parameters(7),Devart.Data.SQLite.SQLiteParameter).Value = CType(Standort,String)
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
