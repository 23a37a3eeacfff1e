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
    Public Class T_MixerVentileTableAdapter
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
            tableMapping.DataSetTable = "T_MixerVentile"
            tableMapping.ColumnMappings.Add("Mixer", "Mixer")
            tableMapping.ColumnMappings.Add("Zutat1", "Zutat1")
            tableMapping.ColumnMappings.Add("Zutat2", "Zutat2")
            tableMapping.ColumnMappings.Add("Zutat3", "Zutat3")
            tableMapping.ColumnMappings.Add("VentilHeiss", "VentilHeiss")
            tableMapping.ColumnMappings.Add("VentilKalt", "VentilKalt")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM ""main"".""T_MixerVentile"" WHERE ((""Mixer"" = :Original_Mixer) AND ("& _ 
                "(:IsNull_Zutat1 = 1 AND ""Zutat1"" IS NULL) OR (""Zutat1"" = :Original_Zutat1)) AND "& _ 
                "((:IsNull_Zutat2 = 1 AND ""Zutat2"" IS NULL) OR (""Zutat2"" = :Original_Zutat2)) AND"& _ 
                " ((:IsNull_Zutat3 = 1 AND ""Zutat3"" IS NULL) OR (""Zutat3"" = :Original_Zutat3)) AN"& _ 
                "D ((:IsNull_VentilHeiss = 1 AND ""VentilHeiss"" IS NULL) OR (""VentilHeiss"" = :Ori"& _ 
                "ginal_VentilHeiss)) AND ((:IsNull_VentilKalt = 1 AND ""VentilKalt"" IS NULL) OR ("""& _ 
                "VentilKalt"" = :Original_VentilKalt)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Mixer"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Mixer"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Zutat1"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Zutat1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Zutat1"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Zutat1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Zutat2"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Zutat2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Zutat2"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Zutat2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Zutat3"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Zutat3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Zutat3"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Zutat3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_VentilHeiss"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "VentilHeiss"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_VentilHeiss"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "VentilHeiss"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_VentilKalt"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "VentilKalt"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_VentilKalt"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "VentilKalt"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO ""main"".""T_MixerVentile"" (""Mixer"", ""Zutat1"", ""Zutat2"", ""Zutat3"", ""V"& _ 
                "entilHeiss"", ""VentilKalt"") VALUES (:Mixer, :Zutat1, :Zutat2, :Zutat3, :VentilHe"& _ 
                "iss, :VentilKalt)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Mixer"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Mixer"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zutat1"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Zutat1"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zutat2"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Zutat2"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zutat3"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Zutat3"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "VentilHeiss"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "VentilHeiss"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "VentilKalt"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "VentilKalt"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE ""main"".""T_MixerVentile"" SET ""Mixer"" = :Mixer, ""Zutat1"" = :Zutat1, ""Zutat"& _ 
                "2"" = :Zutat2, ""Zutat3"" = :Zutat3, ""VentilHeiss"" = :VentilHeiss, ""VentilKalt"" "& _ 
                "= :VentilKalt WHERE ((""Mixer"" = :Original_Mixer) AND ((:IsNull_Zutat1 = 1 AND ""Zu"& _ 
                "tat1"" IS NULL) OR (""Zutat1"" = :Original_Zutat1)) AND ((:IsNull_Zutat2 = 1 AND ""Z"& _ 
                "utat2"" IS NULL) OR (""Zutat2"" = :Original_Zutat2)) AND ((:IsNull_Zutat3 = 1 AND """& _ 
                "Zutat3"" IS NULL) OR (""Zutat3"" = :Original_Zutat3)) AND ((:IsNull_VentilHeiss = 1 "& _ 
                "AND ""VentilHeiss"" IS NULL) OR (""VentilHeiss"" = :Original_VentilHeiss)) AND ((:Is"& _ 
                "Null_VentilKalt = 1 AND ""VentilKalt"" IS NULL) OR (""VentilKalt"" = :Original_Vent"& _ 
                "ilKalt)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Mixer"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Mixer"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zutat1"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Zutat1"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zutat2"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Zutat2"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zutat3"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Zutat3"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "VentilHeiss"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "VentilHeiss"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "VentilKalt"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "VentilKalt"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Mixer"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Mixer"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Zutat1"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Zutat1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Zutat1"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Zutat1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Zutat2"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Zutat2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Zutat2"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Zutat2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Zutat3"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "Zutat3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Zutat3"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "Zutat3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_VentilHeiss"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "VentilHeiss"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_VentilHeiss"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "VentilHeiss"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_VentilKalt"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "VentilKalt"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_VentilKalt"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "VentilKalt"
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
            Me._commandCollection = New Devart.Data.SQLite.SQLiteCommand(3) {}
            Me._commandCollection(0) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Mixer, Zutat1, Zutat2, Zutat3, VentilHeiss, VentilKalt FROM ""main"".T_Mixer"& _ 
                "Ventile"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT COUNT(*) FROM T_MixerVentile"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT * FROM T_MixerVentile WHERE ""Mixer""=?"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Dim param As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Param1"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Mixer"
            Me._commandCollection(2).Parameters.Add(param)
            Me._commandCollection(3) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "UPDATE T_MixerVentile SET Zutat1=?, Zutat2=?, Zutat3=?, VentilHeiss=?, VentilKalt=?"& _ 
                " WHERE ""Mixer""=?"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Param1"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Zutat1"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Param2"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Zutat2"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Param3"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Zutat3"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Param4"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "VentilHeiss"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Param5"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "VentilKalt"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Param6"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Mixer"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(3).Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSet_BrauG3.T_MixerVentileDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DataSet_BrauG3.T_MixerVentileDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DataSet_BrauG3.T_MixerVentileDataTable = New DataSet_BrauG3.T_MixerVentileDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetRowByMixer(ByVal Param1 As Long) As DataSet_BrauG3.T_MixerVentileDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            CType(Me.Adapter.SelectCommand.Parameters(0),Devart.Common.DbParameterBase).Value = CType(Param1,Long)
            Dim dataTable As DataSet_BrauG3.T_MixerVentileDataTable = New DataSet_BrauG3.T_MixerVentileDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DataSet_BrauG3.T_MixerVentileDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DataSet_BrauG3) As Integer
            Return Me.Adapter.Update(dataSet, "T_MixerVentile")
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
        Public Overloads Overridable Function Delete(ByVal Original_Mixer As Long, ByVal Original_Zutat1 As Global.System.Nullable(Of Long), ByVal Original_Zutat2 As Global.System.Nullable(Of Long), ByVal Original_Zutat3 As Global.System.Nullable(Of Long), ByVal Original_VentilHeiss As Global.System.Nullable(Of Long), ByVal Original_VentilKalt As Global.System.Nullable(Of Long)) As Integer
            CType(Me.Adapter.DeleteCommand.Parameters(0),Devart.Common.DbParameterBase).Value = CType(Original_Mixer,Long)
            If (Original_Zutat1.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(1),Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(2),Devart.Common.DbParameterBase).Value = CType(Original_Zutat1.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(1),Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(2),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_Zutat2.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(3),Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(4),Devart.Common.DbParameterBase).Value = CType(Original_Zutat2.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(3),Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(4),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_Zutat3.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(5),Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(6),Devart.Common.DbParameterBase).Value = CType(Original_Zutat3.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(5),Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(6),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_VentilHeiss.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(7),Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(8),Devart.Common.DbParameterBase).Value = CType(Original_VentilHeiss.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(7),Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(8),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_VentilKalt.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(9),Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(10),Devart.Common.DbParameterBase).Value = CType(Original_VentilKalt.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(9),Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(10),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = CType(Me.Adapter.DeleteCommand,Devart.Common.DbCommandBase).ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    CType(Me.Adapter.DeleteCommand.Connection,Devart.Common.DbConnectionBase).Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal Mixer As Long, ByVal Zutat1 As Global.System.Nullable(Of Long), ByVal Zutat2 As Global.System.Nullable(Of Long), ByVal Zutat3 As Global.System.Nullable(Of Long), ByVal VentilHeiss As Global.System.Nullable(Of Long), ByVal VentilKalt As Global.System.Nullable(Of Long)) As Integer
            CType(Me.Adapter.InsertCommand.Parameters(0),Devart.Common.DbParameterBase).Value = CType(Mixer,Long)
            If (Zutat1.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(1),Devart.Common.DbParameterBase).Value = CType(Zutat1.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(1),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Zutat2.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(2),Devart.Common.DbParameterBase).Value = CType(Zutat2.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(2),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Zutat3.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(3),Devart.Common.DbParameterBase).Value = CType(Zutat3.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(3),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (VentilHeiss.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(4),Devart.Common.DbParameterBase).Value = CType(VentilHeiss.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(4),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (VentilKalt.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(5),Devart.Common.DbParameterBase).Value = CType(VentilKalt.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(5),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = CType(Me.Adapter.InsertCommand,Devart.Common.DbCommandBase).ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    CType(Me.Adapter.InsertCommand.Connection,Devart.Common.DbConnectionBase).Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal Mixer As Long, ByVal Zutat1 As Global.System.Nullable(Of Long), ByVal Zutat2 As Global.System.Nullable(Of Long), ByVal Zutat3 As Global.System.Nullable(Of Long), ByVal VentilHeiss As Global.System.Nullable(Of Long), ByVal VentilKalt As Global.System.Nullable(Of Long), ByVal Original_Mixer As Long, ByVal Original_Zutat1 As Global.System.Nullable(Of Long), ByVal Original_Zutat2 As Global.System.Nullable(Of Long), ByVal Original_Zutat3 As Global.System.Nullable(Of Long), ByVal Original_VentilHeiss As Global.System.Nullable(Of Long), ByVal Original_VentilKalt As Global.System.Nullable(Of Long)) As Integer
            CType(Me.Adapter.UpdateCommand.Parameters(0),Devart.Common.DbParameterBase).Value = CType(Mixer,Long)
            If (Zutat1.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(1),Devart.Common.DbParameterBase).Value = CType(Zutat1.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(1),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Zutat2.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(2),Devart.Common.DbParameterBase).Value = CType(Zutat2.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(2),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Zutat3.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(3),Devart.Common.DbParameterBase).Value = CType(Zutat3.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(3),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (VentilHeiss.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(4),Devart.Common.DbParameterBase).Value = CType(VentilHeiss.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(4),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (VentilKalt.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(5),Devart.Common.DbParameterBase).Value = CType(VentilKalt.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(5),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            CType(Me.Adapter.UpdateCommand.Parameters(6),Devart.Common.DbParameterBase).Value = CType(Original_Mixer,Long)
            If (Original_Zutat1.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(7),Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(8),Devart.Common.DbParameterBase).Value = CType(Original_Zutat1.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(7),Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(8),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_Zutat2.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(9),Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(10),Devart.Common.DbParameterBase).Value = CType(Original_Zutat2.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(9),Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(10),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_Zutat3.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(11),Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(12),Devart.Common.DbParameterBase).Value = CType(Original_Zutat3.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(11),Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(12),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_VentilHeiss.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(13),Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(14),Devart.Common.DbParameterBase).Value = CType(Original_VentilHeiss.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(13),Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(14),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_VentilKalt.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(15),Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(16),Devart.Common.DbParameterBase).Value = CType(Original_VentilKalt.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(15),Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(16),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = CType(Me.Adapter.UpdateCommand,Devart.Common.DbCommandBase).ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    CType(Me.Adapter.UpdateCommand.Connection,Devart.Common.DbConnectionBase).Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal Zutat1 As Global.System.Nullable(Of Long), ByVal Zutat2 As Global.System.Nullable(Of Long), ByVal Zutat3 As Global.System.Nullable(Of Long), ByVal VentilHeiss As Global.System.Nullable(Of Long), ByVal VentilKalt As Global.System.Nullable(Of Long), ByVal Original_Mixer As Long, ByVal Original_Zutat1 As Global.System.Nullable(Of Long), ByVal Original_Zutat2 As Global.System.Nullable(Of Long), ByVal Original_Zutat3 As Global.System.Nullable(Of Long), ByVal Original_VentilHeiss As Global.System.Nullable(Of Long), ByVal Original_VentilKalt As Global.System.Nullable(Of Long)) As Integer
            Return Me.Update(Original_Mixer, Zutat1, Zutat2, Zutat3, VentilHeiss, VentilKalt, Original_Mixer, Original_Zutat1, Original_Zutat2, Original_Zutat3, Original_VentilHeiss, Original_VentilKalt)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetCountOfRows() As Global.System.Nullable(Of Long)
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(1)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = CType(command,Devart.Common.DbCommandBase).ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    CType(command.Connection,Devart.Common.DbConnectionBase).Close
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateRowByMixer(ByVal Param1 As Global.System.Nullable(Of Long), ByVal Param2 As Global.System.Nullable(Of Long), ByVal Param3 As Global.System.Nullable(Of Long), ByVal Param4 As Global.System.Nullable(Of Long), ByVal Param5 As Global.System.Nullable(Of Long), ByVal Param6 As Long) As Integer
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(3)
            If (Param1.HasValue = true) Then
                CType(command.Parameters(0),Devart.Common.DbParameterBase).Value = CType(Param1.Value,Long)
            Else
                CType(command.Parameters(0),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Param2.HasValue = true) Then
                CType(command.Parameters(1),Devart.Common.DbParameterBase).Value = CType(Param2.Value,Long)
            Else
                CType(command.Parameters(1),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Param3.HasValue = true) Then
                CType(command.Parameters(2),Devart.Common.DbParameterBase).Value = CType(Param3.Value,Long)
            Else
                CType(command.Parameters(2),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Param4.HasValue = true) Then
                CType(command.Parameters(3),Devart.Common.DbParameterBase).Value = CType(Param4.Value,Long)
            Else
                CType(command.Parameters(3),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Param5.HasValue = true) Then
                CType(command.Parameters(4),Devart.Common.DbParameterBase).Value = CType(Param5.Value,Long)
            Else
                CType(command.Parameters(4),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            CType(command.Parameters(5),Devart.Common.DbParameterBase).Value = CType(Param6,Long)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = CType(command,Devart.Common.DbCommandBase).ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    CType(command.Connection,Devart.Common.DbConnectionBase).Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
    
End Namespace
