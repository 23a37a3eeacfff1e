' MelreTro's own queries on T_Product, in the generated style. The rest of
' T_ProductTableAdapter is BrineTix's generated adapter, which MelreTro builds in:
' 001_BrineTix/src/DataSet_ProdukteTableAdapters/T_ProductTableAdapter.Designer.vb.

Namespace DataSet_ProdukteTableAdapters
    
    Partial Public Class T_ProductTableAdapter
        
        ''' <summary>
        ''' One-element array whose index 0 is the select by Typ that GetRowsByTyp runs; it stays
        ''' Nothing until the MelreTroCommandCollection property first builds it.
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
                    ' Building happens only once, so the command takes the adapter's Connection as
                    ' it is at this first read, and later reads return the same array.
                    Me.InitMelreTroCommandCollection
                End If
                Return Me._melreTroCommandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitMelreTroCommandCollection()
            Me._melreTroCommandCollection = New Devart.Data.SQLite.SQLiteCommand(0) {}
            Me._melreTroCommandCollection(0) = New Devart.Data.SQLite.SQLiteCommand()
            Me._melreTroCommandCollection(0).Connection = Me.Connection
            ' The filter binds by name through the :Typ marker, while the parameter below is named
            ' Typ without the colon; the double-quoted Key and Typ are identifiers, not string
            ' values.
            Me._melreTroCommandCollection(0).CommandText = "SELECT ""Key"", ProdNb, Typ, Klasse, Text_1, Text_2, Text_3, Text_4, Text_5, OptionProdNb, Text_6 FROM T_Product WHERE ""Typ""=:Typ"
            Me._melreTroCommandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Dim param As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Typ"
            ' Typed as a 64-bit integer of size 8 bytes, matching the Nullable(Of Long) that
            ' GetRowsByTyp passes in.
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Global.Devart.Data.SQLite.SQLiteType.Int64
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "Typ"
            Me._melreTroCommandCollection(0).Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetRowsByTyp(ByVal Typ As Global.System.Nullable(Of Long)) As DataSet_Produkte.T_ProductDataTable
            ' The adapter's SelectCommand is replaced here and still points at this command after
            ' the call returns.
            Me.Adapter.SelectCommand = Me.MelreTroCommandCollection(0)
            If (Typ.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Typ.Value,Long)
            Else
                ' A missing Typ is sent as NULL, and in SQL "Typ"=NULL is never true, so the
                ' result is an empty table, not the rows whose Typ is null.
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            ' Each call fills a new table; Fill adds only the matching rows, so when none match an
            ' empty table is returned rather than Nothing.
            Dim dataTable As DataSet_Produkte.T_ProductDataTable = New DataSet_Produkte.T_ProductDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
End Namespace
