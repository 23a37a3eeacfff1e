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
    Public Class T_Touch_VorwahlTableAdapter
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
            tableMapping.DataSetTable = "T_Touch_Vorwahl"
            tableMapping.ColumnMappings.Add("Key", "Key")
            tableMapping.ColumnMappings.Add("SiteNb", "SiteNb")
            tableMapping.ColumnMappings.Add("PlaceNb", "PlaceNb")
            tableMapping.ColumnMappings.Add("Zu En", "Zu En")
            tableMapping.ColumnMappings.Add("Mi En", "Mi En")
            tableMapping.ColumnMappings.Add("Ka En", "Ka En")
            tableMapping.ColumnMappings.Add("Port En", "Port En")
            tableMapping.ColumnMappings.Add("XL En", "XL En")
            tableMapping.ColumnMappings.Add("Small En", "Small En")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM ""main"".""T_Touch_Vorwahl"" WHERE ((""Key"" = :Original_Key) AND ((:IsNu"& _ 
                "ll_SiteNb = 1 AND ""SiteNb"" IS NULL) OR (""SiteNb"" = :Original_SiteNb)) AND ((:IsN"& _ 
                "ull_PlaceNb = 1 AND ""PlaceNb"" IS NULL) OR (""PlaceNb"" = :Original_PlaceNb)) AND "& _ 
                "((:IsNull_Zu_En = 1 AND ""Zu En"" IS NULL) OR (""Zu En"" = :Original_Zu_En)) AND ((:"& _ 
                "IsNull_Mi_En = 1 AND ""Mi En"" IS NULL) OR (""Mi En"" = :Original_Mi_En)) AND ((:Is"& _ 
                "Null_Ka_En = 1 AND ""Ka En"" IS NULL) OR (""Ka En"" = :Original_Ka_En)) AND ((:IsN"& _ 
                "ull_Port_En = 1 AND ""Port En"" IS NULL) OR (""Port En"" = :Original_Port_En)) AND"& _ 
                " ((:IsNull_XL_En = 1 AND ""XL En"" IS NULL) OR (""XL En"" = :Original_XL_En)) AND ("& _ 
                "(:IsNull_Small_En = 1 AND ""Small En"" IS NULL) OR (""Small En"" = :Original_Small"& _ 
                "_En)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.Devart.Data.SQLite.SQLiteParameter = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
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
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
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
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PlaceNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Zu_En"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "Zu En"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Zu_En"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Zu En"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Mi_En"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "Mi En"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Mi_En"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Mi En"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Ka_En"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "Ka En"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Ka_En"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Ka En"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Port_En"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "Port En"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Port_En"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Port En"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_XL_En"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "XL En"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_XL_En"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "XL En"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Small_En"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "Small En"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Small_En"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Small En"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO ""main"".""T_Touch_Vorwahl"" (""Key"", ""SiteNb"", ""PlaceNb"", ""Zu En"", ""Mi E"& _ 
                "n"", ""Ka En"", ""Port En"", ""XL En"", ""Small En"") VALUES (:Key, :SiteNb, :PlaceNb, :Zu_"& _ 
                "En, :Mi_En, :Ka_En, :Port_En, :XL_En, :Small_En)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Key"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SiteNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "SiteNb"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PlaceNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PlaceNb"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zu_En"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Zu En"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Mi_En"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Mi En"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Ka_En"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Ka En"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Port_En"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Port En"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "XL_En"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "XL En"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Small_En"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Small En"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE ""main"".""T_Touch_Vorwahl"" SET ""Key"" = :Key, ""SiteNb"" = :SiteNb, ""PlaceNb"" "& _ 
                "= :PlaceNb, ""Zu En"" = :Zu_En, ""Mi En"" = :Mi_En, ""Ka En"" = :Ka_En, ""Port En"" = :Po"& _ 
                "rt_En, ""XL En"" = :XL_En, ""Small En"" = :Small_En WHERE ((""Key"" = :Original_Key) A"& _ 
                "ND ((:IsNull_SiteNb = 1 AND ""SiteNb"" IS NULL) OR (""SiteNb"" = :Original_SiteNb))"& _ 
                " AND ((:IsNull_PlaceNb = 1 AND ""PlaceNb"" IS NULL) OR (""PlaceNb"" = :Original_Place"& _ 
                "Nb)) AND ((:IsNull_Zu_En = 1 AND ""Zu En"" IS NULL) OR (""Zu En"" = :Original_Zu_En)) "& _ 
                "AND ((:IsNull_Mi_En = 1 AND ""Mi En"" IS NULL) OR (""Mi En"" = :Original_Mi_En)) AND "& _ 
                "((:IsNull_Ka_En = 1 AND ""Ka En"" IS NULL) OR (""Ka En"" = :Original_Ka_En)) AND ((:"& _ 
                "IsNull_Port_En = 1 AND ""Port En"" IS NULL) OR (""Port En"" = :Original_Port_En)) AN"& _ 
                "D ((:IsNull_XL_En = 1 AND ""XL En"" IS NULL) OR (""XL En"" = :Original_XL_En)) AND ("& _ 
                "(:IsNull_Small_En = 1 AND ""Small En"" IS NULL) OR (""Small En"" = :Original_Small"& _ 
                "_En)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Key"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SiteNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "SiteNb"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PlaceNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PlaceNb"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zu_En"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Zu En"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Mi_En"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Mi En"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Ka_En"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Ka En"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Port_En"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Port En"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "XL_En"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "XL En"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Small_En"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Small En"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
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
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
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
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PlaceNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Zu_En"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "Zu En"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Zu_En"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Zu En"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Mi_En"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "Mi En"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Mi_En"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Mi En"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Ka_En"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "Ka En"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Ka_En"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Ka En"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Port_En"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "Port En"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Port_En"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Port En"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_XL_En"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "XL En"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_XL_En"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "XL En"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Small_En"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "Small En"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Small_En"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Small En"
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
            Me._commandCollection = New Global.Devart.Data.SQLite.SQLiteCommand(6) {}
            Me._commandCollection(0) = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT ""Key"", SiteNb, PlaceNb, ""Zu En"", ""Mi En"", ""Ka En"", ""Port En"", ""XL En"", ""S"& _ 
                "mall En"" FROM T_Touch_Vorwahl"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT COUNT(*) FROM T_Touch_Vorwahl WHERE ""ProdNb""=:ProdNb"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.Devart.Data.SQLite.SQLiteParameter = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ProdNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "ProdNb"
            Me._commandCollection(1).Parameters.Add(param)
            Me._commandCollection(2) = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT ""Key"", SiteNb, PlaceNb, ""Zu En"", ""Mi En"", ""Ka En"", ""Port En"", ""XL En"", ""S"& _ 
                "mall En"" FROM T_Touch_Vorwahl WHERE (SiteNb = :SiteNb) AND (PlaceNb = :PlaceNb)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SiteNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "SiteNb"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PlaceNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "PlaceNb"
            Me._commandCollection(2).Parameters.Add(param)
            Me._commandCollection(3) = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "UPDATE T_Touch_Vorwahl SET ""PlaceNb""=:SollPlaceNb WHERE ""SiteNb""=:SiteNb AND ""Pl"& _ 
                "aceNb""=:IstPlaceNb"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SollPlaceNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "PlaceNb"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SiteNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "SiteNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IstPlaceNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "PlaceNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(3).Parameters.Add(param)
            Me._commandCollection(4) = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "UPDATE       T_Touch_Vorwahl"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                ""Zu En"" = :Zu_En, ""Mi En"" = :Mi_En, ""Ka En"" "& _ 
                "= :Ka_En, ""Port En"" = :Port_En, ""XL En"" = :XL_En, ""Small En"" = :Small_En"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        "& _ 
                "(SiteNb = :SiteNb) AND (PlaceNb = :PlaceNb)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zu_En"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Zu En"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Mi_En"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Mi En"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Ka_En"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Ka En"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Port_En"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Port En"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "XL_En"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "XL En"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Small_En"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Small En"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SiteNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "SiteNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PlaceNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "PlaceNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(4).Parameters.Add(param)
            Me._commandCollection(5) = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "UPDATE       T_Touch_Vorwahl"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                ""Zu En"" = :ZuEn, ""Mi En"""& _ 
                " = :MiEn, ""Ka En"" = :KaEn, ""Port En"" = :PortEn, ""XL En"" = :XLEn, ""Small En"" = "& _ 
                ":SmallEn"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (SiteNb = :SiteNb)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ZuEn"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Zu En"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "MiEn"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Mi En"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "KaEn"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Ka En"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PortEn"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Port En"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "XLEn"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "XL En"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SmallEn"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Small En"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SiteNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "SiteNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(5).Parameters.Add(param)
            Me._commandCollection(6) = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "UPDATE T_Touch_Vorwahl SET ""SiteNb"" =:New WHERE ""SiteNb""=:Old"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "New"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "SiteNb"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Old"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "SiteNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(6).Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSet_BrauG3.T_Touch_VorwahlDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DataSet_BrauG3.T_Touch_VorwahlDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DataSet_BrauG3.T_Touch_VorwahlDataTable = New DataSet_BrauG3.T_Touch_VorwahlDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetRowBySiteNbAndPlaceNb(ByVal SiteNb As Global.System.Nullable(Of Long), ByVal PlaceNb As Global.System.Nullable(Of Long)) As DataSet_BrauG3.T_Touch_VorwahlDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (SiteNb.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(SiteNb.Value,Long)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (PlaceNb.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(1),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(PlaceNb.Value,Long)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(1),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DataSet_BrauG3.T_Touch_VorwahlDataTable = New DataSet_BrauG3.T_Touch_VorwahlDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DataSet_BrauG3.T_Touch_VorwahlDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DataSet_BrauG3) As Integer
            Return Me.Adapter.Update(dataSet, "T_Touch_Vorwahl")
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
        Public Overloads Overridable Function Delete(ByVal Original_Key As Long, ByVal Original_SiteNb As Global.System.Nullable(Of Long), ByVal Original_PlaceNb As Global.System.Nullable(Of Long), ByVal Original_Zu_En As Global.System.Nullable(Of Long), ByVal Original_Mi_En As Global.System.Nullable(Of Long), ByVal Original_Ka_En As Global.System.Nullable(Of Long), ByVal Original_Port_En As Global.System.Nullable(Of Long), ByVal Original_XL_En As Global.System.Nullable(Of Long), ByVal Original_Small_En As Global.System.Nullable(Of Long)) As Integer
            CType(Me.Adapter.DeleteCommand.Parameters(0),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Key,Long)
            If (Original_SiteNb.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(1),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(2),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_SiteNb.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(1),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(2),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_PlaceNb.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(3),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(4),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_PlaceNb.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(3),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(4),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_Zu_En.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(5),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(6),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Zu_En.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(5),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(6),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_Mi_En.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(7),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(8),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Mi_En.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(7),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(8),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_Ka_En.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(9),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(10),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Ka_En.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(9),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(10),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_Port_En.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(11),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(12),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Port_En.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(11),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(12),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_XL_En.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(13),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(14),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_XL_En.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(13),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(14),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_Small_En.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(15),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(16),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Small_En.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(15),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(16),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Insert(ByVal Key As Long, ByVal SiteNb As Global.System.Nullable(Of Long), ByVal PlaceNb As Global.System.Nullable(Of Long), ByVal Zu_En As Global.System.Nullable(Of Long), ByVal Mi_En As Global.System.Nullable(Of Long), ByVal Ka_En As Global.System.Nullable(Of Long), ByVal Port_En As Global.System.Nullable(Of Long), ByVal XL_En As Global.System.Nullable(Of Long), ByVal Small_En As Global.System.Nullable(Of Long)) As Integer
            CType(Me.Adapter.InsertCommand.Parameters(0),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Key,Long)
            If (SiteNb.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(1),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(SiteNb.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(1),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (PlaceNb.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(2),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(PlaceNb.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(2),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Zu_En.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(3),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Zu_En.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(3),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Mi_En.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(4),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Mi_En.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(4),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Ka_En.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(5),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Ka_En.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(5),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Port_En.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(6),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Port_En.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(6),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (XL_En.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(7),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(XL_En.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(7),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Small_En.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(8),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Small_En.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(8),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Update(ByVal Key As Long, ByVal SiteNb As Global.System.Nullable(Of Long), ByVal PlaceNb As Global.System.Nullable(Of Long), ByVal Zu_En As Global.System.Nullable(Of Long), ByVal Mi_En As Global.System.Nullable(Of Long), ByVal Ka_En As Global.System.Nullable(Of Long), ByVal Port_En As Global.System.Nullable(Of Long), ByVal XL_En As Global.System.Nullable(Of Long), ByVal Small_En As Global.System.Nullable(Of Long), ByVal Original_Key As Long, ByVal Original_SiteNb As Global.System.Nullable(Of Long), ByVal Original_PlaceNb As Global.System.Nullable(Of Long), ByVal Original_Zu_En As Global.System.Nullable(Of Long), ByVal Original_Mi_En As Global.System.Nullable(Of Long), ByVal Original_Ka_En As Global.System.Nullable(Of Long), ByVal Original_Port_En As Global.System.Nullable(Of Long), ByVal Original_XL_En As Global.System.Nullable(Of Long), ByVal Original_Small_En As Global.System.Nullable(Of Long)) As Integer
            CType(Me.Adapter.UpdateCommand.Parameters(0),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Key,Long)
            If (SiteNb.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(1),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(SiteNb.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(1),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (PlaceNb.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(2),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(PlaceNb.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(2),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Zu_En.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(3),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Zu_En.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(3),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Mi_En.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(4),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Mi_En.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(4),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Ka_En.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(5),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Ka_En.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(5),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Port_En.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(6),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Port_En.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(6),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (XL_En.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(7),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(XL_En.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(7),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Small_En.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(8),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Small_En.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(8),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            CType(Me.Adapter.UpdateCommand.Parameters(9),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Key,Long)
            If (Original_SiteNb.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(10),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(11),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_SiteNb.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(10),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(11),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_PlaceNb.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(12),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(13),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_PlaceNb.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(12),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(13),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_Zu_En.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(14),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(15),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Zu_En.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(14),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(15),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_Mi_En.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(16),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(17),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Mi_En.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(16),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(17),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_Ka_En.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(18),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(19),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Ka_En.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(18),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(19),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_Port_En.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(20),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(21),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Port_En.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(20),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(21),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_XL_En.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(22),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(23),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_XL_En.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(22),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(23),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_Small_En.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(24),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(25),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Small_En.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(24),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.UpdateCommand.Parameters(25),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Update(ByVal SiteNb As Global.System.Nullable(Of Long), ByVal PlaceNb As Global.System.Nullable(Of Long), ByVal Zu_En As Global.System.Nullable(Of Long), ByVal Mi_En As Global.System.Nullable(Of Long), ByVal Ka_En As Global.System.Nullable(Of Long), ByVal Port_En As Global.System.Nullable(Of Long), ByVal XL_En As Global.System.Nullable(Of Long), ByVal Small_En As Global.System.Nullable(Of Long), ByVal Original_Key As Long, ByVal Original_SiteNb As Global.System.Nullable(Of Long), ByVal Original_PlaceNb As Global.System.Nullable(Of Long), ByVal Original_Zu_En As Global.System.Nullable(Of Long), ByVal Original_Mi_En As Global.System.Nullable(Of Long), ByVal Original_Ka_En As Global.System.Nullable(Of Long), ByVal Original_Port_En As Global.System.Nullable(Of Long), ByVal Original_XL_En As Global.System.Nullable(Of Long), ByVal Original_Small_En As Global.System.Nullable(Of Long)) As Integer
            Return Me.Update(Original_Key, SiteNb, PlaceNb, Zu_En, Mi_En, Ka_En, Port_En, XL_En, Small_En, Original_Key, Original_SiteNb, Original_PlaceNb, Original_Zu_En, Original_Mi_En, Original_Ka_En, Original_Port_En, Original_XL_En, Original_Small_En)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetCountByProdNb(ByVal ProdNb As Global.System.Nullable(Of Long)) As Global.System.Nullable(Of Long)
            Dim command As Global.Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(1)
            If (ProdNb.HasValue = true) Then
                CType(command.Parameters(0),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(ProdNb.Value,Long)
            Else
                CType(command.Parameters(0),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdatePlaceNbBySiteNbAndPlaceNb(ByVal SollPlaceNb As Global.System.Nullable(Of Long), ByVal SiteNb As Global.System.Nullable(Of Long), ByVal IstPlaceNb As Global.System.Nullable(Of Long)) As Integer
            Dim command As Global.Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(3)
            If (SollPlaceNb.HasValue = true) Then
                CType(command.Parameters(0),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(SollPlaceNb.Value,Long)
            Else
                CType(command.Parameters(0),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (SiteNb.HasValue = true) Then
                CType(command.Parameters(1),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(SiteNb.Value,Long)
            Else
                CType(command.Parameters(1),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (IstPlaceNb.HasValue = true) Then
                CType(command.Parameters(2),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(IstPlaceNb.Value,Long)
            Else
                CType(command.Parameters(2),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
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
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function UpdateRowBySiteNbAndPlaceNb(ByVal Zu_En As Global.System.Nullable(Of Long), ByVal Mi_En As Global.System.Nullable(Of Long), ByVal Ka_En As Global.System.Nullable(Of Long), ByVal Port_En As Global.System.Nullable(Of Long), ByVal XL_En As Global.System.Nullable(Of Long), ByVal Small_En As Global.System.Nullable(Of Long), ByVal SiteNb As Global.System.Nullable(Of Long), ByVal PlaceNb As Global.System.Nullable(Of Long)) As Integer
            Dim command As Global.Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(4)
            If (Zu_En.HasValue = true) Then
                CType(command.Parameters(0),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Zu_En.Value,Long)
            Else
                CType(command.Parameters(0),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Mi_En.HasValue = true) Then
                CType(command.Parameters(1),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Mi_En.Value,Long)
            Else
                CType(command.Parameters(1),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Ka_En.HasValue = true) Then
                CType(command.Parameters(2),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Ka_En.Value,Long)
            Else
                CType(command.Parameters(2),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Port_En.HasValue = true) Then
                CType(command.Parameters(3),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Port_En.Value,Long)
            Else
                CType(command.Parameters(3),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (XL_En.HasValue = true) Then
                CType(command.Parameters(4),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(XL_En.Value,Long)
            Else
                CType(command.Parameters(4),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Small_En.HasValue = true) Then
                CType(command.Parameters(5),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Small_En.Value,Long)
            Else
                CType(command.Parameters(5),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (SiteNb.HasValue = true) Then
                CType(command.Parameters(6),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(SiteNb.Value,Long)
            Else
                CType(command.Parameters(6),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (PlaceNb.HasValue = true) Then
                CType(command.Parameters(7),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(PlaceNb.Value,Long)
            Else
                CType(command.Parameters(7),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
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
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function UpdateRowsBySiteNb(ByVal ZuEn As Global.System.Nullable(Of Long), ByVal MiEn As Global.System.Nullable(Of Long), ByVal KaEn As Global.System.Nullable(Of Long), ByVal PortEn As Global.System.Nullable(Of Long), ByVal XLEn As Global.System.Nullable(Of Long), ByVal SmallEn As Global.System.Nullable(Of Long), ByVal SiteNb As Global.System.Nullable(Of Long)) As Integer
            Dim command As Global.Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(5)
            If (ZuEn.HasValue = true) Then
                CType(command.Parameters(0),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(ZuEn.Value,Long)
            Else
                CType(command.Parameters(0),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (MiEn.HasValue = true) Then
                CType(command.Parameters(1),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(MiEn.Value,Long)
            Else
                CType(command.Parameters(1),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (KaEn.HasValue = true) Then
                CType(command.Parameters(2),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(KaEn.Value,Long)
            Else
                CType(command.Parameters(2),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (PortEn.HasValue = true) Then
                CType(command.Parameters(3),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(PortEn.Value,Long)
            Else
                CType(command.Parameters(3),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (XLEn.HasValue = true) Then
                CType(command.Parameters(4),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(XLEn.Value,Long)
            Else
                CType(command.Parameters(4),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (SmallEn.HasValue = true) Then
                CType(command.Parameters(5),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(SmallEn.Value,Long)
            Else
                CType(command.Parameters(5),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (SiteNb.HasValue = true) Then
                CType(command.Parameters(6),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(SiteNb.Value,Long)
            Else
                CType(command.Parameters(6),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function UpdateSiteNbBySiteNb(ByVal _New As Global.System.Nullable(Of Long), ByVal Old As Global.System.Nullable(Of Long)) As Integer
            Dim command As Global.Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(6)
            If (_New.HasValue = true) Then
                CType(command.Parameters(0),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(_New.Value,Long)
            Else
                CType(command.Parameters(0),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Old.HasValue = true) Then
                CType(command.Parameters(1),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Old.Value,Long)
            Else
                CType(command.Parameters(1),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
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
