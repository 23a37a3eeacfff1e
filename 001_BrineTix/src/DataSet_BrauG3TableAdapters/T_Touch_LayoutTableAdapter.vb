Imports Devart.Data.SQLite

Namespace DataSet_BrauG3TableAdapters

    ''' <summary>
    ''' Reads and writes the table T_Touch_Layout through a lazily built SQLiteDataAdapter plus 14
    ''' fixed queries. Connection, adapter and commands are created on first use and reused across
    ''' calls, so parameter values stay set between calls. Each method therefore sets every
    ''' parameter before it executes.
    ''' </summary>
    <Global.System.ComponentModel.DesignerCategory("code"), _
     Global.System.ComponentModel.ToolboxItem(True), _
     Global.System.ComponentModel.DataObject(True), _
     Global.System.ComponentModel.Designer("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
     Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter")> _
    Public Class T_Touch_LayoutTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' The single SQLiteDataAdapter behind Fill, the Get methods, Delete, Insert and all Update
        ''' overloads. It stays Nothing until the Adapter property calls InitAdapter, and no code in
        ''' this class replaces it afterwards, so its insert, update and delete commands and their
        ''' parameter objects last as long as the component. Its SelectCommand is not set when it is
        ''' built. Each query method points it at one of the CommandCollection entries just before
        ''' filling.
        ''' </summary>
        Private WithEvents _adapter As SQLiteDataAdapter

        ''' <summary>
        ''' The one connection that every command of this class points at. It remains Nothing until
        ''' the Connection setter assigns one or the getter creates one through InitConnection. The
        ''' methods below open it only for the length of one call when they find it closed. Between
        ''' calls it is therefore closed, unless the caller opened it.
        ''' </summary>
        Private _connection As SQLiteConnection

        ''' <summary>
        ''' Kept only so the Transaction getter can return it. The commands receive the transaction
        ''' through the setter. Nothing in this class begins, commits or rolls back a transaction,
        ''' so that is left to the caller.
        ''' </summary>
        Private _transaction As Global.System.Data.Common.DbTransaction

        ''' <summary>
        ''' The 14 prepared query commands, built together by InitCommandCollection. Index 0 serves
        ''' Fill and GetData, 1 serves GetCountOfRowsBySiteNb, 2 GetDataOrderBySiteNb, 3
        ''' GetRowBySiteNbAndPlaceNb and 4 GetRowsBySiteNb. Indices 5 to 13 serve the single-purpose
        ''' update methods in the order they appear below, from UpdateBildBySiteNbAndPlaceNb to
        ''' UpdateTextsBySiteNbAndPlaceNb.
        ''' </summary>
        Private _commandCollection() As SQLiteCommand

        ''' <summary>
        ''' Only Fill(dataTable) reads this flag, right before the adapter loads rows. It has no
        ''' effect on the Get methods, Update, Delete or Insert.
        ''' </summary>
        Private _clearBeforeFill As Boolean

        ''' <summary>
        ''' The constructor creates no SQLite object. Connection, adapter and commands appear on
        ''' first use. A connection assigned through the Connection property right after
        ''' construction is therefore the one every command receives when it is built, and no
        ''' command is ever pointed at a connection from settings first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode(), _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Public Sub New()
            MyBase.New()
            ' Fill clears the target table by default, so repeated fills do not pile up rows.
            Me.ClearBeforeFill = True
        End Sub

        ''' <summary>
        ''' Protected Friend, so subclasses and code in the same assembly can use the adapter
        ''' directly. The methods of this class read this property rather than the field, so the
        ''' lazy build has happened before any adapter command is touched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode(), _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Protected Friend ReadOnly Property Adapter() As SQLiteDataAdapter
            Get
                ' The adapter and its insert, update and delete commands are built only on first
                ' access. Those commands use the connection current at that moment.
                If (Me._adapter Is Nothing) Then
                    ' InitAdapter reads the Connection property once for each of its three
                    ' commands, so this first access can also create the connection from
                    ' application settings.
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        ''' <summary>
        ''' Friend, so only code in this assembly can swap the connection, for example to let
        ''' several table adapters work on one connection that the caller opened. The getter never
        ''' returns Nothing, because it builds a connection when the field is empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode(), _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Friend Property Connection() As SQLiteConnection
            Get
                ' With no connection assigned, a new one is built from the application settings.
                ' It is not opened here; each call opens and closes it as needed.
                If (Me._connection Is Nothing) Then
                    ' InitConnection leaves the new connection closed. The first method that needs
                    ' it opens it, and the adapter opens it by itself during Fill and Update.
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(ByVal value As SQLiteConnection)
                ' The field is assigned before Adapter and CommandCollection are touched. If
                ' either of them is still being built on first access, its commands then read
                ' Me.Connection and already get the new value. The loops below then set it once
                ' more on commands that existed before.
                Me._connection = value
                ' Adapter.SelectCommand needs no separate step here, because every query method
                ' assigns it from CommandCollection, and the loop below re-points all of those
                ' entries.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Reading CommandCollection builds the 14 commands if they do not exist yet. After
                ' this setter has run, every command carries the new connection, whether it has
                ' been used or not.
                For i As Integer = 0 To Me.CommandCollection.Length - 1
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        Me.CommandCollection(i).Connection = value
                    End If
                Next
            End Set
        End Property

        ''' <summary>
        ''' Friend, like Connection. The getter returns only what was last assigned through this
        ''' setter and does not read the Transaction of any command.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode(), _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Friend Property Transaction() As Global.System.Data.Common.DbTransaction
            Get
                ' Returns Nothing until a transaction has been assigned, because the setter below
                ' is the only code that writes the field.
                Return Me._transaction
            End Get
            Set(ByVal value As Global.System.Data.Common.DbTransaction)
                ' Applies the transaction to all 14 query commands and to the adapter's insert,
                ' update and delete commands. The select command used by Fill is one of the query
                ' commands, so it is covered too. The transaction is expected to belong to the
                ' same connection these commands use, and setting it here does not change that
                ' connection.
                Me._transaction = value
                ' Reading CommandCollection here builds the commands first if needed, and the
                ' lines below read Adapter, which builds the adapter. After this setter runs, no
                ' command of this class exists without the new transaction. InitAdapter and
                ' InitCommandCollection never assign a transaction themselves, so commands built
                ' any other way would start with none.
                For i As Integer = 0 To Me.CommandCollection.Length - 1
                    ' No null check is needed here, because InitCommandCollection fills every slot
                    ' from 0 to 13.
                    CType(Me.CommandCollection(i), Global.System.Data.Common.DbCommand).Transaction = Me._transaction
                Next
                ' Adapter is never Nothing here, because reading it builds the adapter on first
                ' use.
                If ((Not (Me.Adapter) Is Nothing) AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    ' The cast to DbCommand lets a DbTransaction be assigned through the
                    ' base-class Transaction property, which is typed DbTransaction. Assigning
                    ' Nothing to this property clears the transaction from all 17 commands in the
                    ' same way, 14 queries plus the adapter's delete, insert and update commands.
                    CType(Me.Adapter.DeleteCommand, Global.System.Data.Common.DbCommand).Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing) AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    CType(Me.Adapter.InsertCommand, Global.System.Data.Common.DbCommand).Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing) AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    CType(Me.Adapter.UpdateCommand, Global.System.Data.Common.DbCommand).Transaction = Me._transaction
                End If
            End Set
        End Property

        ''' <summary>
        ''' Protected, so a subclass can read or adjust the prepared commands. The methods write
        ''' parameters by position. Changing the SQL or the parameter order of one entry therefore
        ''' changes the behaviour of the method bound to that index without any error at build time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode(), _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Protected ReadOnly Property CommandCollection() As SQLiteCommand()
            Get
                ' Built on first access so that the commands pick up a connection assigned earlier
                ' through the Connection property.
                If (Me._commandCollection Is Nothing) Then
                    ' InitCommandCollection fills all 14 slots before returning, so this getter
                    ' hands out a complete array.
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property

        ''' <summary>
        ''' A plain flag with no side effects. Changing it affects only later calls to
        ''' Fill(dataTable).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode(), _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        ''' <summary>
        ''' Builds the adapter, its table mapping and its delete, insert and update commands in one
        ''' pass. SourceColumn and SourceVersion on each parameter tell Adapter.Update which DataRow
        ''' value to bind. The Delete, Insert and scalar Update methods of this class ignore those
        ''' settings and write each Value by index instead. Both paths therefore share the same
        ''' parameter objects, and each path overwrites every value before running its command.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode(), _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Private Sub InitAdapter()
            ' The adapter is created without a SelectCommand. Fill and the Get methods assign one
            ' before each fill, so the adapter cannot fill until one of them has run.
            Me._adapter = New SQLiteDataAdapter()
            ' A single mapping is enough, because the four select commands of this class return
            ' the same twelve columns.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' "Table" is the name the adapter gives to the first result set, so every Fill lands
            ' in T_Touch_Layout. Column names map one to one; renaming a DataTable column requires
            ' changing its mapping here as well.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "T_Touch_Layout"
            ' Columns are mapped by name, not by position, so the order of columns in a SELECT
            ' does not decide which DataTable column receives a value.
            tableMapping.ColumnMappings.Add("Key", "Key")
            tableMapping.ColumnMappings.Add("SiteNb", "SiteNb")
            tableMapping.ColumnMappings.Add("PlaceNb", "PlaceNb")
            tableMapping.ColumnMappings.Add("Bildname", "Bildname")
            tableMapping.ColumnMappings.Add("PriceNb", "PriceNb")
            tableMapping.ColumnMappings.Add("NoCup", "NoCup")
            tableMapping.ColumnMappings.Add("Text_1", "Text_1")
            tableMapping.ColumnMappings.Add("Text_2", "Text_2")
            tableMapping.ColumnMappings.Add("Text_3", "Text_3")
            tableMapping.ColumnMappings.Add("Text_4", "Text_4")
            tableMapping.ColumnMappings.Add("Text_5", "Text_5")
            tableMapping.ColumnMappings.Add("Text_6", "Text_6")
            ' Registering the mapping on the adapter ties the source name Table and its twelve
            ' column names to T_Touch_Layout and its columns.
            Me._adapter.TableMappings.Add(tableMapping)
            ' The delete command has its own parameter list, separate from the update command's,
            ' even though both WHERE clauses are identical. A change to the check has to be made
            ' in both SQL texts and both parameter lists.
            Me._adapter.DeleteCommand = New SQLiteCommand()
            ' Reading Me.Connection here may create the default connection from settings if none
            ' was assigned.
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' Deletes by Key only while SiteNb, PlaceNb, Bildname, PriceNb and NoCup still hold
            ' the values read earlier. If any of them changed in the meantime, no row matches and
            ' the delete affects 0 rows. Text_1 to Text_6 are not compared, so a change to the
            ' texts alone does not block the delete. Each nullable column is checked with a pair
            ' of parameters, because "x = NULL" is never true in SQL. An original NULL sends
            ' IsNull_x = 1 and matches only a NULL column. For example, original PriceNb 7 sends
            ' IsNull_PriceNb = 0 and requires PriceNb = 7.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM ""main"".""T_Touch_Layout"" WHERE ((""Key"" = :Original_Key) AND ((:IsNull_SiteNb = 1 AND ""SiteNb"" IS NULL) OR (""SiteNb"" = :Original_SiteNb)) AND ((:IsNull_PlaceNb = 1 AND ""PlaceNb"" IS NULL) OR (""PlaceNb"" = :Original_PlaceNb)) AND ((:IsNull_Bildname = 1 AND ""Bildname"" IS NULL) OR (""Bildname"" = :Original_Bildname)) AND ((:IsNull_PriceNb = 1 AND ""PriceNb"" IS NULL) OR (""PriceNb"" = :Original_PriceNb)) AND ((:IsNull_NoCup = 1 AND ""NoCup"" IS NULL) OR (""NoCup"" = :Original_NoCup)))"
            ' Each :name marker appears in the text in the same order as the parameters added
            ' below. The binding therefore holds whether the provider matches parameters by name
            ' or by position. The same order is kept in the insert command, the update command and
            ' all 14 query commands.
            Me._adapter.DeleteCommand.CommandType = CommandType.Text
            ' Delete() sets these by position: 0 Original_Key, 1/2 SiteNb, 3/4 PlaceNb, 5/6
            ' Bildname, 7/8 PriceNb, 9/10 NoCup, each pair as IsNull flag then original value. The
            ' order of Add calls must stay in step with those indices.
            Dim param As SQLiteParameter = New SQLiteParameter()
            ' Original_Key carries the Key the row had when it was read. DbType and SQLiteType are
            ' both Int64, matching the Long that Delete takes.
            param.ParameterName = "Original_Key"
            param.DbType = DbType.Int64
            param.SQLiteType = SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "Key"
            ' Deletes need the Original version. Once a DataRow is marked Deleted, its Current
            ' values can no longer be read, so Adapter.Update has to find the database row with
            ' the values the row was loaded with.
            param.SourceVersion = DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            ' The flag parameters are Int32 and hold only 0 or 1, which the SQL compares with the
            ' literal 1. The value parameters next to them are Int64.
            param.ParameterName = "IsNull_SiteNb"
            param.DbType = DbType.Int32
            param.SQLiteType = SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "SiteNb"
            param.SourceVersion = DataRowVersion.Original
            ' With SourceColumnNullMapping the adapter puts 1 here when the original SiteNb is
            ' DBNull and 0 otherwise, never the value itself. The flag and the Original_SiteNb
            ' parameter after it must both read the Original version of the row.
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            ' Original_SiteNb binds the loaded SiteNb itself. When that value was DBNull, the
            ' equality in the WHERE clause is unknown rather than true, so only the IS NULL branch
            ' that the flag enables can match.
            param.ParameterName = "Original_SiteNb"
            param.DbType = DbType.Int64
            param.SQLiteType = SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "SiteNb"
            param.SourceVersion = DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            ' The PlaceNb pair repeats the SiteNb pattern: a null-mapped flag followed by the
            ' Int64 original value, both read from the Original version.
            param = New SQLiteParameter()
            param.ParameterName = "IsNull_PlaceNb"
            param.DbType = DbType.Int32
            param.SQLiteType = SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "PlaceNb"
            param.SourceVersion = DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "Original_PlaceNb"
            param.DbType = DbType.Int64
            param.SQLiteType = SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "PlaceNb"
            param.SourceVersion = DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            ' The Bildname flag is an Int32 like the other flags. Only the value parameter after
            ' it is bound as text.
            param.ParameterName = "IsNull_Bildname"
            param.DbType = DbType.Int32
            param.SQLiteType = SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "Bildname"
            param.SourceVersion = DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "Original_Bildname"
            ' Bound as SQLite text; no DbType is set for Bildname.
            param.SQLiteType = SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "Bildname"
            param.SourceVersion = DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            ' The PriceNb pair follows the same flag-then-value order as the pairs before it.
            param.ParameterName = "IsNull_PriceNb"
            param.DbType = DbType.Int32
            param.SQLiteType = SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "PriceNb"
            param.SourceVersion = DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "Original_PriceNb"
            param.DbType = DbType.Int64
            param.SQLiteType = SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "PriceNb"
            param.SourceVersion = DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            ' The NoCup pair is the last of the five compared columns. Original_NoCup below is the
            ' final delete parameter, at position 10, which makes eleven in all.
            param.ParameterName = "IsNull_NoCup"
            param.DbType = DbType.Int32
            param.SQLiteType = SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "NoCup"
            param.SourceVersion = DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "Original_NoCup"
            param.DbType = DbType.Int64
            param.SQLiteType = SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "NoCup"
            param.SourceVersion = DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            ' Inserts all twelve columns, including Key, so a row's Key comes from the DataTable
            ' or from the caller.
            Me._adapter.InsertCommand = New SQLiteCommand()
            ' The insert command also gets the connection at build time. The Connection setter
            ' re-points it if the connection is replaced later.
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO ""main"".""T_Touch_Layout"" (""Key"", ""SiteNb"", ""PlaceNb"", ""Bildname"", ""PriceNb"", ""NoCup"", ""Text_1"", ""Text_2"", ""Text_3"", ""Text_4"", ""Text_5"", ""Text_6"") VALUES (:Key, :SiteNb, :PlaceNb, :Bildname, :PriceNb, :NoCup, :Text_1, :Text_2, :Text_3, :Text_4, :Text_5, :Text_6)"
            ' Rows added through Adapter.Update and calls to Insert run this one statement. What
            ' happens when the Key is already present is decided by the table's own constraints,
            ' not by this class.
            Me._adapter.InsertCommand.CommandType = CommandType.Text
            ' Insert() sets these by position 0 to 11, in the column order of the INSERT
            ' statement. Key is supplied by the caller and is not generated here.
            param = New SQLiteParameter()
            ' Key is bound as Int64 like the other integer columns. IsNullable is set, but Insert
            ' itself always passes a Long for it.
            param.ParameterName = "Key"
            param.DbType = DbType.Int64
            param.SQLiteType = SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "Key"
            ' The insert parameters set no SourceVersion, so Adapter.Update binds the Current
            ' values, which is the only version an Added row has.
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "SiteNb"
            param.DbType = DbType.Int64
            param.SQLiteType = SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "SiteNb"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "PlaceNb"
            param.DbType = DbType.Int64
            param.SQLiteType = SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "PlaceNb"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "Bildname"
            ' Bildname is bound with SQLiteType.Text only, the same way as on the update and
            ' delete commands.
            param.SQLiteType = SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "Bildname"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "PriceNb"
            param.DbType = DbType.Int64
            param.SQLiteType = SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "PriceNb"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "NoCup"
            param.DbType = DbType.Int64
            param.SQLiteType = SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "NoCup"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "Text_1"
            ' The text lines are stored as BLOBs taken from Byte arrays. How text is encoded into
            ' those bytes is decided by the caller, and readers must use the same encoding.
            param.DbType = DbType.Binary
            ' The text columns take no part in the optimistic checks of the delete and update
            ' commands, so no Original version of them is ever bound.
            param.SQLiteType = SQLiteType.Blob
            param.IsNullable = True
            param.SourceColumn = "Text_1"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "Text_2"
            param.DbType = DbType.Binary
            param.SQLiteType = SQLiteType.Blob
            param.IsNullable = True
            param.SourceColumn = "Text_2"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "Text_3"
            param.DbType = DbType.Binary
            param.SQLiteType = SQLiteType.Blob
            param.IsNullable = True
            param.SourceColumn = "Text_3"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "Text_4"
            param.DbType = DbType.Binary
            param.SQLiteType = SQLiteType.Blob
            param.IsNullable = True
            param.SourceColumn = "Text_4"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "Text_5"
            param.DbType = DbType.Binary
            param.SQLiteType = SQLiteType.Blob
            param.IsNullable = True
            param.SourceColumn = "Text_5"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "Text_6"
            param.DbType = DbType.Binary
            param.SQLiteType = SQLiteType.Blob
            param.IsNullable = True
            param.SourceColumn = "Text_6"
            Me._adapter.InsertCommand.Parameters.Add(param)
            ' Writes all twelve columns, including the BLOB texts, even when only one of them
            ' changed.
            Me._adapter.UpdateCommand = New SQLiteCommand()
            ' The update command is the third and last command built here. The Connection and
            ' Transaction setters reach it through Adapter.UpdateCommand.
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' Uses the same optimistic check as the delete. When this runs through Adapter.Update
            ' and zero rows match, the DataAdapter raises DBConcurrencyException instead of
            ' silently skipping the row. SET also writes Key, so a row can get a new Key here
            ' while the WHERE clause still finds it by Original_Key.
            Me._adapter.UpdateCommand.CommandText = "UPDATE ""main"".""T_Touch_Layout"" SET ""Key"" = :Key, ""SiteNb"" = :SiteNb, ""PlaceNb"" = :PlaceNb, ""Bildname"" = :Bildname, ""PriceNb"" = :PriceNb, ""NoCup"" = :NoCup, ""Text_1"" = :Text_1, ""Text_2"" = :Text_2, ""Text_3"" = :Text_3, ""Text_4"" = :Text_4, ""Text_5"" = :Text_5, ""Text_6"" = :Text_6 WHERE ((""Key"" = :Original_Key) AND ((:IsNull_SiteNb = 1 AND ""SiteNb"" IS NULL) OR (""SiteNb"" = :Original_SiteNb)) AND ((:IsNull_PlaceNb = 1 AND ""PlaceNb"" IS NULL) OR (""PlaceNb"" = :Original_PlaceNb)) AND ((:IsNull_Bildname = 1 AND ""Bildname"" IS NULL) OR (""Bildname"" = :Original_Bildname)) AND ((:IsNull_PriceNb = 1 AND ""PriceNb"" IS NULL) OR (""PriceNb"" = :Original_PriceNb)) AND ((:IsNull_NoCup = 1 AND ""NoCup"" IS NULL) OR (""NoCup"" = :Original_NoCup)))"
            ' Through Adapter.Update this statement runs once per Modified row. Through the scalar
            ' Update overloads it runs once per call, with the values the caller passed.
            Me._adapter.UpdateCommand.CommandType = CommandType.Text
            ' The Update methods below set these parameters by position. 0 to 11 are the new
            ' values in column order, from Key to Text_6. 12 is Original_Key. Then come the pairs
            ' 13/14 SiteNb, 15/16 PlaceNb, 17/18 Bildname, 19/20 PriceNb and 21/22 NoCup, each as
            ' IsNull flag then original value. Adding or reordering a parameter shifts every index
            ' after it.
            param = New SQLiteParameter()
            ' Positions 0 to 11 set no SourceVersion, so Adapter.Update binds the row's Current
            ' values, which are the values to be written.
            param.ParameterName = "Key"
            param.DbType = DbType.Int64
            param.SQLiteType = SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "Key"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "SiteNb"
            param.DbType = DbType.Int64
            param.SQLiteType = SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "SiteNb"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "PlaceNb"
            param.DbType = DbType.Int64
            param.SQLiteType = SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "PlaceNb"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            ' Bildname is bound again without a DbType, as SQLite text at position 3.
            param = New SQLiteParameter()
            param.ParameterName = "Bildname"
            param.SQLiteType = SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "Bildname"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "PriceNb"
            param.DbType = DbType.Int64
            param.SQLiteType = SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "PriceNb"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "NoCup"
            param.DbType = DbType.Int64
            param.SQLiteType = SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "NoCup"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            ' The texts take positions 6 to 11 and are bound as BLOBs from the row's byte arrays.
            param.ParameterName = "Text_1"
            param.DbType = DbType.Binary
            param.SQLiteType = SQLiteType.Blob
            param.IsNullable = True
            param.SourceColumn = "Text_1"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "Text_2"
            param.DbType = DbType.Binary
            param.SQLiteType = SQLiteType.Blob
            param.IsNullable = True
            param.SourceColumn = "Text_2"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "Text_3"
            param.DbType = DbType.Binary
            param.SQLiteType = SQLiteType.Blob
            param.IsNullable = True
            param.SourceColumn = "Text_3"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "Text_4"
            param.DbType = DbType.Binary
            param.SQLiteType = SQLiteType.Blob
            param.IsNullable = True
            param.SourceColumn = "Text_4"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "Text_5"
            param.DbType = DbType.Binary
            param.SQLiteType = SQLiteType.Blob
            param.IsNullable = True
            param.SourceColumn = "Text_5"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "Text_6"
            param.DbType = DbType.Binary
            param.SQLiteType = SQLiteType.Blob
            param.IsNullable = True
            param.SourceColumn = "Text_6"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            ' From here to the end, every parameter reads DataRowVersion.Original, the values the
            ' row had when it was loaded or at its last AcceptChanges.
            param = New SQLiteParameter()
            param.ParameterName = "Original_Key"
            param.DbType = DbType.Int64
            param.SQLiteType = SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "Key"
            param.SourceVersion = DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            ' This is the first of the five flag-and-value pairs. Its flag is null-mapped exactly
            ' as in the delete command.
            param.ParameterName = "IsNull_SiteNb"
            param.DbType = DbType.Int32
            param.SQLiteType = SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "SiteNb"
            param.SourceVersion = DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            ' Position 14. When the loaded SiteNb was DBNull, the flag at position 13 is 1 and
            ' this value plays no part in the match.
            param.ParameterName = "Original_SiteNb"
            param.DbType = DbType.Int64
            param.SQLiteType = SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "SiteNb"
            param.SourceVersion = DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "IsNull_PlaceNb"
            param.DbType = DbType.Int32
            param.SQLiteType = SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "PlaceNb"
            param.SourceVersion = DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "Original_PlaceNb"
            param.DbType = DbType.Int64
            param.SQLiteType = SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "PlaceNb"
            param.SourceVersion = DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "IsNull_Bildname"
            param.DbType = DbType.Int32
            param.SQLiteType = SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "Bildname"
            param.SourceVersion = DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            ' Position 18, bound as text like the delete command's Original_Bildname.
            param.ParameterName = "Original_Bildname"
            param.SQLiteType = SQLiteType.Text
            param.IsNullable = True
            param.SourceColumn = "Bildname"
            param.SourceVersion = DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "IsNull_PriceNb"
            param.DbType = DbType.Int32
            param.SQLiteType = SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "PriceNb"
            param.SourceVersion = DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            ' Position 20, paired with the flag at position 19.
            param = New SQLiteParameter()
            param.ParameterName = "Original_PriceNb"
            param.DbType = DbType.Int64
            param.SQLiteType = SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "PriceNb"
            param.SourceVersion = DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "IsNull_NoCup"
            param.DbType = DbType.Int32
            param.SQLiteType = SQLiteType.Int32
            param.IsNullable = True
            param.SourceColumn = "NoCup"
            param.SourceVersion = DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            ' Position 22 is the last parameter, so the list holds 23 entries. The Update overload
            ' with explicit arguments writes all 23.
            param = New SQLiteParameter()
            param.ParameterName = "Original_NoCup"
            param.DbType = DbType.Int64
            param.SQLiteType = SQLiteType.Int64
            param.IsNullable = True
            param.SourceColumn = "NoCup"
            param.SourceVersion = DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub

        ''' <summary>
        ''' Called only from the Connection getter, when no connection is set. It does not open the
        ''' connection. The database is first contacted when a query method, Fill or Update opens
        ''' it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode(), _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Private Sub InitConnection()
            ' A new connection starts closed; the ConnectionString is taken from settings only on
            ' this first creation.
            Me._connection = New SQLiteConnection()
            Me._connection.ConnectionString = My.MySettings.Default.Connection_BrauG3
        End Sub

        ''' <summary>
        ''' Gives each of the 14 commands its connection, its SQL text and an ordered parameter
        ''' list. No values are set here. Each method writes every value its command needs right
        ''' before running it, so nothing depends on a value left over from the build.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode(), _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Private Sub InitCommandCollection()
            ' An upper bound of 13 gives 14 commands, indices 0 to 13. Every query method picks
            ' its command by a fixed index, so inserting a command in the middle would point
            ' methods at the wrong SQL.
            Me._commandCollection = New SQLiteCommand(13) {}
            Me._commandCollection(0) = New SQLiteCommand()
            ' Each command takes the shared connection through the Connection getter, so building
            ' these commands can also create the connection from settings.
            Me._commandCollection(0).Connection = Me.Connection
            ' No ORDER BY is used, so the row order after Fill is not defined.
            Me._commandCollection(0).CommandText = "SELECT ""Key"", SiteNb, PlaceNb, Bildname, PriceNb, NoCup, Text_1, Text_2, Text_3, Text_4, Text_5, Text_6 FROM T_Touch_Layout"
            ' Command 0 takes no parameters and is shared by Fill and GetData.
            Me._commandCollection(0).CommandType = CommandType.Text
            Me._commandCollection(1) = New SQLiteCommand()
            Me._commandCollection(1).Connection = Me.Connection
            ' Counts the buttons of one page and backs GetCountOfRowsBySiteNb.
            Me._commandCollection(1).CommandText = "SELECT COUNT(*) FROM T_Touch_Layout WHERE ""SiteNb""=:SiteNb"
            Me._commandCollection(1).CommandType = CommandType.Text
            ' This is the only parameter of the count query. GetCountOfRowsBySiteNb writes it at
            ' index 0.
            Dim param As SQLiteParameter = New SQLiteParameter()
            param.ParameterName = "SiteNb"
            param.DbType = DbType.Int64
            param.SQLiteType = SQLiteType.Int64
            ' Size 8 is the width of a 64-bit integer. Text and BLOB parameters below use
            ' Integer.MaxValue, so no length limit is applied on the client.
            param.Size = 8
            param.IsNullable = True
            ' Command 1 is run by GetCountOfRowsBySiteNb through ExecuteScalar with a value that
            ' method sets itself, so this SourceColumn plays no part there.
            param.SourceColumn = "SiteNb"
            Me._commandCollection(1).Parameters.Add(param)
            ' Command 2 differs from command 0 only by its ORDER BY clause and takes no parameters
            ' either.
            Me._commandCollection(2) = New SQLiteCommand()
            Me._commandCollection(2).Connection = Me.Connection
            ' It returns the same twelve columns as command 0, so the same table mapping fills the
            ' typed table.
            Me._commandCollection(2).CommandText = "SELECT ""Key"", SiteNb, PlaceNb, Bildname, PriceNb, NoCup, Text_1, Text_2, Text_3, Text_4, Text_5, Text_6 FROM T_Touch_Layout ORDER BY SiteNb"
            Me._commandCollection(2).CommandType = CommandType.Text
            Me._commandCollection(3) = New SQLiteCommand()
            Me._commandCollection(3).Connection = Me.Connection
            ' Filters on page and place together. These two columns do not identify a row by
            ' themselves; Key does.
            Me._commandCollection(3).CommandText = "SELECT ""Key"", SiteNb, PlaceNb, Bildname, PriceNb, NoCup, Text_1, Text_2, Text_3, Text_4, Text_5, Text_6 FROM T_Touch_Layout WHERE (SiteNb = :SiteNb) AND (PlaceNb = :PlaceNb)"
            Me._commandCollection(3).CommandType = CommandType.Text
            ' Position 0 is SiteNb and position 1 is PlaceNb, matching the order of the markers in
            ' the WHERE clause and the indices that GetRowBySiteNbAndPlaceNb writes.
            param = New SQLiteParameter()
            param.ParameterName = "SiteNb"
            param.DbType = DbType.Int64
            param.SQLiteType = SQLiteType.Int64
            param.Size = 8
            param.IsNullable = True
            param.SourceColumn = "SiteNb"
            Me._commandCollection(3).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "PlaceNb"
            param.DbType = DbType.Int64
            param.SQLiteType = SQLiteType.Int64
            param.Size = 8
            param.IsNullable = True
            param.SourceColumn = "PlaceNb"
            Me._commandCollection(3).Parameters.Add(param)
            ' Command 4 is command 3 without the PlaceNb filter, with a single parameter at
            ' position 0.
            Me._commandCollection(4) = New SQLiteCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT ""Key"", SiteNb, PlaceNb, Bildname, PriceNb, NoCup, Text_1, Text_2, Text_3, Text_4, Text_5, Text_6 FROM T_Touch_Layout WHERE (SiteNb = :SiteNb)"
            Me._commandCollection(4).CommandType = CommandType.Text
            param = New SQLiteParameter()
            param.ParameterName = "SiteNb"
            param.DbType = DbType.Int64
            param.SQLiteType = SQLiteType.Int64
            param.Size = 8
            param.IsNullable = True
            param.SourceColumn = "SiteNb"
            Me._commandCollection(4).Parameters.Add(param)
            Me._commandCollection(5) = New SQLiteCommand()
            Me._commandCollection(5).Connection = Me.Connection
            ' Commands 5 to 13 are run directly by the methods below with values they set
            ' themselves, so SourceColumn and SourceVersion on their parameters are not used.
            Me._commandCollection(5).CommandText = "UPDATE T_Touch_Layout SET ""Bildname"" = :Bildname WHERE ""SiteNb""=:SiteNb AND ""PlaceNb""=:PlaceNb"
            Me._commandCollection(5).CommandType = CommandType.Text
            ' Command 5 takes Bildname at position 0 for SET, and SiteNb at 1 and PlaceNb at 2 for
            ' WHERE.
            param = New SQLiteParameter()
            param.ParameterName = "Bildname"
            param.SQLiteType = SQLiteType.Text
            param.Size = Integer.MaxValue
            param.IsNullable = True
            param.SourceColumn = "Bildname"
            Me._commandCollection(5).Parameters.Add(param)
            ' SiteNb and PlaceNb only select rows here. This command never changes them.
            param = New SQLiteParameter()
            param.ParameterName = "SiteNb"
            param.DbType = DbType.Int64
            param.SQLiteType = SQLiteType.Int64
            param.Size = 8
            param.IsNullable = True
            param.SourceColumn = "SiteNb"
            param.SourceVersion = DataRowVersion.Original
            Me._commandCollection(5).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "PlaceNb"
            param.DbType = DbType.Int64
            param.SQLiteType = SQLiteType.Int64
            param.Size = 8
            param.IsNullable = True
            param.SourceColumn = "PlaceNb"
            param.SourceVersion = DataRowVersion.Original
            Me._commandCollection(5).Parameters.Add(param)
            ' Command 6 takes SollKey at position 0 for SET and IstKey at position 1 for WHERE.
            Me._commandCollection(6) = New SQLiteCommand()
            Me._commandCollection(6).Connection = Me.Connection
            ' Changes Key itself. Any row matched by IstKey gets SollKey.
            Me._commandCollection(6).CommandText = "UPDATE T_Touch_Layout SET ""Key"" = :SollKey WHERE ""Key""=:IstKey"
            Me._commandCollection(6).CommandType = CommandType.Text
            ' No check is made for another row that already holds SollKey before the UPDATE runs.
            ' What happens then is decided by the table's constraints.
            param = New SQLiteParameter()
            param.ParameterName = "SollKey"
            param.DbType = DbType.Int64
            param.SQLiteType = SQLiteType.Int64
            param.Size = 8
            param.IsNullable = True
            param.SourceColumn = "Key"
            Me._commandCollection(6).Parameters.Add(param)
            ' IstKey selects the row by equality only, so a Key that is not present changes
            ' nothing.
            param = New SQLiteParameter()
            param.ParameterName = "IstKey"
            param.DbType = DbType.Int64
            param.SQLiteType = SQLiteType.Int64
            param.Size = 8
            param.IsNullable = True
            param.SourceColumn = "Key"
            param.SourceVersion = DataRowVersion.Original
            Me._commandCollection(6).Parameters.Add(param)
            ' Command 7 takes the PlaceNb to write at position 0 and the Key that selects the row
            ' at position 1.
            Me._commandCollection(7) = New SQLiteCommand()
            Me._commandCollection(7).Connection = Me.Connection
            ' Moves one row to another place, selected by Key.
            Me._commandCollection(7).CommandText = "UPDATE T_Touch_Layout SET ""PlaceNb""=:PlaceNb WHERE ""Key""=:Key"
            Me._commandCollection(7).CommandType = CommandType.Text
            ' PlaceNb is Int64 and nullable, so NULL can be written into the column through this
            ' command.
            param = New SQLiteParameter()
            param.ParameterName = "PlaceNb"
            param.DbType = DbType.Int64
            param.SQLiteType = SQLiteType.Int64
            param.Size = 8
            param.IsNullable = True
            param.SourceColumn = "PlaceNb"
            Me._commandCollection(7).Parameters.Add(param)
            ' Key is the only filter, so SiteNb is neither read nor changed by this command.
            param = New SQLiteParameter()
            param.ParameterName = "Key"
            param.DbType = DbType.Int64
            param.SQLiteType = SQLiteType.Int64
            param.Size = 8
            param.IsNullable = True
            param.SourceColumn = "Key"
            param.SourceVersion = DataRowVersion.Original
            Me._commandCollection(7).Parameters.Add(param)
            ' Command 8 takes the PriceNb to write at position 0 and the Key that selects the row
            ' at position 1.
            Me._commandCollection(8) = New SQLiteCommand()
            Me._commandCollection(8).Connection = Me.Connection
            ' Changes the price of one row, selected by Key.
            Me._commandCollection(8).CommandText = "UPDATE T_Touch_Layout SET ""PriceNb"" = :PriceNb WHERE ""Key""=:Key"
            Me._commandCollection(8).CommandType = CommandType.Text
            param = New SQLiteParameter()
            param.ParameterName = "PriceNb"
            param.DbType = DbType.Int64
            param.SQLiteType = SQLiteType.Int64
            param.Size = 8
            param.IsNullable = True
            param.SourceColumn = "PriceNb"
            Me._commandCollection(8).Parameters.Add(param)
            ' As in command 7, Key alone picks the row.
            param = New SQLiteParameter()
            param.ParameterName = "Key"
            param.DbType = DbType.Int64
            param.SQLiteType = SQLiteType.Int64
            param.Size = 8
            param.IsNullable = True
            param.SourceColumn = "Key"
            param.SourceVersion = DataRowVersion.Original
            Me._commandCollection(8).Parameters.Add(param)
            ' Command 9 takes PriceNb at position 0 to write, and SiteNb at 1 and PlaceNb at 2 to
            ' select.
            Me._commandCollection(9) = New SQLiteCommand()
            Me._commandCollection(9).Connection = Me.Connection
            ' Changes the price of the rows at one page and place.
            Me._commandCollection(9).CommandText = "UPDATE T_Touch_Layout SET ""PriceNb"" = :PriceNb WHERE ""SiteNb""=:SiteNb AND ""PlaceNb""=:PlaceNb"
            Me._commandCollection(9).CommandType = CommandType.Text
            ' Unlike command 8, this command selects by SiteNb and PlaceNb, so one call can reach
            ' more than one row.
            param = New SQLiteParameter()
            param.ParameterName = "PriceNb"
            param.DbType = DbType.Int64
            param.SQLiteType = SQLiteType.Int64
            param.Size = 8
            param.IsNullable = True
            param.SourceColumn = "PriceNb"
            Me._commandCollection(9).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "SiteNb"
            param.DbType = DbType.Int64
            param.SQLiteType = SQLiteType.Int64
            param.Size = 8
            param.IsNullable = True
            param.SourceColumn = "SiteNb"
            param.SourceVersion = DataRowVersion.Original
            Me._commandCollection(9).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "PlaceNb"
            param.DbType = DbType.Int64
            param.SQLiteType = SQLiteType.Int64
            param.Size = 8
            param.IsNullable = True
            param.SourceColumn = "PlaceNb"
            param.SourceVersion = DataRowVersion.Original
            Me._commandCollection(9).Parameters.Add(param)
            ' Command 10 takes Bildname at 0, PriceNb at 1, NoCup at 2 and Text_1 to Text_6 at 3
            ' to 8 for SET, then SiteNb at 9 and PlaceNb at 10 for WHERE.
            Me._commandCollection(10) = New SQLiteCommand()
            Me._commandCollection(10).Connection = Me.Connection
            ' Leaves Key, SiteNb and PlaceNb untouched and overwrites everything else.
            Me._commandCollection(10).CommandText = "UPDATE T_Touch_Layout SET ""Bildname"" = :Bildname, ""PriceNb"" = :PriceNb, ""NoCup"" = :NoCup, ""Text_1"" = :Text_1, ""Text_2"" = :Text_2, ""Text_3"" = :Text_3, ""Text_4"" = :Text_4, ""Text_5"" = :Text_5, ""Text_6"" = :Text_6 WHERE ""SiteNb""=:SiteNb AND ""PlaceNb""=:PlaceNb"
            Me._commandCollection(10).CommandType = CommandType.Text
            ' This is the first of nine SET parameters. Their order must match both the SET list
            ' and the indices written in UpdateRowBySiteNbAndPlaceNb.
            param = New SQLiteParameter()
            param.ParameterName = "Bildname"
            param.SQLiteType = SQLiteType.Text
            param.Size = Integer.MaxValue
            param.IsNullable = True
            param.SourceColumn = "Bildname"
            Me._commandCollection(10).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "PriceNb"
            param.DbType = DbType.Int64
            param.SQLiteType = SQLiteType.Int64
            param.Size = 8
            param.IsNullable = True
            param.SourceColumn = "PriceNb"
            Me._commandCollection(10).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "NoCup"
            param.DbType = DbType.Int64
            param.SQLiteType = SQLiteType.Int64
            param.Size = 8
            param.IsNullable = True
            param.SourceColumn = "NoCup"
            Me._commandCollection(10).Parameters.Add(param)
            ' The text parameters of this command carry Size Integer.MaxValue. The text parameters
            ' of the adapter's insert and update commands set no Size.
            param = New SQLiteParameter()
            param.ParameterName = "Text_1"
            param.DbType = DbType.Binary
            param.SQLiteType = SQLiteType.Blob
            param.Size = Integer.MaxValue
            param.IsNullable = True
            param.SourceColumn = "Text_1"
            Me._commandCollection(10).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "Text_2"
            param.DbType = DbType.Binary
            param.SQLiteType = SQLiteType.Blob
            param.Size = Integer.MaxValue
            param.IsNullable = True
            param.SourceColumn = "Text_2"
            Me._commandCollection(10).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "Text_3"
            param.DbType = DbType.Binary
            param.SQLiteType = SQLiteType.Blob
            param.Size = Integer.MaxValue
            param.IsNullable = True
            param.SourceColumn = "Text_3"
            Me._commandCollection(10).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "Text_4"
            param.DbType = DbType.Binary
            param.SQLiteType = SQLiteType.Blob
            param.Size = Integer.MaxValue
            param.IsNullable = True
            param.SourceColumn = "Text_4"
            Me._commandCollection(10).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "Text_5"
            param.DbType = DbType.Binary
            param.SQLiteType = SQLiteType.Blob
            param.Size = Integer.MaxValue
            param.IsNullable = True
            param.SourceColumn = "Text_5"
            Me._commandCollection(10).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "Text_6"
            param.DbType = DbType.Binary
            param.SQLiteType = SQLiteType.Blob
            param.Size = Integer.MaxValue
            param.IsNullable = True
            param.SourceColumn = "Text_6"
            Me._commandCollection(10).Parameters.Add(param)
            ' SiteNb at position 9 and PlaceNb at position 10 close the list and are used only in
            ' WHERE.
            param = New SQLiteParameter()
            param.ParameterName = "SiteNb"
            param.DbType = DbType.Int64
            param.SQLiteType = SQLiteType.Int64
            param.Size = 8
            param.IsNullable = True
            param.SourceColumn = "SiteNb"
            param.SourceVersion = DataRowVersion.Original
            Me._commandCollection(10).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "PlaceNb"
            param.DbType = DbType.Int64
            param.SQLiteType = SQLiteType.Int64
            param.Size = 8
            param.IsNullable = True
            param.SourceColumn = "PlaceNb"
            param.SourceVersion = DataRowVersion.Original
            Me._commandCollection(10).Parameters.Add(param)
            ' Command 11 uses the same SET list and positions 0 to 8 as command 10 and adds only
            ' SiteNb, at position 9.
            Me._commandCollection(11) = New SQLiteCommand()
            Me._commandCollection(11).Connection = Me.Connection
            ' Matches only on SiteNb, so every button of the page receives the same values.
            Me._commandCollection(11).CommandText = "UPDATE T_Touch_Layout SET Bildname=:Bildname, PriceNb=:PriceNb, NoCup=:NoCup, Text_1=:Text_1, Text_2=:Text_2, Text_3=:Text_3, Text_4=:Text_4, Text_5=:Text_5, Text_6=:Text_6 WHERE SiteNb=:SiteNb"
            Me._commandCollection(11).CommandType = CommandType.Text
            ' Column names in this statement are written without quotes, unlike command 10. Both
            ' forms name the same columns.
            param = New SQLiteParameter()
            param.ParameterName = "Bildname"
            param.SQLiteType = SQLiteType.Text
            param.Size = Integer.MaxValue
            param.IsNullable = True
            param.SourceColumn = "Bildname"
            Me._commandCollection(11).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "PriceNb"
            param.DbType = DbType.Int64
            param.SQLiteType = SQLiteType.Int64
            param.Size = 8
            param.IsNullable = True
            param.SourceColumn = "PriceNb"
            Me._commandCollection(11).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "NoCup"
            param.DbType = DbType.Int64
            param.SQLiteType = SQLiteType.Int64
            param.Size = 8
            param.IsNullable = True
            param.SourceColumn = "NoCup"
            Me._commandCollection(11).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "Text_1"
            param.DbType = DbType.Binary
            param.SQLiteType = SQLiteType.Blob
            param.Size = Integer.MaxValue
            param.IsNullable = True
            param.SourceColumn = "Text_1"
            Me._commandCollection(11).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "Text_2"
            param.DbType = DbType.Binary
            param.SQLiteType = SQLiteType.Blob
            param.Size = Integer.MaxValue
            param.IsNullable = True
            param.SourceColumn = "Text_2"
            Me._commandCollection(11).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "Text_3"
            param.DbType = DbType.Binary
            param.SQLiteType = SQLiteType.Blob
            param.Size = Integer.MaxValue
            param.IsNullable = True
            param.SourceColumn = "Text_3"
            Me._commandCollection(11).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "Text_4"
            param.DbType = DbType.Binary
            param.SQLiteType = SQLiteType.Blob
            param.Size = Integer.MaxValue
            param.IsNullable = True
            param.SourceColumn = "Text_4"
            Me._commandCollection(11).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "Text_5"
            param.DbType = DbType.Binary
            param.SQLiteType = SQLiteType.Blob
            param.Size = Integer.MaxValue
            param.IsNullable = True
            param.SourceColumn = "Text_5"
            Me._commandCollection(11).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "Text_6"
            param.DbType = DbType.Binary
            param.SQLiteType = SQLiteType.Blob
            param.Size = Integer.MaxValue
            param.IsNullable = True
            param.SourceColumn = "Text_6"
            Me._commandCollection(11).Parameters.Add(param)
            ' The single filter parameter sits at position 9. This command has no PlaceNb
            ' parameter.
            param = New SQLiteParameter()
            param.ParameterName = "SiteNb"
            param.DbType = DbType.Int64
            param.SQLiteType = SQLiteType.Int64
            param.Size = 8
            param.IsNullable = True
            param.SourceColumn = "SiteNb"
            param.SourceVersion = DataRowVersion.Original
            Me._commandCollection(11).Parameters.Add(param)
            ' Command 12 takes New at position 0 for SET and Old at position 1 for WHERE. Both
            ' hold SiteNb values.
            Me._commandCollection(12) = New SQLiteCommand()
            Me._commandCollection(12).Connection = Me.Connection
            ' Renumbers a whole page at once.
            Me._commandCollection(12).CommandText = "UPDATE T_Touch_Layout SET ""SiteNb"" =:New WHERE ""SiteNb""=:Old"
            Me._commandCollection(12).CommandType = CommandType.Text
            param = New SQLiteParameter()
            param.ParameterName = "New"
            param.DbType = DbType.Int64
            param.SQLiteType = SQLiteType.Int64
            param.Size = 8
            param.IsNullable = True
            param.SourceColumn = "SiteNb"
            Me._commandCollection(12).Parameters.Add(param)
            ' Old selects rows by equality, so all rows with that SiteNb move together in one
            ' statement.
            param = New SQLiteParameter()
            param.ParameterName = "Old"
            param.DbType = DbType.Int64
            param.SQLiteType = SQLiteType.Int64
            param.Size = 8
            param.IsNullable = True
            param.SourceColumn = "SiteNb"
            param.SourceVersion = DataRowVersion.Original
            Me._commandCollection(12).Parameters.Add(param)
            ' Command 13 takes Text_1 to Text_6 at positions 0 to 5 for SET, and SiteNb at 6 and
            ' PlaceNb at 7 for WHERE.
            Me._commandCollection(13) = New SQLiteCommand()
            Me._commandCollection(13).Connection = Me.Connection
            ' Replaces only the six text lines and keeps picture, price and NoCup.
            Me._commandCollection(13).CommandText = "UPDATE T_Touch_Layout SET ""Text_1"" = :Text_1, ""Text_2"" = :Text_2, ""Text_3"" = :Text_3, ""Text_4"" = :Text_4, ""Text_5"" = :Text_5, ""Text_6"" = :Text_6 WHERE ""SiteNb""=:SiteNb AND ""PlaceNb""=:PlaceNb"
            Me._commandCollection(13).CommandType = CommandType.Text
            param = New SQLiteParameter()
            param.ParameterName = "Text_1"
            param.DbType = DbType.Binary
            param.SQLiteType = SQLiteType.Blob
            param.Size = Integer.MaxValue
            param.IsNullable = True
            param.SourceColumn = "Text_1"
            Me._commandCollection(13).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "Text_2"
            param.DbType = DbType.Binary
            param.SQLiteType = SQLiteType.Blob
            param.Size = Integer.MaxValue
            param.IsNullable = True
            param.SourceColumn = "Text_2"
            Me._commandCollection(13).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "Text_3"
            param.DbType = DbType.Binary
            param.SQLiteType = SQLiteType.Blob
            param.Size = Integer.MaxValue
            param.IsNullable = True
            param.SourceColumn = "Text_3"
            Me._commandCollection(13).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "Text_4"
            param.DbType = DbType.Binary
            param.SQLiteType = SQLiteType.Blob
            param.Size = Integer.MaxValue
            param.IsNullable = True
            param.SourceColumn = "Text_4"
            Me._commandCollection(13).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "Text_5"
            param.DbType = DbType.Binary
            param.SQLiteType = SQLiteType.Blob
            param.Size = Integer.MaxValue
            param.IsNullable = True
            param.SourceColumn = "Text_5"
            Me._commandCollection(13).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "Text_6"
            param.DbType = DbType.Binary
            param.SQLiteType = SQLiteType.Blob
            param.Size = Integer.MaxValue
            param.IsNullable = True
            param.SourceColumn = "Text_6"
            Me._commandCollection(13).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "SiteNb"
            param.DbType = DbType.Int64
            param.SQLiteType = SQLiteType.Int64
            param.Size = 8
            param.IsNullable = True
            param.SourceColumn = "SiteNb"
            param.SourceVersion = DataRowVersion.Original
            Me._commandCollection(13).Parameters.Add(param)
            param = New SQLiteParameter()
            param.ParameterName = "PlaceNb"
            param.DbType = DbType.Int64
            param.SQLiteType = SQLiteType.Int64
            param.Size = 8
            param.IsNullable = True
            param.SourceColumn = "PlaceNb"
            param.SourceVersion = DataRowVersion.Original
            Me._commandCollection(13).Parameters.Add(param)
        End Sub

        ''' <summary>
        ''' Loads the whole table into the caller's typed table through command 0. When the
        ''' connection is closed, the adapter opens it itself and closes it again after filling. No
        ''' explicit Open is needed here, unlike in the methods below that run a command directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode(), _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethod(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
        Public Overridable Overloads Function Fill(ByVal dataTable As DataSet_BrauG3.T_Touch_LayoutDataTable) As Integer
            ' Every query method replaces Adapter.SelectCommand, so the adapter afterwards holds
            ' whichever query ran last.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' With ClearBeforeFill left at its default of True, the table keeps only the rows of
            ' this query. When set to False, loaded rows stay in the table. Incoming rows are
            ' added, or merged by primary key if the table defines one.
            If (Me.ClearBeforeFill = True) Then
                ' Clear discards the rows outright instead of marking them Deleted. Any unsaved
                ' additions, edits and deletions in the table are therefore lost and will not
                ' reach the database. A Nothing table fails on this call before any query runs.
                dataTable.Clear()
            End If
            ' Returns the number of rows the adapter added or refreshed, which is 0 for an empty
            ' table.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        ''' <summary>
        ''' DataObjectMethod marks this as the default Select method for data-bound controls.
        ''' Results of two calls are separate tables with separate row objects, so editing one
        ''' result does not affect another.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode(), _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethod(Global.System.ComponentModel.DataObjectMethodType.[Select], True)> _
        Public Overridable Overloads Function GetData() As DataSet_BrauG3.T_Touch_LayoutDataTable
            ' Always returns a new table and ignores ClearBeforeFill.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' The row count returned by Fill is dropped. Callers read it from Rows.Count of the
            ' returned table.
            Dim dataTable As DataSet_BrauG3.T_Touch_LayoutDataTable = New DataSet_BrauG3.T_Touch_LayoutDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        ''' <summary>
        ''' Returns the same columns as GetData, through command 2 and also in a new table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode(), _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethod(Global.System.ComponentModel.DataObjectMethodType.[Select], False)> _
        Public Overridable Overloads Function GetDataOrderBySiteNb() As DataSet_BrauG3.T_Touch_LayoutDataTable
            ' The order is by page only, so the order of buttons within one page is whatever
            ' SQLite returns.
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            ' Rows are added in the order SQLite returns them, so the table's Rows keep the SiteNb
            ' order of the query.
            Dim dataTable As DataSet_BrauG3.T_Touch_LayoutDataTable = New DataSet_BrauG3.T_Touch_LayoutDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        ''' <summary>
        ''' Filters on SiteNb and PlaceNb through command 3 and returns a new table. For example,
        ''' SiteNb 2 and PlaceNb 5 bind 2 and 5 and return the rows that have both values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode(), _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethod(Global.System.ComponentModel.DataObjectMethodType.[Select], False)> _
        Public Overridable Overloads Function GetRowBySiteNbAndPlaceNb(ByVal SiteNb As Global.System.Nullable(Of Long), ByVal PlaceNb As Global.System.Nullable(Of Long)) As DataSet_BrauG3.T_Touch_LayoutDataTable
            ' Query 3 filters on both columns with "=", so a null SiteNb or PlaceNb returns an
            ' empty table. Nothing enforces one row per page and place, so the table can hold more
            ' than one row.
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            ' Both branches write position 0, so a SiteNb left from an earlier call can never
            ' reach the query.
            If (SiteNb.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = SiteNb.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            ' PlaceNb is handled the same way at position 1.
            If (PlaceNb.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = PlaceNb.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            ' The adapter fills through the SelectCommand set above, which stays set to command 3
            ' after this call returns.
            Dim dataTable As DataSet_BrauG3.T_Touch_LayoutDataTable = New DataSet_BrauG3.T_Touch_LayoutDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        ''' <summary>
        ''' Returns every row with the given SiteNb through command 4, in a new table. Command 4 has
        ''' no ORDER BY, so the order of the rows is not defined.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode(), _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethod(Global.System.ComponentModel.DataObjectMethodType.[Select], False)> _
        Public Overridable Overloads Function GetRowsBySiteNb(ByVal SiteNb As Global.System.Nullable(Of Long)) As DataSet_BrauG3.T_Touch_LayoutDataTable
            ' A null SiteNb returns an empty table, not the rows that have no page.
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            ' Both branches overwrite position 0, so the SiteNb of a previous call is never
            ' reused.
            If (SiteNb.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = SiteNb.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DataSet_BrauG3.T_Touch_LayoutDataTable = New DataSet_BrauG3.T_Touch_LayoutDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        ''' <summary>
        ''' After each row is saved, the adapter calls AcceptChanges on it, so its Current values
        ''' become its Original values and the next save compares against them. When a row fails,
        ''' the adapter stops with an exception. Rows saved before it stay saved unless the caller
        ''' rolls back a transaction set through Transaction. When the connection is closed, the
        ''' adapter opens and closes it by itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode(), _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter")> _
        Public Overridable Overloads Function Update(ByVal dataTable As DataSet_BrauG3.T_Touch_LayoutDataTable) As Integer
            ' Sends each changed row to the command that matches its state: Added rows to
            ' InsertCommand, Modified rows to UpdateCommand, Deleted rows to DeleteCommand. The
            ' return value is the total number of rows affected.
            Return Me.Adapter.Update(dataTable)
        End Function

        ''' <summary>
        ''' Saves the T_Touch_Layout table of the typed DataSet with the same per-row rules as
        ''' Update(dataTable). Other tables in the DataSet are not touched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode(), _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter")> _
        Public Overridable Overloads Function Update(ByVal dataSet As DataSet_BrauG3) As Integer
            ' The name "T_Touch_Layout" must match the DataSetTable of the mapping built in
            ' InitAdapter, or the adapter finds no table to save.
            Return Me.Adapter.Update(dataSet, "T_Touch_Layout")
        End Function

        ''' <summary>
        ''' The adapter skips Unchanged rows, so passing a row that has no pending change sends
        ''' nothing and returns 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode(), _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter")> _
        Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' Wraps the single row in an array so that the same row-array update path is used.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        ''' <summary>
        ''' The commands read each row's values through their SourceColumn names, so the rows need
        ''' columns with those names. The rows are processed in array order with the same three
        ''' commands.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode(), _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter")> _
        Public Overridable Overloads Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function

        ''' <summary>
        ''' Deletes by explicit original values, without a DataRow. It writes into the same
        ''' DeleteCommand parameters that Adapter.Update fills from rows. Both paths overwrite all
        ''' eleven values before running, so values from one path do not carry over into the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode(), _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethod(Global.System.ComponentModel.DataObjectMethodType.Delete, True)> _
        Public Overridable Overloads Function Delete(ByVal Original_Key As Long, ByVal Original_SiteNb As Global.System.Nullable(Of Long), ByVal Original_PlaceNb As Global.System.Nullable(Of Long), ByVal Original_Bildname As String, ByVal Original_PriceNb As Global.System.Nullable(Of Long), ByVal Original_NoCup As Global.System.Nullable(Of Long)) As Integer
            ' Key is not nullable, so a delete always targets one Key. The returned count is 0
            ' when the row is gone or one of its compared columns changed.
            Me.Adapter.DeleteCommand.Parameters(0).Value = Original_Key
            ' For example, Original_SiteNb 3 writes flag 0 and value 3, so the SiteNb part of the
            ' WHERE clause reduces to SiteNb = 3.
            If (Original_SiteNb.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = 0
                Me.Adapter.DeleteCommand.Parameters(2).Value = Original_SiteNb.Value
            Else
                ' A missing original writes flag 1 and DBNull. The equality is then unknown, and
                ' only a row whose SiteNb is NULL satisfies the IS NULL branch.
                Me.Adapter.DeleteCommand.Parameters(1).Value = 1
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Original_PlaceNb.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = 0
                Me.Adapter.DeleteCommand.Parameters(4).Value = Original_PlaceNb.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = 1
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            ' Bildname is a String, so Nothing, not HasValue, marks a missing value. The null
            ' branch comes first here, the reverse of the branches above.
            If (Original_Bildname Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = 1
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = 0
                Me.Adapter.DeleteCommand.Parameters(6).Value = Original_Bildname
            End If
            ' PriceNb uses positions 7 and 8 and is handled like SiteNb.
            If (Original_PriceNb.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = 0
                Me.Adapter.DeleteCommand.Parameters(8).Value = Original_PriceNb.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = 1
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            ' NoCup at positions 9 and 10 is the last pair. After it, all eleven delete parameters
            ' hold values from this call.
            If (Original_NoCup.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = 0
                Me.Adapter.DeleteCommand.Parameters(10).Value = Original_NoCup.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = 1
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            ' The state is read before opening so that the Finally block can restore it.
            Dim previousConnectionState As ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' State is a flag set, so this tests the Open bit rather than comparing the whole
            ' value. The connection is opened only when that bit is missing.
            If ((Me.Adapter.DeleteCommand.Connection.State And ConnectionState.Open) <> ConnectionState.Open) Then
                ' Open runs before the Try. If it throws, the Finally below is never entered, so
                ' no close is attempted on a connection that failed to open.
                Me.Adapter.DeleteCommand.Connection.Open()
            End If
            Try
                ' ExecuteNonQuery returns the number of rows the statement deleted.
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery()
                Return returnValue
            Finally
                ' Closes only a connection that this call opened. A connection the caller opened
                ' beforehand, for example to run several calls in one transaction, stays open.
                If (previousConnectionState = ConnectionState.Closed) Then
                    ' An exception from ExecuteNonQuery still passes through this block, so a
                    ' connection that this call opened is closed before the exception reaches the
                    ' caller.
                    Me.Adapter.DeleteCommand.Connection.Close()
                End If
            End Try
        End Function

        ''' <summary>
        ''' Inserts one row from explicit values through the adapter's InsertCommand, the same
        ''' command Adapter.Update uses for Added rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode(), _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethod(Global.System.ComponentModel.DataObjectMethodType.Insert, True)> _
        Public Overridable Overloads Function Insert(ByVal Key As Long, ByVal SiteNb As Global.System.Nullable(Of Long), ByVal PlaceNb As Global.System.Nullable(Of Long), ByVal Bildname As String, ByVal PriceNb As Global.System.Nullable(Of Long), ByVal NoCup As Global.System.Nullable(Of Long), ByVal Text_1() As Byte, ByVal Text_2() As Byte, ByVal Text_3() As Byte, ByVal Text_4() As Byte, ByVal Text_5() As Byte, ByVal Text_6() As Byte) As Integer
            ' Returns the number of inserted rows, which is 1 on success. A null or Nothing
            ' argument stores NULL in that column.
            Me.Adapter.InsertCommand.Parameters(0).Value = Key
            ' Each nullable argument writes either its value or DBNull. For example, SiteNb 2
            ' binds 2, and a SiteNb without a value stores NULL.
            If (SiteNb.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = SiteNb.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (PlaceNb.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = PlaceNb.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            ' Strings and Byte arrays are reference types, so Nothing is the test for a missing
            ' value.
            If (Bildname Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Bildname
            End If
            If (PriceNb.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = PriceNb.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (NoCup.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = NoCup.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            ' Text_1 to Text_6 go to positions 6 to 11 in order. Only Nothing stores NULL.
            If (Text_1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Text_1
            End If
            If (Text_2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Text_2
            End If
            If (Text_3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Text_3
            End If
            If (Text_4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Text_4
            End If
            If (Text_5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Text_5
            End If
            If (Text_6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Text_6
            End If
            ' The connection is opened only if closed and closed only if this call opened it, as
            ' in Delete. The state is read before Open for that reason.
            Dim previousConnectionState As ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And ConnectionState.Open) <> ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery()
                Return returnValue
            Finally
                If (previousConnectionState = ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close()
                End If
            End Try
        End Function

        ''' <summary>
        ''' Runs the adapter's UpdateCommand with explicit new and original values. For example, a
        ''' row loaded with Key 10, SiteNb 1, PlaceNb 4, Bildname Nothing, PriceNb 7 and NoCup 0
        ''' moves to PlaceNb 5 when the same values are passed with PlaceNb 5 and the loaded values
        ''' are passed as originals. The flags become 0, 0, 1, 0, 0. The call returns 1, or 0 if the
        ''' row changed in the meantime.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode(), _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethod(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
        Public Overridable Overloads Function Update(ByVal Key As Long, ByVal SiteNb As Global.System.Nullable(Of Long), ByVal PlaceNb As Global.System.Nullable(Of Long), ByVal Bildname As String, ByVal PriceNb As Global.System.Nullable(Of Long), ByVal NoCup As Global.System.Nullable(Of Long), ByVal Text_1() As Byte, ByVal Text_2() As Byte, ByVal Text_3() As Byte, ByVal Text_4() As Byte, ByVal Text_5() As Byte, ByVal Text_6() As Byte, ByVal Original_Key As Long, ByVal Original_SiteNb As Global.System.Nullable(Of Long), ByVal Original_PlaceNb As Global.System.Nullable(Of Long), ByVal Original_Bildname As String, ByVal Original_PriceNb As Global.System.Nullable(Of Long), ByVal Original_NoCup As Global.System.Nullable(Of Long)) As Integer
            ' Parameters 0 to 11 carry the values to write. Nothing or null stores NULL and does
            ' not keep the old value.
            Me.Adapter.UpdateCommand.Parameters(0).Value = Key
            ' Positions 1 to 5 take SiteNb, PlaceNb, Bildname, PriceNb and NoCup. A nullable
            ' argument without a value writes DBNull.
            If (SiteNb.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = SiteNb.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (PlaceNb.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = PlaceNb.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Bildname Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Bildname
            End If
            If (PriceNb.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = PriceNb.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (NoCup.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = NoCup.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            ' Positions 6 to 11 take the six byte arrays. Each one is written even if it equals
            ' the stored BLOB.
            If (Text_1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Text_1
            End If
            If (Text_2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Text_2
            End If
            If (Text_3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Text_3
            End If
            If (Text_4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Text_4
            End If
            If (Text_5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Text_5
            End If
            If (Text_6 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Text_6
            End If
            ' From here on the parameters describe the row as it was read. They must match the
            ' database exactly, or 0 rows are updated.
            Me.Adapter.UpdateCommand.Parameters(12).Value = Original_Key
            ' The five pairs below follow the delete method's scheme shifted by twelve: the flags
            ' sit at 13, 15, 17, 19 and 21, and the values at 14, 16, 18, 20 and 22.
            If (Original_SiteNb.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = 0
                Me.Adapter.UpdateCommand.Parameters(14).Value = Original_SiteNb.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = 1
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Original_PlaceNb.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = 0
                Me.Adapter.UpdateCommand.Parameters(16).Value = Original_PlaceNb.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = 1
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            ' In the Bildname pair, Nothing sets flag 1 and DBNull, and a string sets flag 0 and
            ' the string itself.
            If (Original_Bildname Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = 1
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = 0
                Me.Adapter.UpdateCommand.Parameters(18).Value = Original_Bildname
            End If
            If (Original_PriceNb.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = 0
                Me.Adapter.UpdateCommand.Parameters(20).Value = Original_PriceNb.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = 1
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Original_NoCup.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = 0
                Me.Adapter.UpdateCommand.Parameters(22).Value = Original_NoCup.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = 1
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            ' The update command's connection is handled the same way as in Delete and Insert.
            Dim previousConnectionState As ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And ConnectionState.Open) <> ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open()
            End If
            Try
                ' The count is 0 when the row is missing or one of the five compared columns no
                ' longer matches. This overload returns that 0 instead of throwing, so callers
                ' must check for it themselves to notice that the update was lost.
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery()
                Return returnValue
            Finally
                If (previousConnectionState = ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close()
                End If
            End Try
        End Function

        ''' <summary>
        ''' For example, Original_Key 10 with a new PlaceNb 5 sends Key 10 both as the value to
        ''' write and as the value to match, so the row keeps Key 10. The result is whatever the
        ''' full overload returns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode(), _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethod(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
        Public Overridable Overloads Function Update(ByVal SiteNb As Global.System.Nullable(Of Long), ByVal PlaceNb As Global.System.Nullable(Of Long), ByVal Bildname As String, ByVal PriceNb As Global.System.Nullable(Of Long), ByVal NoCup As Global.System.Nullable(Of Long), ByVal Text_1() As Byte, ByVal Text_2() As Byte, ByVal Text_3() As Byte, ByVal Text_4() As Byte, ByVal Text_5() As Byte, ByVal Text_6() As Byte, ByVal Original_Key As Long, ByVal Original_SiteNb As Global.System.Nullable(Of Long), ByVal Original_PlaceNb As Global.System.Nullable(Of Long), ByVal Original_Bildname As String, ByVal Original_PriceNb As Global.System.Nullable(Of Long), ByVal Original_NoCup As Global.System.Nullable(Of Long)) As Integer
            ' Passes Original_Key as the new Key, so this overload can change every column except
            ' Key. It still applies the full optimistic check on the five short columns.
            Return Me.Update(Original_Key, SiteNb, PlaceNb, Bildname, PriceNb, NoCup, Text_1, Text_2, Text_3, Text_4, Text_5, Text_6, Original_Key, Original_SiteNb, Original_PlaceNb, Original_Bildname, Original_PriceNb, Original_NoCup)
        End Function

        ''' <summary>
        ''' Counts rows through command 1 and returns the raw scalar. For example, three rows with
        ''' SiteNb 2 give 3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode(), _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter")> _
        Public Overridable Overloads Function GetCountOfRowsBySiteNb(ByVal SiteNb As Global.System.Nullable(Of Long)) As Object
            ' COUNT(*) always yields one value, so for this query the DBNull branch below does not
            ' apply and a number is returned boxed as Object. Callers must convert it themselves.
            ' A null SiteNb counts rows where "SiteNb = NULL", which is none, so the result is 0
            ' and not the number of rows without a page.
            Dim command As SQLiteCommand = Me.CommandCollection(1)
            ' Both branches write position 0, so no earlier SiteNb is reused.
            If (SiteNb.HasValue = True) Then
                command.Parameters(0).Value = SiteNb.Value
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            ' The connection is handled as in the other direct-command methods. ExecuteScalar runs
            ' inside the Try, so a connection opened here is closed even when the query throws.
            Dim previousConnectionState As ConnectionState = command.Connection.State
            If ((command.Connection.State And ConnectionState.Open) <> ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Object
            Try
                ' ExecuteScalar returns the first column of the first result row, here the
                ' COUNT(*) value.
                returnValue = command.ExecuteScalar()
            Finally
                If (previousConnectionState = ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            ' Nothing is returned only when the provider gives no value or DBNull.
            If ((returnValue Is Nothing) OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                ' Callers receive Nothing rather than DBNull, so a single Is Nothing test covers
                ' both missing cases.
                Return Nothing
            Else
                Return returnValue
            End If
        End Function

        ''' <summary>
        ''' Updates Bildname through command 5. For example, Bildname Nothing with SiteNb 1 and
        ''' PlaceNb 2 writes NULL into Bildname of every row with those two values and returns how
        ''' many rows that was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode(), _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethod(Global.System.ComponentModel.DataObjectMethodType.Update, False)> _
        Public Overridable Overloads Function UpdateBildBySiteNbAndPlaceNb(ByVal Bildname As String, ByVal SiteNb As Global.System.Nullable(Of Long), ByVal PlaceNb As Global.System.Nullable(Of Long)) As Integer
            ' Changes only the picture of the button at SiteNb and PlaceNb. A null SiteNb or
            ' PlaceNb matches no row, because "= NULL" is never true, and the method returns 0.
            Dim command As SQLiteCommand = Me.CommandCollection(5)
            ' Position 0 takes Bildname. Nothing stores NULL rather than keeping the old value.
            If (Bildname Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = Bildname
            End If
            If (SiteNb.HasValue = True) Then
                command.Parameters(1).Value = SiteNb.Value
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (PlaceNb.HasValue = True) Then
                command.Parameters(2).Value = PlaceNb.Value
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As ConnectionState = command.Connection.State
            If ((command.Connection.State And ConnectionState.Open) <> ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Try
                ' Returning inside the Try still runs the Finally, so the connection is closed
                ' after the count is taken.
                Return command.ExecuteNonQuery()
            Finally
                If (previousConnectionState = ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
        End Function

        ''' <summary>
        ''' Changes Key through command 6. For example, SollKey 20 and IstKey 10 give the row with
        ''' Key 10 the Key 20 and return 1. A second identical call returns 0, because no row has
        ''' Key 10 any more.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode(), _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethod(Global.System.ComponentModel.DataObjectMethodType.Update, False)> _
        Public Overridable Overloads Function UpdateKeyByKey(ByVal SollKey As Long, ByVal IstKey As Long) As Integer
            ' Renumbers a single row from IstKey to SollKey and returns 0 when no row has IstKey.
            ' Any DataTable loaded earlier still holds the old Key until it is filled again, so
            ' its rows no longer match their database rows in a later Update or Delete.
            Dim command As SQLiteCommand = Me.CommandCollection(6)
            ' Both arguments are Long, so neither can be null and no DBNull branch is needed.
            command.Parameters(0).Value = SollKey
            command.Parameters(1).Value = IstKey
            Dim previousConnectionState As ConnectionState = command.Connection.State
            If ((command.Connection.State And ConnectionState.Open) <> ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Try
                Return command.ExecuteNonQuery()
            Finally
                If (previousConnectionState = ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
        End Function

        ''' <summary>
        ''' Writes PlaceNb of one row through command 7. For example, PlaceNb 5 and Key 12 give the
        ''' row with Key 12 the PlaceNb 5 and return 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode(), _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethod(Global.System.ComponentModel.DataObjectMethodType.Update, False)> _
        Public Overridable Overloads Function UpdatePlaceNbByKey(ByVal PlaceNb As Global.System.Nullable(Of Long), ByVal Key As Long) As Integer
            ' Selects the row by Key, so a null PlaceNb here writes NULL and does not skip the
            ' column. Another row already on the same SiteNb and PlaceNb is not checked, so two
            ' buttons can end up on one place. Because rows are chosen by Key, swapping places 4
            ' and 5 needs only two calls and no temporary number.
            Dim command As SQLiteCommand = Me.CommandCollection(7)
            If (PlaceNb.HasValue = True) Then
                command.Parameters(0).Value = PlaceNb.Value
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            ' Key is a Long and is written directly to position 1.
            command.Parameters(1).Value = Key
            Dim previousConnectionState As ConnectionState = command.Connection.State
            If ((command.Connection.State And ConnectionState.Open) <> ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Try
                Return command.ExecuteNonQuery()
            Finally
                If (previousConnectionState = ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
        End Function

        ''' <summary>
        ''' Writes PriceNb of one row through command 8, selected by Key. For example, PriceNb 4 and
        ''' Key 12 set PriceNb 4 on the row with Key 12 and return 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode(), _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethod(Global.System.ComponentModel.DataObjectMethodType.Update, False)> _
        Public Overridable Overloads Function UpdatePriceNbByKey(ByVal PriceNb As Global.System.Nullable(Of Long), ByVal Key As Long) As Integer
            ' A null PriceNb stores NULL. A Key not present returns 0.
            Dim command As SQLiteCommand = Me.CommandCollection(8)
            If (PriceNb.HasValue = True) Then
                command.Parameters(0).Value = PriceNb.Value
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            command.Parameters(1).Value = Key
            Dim previousConnectionState As ConnectionState = command.Connection.State
            If ((command.Connection.State And ConnectionState.Open) <> ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Try
                Return command.ExecuteNonQuery()
            Finally
                If (previousConnectionState = ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
        End Function

        ''' <summary>
        ''' Works through command 9. For example, PriceNb 4, SiteNb 2 and PlaceNb 3 set PriceNb 4 on
        ''' every row with SiteNb 2 and PlaceNb 3, and the return value counts those rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode(), _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethod(Global.System.ComponentModel.DataObjectMethodType.Update, False)> _
        Public Overridable Overloads Function UpdatePriceNbBySiteNbAndPlaceNb(ByVal PriceNb As Global.System.Nullable(Of Long), ByVal SiteNb As Global.System.Nullable(Of Long), ByVal PlaceNb As Global.System.Nullable(Of Long)) As Integer
            ' Sets the price of the buttons at SiteNb and PlaceNb. A null PriceNb stores NULL, and
            ' a null page or place matches nothing.
            Dim command As SQLiteCommand = Me.CommandCollection(9)
            ' Position 0 is the new PriceNb. Positions 1 and 2 below only select rows.
            If (PriceNb.HasValue = True) Then
                command.Parameters(0).Value = PriceNb.Value
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (SiteNb.HasValue = True) Then
                command.Parameters(1).Value = SiteNb.Value
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (PlaceNb.HasValue = True) Then
                command.Parameters(2).Value = PlaceNb.Value
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As ConnectionState = command.Connection.State
            If ((command.Connection.State And ConnectionState.Open) <> ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Try
                Return command.ExecuteNonQuery()
            Finally
                If (previousConnectionState = ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
        End Function

        ''' <summary>
        ''' Runs command 10 with eleven values: nine to write and two to select. For example,
        ''' passing SiteNb 2 and PlaceNb 3 with PriceNb 5 and all other values copied from the
        ''' stored row changes only PriceNb on that row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode(), _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethod(Global.System.ComponentModel.DataObjectMethodType.Update, False)> _
        Public Overridable Overloads Function UpdateRowBySiteNbAndPlaceNb(ByVal Bildname As String, ByVal PriceNb As Global.System.Nullable(Of Long), ByVal NoCup As Global.System.Nullable(Of Long), ByVal Text_1() As Byte, ByVal Text_2() As Byte, ByVal Text_3() As Byte, ByVal Text_4() As Byte, ByVal Text_5() As Byte, ByVal Text_6() As Byte, ByVal SiteNb As Global.System.Nullable(Of Long), ByVal PlaceNb As Global.System.Nullable(Of Long)) As Integer
            ' Overwrites all nine content columns of the button at SiteNb and PlaceNb. Nothing and
            ' null values clear a column rather than keep it, so callers must pass the current
            ' value of every column they want to keep. If several rows share the same page and
            ' place, all of them are changed, and the return value shows how many.
            Dim command As SQLiteCommand = Me.CommandCollection(10)
            ' Positions 0 to 2 take Bildname, PriceNb and NoCup.
            If (Bildname Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = Bildname
            End If
            If (PriceNb.HasValue = True) Then
                command.Parameters(1).Value = PriceNb.Value
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (NoCup.HasValue = True) Then
                command.Parameters(2).Value = NoCup.Value
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            ' Positions 3 to 8 take Text_1 to Text_6 in order.
            If (Text_1 Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = Text_1
            End If
            If (Text_2 Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = Text_2
            End If
            If (Text_3 Is Nothing) Then
                command.Parameters(5).Value = Global.System.DBNull.Value
            Else
                command.Parameters(5).Value = Text_3
            End If
            If (Text_4 Is Nothing) Then
                command.Parameters(6).Value = Global.System.DBNull.Value
            Else
                command.Parameters(6).Value = Text_4
            End If
            If (Text_5 Is Nothing) Then
                command.Parameters(7).Value = Global.System.DBNull.Value
            Else
                command.Parameters(7).Value = Text_5
            End If
            If (Text_6 Is Nothing) Then
                command.Parameters(8).Value = Global.System.DBNull.Value
            Else
                command.Parameters(8).Value = Text_6
            End If
            ' Positions 9 and 10 take the WHERE values. A null in either one matches no row, and
            ' the method returns 0.
            If (SiteNb.HasValue = True) Then
                command.Parameters(9).Value = SiteNb.Value
            Else
                command.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (PlaceNb.HasValue = True) Then
                command.Parameters(10).Value = PlaceNb.Value
            Else
                command.Parameters(10).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As ConnectionState = command.Connection.State
            If ((command.Connection.State And ConnectionState.Open) <> ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Try
                Return command.ExecuteNonQuery()
            Finally
                If (previousConnectionState = ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
        End Function

        ''' <summary>
        ''' Runs command 11, which differs from command 10 only in selecting by SiteNb alone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode(), _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethod(Global.System.ComponentModel.DataObjectMethodType.Update, False)> _
        Public Overridable Overloads Function UpdateRowsBySiteNb(ByVal Bildname As String, ByVal PriceNb As Global.System.Nullable(Of Long), ByVal NoCup As Global.System.Nullable(Of Long), ByVal Text_1() As Byte, ByVal Text_2() As Byte, ByVal Text_3() As Byte, ByVal Text_4() As Byte, ByVal Text_5() As Byte, ByVal Text_6() As Byte, ByVal SiteNb As Global.System.Nullable(Of Long)) As Integer
            ' Writes the same picture, price, NoCup and six texts to every button on the page,
            ' leaving Key and PlaceNb alone. Null arguments write NULL to all of those rows. The
            ' return value is the number of buttons changed; it is 0 for an empty page or a null
            ' SiteNb.
            Dim command As SQLiteCommand = Me.CommandCollection(11)
            ' Positions 0 to 8 are filled exactly as in UpdateRowBySiteNbAndPlaceNb.
            If (Bildname Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = Bildname
            End If
            If (PriceNb.HasValue = True) Then
                command.Parameters(1).Value = PriceNb.Value
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (NoCup.HasValue = True) Then
                command.Parameters(2).Value = NoCup.Value
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Text_1 Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = Text_1
            End If
            If (Text_2 Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = Text_2
            End If
            If (Text_3 Is Nothing) Then
                command.Parameters(5).Value = Global.System.DBNull.Value
            Else
                command.Parameters(5).Value = Text_3
            End If
            If (Text_4 Is Nothing) Then
                command.Parameters(6).Value = Global.System.DBNull.Value
            Else
                command.Parameters(6).Value = Text_4
            End If
            If (Text_5 Is Nothing) Then
                command.Parameters(7).Value = Global.System.DBNull.Value
            Else
                command.Parameters(7).Value = Text_5
            End If
            If (Text_6 Is Nothing) Then
                command.Parameters(8).Value = Global.System.DBNull.Value
            Else
                command.Parameters(8).Value = Text_6
            End If
            ' Position 9 is the only filter. For example, SiteNb 2 with 12 matching rows writes
            ' the same values to all 12 and returns 12.
            If (SiteNb.HasValue = True) Then
                command.Parameters(9).Value = SiteNb.Value
            Else
                command.Parameters(9).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As ConnectionState = command.Connection.State
            If ((command.Connection.State And ConnectionState.Open) <> ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Try
                Return command.ExecuteNonQuery()
            Finally
                If (previousConnectionState = ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
        End Function

        ''' <summary>
        ''' Runs command 12 with the new SiteNb at position 0 and the old one at position 1. For
        ''' example, New 5 and Old 2 give every row with SiteNb 2 the SiteNb 5 and return how many
        ''' rows moved.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode(), _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethod(Global.System.ComponentModel.DataObjectMethodType.Update, False)> _
        Public Overridable Overloads Function UpdateSiteNbBySiteNb(ByVal _New As Global.System.Nullable(Of Long), ByVal Old As Global.System.Nullable(Of Long)) As Integer
            ' Moves every button of page Old to page New in one statement. Rows already on page
            ' New are not checked, so the two pages merge. Swapping pages needs a third page
            ' number that is not in use. For example, to swap 2 and 3: move 2 to 99, then 3 to 2,
            ' then 99 to 3. A null argument matches or writes NULL: a null Old changes nothing,
            ' and a null New leaves the rows with no page.
            Dim command As SQLiteCommand = Me.CommandCollection(12)
            ' The leading underscore is needed because New is a reserved word in Visual Basic. The
            ' SQL parameter is still named New.
            If (_New.HasValue = True) Then
                command.Parameters(0).Value = _New.Value
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            ' Old at position 1 selects the rows by equality.
            If (Old.HasValue = True) Then
                command.Parameters(1).Value = Old.Value
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As ConnectionState = command.Connection.State
            If ((command.Connection.State And ConnectionState.Open) <> ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Try
                Return command.ExecuteNonQuery()
            Finally
                If (previousConnectionState = ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
        End Function

        ''' <summary>
        ''' Runs command 13. For example, passing new arrays for Text_1 and Text_2 and the stored
        ''' arrays for the other four changes only the first two texts of the rows with that SiteNb
        ''' and PlaceNb.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode(), _
         Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethod(Global.System.ComponentModel.DataObjectMethodType.Update, False)> _
        Public Overridable Overloads Function UpdateTextsBySiteNbAndPlaceNb(ByVal Text_1() As Byte, ByVal Text_2() As Byte, ByVal Text_3() As Byte, ByVal Text_4() As Byte, ByVal Text_5() As Byte, ByVal Text_6() As Byte, ByVal SiteNb As Global.System.Nullable(Of Long), ByVal PlaceNb As Global.System.Nullable(Of Long)) As Integer
            ' Replaces all six text lines. A Nothing array stores NULL for that line instead of
            ' leaving it unchanged.
            Dim command As SQLiteCommand = Me.CommandCollection(13)
            ' Positions 0 to 5 take Text_1 to Text_6 in order.
            If (Text_1 Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = Text_1
            End If
            If (Text_2 Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = Text_2
            End If
            If (Text_3 Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = Text_3
            End If
            If (Text_4 Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = Text_4
            End If
            If (Text_5 Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = Text_5
            End If
            If (Text_6 Is Nothing) Then
                command.Parameters(5).Value = Global.System.DBNull.Value
            Else
                command.Parameters(5).Value = Text_6
            End If
            ' Positions 6 and 7 take SiteNb and PlaceNb. A null in either one matches no row.
            If (SiteNb.HasValue = True) Then
                command.Parameters(6).Value = SiteNb.Value
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (PlaceNb.HasValue = True) Then
                command.Parameters(7).Value = PlaceNb.Value
            Else
                command.Parameters(7).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As ConnectionState = command.Connection.State
            If ((command.Connection.State And ConnectionState.Open) <> ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Try
                ' The return value counts the rows whose texts were replaced. Rows with another
                ' SiteNb or PlaceNb are not touched.
                Return command.ExecuteNonQuery()
            Finally
                If (previousConnectionState = ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
        End Function
    End Class
End Namespace
