' MelreTro's own queries on T_Touch_Layout, in the generated style. The rest of
' T_Touch_LayoutTableAdapter is BrineTix's generated adapter, which MelreTro builds in:
' 001_BrineTix/src/DataSet_BrauG3TableAdapters/T_Touch_LayoutTableAdapter.vb.

Namespace DataSet_BrauG3TableAdapters
    
    Partial Public Class T_Touch_LayoutTableAdapter
        
        ''' <summary>
        ''' Holds one select command on T_Touch_Layout filtered by both SiteNb and PlaceNb, created
        ''' on the first read of MelreTroCommandCollection.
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
            ' There is a single slot. Its command gets the adapter's connection as it stands when
            ' this first runs, and the same command is reused on every later call.
            Me._melreTroCommandCollection = New Devart.Data.SQLite.SQLiteCommand(0) {}
            Me._melreTroCommandCollection(0) = New Devart.Data.SQLite.SQLiteCommand()
            Me._melreTroCommandCollection(0).Connection = Me.Connection
            ' Both conditions must hold, so a row matches only when SiteNb and PlaceNb both equal
            ' the arguments. For example, SiteNb 2 with PlaceNb 5 returns only rows with site 2
            ' and place 5.
            Me._melreTroCommandCollection(0).CommandText = "SELECT ""Key"", SiteNb, PlaceNb, Bildname, PriceNb, NoCup, Text_1, Text_2, Text_3, Text_4, Text_5, Text_6 FROM T_Touch_Layout WHERE ""SiteNb""=:SiteNb AND ""PlaceNb""=:PlaceNb"
            Me._melreTroCommandCollection(0).CommandType = Global.System.Data.CommandType.Text
            ' SiteNb is added first and PlaceNb second because GetRowsBySiteNbAndPlaceNb fills
            ' them by positions 0 and 1.
            Dim param As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SiteNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "SiteNb"
            Me._melreTroCommandCollection(0).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "PlaceNb"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "PlaceNb"
            Me._melreTroCommandCollection(0).Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetRowsBySiteNbAndPlaceNb(ByVal SiteNb As Global.System.Nullable(Of Long), ByVal PlaceNb As Global.System.Nullable(Of Long)) As DataSet_BrauG3.T_Touch_LayoutDataTable
            ' Replaces the adapter's SelectCommand and leaves it in place after returning. A later
            ' Fill through the same adapter that does not set its own command would rerun this
            ' query with the last arguments.
            Me.Adapter.SelectCommand = Me.MelreTroCommandCollection(0)
            If (SiteNb.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(SiteNb.Value,Long)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            ' Each argument is mapped separately. If either has no value it becomes DBNull, and
            ' since = NULL is never true in SQL, the result is empty even when the other argument
            ' matches.
            If (PlaceNb.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(PlaceNb.Value,Long)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            ' A new table per call holds all matching rows, zero or more. Fill opens and closes
            ' the connection itself when it finds it closed.
            Dim dataTable As DataSet_BrauG3.T_Touch_LayoutDataTable = New DataSet_BrauG3.T_Touch_LayoutDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
End Namespace
