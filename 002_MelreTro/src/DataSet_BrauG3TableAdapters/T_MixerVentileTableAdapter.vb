' MelreTro's own queries on T_MixerVentile, in the generated style. The rest of
' T_MixerVentileTableAdapter is BrineTix's generated adapter, which MelreTro builds in:
' 001_BrineTix/src/DataSet_BrauG3TableAdapters/T_MixerVentileTableAdapter.Designer.vb.

Namespace DataSet_BrauG3TableAdapters
    
    Partial Public Class T_MixerVentileTableAdapter
        
        ''' <summary>
        ''' Null until MelreTroCommandCollection is first read, then holds two commands: index 0
        ''' counts rows by VentilHeiss and index 1 counts rows by VentilKalt. The methods below pick
        ''' their command by these fixed indexes.
        ''' </summary>
        Private _melreTroCommandCollection() As Devart.Data.SQLite.SQLiteCommand
        
        '''<summary>
        '''MelreTro's commands, built on first use with the adapter's connection.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected ReadOnly Property MelreTroCommandCollection() As Devart.Data.SQLite.SQLiteCommand()
            Get
                ' The commands are built once, on first read. Each keeps the connection object the
                ' adapter held at that moment, because this property never rebinds them.
                If (Me._melreTroCommandCollection Is Nothing) Then
                    Me.InitMelreTroCommandCollection
                End If
                Return Me._melreTroCommandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitMelreTroCommandCollection()
            ' In VB the (1) is the upper bound, so the array has two elements, indexes 0 and 1.
            Me._melreTroCommandCollection = New Devart.Data.SQLite.SQLiteCommand(1) {}
            Me._melreTroCommandCollection(0) = New Devart.Data.SQLite.SQLiteCommand()
            Me._melreTroCommandCollection(0).Connection = Me.Connection
            ' COUNT(*) always yields exactly one row with one number. For example, if three rows
            ' have VentilHeiss = 5 and the parameter is 5, the scalar is 3.
            Me._melreTroCommandCollection(0).CommandText = "SELECT COUNT(*) FROM T_MixerVentile WHERE ""VentilHeiss""=:VentilHeiss"
            Me._melreTroCommandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Dim param As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "VentilHeiss"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.Size = 8
            ' IsNullable lets the parameter carry DBNull when the caller passes no value. In SQL,
            ' "=" against NULL matches no row, so the count is then 0 rather than the number of
            ' rows whose column is null.
            param.IsNullable = true
            param.SourceColumn = "VentilHeiss"
            Me._melreTroCommandCollection(0).Parameters.Add(param)
            ' The second command has the same shape as the first and differs only in the column it
            ' compares.
            Me._melreTroCommandCollection(1) = New Devart.Data.SQLite.SQLiteCommand()
            Me._melreTroCommandCollection(1).Connection = Me.Connection
            Me._melreTroCommandCollection(1).CommandText = "SELECT COUNT(*) FROM T_MixerVentile WHERE ""VentilKalt""=:VentilKalt"
            Me._melreTroCommandCollection(1).CommandType = Global.System.Data.CommandType.Text
            ' A new parameter object is created for the second command, reusing only the local
            ' variable.
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "VentilKalt"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "VentilKalt"
            Me._melreTroCommandCollection(1).Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetCountByVentilHeiss(ByVal VentilHeiss As Global.System.Nullable(Of Long)) As Global.System.Nullable(Of Long)
            ' The same command object serves every call. Its parameter value is overwritten each
            ' time before execution.
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.MelreTroCommandCollection(0)
            If (VentilHeiss.HasValue = true) Then
                command.Parameters(0).Value = CType(VentilHeiss.Value,Long)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            ' The connection state is recorded so the connection is left as found. If the caller
            ' had it open, it stays open. If it was closed, it is opened here and closed again in
            ' Finally, even when ExecuteScalar throws.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            ' The bitwise And tests only the Open flag of the state value.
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
            ' A COUNT(*) query returns a number in practice. The empty-Nullable branch covers a
            ' provider that returns Nothing or DBNull anyway.
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Long)()
            Else
                Return New Global.System.Nullable(Of Long)(CType(returnValue,Long))
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetCountByVentilKalt(ByVal VentilKalt As Global.System.Nullable(Of Long)) As Global.System.Nullable(Of Long)
            ' Index 1 holds the VentilKalt count. The rest of the method matches
            ' GetCountByVentilHeiss step for step.
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.MelreTroCommandCollection(1)
            If (VentilKalt.HasValue = true) Then
                command.Parameters(0).Value = CType(VentilKalt.Value,Long)
            Else
                ' A missing value becomes DBNull, so the count is 0, as with VentilHeiss.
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
                ' The connection is closed only if it was closed before the call, which leaves a
                ' caller-opened connection untouched.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Long)()
            Else
                ' The boxed scalar is unboxed to Long. For example, two matching rows give
                ' Nullable(Of Long) holding 2.
                Return New Global.System.Nullable(Of Long)(CType(returnValue,Long))
            End If
        End Function
    End Class
End Namespace
