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
    Public Class T_Touch_DirektwahlTableAdapter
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
            tableMapping.DataSetTable = "T_Touch_Direktwahl"
            tableMapping.ColumnMappings.Add("Key", "Key")
            tableMapping.ColumnMappings.Add("SiteNb", "SiteNb")
            tableMapping.ColumnMappings.Add("PlaceNb", "PlaceNb")
            tableMapping.ColumnMappings.Add("WahlNb", "WahlNb")
            tableMapping.ColumnMappings.Add("ProdNb", "ProdNb")
            tableMapping.ColumnMappings.Add("Muehle", "Muehle")
            tableMapping.ColumnMappings.Add("Portionen", "Portionen")
            tableMapping.ColumnMappings.Add("Zaehler", "Zaehler")
            tableMapping.ColumnMappings.Add("PresetNb", "PresetNb")
            tableMapping.ColumnMappings.Add("Zucker", "Zucker")
            tableMapping.ColumnMappings.Add("Milch", "Milch")
            tableMapping.ColumnMappings.Add("Kaffee", "Kaffee")
            tableMapping.ColumnMappings.Add("ISternKaffee", "ISternKaffee")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM ""main"".""T_Touch_Direktwahl"" WHERE ((""Key"" = :Original_Key) AND (("& _ 
                ":IsNull_SiteNb = 1 AND ""SiteNb"" IS NULL) OR (""SiteNb"" = :Original_SiteNb)) AND ("& _ 
                "(:IsNull_PlaceNb = 1 AND ""PlaceNb"" IS NULL) OR (""PlaceNb"" = :Original_PlaceNb))"& _ 
                " AND ((:IsNull_WahlNb = 1 AND ""WahlNb"" IS NULL) OR (""WahlNb"" = :Original_WahlNb)"& _ 
                ") AND ((:IsNull_Muehle = 1 AND ""Muehle"" IS NULL) OR (""Muehle"" = :Original_Muehle"& _ 
                ")) AND ((:IsNull_Portionen = 1 AND ""Portionen"" IS NULL) OR (""Portionen"" = :Orig"& _ 
                "inal_Portionen)) AND ((:IsNull_ProdNb = 1 AND ""ProdNb"" IS NULL) OR (""ProdNb"" = "& _ 
                ":Original_ProdNb)) AND ((:IsNull_Zaehler = 1 AND ""Zaehler"" IS NULL) OR (""Zaehle"& _ 
                "r"" = :Original_Zaehler)) AND ((:IsNull_PresetNb = 1 AND ""PresetNb"" IS NULL"& _ 
                ") OR (""PresetNb"" = :Original_PresetNb)) AND ((:IsNull_Kaffee = 1 AND ""Kaffee"" I"& _ 
                "S NULL) OR (""Kaffee"" = :Original_Kaffee)) AND ((:IsNull_Milch = 1 AND ""Milch"" I"& _ 
                "S NULL) OR (""Milch"" = :Original_Milch)) AND ((:IsNull_Zucker = 1 AND ""Zucker"" "& _ 
                "IS NULL) OR (""Zucker"" = :Original_Zucker)) AND ((:IsNull_ISternKaffee = 1 AND ""I"& _ 
                "SternKaffee"" IS NULL) OR (""ISternKaffee"" = :Original_ISternKaffee)))"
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
            param.ParameterName = "IsNull_SiteNb"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "SiteNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_SiteNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "SiteNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PlaceNb"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "PlaceNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PlaceNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "PlaceNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_WahlNb"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Boolean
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
            param.ParameterName = "IsNull_Muehle"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "Muehle"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Muehle"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Muehle"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Portionen"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "Portionen"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Portionen"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Portionen"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_ProdNb"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "ProdNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_ProdNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "ProdNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Zaehler"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "Zaehler"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Zaehler"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Zaehler"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PresetNb"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "PresetNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PresetNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "PresetNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Kaffee"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "Kaffee"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Kaffee"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Kaffee"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Milch"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "Milch"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Milch"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Milch"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Zucker"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "Zucker"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Zucker"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Zucker"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_ISternKaffee"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "ISternKaffee"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_ISternKaffee"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "ISternKaffee"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO ""main"".""T_Touch_Direktwahl"" (""Key"", ""SiteNb"", ""PlaceNb"", ""WahlNb"", ""M"& _ 
                "uehle"", ""Portionen"", ""ProdNb"", ""Zaehler"", ""PresetNb"", ""Kaffee"", ""Milch"", ""Zucker"", ""ISte"& _ 
                "rnKaffee"") VALUES (:Key, :SiteNb, :PlaceNb, :WahlNb, :Muehle, :Portionen, :ProdNb"& _ 
                ", :Zaehler, :PresetNb, :Kaffee, :Milch, :Zucker, :ISternKaffee)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Key"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SiteNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "SiteNb"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PlaceNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "PlaceNb"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "WahlNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "WahlNb"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Muehle"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Muehle"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Portionen"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Portionen"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ProdNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "ProdNb"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zaehler"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Zaehler"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PresetNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "PresetNb"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Kaffee"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Kaffee"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Milch"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Milch"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zucker"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Zucker"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ISternKaffee"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "ISternKaffee"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE ""main"".""T_Touch_Direktwahl"" SET ""Key"" = :Key, ""SiteNb"" = :SiteNb, ""PlaceNb"""& _ 
                " = :PlaceNb, ""WahlNb"" = :WahlNb, ""Muehle"" = :Muehle, ""Portionen"" = :Portionen,"& _ 
                " ""ProdNb"" = :ProdNb, ""Zaehler"" = :Zaehler, ""PresetNb"" = :PresetNb, ""Kaffee"" ="& _ 
                " :Kaffee, ""Milch"" = :Milch, ""Zucker"" = :Zucker, ""ISternKaffee"" = :ISternKaffe"& _ 
                "e WHERE ((""Key"" = :Original_Key) AND ((:IsNull_SiteNb = 1 AND ""SiteNb"" IS NULL"& _ 
                ") OR (""SiteNb"" = :Original_SiteNb)) AND ((:IsNull_PlaceNb = 1 AND ""PlaceNb"" IS "& _ 
                "NULL) OR (""PlaceNb"" = :Original_PlaceNb)) AND ((:IsNull_WahlNb = 1 AND ""WahlNb"" "& _ 
                "IS NULL) OR (""WahlNb"" = :Original_WahlNb)) AND ((:IsNull_Muehle = 1 AND ""Muehle"""& _ 
                " IS NULL) OR (""Muehle"" = :Original_Muehle)) AND ((:IsNull_Portionen = 1 AND ""Po"& _ 
                "rtionen"" IS NULL) OR (""Portionen"" = :Original_Portionen)) AND ((:IsNull_ProdNb "& _ 
                "= 1 AND ""ProdNb"" IS NULL) OR (""ProdNb"" = :Original_ProdNb)) AND ((:IsNull_Zaeh"& _ 
                "ler = 1 AND ""Zaehler"" IS NULL) OR (""Zaehler"" = :Original_Zaehler)) AND ((:IsNu"& _ 
                "ll_PresetNb = 1 AND ""PresetNb"" IS NULL) OR (""PresetNb"" = :Original_PresetNb)) A"& _ 
                "ND ((:IsNull_Kaffee = 1 AND ""Kaffee"" IS NULL) OR (""Kaffee"" = :Original_Kaffee))"& _ 
                " AND ((:IsNull_Milch = 1 AND ""Milch"" IS NULL) OR (""Milch"" = :Original_Milch)) A"& _ 
                "ND ((:IsNull_Zucker = 1 AND ""Zucker"" IS NULL) OR (""Zucker"" = :Original_Zucker))"& _ 
                " AND ((:IsNull_ISternKaffee = 1 AND ""ISternKaffee"" IS NULL) OR (""ISternKaffee"" "& _ 
                "= :Original_ISternKaffee)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Key"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SiteNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "SiteNb"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PlaceNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "PlaceNb"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "WahlNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "WahlNb"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Muehle"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Muehle"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Portionen"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Portionen"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ProdNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "ProdNb"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zaehler"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Zaehler"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PresetNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "PresetNb"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Kaffee"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Kaffee"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Milch"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Milch"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zucker"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Zucker"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ISternKaffee"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "ISternKaffee"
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
            param.ParameterName = "IsNull_SiteNb"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "SiteNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_SiteNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "SiteNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PlaceNb"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "PlaceNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PlaceNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "PlaceNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_WahlNb"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Boolean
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
            param.ParameterName = "IsNull_Muehle"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "Muehle"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Muehle"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Muehle"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Portionen"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "Portionen"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Portionen"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Portionen"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_ProdNb"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "ProdNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_ProdNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "ProdNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Zaehler"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "Zaehler"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Zaehler"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Zaehler"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PresetNb"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "PresetNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PresetNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "PresetNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Kaffee"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "Kaffee"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Kaffee"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Kaffee"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Milch"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "Milch"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Milch"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Milch"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Zucker"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "Zucker"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Zucker"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Zucker"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_ISternKaffee"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "ISternKaffee"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_ISternKaffee"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "ISternKaffee"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.Devart.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = My.MySettings.Default.Connection_BrauG3
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.Devart.Data.SQLite.SQLiteCommand(9) {}
            Me._commandCollection(0) = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     ""Key"", SiteNb, PlaceNb, WahlNb, Muehle, Portionen, ProdNb, Zaehler, P"& _ 
                "resetNb, Kaffee, Milch, Zucker, ISternKaffee"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM        T_Touch_Di"& _ 
                "rektwahl"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT COUNT(*) FROM T_Touch_Direktwahl WHERE ""ProdNb""=:ProdNb"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.Devart.Data.SQLite.SQLiteParameter = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ProdNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "ProdNb"
            Me._commandCollection(1).Parameters.Add(param)
            Me._commandCollection(2) = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT COUNT(*) FROM T_Touch_Direktwahl WHERE ""SiteNb""=:SiteNb AND ""PlaceNb""=:P"& _ 
                "laceNb"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SiteNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "SiteNb"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PlaceNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "PlaceNb"
            Me._commandCollection(2).Parameters.Add(param)
            Me._commandCollection(3) = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT     ISternKaffee, Kaffee, ""Key"", Milch, Muehle, PlaceNb, Portionen, P"& _ 
                "resetNb, ProdNb, SiteNb, WahlNb, Zaehler, Zucker"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM        T_Touch_Direk"& _ 
                "twahl"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (ProdNb = :ProdNb)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ProdNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "ProdNb"
            Me._commandCollection(3).Parameters.Add(param)
            Me._commandCollection(4) = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT ISternKaffee, Kaffee, ""Key"", Milch, Muehle, PlaceNb, Portionen, PresetNb, P"& _ 
                "rodNb, SiteNb, WahlNb, Zaehler, Zucker FROM T_Touch_Direktwahl WHERE (SiteNb = :S"& _ 
                "iteNb) AND (PlaceNb = :PlaceNb)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SiteNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "SiteNb"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PlaceNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "PlaceNb"
            Me._commandCollection(4).Parameters.Add(param)
            Me._commandCollection(5) = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "UPDATE T_Touch_Direktwahl SET ""PlaceNb""=:SollPlaceNb WHERE ""SiteNb""=:SiteNb AND "& _ 
                """PlaceNb""=:IstPlaceNb"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SollPlaceNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "PlaceNb"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SiteNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "SiteNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(5).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IstPlaceNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "PlaceNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(5).Parameters.Add(param)
            Me._commandCollection(6) = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "UPDATE    T_Touch_Direktwahl"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET           Muehle = :Muehle, Portionen = :Portionen"& _ 
                ", ProdNb = :ProdNb, Zaehler = :Zaehler, Kaffee = :Kaffee, Milch = :Milch, Zucker "& _ 
                "= :Zucker, PresetNb = :PresetNb, ISternKaffee = :ISternKaffee"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (SiteNb = :S"& _ 
                "iteNb) AND (PlaceNb = :PlaceNb) AND (WahlNb = :WahlNb)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Muehle"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Muehle"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Portionen"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Portionen"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ProdNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "ProdNb"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zaehler"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Zaehler"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Kaffee"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Kaffee"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Milch"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Milch"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zucker"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Zucker"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PresetNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "PresetNb"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ISternKaffee"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "ISternKaffee"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SiteNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "SiteNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PlaceNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "PlaceNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "WahlNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "WahlNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(6).Parameters.Add(param)
            Me._commandCollection(7) = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "UPDATE    T_Touch_Direktwahl"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET           ProdNb = :ProdNb, Muehle = :Muehle, P"& _ 
                "ortionen = :Portionen, Zaehler = :Zaehler, Zucker = :Zucker, Milch = :Milch, Kaf"& _ 
                "fee = :Kaffee, PresetNb = :PresetNb, ISternKaffee = :ISternKaffee"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (SiteNb "& _ 
                "= :SiteNb)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ProdNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "ProdNb"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Muehle"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Muehle"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Portionen"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Portionen"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zaehler"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Zaehler"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zucker"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Zucker"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Milch"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Milch"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Kaffee"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Kaffee"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PresetNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "PresetNb"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ISternKaffee"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "ISternKaffee"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SiteNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "SiteNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(7).Parameters.Add(param)
            Me._commandCollection(8) = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "UPDATE    T_Touch_Direktwahl"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET           Muehle = :Muehle, Portionen = :Porti"& _ 
                "onen, ProdNb = :ProdNb, Zaehler = :Zaehler, Kaffee = :Kaffee, Milch = :Milch, Zu"& _ 
                "cker = :Zucker, PresetNb = :PresetNb, ISternKaffee = :ISternKaffee"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     ("& _ 
                "SiteNb = :SiteNb) AND (PlaceNb = :PlaceNb)"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Muehle"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Muehle"
            Me._commandCollection(8).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Portionen"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Portionen"
            Me._commandCollection(8).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ProdNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "ProdNb"
            Me._commandCollection(8).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zaehler"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Zaehler"
            Me._commandCollection(8).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Kaffee"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Kaffee"
            Me._commandCollection(8).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Milch"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Milch"
            Me._commandCollection(8).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zucker"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Zucker"
            Me._commandCollection(8).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PresetNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "PresetNb"
            Me._commandCollection(8).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ISternKaffee"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "ISternKaffee"
            Me._commandCollection(8).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SiteNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "SiteNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(8).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PlaceNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "PlaceNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(8).Parameters.Add(param)
            Me._commandCollection(9) = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "UPDATE T_Touch_Direktwahl SET ""SiteNb"" =:New WHERE ""SiteNb""=:Old"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "New"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "SiteNb"
            Me._commandCollection(9).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Old"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "SiteNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(9).Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSet_BrauG3.T_Touch_DirektwahlDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DataSet_BrauG3.T_Touch_DirektwahlDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DataSet_BrauG3.T_Touch_DirektwahlDataTable = New DataSet_BrauG3.T_Touch_DirektwahlDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetRowsByProdNb(ByVal ProdNb As Global.System.Nullable(Of Long)) As DataSet_BrauG3.T_Touch_DirektwahlDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (ProdNb.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.Devart.Common.DbParameterBase).Value = CType(ProdNb.Value,Long)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DataSet_BrauG3.T_Touch_DirektwahlDataTable = New DataSet_BrauG3.T_Touch_DirektwahlDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetRowsBySiteNbAndPlaceNb(ByVal SiteNb As Global.System.Nullable(Of Long), ByVal PlaceNb As Global.System.Nullable(Of Long)) As DataSet_BrauG3.T_Touch_DirektwahlDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (SiteNb.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.Devart.Common.DbParameterBase).Value = CType(SiteNb.Value,Long)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (PlaceNb.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(1),Global.Devart.Common.DbParameterBase).Value = CType(PlaceNb.Value,Long)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(1),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DataSet_BrauG3.T_Touch_DirektwahlDataTable = New DataSet_BrauG3.T_Touch_DirektwahlDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DataSet_BrauG3.T_Touch_DirektwahlDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DataSet_BrauG3) As Integer
            Return Me.Adapter.Update(dataSet, "T_Touch_Direktwahl")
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
        Public Overloads Overridable Function Delete(ByVal Original_Key As Long, ByVal Original_SiteNb As Global.System.Nullable(Of Long), ByVal Original_PlaceNb As Global.System.Nullable(Of Long), ByVal Original_WahlNb As Global.System.Nullable(Of Long), ByVal Original_Muehle As Global.System.Nullable(Of Long), ByVal Original_Portionen As Global.System.Nullable(Of Long), ByVal Original_ProdNb As Global.System.Nullable(Of Long), ByVal Original_Zaehler As Global.System.Nullable(Of Long), ByVal Original_PresetNb As Global.System.Nullable(Of Long), ByVal Original_Kaffee As Global.System.Nullable(Of Long), ByVal Original_Milch As Global.System.Nullable(Of Long), ByVal Original_Zucker As Global.System.Nullable(Of Long), ByVal Original_ISternKaffee As Global.System.Nullable(Of Long)) As Integer
            CType(Me.Adapter.DeleteCommand.Parameters(0),Global.Devart.Common.DbParameterBase).Value = CType(Original_Key,Long)
            If (Original_SiteNb.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(1),Global.Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(2),Global.Devart.Common.DbParameterBase).Value = CType(Original_SiteNb.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(1),Global.Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(2),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_PlaceNb.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(3),Global.Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(4),Global.Devart.Common.DbParameterBase).Value = CType(Original_PlaceNb.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(3),Global.Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(4),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_WahlNb.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(5),Global.Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(6),Global.Devart.Common.DbParameterBase).Value = CType(Original_WahlNb.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(5),Global.Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(6),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_Muehle.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(7),Global.Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(8),Global.Devart.Common.DbParameterBase).Value = CType(Original_Muehle.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(7),Global.Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(8),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_Portionen.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(9),Global.Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(10),Global.Devart.Common.DbParameterBase).Value = CType(Original_Portionen.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(9),Global.Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(10),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_ProdNb.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(11),Global.Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(12),Global.Devart.Common.DbParameterBase).Value = CType(Original_ProdNb.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(11),Global.Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(12),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_Zaehler.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(13),Global.Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(14),Global.Devart.Common.DbParameterBase).Value = CType(Original_Zaehler.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(13),Global.Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(14),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_PresetNb.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(15),Global.Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(16),Global.Devart.Common.DbParameterBase).Value = CType(Original_PresetNb.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(15),Global.Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(16),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_Kaffee.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(17),Global.Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(18),Global.Devart.Common.DbParameterBase).Value = CType(Original_Kaffee.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(17),Global.Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(18),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_Milch.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(19),Global.Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(20),Global.Devart.Common.DbParameterBase).Value = CType(Original_Milch.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(19),Global.Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(20),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_Zucker.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(21),Global.Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(22),Global.Devart.Common.DbParameterBase).Value = CType(Original_Zucker.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(21),Global.Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(22),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_ISternKaffee.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(23),Global.Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(24),Global.Devart.Common.DbParameterBase).Value = CType(Original_ISternKaffee.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(23),Global.Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(24),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = CType(Me.Adapter.DeleteCommand,Global.Devart.Common.DbCommandBase).ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    CType(Me.Adapter.DeleteCommand.Connection,Global.Devart.Common.DbConnectionBase).Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal Key As Long, ByVal SiteNb As Global.System.Nullable(Of Long), ByVal PlaceNb As Global.System.Nullable(Of Long), ByVal WahlNb As Global.System.Nullable(Of Long), ByVal Muehle As Global.System.Nullable(Of Long), ByVal Portionen As Global.System.Nullable(Of Long), ByVal ProdNb As Global.System.Nullable(Of Long), ByVal Zaehler As Global.System.Nullable(Of Long), ByVal PresetNb As Global.System.Nullable(Of Long), ByVal Kaffee As Global.System.Nullable(Of Long), ByVal Milch As Global.System.Nullable(Of Long), ByVal Zucker As Global.System.Nullable(Of Long), ByVal ISternKaffee As Global.System.Nullable(Of Long)) As Integer
            CType(Me.Adapter.InsertCommand.Parameters(0),Global.Devart.Common.DbParameterBase).Value = CType(Key,Long)
            If (SiteNb.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(1),Global.Devart.Common.DbParameterBase).Value = CType(SiteNb.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(1),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (PlaceNb.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(2),Global.Devart.Common.DbParameterBase).Value = CType(PlaceNb.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(2),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (WahlNb.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(3),Global.Devart.Common.DbParameterBase).Value = CType(WahlNb.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(3),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Muehle.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(4),Global.Devart.Common.DbParameterBase).Value = CType(Muehle.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(4),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Portionen.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(5),Global.Devart.Common.DbParameterBase).Value = CType(Portionen.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(5),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (ProdNb.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(6),Global.Devart.Common.DbParameterBase).Value = CType(ProdNb.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(6),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Zaehler.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(7),Global.Devart.Common.DbParameterBase).Value = CType(Zaehler.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(7),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (PresetNb.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(8),Global.Devart.Common.DbParameterBase).Value = CType(PresetNb.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(8),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Kaffee.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(9),Global.Devart.Common.DbParameterBase).Value = CType(Kaffee.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(9),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Milch.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(10),Global.Devart.Common.DbParameterBase).Value = CType(Milch.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(10),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Zucker.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(11),Global.Devart.Common.DbParameterBase).Value = CType(Zucker.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(11),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (ISternKaffee.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(12),Global.Devart.Common.DbParameterBase).Value = CType(ISternKaffee.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(12),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = CType(Me.Adapter.InsertCommand,Global.Devart.Common.DbCommandBase).ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    CType(Me.Adapter.InsertCommand.Connection,Global.Devart.Common.DbConnectionBase).Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal Key As Long,  _
                    ByVal SiteNb As Global.System.Nullable(Of Long),  _
                    ByVal PlaceNb As Global.System.Nullable(Of Long),  _
                    ByVal WahlNb As Global.System.Nullable(Of Long),  _
                    ByVal Muehle As Global.System.Nullable(Of Long),  _
                    ByVal Portionen As Global.System.Nullable(Of Long),  _
                    ByVal ProdNb As Global.System.Nullable(Of Long),  _
                    ByVal Zaehler As Global.System.Nullable(Of Long),  _
                    ByVal PresetNb As Global.System.Nullable(Of Long),  _
                    ByVal Kaffee As Global.System.Nullable(Of Long),  _
                    ByVal Milch As Global.System.Nullable(Of Long),  _
                    ByVal Zucker As Global.System.Nullable(Of Long),  _
                    ByVal ISternKaffee As Global.System.Nullable(Of Long),  _
                    ByVal Original_Key As Long,  _
                    ByVal Original_SiteNb As Global.System.Nullable(Of Long),  _
                    ByVal Original_PlaceNb As Global.System.Nullable(Of Long),  _
                    ByVal Original_WahlNb As Global.System.Nullable(Of Long),  _
                    ByVal Original_Muehle As Global.System.Nullable(Of Long),  _
                    ByVal Original_Portionen As Global.System.Nullable(Of Long),  _
                    ByVal Original_ProdNb As Global.System.Nullable(Of Long),  _
                    ByVal Original_Zaehler As Global.System.Nullable(Of Long),  _
                    ByVal Original_PresetNb As Global.System.Nullable(Of Long),  _
                    ByVal Original_Kaffee As Global.System.Nullable(Of Long),  _
                    ByVal Original_Milch As Global.System.Nullable(Of Long),  _
                    ByVal Original_Zucker As Global.System.Nullable(Of Long),  _
                    ByVal Original_ISternKaffee As Global.System.Nullable(Of Long)) As Integer
            CType(Me.Adapter.UpdateCommand.Parameters(0),Global.Devart.Common.DbParameterBase).Value = CType(Key,Long)
            If (SiteNb.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(1),Global.Devart.Common.DbParameterBase).Value = CType(SiteNb.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(1),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (PlaceNb.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(2),Global.Devart.Common.DbParameterBase).Value = CType(PlaceNb.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(2),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (WahlNb.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(3),Global.Devart.Common.DbParameterBase).Value = CType(WahlNb.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(3),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Muehle.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(4),Global.Devart.Common.DbParameterBase).Value = CType(Muehle.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(4),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Portionen.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(5),Global.Devart.Common.DbParameterBase).Value = CType(Portionen.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(5),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (ProdNb.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(6),Global.Devart.Common.DbParameterBase).Value = CType(ProdNb.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(6),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Zaehler.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(7),Global.Devart.Common.DbParameterBase).Value = CType(Zaehler.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(7),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (PresetNb.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(8),Global.Devart.Common.DbParameterBase).Value = CType(PresetNb.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(8),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Kaffee.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(9),Global.Devart.Common.DbParameterBase).Value = CType(Kaffee.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(9),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Milch.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(10),Global.Devart.Common.DbParameterBase).Value = CType(Milch.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(10),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Zucker.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(11),Global.Devart.Common.DbParameterBase).Value = CType(Zucker.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(11),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (ISternKaffee.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(12),Global.Devart.Common.DbParameterBase).Value = CType(ISternKaffee.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(12),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            CType(Me.Adapter.UpdateCommand.Parameters(13),Global.Devart.Common.DbParameterBase).Value = CType(Original_Key,Long)
            If (Original_SiteNb.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(14),Global.Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(15),Global.Devart.Common.DbParameterBase).Value = CType(Original_SiteNb.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(14),Global.Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(15),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_PlaceNb.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(16),Global.Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(17),Global.Devart.Common.DbParameterBase).Value = CType(Original_PlaceNb.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(16),Global.Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(17),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_WahlNb.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(18),Global.Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(19),Global.Devart.Common.DbParameterBase).Value = CType(Original_WahlNb.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(18),Global.Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(19),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_Muehle.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(20),Global.Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(21),Global.Devart.Common.DbParameterBase).Value = CType(Original_Muehle.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(20),Global.Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(21),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_Portionen.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(22),Global.Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(23),Global.Devart.Common.DbParameterBase).Value = CType(Original_Portionen.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(22),Global.Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(23),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_ProdNb.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(24),Global.Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(25),Global.Devart.Common.DbParameterBase).Value = CType(Original_ProdNb.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(24),Global.Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(25),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_Zaehler.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(26),Global.Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(27),Global.Devart.Common.DbParameterBase).Value = CType(Original_Zaehler.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(26),Global.Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(27),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_PresetNb.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(28),Global.Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(29),Global.Devart.Common.DbParameterBase).Value = CType(Original_PresetNb.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(28),Global.Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(29),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_Kaffee.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(30),Global.Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(31),Global.Devart.Common.DbParameterBase).Value = CType(Original_Kaffee.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(30),Global.Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(31),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_Milch.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(32),Global.Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(33),Global.Devart.Common.DbParameterBase).Value = CType(Original_Milch.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(32),Global.Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(33),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_Zucker.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(34),Global.Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(35),Global.Devart.Common.DbParameterBase).Value = CType(Original_Zucker.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(34),Global.Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(35),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_ISternKaffee.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(36),Global.Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(37),Global.Devart.Common.DbParameterBase).Value = CType(Original_ISternKaffee.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(36),Global.Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(37),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = CType(Me.Adapter.UpdateCommand,Global.Devart.Common.DbCommandBase).ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    CType(Me.Adapter.UpdateCommand.Connection,Global.Devart.Common.DbConnectionBase).Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal SiteNb As Global.System.Nullable(Of Long),  _
                    ByVal PlaceNb As Global.System.Nullable(Of Long),  _
                    ByVal WahlNb As Global.System.Nullable(Of Long),  _
                    ByVal Muehle As Global.System.Nullable(Of Long),  _
                    ByVal Portionen As Global.System.Nullable(Of Long),  _
                    ByVal ProdNb As Global.System.Nullable(Of Long),  _
                    ByVal Zaehler As Global.System.Nullable(Of Long),  _
                    ByVal PresetNb As Global.System.Nullable(Of Long),  _
                    ByVal Kaffee As Global.System.Nullable(Of Long),  _
                    ByVal Milch As Global.System.Nullable(Of Long),  _
                    ByVal Zucker As Global.System.Nullable(Of Long),  _
                    ByVal ISternKaffee As Global.System.Nullable(Of Long),  _
                    ByVal Original_Key As Long,  _
                    ByVal Original_SiteNb As Global.System.Nullable(Of Long),  _
                    ByVal Original_PlaceNb As Global.System.Nullable(Of Long),  _
                    ByVal Original_WahlNb As Global.System.Nullable(Of Long),  _
                    ByVal Original_Muehle As Global.System.Nullable(Of Long),  _
                    ByVal Original_Portionen As Global.System.Nullable(Of Long),  _
                    ByVal Original_ProdNb As Global.System.Nullable(Of Long),  _
                    ByVal Original_Zaehler As Global.System.Nullable(Of Long),  _
                    ByVal Original_PresetNb As Global.System.Nullable(Of Long),  _
                    ByVal Original_Kaffee As Global.System.Nullable(Of Long),  _
                    ByVal Original_Milch As Global.System.Nullable(Of Long),  _
                    ByVal Original_Zucker As Global.System.Nullable(Of Long),  _
                    ByVal Original_ISternKaffee As Global.System.Nullable(Of Long)) As Integer
            Return Me.Update(Original_Key, SiteNb, PlaceNb, WahlNb, Muehle, Portionen, ProdNb, Zaehler, PresetNb, Kaffee, Milch, Zucker, ISternKaffee, Original_Key, Original_SiteNb, Original_PlaceNb, Original_WahlNb, Original_Muehle, Original_Portionen, Original_ProdNb, Original_Zaehler, Original_PresetNb, Original_Kaffee, Original_Milch, Original_Zucker, Original_ISternKaffee)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetCountByProdNb(ByVal ProdNb As Global.System.Nullable(Of Long)) As Global.System.Nullable(Of Long)
            Dim command As Global.Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(1)
            If (ProdNb.HasValue = true) Then
                CType(command.Parameters(0),Global.Devart.Common.DbParameterBase).Value = CType(ProdNb.Value,Long)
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
                returnValue = CType(command,Global.Devart.Common.DbCommandBase).ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse Object.ReferenceEquals(returnValue.GetType, GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Long)()
            Else
                Return New Global.System.Nullable(Of Long)(CType(returnValue,Long))
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetCountOfRowsBySiteNbAndPlaceNb(ByVal SiteNb As Global.System.Nullable(Of Long), ByVal PlaceNb As Global.System.Nullable(Of Long)) As Global.System.Nullable(Of Long)
            Dim command As Global.Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(2)
            If (SiteNb.HasValue = true) Then
                CType(command.Parameters(0),Global.Devart.Common.DbParameterBase).Value = CType(SiteNb.Value,Long)
            Else
                CType(command.Parameters(0),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (PlaceNb.HasValue = true) Then
                CType(command.Parameters(1),Global.Devart.Common.DbParameterBase).Value = CType(PlaceNb.Value,Long)
            Else
                CType(command.Parameters(1),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = CType(command,Global.Devart.Common.DbCommandBase).ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse Object.ReferenceEquals(returnValue.GetType, GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Long)()
            Else
                Return New Global.System.Nullable(Of Long)(CType(returnValue,Long))
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdatePlaceNbBySiteNbAndPlaceNb(ByVal SollPlaceNb As Global.System.Nullable(Of Long), ByVal SiteNb As Global.System.Nullable(Of Long), ByVal IstPlaceNb As Global.System.Nullable(Of Long)) As Integer
            Dim command As Global.Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(5)
            If (SollPlaceNb.HasValue = true) Then
                CType(command.Parameters(0),Global.Devart.Common.DbParameterBase).Value = CType(SollPlaceNb.Value,Long)
            Else
                CType(command.Parameters(0),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (SiteNb.HasValue = true) Then
                CType(command.Parameters(1),Global.Devart.Common.DbParameterBase).Value = CType(SiteNb.Value,Long)
            Else
                CType(command.Parameters(1),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (IstPlaceNb.HasValue = true) Then
                CType(command.Parameters(2),Global.Devart.Common.DbParameterBase).Value = CType(IstPlaceNb.Value,Long)
            Else
                CType(command.Parameters(2),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = CType(command,Global.Devart.Common.DbCommandBase).ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function UpdateRowBySiteNbPlaceNbWahlNb(ByVal Muehle As Global.System.Nullable(Of Long), ByVal Portionen As Global.System.Nullable(Of Long), ByVal ProdNb As Global.System.Nullable(Of Long), ByVal Zaehler As Global.System.Nullable(Of Long), ByVal Kaffee As Global.System.Nullable(Of Long), ByVal Milch As Global.System.Nullable(Of Long), ByVal Zucker As Global.System.Nullable(Of Long), ByVal PresetNb As Global.System.Nullable(Of Long), ByVal ISternKaffee As Global.System.Nullable(Of Long), ByVal SiteNb As Global.System.Nullable(Of Long), ByVal PlaceNb As Global.System.Nullable(Of Long), ByVal WahlNb As Global.System.Nullable(Of Long)) As Integer
            Dim command As Global.Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(6)
            If (Muehle.HasValue = true) Then
                CType(command.Parameters(0),Global.Devart.Common.DbParameterBase).Value = CType(Muehle.Value,Long)
            Else
                CType(command.Parameters(0),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Portionen.HasValue = true) Then
                CType(command.Parameters(1),Global.Devart.Common.DbParameterBase).Value = CType(Portionen.Value,Long)
            Else
                CType(command.Parameters(1),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (ProdNb.HasValue = true) Then
                CType(command.Parameters(2),Global.Devart.Common.DbParameterBase).Value = CType(ProdNb.Value,Long)
            Else
                CType(command.Parameters(2),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Zaehler.HasValue = true) Then
                CType(command.Parameters(3),Global.Devart.Common.DbParameterBase).Value = CType(Zaehler.Value,Long)
            Else
                CType(command.Parameters(3),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Kaffee.HasValue = true) Then
                CType(command.Parameters(4),Global.Devart.Common.DbParameterBase).Value = CType(Kaffee.Value,Long)
            Else
                CType(command.Parameters(4),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Milch.HasValue = true) Then
                CType(command.Parameters(5),Global.Devart.Common.DbParameterBase).Value = CType(Milch.Value,Long)
            Else
                CType(command.Parameters(5),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Zucker.HasValue = true) Then
                CType(command.Parameters(6),Global.Devart.Common.DbParameterBase).Value = CType(Zucker.Value,Long)
            Else
                CType(command.Parameters(6),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (PresetNb.HasValue = true) Then
                CType(command.Parameters(7),Global.Devart.Common.DbParameterBase).Value = CType(PresetNb.Value,Long)
            Else
                CType(command.Parameters(7),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (ISternKaffee.HasValue = true) Then
                CType(command.Parameters(8),Global.Devart.Common.DbParameterBase).Value = CType(ISternKaffee.Value,Long)
            Else
                CType(command.Parameters(8),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (SiteNb.HasValue = true) Then
                CType(command.Parameters(9),Global.Devart.Common.DbParameterBase).Value = CType(SiteNb.Value,Long)
            Else
                CType(command.Parameters(9),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (PlaceNb.HasValue = true) Then
                CType(command.Parameters(10),Global.Devart.Common.DbParameterBase).Value = CType(PlaceNb.Value,Long)
            Else
                CType(command.Parameters(10),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (WahlNb.HasValue = true) Then
                CType(command.Parameters(11),Global.Devart.Common.DbParameterBase).Value = CType(WahlNb.Value,Long)
            Else
                CType(command.Parameters(11),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = CType(command,Global.Devart.Common.DbCommandBase).ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function UpdateRowsBySiteNb(ByVal ProdNb As Global.System.Nullable(Of Long), ByVal Muehle As Global.System.Nullable(Of Long), ByVal Portionen As Global.System.Nullable(Of Long), ByVal Zaehler As Global.System.Nullable(Of Long), ByVal Zucker As Global.System.Nullable(Of Long), ByVal Milch As Global.System.Nullable(Of Long), ByVal Kaffee As Global.System.Nullable(Of Long), ByVal PresetNb As Global.System.Nullable(Of Long), ByVal ISternKaffee As Global.System.Nullable(Of Long), ByVal SiteNb As Global.System.Nullable(Of Long)) As Integer
            Dim command As Global.Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(7)
            If (ProdNb.HasValue = true) Then
                CType(command.Parameters(0),Global.Devart.Common.DbParameterBase).Value = CType(ProdNb.Value,Long)
            Else
                CType(command.Parameters(0),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Muehle.HasValue = true) Then
                CType(command.Parameters(1),Global.Devart.Common.DbParameterBase).Value = CType(Muehle.Value,Long)
            Else
                CType(command.Parameters(1),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Portionen.HasValue = true) Then
                CType(command.Parameters(2),Global.Devart.Common.DbParameterBase).Value = CType(Portionen.Value,Long)
            Else
                CType(command.Parameters(2),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Zaehler.HasValue = true) Then
                CType(command.Parameters(3),Global.Devart.Common.DbParameterBase).Value = CType(Zaehler.Value,Long)
            Else
                CType(command.Parameters(3),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Zucker.HasValue = true) Then
                CType(command.Parameters(4),Global.Devart.Common.DbParameterBase).Value = CType(Zucker.Value,Long)
            Else
                CType(command.Parameters(4),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Milch.HasValue = true) Then
                CType(command.Parameters(5),Global.Devart.Common.DbParameterBase).Value = CType(Milch.Value,Long)
            Else
                CType(command.Parameters(5),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Kaffee.HasValue = true) Then
                CType(command.Parameters(6),Global.Devart.Common.DbParameterBase).Value = CType(Kaffee.Value,Long)
            Else
                CType(command.Parameters(6),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (PresetNb.HasValue = true) Then
                CType(command.Parameters(7),Global.Devart.Common.DbParameterBase).Value = CType(PresetNb.Value,Long)
            Else
                CType(command.Parameters(7),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (ISternKaffee.HasValue = true) Then
                CType(command.Parameters(8),Global.Devart.Common.DbParameterBase).Value = CType(ISternKaffee.Value,Long)
            Else
                CType(command.Parameters(8),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (SiteNb.HasValue = true) Then
                CType(command.Parameters(9),Global.Devart.Common.DbParameterBase).Value = CType(SiteNb.Value,Long)
            Else
                CType(command.Parameters(9),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = CType(command,Global.Devart.Common.DbCommandBase).ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function UpdateRowsBySiteNbAndPlaceNb(ByVal Muehle As Global.System.Nullable(Of Long), ByVal Portionen As Global.System.Nullable(Of Long), ByVal ProdNb As Global.System.Nullable(Of Long), ByVal Zaehler As Global.System.Nullable(Of Long), ByVal Kaffee As Global.System.Nullable(Of Long), ByVal Milch As Global.System.Nullable(Of Long), ByVal Zucker As Global.System.Nullable(Of Long), ByVal PresetNb As Global.System.Nullable(Of Long), ByVal ISternKaffee As Global.System.Nullable(Of Long), ByVal SiteNb As Global.System.Nullable(Of Long), ByVal PlaceNb As Global.System.Nullable(Of Long)) As Integer
            Dim command As Global.Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(8)
            If (Muehle.HasValue = true) Then
                CType(command.Parameters(0),Global.Devart.Common.DbParameterBase).Value = CType(Muehle.Value,Long)
            Else
                CType(command.Parameters(0),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Portionen.HasValue = true) Then
                CType(command.Parameters(1),Global.Devart.Common.DbParameterBase).Value = CType(Portionen.Value,Long)
            Else
                CType(command.Parameters(1),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (ProdNb.HasValue = true) Then
                CType(command.Parameters(2),Global.Devart.Common.DbParameterBase).Value = CType(ProdNb.Value,Long)
            Else
                CType(command.Parameters(2),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Zaehler.HasValue = true) Then
                CType(command.Parameters(3),Global.Devart.Common.DbParameterBase).Value = CType(Zaehler.Value,Long)
            Else
                CType(command.Parameters(3),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Kaffee.HasValue = true) Then
                CType(command.Parameters(4),Global.Devart.Common.DbParameterBase).Value = CType(Kaffee.Value,Long)
            Else
                CType(command.Parameters(4),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Milch.HasValue = true) Then
                CType(command.Parameters(5),Global.Devart.Common.DbParameterBase).Value = CType(Milch.Value,Long)
            Else
                CType(command.Parameters(5),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Zucker.HasValue = true) Then
                CType(command.Parameters(6),Global.Devart.Common.DbParameterBase).Value = CType(Zucker.Value,Long)
            Else
                CType(command.Parameters(6),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (PresetNb.HasValue = true) Then
                CType(command.Parameters(7),Global.Devart.Common.DbParameterBase).Value = CType(PresetNb.Value,Long)
            Else
                CType(command.Parameters(7),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (ISternKaffee.HasValue = true) Then
                CType(command.Parameters(8),Global.Devart.Common.DbParameterBase).Value = CType(ISternKaffee.Value,Long)
            Else
                CType(command.Parameters(8),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (SiteNb.HasValue = true) Then
                CType(command.Parameters(9),Global.Devart.Common.DbParameterBase).Value = CType(SiteNb.Value,Long)
            Else
                CType(command.Parameters(9),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (PlaceNb.HasValue = true) Then
                CType(command.Parameters(10),Global.Devart.Common.DbParameterBase).Value = CType(PlaceNb.Value,Long)
            Else
                CType(command.Parameters(10),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = CType(command,Global.Devart.Common.DbCommandBase).ExecuteNonQuery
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
        Public Overloads Overridable Function UpdateSiteNbBySiteNb(ByVal _New As Global.System.Nullable(Of Long), ByVal Old As Global.System.Nullable(Of Long)) As Integer
            Dim command As Global.Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(9)
            If (_New.HasValue = true) Then
                CType(command.Parameters(0),Global.Devart.Common.DbParameterBase).Value = CType(_New.Value,Long)
            Else
                CType(command.Parameters(0),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Old.HasValue = true) Then
                CType(command.Parameters(1),Global.Devart.Common.DbParameterBase).Value = CType(Old.Value,Long)
            Else
                CType(command.Parameters(1),Global.Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = CType(command,Global.Devart.Common.DbCommandBase).ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
    
End Namespace
