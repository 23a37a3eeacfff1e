' MelreTro's own queries on T_Price, in the generated style. The rest of
' T_PriceTableAdapter is BrineTix's generated adapter, which MelreTro builds in:
' 001_BrineTix/src/DataSet_BrauG3TableAdapters/T_PriceTableAdapter.Designer.vb.

Namespace DataSet_BrauG3TableAdapters
    
    Partial Public Class T_PriceTableAdapter
        
        ''' <summary>
        ''' Three update commands, each keyed on PriceNb: slot 0 sets Bar, slot 1 sets Cashless1 and
        ''' slot 2 sets Cashless2. The field stays Nothing until MelreTroCommandCollection is first
        ''' read, and every update method below reaches it only through that property.
        ''' </summary>
        Private _melreTroCommandCollection() As Devart.Data.SQLite.SQLiteCommand
        
        '''<summary>
        '''MelreTro's commands, built on first use with the adapter's connection.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected ReadOnly Property MelreTroCommandCollection() As Devart.Data.SQLite.SQLiteCommand()
            Get
                ' The array is built on the first read only, and later reads return the same
                ' command objects. Parameter values set by one call therefore stay on a command
                ' until the next call overwrites them.
                If (Me._melreTroCommandCollection Is Nothing) Then
                    Me.InitMelreTroCommandCollection
                End If
                Return Me._melreTroCommandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitMelreTroCommandCollection()
            ' The bound 2 gives three slots, indexes 0 to 2. Each update method hard-codes its
            ' slot, so a fourth command needs a larger bound and a method that indexes the new
            ' slot.
            Me._melreTroCommandCollection = New Devart.Data.SQLite.SQLiteCommand(2) {}
            Me._melreTroCommandCollection(0) = New Devart.Data.SQLite.SQLiteCommand()
            ' Each command takes the adapter's connection as it is when the array is built, and
            ' nothing here points the commands at another connection afterwards.
            Me._melreTroCommandCollection(0).Connection = Me.Connection
            ' The :Bar and :PriceNb placeholders are bound through the parameters named Bar and
            ' PriceNb, while the double-quoted names are the SQLite column identifiers.
            Me._melreTroCommandCollection(0).CommandText = "UPDATE T_Price SET ""Bar""=:Bar WHERE ""PriceNb""=:PriceNb"
            Me._melreTroCommandCollection(0).CommandType = Global.System.Data.CommandType.Text
            ' Parameters are added in the order the update methods index them: position 0 is the
            ' new value and position 1 is the PriceNb key. Swapping these Add calls would bind the
            ' value to :PriceNb and the key to :Bar.
            Dim param As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Bar"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.Size = 8
            ' Bar may be written as NULL, which matches the DBNull the update method sends when it
            ' gets no value. The PriceNb parameter below is marked non-nullable because the key
            ' always comes from a plain Long.
            param.IsNullable = true
            param.SourceColumn = "Bar"
            Me._melreTroCommandCollection(0).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PriceNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.Size = 8
            param.IsNullable = false
            param.SourceColumn = "PriceNb"
            Me._melreTroCommandCollection(0).Parameters.Add(param)
            ' Slot 1 repeats the slot 0 layout for Cashless1, with the value at position 0 and
            ' PriceNb at position 1.
            Me._melreTroCommandCollection(1) = New Devart.Data.SQLite.SQLiteCommand()
            Me._melreTroCommandCollection(1).Connection = Me.Connection
            Me._melreTroCommandCollection(1).CommandText = "UPDATE T_Price SET ""Cashless1""=:Cashless1 WHERE ""PriceNb""=:PriceNb"
            Me._melreTroCommandCollection(1).CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Cashless1"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Cashless1"
            Me._melreTroCommandCollection(1).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PriceNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.Size = 8
            param.IsNullable = false
            param.SourceColumn = "PriceNb"
            Me._melreTroCommandCollection(1).Parameters.Add(param)
            ' Slot 2 uses the same layout for Cashless2.
            Me._melreTroCommandCollection(2) = New Devart.Data.SQLite.SQLiteCommand()
            Me._melreTroCommandCollection(2).Connection = Me.Connection
            Me._melreTroCommandCollection(2).CommandText = "UPDATE T_Price SET ""Cashless2""=:Cashless2 WHERE ""PriceNb""=:PriceNb"
            Me._melreTroCommandCollection(2).CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Cashless2"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Cashless2"
            Me._melreTroCommandCollection(2).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PriceNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.Size = 8
            param.IsNullable = false
            param.SourceColumn = "PriceNb"
            Me._melreTroCommandCollection(2).Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateBarByPriceNb(ByVal Bar As Global.System.Nullable(Of Long), ByVal PriceNb As Long) As Integer
            ' Sets Bar on the row or rows whose PriceNb matches and returns the count
            ' ExecuteNonQuery reports. For example, the result is 0 when no row has PriceNb 42 and
            ' 1 when exactly one does.
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.MelreTroCommandCollection(0)
            ' A Nullable with no value is sent as DBNull, so UpdateBarByPriceNb(Nothing, 5) stores
            ' NULL in Bar for PriceNb 5.
            If (Bar.HasValue = true) Then
                command.Parameters(0).Value = CType(Bar.Value,Long)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            ' The key has no null branch because PriceNb is a plain Long. A row whose PriceNb is
            ' NULL can never be matched, since NULL = value is never true in SQL.
            command.Parameters(1).Value = CType(PriceNb,Long)
            ' ConnectionState is a set of flags, so the And test checks only the Open bit. The
            ' state before opening is kept so the Finally block can restore it.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                ' If the statement throws, the Finally block still runs and the exception reaches
                ' the caller without a return value.
                returnValue = command.ExecuteNonQuery
            Finally
                ' Only a connection this call opened from Closed is closed again. A caller that
                ' opened it first, for instance to run several updates in a row, finds it still
                ' open afterwards.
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
        Public Overloads Overridable Function UpdateCH1ByPriceNb(ByVal Cashless1 As Global.System.Nullable(Of Long), ByVal PriceNb As Long) As Integer
            ' Follows the same steps as UpdateBarByPriceNb on slot 1: it sets Cashless1 for the
            ' matching PriceNb, sends DBNull for an empty Nullable and returns the affected row
            ' count.
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.MelreTroCommandCollection(1)
            If (Cashless1.HasValue = true) Then
                command.Parameters(0).Value = CType(Cashless1.Value,Long)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            command.Parameters(1).Value = CType(PriceNb,Long)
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
        Public Overloads Overridable Function UpdateCH2ByPriceNb(ByVal Cashless2 As Global.System.Nullable(Of Long), ByVal PriceNb As Long) As Integer
            ' Follows the same steps on slot 2 for Cashless2. For example, UpdateCH2ByPriceNb(250,
            ' 7) writes 250 into Cashless2 where PriceNb is 7 and returns how many rows changed.
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.MelreTroCommandCollection(2)
            If (Cashless2.HasValue = true) Then
                command.Parameters(0).Value = CType(Cashless2.Value,Long)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            command.Parameters(1).Value = CType(PriceNb,Long)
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
