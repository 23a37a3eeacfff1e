' MelreTro's own queries on T_ProdSequence, in the generated style. The rest of
' T_ProdSequenceTableAdapter is BrineTix's generated adapter, which MelreTro builds in:
' 001_BrineTix/src/DataSet_ProdukteTableAdapters/T_ProdSequenceTableAdapter*.Designer.vb.

Namespace DataSet_ProdukteTableAdapters
    
    Partial Public Class T_ProdSequenceTableAdapter
        
        ''' <summary>
        ''' Five commands on T_ProdSequence: slot 0 counts rows by ProdNb, Function and Param1, and
        ''' slots 1 to 4 each set one column (Delay, Duration, Param4, Param2) on the row with a
        ''' given Key. The field stays Nothing until MelreTroCommandCollection is first read.
        ''' </summary>
        Private _melreTroCommandCollection() As Devart.Data.SQLite.SQLiteCommand
        
        '''<summary>
        '''MelreTro's commands, built on first use with the adapter's connection.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected ReadOnly Property MelreTroCommandCollection() As Devart.Data.SQLite.SQLiteCommand()
            Get
                ' All five commands are created together on the first read, so the first call to
                ' any method below also prepares the other four. The same objects are reused
                ' afterwards and keep the last parameter values set on them.
                If (Me._melreTroCommandCollection Is Nothing) Then
                    Me.InitMelreTroCommandCollection
                End If
                Return Me._melreTroCommandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitMelreTroCommandCollection()
            ' The bound 4 gives five slots, 0 to 4. Each method hard-codes its slot index, so
            ' reordering the commands here means changing those indexes too.
            Me._melreTroCommandCollection = New Devart.Data.SQLite.SQLiteCommand(4) {}
            Me._melreTroCommandCollection(0) = New Devart.Data.SQLite.SQLiteCommand()
            ' All five commands share the adapter's connection as it is at this moment, and
            ' nothing here re-points them if the adapter's connection changes later.
            Me._melreTroCommandCollection(0).Connection = Me.Connection
            ' COUNT(*) always returns one row holding a number, 0 when nothing matches. The
            ' placeholder names differ from the column names: :FuncNb is compared with Function
            ' and :Zutat with Param1.
            Me._melreTroCommandCollection(0).CommandText = "SELECT COUNT(*) FROM T_ProdSequence WHERE ""ProdNb""=:ProdNb AND ""Function""=:FuncNb AND ""Param1""=:Zutat"
            Me._melreTroCommandCollection(0).CommandType = Global.System.Data.CommandType.Text
            ' Parameters are added in the order ProdNb, FuncNb, Zutat because
            ' GetCountByProdNbAndFuncNbAndZutat sets them by positions 0, 1 and 2.
            Dim param As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ProdNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "ProdNb"
            Me._melreTroCommandCollection(0).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "FuncNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.Size = 8
            param.IsNullable = true
            ' SourceColumn names the data table column, Function, while the placeholder is FuncNb.
            ' SourceColumn matters only when a DataAdapter maps row values, not when a method sets
            ' Value directly as these do.
            param.SourceColumn = "Function"
            Me._melreTroCommandCollection(0).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Zutat"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.Size = 8
            param.IsNullable = true
            ' In the same way, Zutat maps to the Param1 column.
            param.SourceColumn = "Param1"
            Me._melreTroCommandCollection(0).Parameters.Add(param)
            ' Slots 1 to 4 share one pattern: position 0 is the new column value, which may be
            ' NULL, and position 1 is the Key, which is not nullable because the methods take it
            ' as a plain Long.
            Me._melreTroCommandCollection(1) = New Devart.Data.SQLite.SQLiteCommand()
            Me._melreTroCommandCollection(1).Connection = Me.Connection
            ' Each update method returns how many rows its statement changed, which is 0 for a Key
            ' that does not exist.
            Me._melreTroCommandCollection(1).CommandText = "UPDATE T_ProdSequence SET ""Delay""=:Delay WHERE ""Key""=:Key"
            Me._melreTroCommandCollection(1).CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Delay"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Delay"
            Me._melreTroCommandCollection(1).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.Size = 8
            param.IsNullable = false
            param.SourceColumn = "Key"
            Me._melreTroCommandCollection(1).Parameters.Add(param)
            Me._melreTroCommandCollection(2) = New Devart.Data.SQLite.SQLiteCommand()
            Me._melreTroCommandCollection(2).Connection = Me.Connection
            Me._melreTroCommandCollection(2).CommandText = "UPDATE T_ProdSequence SET ""Duration""=:Duration WHERE ""Key""=:Key"
            Me._melreTroCommandCollection(2).CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Duration"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Duration"
            Me._melreTroCommandCollection(2).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.Size = 8
            param.IsNullable = false
            param.SourceColumn = "Key"
            Me._melreTroCommandCollection(2).Parameters.Add(param)
            ' Slot 3 writes Param4 and slot 4 writes Param2. The slot order does not follow the
            ' column numbering, so UpdateParam4ByKey uses 3 and UpdateParam2ByKey uses 4.
            Me._melreTroCommandCollection(3) = New Devart.Data.SQLite.SQLiteCommand()
            Me._melreTroCommandCollection(3).Connection = Me.Connection
            Me._melreTroCommandCollection(3).CommandText = "UPDATE T_ProdSequence SET ""Param4""=:Param4 WHERE ""Key""=:Key"
            Me._melreTroCommandCollection(3).CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Param4"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Param4"
            Me._melreTroCommandCollection(3).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.Size = 8
            param.IsNullable = false
            param.SourceColumn = "Key"
            Me._melreTroCommandCollection(3).Parameters.Add(param)
            ' Slot 4, the last one, writes Param2 with the same value-then-Key parameter layout.
            Me._melreTroCommandCollection(4) = New Devart.Data.SQLite.SQLiteCommand()
            Me._melreTroCommandCollection(4).Connection = Me.Connection
            Me._melreTroCommandCollection(4).CommandText = "UPDATE T_ProdSequence SET ""Param2""=:Param2 WHERE ""Key""=:Key"
            Me._melreTroCommandCollection(4).CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Param2"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Param2"
            Me._melreTroCommandCollection(4).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Key"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.Size = 8
            param.IsNullable = false
            param.SourceColumn = "Key"
            Me._melreTroCommandCollection(4).Parameters.Add(param)
        End Sub
        
        '''<summary>
        '''Rows of a product with the given function whose first parameter is the ingredient.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetCountByProdNbAndFuncNbAndZutat(ByVal ProdNb As Global.System.Nullable(Of Long), ByVal FuncNb As Global.System.Nullable(Of Long), ByVal Zutat As Global.System.Nullable(Of Long)) As Global.System.Nullable(Of Long)
            ' Uses slot 0 with ExecuteScalar. Any argument left empty becomes DBNull, which makes
            ' its = test never true. For example, ProdNb 12, FuncNb Nothing and Zutat 3 counts 0.
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.MelreTroCommandCollection(0)
            If (ProdNb.HasValue = true) Then
                command.Parameters(0).Value = CType(ProdNb.Value,Long)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            ' FuncNb is compared with the Function column and Zutat below with Param1, so the
            ' argument order is product, then function, then first parameter.
            If (FuncNb.HasValue = true) Then
                command.Parameters(1).Value = CType(FuncNb.Value,Long)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Zutat.HasValue = true) Then
                command.Parameters(2).Value = CType(Zutat.Value,Long)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            ' Uses the same open-only-if-needed pattern as the update methods. The Open bit of the
            ' ConnectionState flags is tested, and the earlier state decides in Finally whether to
            ' close again.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                ' The Finally block runs even when ExecuteScalar throws, so a connection this call
                ' opened from Closed is closed before the exception reaches the caller.
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            ' Both Nothing and DBNull become an empty Nullable. With COUNT(*) the scalar is a
            ' number, so the caller normally gets a value.
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                ' An empty Nullable stands for a missing or NULL scalar and is distinct from a
                ' count of 0, so HasValue tells the two cases apart.
                Return New Global.System.Nullable(Of Long)()
            Else
                ' CType converts the boxed scalar to Long; for example, a count of 2 returns a
                ' Nullable holding 2.
                Return New Global.System.Nullable(Of Long)(CType(returnValue,Long))
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateDelayByKey(ByVal Delay As Global.System.Nullable(Of Long), ByVal Key As Long) As Integer
            ' Sets Delay on the row with the given Key and returns the number of rows the UPDATE
            ' reports. An empty Delay writes NULL into the column.
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.MelreTroCommandCollection(1)
            If (Delay.HasValue = true) Then
                command.Parameters(0).Value = CType(Delay.Value,Long)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            ' The key has no null branch. A row whose Key is NULL can never be matched, since NULL
            ' = value is never true in SQL.
            command.Parameters(1).Value = CType(Key,Long)
            ' The connection is opened only when its Open bit is clear, and closed in Finally only
            ' when it was Closed before. A caller that opened it to run several updates keeps it
            ' open.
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
        Public Overloads Overridable Function UpdateDurationByKey(ByVal Duration As Global.System.Nullable(Of Long), ByVal Key As Long) As Integer
            ' Follows the same steps on slot 2 for Duration. For example,
            ' UpdateDurationByKey(1500, 8) writes 1500 into Duration where Key is 8 and returns
            ' the number of rows changed, 0 if no row has Key 8.
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.MelreTroCommandCollection(2)
            If (Duration.HasValue = true) Then
                command.Parameters(0).Value = CType(Duration.Value,Long)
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
                ' An exception from ExecuteNonQuery propagates after Finally has restored the
                ' connection state, and no count is returned.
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
        Public Overloads Overridable Function UpdateParam4ByKey(ByVal Param4 As Global.System.Nullable(Of Long), ByVal Key As Long) As Integer
            ' Slot 3, not slot 4, holds the Param4 statement. Passing Nothing for Param4 stores
            ' NULL there.
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.MelreTroCommandCollection(3)
            If (Param4.HasValue = true) Then
                command.Parameters(0).Value = CType(Param4.Value,Long)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            ' Key is set last, at position 1, which matches the Add order in
            ' InitMelreTroCommandCollection.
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
        Public Overloads Overridable Function UpdateParam2ByKey(ByVal Param2 As Global.System.Nullable(Of Long), ByVal Key As Long) As Integer
            ' Slot 4 holds the Param2 statement; otherwise the method matches UpdateParam4ByKey
            ' step for step.
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.MelreTroCommandCollection(4)
            If (Param2.HasValue = true) Then
                command.Parameters(0).Value = CType(Param2.Value,Long)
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
            ' The count from ExecuteNonQuery is returned unchanged, so a result of 0 shows that no
            ' row had the given Key.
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
