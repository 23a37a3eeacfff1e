' Builds and edits the data behind the keyboard setup tabs of the Tastatur control. A direct-key
' table and a 24-entry preselection table are generated as detached DataViews from the keyboard
' and key-conversion tables, while the ten-key grid is edited in place through its DataGridView
' events. An edit passes from CellBeginEdit, which blocks columns that do not fit the row's
' product, to CellEndEdit, which resolves a chosen recipe and writes the whole row back through
' T_TastaturenTableAdapter. CellFormatting colours cells whose percentage differs from 100 or
' whose recipe has no usable dosage, and it sets the shared gBecher before fSearchDosage reads it.
' fLoadTextsBedienung fills the captions and headers from gKonfTexteTable in the column named by
' gLangString.
Imports BrineTix.Defines


Partial Public Class Tastatur
    Inherits System.Windows.Forms.UserControl

#Region "Tasten"
    ''' <summary>
    ''' Returns one row per shown direct key, reading keyboard rows 90 to 185 (nKey 0 to 95) in
    ''' order. A slot is shown only if its key-conversion entry has OptionDir 0, and slots 48 to 95
    ''' also need a product whose type fits an enabled option. nRowNo counts the rows added so far,
    ''' so it indexes the row just created by Rows.Add.
    ''' </summary>
    Function fLoad_DirektTabelle() As DataView

        Dim xProdNb As Integer
        Dim xKeyConv_Option_En As Boolean
        Dim xKeyConv_Option_Ex As Boolean

        Dim xDataView As New DataView
        Dim xTastaturen_Table As New DataSet_BrauG3.T_TastaturenDataTable
        Dim xKeyConv_Table As New DataSet_BrauG3.T_KeyConvDataTable
        Dim xDirektTab As New Data.DataTable
        Dim nRowNo As Integer
        Dim nKey As Integer
        Dim nKeyConvOffset As Integer

        ' These two counts decide which products may appear in slots 48 and up: OptionDir 2 admits
        ' the espresso types and OptionDir 4 admits cold drinks, as tested in the loop below.
        If T_KeyConvTableAdapter.GetCountByOptionDir(2) > 0 Then
            xKeyConv_Option_En = True
        Else
            xKeyConv_Option_En = False
        End If

        If (T_KeyConvTableAdapter.GetCountByOptionDir(4) > 0) Then
            xKeyConv_Option_Ex = True
        Else
            xKeyConv_Option_Ex = False
        End If

        ' Keyboard rows are addressed by position, so the table must hold at least 186 rows for
        ' nKey 95 to reach row 185.
        xTastaturen_Table = Me.T_TastaturenTableAdapter.GetData()

        xDirektTab.Columns.Add("D_Key", GetType(Integer))
        xDirektTab.Columns.Add("D_Nr", GetType(Integer))
        xDirektTab.Columns.Add("D_PRL", GetType(Integer))
        ' The two checkbox columns are Boolean, as Z_ISternKaffee in the ten-key table.
        xDirektTab.Columns.Add("D_OptionEn", GetType(Boolean))
        xDirektTab.Columns.Add("D_Text", GetType(System.String))
        xDirektTab.Columns.Add("D_ProdNb", GetType(Integer))
        xDirektTab.Columns.Add("D_Muehle", GetType(System.String))
        xDirektTab.Columns.Add("D_Rezeptur", GetType(System.String))
        xDirektTab.Columns.Add("D_ISternKaffee", GetType(Boolean))
        ' These set the grid's checkbox columns, not the DataTable columns, so that a Boolean True
        ' or False in the bound data checks or clears the box.
        D_OptionEn.TrueValue = True : D_OptionEn.FalseValue = False
        D_ISternKaffee.TrueValue = True : D_ISternKaffee.FalseValue = False
        xDirektTab.Columns.Add("D_Portionen", GetType(System.String))
        xDirektTab.Columns.Add("D_Zaehler", GetType(System.String))
        xDirektTab.Columns.Add("D_Becher", GetType(System.String))

        ' KeyConv is also read by position, so it must hold at least 24 rows in the order of key
        ' numbers 1 to 24.
        xKeyConv_Table = Me.T_KeyConvTableAdapter.GetData()

        nRowNo = 0
        nKeyConvOffset = 0

        ' Example: nKey 50 reads keyboard row 140 and KeyConv row 2, and if kept gives D_Key 141,
        ' D_PRL 51 and D_Nr 3.
        For nKey = 0 To 95
            xProdNb = xTastaturen_Table.Rows(nKey + 90)("ProdNb")

            ' The 96 slots form four blocks of 24 that share the key numbers 1 to 24, so one
            ' KeyConv entry governs four slots.
            If xKeyConv_Table.Rows(nKey Mod 24)("OptionDir") = 0 Then


                'Nur geeignete Option der unteren Reihe übernehmen
                If nKey > 47 Then
                    ' A slot in the upper half with ProdNb 0 is skipped; with a product it is kept
                    ' only if it is cold and OptionDir 4 exists, or it is Espresso or
                    ' EspressoMitRahm and OptionDir 2 exists. The empty branches only fall through
                    ' to the row-building code.
                    If xProdNb > 0 Then                    
                        If (xKeyConv_Option_Ex = True) And (gProductAdapter.GetRowByProdNb(xProdNb).Rows(0)("Typ") = eProdType.Cold) Then
                            'Kaltgetränk
                        ElseIf (xKeyConv_Option_En = True) And ((gProductAdapter.GetRowByProdNb(xProdNb).Rows(0)("Typ") = eProdType.Espresso) Or (gProductAdapter.GetRowByProdNb(xProdNb).Rows(0)("Typ") = eProdType.EspressoMitRahm)) Then
                            'Heißgetränk
                        Else
                            Continue For
                        End If
                    Else
                        Continue For
                    End If

                End If

                xDirektTab.Rows.Add()
                xDirektTab.Rows(nRowNo)("D_Key") = nKey + 90 + 1
                xDirektTab.Rows(nRowNo)("D_PRL") = nKey + 1
                xDirektTab.Rows(nRowNo)("D_Nr") = nKey Mod 24 + 1
                xDirektTab.Rows(nRowNo)("D_ProdNb") = xProdNb
                ' Key labels are stored as bytes per language column and decoded with the system
                ' default encoding; recipe names below are decoded the same way.
                xDirektTab.Rows(nRowNo)("D_Text") = System.Text.Encoding.Default.GetString(CType(xTastaturen_Table.Rows(nKey + 90).Item(gLangString), Byte()))
                If xProdNb > 0 Then
                    ' GetRowByProdNb must return a row for every non-zero ProdNb on the keyboard,
                    ' since Rows(0) is read without a check.
                    xDirektTab.Rows(nRowNo)("D_Rezeptur") = System.Text.Encoding.Default.GetString(CType(Me.gProductAdapter.GetRowByProdNb(xProdNb).Rows(0)(gLangString), Byte()))
                Else
                    xDirektTab.Rows(nRowNo)("D_Rezeptur") = ""
                End If

                ' The stored OptionEn is shown only for slots 48 and above (key 139 on); all others show 0.
                If nKey > 47 Then
                    xDirektTab.Rows(nRowNo)("D_OptionEn") = xTastaturen_Table.Rows(nKey + 90)("OptionEn")
                Else
                    xDirektTab.Rows(nRowNo)("D_OptionEn") = 0
                End If
                xDirektTab.Rows(nRowNo)("D_ISternKaffee") = xTastaturen_Table.Rows(nKey + 90)("ISternKaffee")
                ' Mill, portions and counter are stored as numbers and shown as selection texts
                ' from fGetAuswahlText; the cup number is cast to eCupSize for fGetBecherText.
                xDirektTab.Rows(nRowNo)("D_Muehle") = fGetAuswahlText(eAuswahl.Muehle, CInt(xTastaturen_Table.Rows(nKey + 90)("Muehle")))

                xDirektTab.Rows(nRowNo)("D_Portionen") = fGetAuswahlText(eAuswahl.Portionen, CInt(xTastaturen_Table.Rows(nKey + 90)("Portionen")))
                xDirektTab.Rows(nRowNo)("D_Zaehler") = fGetAuswahlText(eAuswahl.Zaehler, CInt(xTastaturen_Table.Rows(nKey + 90)("Zaehler")))
                xDirektTab.Rows(nRowNo)("D_Becher") = fGetBecherText(CType(xTastaturen_Table.Rows(nKey + 90)("Becher"), eCupSize))

                nRowNo = nRowNo + 1
            End If

        Next nKey

        xDirektTab.TableName = "DirektTable"
        xDataView.Table = xDirektTab

        Return xDataView

    End Function


    ''' <summary>
    ''' Builds the preselection list: key numbers 1 to 24, each showing the selection text for the
    ''' OptionDir of KeyConv row 0 to 23 taken by position. Fewer than 24 KeyConv rows makes Rows(i)
    ''' throw.
    ''' </summary>
    Function fLoad_VorwahlTabelle() As DataView

        Dim xKeyConv_Table As New DataSet_BrauG3.T_KeyConvDataTable
        Dim xVorwahlTab As New Data.DataTable
        Dim xDataView As New Data.DataView

        xKeyConv_Table = Me.T_KeyConvTableAdapter.GetData()

        xVorwahlTab.Columns.Add("V_Key", GetType(Integer))
        xVorwahlTab.Columns.Add("V_Vorwahl", GetType(System.String))

        For i As Integer = 0 To 23
            xVorwahlTab.Rows.Add()
            xVorwahlTab.Rows(i)("V_Key") = i + 1
            xVorwahlTab.Rows(i)("V_Vorwahl") = fGetAuswahlText(eAuswahl.Options, CInt(xKeyConv_Table.Rows(i)("OptionDir")))
        Next i

        xVorwahlTab.TableName = "VorwahlTable"
        xDataView.Table = xVorwahlTab

        Return xDataView

    End Function


    ''' <summary>
    ''' Loads the product's dosage rows and asks fGetUsedDosNb whether a dosage can be used, given
    ''' the shared mixer-vent and product-motor tables, the sugar setting, gBecher and the dose
    ''' type. Callers must set gBecher first; CellFormatting does so from the row's cup cell. The
    ''' value left in xPeriNb is discarded.
    ''' </summary>
    Function fSearchDosage(ByVal ProdNb As Integer, ByVal ISternKaffee As Integer) As Boolean

        Dim xDosTable As New DataSet_Produkte.T_DosageDataTable

        xDosTable = Me.gDosageAdapter.GetRowsByProdNb(ProdNb)

        Dim xPeriNb As Integer
        Return fGetUsedDosNb(gMixerVentTable, gProdMotorTable, xDosTable, CType(gZucker, eZuckerausgabe), gBecher, CType(gDosTyp, eDosTypen), ISternKaffee, xPeriNb)


    End Function
#End Region


    ''' <summary>
    ''' Decides which ten-key cells may be edited inline. Text cells are never edited in the grid:
    ''' for a row with a product, a Popup_Texte dialog edits that key's texts, after which the whole
    ''' grid is rebound from fLoad_ZehnerTabelle so the new text shows; the inline edit is cancelled
    ''' in both cases.
    ''' </summary>
    Private Sub DataGrid_Zehner_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles DataGrid_Zehner.CellBeginEdit

        Dim xPopupTexte As Popup_Texte
        Dim xProdNb As Integer


        If (e.ColumnIndex = (DataGrid_Zehner.Columns("Z_Text").Index)) Then 'gewünschte Spalte
            If (DataGrid_Zehner.CurrentRow.Cells("Z_ProdNb").Value > 0) Then
                xPopupTexte = New Popup_Texte(0, CInt(DataGrid_Zehner.CurrentRow.Cells("Z_Key").Value), 0, 0)
                xPopupTexte.ShowDialog()
                Me.DataGrid_Zehner.DataSource = fLoad_ZehnerTabelle(False)
                e.Cancel = True
            Else
                e.Cancel = True
            End If

        ElseIf (e.ColumnIndex = (DataGrid_Zehner.Columns("Z_Muehle").Index)) Then
            ' A mill cannot be chosen for an empty key or for an Instant product.
            xProdNb = CInt(DataGrid_Zehner.CurrentRow.Cells("Z_ProdNb").Value)
            If (xProdNb = 0) Then
                e.Cancel = True
            Else
                If (gProductAdapter.GetRowByProdNb(xProdNb).Rows(0)("Klasse") = eProdClass.Instant) Then
                    e.Cancel = True
                End If

            End If

        ElseIf (e.ColumnIndex = (DataGrid_Zehner.Columns("Z_ISternKaffee").Index)) Then
            ' The bean-coffee flag cannot be changed for an empty key or for a Bohnen product.
            xProdNb = CInt(DataGrid_Zehner.CurrentRow.Cells("Z_ProdNb").Value)
            If (xProdNb = 0) Then
                e.Cancel = True
            Else
                If (gProductAdapter.GetRowByProdNb(xProdNb).Rows(0)("Klasse") = eProdClass.Bohnen) Then
                    e.Cancel = True
                End If
            End If

        End If


    End Sub

    ''' <summary>
    ''' Writes the whole row back, whatever column changed: a changed recipe is resolved first, then
    ''' UpdateZehner stores product, sugar, milk, coffee, counter, portions, cup and bean flag, and
    ''' UpdateZehnerMuehle stores the mill, both keyed by Z_KeyCode.
    ''' </summary>
    Private Sub DataGrid_Zehner_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGrid_Zehner.CellEndEdit

        Dim nSugar As Integer
        Dim nMilk As Integer
        Dim nCoffee As Integer
        Dim nProdNb As Integer
        Dim nPortionen As Integer
        Dim nZaehler As Integer
        Dim nMuehle As Integer
        Dim nBecher As Integer
        Dim nISternKaffee As Integer

        Dim byt_Text(40) As Byte
        Dim byt_Text1(40) As Byte
        Dim byt_Text2(40) As Byte
        Dim byt_Text3(40) As Byte
        Dim byt_Text4(40) As Byte
        Dim byt_Text5(40) As Byte
        Dim byt_Text6(40) As Byte

        Dim nKeyCode As Integer
        Dim nKey As Integer
        Dim xRezeptur As String

        nKeyCode = CInt(DataGrid_Zehner.CurrentRow.Cells("Z_KeyCode").Value)


                'Rezeptur geändert
        If (e.ColumnIndex = (DataGrid_Zehner.Columns("Z_Rezeptur").Index)) Then
            xRezeptur = DataGrid_Zehner.CurrentRow.Cells("Z_Rezeptur").Value.ToString()

            ' Clearing the recipe empties all six stored texts and the mill and resets the visible
            ' product, text, mill, bean flag and cup cells; those reset cell values are then read
            ' back below and saved with ProdNb 0.
            If (xRezeptur = "") Then
                nProdNb = 0

                byt_Text = System.Text.Encoding.Default.GetBytes("")
                Me.T_TastaturenTableAdapter.UpdateZehnerText(byt_Text, byt_Text, byt_Text, byt_Text, byt_Text, byt_Text, nKeyCode)
                Me.T_TastaturenTableAdapter.UpdateZehnerMuehle(0, nKeyCode)
                DataGrid_Zehner.CurrentRow.Cells("Z_ProdNb").Value = nProdNb
                DataGrid_Zehner.CurrentRow.Cells("Z_Text").Value = ""
                DataGrid_Zehner.CurrentRow.Cells("Z_Muehle").Value = fGetAuswahlText(eAuswahl.Muehle, 0)
                DataGrid_Zehner.CurrentRow.Cells("Z_ISternKaffee").Value = 0
                DataGrid_Zehner.CurrentRow.Cells("Z_Becher").Value = fGetBecherText(eCupSize.Medium)


            Else
                ' The recipe cell holds the product name as text; it is encoded with the default
                ' encoding, as it was decoded on load, and must match a product row, since Rows(0)
                ' is taken.
                nProdNb = CInt(gProductAdapter.GetRowByText(System.Text.Encoding.Default.GetBytes(xRezeptur)).Rows(0)("ProdNb"))

                ' Texts are written by Key while the other updates use KeyCode, so the key is
                ' looked up from the key code first.
                nKey = CInt(Me.T_TastaturenTableAdapter.GetRowByKeyCode(nKeyCode).Rows(0)("Key"))

                ' All six text columns of the product are copied onto the key; the grid shows only
                ' the one in gLangString.
                byt_Text1 = CType(Me.gProductAdapter.GetRowByProdNb(nProdNb).Rows(0)("Text_1"), Byte())
                byt_Text2 = CType(Me.gProductAdapter.GetRowByProdNb(nProdNb).Rows(0)("Text_2"), Byte())
                byt_Text3 = CType(Me.gProductAdapter.GetRowByProdNb(nProdNb).Rows(0)("Text_3"), Byte())
                byt_Text4 = CType(Me.gProductAdapter.GetRowByProdNb(nProdNb).Rows(0)("Text_4"), Byte())
                byt_Text5 = CType(Me.gProductAdapter.GetRowByProdNb(nProdNb).Rows(0)("Text_5"), Byte())
                byt_Text6 = CType(Me.gProductAdapter.GetRowByProdNb(nProdNb).Rows(0)("Text_6"), Byte())

                Me.T_TastaturenTableAdapter.UpdateTextByKey(byt_Text1, byt_Text2, byt_Text3, byt_Text4, byt_Text5, byt_Text6, nKey)

                DataGrid_Zehner.CurrentRow.Cells("Z_ProdNb").Value = nProdNb

                DataGrid_Zehner.CurrentRow.Cells("Z_Text").Value = CStr(System.Text.Encoding.Default.GetString(CType(Me.gProductAdapter.GetRowByProdNb(nProdNb).Rows(0).Item(gLangString), Byte())))
                If (gProductAdapter.GetRowByProdNb(nProdNb).Rows(0)("Klasse") = eProdClass.Instant) Then
                    DataGrid_Zehner.CurrentRow.Cells("Z_Muehle").Value = fGetAuswahlText(eAuswahl.Muehle, 0)
                Else
                    ' This reads the mill stored before this edit, because UpdateZehnerMuehle runs
                    ' only at the end; a non-Instant product on a key whose stored mill equals
                    ' eMuehle.Keine is shown with mill 1 and the bean flag cleared.
                    If (Me.T_TastaturenTableAdapter.GetRowByKeyCode(nKeyCode).Rows(0)("Muehle") = eMuehle.Keine) Then
                        DataGrid_Zehner.CurrentRow.Cells("Z_Muehle").Value = fGetAuswahlText(eAuswahl.Muehle, 1)
                        DataGrid_Zehner.CurrentRow.Cells("Z_ISternKaffee").Value = 0
                    End If
                End If

            End If

        Else
            ' For any other column, the product shown in the row is kept.
            nProdNb = DataGrid_Zehner.CurrentRow.Cells("Z_ProdNb").Value
        End If

        nSugar = DataGrid_Zehner.CurrentRow.Cells("Z_Sugar").Value
        nMilk = DataGrid_Zehner.CurrentRow.Cells("Z_Milk").Value
        nCoffee = DataGrid_Zehner.CurrentRow.Cells("Z_Coffee").Value

        ' The displayed selection texts and the cup text are mapped back to the numbers stored in
        ' the keyboard table.
        nPortionen = fGetAuswahlNbByText(eAuswahl.Portionen, DataGrid_Zehner.CurrentRow.Cells("Z_Portionen").Value)
        nZaehler = fGetAuswahlNbByText(eAuswahl.Zaehler, DataGrid_Zehner.CurrentRow.Cells("Z_Zaehler").Value)
        nMuehle = fGetAuswahlNbByText(eAuswahl.Muehle, DataGrid_Zehner.CurrentRow.Cells("Z_Muehle").Value.ToString())
        ' The checkbox value is Boolean and is stored as 1 or 0.
        nISternKaffee = If(DataGrid_Zehner.CurrentRow.Cells("Z_ISternKaffee").Value, 1, 0)
        nBecher = fGetCupSize(DataGrid_Zehner.CurrentRow.Cells("Z_Becher").Value.ToString())

        If nProdNb > 0 Then
            ' A Bohnen product is never saved with mill 0: mill 1 is forced and shown, for example
            ' when a bean recipe is kept while the mill cell still reads the text for 0.
            If (nMuehle = 0) And (gProductAdapter.GetRowByProdNb(nProdNb).Rows(0)("Klasse") = eProdClass.Bohnen) Then
                nMuehle = 1
                DataGrid_Zehner.CurrentRow.Cells("Z_Muehle").Value = fGetAuswahlText(eAuswahl.Muehle, nMuehle)
            End If
        End If

        Me.T_TastaturenTableAdapter.UpdateZehner(nProdNb, nSugar, nMilk, nCoffee, nZaehler, nPortionen, nBecher, nISternKaffee, nKeyCode)
        Me.T_TastaturenTableAdapter.UpdateZehnerMuehle(nMuehle, nKeyCode)

    End Sub

    ''' <summary>
    ''' Sugar, milk and coffee are percentages whose plain value is 100; any other value, such as 80
    ''' or 120, turns the cell light green. A recipe cell turns indian red when fSearchDosage finds
    ''' no dosage for that product, bean flag and cup.
    ''' </summary>
    Private Sub DataGrid_Zehner_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGrid_Zehner.CellFormatting

        Dim xProdNb As Integer
        ' Set when a cell holds its plain value, so that a colour set earlier on the cell's own
        ' Style is removed below; without that reset, a cell edited back to 100 would stay green.
        Dim xAlllocated As Boolean = False

        If (e.ColumnIndex = (DataGrid_Zehner.Columns("Z_Sugar").Index)) Then
            If (DataGrid_Zehner.Rows(e.RowIndex).Cells("Z_Sugar").Value <> 100) Then 'Änderung        
                DataGrid_Zehner.Rows(e.RowIndex).Cells("Z_Sugar").Style.BackColor = Color.LightGreen
                DataGrid_Zehner.Rows(e.RowIndex).Cells("Z_Sugar").Style.SelectionBackColor = Color.LightGreen
            Else
                xAlllocated = True
            End If

        End If

        If (e.ColumnIndex = (DataGrid_Zehner.Columns("Z_Milk").Index)) Then
            If DataGrid_Zehner.Rows(e.RowIndex).Cells("Z_Milk").Value <> 100 Then 'Änderung 
                DataGrid_Zehner.Rows(e.RowIndex).Cells("Z_Milk").Style.BackColor = Color.LightGreen
                DataGrid_Zehner.Rows(e.RowIndex).Cells("Z_Milk").Style.SelectionBackColor = Color.LightGreen
            Else
                xAlllocated = True
            End If

        End If

        If (e.ColumnIndex = (DataGrid_Zehner.Columns("Z_Coffee").Index)) Then
            If DataGrid_Zehner.Rows(e.RowIndex).Cells("Z_Coffee").Value <> 100 Then 'Änderung
                DataGrid_Zehner.Rows(e.RowIndex).Cells("Z_Coffee").Style.BackColor = Color.LightGreen
                DataGrid_Zehner.Rows(e.RowIndex).Cells("Z_Coffee").Style.SelectionBackColor = Color.LightGreen
            Else
                xAlllocated = True
            End If

        End If

        If (e.ColumnIndex = (DataGrid_Zehner.Columns("Z_Rezeptur").Index)) Then

            xProdNb = CInt(DataGrid_Zehner.Rows(e.RowIndex).Cells("Z_ProdNb").Value)

            ' gBecher is shared state read inside fSearchDosage, so it must be set from this row's
            ' cup before the check; formatting any recipe cell overwrites it.
            gBecher = fGetAuswahlNbByText(eAuswahl.Becher, DataGrid_Zehner.Rows(e.RowIndex).Cells("Z_Becher").Value)


            'Mixervder Dosis überprüfen
            If xProdNb > 0 Then
                Dim xISternKaffee As Integer = If(DataGrid_Zehner.Rows(e.RowIndex).Cells("Z_ISternKaffee").Value, 1, 0)

                If (fSearchDosage(xProdNb, xISternKaffee) = False) Then

                    DataGrid_Zehner.Rows(e.RowIndex).Cells("Z_Rezeptur").Style.BackColor = Color.IndianRed
                    DataGrid_Zehner.Rows(e.RowIndex).Cells("Z_Rezeptur").Style.SelectionBackColor = Color.IndianRed

                Else
                    xAlllocated = True
                End If

            Else
                xAlllocated = True
            End If


        End If

        ' The reset copies the grid's even-row or alternating-row colours by row parity, with row
        ' 0 counted as even, so the striping stays intact.
        If (xAlllocated = True) Then
            If (e.RowIndex Mod 2) = 0 Then
                DataGrid_Zehner.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.BackColor = DataGrid_Zehner.DefaultCellStyle.BackColor
                DataGrid_Zehner.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.SelectionBackColor = DataGrid_Zehner.DefaultCellStyle.SelectionBackColor
            Else
                DataGrid_Zehner.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.BackColor = DataGrid_Zehner.AlternatingRowsDefaultCellStyle.BackColor
                DataGrid_Zehner.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.SelectionBackColor = DataGrid_Zehner.AlternatingRowsDefaultCellStyle.SelectionBackColor
            End If
        End If


    End Sub


    ''' <summary>
    ''' Only the three percentage columns are checked here; edits in every other column pass
    ''' unchanged.
    ''' </summary>
    Private Sub DataGrid_Zehner_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGrid_Zehner.CellValidating

        If e.ColumnIndex = DataGrid_Zehner.Columns("Z_Sugar").Index Or e.ColumnIndex = DataGrid_Zehner.Columns("Z_Milk").Index Or e.ColumnIndex = DataGrid_Zehner.Columns("Z_Coffee").Index Then
            ' Percentages from 0 to 200 are accepted, and text that is no number is refused the
            ' same way. Cancel keeps the user in the cell, and text 175 takes the two bounds as {0}
            ' and {1}.
            If Not IsNumeric(e.FormattedValue) OrElse ((e.FormattedValue < 0) Or (e.FormattedValue > 200)) Then
                MsgBox(String.Format(gKonfTexteTable.Rows(175)(gLangString).ToString, "0", "200"), MsgBoxStyle.Critical, gKonfTexteTable.Rows(158)(gLangString).ToString)
                ' Mono validates the cell again once the form is active after the box, so the
                ' stored value is put back and the message comes once.
                DataGrid_Zehner.CancelEdit()
                e.Cancel = True
            End If
        End If


    End Sub

#Region "Texte und Sprache"

    ''' <summary>
    ''' Sets tab titles, group boxes, grid headers, labels and buttons from gKonfTexteTable rows in
    ''' the current gLangString column; shared headers such as text, recipe, portions and mill use
    ''' the same row in both grids. Calling it again after gLangString changes relabels the control,
    ''' and it returns 1 on its only path.
    ''' </summary>
    Function fLoadTextsBedienung() As Integer

        'Titel der Tastaturen
        Tab_ZehnerTastatur.Text = gKonfTexteTable.Rows(42)(gLangString).ToString
        Tab_Direkttastatur.Text = gKonfTexteTable.Rows(65)(gLangString).ToString

        'Gruppenboxen
        Me.GroupBox_Tastenwahl.Text = gKonfTexteTable.Rows(0)(gLangString).ToString
        Me.GroupBox_Tastenbelegung.Text = gKonfTexteTable.Rows(0)(gLangString).ToString
        Me.GroupBox_Legende.Text = gKonfTexteTable.Rows(212)(gLangString).ToString

        'Spaltenüberschriften Datagrids
        Me.DataGrid_Zehner.Columns("Z_KeyCode").HeaderText = gKonfTexteTable.Rows(21)(gLangString).ToString
        Me.DataGrid_Zehner.Columns("Z_Text").HeaderText = gKonfTexteTable.Rows(222)(gLangString).ToString
        Me.DataGrid_Zehner.Columns("Z_Rezeptur").HeaderText = gKonfTexteTable.Rows(5)(gLangString).ToString
        Me.DataGrid_Zehner.Columns("Z_ISternKaffee").HeaderText = gKonfTexteTable.Rows(315)(gLangString).ToString
        Me.DataGrid_Zehner.Columns("Z_Portionen").HeaderText = gKonfTexteTable.Rows(145)(gLangString).ToString
        Me.DataGrid_Zehner.Columns("Z_Zaehler").HeaderText = gKonfTexteTable.Rows(179)(gLangString).ToString
        Me.DataGrid_Zehner.Columns("Z_Muehle").HeaderText = gKonfTexteTable.Rows(149)(gLangString).ToString
        Me.DataGrid_Zehner.Columns("Z_Becher").HeaderText = gKonfTexteTable.Rows(37)(gLangString).ToString
        ' The " %" suffix marks the three columns whose values CellValidating limits to 0 to 200.
        Me.DataGrid_Zehner.Columns("Z_Sugar").HeaderText = gKonfTexteTable.Rows(45)(gLangString).ToString & " %"
        Me.DataGrid_Zehner.Columns("Z_Milk").HeaderText = gKonfTexteTable.Rows(46)(gLangString).ToString & " %"
        Me.DataGrid_Zehner.Columns("Z_Coffee").HeaderText = gKonfTexteTable.Rows(47)(gLangString).ToString & " %"


        Me.DataGrid_DirTastatur.Columns("D_Nr").HeaderText = gKonfTexteTable.Rows(69)(gLangString).ToString
        Me.DataGrid_DirTastatur.Columns("D_Text").HeaderText = gKonfTexteTable.Rows(222)(gLangString).ToString
        Me.DataGrid_DirTastatur.Columns("D_Rezeptur").HeaderText = gKonfTexteTable.Rows(5)(gLangString).ToString
        Me.DataGrid_DirTastatur.Columns("D_ISternKaffee").HeaderText = gKonfTexteTable.Rows(315)(gLangString).ToString
        Me.DataGrid_DirTastatur.Columns("D_Portionen").HeaderText = gKonfTexteTable.Rows(145)(gLangString).ToString
        Me.DataGrid_DirTastatur.Columns("D_Zaehler").HeaderText = gKonfTexteTable.Rows(179)(gLangString).ToString
        Me.DataGrid_DirTastatur.Columns("D_PRL").HeaderText = gKonfTexteTable.Rows(217)(gLangString).ToString
        Me.DataGrid_DirTastatur.Columns("D_Muehle").HeaderText = gKonfTexteTable.Rows(149)(gLangString).ToString
        Me.DataGrid_DirTastatur.Columns("D_OptionEn").HeaderText = gKonfTexteTable.Rows(220)(gLangString).ToString
        Me.DataGrid_DirTastatur.Columns("D_Becher").HeaderText = gKonfTexteTable.Rows(37)(gLangString).ToString

        Me.DataGrid_Vorwahl.Columns("V_Key").HeaderText = gKonfTexteTable.Rows(21)(gLangString).ToString
        Me.DataGrid_Vorwahl.Columns("V_Vorwahl").HeaderText = gKonfTexteTable.Rows(44)(gLangString).ToString

        'Letze Taste Text
        Me.Label_RTasteAktiv.Text = gKonfTexteTable.Rows(115)(gLangString).ToString & ":"

        'Optionsumschaltung
        Me.RichTextBox_UmschZweitbelegung.Text = _
            fGetParText(78) & ":"
        ' This text and the one just above come from fGetParText instead of gKonfTexteTable, each
        ' followed by a colon.
        Me.RichTextBox_UmschZweitbelInvers.Text = _
            fGetParText(56) & ":"

        'direkte Optionsumschaltung
        Me.Label_Erstbelegung.Text = gKonfTexteTable.Rows(71)(gLangString).ToString
        Me.Label_Zweitbelegung.Text = gKonfTexteTable.Rows(72)(gLangString).ToString
        Me.Label_OptErstbelegung.Text = gKonfTexteTable.Rows(213)(gLangString).ToString
        Me.Label_OptZweitbelegung.Text = gKonfTexteTable.Rows(214)(gLangString).ToString

        'GroupBox Legende
        Me.Label_Preisleitung.Text = gKonfTexteTable.Rows(216)(gLangString).ToString
        Me.Label_PRL.Text = gKonfTexteTable.Rows(217)(gLangString).ToString
        Me.Label_Anzeige.Text = gKonfTexteTable.Rows(230)(gLangString).ToString & ":"

        Me.Button_ZehnerBearbeiten.Text = gKonfTexteTable.Rows(223)(gLangString).ToString
        Me.Button_ZehnerLoeschen.Text = gKonfTexteTable.Rows(137)(gLangString).ToString

        Me.Button_DirektBearbeiten.Text = gKonfTexteTable.Rows(223)(gLangString).ToString
        Me.Button_DirektLoeschen.Text = gKonfTexteTable.Rows(137)(gLangString).ToString

        Return 1

    End Function
#End Region


End Class
