' Reorders entries of the ten-key keyboard table and builds a printable listing of the
' direct-select keys. The two button handlers swap the current grid row's Key with its neighbour
' through the table adapter, renumber KeyCodes so they stay in step with position, then reload the
' grid and reselect the moved entry. fLoad_DirTabelleForPrint reads every keyboard row and the
' key-conversion table, filters the 96 direct keys by option assignment and product type, and
' returns the kept rows as a DataView over a newly built table.
Partial Public Class Tastatur
    Inherits System.Windows.Forms.UserControl

#Region "Code for tab page: Zehnertastatur"
    Private Sub Button_ZehnerRauf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ZehnerRauf.Click
        ' Nothing happens when the grid has no current row.
        If Not IsNothing(Me.DataGrid_Zehner.CurrentRow) Then
            Dim lKeyCode As Integer = Me.DataGrid_Zehner.CurrentRow.Cells("Z_KeyCode").Value
            Dim lTkey As Integer
            ' The grid's KeyCode is mapped back to the row's Key, which is its position in the
            ' table.
            lTkey = Me.T_TastaturenTableAdapter.GetRowByKeyCode(lKeyCode).Rows(0).Item("Key")
            ' Key 1 is the top entry and cannot move up.
            If lTkey > 1 Then
                ' Swaps Keys lTkey and lTkey-1 in three updates, parking the moved row at Key 0 so
                ' two rows never share a Key in between.
                Me.T_TastaturenTableAdapter.UpdateKeyByKey(0, lTkey)
                Me.T_TastaturenTableAdapter.UpdateKeyByKey(lTkey, lTkey - 1)
                Me.T_TastaturenTableAdapter.UpdateKeyByKey(lTkey - 1, 0)
                ' KeyCodes follow position, not content: the row now at lTkey gets the original
                ' code and the row at lTkey-1 gets the code one lower, which relies on
                ' neighbouring Keys carrying consecutive KeyCodes.
                Me.T_TastaturenTableAdapter.UpdateKeyCodeByKey(lKeyCode, lTkey)
                Me.T_TastaturenTableAdapter.UpdateKeyCodeByKey(lKeyCode - 1, lTkey - 1)
                Me.DataGrid_Zehner.DataSource = fLoad_ZehnerTabelle(False)
                ' Grid rows are zero-based while Keys start at 1, so Key lTkey-1 sits at index
                ' lTkey-2; moving Key 5 up selects index 3, the row now at Key 4.
                Me.DataGrid_Zehner.CurrentCell = Me.DataGrid_Zehner.Rows(lTkey - 2).Cells("Z_KeyCode")
            End If
        End If
    End Sub

    Private Sub Button_ZehnerRunter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ZehnerRunter.Click
        If Not IsNothing(Me.DataGrid_Zehner.CurrentRow) Then
            Dim lKeyCode As Integer = Me.DataGrid_Zehner.CurrentRow.Cells("Z_KeyCode").Value
            Dim lTkey As Integer
            lTkey = Me.T_TastaturenTableAdapter.GetRowByKeyCode(lKeyCode).Rows(0).Item("Key")
            ' Key 90 is the last ten-key entry and cannot move down.
            If lTkey < 90 Then
                ' Same three-step swap as moving up, this time with the neighbour at lTkey+1.
                Me.T_TastaturenTableAdapter.UpdateKeyByKey(0, lTkey)
                Me.T_TastaturenTableAdapter.UpdateKeyByKey(lTkey, lTkey + 1)
                Me.T_TastaturenTableAdapter.UpdateKeyByKey(lTkey + 1, 0)
                Me.T_TastaturenTableAdapter.UpdateKeyCodeByKey(lKeyCode, lTkey)
                Me.T_TastaturenTableAdapter.UpdateKeyCodeByKey(lKeyCode + 1, lTkey + 1)
                Me.DataGrid_Zehner.DataSource = fLoad_ZehnerTabelle(False)
                ' Index lTkey is the zero-based position of Key lTkey+1, where the moved entry now
                ' sits.
                Me.DataGrid_Zehner.CurrentCell = Me.DataGrid_Zehner.Rows(lTkey).Cells("Z_KeyCode")
            End If
        End If
    End Sub

    Public Function fLoad_DirTabelleForPrint() As DataView
        Dim DT_Tastaturen As DataTable = New DataSet_BrauG3.T_TastaturenDataTable
        Dim DTKeyConv As DataTable = New DataSet_BrauG3.T_KeyConvDataTable
        Dim dirtable As DataTable = New DataTable
        Dim lKeyCodeNr As Integer
        Dim TabelleForPrint As DataView = New DataView

        Dim ShowLine As Boolean

        Dim bEspresso As Boolean
        Dim bCold As Boolean

        ' Espresso products are listed only if some key-conversion row has OptionDir 2; cold
        ' products likewise need a row with OptionDir 4.
        If Me.T_KeyConvTableAdapter.GetCountByOptionDir(2) > 0 Then
            bEspresso = True
        Else
            bEspresso = False
        End If

        If Me.T_KeyConvTableAdapter.GetCountByOptionDir(4) > 0 Then
            bCold = True
        Else
            bCold = False
        End If

        'Wird unabhaengig von der Vorauswahl mit allen Daten gegabelt.
        '(Wegen Produkt-Markierungen, weil Familie auseinandergenommen)
        DT_Tastaturen = Me.T_TastaturenTableAdapter.GetData

        'Set DirTable columns
        dirtable.Columns.Add("D_Key", GetType(Integer))
        dirtable.Columns.Add("D_Nr", GetType(Integer))
        dirtable.Columns.Add("D_PRL", GetType(Integer))
        dirtable.Columns.Add("D_OptionEn", GetType(Integer))
        dirtable.Columns.Add("D_Text", Type.GetType("System.String"))
        dirtable.Columns.Add("D_ProdNb", GetType(Integer))
        dirtable.Columns.Add("D_Muehle", Type.GetType("System.String"))
        dirtable.Columns.Add("D_Rezeptur", Type.GetType("System.String"))
        dirtable.Columns.Add("D_Becher", Type.GetType("System.String"))
        dirtable.Columns.Add("D_Portionen", Type.GetType("System.String"))
        dirtable.Columns.Add("D_Zaehler", Type.GetType("System.String"))

        DTKeyConv = Me.T_KeyConvTableAdapter.GetData
        ' The direct keys are the 96 keyboard rows after the first 90 ten-key rows, in four blocks
        ' of 24 that share the 24 key-conversion rows.
        Dim Max_Key As Integer = 96
        Dim lTblRow As Integer = 0
        For lKey = 0 To Max_Key - 1            'Maximal 4 * 24 = 96 Zeilen
            lKeyCodeNr = CInt(DT_Tastaturen.Rows(90 + lKey).Item("ProdNb"))
            ' The position lKey Mod 24 within the block decides the case: OptionDir 0 means the
            ' key holds its own entry, and any other value gives the position over to an option.
            If DTKeyConv.Rows(lKey Mod 24).Item("OptionDir") = 0 Then
                ' Blocks three and four (lKey 48 to 95) hold products, printed only when a product
                ' is assigned and its type matches an enabled espresso or cold option.
                If lKey > 47 Then 'Produkte
                    If lKeyCodeNr > 0 Then
                        If bCold And (gProductAdapter.GetRowByProdNb(lKeyCodeNr).Rows(0).Item("Typ") = Defines.eProdType.Cold) Then
                            ShowLine = True
                        ElseIf bEspresso And ((gProductAdapter.GetRowByProdNb(lKeyCodeNr).Rows(0).Item("Typ") = Defines.eProdType.Espresso) Or (gProductAdapter.GetRowByProdNb(lKeyCodeNr).Rows(0).Item("Typ") = Defines.eProdType.EspressoMitRahm)) Then
                            ShowLine = True
                        Else
                            ShowLine = False
                        End If
                    Else
                        ShowLine = False
                    End If
                Else 'Options
                    ' Keys in the first two blocks are always printed.
                    ShowLine = True
                End If

                If ShowLine Then
                    ' Rows.Add appends, so lTblRow counts the rows added so far and addresses the
                    ' new one.
                    dirtable.Rows.Add()
                    ' For example, lKey 50 gives D_Key 141, D_PRL 51 and D_Nr 3.
                    dirtable.Rows(lTblRow).Item("D_Key") = lKey + 90 + 1
                    dirtable.Rows(lTblRow).Item("D_PRL") = lKey + 1
                    dirtable.Rows(lTblRow).Item("D_Nr") = lKey Mod 24 + 1
                    dirtable.Rows(lTblRow).Item("D_ProdNb") = lKeyCodeNr
                    ' The column chosen by gLangString holds bytes, decoded with the system
                    ' default encoding.
                    dirtable.Rows(lTblRow).Item("D_Text") = System.Text.Encoding.Default.GetString(DT_Tastaturen.Rows(90 + lKey).Item(Globals.gLangString))
                    If lKeyCodeNr > 0 Then
                        dirtable.Rows(lTblRow).Item("D_Rezeptur") = System.Text.Encoding.Default.GetString(gProductAdapter.GetRowByProdNb(lKeyCodeNr).Rows(0).Item(Globals.gLangString))
                    Else
                        dirtable.Rows(lTblRow).Item("D_Rezeptur") = ""
                    End If

                    If lKey > 47 Then 'Produkte und optionen
                        ' Only product keys carry their own OptionEn value; option keys print 0.
                        dirtable.Rows(lTblRow).Item("D_OptionEn") = DT_Tastaturen.Rows(lKey + 90).Item("OptionEn")
                    Else
                        dirtable.Rows(lTblRow).Item("D_OptionEn") = 0
                    End If

                    dirtable.Rows(lTblRow).Item("D_Muehle") = Functions.fGetAuswahlText(Defines.eAuswahl.Muehle, DT_Tastaturen.Rows(90 + lKey).Item("Muehle"))
                    dirtable.Rows(lTblRow).Item("D_Portionen") = Functions.fGetAuswahlText(Defines.eAuswahl.Portionen, DT_Tastaturen.Rows(90 + lKey).Item("Portionen"))
                    dirtable.Rows(lTblRow).Item("D_Zaehler") = Functions.fGetAuswahlText(Defines.eAuswahl.Zaehler, DT_Tastaturen.Rows(90 + lKey).Item("Zaehler"))
                    dirtable.Rows(lTblRow).Item("D_Becher") = Functions.fGetBecherText(DT_Tastaturen.Rows(90 + lKey).Item("Becher"))

                    lTblRow += 1
                End If
            Else
                ' For an option position only the first-block key is printed, labelled with the
                ' option's name, and the same position in blocks two to four is left out.
                If lKey < 24 Then 'Nur bei Options
                    dirtable.Rows.Add()
                    dirtable.Rows(lTblRow).Item("D_Key") = lKey + 90 + 1
                    dirtable.Rows(lTblRow).Item("D_PRL") = 0
                    dirtable.Rows(lTblRow).Item("D_Nr") = lKey Mod 24 + 1
                    dirtable.Rows(lTblRow).Item("D_ProdNb") = 0
                    dirtable.Rows(lTblRow).Item("D_Text") = Functions.fGetAuswahlText(Defines.eAuswahl.Options, DTKeyConv.Rows(lKey).Item("OptionDir"))
                    dirtable.Rows(lTblRow).Item("D_Rezeptur") = ""
                    dirtable.Rows(lTblRow).Item("D_OptionEn") = 0
                    dirtable.Rows(lTblRow).Item("D_Muehle") = Functions.fGetAuswahlText(Defines.eAuswahl.Muehle, 0)
                    dirtable.Rows(lTblRow).Item("D_Portionen") = ""
                    dirtable.Rows(lTblRow).Item("D_Zaehler") = ""
                    dirtable.Rows(lTblRow).Item("D_Becher") = ""

                    lTblRow += 1
                End If
            End If
        Next

        ' The table is named before it is wrapped in the returned view.
        dirtable.TableName = "TabelleForPrint"

        TabelleForPrint.Table = dirtable

        Return TabelleForPrint

    End Function

#End Region
End Class
