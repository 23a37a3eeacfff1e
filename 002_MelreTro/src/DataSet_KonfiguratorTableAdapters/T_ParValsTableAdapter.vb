' MelreTro's own queries on T_ParVals, in the generated style. The rest of
' T_ParValsTableAdapter is BrineTix's generated adapter, which MelreTro builds in:
' 001_BrineTix/src/DataSet_KonfiguratorTableAdapters/T_ParValsTableAdapter.Designer.vb.

Namespace DataSet_KonfiguratorTableAdapters
    
    Partial Public Class T_ParValsTableAdapter
        
        ''' <summary>
        ''' Holds one select command on T_ParVals filtered by ParNb, created on the first read of
        ''' MelreTroCommandCollection.
        ''' </summary>
        Private _melreTroCommandCollection() As Devart.Data.SQLite.SQLiteCommand
        
        '''<summary>
        '''MelreTro's commands, built on first use with the adapter's connection.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected ReadOnly Property MelreTroCommandCollection() As Devart.Data.SQLite.SQLiteCommand()
            Get
                If (Me._melreTroCommandCollection Is Nothing) Then
                    Me.InitMelreTroCommandCollection
                End If
                Return Me._melreTroCommandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitMelreTroCommandCollection()
            ' There is one slot, index 0, bound to the adapter's connection at the moment the
            ' command is created.
            Me._melreTroCommandCollection = New Devart.Data.SQLite.SQLiteCommand(0) {}
            Me._melreTroCommandCollection(0) = New Devart.Data.SQLite.SQLiteCommand()
            Me._melreTroCommandCollection(0).Connection = Me.Connection
            ' Returns every row with the given ParNb, so one ParNb can yield several rows. The
            ' query has no ORDER BY, so row order is whatever SQLite returns.
            Me._melreTroCommandCollection(0).CommandText = "SELECT ""Key"", ParNb, Val, Text_1, Text_2, Text_3, Text_4, Text_5, Text_6 FROM T_ParVals WHERE ""ParNb""=:ParNb"
            Me._melreTroCommandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Dim param As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ParNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.Size = 8
            ' NULL is accepted so an empty argument can be passed, but = NULL matches nothing and
            ' gives an empty table.
            param.IsNullable = true
            param.SourceColumn = "ParNb"
            Me._melreTroCommandCollection(0).Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetRowsByParNb(ByVal ParNb As Global.System.Nullable(Of Long)) As DataSet_Konfigurator.T_ParValsDataTable
            ' The query becomes the adapter's SelectCommand and remains so after return. A later
            ' Fill through this adapter that does not set a command would run this query again.
            Me.Adapter.SelectCommand = Me.MelreTroCommandCollection(0)
            ' ParNb.Value is already a Long, so CType only restates the type before the value goes
            ' into the parameter.
            If (ParNb.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(ParNb.Value,Long)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            ' Each call returns a new, separately filled table. Fill opens a closed connection and
            ' closes it when done.
            Dim dataTable As DataSet_Konfigurator.T_ParValsDataTable = New DataSet_Konfigurator.T_ParValsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
End Namespace
