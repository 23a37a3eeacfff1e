' MelreTro's own queries on T_Info, in the generated style. The rest of
' T_InfoTableAdapter is BrineTix's generated adapter, which MelreTro builds in:
' 001_BrineTix/src/DataSet_TexteTableAdapters/T_InfoTableAdapter.Designer.vb.

Namespace DataSet_TexteTableAdapters
    
    Partial Public Class T_InfoTableAdapter
        
        ''' <summary>
        ''' One-element array whose index 0 is the unfiltered select that GetData runs; it stays
        ''' Nothing until MelreTroCommandCollection is first read.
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
                    ' Runs once per adapter and copies the adapter's Connection as it is at that
                    ' moment; every later read returns the same array.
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
            ' No WHERE clause and no parameters, so every row of T_Info is read, with only its Key
            ' and Version columns.
            Me._melreTroCommandCollection(0).CommandText = "SELECT ""Key"", Version FROM T_Info"
            Me._melreTroCommandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetData() As DataSet_Texte.T_InfoDataTable
            ' Points the adapter's SelectCommand at this query, and it keeps pointing there after
            ' GetData returns.
            Me.Adapter.SelectCommand = Me.MelreTroCommandCollection(0)
            ' A fresh table for each call; an empty T_Info gives an empty table, not Nothing.
            Dim dataTable As DataSet_Texte.T_InfoDataTable = New DataSet_Texte.T_InfoDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
End Namespace
