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
    Public Class T_TastaturenTableAdapter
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
            tableMapping.DataSetTable = "T_Tastaturen"
            tableMapping.ColumnMappings.Add("Key", "Key")
            tableMapping.ColumnMappings.Add("KeyCode", "KeyCode")
            tableMapping.ColumnMappings.Add("ProdNb", "ProdNb")
            tableMapping.ColumnMappings.Add("Muehle", "Muehle")
            tableMapping.ColumnMappings.Add("Sugar", "Sugar")
            tableMapping.ColumnMappings.Add("Milk", "Milk")
            tableMapping.ColumnMappings.Add("Coffee", "Coffee")
            tableMapping.ColumnMappings.Add("Zaehler", "Zaehler")
            tableMapping.ColumnMappings.Add("Portionen", "Portionen")
            tableMapping.ColumnMappings.Add("PriceNb", "PriceNb")
            tableMapping.ColumnMappings.Add("OptionEn", "OptionEn")
            tableMapping.ColumnMappings.Add("Text_1", "Text_1")
            tableMapping.ColumnMappings.Add("Text_2", "Text_2")
            tableMapping.ColumnMappings.Add("Text_3", "Text_3")
            tableMapping.ColumnMappings.Add("Text_4", "Text_4")
            tableMapping.ColumnMappings.Add("Text_5", "Text_5")
            tableMapping.ColumnMappings.Add("Becher", "Becher")
            tableMapping.ColumnMappings.Add("Text_6", "Text_6")
            tableMapping.ColumnMappings.Add("ISternKaffee", "ISternKaffee")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM ""main"".""T_Tastaturen"" WHERE ((""Key"" = :Original_Key) AND ((:IsNull_Ke"& _ 
                "yCode = 1 AND ""KeyCode"" IS NULL) OR (""KeyCode"" = :Original_KeyCode)) AND ((:IsNu"& _ 
                "ll_ProdNb = 1 AND ""ProdNb"" IS NULL) OR (""ProdNb"" = :Original_ProdNb)) AND ((:IsNul"& _ 
                "l_Muehle = 1 AND ""Muehle"" IS NULL) OR (""Muehle"" = :Original_Muehle)) AND ((:IsNul"& _ 
                "l_Sugar = 1 AND ""Sugar"" IS NULL) OR (""Sugar"" = :Original_Sugar)) AND ((:IsNull_Mi"& _ 
                "lk = 1 AND ""Milk"" IS NULL) OR (""Milk"" = :Original_Milk)) AND ((:IsNull_Coffee = 1 "& _ 
                "AND ""Coffee"" IS NULL) OR (""Coffee"" = :Original_Coffee)) AND ((:IsNull_Zaehler = 1 "& _ 
                "AND ""Zaehler"" IS NULL) OR (""Zaehler"" = :Original_Zaehler)) AND ((:IsNull_Portione"& _ 
                "n = 1 AND ""Portionen"" IS NULL) OR (""Portionen"" = :Original_Portionen)) AND ((:IsN"& _ 
                "ull_PriceNb = 1 AND ""PriceNb"" IS NULL) OR (""PriceNb"" = :Original_PriceNb)) AND ("& _ 
                "(:IsNull_OptionEn = 1 AND ""OptionEn"" IS NULL) OR (""OptionEn"" = :Original_OptionE"& _ 
                "n)) AND ((:IsNull_Becher = 1 AND ""Becher"" IS NULL) OR (""Becher"" = :Original_Becher"& _ 
                ")) AND ((:IsNull_ISternKaffee = 1 AND ""ISternKaffee"" IS NULL) OR (""ISternKaffee"" "& _ 
                "= :Original_ISternKaffee)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Key"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_KeyCode"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "KeyCode"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_KeyCode"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "KeyCode"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_ProdNb"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "ProdNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_ProdNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "ProdNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Muehle"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "Muehle"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Muehle"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Muehle"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Sugar"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "Sugar"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Sugar"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Sugar"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Milk"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "Milk"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Milk"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Milk"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Coffee"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "Coffee"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Coffee"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Coffee"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Zaehler"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "Zaehler"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Zaehler"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Zaehler"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Portionen"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "Portionen"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Portionen"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Portionen"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PriceNb"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "PriceNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PriceNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PriceNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_OptionEn"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "OptionEn"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_OptionEn"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "OptionEn"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Becher"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "Becher"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Becher"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Becher"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_ISternKaffee"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "ISternKaffee"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_ISternKaffee"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "ISternKaffee"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO ""main"".""T_Tastaturen"" (""Key"", ""KeyCode"", ""ProdNb"", ""Muehle"", ""Sugar"""& _ 
                ", ""Milk"", ""Coffee"", ""Zaehler"", ""Portionen"", ""PriceNb"", ""OptionEn"", ""Text_1"", """& _ 
                "Text_2"", ""Text_3"", ""Text_4"", ""Text_5"", ""Becher"", ""Text_6"", ""ISternKaffee"") VALUE"& _ 
                "S (:Key, :KeyCode, :ProdNb, :Muehle, :Sugar, :Milk, :Coffee, :Zaehler, :Portionen,"& _ 
                " :PriceNb, :OptionEn, :Text_1, :Text_2, :Text_3, :Text_4, :Text_5, :Becher, :Text_"& _ 
                "6, :ISternKaffee)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Key"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "KeyCode"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "KeyCode"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ProdNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "ProdNb"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Muehle"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Muehle"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Sugar"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Sugar"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Milk"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Milk"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Coffee"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Coffee"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zaehler"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Zaehler"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Portionen"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Portionen"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PriceNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PriceNb"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "OptionEn"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "OptionEn"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_1"
            param.DbType = Global.System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.IsNullable = true
            param.SourceColumn = "Text_1"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_2"
            param.DbType = Global.System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.IsNullable = true
            param.SourceColumn = "Text_2"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_3"
            param.DbType = Global.System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.IsNullable = true
            param.SourceColumn = "Text_3"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_4"
            param.DbType = Global.System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.IsNullable = true
            param.SourceColumn = "Text_4"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_5"
            param.DbType = Global.System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.IsNullable = true
            param.SourceColumn = "Text_5"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Becher"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Becher"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_6"
            param.DbType = Global.System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.IsNullable = true
            param.SourceColumn = "Text_6"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ISternKaffee"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "ISternKaffee"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE ""main"".""T_Tastaturen"" SET ""Key"" = :Key, ""KeyCode"" = :KeyCode, ""ProdNb"" ="& _ 
                " :ProdNb, ""Muehle"" = :Muehle, ""Sugar"" = :Sugar, ""Milk"" = :Milk, ""Coffee"" = :Coff"& _ 
                "ee, ""Zaehler"" = :Zaehler, ""Portionen"" = :Portionen, ""PriceNb"" = :PriceNb, ""Opt"& _ 
                "ionEn"" = :OptionEn, ""Text_1"" = :Text_1, ""Text_2"" = :Text_2, ""Text_3"" = :Text_3,"& _ 
                " ""Text_4"" = :Text_4, ""Text_5"" = :Text_5, ""Becher"" = :Becher, ""Text_6"" = :Text_6"& _ 
                ", ""ISternKaffee"" = :ISternKaffee WHERE ((""Key"" = :Original_Key) AND ((:IsNull_Ke"& _ 
                "yCode = 1 AND ""KeyCode"" IS NULL) OR (""KeyCode"" = :Original_KeyCode)) AND ((:IsNu"& _ 
                "ll_ProdNb = 1 AND ""ProdNb"" IS NULL) OR (""ProdNb"" = :Original_ProdNb)) AND ((:IsNul"& _ 
                "l_Muehle = 1 AND ""Muehle"" IS NULL) OR (""Muehle"" = :Original_Muehle)) AND ((:IsNul"& _ 
                "l_Sugar = 1 AND ""Sugar"" IS NULL) OR (""Sugar"" = :Original_Sugar)) AND ((:IsNull_Mi"& _ 
                "lk = 1 AND ""Milk"" IS NULL) OR (""Milk"" = :Original_Milk)) AND ((:IsNull_Coffee = 1 "& _ 
                "AND ""Coffee"" IS NULL) OR (""Coffee"" = :Original_Coffee)) AND ((:IsNull_Zaehler = 1 "& _ 
                "AND ""Zaehler"" IS NULL) OR (""Zaehler"" = :Original_Zaehler)) AND ((:IsNull_Portione"& _ 
                "n = 1 AND ""Portionen"" IS NULL) OR (""Portionen"" = :Original_Portionen)) AND ((:IsN"& _ 
                "ull_PriceNb = 1 AND ""PriceNb"" IS NULL) OR (""PriceNb"" = :Original_PriceNb)) AND ("& _ 
                "(:IsNull_OptionEn = 1 AND ""OptionEn"" IS NULL) OR (""OptionEn"" = :Original_OptionE"& _ 
                "n)) AND ((:IsNull_Becher = 1 AND ""Becher"" IS NULL) OR (""Becher"" = :Original_Becher"& _ 
                ")) AND ((:IsNull_ISternKaffee = 1 AND ""ISternKaffee"" IS NULL) OR (""ISternKaffee"" "& _ 
                "= :Original_ISternKaffee)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Key"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "KeyCode"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "KeyCode"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ProdNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "ProdNb"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Muehle"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Muehle"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Sugar"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Sugar"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Milk"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Milk"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Coffee"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Coffee"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zaehler"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Zaehler"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Portionen"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Portionen"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PriceNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PriceNb"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "OptionEn"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "OptionEn"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_1"
            param.DbType = Global.System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.IsNullable = true
            param.SourceColumn = "Text_1"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_2"
            param.DbType = Global.System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.IsNullable = true
            param.SourceColumn = "Text_2"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_3"
            param.DbType = Global.System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.IsNullable = true
            param.SourceColumn = "Text_3"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_4"
            param.DbType = Global.System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.IsNullable = true
            param.SourceColumn = "Text_4"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_5"
            param.DbType = Global.System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.IsNullable = true
            param.SourceColumn = "Text_5"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Becher"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Becher"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_6"
            param.DbType = Global.System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.IsNullable = true
            param.SourceColumn = "Text_6"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ISternKaffee"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "ISternKaffee"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Key"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_KeyCode"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "KeyCode"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_KeyCode"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "KeyCode"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_ProdNb"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "ProdNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_ProdNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "ProdNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Muehle"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "Muehle"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Muehle"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Muehle"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Sugar"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "Sugar"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Sugar"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Sugar"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Milk"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "Milk"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Milk"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Milk"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Coffee"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "Coffee"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Coffee"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Coffee"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Zaehler"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "Zaehler"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Zaehler"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Zaehler"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Portionen"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "Portionen"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Portionen"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Portionen"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_PriceNb"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "PriceNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_PriceNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "PriceNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_OptionEn"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "OptionEn"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_OptionEn"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "OptionEn"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Becher"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "Becher"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Becher"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "Becher"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_ISternKaffee"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "ISternKaffee"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_ISternKaffee"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.IsNullable = true
            param.SourceColumn = "ISternKaffee"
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
            Me._commandCollection = New Devart.Data.SQLite.SQLiteCommand(16) {}
            Me._commandCollection(0) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     ""Key"", KeyCode, ProdNb, Muehle, Sugar, Milk, Coffee, Zaehler, Por"& _ 
                "tionen, PriceNb, OptionEn, Text_1, Text_2, Text_3, Text_4, Text_5, Becher, Text_6"& _ 
                ", ISternKaffee"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM        T_Tastaturen"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT     COUNT(*) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM        T_Tast"& _ 
                "aturen"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (""Key"" > 90) AND (""Key"" < 138) AND (ProdNb = :ProdNb)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Dim param As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ProdNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "ProdNb"
            Me._commandCollection(1).Parameters.Add(param)
            Me._commandCollection(2) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT COUNT(*) FROM T_Tastaturen WHERE ""Key""<91 AND ""ProdNb""=:ProdNb"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ProdNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "ProdNb"
            Me._commandCollection(2).Parameters.Add(param)
            Me._commandCollection(3) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT Becher, Coffee, ISternKaffee, ""Key"", KeyCode, Milk, Muehle, OptionEn, Port"& _ 
                "ionen, PriceNb, ProdNb, Sugar, Text_1, Text_2, Text_3, Text_4, Text_5, Text_6, Za"& _ 
                "ehler FROM T_Tastaturen WHERE (""Key"" = :Key)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Key"
            Me._commandCollection(3).Parameters.Add(param)
            Me._commandCollection(4) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT Becher, Coffee, ISternKaffee, ""Key"", KeyCode, Milk, Muehle, OptionEn, Port"& _ 
                "ionen, PriceNb, ProdNb, Sugar, Text_1, Text_2, Text_3, Text_4, Text_5, Text_6, Za"& _ 
                "ehler FROM T_Tastaturen WHERE (KeyCode = :KeyCode)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "KeyCode"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "KeyCode"
            Me._commandCollection(4).Parameters.Add(param)
            Me._commandCollection(5) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "INSERT INTO T_Tastaturen (""Key"", ""KeyCode"", ""ProdNb"", ""Muehle"", ""Sugar"", ""Milk"","& _ 
                " ""Coffee"", ""Zaehler"", ""Portionen"", ""PriceNb"", ""OptionEn"", ""Text_1"", ""Text_2"", """& _ 
                "Text_3"", ""Text_4"", ""Text_5"", ""Text_6"", ""Becher"") VALUES (:Key, :KeyCode, :ProdNb, :"& _ 
                "Muehle, :Sugar, :Milk, :Coffee, :Zaehler, :Portionen, :PriceNb, :OptionEn, :Text_"& _ 
                "1, :Text_2, :Text_3, :Text_4, :Text_5, :Text_6, :Becher)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Key"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "KeyCode"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "KeyCode"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ProdNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "ProdNb"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Muehle"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Muehle"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Sugar"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Sugar"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Milk"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Milk"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Coffee"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Coffee"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zaehler"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Zaehler"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Portionen"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Portionen"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PriceNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "PriceNb"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "OptionEn"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "OptionEn"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_1"
            param.DbType = Global.System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Text_1"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_2"
            param.DbType = Global.System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Text_2"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_3"
            param.DbType = Global.System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Text_3"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_4"
            param.DbType = Global.System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Text_4"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_5"
            param.DbType = Global.System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Text_5"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_6"
            param.DbType = Global.System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Text_6"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Becher"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Becher"
            Me._commandCollection(5).Parameters.Add(param)
            Me._commandCollection(6) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "UPDATE    T_Tastaturen"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET           ProdNb = :ProdNb, Zaehle"& _ 
                "r = :Zaehler, Portionen = :Portionen, OptionEn = :OptionEn, Becher = :Becher, ISte"& _ 
                "rnKaffee = :ISternKaffee"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (""Key"" = :Key)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ProdNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "ProdNb"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zaehler"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Zaehler"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Portionen"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Portionen"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "OptionEn"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "OptionEn"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Becher"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Becher"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ISternKaffee"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "ISternKaffee"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Key"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(6).Parameters.Add(param)
            Me._commandCollection(7) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "UPDATE T_Tastaturen SET ""Key"" = :Key WHERE ""Key""=?"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Key"
            Me._commandCollection(7).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Param1"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Key"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(7).Parameters.Add(param)
            Me._commandCollection(8) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "UPDATE T_Tastaturen SET ""KeyCode"" = :KeyCode WHERE ""Key""=:Key"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "KeyCode"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "KeyCode"
            Me._commandCollection(8).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Key"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(8).Parameters.Add(param)
            Me._commandCollection(9) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "UPDATE T_Tastaturen SET ""Muehle"" = :Muehle WHERE ""Key""=:Key"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Muehle"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Muehle"
            Me._commandCollection(9).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Key"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(9).Parameters.Add(param)
            Me._commandCollection(10) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "UPDATE T_Tastaturen SET ""Zaehler"" = :Zaehler, ""Portionen"" = :Portionen WHERE ""Key"& _ 
                """=:Key"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zaehler"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Zaehler"
            Me._commandCollection(10).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Portionen"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Portionen"
            Me._commandCollection(10).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Key"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(10).Parameters.Add(param)
            Me._commandCollection(11) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "UPDATE T_Tastaturen SET ""PriceNb"" = :PriceNb WHERE ""Key""=:Key"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PriceNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "PriceNb"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Key"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(11).Parameters.Add(param)
            Me._commandCollection(12) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(12).Connection = Me.Connection
            Me._commandCollection(12).CommandText = "UPDATE T_Tastaturen SET ""PriceNb"" = :PriceNb WHERE ""KeyCode""=:KeyCode"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PriceNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "PriceNb"
            Me._commandCollection(12).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "KeyCode"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "KeyCode"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(12).Parameters.Add(param)
            Me._commandCollection(13) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(13).Connection = Me.Connection
            Me._commandCollection(13).CommandText = "UPDATE T_Tastaturen SET ""Text_1"" = :Text_1, ""Text_2"" = :Text_2, ""Text_3"" = :Text"& _ 
                "_3, ""Text_4"" = :Text_4, ""Text_5"" = :Text_5, ""Text_6"" = :Text_6 WHERE ""Key""=:Key"
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_1"
            param.DbType = Global.System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Text_1"
            Me._commandCollection(13).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_2"
            param.DbType = Global.System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Text_2"
            Me._commandCollection(13).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_3"
            param.DbType = Global.System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Text_3"
            Me._commandCollection(13).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_4"
            param.DbType = Global.System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Text_4"
            Me._commandCollection(13).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_5"
            param.DbType = Global.System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Text_5"
            Me._commandCollection(13).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_6"
            param.DbType = Global.System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Text_6"
            Me._commandCollection(13).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Key"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(13).Parameters.Add(param)
            Me._commandCollection(14) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(14).Connection = Me.Connection
            Me._commandCollection(14).CommandText = "UPDATE    T_Tastaturen"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET           ProdNb = :ProdNb, "& _ 
                "Sugar = :Sugar, Milk = :Milk, Coffee = :Coffee, Zaehler = :Zaehler, Portionen = :"& _ 
                "Portionen, Becher = :Becher, ISternKaffee = :ISternKaffee"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (KeyC"& _ 
                "ode = :KeyCode)"
            Me._commandCollection(14).CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ProdNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "ProdNb"
            Me._commandCollection(14).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Sugar"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Sugar"
            Me._commandCollection(14).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Milk"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Milk"
            Me._commandCollection(14).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Coffee"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Coffee"
            Me._commandCollection(14).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zaehler"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Zaehler"
            Me._commandCollection(14).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Portionen"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Portionen"
            Me._commandCollection(14).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Becher"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Becher"
            Me._commandCollection(14).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ISternKaffee"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "ISternKaffee"
            Me._commandCollection(14).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "KeyCode"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "KeyCode"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(14).Parameters.Add(param)
            Me._commandCollection(15) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(15).Connection = Me.Connection
            Me._commandCollection(15).CommandText = "UPDATE    T_Tastaturen"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET           Muehle = :Muehle"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (KeyC"& _ 
                "ode = :KeyCode)"
            Me._commandCollection(15).CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Muehle"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Muehle"
            Me._commandCollection(15).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "KeyCode"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "KeyCode"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(15).Parameters.Add(param)
            Me._commandCollection(16) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(16).Connection = Me.Connection
            Me._commandCollection(16).CommandText = "UPDATE T_Tastaturen SET ""Text_1"" = :Text_1, ""Text_2"" = :Text_2, ""Text_3"" = :Text"& _ 
                "_3, ""Text_4"" = :Text_4, ""Text_5"" = :Text_5, ""Text_6"" = :Text_6 WHERE ""KeyCode"""& _ 
                "=:KeyCode"
            Me._commandCollection(16).CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_1"
            param.DbType = Global.System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Text_1"
            Me._commandCollection(16).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_2"
            param.DbType = Global.System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Text_2"
            Me._commandCollection(16).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_3"
            param.DbType = Global.System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Text_3"
            Me._commandCollection(16).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_4"
            param.DbType = Global.System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Text_4"
            Me._commandCollection(16).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_5"
            param.DbType = Global.System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Text_5"
            Me._commandCollection(16).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Text_6"
            param.DbType = Global.System.Data.DbType.Binary
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Blob
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "Text_6"
            Me._commandCollection(16).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "KeyCode"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.[Integer]
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "KeyCode"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(16).Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSet_BrauG3.T_TastaturenDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DataSet_BrauG3.T_TastaturenDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DataSet_BrauG3.T_TastaturenDataTable = New DataSet_BrauG3.T_TastaturenDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetRowByKey(ByVal Key As Long) As DataSet_BrauG3.T_TastaturenDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Key,Long)
            Dim dataTable As DataSet_BrauG3.T_TastaturenDataTable = New DataSet_BrauG3.T_TastaturenDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetRowByKeyCode(ByVal KeyCode As Global.System.Nullable(Of Long)) As DataSet_BrauG3.T_TastaturenDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (KeyCode.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(KeyCode.Value,Long)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DataSet_BrauG3.T_TastaturenDataTable = New DataSet_BrauG3.T_TastaturenDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DataSet_BrauG3.T_TastaturenDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DataSet_BrauG3) As Integer
            Return Me.Adapter.Update(dataSet, "T_Tastaturen")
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
        Public Overloads Overridable Function Delete(ByVal Original_Key As Long, ByVal Original_KeyCode As Global.System.Nullable(Of Long), ByVal Original_ProdNb As Global.System.Nullable(Of Long), ByVal Original_Muehle As Global.System.Nullable(Of Long), ByVal Original_Sugar As Global.System.Nullable(Of Long), ByVal Original_Milk As Global.System.Nullable(Of Long), ByVal Original_Coffee As Global.System.Nullable(Of Long), ByVal Original_Zaehler As Global.System.Nullable(Of Long), ByVal Original_Portionen As Global.System.Nullable(Of Long), ByVal Original_PriceNb As Global.System.Nullable(Of Long), ByVal Original_OptionEn As Global.System.Nullable(Of Long), ByVal Original_Becher As Global.System.Nullable(Of Long), ByVal Original_ISternKaffee As Global.System.Nullable(Of Long)) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Key,Long)
            If (Original_KeyCode.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_KeyCode.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Original_ProdNb.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_ProdNb.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Original_Muehle.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Muehle.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Original_Sugar.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Sugar.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Original_Milk.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Milk.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Original_Coffee.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Coffee.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Original_Zaehler.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Zaehler.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Original_Portionen.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Portionen.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Original_PriceNb.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_PriceNb.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Original_OptionEn.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_OptionEn.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Original_Becher.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Becher.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Original_ISternKaffee.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_ISternKaffee.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Insert(ByVal Key As Long, ByVal KeyCode As Global.System.Nullable(Of Long), ByVal ProdNb As Global.System.Nullable(Of Long), ByVal Muehle As Global.System.Nullable(Of Long), ByVal Sugar As Global.System.Nullable(Of Long), ByVal Milk As Global.System.Nullable(Of Long), ByVal Coffee As Global.System.Nullable(Of Long), ByVal Zaehler As Global.System.Nullable(Of Long), ByVal Portionen As Global.System.Nullable(Of Long), ByVal PriceNb As Global.System.Nullable(Of Long), ByVal OptionEn As Global.System.Nullable(Of Long), ByVal Text_1() As Byte, ByVal Text_2() As Byte, ByVal Text_3() As Byte, ByVal Text_4() As Byte, ByVal Text_5() As Byte, ByVal Becher As Global.System.Nullable(Of Long), ByVal Text_6() As Byte, ByVal ISternKaffee As Global.System.Nullable(Of Long)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Key,Long)
            If (KeyCode.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(KeyCode.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (ProdNb.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(ProdNb.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Muehle.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Muehle.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Sugar.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Sugar.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Milk.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Milk.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Coffee.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Coffee.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Zaehler.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Zaehler.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Portionen.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Portionen.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (PriceNb.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(PriceNb.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (OptionEn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(OptionEn.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Text_1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Text_1,Byte())
            End If
            If (Text_2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Text_2,Byte())
            End If
            If (Text_3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Text_3,Byte())
            End If
            If (Text_4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Text_4,Byte())
            End If
            If (Text_5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Text_5,Byte())
            End If
            If (Becher.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Becher.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Text_6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Text_6,Byte())
            End If
            If (ISternKaffee.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(ISternKaffee.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Update(ByVal Key As Long, ByVal KeyCode As Global.System.Nullable(Of Long), ByVal ProdNb As Global.System.Nullable(Of Long), ByVal Muehle As Global.System.Nullable(Of Long), ByVal Sugar As Global.System.Nullable(Of Long), ByVal Milk As Global.System.Nullable(Of Long), ByVal Coffee As Global.System.Nullable(Of Long), ByVal Zaehler As Global.System.Nullable(Of Long), ByVal Portionen As Global.System.Nullable(Of Long), ByVal PriceNb As Global.System.Nullable(Of Long), ByVal OptionEn As Global.System.Nullable(Of Long), ByVal Text_1() As Byte, ByVal Text_2() As Byte, ByVal Text_3() As Byte, ByVal Text_4() As Byte, ByVal Text_5() As Byte, ByVal Becher As Global.System.Nullable(Of Long), ByVal Text_6() As Byte, ByVal ISternKaffee As Global.System.Nullable(Of Long), ByVal Original_Key As Long, ByVal Original_KeyCode As Global.System.Nullable(Of Long), ByVal Original_ProdNb As Global.System.Nullable(Of Long), ByVal Original_Muehle As Global.System.Nullable(Of Long), ByVal Original_Sugar As Global.System.Nullable(Of Long), ByVal Original_Milk As Global.System.Nullable(Of Long), ByVal Original_Coffee As Global.System.Nullable(Of Long), ByVal Original_Zaehler As Global.System.Nullable(Of Long), ByVal Original_Portionen As Global.System.Nullable(Of Long), ByVal Original_PriceNb As Global.System.Nullable(Of Long), ByVal Original_OptionEn As Global.System.Nullable(Of Long), ByVal Original_Becher As Global.System.Nullable(Of Long), ByVal Original_ISternKaffee As Global.System.Nullable(Of Long)) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Key,Long)
            If (KeyCode.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(KeyCode.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (ProdNb.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(ProdNb.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Muehle.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Muehle.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Sugar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Sugar.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Milk.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Milk.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Coffee.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Coffee.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Zaehler.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Zaehler.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Portionen.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Portionen.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (PriceNb.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(PriceNb.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (OptionEn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(OptionEn.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Text_1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Text_1,Byte())
            End If
            If (Text_2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Text_2,Byte())
            End If
            If (Text_3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Text_3,Byte())
            End If
            If (Text_4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Text_4,Byte())
            End If
            If (Text_5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Text_5,Byte())
            End If
            If (Becher.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Becher.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Text_6 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Text_6,Byte())
            End If
            If (ISternKaffee.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(ISternKaffee.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Key,Long)
            If (Original_KeyCode.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_KeyCode.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (Original_ProdNb.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_ProdNb.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (Original_Muehle.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_Muehle.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Original_Sugar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_Sugar.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Original_Milk.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Milk.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (Original_Coffee.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Coffee.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (Original_Zaehler.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_Zaehler.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Original_Portionen.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_Portionen.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (Original_PriceNb.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_PriceNb.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (Original_OptionEn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_OptionEn.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (Original_Becher.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_Becher.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (Original_ISternKaffee.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_ISternKaffee.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Update(ByVal KeyCode As Global.System.Nullable(Of Long), ByVal ProdNb As Global.System.Nullable(Of Long), ByVal Muehle As Global.System.Nullable(Of Long), ByVal Sugar As Global.System.Nullable(Of Long), ByVal Milk As Global.System.Nullable(Of Long), ByVal Coffee As Global.System.Nullable(Of Long), ByVal Zaehler As Global.System.Nullable(Of Long), ByVal Portionen As Global.System.Nullable(Of Long), ByVal PriceNb As Global.System.Nullable(Of Long), ByVal OptionEn As Global.System.Nullable(Of Long), ByVal Text_1() As Byte, ByVal Text_2() As Byte, ByVal Text_3() As Byte, ByVal Text_4() As Byte, ByVal Text_5() As Byte, ByVal Becher As Global.System.Nullable(Of Long), ByVal Text_6() As Byte, ByVal ISternKaffee As Global.System.Nullable(Of Long), ByVal Original_Key As Long, ByVal Original_KeyCode As Global.System.Nullable(Of Long), ByVal Original_ProdNb As Global.System.Nullable(Of Long), ByVal Original_Muehle As Global.System.Nullable(Of Long), ByVal Original_Sugar As Global.System.Nullable(Of Long), ByVal Original_Milk As Global.System.Nullable(Of Long), ByVal Original_Coffee As Global.System.Nullable(Of Long), ByVal Original_Zaehler As Global.System.Nullable(Of Long), ByVal Original_Portionen As Global.System.Nullable(Of Long), ByVal Original_PriceNb As Global.System.Nullable(Of Long), ByVal Original_OptionEn As Global.System.Nullable(Of Long), ByVal Original_Becher As Global.System.Nullable(Of Long), ByVal Original_ISternKaffee As Global.System.Nullable(Of Long)) As Integer
            Return Me.Update(Original_Key, KeyCode, ProdNb, Muehle, Sugar, Milk, Coffee, Zaehler, Portionen, PriceNb, OptionEn, Text_1, Text_2, Text_3, Text_4, Text_5, Becher, Text_6, ISternKaffee, Original_Key, Original_KeyCode, Original_ProdNb, Original_Muehle, Original_Sugar, Original_Milk, Original_Coffee, Original_Zaehler, Original_Portionen, Original_PriceNb, Original_OptionEn, Original_Becher, Original_ISternKaffee)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetCountForDirTastByProdNb(ByVal ProdNb As Global.System.Nullable(Of Long)) As Object
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(1)
            If (ProdNb.HasValue = true) Then
                command.Parameters(0).Value = CType(ProdNb.Value,Long)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetCountForZehnerByProdNb(ByVal ProdNb As Global.System.Nullable(Of Long)) As Global.System.Nullable(Of Long)
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(2)
            If (ProdNb.HasValue = true) Then
                command.Parameters(0).Value = CType(ProdNb.Value,Long)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, false)>  _
        Public Overloads Overridable Function InsertRow(ByVal Key As Long, ByVal KeyCode As Global.System.Nullable(Of Long), ByVal ProdNb As Global.System.Nullable(Of Long), ByVal Muehle As Global.System.Nullable(Of Long), ByVal Sugar As Global.System.Nullable(Of Long), ByVal Milk As Global.System.Nullable(Of Long), ByVal Coffee As Global.System.Nullable(Of Long), ByVal Zaehler As Global.System.Nullable(Of Long), ByVal Portionen As Global.System.Nullable(Of Long), ByVal PriceNb As Global.System.Nullable(Of Long), ByVal OptionEn As Global.System.Nullable(Of Long), ByVal Text_1() As Byte, ByVal Text_2() As Byte, ByVal Text_3() As Byte, ByVal Text_4() As Byte, ByVal Text_5() As Byte, ByVal Text_6() As Byte, ByVal Becher As Global.System.Nullable(Of Long)) As Integer
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(5)
            command.Parameters(0).Value = CType(Key,Long)
            If (KeyCode.HasValue = true) Then
                command.Parameters(1).Value = CType(KeyCode.Value,Long)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (ProdNb.HasValue = true) Then
                command.Parameters(2).Value = CType(ProdNb.Value,Long)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Muehle.HasValue = true) Then
                command.Parameters(3).Value = CType(Muehle.Value,Long)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Sugar.HasValue = true) Then
                command.Parameters(4).Value = CType(Sugar.Value,Long)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Milk.HasValue = true) Then
                command.Parameters(5).Value = CType(Milk.Value,Long)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Coffee.HasValue = true) Then
                command.Parameters(6).Value = CType(Coffee.Value,Long)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Zaehler.HasValue = true) Then
                command.Parameters(7).Value = CType(Zaehler.Value,Long)
            Else
                command.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Portionen.HasValue = true) Then
                command.Parameters(8).Value = CType(Portionen.Value,Long)
            Else
                command.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (PriceNb.HasValue = true) Then
                command.Parameters(9).Value = CType(PriceNb.Value,Long)
            Else
                command.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (OptionEn.HasValue = true) Then
                command.Parameters(10).Value = CType(OptionEn.Value,Long)
            Else
                command.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Text_1 Is Nothing) Then
                command.Parameters(11).Value = Global.System.DBNull.Value
            Else
                command.Parameters(11).Value = CType(Text_1,Byte())
            End If
            If (Text_2 Is Nothing) Then
                command.Parameters(12).Value = Global.System.DBNull.Value
            Else
                command.Parameters(12).Value = CType(Text_2,Byte())
            End If
            If (Text_3 Is Nothing) Then
                command.Parameters(13).Value = Global.System.DBNull.Value
            Else
                command.Parameters(13).Value = CType(Text_3,Byte())
            End If
            If (Text_4 Is Nothing) Then
                command.Parameters(14).Value = Global.System.DBNull.Value
            Else
                command.Parameters(14).Value = CType(Text_4,Byte())
            End If
            If (Text_5 Is Nothing) Then
                command.Parameters(15).Value = Global.System.DBNull.Value
            Else
                command.Parameters(15).Value = CType(Text_5,Byte())
            End If
            If (Text_6 Is Nothing) Then
                command.Parameters(16).Value = Global.System.DBNull.Value
            Else
                command.Parameters(16).Value = CType(Text_6,Byte())
            End If
            If (Becher.HasValue = true) Then
                command.Parameters(17).Value = CType(Becher.Value,Long)
            Else
                command.Parameters(17).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function UpdateDirTast(ByVal ProdNb As Global.System.Nullable(Of Long), ByVal Zaehler As Global.System.Nullable(Of Long), ByVal Portionen As Global.System.Nullable(Of Long), ByVal OptionEn As Global.System.Nullable(Of Long), ByVal Becher As Global.System.Nullable(Of Long), ByVal ISternKaffee As Global.System.Nullable(Of Long), ByVal Key As Long) As Integer
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(6)
            If (ProdNb.HasValue = true) Then
                command.Parameters(0).Value = CType(ProdNb.Value,Long)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Zaehler.HasValue = true) Then
                command.Parameters(1).Value = CType(Zaehler.Value,Long)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Portionen.HasValue = true) Then
                command.Parameters(2).Value = CType(Portionen.Value,Long)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (OptionEn.HasValue = true) Then
                command.Parameters(3).Value = CType(OptionEn.Value,Long)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Becher.HasValue = true) Then
                command.Parameters(4).Value = CType(Becher.Value,Long)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (ISternKaffee.HasValue = true) Then
                command.Parameters(5).Value = CType(ISternKaffee.Value,Long)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            command.Parameters(6).Value = CType(Key,Long)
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
        Public Overloads Overridable Function UpdateKeyByKey(ByVal Key As Long, ByVal Param1 As Long) As Integer
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(7)
            command.Parameters(0).Value = CType(Key,Long)
            command.Parameters(1).Value = CType(Param1,Long)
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
        Public Overloads Overridable Function UpdateKeyCodeByKey(ByVal KeyCode As Global.System.Nullable(Of Long), ByVal Key As Long) As Integer
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(8)
            If (KeyCode.HasValue = true) Then
                command.Parameters(0).Value = CType(KeyCode.Value,Long)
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
        Public Overloads Overridable Function UpdateMuehleByKey(ByVal Muehle As Global.System.Nullable(Of Long), ByVal Key As Long) As Integer
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(9)
            If (Muehle.HasValue = true) Then
                command.Parameters(0).Value = CType(Muehle.Value,Long)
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
        Public Overloads Overridable Function UpdatePortZaehlerByKey(ByVal Zaehler As Global.System.Nullable(Of Long), ByVal Portionen As Global.System.Nullable(Of Long), ByVal Key As Long) As Integer
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(10)
            If (Zaehler.HasValue = true) Then
                command.Parameters(0).Value = CType(Zaehler.Value,Long)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Portionen.HasValue = true) Then
                command.Parameters(1).Value = CType(Portionen.Value,Long)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            command.Parameters(2).Value = CType(Key,Long)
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
        Public Overloads Overridable Function UpdatePriceNbByKey(ByVal PriceNb As Global.System.Nullable(Of Long), ByVal Key As Long) As Integer
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(11)
            If (PriceNb.HasValue = true) Then
                command.Parameters(0).Value = CType(PriceNb.Value,Long)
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
        Public Overloads Overridable Function UpdatePriceNbByKeyCode(ByVal PriceNb As Global.System.Nullable(Of Long), ByVal KeyCode As Global.System.Nullable(Of Long)) As Integer
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(12)
            If (PriceNb.HasValue = true) Then
                command.Parameters(0).Value = CType(PriceNb.Value,Long)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (KeyCode.HasValue = true) Then
                command.Parameters(1).Value = CType(KeyCode.Value,Long)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function UpdateTextByKey(ByVal Text_1() As Byte, ByVal Text_2() As Byte, ByVal Text_3() As Byte, ByVal Text_4() As Byte, ByVal Text_5() As Byte, ByVal Text_6() As Byte, ByVal Key As Long) As Integer
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(13)
            If (Text_1 Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(Text_1,Byte())
            End If
            If (Text_2 Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(Text_2,Byte())
            End If
            If (Text_3 Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(Text_3,Byte())
            End If
            If (Text_4 Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(Text_4,Byte())
            End If
            If (Text_5 Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(Text_5,Byte())
            End If
            If (Text_6 Is Nothing) Then
                command.Parameters(5).Value = Global.System.DBNull.Value
            Else
                command.Parameters(5).Value = CType(Text_6,Byte())
            End If
            command.Parameters(6).Value = CType(Key,Long)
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
        Public Overloads Overridable Function UpdateZehner(ByVal ProdNb As Global.System.Nullable(Of Long), ByVal Sugar As Global.System.Nullable(Of Long), ByVal Milk As Global.System.Nullable(Of Long), ByVal Coffee As Global.System.Nullable(Of Long), ByVal Zaehler As Global.System.Nullable(Of Long), ByVal Portionen As Global.System.Nullable(Of Long), ByVal Becher As Global.System.Nullable(Of Long), ByVal ISternKaffee As Global.System.Nullable(Of Long), ByVal KeyCode As Global.System.Nullable(Of Long)) As Integer
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(14)
            If (ProdNb.HasValue = true) Then
                command.Parameters(0).Value = CType(ProdNb.Value,Long)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Sugar.HasValue = true) Then
                command.Parameters(1).Value = CType(Sugar.Value,Long)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Milk.HasValue = true) Then
                command.Parameters(2).Value = CType(Milk.Value,Long)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Coffee.HasValue = true) Then
                command.Parameters(3).Value = CType(Coffee.Value,Long)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Zaehler.HasValue = true) Then
                command.Parameters(4).Value = CType(Zaehler.Value,Long)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Portionen.HasValue = true) Then
                command.Parameters(5).Value = CType(Portionen.Value,Long)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Becher.HasValue = true) Then
                command.Parameters(6).Value = CType(Becher.Value,Long)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (ISternKaffee.HasValue = true) Then
                command.Parameters(7).Value = CType(ISternKaffee.Value,Long)
            Else
                command.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (KeyCode.HasValue = true) Then
                command.Parameters(8).Value = CType(KeyCode.Value,Long)
            Else
                command.Parameters(8).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function UpdateZehnerMuehle(ByVal Muehle As Global.System.Nullable(Of Long), ByVal KeyCode As Global.System.Nullable(Of Long)) As Integer
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(15)
            If (Muehle.HasValue = true) Then
                command.Parameters(0).Value = CType(Muehle.Value,Long)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (KeyCode.HasValue = true) Then
                command.Parameters(1).Value = CType(KeyCode.Value,Long)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function UpdateZehnerText(ByVal Text_1() As Byte, ByVal Text_2() As Byte, ByVal Text_3() As Byte, ByVal Text_4() As Byte, ByVal Text_5() As Byte, ByVal Text_6() As Byte, ByVal KeyCode As Global.System.Nullable(Of Long)) As Integer
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(16)
            If (Text_1 Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(Text_1,Byte())
            End If
            If (Text_2 Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(Text_2,Byte())
            End If
            If (Text_3 Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(Text_3,Byte())
            End If
            If (Text_4 Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(Text_4,Byte())
            End If
            If (Text_5 Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(Text_5,Byte())
            End If
            If (Text_6 Is Nothing) Then
                command.Parameters(5).Value = Global.System.DBNull.Value
            Else
                command.Parameters(5).Value = CType(Text_6,Byte())
            End If
            If (KeyCode.HasValue = true) Then
                command.Parameters(6).Value = CType(KeyCode.Value,Long)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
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
