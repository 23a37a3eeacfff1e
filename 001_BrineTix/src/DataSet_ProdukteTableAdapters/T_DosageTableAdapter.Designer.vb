Namespace DataSet_ProdukteTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class T_DosageTableAdapter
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
                        Me.CommandCollection(i).Connection = value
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
            tableMapping.DataSetTable = "T_Dosage"
            tableMapping.ColumnMappings.Add("Key", "Key")
            tableMapping.ColumnMappings.Add("ProdNb", "ProdNb")
            tableMapping.ColumnMappings.Add("DosNb", "DosNb")
            tableMapping.ColumnMappings.Add("Beschreibung", "Beschreibung")
            tableMapping.ColumnMappings.Add("Datum", "Datum")
            tableMapping.ColumnMappings.Add("Zeit", "Zeit")
            tableMapping.ColumnMappings.Add("Version", "Version")
            tableMapping.ColumnMappings.Add("Zuckerausgabe", "Zuckerausgabe")
            tableMapping.ColumnMappings.Add("Bechergroesse", "Bechergroesse")
            tableMapping.ColumnMappings.Add("Mixer", "Mixer")
            tableMapping.ColumnMappings.Add("Locked", "Locked")
            tableMapping.ColumnMappings.Add("ProdSeqStartKey", "ProdSeqStartKey")
            tableMapping.ColumnMappings.Add("ProdSeqRowCount", "ProdSeqRowCount")
            tableMapping.ColumnMappings.Add("Zutat1", "Zutat1")
            tableMapping.ColumnMappings.Add("Zutat2", "Zutat2")
            tableMapping.ColumnMappings.Add("Zutat3", "Zutat3")
            tableMapping.ColumnMappings.Add("Zutat4", "Zutat4")
            tableMapping.ColumnMappings.Add("DosTyp", "DosTyp")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM ""main"".""T_Dosage"" WHERE ((""Key"" = :Original_Key) AND ((:IsNull_Prod"& _
                "Nb = 1 AND ""ProdNb"" IS NULL) OR (""ProdNb"" = :Original_ProdNb)) AND ((:IsNull_D"& _
                "osNb = 1 AND ""DosNb"" IS NULL) OR (""DosNb"" = :Original_DosNb)) AND ((:IsNull_Be"& _
                "schreibung = 1 AND ""Beschreibung"" IS NULL) OR (""Beschreibung"" = :Original_Besc"& _
                "hreibung)) AND ((:IsNull_Datum = 1 AND ""Datum"" IS NULL) OR (""Datum"" = :Origina"& _
                "l_Datum)) AND ((:IsNull_Zeit = 1 AND ""Zeit"" IS NULL) OR (""Zeit"" = :Original_Ze"& _
                "it)) AND ((:IsNull_Version = 1 AND ""Version"" IS NULL) OR (""Version"" = :Origina"& _
                "l_Version)) AND ((:IsNull_Zuckerausgabe = 1 AND ""Zuckerausgabe"" IS NULL) OR (""Z"& _
                "uckerausgabe"" = :Original_Zuckerausgabe)) AND ((:IsNull_Bechergroesse = 1 AND """& _
                "Bechergroesse"" IS NULL) OR (""Bechergroesse"" = :Original_Bechergroesse)) AND (("& _
                ":IsNull_Mixer = 1 AND ""Mixer"" IS NULL) OR (""Mixer"" = :Original_Mixer)) AND ((:"& _
                "IsNull_Locked = 1 AND ""Locked"" IS NULL) OR (""Locked"" = :Original_Locked)) AND "& _
                "((:IsNull_ProdSeqRowCount = 1 AND ""ProdSeqRowCount"" IS NULL) OR (""ProdSeqRowCo"& _
                "unt"" = :Original_ProdSeqRowCount)) AND ((:IsNull_ProdSeqStartKey = 1 AND ""ProdS"& _
                "eqStartKey"" IS NULL) OR (""ProdSeqStartKey"" = :Original_ProdSeqStartKey)) AND (("& _
                ":IsNull_Zutat1 = 1 AND ""Zutat1"" IS NULL) OR (""Zutat1"" = :Original_Zutat1)) AND"& _
                " ((:IsNull_Zutat2 = 1 AND ""Zutat2"" IS NULL) OR (""Zutat2"" = :Original_Zutat2)) "& _
                "AND ((:IsNull_Zutat3 = 1 AND ""Zutat3"" IS NULL) OR (""Zutat3"" = :Original_Zutat3"& _
                ")) AND ((:IsNull_Zutat4 = 1 AND ""Zutat4"" IS NULL) OR (""Zutat4"" = :Original_Zut"& _
                "at4)) AND ((:IsNull_DosTyp = 1 AND ""DosTyp"" IS NULL) OR (""DosTyp"" = :Original_"& _
                "DosTyp)))"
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
            param.ParameterName = "IsNull_ProdNb"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "ProdNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_ProdNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "ProdNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_DosNb"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "DosNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_DosNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "DosNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Beschreibung"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "Beschreibung"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Beschreibung"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Beschreibung"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Datum"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "Datum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Datum"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Datum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Zeit"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "Zeit"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Zeit"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Zeit"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Version"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "Version"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Version"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Version"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Zuckerausgabe"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "Zuckerausgabe"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Zuckerausgabe"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "Zuckerausgabe"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Bechergroesse"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "Bechergroesse"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Bechergroesse"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "Bechergroesse"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Mixer"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "Mixer"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Mixer"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "Mixer"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Locked"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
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
            param.ParameterName = "IsNull_ProdSeqRowCount"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "ProdSeqRowCount"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_ProdSeqRowCount"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "ProdSeqRowCount"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_ProdSeqStartKey"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "ProdSeqStartKey"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_ProdSeqStartKey"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "ProdSeqStartKey"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Zutat1"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "Zutat1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Zutat1"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "Zutat1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Zutat2"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "Zutat2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Zutat2"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "Zutat2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Zutat3"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "Zutat3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Zutat3"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "Zutat3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Zutat4"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "Zutat4"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Zutat4"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "Zutat4"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_DosTyp"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "DosTyp"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_DosTyp"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "DosTyp"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO ""main"".""T_Dosage"" (""Key"", ""ProdNb"", ""DosNb"", ""Beschreibung"", ""Datum""," & _
                " ""Zeit"", ""Version"", ""Zuckerausgabe"", ""Bechergroesse"", ""Mixer"", ""Locked"", ""ProdS"& _
                "eqRowCount"", ""ProdSeqStartKey"", ""Zutat1"", ""Zutat2"", ""Zutat3"", ""Zutat4"", ""DosTy"& _
                "p"") VALUES (:Key, :ProdNb, :DosNb, :Beschreibung, :Datum, :Zeit, :Version, :Zucke"& _
                "rausgabe, :Bechergroesse, :Mixer, :Locked, :ProdSeqRowCount, :ProdSeqStartKey, :Z"& _
                "utat1, :Zutat2, :Zutat3, :Zutat4, :DosTyp)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "Key"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ProdNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "ProdNb"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "DosNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "DosNb"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Beschreibung"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Beschreibung"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Datum"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Datum"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zeit"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Zeit"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Version"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Version"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zuckerausgabe"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "Zuckerausgabe"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Bechergroesse"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "Bechergroesse"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Mixer"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "Mixer"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Locked"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "Locked"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ProdSeqRowCount"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "ProdSeqRowCount"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ProdSeqStartKey"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "ProdSeqStartKey"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zutat1"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "Zutat1"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zutat2"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "Zutat2"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zutat3"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "Zutat3"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zutat4"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "Zutat4"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "DosTyp"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "DosTyp"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE ""main"".""T_Dosage"" SET ""Key"" = :Key, ""ProdNb"" = :ProdNb, ""DosNb"" = :DosNb, """& _
                "Beschreibung"" = :Beschreibung, ""Datum"" = :Datum, ""Zeit"" = :Zeit, ""Version"" = :V"& _
                "ersion, ""Zuckerausgabe"" = :Zuckerausgabe, ""Bechergroesse"" = :Bechergroesse, ""Mi"& _
                "xer"" = :Mixer, ""Locked"" = :Locked, ""ProdSeqRowCount"" = :ProdSeqRowCount, ""ProdS"& _
                "eqStartKey"" = :ProdSeqStartKey, ""Zutat1"" = :Zutat1, ""Zutat2"" = :Zutat2, ""Zutat"& _
                "3"" = :Zutat3, ""Zutat4"" = :Zutat4, ""DosTyp"" = :DosTyp WHERE ((""Key"" = :Origina"& _
                "l_Key) AND ((:IsNull_ProdNb = 1 AND ""ProdNb"" IS NULL) OR (""ProdNb"" = :Original_"& _
                "ProdNb)) AND ((:IsNull_DosNb = 1 AND ""DosNb"" IS NULL) OR (""DosNb"" = :Original_D"& _
                "osNb)) AND ((:IsNull_Beschreibung = 1 AND ""Beschreibung"" IS NULL) OR (""Beschrei"& _
                "bung"" = :Original_Beschreibung)) AND ((:IsNull_Datum = 1 AND ""Datum"" IS NULL) O"& _
                "R (""Datum"" = :Original_Datum)) AND ((:IsNull_Zeit = 1 AND ""Zeit"" IS NULL) OR ("""& _
                "Zeit"" = :Original_Zeit)) AND ((:IsNull_Version = 1 AND ""Version"" IS NULL) OR (""V"& _
                "ersion"" = :Original_Version)) AND ((:IsNull_Zuckerausgabe = 1 AND ""Zuckerausgab"& _
                "e"" IS NULL) OR (""Zuckerausgabe"" = :Original_Zuckerausgabe)) AND ((:IsNull_Becher"& _
                "groesse = 1 AND ""Bechergroesse"" IS NULL) OR (""Bechergroesse"" = :Original_Becher"& _
                "groesse)) AND ((:IsNull_Mixer = 1 AND ""Mixer"" IS NULL) OR (""Mixer"" = :Original_"& _
                "Mixer)) AND ((:IsNull_Locked = 1 AND ""Locked"" IS NULL) OR (""Locked"" = :Original"& _
                "_Locked)) AND ((:IsNull_ProdSeqRowCount = 1 AND ""ProdSeqRowCount"" IS NULL) OR ("& _
                """ProdSeqRowCount"" = :Original_ProdSeqRowCount)) AND ((:IsNull_ProdSeqStartKey = "& _
                "1 AND ""ProdSeqStartKey"" IS NULL) OR (""ProdSeqStartKey"" = :Original_ProdSeqStar"& _
                "tKey)) AND ((:IsNull_Zutat1 = 1 AND ""Zutat1"" IS NULL) OR (""Zutat1"" = :Original_"& _
                "Zutat1)) AND ((:IsNull_Zutat2 = 1 AND ""Zutat2"" IS NULL) OR (""Zutat2"" = :Origina"& _
                "l_Zutat2)) AND ((:IsNull_Zutat3 = 1 AND ""Zutat3"" IS NULL) OR (""Zutat3"" = :Origi"& _
                "nal_Zutat3)) AND ((:IsNull_Zutat4 = 1 AND ""Zutat4"" IS NULL) OR (""Zutat4"" = :Ori"& _
                "ginal_Zutat4)) AND ((:IsNull_DosTyp = 1 AND ""DosTyp"" IS NULL) OR (""DosTyp"" = :O"& _
                "riginal_DosTyp)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "Key"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ProdNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "ProdNb"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "DosNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "DosNb"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Beschreibung"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Beschreibung"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Datum"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Datum"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zeit"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Zeit"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Version"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Version"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zuckerausgabe"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "Zuckerausgabe"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Bechergroesse"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "Bechergroesse"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Mixer"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "Mixer"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Locked"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Boolean
            param.IsNullable = true
            param.SourceColumn = "Locked"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ProdSeqRowCount"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "ProdSeqRowCount"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ProdSeqStartKey"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "ProdSeqStartKey"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zutat1"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "Zutat1"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zutat2"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "Zutat2"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zutat3"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "Zutat3"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zutat4"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "Zutat4"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "DosTyp"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "DosTyp"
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
            param.ParameterName = "IsNull_ProdNb"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "ProdNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_ProdNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "ProdNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_DosNb"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "DosNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_DosNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "DosNb"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Beschreibung"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "Beschreibung"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Beschreibung"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Beschreibung"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Datum"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "Datum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Datum"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Datum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Zeit"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "Zeit"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Zeit"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Zeit"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Version"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "Version"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Version"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "Version"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Zuckerausgabe"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "Zuckerausgabe"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Zuckerausgabe"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "Zuckerausgabe"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Bechergroesse"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "Bechergroesse"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Bechergroesse"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "Bechergroesse"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Mixer"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "Mixer"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Mixer"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "Mixer"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Locked"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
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
            param.ParameterName = "IsNull_ProdSeqRowCount"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "ProdSeqRowCount"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_ProdSeqRowCount"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "ProdSeqRowCount"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_ProdSeqStartKey"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "ProdSeqStartKey"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_ProdSeqStartKey"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "ProdSeqStartKey"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Zutat1"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "Zutat1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Zutat1"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "Zutat1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Zutat2"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "Zutat2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Zutat2"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "Zutat2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Zutat3"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "Zutat3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Zutat3"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "Zutat3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_Zutat4"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "Zutat4"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_Zutat4"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "Zutat4"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_DosTyp"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.IsNullable = true
            param.SourceColumn = "DosTyp"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_DosTyp"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.IsNullable = true
            param.SourceColumn = "DosTyp"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Devart.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = My.MySettings.Default.Connection_Produkte_Archiv
        End Sub
        
    End Class
    
End Namespace
