' Shows the products held in the live ProdG3 SQLite database, the dosing entries of the selected
' product, and a second product list used to refresh live products from an archive database. The
' constructor binds three product, sequence and dosage adapters to the live database and three to
' the archive, then fills both product grids, the dosage grid for the current product and all
' localized texts, in that order. Arrow keys or left clicks in the product grid reload the dosage
' grid, and the global marked-row variables keep each grid's chosen row across reloads. An update
' replaces the whole live file with the archive, copies one product, or copies the products
' missing from the live database. Single-product copies go through fInsertOrUpdateProduct, which
' also handles the import/export popup's event.
Imports System.Text
Imports Devart.Data.SQLite

Public Class Produkte_Definition

    ''' <summary>
    ''' Adapters whose names end in Adapter are bound to the live ProdG3 database in the
    ''' constructor, and the matching Archiv adapters to the archive database, so each table can be
    ''' read from both sides by choosing the adapter.
    ''' </summary>
    Private gDosageAdapter As New DataSet_ProdukteTableAdapters.T_DosageTableAdapter
    Private gDosageArchiv As New DataSet_ProdukteTableAdapters.T_DosageTableAdapter
    Private gProdseqAdapter As New DataSet_ProdukteTableAdapters.T_ProdSequenceTableAdapter
    Private gProdseqArchiv As New DataSet_ProdukteTableAdapters.T_ProdSequenceTableAdapter
    Private gProductAdapter As New DataSet_ProdukteTableAdapters.T_ProductTableAdapter
    Private gProductArchiv As New DataSet_ProdukteTableAdapters.T_ProductTableAdapter
    ''' <summary>
    ''' Only connection strings are set on these in the constructor; gConnProdG3 is also handed to
    ''' the dosing popup, printing, the import/export popup and the helper functions.
    ''' </summary>
    Private gConnBrauG3 As New SQLiteConnection
    Private gConnProdG3 As New SQLiteConnection
    Private gConnArchiv As New SQLiteConnection

    ''' <summary>
    ''' Declared WithEvents so that fInsertOrUpdateProduct can handle the popup's
    ''' InsertOrUpdateProduct event; each import or export click assigns a new instance here.
    ''' </summary>
    Private WithEvents ImportExportPopUp As Popup_RezepturenImportExport

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        gConnProdG3.ConnectionString = "DataSource=" & gDataPath & "Datenbanken\ProdG3.db"
        ' The three live adapters share one connection object, so all of them work on the same
        ' ProdG3.db under gDataPath.
        gProductAdapter.Connection = gConnProdG3
        gProdseqAdapter.Connection = gConnProdG3
        gDosageAdapter.Connection = gConnProdG3

        gConnBrauG3.ConnectionString = "DataSource=" & gDataPath & "Datenbanken\BrauG3.db"
        ' The archive database sits in its own folder under gDataPath; Button_UpdateProdukte_Click
        ' copies this file over the live database when all products are updated.
        gConnArchiv.ConnectionString = "DataSource=" & gDataPath & "Archive\Produkte\Produkte_Archiv.db"

        gProductArchiv.Connection = gConnArchiv
        gProdseqArchiv.Connection = gConnArchiv
        gDosageArchiv.Connection = gConnArchiv

        ' The update-tab list is filled before the main list, and the dosage grid is filled only
        ' after the main list has a current row to read the product number from.
        fLoad_ProdukteTabelleUpdateTab()
        fLoad_ProdukteTabelle()
        ' CurrentRow is read only when the list has rows, so an empty product list leaves the
        ' dosage grid unfilled.
        If (Me.DataGrid_Produktliste.Rows.Count > 0) Then
            fLoad_ProdukteDosierungenTabelle(Me.DataGrid_Produktliste.CurrentRow.Cells("PRO_ProdNb").Value, True)
        End If

        ' Texts are applied last, after every grid has been bound.
        fLoadText_Produkte_Definition()

    End Sub

    'load produktename table
    Function fLoad_ProdukteTabelle() As Integer

        ' Builds an unbound DataTable from the product numbers returned by fGetTastaturProdukte,
        ' binds it to DataGrid_Produktliste through a DataView and restores the remembered row;
        ' the return value is always 1.
        Dim lTabelleProdukteData As New DataTable
        Dim lProduktDataTable As New DataSet_Produkte.T_ProductDataTable
        ' Fixed buffer of 256 product numbers; fGetTastaturProdukte fills it, and its return value
        ' is taken as the count of valid entries.
        Dim prodNbArray(255) As Integer
        Dim typ As Integer
        Dim klasse As Integer
        Dim prodNb As Integer
        Dim counter As Integer
        Dim lDataProd As Integer
        Dim dataview As New DataView

        lTabelleProdukteData.Columns.Add("PRO_Key", GetType(Integer))
        lTabelleProdukteData.Columns.Add("PRO_ProdNb", GetType(Integer))
        lTabelleProdukteData.Columns.Add("PRO_Produkt", Type.GetType("System.String"))
        lTabelleProdukteData.Columns.Add("PRO_Klasse", Type.GetType("System.String"))
        lTabelleProdukteData.Columns.Add("PRO_Typ", Type.GetType("System.String"))
        lTabelleProdukteData.Columns.Add("PRO_Option", Type.GetType("System.String"))

        ' The upper bound is the count minus 1, so a count of 0 skips the loop and binds an empty
        ' table.
        For counter = 0 To fGetTastaturProdukte(prodNbArray, gConnProdG3, False) - 1
            prodNb = (prodNbArray(counter))
            ' Every listed product number is expected to have a T_Product row, because Rows(0) is
            ' read without a check.
            lProduktDataTable = gProductAdapter.GetRowByProdNb(CType(prodNb, Long))
            typ = (lProduktDataTable.Rows(0).Item("Typ"))
            klasse = (lProduktDataTable.Rows(0).Item("Klasse"))
            lDataProd = (lProduktDataTable.Rows(0).Item("OptionProdNb"))

            ' Rows are appended in loop order, so Rows(counter) is always the row just added;
            ' PRO_Key is the 1-based position, e.g. the third product gets 3.
            lTabelleProdukteData.Rows.Add()
            lTabelleProdukteData.Rows(counter).BeginEdit()
            lTabelleProdukteData.Rows(counter).Item("PRO_Key") = (counter + 1)
            lTabelleProdukteData.Rows(counter).Item("PRO_ProdNb") = prodNb
            ' Names are stored as byte arrays in the column named by gLangString and decoded with
            ' the system default code page; a NULL name leaves PRO_Produkt empty.
            If IsDBNull(lProduktDataTable.Rows(0).Item(gLangString)) = False Then
                lTabelleProdukteData.Rows(counter).Item("PRO_Produkt") = (System.Text.Encoding.Default.GetString(CType(lProduktDataTable.Rows(0).Item(gLangString), Byte())))
            End If

            ' The stored class and type numbers are used as indexes into gsKlasse and gsTyp to get
            ' the display text.
            lTabelleProdukteData.Rows(counter).Item("PRO_Klasse") = (gsKlasse(klasse))
            lTabelleProdukteData.Rows(counter).Item("PRO_Typ") = (gsTyp(typ))
            ' An OptionProdNb of 0 means no option product and shows an empty cell; any other
            ' value triggers a second lookup for the option product's name in the same language
            ' column.
            If (lDataProd = 0) Then
                lTabelleProdukteData.Rows(counter).Item("PRO_Option") = ""
            Else
                Dim optionName As Object = gProductAdapter.GetRowByProdNb(CType(lDataProd, Long)).Rows(0).Item(gLangString)
                If Not IsDBNull(optionName) Then
                    lTabelleProdukteData.Rows(counter).Item("PRO_Option") = System.Text.Encoding.Default.GetString(CType(optionName, Byte()))
                End If
            End If

            lTabelleProdukteData.Rows(counter).EndEdit()
        Next counter

        lTabelleProdukteData.TableName = "ProduktListe"
        dataview.Table = lTabelleProdukteData
        Me.DataGrid_Produktliste.DataSource() = dataview

        ' gProdDef_MarkedRow outlives reloads; if it points past the end, e.g. 5 when only 3 rows
        ' remain, it is reset to 0 before the current cell is set.
        If Me.DataGrid_Produktliste.Rows.Count > 0 Then
            If gProdDef_MarkedRow >= Me.DataGrid_Produktliste.Rows.Count Then gProdDef_MarkedRow = 0

            Me.DataGrid_Produktliste.CurrentCell = Me.DataGrid_Produktliste.Rows(gProdDef_MarkedRow).Cells("PRO_Key")
        End If

        Return 1

    End Function

    ''' <summary>
    ''' Same construction as fLoad_ProdukteTabelle, but it lists every product from fGetAlleProdukte
    ''' and binds DataGridUpdateProduktliste, whose current row the marked-product update and the
    ''' import/export buttons read.
    ''' </summary>
    Function fLoad_ProdukteTabelleUpdateTab() As Integer

        Dim lTabelleProdukteData As New DataTable
        Dim lProduktDataTable As New DataSet_Produkte.T_ProductDataTable
        Dim prodNbArray(255) As Integer
        Dim typ As Integer
        Dim klasse As Integer
        Dim prodNb As Integer
        Dim counter As Integer
        Dim lDataProd As Integer
        Dim dataview As New DataView

        lTabelleProdukteData.Columns.Add("PRO_Key", GetType(Integer))
        lTabelleProdukteData.Columns.Add("PRO_ProdNb", GetType(Integer))
        lTabelleProdukteData.Columns.Add("PRO_Produkt", Type.GetType("System.String"))
        lTabelleProdukteData.Columns.Add("PRO_Klasse", Type.GetType("System.String"))
        lTabelleProdukteData.Columns.Add("PRO_Typ", Type.GetType("System.String"))
        lTabelleProdukteData.Columns.Add("PRO_Option", Type.GetType("System.String"))

        ' fGetAlleProdukte fills the same 256-entry buffer, and its return value bounds the loop.
        For counter = 0 To fGetAlleProdukte(prodNbArray, gConnProdG3, False) - 1
            prodNb = (prodNbArray(counter))
            lProduktDataTable = gProductAdapter.GetRowByProdNb(CType(prodNb, Long))
            typ = (lProduktDataTable.Rows(0).Item("Typ"))
            klasse = (lProduktDataTable.Rows(0).Item("Klasse"))
            lDataProd = (lProduktDataTable.Rows(0).Item("OptionProdNb"))

            lTabelleProdukteData.Rows.Add()
            lTabelleProdukteData.Rows(counter).BeginEdit()
            lTabelleProdukteData.Rows(counter).Item("PRO_Key") = (counter + 1)
            lTabelleProdukteData.Rows(counter).Item("PRO_ProdNb") = prodNb
            If IsDBNull(lProduktDataTable.Rows(0).Item(gLangString)) = False Then
                lTabelleProdukteData.Rows(counter).Item("PRO_Produkt") = (System.Text.Encoding.Default.GetString(CType(lProduktDataTable.Rows(0).Item(gLangString), Byte())))
            End If

            lTabelleProdukteData.Rows(counter).Item("PRO_Klasse") = (gsKlasse(klasse))
            lTabelleProdukteData.Rows(counter).Item("PRO_Typ") = (gsTyp(typ))
            If (lDataProd = 0) Then
                lTabelleProdukteData.Rows(counter).Item("PRO_Option") = ""
            Else
                Dim optionName As Object = gProductAdapter.GetRowByProdNb(CType(lDataProd, Long)).Rows(0).Item(gLangString)
                If Not IsDBNull(optionName) Then
                    lTabelleProdukteData.Rows(counter).Item("PRO_Option") = System.Text.Encoding.Default.GetString(CType(optionName, Byte()))
                End If
            End If

            lTabelleProdukteData.Rows(counter).EndEdit()
        Next counter

        lTabelleProdukteData.TableName = "ProduktListe"
        dataview.Table = lTabelleProdukteData
        Me.DataGridUpdateProduktliste.DataSource() = dataview

        If Me.DataGridUpdateProduktliste.Rows.Count > 0 Then
            ' Restores gProdDefUpdateTab_MarkedRow, falling back to the first row when the
            ' remembered index no longer exists; the cell is picked from the grid column
            ' PROUT_Key.
            If gProdDefUpdateTab_MarkedRow >= Me.DataGridUpdateProduktliste.Rows.Count Then gProdDefUpdateTab_MarkedRow = 0

            Me.DataGridUpdateProduktliste.CurrentCell = Me.DataGridUpdateProduktliste.Rows(gProdDefUpdateTab_MarkedRow).Cells("PROUT_Key")
        End If

        Return 1

    End Function

    'load produkteseq table
    Function fLoad_ProdukteDosierungenTabelle(ByVal ProdNb As Integer, ByVal bMarkTickRow As Boolean) As Integer

        ' Fills the dosage grid for ProdNb and puts a tick image on each entry that fits the
        ' machine's parameters, with at most one tick per cup-size branch (the values of
        ' parameters 109, 73 and 102). The current cell then goes to a ticked row or to the
        ' remembered row. The return value is always 1.
        Dim lBechergroessePresent As Boolean = False
        Dim lBecher109Present As Boolean
        Dim lBecher73Present As Boolean
        Dim lBecher102Present As Boolean
        Dim lHakenFuer109 As Boolean
        Dim lHakenFuer73 As Boolean
        Dim lHakenFuer102 As Boolean
        Dim lBecher102Row As Integer
        Dim lBecher73Row As Integer
        Dim lBecher109Row As Integer
        Dim lproduktPresent As Boolean = False
        Dim lTabelleDosierungData As New DataTable
        Dim zuckerfunction As Integer
        Dim bechfunction As Integer
        Dim lBecherPar102 As Integer
        Dim lBecherPar109 As Integer
        Dim lzutat1 As Integer
        Dim lzutat2 As Integer
        Dim lzutat3 As Integer
        Dim lRowBehalter As Integer
        Dim lZutatenArray(4) As Integer
        Dim lMixernb As Integer
        Dim lSelectedRow As Integer
        Dim lTabLanguage As Integer
        Dim lIFoundZaehler As Integer
        Dim lHakenCounter As Integer
        Dim lDosingSequenceDataView As New DataView
        Dim lDosageDataTable As New DataSet_Produkte.T_DosageDataTable
        Dim lMixerVentileDataTable As New BrineTix.DataSet_BrauG3.T_MixerVentileDataTable
        Dim lProduktMotorDataTable As New BrineTix.DataSet_BrauG3.T_ProduktMotorenDataTable
        Dim lXLEnabled As Boolean
        Dim lSmallEnabled As Boolean
        Dim lSchieber As Defines.eSchieber
        Dim lEinAus As Defines.eEinAus
        Dim lZusatzZutat As Boolean = False

        lBecher109Present = False
        lBecher73Present = False
        lBecher102Present = False
        lHakenFuer109 = False
        lHakenFuer73 = False
        lHakenFuer102 = False
        lBecher102Row = 0
        lBecher73Row = 0
        lBecher109Row = 0
        lSelectedRow = 0
        lHakenCounter = 0

        ' Parameter 72 is the sugar setting and parameters 73, 102 and 109 are the three cup-size
        ' values a dosage row may match; each is read once per call.
        zuckerfunction = T_ParTableAdapter.GetRowByParNb(72).Rows(0).Item("ParVal")
        bechfunction = T_ParTableAdapter.GetRowByParNb(73).Rows(0).Item("ParVal")
        lBecherPar102 = T_ParTableAdapter.GetRowByParNb(102).Rows(0).Item("ParVal")
        lBecherPar109 = T_ParTableAdapter.GetRowByParNb(109).Rows(0).Item("ParVal")

        ' Parameter 71 is remapped to the DosTyp value a row must carry: 0 or 2 give 1, 1 gives 0,
        ' 4 or 5 give 3, and anything else, e.g. 3, gives 2.
        lTabLanguage = T_ParTableAdapter.GetRowByParNb(71).Rows(0).Item("ParVal")
        If lTabLanguage = 0 Or lTabLanguage = 2 Then
            lTabLanguage = 1
        ElseIf lTabLanguage = 1 Then
            lTabLanguage = 0
        ElseIf lTabLanguage = 5 Or lTabLanguage = 4 Then
            lTabLanguage = 3
        Else
            lTabLanguage = 2
        End If


        ' Mixer valves and product motors are loaded once and checked against every dosage row
        ' below.
        lMixerVentileDataTable = T_MixerVentileTableAdapter.GetData
        lProduktMotorDataTable = T_ProduktMotorenTableAdapter.GetData

        lTabelleDosierungData.Columns.Add("PRBE_Nr", GetType(Integer))
        lTabelleDosierungData.Columns.Add("PRBE_DosNb", GetType(Integer))
        lTabelleDosierungData.Columns.Add("PRBE_Beschreibung", Type.GetType("System.String"))
        lTabelleDosierungData.Columns.Add("PRBE_DosTyp", Type.GetType("System.String"))
        lTabelleDosierungData.Columns.Add("PRBE_Becher", Type.GetType("System.String"))
        lTabelleDosierungData.Columns.Add("PRBE_Zucker", Type.GetType("System.String"))
        lTabelleDosierungData.Columns.Add("PRBE_Datum", Type.GetType("System.String"))
        lTabelleDosierungData.Columns.Add("PRBE_Zeit", Type.GetType("System.String"))
        lTabelleDosierungData.Columns.Add("PRBE_Version", Type.GetType("System.String"))
        lTabelleDosierungData.Columns.Add("PRBE_Used", GetType(System.Drawing.Bitmap))


        ' Only when parameter 65 equals the touch keyboard type do the touch tables and parameters
        ' 80 and 108 decide whether the 102 and 109 cup sizes are allowed; on other keyboards both
        ' are allowed with slider Zwei and Ein.
        If T_ParTableAdapter.GetRowByParNb(65).Rows(0).Item("ParVal") = Defines.eTastaturTyp.Touch Then
            CheckXLAndSmallEnabled(ProdNb, lXLEnabled, lSmallEnabled)
            lSchieber = T_ParTableAdapter.GetRowByParNb(80).Rows(0).Item("ParVal")
            lEinAus = T_ParTableAdapter.GetRowByParNb(108).Rows(0).Item("ParVal")
        Else
            lXLEnabled = True
            lSmallEnabled = True
            lSchieber = Defines.eSchieber.Zwei
            lEinAus = Defines.eEinAus.Ein
        End If

        ' Dosage rows come back in a fixed order, and one grid row is appended per dosage row, so
        ' index cntr is the same in both tables.
        lDosageDataTable = gDosageAdapter.GetRowsByProdNb(CType(ProdNb, Long))

        If lDosageDataTable.Rows.Count() > 0 Then
            For cntr = 0 To lDosageDataTable.Rows.Count() - 1
                ' Reset for every row, so a row is ticked only if it passes all checks below.
                lBechergroessePresent = False
                lZutatenArray(0) = (lDosageDataTable.Rows(cntr).Item("Zutat1"))
                lZutatenArray(1) = (lDosageDataTable.Rows(cntr).Item("Zutat2"))
                lZutatenArray(2) = (lDosageDataTable.Rows(cntr).Item("Zutat3"))
                lZutatenArray(3) = (lDosageDataTable.Rows(cntr).Item("Zutat4"))
                lMixernb = (lDosageDataTable.Rows(cntr).Item("Mixer"))

                ' Ingredient codes are normalized in place: above 2000 is a valve-bound ingredient
                ' plus 2000, between 1000 and 2000 a motor-bound ingredient plus 1000, and a plain
                ' code above 0 (except 12) must have a motor. Any code left at 1000 or more makes
                ' the row fail the filter.
                For count = 0 To 3
                    ' A code such as 2005 is cleared to 0 when any valve row lists ingredient 5 in
                    ' Zutat1 to Zutat3; without a match it stays above 2000 and the row is
                    ' rejected.
                    If (lZutatenArray(count) > 2000) Then
                        'delete zutat if vent is select in same time
                        For cntr2 = 0 To ((lMixerVentileDataTable.Rows.Count() - 1))
                            lzutat1 = (lMixerVentileDataTable.Rows(cntr2).Item("Zutat1"))
                            lzutat2 = (lMixerVentileDataTable.Rows(cntr2).Item("Zutat2"))
                            lzutat3 = (lMixerVentileDataTable.Rows(cntr2).Item("Zutat3"))
                            If ((lZutatenArray(count) = lzutat1 + 2000) Or (lZutatenArray(count) = lzutat2 + 2000) Or (lZutatenArray(count) = lzutat3 + 2000)) Then
                                lZutatenArray(count) = 0
                            End If
                        Next
                    ElseIf (lZutatenArray(count) > 1000) Then
                        'delete zutat if motor is select in same time
                        For cntr2 = 0 To ((lProduktMotorDataTable.Rows.Count() - 1))
                            ' A code such as 1007 is cleared to 0 when a motor row has ingredient
                            ' 7; otherwise it stays at 1007 and rejects the row.
                            lzutat1 = (lProduktMotorDataTable.Rows(cntr2).Item("Zutat"))
                            If (lZutatenArray(count) = lzutat1 + 1000) Then
                                lZutatenArray(count) = 0
                            End If
                        Next

                    ElseIf (lZutatenArray(count) > 0) And lZutatenArray(count) <> 12 Then
                        ' A plain ingredient without a motor row is set to 1000, which rejects the
                        ' row; code 12 is exempt from this check.
                        lproduktPresent = False
                        For cntr2 = 0 To ((lProduktMotorDataTable.Rows.Count() - 1))
                            lzutat1 = (lProduktMotorDataTable.Rows(cntr2).Item("Zutat"))
                            If (lZutatenArray(count) = lzutat1) Then
                                lproduktPresent = True
                            End If
                        Next
                        If lproduktPresent = False Then
                            lZutatenArray(count) = 1000
                        End If
                    End If

                Next

                ' A row qualifies only if its cup size is the parameter 73 value, or the 102 value
                ' with slider Zwei and XL enabled, or the 109 value with Ein and Small enabled;
                ' its DosTyp must equal the remapped language, its sugar setting must match
                ' parameter 72 or be Keine, and all four ingredient codes must be below 1000.
                If ((lDosageDataTable.Rows(cntr).Item("Bechergroesse") = bechfunction Or _
                (lDosageDataTable.Rows(cntr).Item("Bechergroesse") = lBecherPar102 And lSchieber = Defines.eSchieber.Zwei And lXLEnabled) Or _
                (lDosageDataTable.Rows(cntr).Item("Bechergroesse") = lBecherPar109 And lEinAus = Defines.eEinAus.Ein And lSmallEnabled)) And _
                lDosageDataTable.Rows(cntr).Item("DosTyp") = lTabLanguage And _
                (lDosageDataTable.Rows(cntr).Item("Zuckerausgabe") = zuckerfunction Or lDosageDataTable.Rows(cntr).Item("Zuckerausgabe") = Defines.eZuckerausgabe.Keine) And _
                (lZutatenArray(0) < 1000 And lZutatenArray(1) < 1000 And lZutatenArray(2) < 1000 And lZutatenArray(3) < 1000)) Then
                    ' Both counters start at 0, so a row with Mixer 0 skips the valve check and
                    ' passes the test after it.
                    lRowBehalter = 0
                    lIFoundZaehler = 0
                    If lMixernb <> 0 Then
                        For cntr2 = 0 To ((lMixerVentileDataTable.Rows.Count() - 1))
                            lzutat1 = (lMixerVentileDataTable.Rows(cntr2).Item("Zutat1"))
                            lzutat2 = (lMixerVentileDataTable.Rows(cntr2).Item("Zutat2"))
                            lzutat3 = (lMixerVentileDataTable.Rows(cntr2).Item("Zutat3"))

                            If ((lzutat1 <> 0 And (lzutat1 = lZutatenArray(0) Or lzutat1 = lZutatenArray(1) Or lzutat1 = lZutatenArray(2) Or lzutat1 = lZutatenArray(3)))) Or _
                            ((lzutat2 <> 0 And (lzutat2 = lZutatenArray(0) Or lzutat2 = lZutatenArray(1) Or lzutat2 = lZutatenArray(2) Or lzutat2 = lZutatenArray(3)))) Or _
                            ((lzutat3 <> 0 And (lzutat3 = lZutatenArray(0) Or lzutat3 = lZutatenArray(1) Or lzutat3 = lZutatenArray(2) Or lzutat3 = lZutatenArray(3)))) Then
                                ' Counts valve rows that hold at least one of the row's nonzero
                                ' ingredients, e.g. ingredients 5 and 7 spread over two valve rows
                                ' give 2.
                                lRowBehalter += 1
                            End If
                        Next cntr2

                        ' When exactly one valve row holds the ingredients, no further matching is
                        ' done; lRowBehalter stays 1, so only a row with Mixer 1 passes.
                        If lRowBehalter <> 1 Then
                            ' lIFoundZaehler starts as the number of nonzero ingredients, and each
                            ' valve row that holds the ingredient group expected for this mixer
                            ' number subtracts that group's size.
                            For cntr2 = 0 To 3
                                If lZutatenArray(cntr2) <> 0 Then
                                    lIFoundZaehler += 1
                                End If
                            Next
                            For cntr2 = 0 To ((lMixerVentileDataTable.Rows.Count() - 1))
                                lzutat1 = (lMixerVentileDataTable.Rows(cntr2).Item("Zutat1"))
                                lzutat2 = (lMixerVentileDataTable.Rows(cntr2).Item("Zutat2"))
                                lzutat3 = (lMixerVentileDataTable.Rows(cntr2).Item("Zutat3"))
                                ' With Mixer 4, ingredients 1 to 3 together on one valve row
                                ' subtract 3; otherwise a valve row holding ingredient 4 subtracts
                                ' 1; reaching 0 sets lRowBehalter to 4.
                                If (lMixernb = 4) Then
                                    If (lZutatenArray(0) <> 0 And (lZutatenArray(1) <> 0) And lZutatenArray(2) <> 0) And (((lZutatenArray(0) = lzutat1) Or (lZutatenArray(0) = lzutat2) Or (lZutatenArray(0) = lzutat3))) And _
                                    (((lZutatenArray(1) = lzutat1) Or (lZutatenArray(1) = lzutat2) Or (lZutatenArray(1) = lzutat3))) And _
                                    (((lZutatenArray(2) = lzutat1) Or (lZutatenArray(2) = lzutat2) Or (lZutatenArray(2) = lzutat3))) Then
                                        lIFoundZaehler = lIFoundZaehler - 3
                                    ElseIf (lZutatenArray(3) <> 0) And (((lZutatenArray(3) = lzutat1) Or (lZutatenArray(3) = lzutat2) Or (lZutatenArray(3) = lzutat3))) Then
                                        lIFoundZaehler = lIFoundZaehler - 1
                                    End If
                                    If lIFoundZaehler = 0 Then lRowBehalter = 4
                                ElseIf (lMixernb = 3) Then
                                    ' With Mixer 3 the ingredients are matched in pairs (1 and 2,
                                    ' then 3 and 4), or ingredient 3 alone when ingredient 4 is 0;
                                    ' reaching 0 sets lRowBehalter to 3.
                                    If (lZutatenArray(0) <> 0 And lZutatenArray(1) <> 0) And (((lZutatenArray(0) = lzutat1) Or (lZutatenArray(0) = lzutat2) Or (lZutatenArray(0) = lzutat3))) And _
                                    (((lZutatenArray(1) = lzutat1) Or (lZutatenArray(1) = lzutat2) Or (lZutatenArray(1) = lzutat3))) Then
                                        lIFoundZaehler = lIFoundZaehler - 2

                                    ElseIf (lZutatenArray(2) <> 0 And lZutatenArray(3) <> 0) And (((lZutatenArray(2) = lzutat1) Or (lZutatenArray(2) = lzutat2) Or (lZutatenArray(2) = lzutat3))) And _
                                    (((lZutatenArray(3) = lzutat1) Or (lZutatenArray(3) = lzutat2) Or (lZutatenArray(3) = lzutat3))) Then
                                        lIFoundZaehler = lIFoundZaehler - 2


                                    ElseIf lZutatenArray(2) <> 0 And lZutatenArray(3) = 0 And (((lZutatenArray(2) = lzutat1) Or (lZutatenArray(2) = lzutat2) Or (lZutatenArray(2) = lzutat3))) Then
                                        lIFoundZaehler = lIFoundZaehler - 1
                                    End If
                                    If lIFoundZaehler = 0 Then lRowBehalter = 3
                                ElseIf lMixernb = 2 Then
                                    ' With Mixer 2, ingredient 1 may sit on one valve row and
                                    ' ingredients 2 to 4 (or the nonzero leading part of them) on
                                    ' another. Example: ingredients 5, 7, 0, 0 start the count at
                                    ' 2; the row with 5 subtracts 1 and the row with 7 subtracts
                                    ' 1, so the count reaches 0 and lRowBehalter becomes 2.
                                    If lZutatenArray(0) <> 0 And (((lZutatenArray(0) = lzutat1) Or (lZutatenArray(0) = lzutat2) Or (lZutatenArray(0) = lzutat3))) Then
                                        lIFoundZaehler = lIFoundZaehler - 1
                                    ElseIf lZutatenArray(1) <> 0 And lZutatenArray(2) <> 0 And lZutatenArray(3) <> 0 And (((lZutatenArray(1) = lzutat1) Or (lZutatenArray(1) = lzutat2) Or (lZutatenArray(1) = lzutat3))) And _
                                    (((lZutatenArray(2) = lzutat1) Or (lZutatenArray(2) = lzutat2) Or (lZutatenArray(2) = lzutat3))) And _
                                    (((lZutatenArray(3) = lzutat1) Or (lZutatenArray(3) = lzutat2) Or (lZutatenArray(3) = lzutat3))) Then
                                        lIFoundZaehler = lIFoundZaehler - 3
                                    ElseIf lZutatenArray(1) <> 0 And lZutatenArray(2) <> 0 And lZutatenArray(3) = 0 And (((lZutatenArray(1) = lzutat1) Or (lZutatenArray(1) = lzutat2) Or (lZutatenArray(1) = lzutat3))) And _
                                   (((lZutatenArray(2) = lzutat1) Or (lZutatenArray(2) = lzutat2) Or (lZutatenArray(2) = lzutat3))) Then
                                        lIFoundZaehler = lIFoundZaehler - 2
                                    ElseIf lZutatenArray(1) <> 0 And lZutatenArray(2) = 0 And lZutatenArray(3) = 0 And (((lZutatenArray(1) = lzutat1) Or (lZutatenArray(1) = lzutat2) Or (lZutatenArray(1) = lzutat3))) Then
                                        lIFoundZaehler = lIFoundZaehler - 1
                                    End If
                                    If lIFoundZaehler = 0 Then lRowBehalter = 2
                                End If
                            Next cntr2
                        End If
                    End If


                    ' The row is accepted when the valve matching reached exactly 0 and gave the
                    ' row's own mixer number, e.g. Mixer 2 with lRowBehalter 2, or Mixer 0 with
                    ' both still 0.
                    If (lMixernb = lRowBehalter And lIFoundZaehler = 0) Then
                        ' Ingredient code 1 in any position marks the row as having the extra
                        ' ingredient, which decides whether it may take the tick from an earlier
                        ' row of the same cup size.
                        If lZutatenArray(0) = 1 Or lZutatenArray(1) = 1 Or lZutatenArray(2) = 1 Or lZutatenArray(3) = 1 Then
                            lZusatzZutat = True
                        Else
                            lZusatzZutat = False
                        End If

                        ' Branches are tested in the order 109, 73, 102, so if two parameters hold
                        ' the same cup size, the earlier branch takes the row.
                        If (lDosageDataTable.Rows(cntr).Item("Bechergroesse") = lBecherPar109) Then
                            If (lBecher109Present = False) Then
                                lBecher109Present = True
                                lBechergroessePresent = True
                                lBecher109Row = cntr
                            ElseIf lZusatzZutat And lBecherPar109 = 4 And lHakenFuer109 = False Then
                                ' The first accepted row of a cup size keeps the tick, unless a
                                ' later row has the extra ingredient and the cup parameter is 4.
                                ' In that case the earlier row loses its tick, this row takes it,
                                ' and the swap happens only once per cup size.
                                lTabelleDosierungData.Rows(lBecher109Row).BeginEdit()
                                lTabelleDosierungData.Rows(lBecher109Row).Item("PRBE_Used") = My.Resources.KeinHaken
                                lTabelleDosierungData.Rows(lBecher109Row).EndEdit()
                                lBecher109Row = cntr
                                lBechergroessePresent = True
                                lHakenCounter -= 1
                                lHakenFuer109 = True
                            End If
                        ElseIf (lDosageDataTable.Rows(cntr).Item("Bechergroesse") = bechfunction) Then
                            If (lBecher73Present = False) Then
                                lBecher73Present = True
                                lBechergroessePresent = True
                                lBecher73Row = cntr
                            ElseIf lZusatzZutat And bechfunction = 4 And lHakenFuer73 = False Then
                                lTabelleDosierungData.Rows(lBecher73Row).BeginEdit()
                                lTabelleDosierungData.Rows(lBecher73Row).Item("PRBE_Used") = My.Resources.KeinHaken
                                lTabelleDosierungData.Rows(lBecher73Row).EndEdit()
                                lBecher73Row = cntr
                                lBechergroessePresent = True
                                lHakenCounter -= 1
                                lHakenFuer73 = True
                            End If
                        ElseIf (lDosageDataTable.Rows(cntr).Item("Bechergroesse") = lBecherPar102) Then
                            If (lBecher102Present = False) Then
                                lBecher102Present = True
                                lBechergroessePresent = True
                                lBecher102Row = cntr
                            ElseIf lZusatzZutat And lBecherPar102 = 4 And lHakenFuer102 = False Then
                                lTabelleDosierungData.Rows(lBecher102Row).BeginEdit()
                                lTabelleDosierungData.Rows(lBecher102Row).Item("PRBE_Used") = My.Resources.KeinHaken
                                lTabelleDosierungData.Rows(lBecher102Row).EndEdit()
                                lBecher102Row = cntr
                                lBechergroessePresent = True
                                lHakenCounter -= 1
                                lHakenFuer102 = True
                            End If
                        End If
                    End If
                End If
                ' A grid row is added for every dosage row, ticked or not, so the grid always has
                ' as many rows as lDosageDataTable.
                lTabelleDosierungData.Rows.Add()
                lTabelleDosierungData.Rows(cntr).BeginEdit()
                If lBechergroessePresent Then
                    lTabelleDosierungData.Rows(cntr).Item("PRBE_Used") = My.Resources.Haken
                    ' lSelectedRow ends as the last ticked row whose cup size equals parameter 73,
                    ' and stays 0 if no such row is ticked.
                    If (lDosageDataTable.Rows(cntr).Item("Bechergroesse") = T_ParTableAdapter.GetRowByParNb(73).Rows(0).Item("ParVal")) Then
                        lSelectedRow = cntr
                    End If
                    lHakenCounter = lHakenCounter + 1
                Else
                    lTabelleDosierungData.Rows(cntr).Item("PRBE_Used") = My.Resources.KeinHaken
                End If

                lTabelleDosierungData.Rows(cntr).Item("PRBE_Nr") = cntr + 1
                lTabelleDosierungData.Rows(cntr).Item("PRBE_DosNb") = (lDosageDataTable.Rows(cntr).Item("DosNb"))
                lTabelleDosierungData.Rows(cntr).Item("PRBE_Beschreibung") = (lDosageDataTable.Rows(cntr).Item("Beschreibung").ToString())
                lTabelleDosierungData.Rows(cntr).Item("PRBE_DosTyp") = (fGetAuswahlText(Defines.eAuswahl.DosTyp, (lDosageDataTable.Rows(cntr).Item("DosTyp"))))
                lTabelleDosierungData.Rows(cntr).Item("PRBE_Becher") = (fGetParValText(73, (lDosageDataTable.Rows(cntr).Item("Bechergroesse"))))
                lTabelleDosierungData.Rows(cntr).Item("PRBE_Zucker") = (fGetParValText(72, (lDosageDataTable.Rows(cntr).Item("Zuckerausgabe"))))
                lTabelleDosierungData.Rows(cntr).Item("PRBE_Datum") = (lDosageDataTable.Rows(cntr).Item("Datum"))
                lTabelleDosierungData.Rows(cntr).Item("PRBE_Zeit") = lDosageDataTable.Rows(cntr).Item("Zeit")
                lTabelleDosierungData.Rows(cntr).Item("PRBE_Version") = lDosageDataTable.Rows(cntr).Item("Version")
                lTabelleDosierungData.Rows(cntr).EndEdit()
            Next cntr
        End If


        lTabelleDosierungData.TableName = "DosageTabelle"
        lDosingSequenceDataView.Table = lTabelleDosierungData
        Me.DataGrid_Dosierungen.DataSource() = lDosingSequenceDataView

        If (Me.DataGrid_Dosierungen.RowCount > 1) Then
            Me.Button_Dosieren.Enabled = True
        Else
            Me.Button_Dosieren.Enabled = True
        End If

        ' The product name is loaded with two separate queries, one for the NULL check and one to
        ' read the bytes; a NULL name leaves the previous label text in place.
        If (IsDBNull(gProductAdapter.GetRowByProdNb(CType(ProdNb, Long)).Rows(0).Item(gLangString)) = False) Then
            Me.Label_ProduktName.Text = System.Text.Encoding.Default.GetString(CType(gProductAdapter.GetRowByProdNb(CType(ProdNb, Long)).Rows(0).Item(gLangString), Byte()))
        End If

        ' After a product change the ticked parameter 73 row is selected; when bMarkTickRow is
        ' False or nothing is ticked, gProdDefDos_MarkedRow is restored, falling back to 0.
        If bMarkTickRow And lHakenCounter > 0 Then
            Me.DataGrid_Dosierungen.CurrentCell = Me.DataGrid_Dosierungen.Rows(lSelectedRow).Cells("PRBE_Nr")
        ElseIf Me.DataGrid_Dosierungen.Rows.Count > 0 Then
            If gProdDefDos_MarkedRow >= Me.DataGrid_Dosierungen.Rows.Count Then gProdDefDos_MarkedRow = 0
            Me.DataGrid_Dosierungen.CurrentCell = Me.DataGrid_Dosierungen.Rows(gProdDefDos_MarkedRow).Cells("PRBE_Nr")
        End If



        Return 1

    End Function


    ''' <summary>
    ''' Applies localized captions, reading each text from a fixed row index of gKonfTexteTable and
    ''' the language column named by gLangString; the return value is always 1.
    ''' </summary>
    Function fLoadText_Produkte_Definition() As Integer

        ' Row 207 supplies the same caption to the tab and both product group boxes.
        Me.Tab_Rezepturen.Text = gKonfTexteTable.Rows(207).Item(gLangString).ToString
        GroupBox_Rezepturen.Text = gKonfTexteTable.Rows(207).Item(gLangString).ToString
        GroupBox_Dosierungen.Text = gKonfTexteTable.Rows(78).Item(gLangString).ToString
        GroupBox_RezepturenUpdateTab.Text = gKonfTexteTable.Rows(207).Item(gLangString).ToString

        RadioButton_MarkierteRezeptur.Text = gKonfTexteTable.Rows(208).Item(gLangString).ToString
        RadioButton_AlleRezepturen.Text = gKonfTexteTable.Rows(209).Item(gLangString).ToString
        Me.RadioButtonNewRecipes.Text = gKonfTexteTable.Rows(316).Item(gLangString).ToString
        Me.Label_ListeEnthaelt.Text = gKonfTexteTable.Rows(227).Item(gLangString).ToString
        Me.Label_RezepturenUpdate.Text = gKonfTexteTable.Rows(246).Item(gLangString).ToString & ":"
        Me.Label_Rezeptur.Text = gKonfTexteTable.Rows(5).Item(gLangString).ToString & ":"
        Me.RichTextBox_AlleRezepturen.Text = gKonfTexteTable.Rows(211).Item(gLangString).ToString
        Me.RichTextBox_MarkierteRezeptur.Text = gKonfTexteTable.Rows(210).Item(gLangString).ToString
        Me.RichTextBoxNewRecipes.Text = gKonfTexteTable.Rows(317).Item(gLangString).ToString

        ' Both product grids use the same header texts; the update grid's columns are addressed by
        ' their PROUT_ names.
        Me.DataGrid_Produktliste.Columns("PRO_Key").HeaderText = gKonfTexteTable.Rows(21).Item(gLangString).ToString
        Me.DataGrid_Produktliste.Columns("PRO_Produkt").HeaderText = gKonfTexteTable.Rows(48).Item(gLangString).ToString
        Me.DataGrid_Produktliste.Columns("PRO_Typ").HeaderText = gKonfTexteTable.Rows(39).Item(gLangString).ToString
        Me.DataGrid_Produktliste.Columns("PRO_Klasse").HeaderText = gKonfTexteTable.Rows(40).Item(gLangString).ToString
        Me.DataGrid_Produktliste.Columns("PRO_Option").HeaderText = gKonfTexteTable.Rows(70).Item(gLangString).ToString

        Me.DataGridUpdateProduktliste.Columns("PROUT_Key").HeaderText = gKonfTexteTable.Rows(21).Item(gLangString).ToString
        Me.DataGridUpdateProduktliste.Columns("PROUT_Produkt").HeaderText = gKonfTexteTable.Rows(48).Item(gLangString).ToString
        Me.DataGridUpdateProduktliste.Columns("PROUT_Typ").HeaderText = gKonfTexteTable.Rows(39).Item(gLangString).ToString
        Me.DataGridUpdateProduktliste.Columns("PROUT_Klasse").HeaderText = gKonfTexteTable.Rows(40).Item(gLangString).ToString
        Me.DataGridUpdateProduktliste.Columns("PROUT_Option").HeaderText = gKonfTexteTable.Rows(70).Item(gLangString).ToString

        Me.DataGrid_Dosierungen.Columns("PRBE_Nr").HeaderText = gKonfTexteTable.Rows(21).Item(gLangString).ToString
        Me.DataGrid_Dosierungen.Columns("PRBE_Beschreibung").HeaderText = gKonfTexteTable.Rows(23).Item(gLangString).ToString
        ' The DosTyp and sugar headers use the names of parameters 71 and 72, the parameters that
        ' drive the DosTyp and sugar checks in the dosage grid.
        Me.DataGrid_Dosierungen.Columns("PRBE_DosTyp").HeaderText = fGetParText(71)
        Me.DataGrid_Dosierungen.Columns("PRBE_Becher").HeaderText = gKonfTexteTable.Rows(37).Item(gLangString).ToString
        Me.DataGrid_Dosierungen.Columns("PRBE_Zucker").HeaderText = fGetParText(72)
        Me.DataGrid_Dosierungen.Columns("PRBE_Datum").HeaderText = gKonfTexteTable.Rows(24).Item(gLangString).ToString
        Me.DataGrid_Dosierungen.Columns("PRBE_Zeit").HeaderText = gKonfTexteTable.Rows(25).Item(gLangString).ToString
        Me.DataGrid_Dosierungen.Columns("PRBE_Version").HeaderText = gKonfTexteTable.Rows(26).Item(gLangString).ToString
        ' The tick image column has no header text.
        Me.DataGrid_Dosierungen.Columns("PRBE_Used").HeaderText = ""

        Me.Button_Dosieren.Text = gKonfTexteTable.Rows(33).Item(gLangString).ToString
        Me.Button_UpdateProdukte.Text = gKonfTexteTable.Rows(244).Item(gLangString).ToString
        Me.ButtonImport.Text = gKonfTexteTable.Rows(318).Item(gLangString).ToString
        Me.ButtonExport.Text = gKonfTexteTable.Rows(319).Item(gLangString).ToString

        ' The help picture's tooltip and the tooltip title come from the same text table.
        ToolTip_Help.SetToolTip(Me.Picture_Help, gKonfTexteTable(231).Item(gLangString).ToString)
        ToolTip_Help.ToolTipTitle = gKonfTexteTable(152).Item(gLangString).ToString

        Return 1

    End Function

    ''' <summary>
    ''' Opens the dosing popup for the current product and dosage entry, then reloads the dosage
    ''' grid, keeping the same row selected.
    ''' </summary>
    Private Sub Button_Dosieren_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Dosieren.Click

        Dim lProdNb As Integer
        Dim lDoseNb As Integer

        If Me.DataGrid_Produktliste.Rows.Count > 0 Then

            lProdNb = Me.DataGrid_Produktliste.CurrentRow.Cells("PRO_ProdNb").Value
            ' PRBE_DosNb is the stored dosage number, not the grid position, so the popup works on
            ' the right entry whatever the sort order.
            lDoseNb = Me.DataGrid_Dosierungen.CurrentRow.Cells("PRBE_DosNb").Value

            ' ShowDialog blocks until the popup closes, so the reload below sees its changes to
            ' the live database.
            Dim Frm_Dosierung As New Popup_Dosierung(lProdNb, lDoseNb, gConnProdG3, 1)
            Frm_Dosierung.ShowDialog()
            ' With False passed below, the reload restores this remembered row instead of jumping
            ' to the ticked row.
            gProdDefDos_MarkedRow = Me.DataGrid_Dosierungen.CurrentRow.Index
            fLoad_ProdukteDosierungenTabelle(lProdNb, False)

        End If

    End Sub

    ''' <summary>
    ''' Builds the dosage printout of the current product with fPrintDosierungen on the live
    ''' connection; it prints only when the print dialog returns OK.
    ''' </summary>
    Private Sub PictureBox_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_Print.Click

        If (Me.DataGrid_Produktliste.Rows.Count > 0) Then
            Dim lProdNb As Integer
            lProdNb = Me.DataGrid_Produktliste.CurrentRow.Cells("PRO_ProdNb").Value
            PrintDialog.Document = (fPrintDosierungen(lProdNb, True, 0, 1, gConnProdG3))
            If PrintDialog.ShowDialog = Windows.Forms.DialogResult.OK Then PrintDialog.Document.Print()
        End If

    End Sub

    ''' <summary>
    ''' Applies one of three update modes chosen by the radio buttons, then reloads the product and
    ''' dosage grids and shows a confirmation message.
    ''' </summary>
    Private Sub Button_UpdateProdukte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_UpdateProdukte.Click

        Dim ProdNb As Integer
        Dim ILoop As Integer
        Dim Number As Long?
        Dim boolvariable As Boolean?
        Dim textDeleteArray(40) As Byte
        Dim ARtable As New DataSet_Produkte.T_ProductDataTable
        Dim lTastaturenDataTable As New BrineTix.DataSet_BrauG3.T_TastaturenDataTable
        Dim lTastaturenAdapter As New DataSet_BrauG3TableAdapters.T_TastaturenTableAdapter

        If (Me.RadioButton_AlleRezepturen.Checked = True) Then
            ' Clearing all pools releases open handles on ProdG3.db, so the file can be moved.
            SQLiteConnection.ClearAllPools(True)
            ' The old backup is deleted first because File.Move fails when the destination exists;
            ' the move then leaves the live path free for File.Copy, which would also fail on an
            ' existing file.
            System.IO.File.Delete(gDataPath & "FTP\Konf_Backup\ProdG3_Backup.db")
            System.IO.File.Move(gDataPath & "Datenbanken\ProdG3.db", (gDataPath & "FTP\Konf_Backup\ProdG3_Backup.db"))
            System.IO.File.Copy(gDataPath & "Archive\Produkte\Produkte_Archiv.db", gDataPath & "Datenbanken\ProdG3.db")

            ' Keyboard slots 0 to 185 are walked by position, and slot i has key i + 1, so the
            ' table needs at least 186 rows.
            lTastaturenDataTable = lTastaturenAdapter.GetData

            For ILoop = 0 To 185
                ProdNb = lTastaturenDataTable.Rows(ILoop).Item("ProdNb")
                If ProdNb > 0 Then
                    Number = Me.gProductAdapter.GetCountOfRowsByProdNb(CType(ProdNb, Long))
                    ' Number is a nullable Long; if the count came back as Nothing, the comparison
                    ' would be Nothing and the If below would not be entered.
                    boolvariable = Number = 0
                    If boolvariable = True Then
                        ' A slot whose product no longer exists in the copied database gets empty
                        ' texts, Muehle 0, fixed key flags and price number 1.
                        textDeleteArray = System.Text.Encoding.Default.GetBytes("")
                        lTastaturenAdapter.UpdateTextByKey(textDeleteArray, textDeleteArray, textDeleteArray, textDeleteArray, textDeleteArray, textDeleteArray, ILoop + 1)
                        lTastaturenAdapter.UpdateMuehleByKey(0, ILoop + 1)
                        lTastaturenAdapter.UpdateDirTast(0, 1, 1, 0, 1, 0, ILoop + 1)
                        lTastaturenAdapter.UpdatePriceNbByKey(1, ILoop + 1)
                    End If

                End If
            Next
        ElseIf Me.RadioButton_MarkierteRezeptur.Checked = True Then

            ' Copies only the product selected in the update list from the archive.
            If (Me.DataGridUpdateProduktliste.Rows.Count > 0) Then
                ProdNb = Me.DataGridUpdateProduktliste.CurrentRow.Cells("PROUT_ProdNb").Value

                fInsertOrUpdateProduct(ProdNb, gConnArchiv, gProductArchiv)
            End If

        ElseIf Me.RadioButtonNewRecipes.Checked = True Then
            Dim lhigestProdNb As Integer
            Dim laddProdNb As Integer
            Dim lproductArchivEntryFound As Boolean?
            Dim lproductProducktEntryNotFound As Boolean?

            ' Archive product numbers are probed one by one from 1 up to the highest, so gaps cost
            ' a query each but are skipped.
            Number = gProductArchiv.GetMaxProdNb()
            lhigestProdNb = Number
            For laddProdNb = 1 To lhigestProdNb
                Number = gProductArchiv.GetCountOfRowsByProdNb(CType(laddProdNb, Long))
                lproductArchivEntryFound = Number > 0

                Number = Me.gProductAdapter.GetCountOfRowsByProdNb(CType(laddProdNb, Long))
                lproductProducktEntryNotFound = Number = 0
                ' A product is copied only when it exists in the archive and is missing from the
                ' live database; products already present live are not touched.
                lproductProducktEntryNotFound = lproductArchivEntryFound AndAlso lproductProducktEntryNotFound

                If lproductProducktEntryNotFound Then
                    fInsertOrUpdateProduct(laddProdNb, gConnArchiv, gProductArchiv)
                End If
            Next

        End If

        ' The product list is reloaded first so that CurrentRow points at a valid row before the
        ' dosage grid is rebuilt.
        fLoad_ProdukteTabelle()
        fLoad_ProdukteDosierungenTabelle(Me.DataGrid_Produktliste.CurrentRow.Cells("PRO_ProdNb").Value, True)
        MsgBox(gKonfTexteTable.Rows(30).Item(gLangString).ToString, MsgBoxStyle.Information, gKonfTexteTable.Rows(152).Item(gLangString).ToString)

    End Sub

    ''' <summary>
    ''' Opens the import/export popup with ImportRows True; products it reports through
    ''' InsertOrUpdateProduct are handled by fInsertOrUpdateProduct.
    ''' </summary>
    Private Sub ButtonImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonImport.Click

        Dim ImportRows As Boolean = True
        ImportExportPopUp = New Popup_RezepturenImportExport(ImportRows, gConnProdG3, gProductAdapter)

        ' Any exception thrown while the dialog runs is discarded, so the row index below is
        ' always recorded.
        Try
            ImportExportPopUp.ShowDialog()
        Catch
        End Try


        ' Only the remembered update-list row is stored; neither product grid is reloaded here.
        gProdDefUpdateTab_MarkedRow = Me.DataGridUpdateProduktliste.CurrentRow.Index

    End Sub

    ''' <summary>
    ''' Same popup as import, opened with ImportRows False.
    ''' </summary>
    Private Sub ButtonExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExport.Click

        Dim ImportRows As Boolean = False
        ImportExportPopUp = New Popup_RezepturenImportExport(ImportRows, gConnProdG3, gProductAdapter)

        Try
            ImportExportPopUp.ShowDialog()
        Catch
        End Try

        gProdDefUpdateTab_MarkedRow = Me.DataGridUpdateProduktliste.CurrentRow.Index

    End Sub


    ''' <summary>
    ''' Copies a product into the live database from the connection and adapter passed in (the
    ''' archive, or whatever the popup supplies). Existing live dosage and sequence data are removed
    ''' first, the product row is updated or inserted, and fInsertProduct copies the rest. It runs
    ''' only if the product exists in the archive, whichever adapter is passed, and always returns
    ''' 1.
    ''' </summary>
    Function fInsertOrUpdateProduct(ByVal ProdNb As Integer, ByVal lprodG3Conn As SQLiteConnection, ByVal lProductAdapter As BrineTix.DataSet_ProdukteTableAdapters.T_ProductTableAdapter) As Integer Handles ImportExportPopUp.InsertOrUpdateProduct

        Dim Key As Integer
        Dim Produkttyp As Integer
        Dim Produktklasse As Integer
        Dim ProduktText1(40) As Byte
        Dim ProduktText2(40) As Byte
        Dim ProduktText3(40) As Byte
        Dim ProduktText4(40) As Byte
        Dim ProduktText5(40) As Byte
        Dim ProduktText6(40) As Byte
        Dim OptionProdNummer As Integer
        Dim NumberOfDosingSteps As Integer
        Dim Number As Long?
        Dim boolvariable As Boolean?
        Dim ARtable As New DataSet_Produkte.T_ProductDataTable

        ' Existence is checked in the archive adapter even when the call comes from the import
        ' popup with another adapter.
        Number = gProductArchiv.GetCountOfRowsByProdNb(CType(ProdNb, Long))
        boolvariable = Number > 0

        If boolvariable = True Then
            Number = gDosageAdapter.GetCountOfRowsByProdNb(CType(ProdNb, Long))
            NumberOfDosingSteps = Number
            ' The key of the first live dosage row is read before the delete, and that key and the
            ' deleted count are then passed to DecrKeyMinusXBiggerThanY.
            If (NumberOfDosingSteps > 0) Then
                Key = gDosageAdapter.GetRowsByProdNb(CType(ProdNb, Long)).Rows(0).Item("Key")
                gDosageAdapter.DeleteRowsByProdNb(CType(ProdNb, Long))
                gDosageAdapter.DecrKeyMinusXBiggerThanY(NumberOfDosingSteps, Key)
            End If

            ' fDeleteProdSeq is called only when the product had dosage steps in the live
            ' database.
            If (NumberOfDosingSteps > 0) Then
                Functions.fDeleteProdSeq(ProdNb, gProdseqAdapter, gDosageAdapter)
            End If
            ' The product's type, class, six text columns and option number are read from the
            ' source adapter passed in, not from the archive field.
            ARtable = lProductAdapter.GetRowByProdNb(CType(ProdNb, Long))
            Produkttyp = (ARtable.Rows(0).Item("Typ"))
            Produktklasse = (ARtable.Rows(0).Item("Klasse"))
            ProduktText1 = (ARtable.Rows(0).Item("Text_1"))
            ProduktText2 = (ARtable.Rows(0).Item("Text_2"))
            ProduktText3 = (ARtable.Rows(0).Item("Text_3"))
            ProduktText4 = (ARtable.Rows(0).Item("Text_4"))
            ProduktText5 = (ARtable.Rows(0).Item("Text_5"))
            ProduktText6 = (ARtable.Rows(0).Item("Text_6"))
            OptionProdNummer = (ARtable.Rows(0).Item("OptionProdNb"))

            ' An existing live product is updated in place; a missing one is inserted with the
            ' highest live key plus 1, e.g. a highest key of 40 gives key 41.
            Number = gProductAdapter.GetCountOfRowsByProdNb(CType(ProdNb, Long))
            boolvariable = Number > 0
            If boolvariable = True Then
                gProductAdapter.UpdateRowByProdNb(Produkttyp, CType(Produktklasse, Long), ProduktText1, ProduktText2, ProduktText3, ProduktText4, ProduktText5, OptionProdNummer, ProduktText6, CType(ProdNb, Long))
            Else
                Number = Me.gProductAdapter.GetMaxKey
                Key = Number + 1
                gProductAdapter.InsertRow(Key, CType(ProdNb, Long), CType(Produkttyp, Long), CType(Produktklasse, Long), ProduktText1, ProduktText2, ProduktText3, ProduktText4, ProduktText5, CType(OptionProdNummer, Long), ProduktText6)
            End If

            'Insert the choosen prdouct within the brands
            Functions.fInsertProduct(ProdNb, lprodG3Conn, ProdNb, gConnProdG3, False)

        Else
            ' When the product is missing from the archive, an error message is shown and nothing
            ' is changed.
            MsgBox(gKonfTexteTable.Rows(177).Item(gLangString).ToString, MsgBoxStyle.Critical, gKonfTexteTable.Rows(158).Item(gLangString).ToString)
        End If

        Return 1

    End Function

    ''' <summary>
    ''' Arrow keys move the current row without a left mouse button, so the selection handler
    ''' ignores them; this handler stores the row and reloads the dosage grid instead.
    ''' </summary>
    Private Sub DataGrid_Produktliste_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGrid_Produktliste.KeyUp
        Dim lProd_Nb As Integer


        If (e.KeyCode = Keys.Down) Or (e.KeyCode = Keys.Up) Then
            gProdDef_MarkedRow = Me.DataGrid_Produktliste.CurrentRow.Index
            lProd_Nb = Me.DataGrid_Produktliste.CurrentRow.Cells("PRO_ProdNb").Value

            fLoad_ProdukteDosierungenTabelle(lProd_Nb, True)
        End If

    End Sub

    ''' <summary>
    ''' Stores the update-list row only when the arrow keys move it.
    ''' </summary>
    Private Sub DataGridUpdateProduktliste_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridUpdateProduktliste.KeyUp

        If (e.KeyCode = Keys.Down) Or (e.KeyCode = Keys.Up) Then
            gProdDefUpdateTab_MarkedRow = Me.DataGridUpdateProduktliste.CurrentRow.Index
        End If

    End Sub

    ''' <summary>
    ''' Reloads the dosage grid only while the left mouse button is down, so current-cell changes
    ''' made by code during loading do not trigger a reload.
    ''' </summary>
    Private Sub DataGrid_Produktliste_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGrid_Produktliste.SelectionChanged
        Dim lProd_Nb As Integer

        If (Control.MouseButtons = Windows.Forms.MouseButtons.Left) Then
            gProdDef_MarkedRow = Me.DataGrid_Produktliste.CurrentRow.Index
            lProd_Nb = Me.DataGrid_Produktliste.CurrentRow.Cells("PRO_ProdNb").Value

            fLoad_ProdukteDosierungenTabelle(lProd_Nb, True)
        End If

    End Sub

    ''' <summary>
    ''' The CurrentRow check skips the moment a click leaves the update list without a current row.
    ''' </summary>
    Private Sub DataGridUpdateProduktliste_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridUpdateProduktliste.SelectionChanged

        If (Control.MouseButtons = Windows.Forms.MouseButtons.Left) AndAlso Me.DataGridUpdateProduktliste.CurrentRow IsNot Nothing Then
            gProdDefUpdateTab_MarkedRow = Me.DataGridUpdateProduktliste.CurrentRow.Index
        End If

    End Sub

    ''' <summary>
    ''' Remembers the clicked dosage row, so a later reload with bMarkTickRow False restores it.
    ''' </summary>
    Private Sub DataGrid_Dosierungen_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGrid_Dosierungen.CellClick
        gProdDefDos_MarkedRow = Me.DataGrid_Dosierungen.CurrentRow.Index
    End Sub

    ''' <summary>
    ''' Decides for the touch keyboard whether the XL and small cup sizes are allowed for ProdNb;
    ''' when parameter 65 is not 4, both are simply allowed.
    ''' </summary>
    Private Sub CheckXLAndSmallEnabled(ByVal ProdNb As Integer, ByRef XL_En As Boolean, ByRef Small_En As Boolean)
        Dim lT_Touch_VorwahlTableAdapter As New DataSet_BrauG3TableAdapters.T_Touch_VorwahlTableAdapter
        Dim lT_Touch_DirektwahlTableAdapter As New DataSet_BrauG3TableAdapters.T_Touch_DirektwahlTableAdapter
        Dim lT_Touch_DirektwahlDataTable As BrineTix.DataSet_BrauG3.T_Touch_DirektwahlDataTable
        Dim lT_Touch_VorwahlDataTable As BrineTix.DataSet_BrauG3.T_Touch_VorwahlDataTable
        Dim lSiteNb As Integer
        Dim lPlaceNb As Integer
        Dim counter As Integer

        ' Both flags start False and are switched on if any direct-selection slot of the product
        ' has its preselection enabled; a product with no slot keeps both False.
        If fGetParValue(65) = 4 Then
            XL_En = False
            Small_En = False

            lT_Touch_DirektwahlDataTable = lT_Touch_DirektwahlTableAdapter.GetRowsByProdNb(ProdNb)

            For counter = 0 To lT_Touch_DirektwahlDataTable.Count() - 1
                lSiteNb = (lT_Touch_DirektwahlDataTable.Rows(counter).Item("SiteNb"))
                lPlaceNb = (lT_Touch_DirektwahlDataTable.Rows(counter).Item("PlaceNb"))
                ' Each direct-selection row's site and place numbers locate its preselection row,
                ' which is expected to exist, as Rows(0) is read without a check.
                lT_Touch_VorwahlDataTable = lT_Touch_VorwahlTableAdapter.GetRowBySiteNbAndPlaceNb(lSiteNb, lPlaceNb)
                ' A flag is only ever set to True in the loop, so one enabled slot is enough, e.g.
                ' XL En set on one of three slots makes XL_En True.
                If ((lT_Touch_VorwahlDataTable.Rows(0).Item("XL En")) = 1) Then
                    XL_En = True
                End If
                If ((lT_Touch_VorwahlDataTable.Rows(0).Item("Small En")) = 1) Then
                    Small_En = True
                End If
            Next
        Else
            XL_En = True
            Small_En = True
        End If

    End Sub

End Class
