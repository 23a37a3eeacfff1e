' Shows and edits the product archive, which is a separate SQLite file, in three grids: products,
' the dosages of the selected product, and the product texts on a second tab. All three table
' adapters share one connection, so every query runs against the archive file. Each grid is bound
' to an unbound DataTable of display strings. The edit handlers turn those strings back into
' numbers or bytes, write them through adapter queries, and then reload the grids. Row order is
' held in the Key columns, which moves, copies and deletes renumber, and the globals
' gProdArch_MarkedRow and gProdArchDos_MarkedRow carry the selected rows across reloads.
Imports Devart.Data.SQLite
Imports System.ComponentModel
Public Class Produkte_Archiv
    ''' <summary>
    ''' These three adapters and the connection below are created per form instance. The constructor
    ''' assigns gConnArchiv to all three adapters before any query runs, so their reads and writes
    ''' go to the archive database file.
    ''' </summary>
    Private gDosageArchiv As New DataSet_ProdukteTableAdapters.T_DosageTableAdapter
    Private gProdseqArchiv As New DataSet_ProdukteTableAdapters.T_ProdSequenceTableAdapter
    Private gProductArchiv As New DataSet_ProdukteTableAdapters.T_ProductTableAdapter
    Private gConnArchiv As New SQLiteConnection

    ''' <summary>
    ''' The order of steps matters here. The connection is wired first, then the grids are loaded,
    ''' then the combo column item lists are filled, then the captions are set, and the login
    ''' restrictions come last so they apply to the finished grids.
    ''' </summary>
    Public Sub New()
        Dim anzahl As Nullable(Of Long)
        ' Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()

        ' The archive path is built from the global gDataPath. If that value lacks a trailing
        ' separator, the "Archive" folder name is joined straight onto it.
        gConnArchiv.ConnectionString = "DataSource=" & gDataPath & "Archive\Produkte\Produkte_Archiv.db"

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
        gProductArchiv.Connection = gConnArchiv
        gProdseqArchiv.Connection = gConnArchiv
        gDosageArchiv.Connection = gConnArchiv

        ' GetCountOfRows returns a nullable Long. If it yields Nothing, the comparison gives
        ' Nothing, the If treats that as False, and the form starts with the product buttons
        ' disabled, just as it does for an empty table.
        anzahl = gProductArchiv.GetCountOfRows
        If anzahl > 0 Then
            fLoad_PAPR_Tabelle()
            ' fLoad_PAPR_Tabelle has just moved the current cell to row gProdArch_MarkedRow, so
            ' CurrentRow is set, and its ProdNb selects which dosages to show. This line runs only
            ' when at least one product exists.
            fLoad_PADO_Tabelle(CInt(DataGrid_PA_Produkte.CurrentRow.Cells("PAPR_ProdNb").Value))
        Else
            Button_ProduktLoeschen.Enabled = False
            Button_ProduktKopieren.Enabled = False
        End If

        Dim Column1 As DataGridViewComboBoxColumn
        Column1 = CType(DataGrid_PA_Produkte.Columns.Item("PAPR_Typ"), DataGridViewComboBoxColumn)
        ' Each text the bound column can show must be present in the combo column's Items, or the
        ' DataGridView reports a DataError for that cell. The type names therefore come from the
        ' same gsTyp array that fLoad_PAPR_Tabelle uses to turn stored type numbers into text.
        For i = 0 To fGetAuswahlCount(eAuswahl.ProdTyp) - 1
            Column1.Items.Add(gsTyp(i))
        Next

        Dim Column4 As DataGridViewComboBoxColumn
        Column4 = CType(DataGrid_PA_Produkte.Columns.Item("PAPR_OptionProdNb"), DataGridViewComboBoxColumn)
        ' The empty entry means "no option product". It matches the "" that fLoad_PAPR_Tabelle
        ' writes for OptionProdNb 0, and the "" that the products CellEndEdit handler turns back
        ' into 0.
        Column4.Items.Add("")


        ' Option-Produkte zur Combobox dazu nehmen
        Dim argDosageOptionDataTable As DataSet_Produkte.T_ProductDataTable
        argDosageOptionDataTable = Me.gProductArchiv.GetData()
        For intDosID As Integer = 0 To argDosageOptionDataTable.Rows.Count - 1
            ' Wenn produkt eine Espr. oder Cold Dos ist...
            If argDosageOptionDataTable.Rows(intDosID).Item("Typ") = eProdType.Cold Or argDosageOptionDataTable.Rows(intDosID).Item("Typ") = eProdType.Espresso Or argDosageOptionDataTable.Rows(intDosID).Item("Typ") = eProdType.EspressoMitRahm Then
                Column4.Items.Add(System.Text.Encoding.Default.GetString(argDosageOptionDataTable.Rows(intDosID).Item(gLangString)))
            End If
        Next intDosID

        '------------------------------------------------------------------------------------------------------------------
        Dim Column2 As DataGridViewComboBoxColumn
        Column2 = CType(DataGrid_PA_Produkte.Columns.Item("PAPR_Klasse"), DataGridViewComboBoxColumn)
        For i = 0 To fGetAuswahlCount(eAuswahl.ProdClass) - 1
            Column2.Items.Add(gsKlasse(i))
        Next

        '------------------------------------------------------------------------------------------------------------------
        Dim Column3 As DataGridViewComboBoxColumn
        Column3 = CType(DataGrid_PA_Dosierungen.Columns.Item("PADO_Becher"), DataGridViewComboBoxColumn)
        ' The cup-size list holds one entry per value of parameter 73, taken in index order.
        ' fLoad_PADO_Tabelle shows Bechergroesse through fGetParValText(73, …), and the dosage
        ' CellEndEdit handler maps the chosen text back through GetRowByParNbAndText(73, …), so
        ' all three places use the same list.
        For i = 0 To T_ParValsTableAdapter.GetCountOfRowsByParNb(73) - 1
            Column3.Items.Add(fGetParValText(73, i))
        Next

        '------------------------------------------------------------------------------------------------------------------
        Dim Column5 As DataGridViewComboBoxColumn
        Column5 = CType(DataGrid_PA_Dosierungen.Columns.Item("PADO_DosTyp"), DataGridViewComboBoxColumn)
        For i = 0 To fGetAuswahlCount(eAuswahl.DosTyp) - 1
            Column5.Items.Add(gsDosTypen(i))
        Next


        fLoadText_ProdukteArchiv()

        ' For the Fabrikation login, both grids become read-only and the move, copy and delete
        ' buttons are hidden. The lock picture column is the one column left editable, so dosages
        ' can still be locked and unlocked through CellClick.
        If gLogin = eLogin.Fabrikation Then
            DataGrid_PA_Produkte.ReadOnly = True

            Button_ProdRauf.Visible = False
            Button_ProdRunter.Visible = False
            Button_ProduktKopieren.Visible = False
            Button_ProduktLoeschen.Visible = False

            Button_DosRauf.Visible = False
            Button_DosRunter.Visible = False
            Button_DosierungKopieren.Visible = False
            Button_DosierungLoeschen.Visible = False

            For Each Column6 As DataGridViewColumn In DataGrid_PA_Dosierungen.Columns
                Column6.ReadOnly = True
            Next
            DataGrid_PA_Dosierungen.Columns("PADO_LockPic").ReadOnly = False

            DataGrid_PA_Texte.ReadOnly = True

        End If
    End Sub

    ''' <summary>
    ''' Fills the products grid from every archive product row, in the order GetData returns them.
    ''' Stored numbers are turned into display text: type and class index the global gsTyp and
    ''' gsKlasse arrays, and the product and option names are decoded from their byte columns. It
    ''' then sets the button states and restores the marked row. It always returns 1.
    ''' </summary>
    Public Function fLoad_PAPR_Tabelle() As Integer
        'Produktdaten laden
        Dim loadTable1 As New DataSet_Produkte.T_ProductDataTable
        Dim loadProductArchivePRP As New DataTable
        Dim i As Integer
        Dim iTyp As Integer
        Dim iKlasse As Integer
        Dim iOption As Integer
        Dim loadTableView1 As New DataView
        loadTable1 = gProductArchiv.GetData()

        loadProductArchivePRP.Columns.Add("PAPR_Key", GetType(Integer))
        loadProductArchivePRP.Columns.Add("PAPR_ProdNb", GetType(Integer))
        loadProductArchivePRP.Columns.Add("PAPR_Produkt", Type.GetType("System.String"))
        loadProductArchivePRP.Columns.Add("PAPR_Typ", Type.GetType("System.String"))
        loadProductArchivePRP.Columns.Add("PAPR_Klasse", Type.GetType("System.String"))
        loadProductArchivePRP.Columns.Add("PAPR_OptionProdNb", Type.GetType("System.String"))


        For i = 0 To loadTable1.Rows.Count - 1
            loadProductArchivePRP.Rows.Add()
            loadProductArchivePRP.Rows(i).BeginEdit()
            loadProductArchivePRP.Rows(i)("PAPR_Key") = loadTable1.Rows(i)("Key")
            loadProductArchivePRP.Rows(i)("PAPR_ProdNb") = loadTable1.Rows(i)("ProdNb")
            ' The name is fetched by a second query per row, GetRowByProdNb, and is read from the
            ' column named by gLangString, so the grid shows the language chosen at runtime. The
            ' bytes are decoded with Encoding.Default to match how the edit handlers encode them.
            loadProductArchivePRP.Rows(i)("PAPR_Produkt") = System.Text.Encoding.Default.GetString(CType(gProductArchiv.GetRowByProdNb(loadTable1.Rows(i)("ProdNb")).Rows(0)(gLangString), Byte()))
            iTyp = CInt(loadTable1.Rows(i)("Typ"))
            ' The stored Typ and Klasse values are used directly as array indexes. For example,
            ' Typ 2 is shown as gsTyp(2).
            loadProductArchivePRP.Rows(i)("PAPR_Typ") = gsTyp(iTyp)
            iKlasse = CInt(loadTable1.Rows(i)("Klasse"))
            loadProductArchivePRP.Rows(i)("PAPR_Klasse") = gsKlasse(iKlasse)
            iOption = CInt(loadTable1.Rows(i)("OptionProdNb"))
            ' An OptionProdNb of 0 means no option product and is shown as an empty string. Any
            ' other value is looked up as a ProdNb, and that product's name is shown instead of
            ' the number.
            If iOption = 0 Then
                loadProductArchivePRP.Rows(i)("PAPR_OptionProdNb") = ""
            Else
                loadProductArchivePRP.Rows(i)("PAPR_OptionProdNb") = System.Text.Encoding.Default.GetString(CType(gProductArchiv.GetRowByProdNb(iOption).Rows(0)(gLangString), Byte()))
            End If

            loadProductArchivePRP.Rows(i).EndEdit()


        Next i

        loadProductArchivePRP.TableName = "ProdukteArchiv"
        loadTableView1.Table = loadProductArchivePRP
        ' Binding through a DataView on a detached DataTable means that grid edits change only
        ' this in-memory copy. The database itself is written only by the CellEndEdit and button
        ' handlers.
        DataGrid_PA_Produkte.DataSource = loadTableView1

        ' The delete and copy buttons are enabled only while the archive holds at least one
        ' product. As in the constructor, a Nothing count disables them.
        If gProductArchiv.GetCountOfRows > 0 Then
            Button_ProduktLoeschen.Enabled = True
            Button_ProduktKopieren.Enabled = True
        Else
            Button_ProduktLoeschen.Enabled = False
            Button_ProduktKopieren.Enabled = False
        End If


        'Markierte Zeile zeigen
        If DataGrid_PA_Produkte.Rows.Count > 0 Then
            ' Restores the selection kept in gProdArch_MarkedRow. Callers adjust that index before
            ' reloading, after moves, copies and deletes, so that it still points at a row that
            ' exists.
            DataGrid_PA_Produkte.CurrentCell = DataGrid_PA_Produkte.Rows(gProdArch_MarkedRow).Cells("PAPR_Key")
        End If


        'Up/Down Knöpfe richtig bezeichnen
        Button_DosRunter.Text = "▼"
        Button_DosRauf.Text = "▲"
        Button_ProdRunter.Text = "▼"
        Button_ProdRauf.Text = "▲"

        Return 1
    End Function

    ''' <summary>
    ''' Fills the texts grid with the six text columns of every product, in GetData order. That is
    ''' the same order the products grid uses, so a row index means the same product on both tabs.
    ''' It always returns 1.
    ''' </summary>
    Public Function fLoad_PATX_Tabelle() As Integer
        'Produktdaten laden
        Dim loadTable As New DataSet_Produkte.T_ProductDataTable
        Dim loadTable2 As New DataTable
        Dim i As Integer
        Dim loadTableView2 As New DataView
        loadTable = gProductArchiv.GetData()


        loadTable2.Columns.Add("PATX_Key", GetType(Integer))
        loadTable2.Columns.Add("PATX_ProdNb", GetType(Integer))
        loadTable2.Columns.Add("PATX_Text_1", Type.GetType("System.String"))
        loadTable2.Columns.Add("PATX_Text_2", Type.GetType("System.String"))
        loadTable2.Columns.Add("PATX_Text_3", Type.GetType("System.String"))
        loadTable2.Columns.Add("PATX_Text_4", Type.GetType("System.String"))
        loadTable2.Columns.Add("PATX_Text_5", Type.GetType("System.String"))
        loadTable2.Columns.Add("PATX_Text_6", Type.GetType("System.String"))

        ' The loop bound comes from a separate count query rather than from loadTable.Rows.Count.
        ' Both are expected to describe the same product table.
        For i = 0 To CInt(gProductArchiv.GetCountOfRows - 1)
            loadTable2.Rows.Add()
            loadTable2.Rows(i).BeginEdit()
            loadTable2.Rows(i)("PATX_Key") = loadTable.Rows(i)("Key")
            loadTable2.Rows(i)("PATX_ProdNb") = loadTable.Rows(i)("ProdNb")
            ' A DBNull text column is skipped, so its cell stays DBNull and shows as empty. Any
            ' other value is decoded from bytes with Encoding.Default.
            If Not IsDBNull(loadTable.Rows(i)("Text_1")) Then loadTable2.Rows(i)("PATX_Text_1") = System.Text.Encoding.Default.GetString(CType(loadTable.Rows(i)("Text_1"), Byte()))
            If Not IsDBNull(loadTable.Rows(i)("Text_2")) Then loadTable2.Rows(i)("PATX_Text_2") = System.Text.Encoding.Default.GetString(CType(loadTable.Rows(i)("Text_2"), Byte()))
            If Not IsDBNull(loadTable.Rows(i)("Text_3")) Then loadTable2.Rows(i)("PATX_Text_3") = System.Text.Encoding.Default.GetString(CType(loadTable.Rows(i)("Text_3"), Byte()))
            If Not IsDBNull(loadTable.Rows(i)("Text_4")) Then loadTable2.Rows(i)("PATX_Text_4") = System.Text.Encoding.Default.GetString(CType(loadTable.Rows(i)("Text_4"), Byte()))
            If Not IsDBNull(loadTable.Rows(i)("Text_5")) Then loadTable2.Rows(i)("PATX_Text_5") = System.Text.Encoding.Default.GetString(CType(loadTable.Rows(i)("Text_5"), Byte()))
            If Not IsDBNull(loadTable.Rows(i)("Text_6")) Then loadTable2.Rows(i)("PATX_Text_6") = System.Text.Encoding.Default.GetString(CType(loadTable.Rows(i)("Text_6"), Byte()))
            loadTable2.Rows(i).EndEdit()
        Next i

        loadTable2.TableName = "PATX_Tabelle"
        loadTableView2.Table = loadTable2
        DataGrid_PA_Texte.DataSource = loadTableView2

        'Markierte Zeile zeigen
        DataGrid_PA_Texte.CurrentCell = DataGrid_PA_Texte.Rows(gProdArch_MarkedRow).Cells("PATX_Key")


        Return 1
    End Function

    Public Function fLoad_PADO_Tabelle(ProdNb As Integer) As Integer
        'Produktdaten laden
        Dim loadTable3 As New DataTable
        Dim i As Integer
        Dim loadTableView3 As New DataView
        Dim loadTable As New DataSet_Produkte.T_DosageDataTable
        loadTable3.Columns.Add("PADO_Nr", GetType(Integer))
        loadTable3.Columns.Add("PADO_DosNb", GetType(Integer))
        loadTable3.Columns.Add("PADO_Beschreibung", Type.GetType("System.String"))
        loadTable3.Columns.Add("PADO_DosTyp", Type.GetType("System.String"))
        loadTable3.Columns.Add("PADO_Becher", Type.GetType("System.String"))
        loadTable3.Columns.Add("PADO_Zucker", Type.GetType("System.String"))
        loadTable3.Columns.Add("PADO_Datum", Type.GetType("System.String"))
        loadTable3.Columns.Add("PADO_Zeit", Type.GetType("System.String"))
        loadTable3.Columns.Add("PADO_Version", Type.GetType("System.String"))
        loadTable3.Columns.Add("PADO_Locked", GetType(Boolean))
        loadTable3.Columns.Add("PADO_LockPic", GetType(Bitmap))

        loadTable = gDosageArchiv.GetRowsByProdNb(ProdNb)
        For i = 0 To CInt(gDosageArchiv.GetCountOfRowsByProdNb(ProdNb)) - 1
            loadTable3.Rows.Add()
            loadTable3.Rows(i).BeginEdit()
            loadTable3.Rows(i)("PADO_Nr") = i + 1
            loadTable3.Rows(i)("PADO_DosNb") = loadTable.Rows(i)("DosNb")
            loadTable3.Rows(i)("PADO_Beschreibung") = CStr(loadTable.Rows(i)("Beschreibung").ToString)
            loadTable3.Rows(i)("PADO_DosTyp") = fGetAuswahlText(eAuswahl.DosTyp, CInt(loadTable.Rows(i)("DosTyp")))
            loadTable3.Rows(i)("PADO_Becher") = fGetParValText(73, CInt(loadTable.Rows(i)("Bechergroesse")))
            loadTable3.Rows(i)("PADO_Zucker") = fGetParValText(72, CInt(loadTable.Rows(i)("Zuckerausgabe")))
            loadTable3.Rows(i)("PADO_Datum") = loadTable.Rows(i)("Datum")
            loadTable3.Rows(i)("PADO_Zeit") = loadTable.Rows(i)("Zeit")
            loadTable3.Rows(i)("PADO_Version") = loadTable.Rows(i)("Version")
            loadTable3.Rows(i)("PADO_Locked") = loadTable.Rows(i)("Locked")
            If loadTable.Rows(i)("Locked") = True Then
                loadTable3.Rows(i)("PADO_LockPic") = My.Resources.Locked
            Else
                loadTable3.Rows(i)("PADO_LockPic") = My.Resources.Unlocked
            End If
            loadTable3.Rows(i).EndEdit()
        Next i

        loadTable3.TableName = "DosageTabelle"
        loadTableView3.Table = loadTable3
        DataGrid_PA_Dosierungen.DataSource = loadTableView3

        'Buttons verfügbar
        If DataGrid_PA_Dosierungen.RowCount > 1 Then
            Button_DosierungLoeschen.Enabled = True
            Button_DosierungKopieren.Enabled = True
            Button_Dosieren.Enabled = True
        Else
            Button_DosierungLoeschen.Enabled = False
            Button_DosierungKopieren.Enabled = True
            Button_Dosieren.Enabled = True
        End If
        'Product Namen anzeigen
        If IsDBNull(gProductArchiv.GetRowByProdNb(ProdNb).Rows(0)(gLangString)) = False Then Label_ProduktName1.Text = System.Text.Encoding.Default.GetString(CType(gProductArchiv.GetRowByProdNb(ProdNb).Rows(0)(gLangString), Byte()))

        'Markierte Zeile zeigen
        DataGrid_PA_Dosierungen.CurrentCell = DataGrid_PA_Dosierungen.Rows(gProdArchDos_MarkedRow).Cells("PADO_Nr")

        Return 1
    End Function

    ''' <summary>
    ''' Sets the maximum input length of all six text columns before an edit starts. Product type
    ''' number 4 allows 16 characters and every other type allows 20. The type is read from the
    ''' current row of the products grid and mapped back to its number through fGetAuswahlNbByText.
    ''' </summary>
    Private Sub DataGrid_PA_Texte_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles DataGrid_PA_Texte.CellBeginEdit
        Dim iProdNb As Integer
        Dim sTypText As String
        Dim iTypNb As Integer

        iProdNb = CInt(DataGrid_PA_Texte.CurrentRow.Cells("PATX_ProdNb").Value)
        sTypText = CStr(DataGrid_PA_Produkte.CurrentRow.Cells("PAPR_Typ").Value)
        iTypNb = fGetAuswahlNbByText(eAuswahl.ProdTyp, sTypText)
        If iTypNb = 4 Then
            CType(DataGrid_PA_Texte.Columns.Item("PATX_Text_1"), DataGridViewTextBoxColumn).MaxInputLength = 16
            CType(DataGrid_PA_Texte.Columns.Item("PATX_Text_2"), DataGridViewTextBoxColumn).MaxInputLength = 16
            CType(DataGrid_PA_Texte.Columns.Item("PATX_Text_3"), DataGridViewTextBoxColumn).MaxInputLength = 16
            CType(DataGrid_PA_Texte.Columns.Item("PATX_Text_4"), DataGridViewTextBoxColumn).MaxInputLength = 16
            CType(DataGrid_PA_Texte.Columns.Item("PATX_Text_5"), DataGridViewTextBoxColumn).MaxInputLength = 16
            CType(DataGrid_PA_Texte.Columns.Item("PATX_Text_6"), DataGridViewTextBoxColumn).MaxInputLength = 16
        Else
            CType(DataGrid_PA_Texte.Columns.Item("PATX_Text_1"), DataGridViewTextBoxColumn).MaxInputLength = 20
            CType(DataGrid_PA_Texte.Columns.Item("PATX_Text_2"), DataGridViewTextBoxColumn).MaxInputLength = 20
            CType(DataGrid_PA_Texte.Columns.Item("PATX_Text_3"), DataGridViewTextBoxColumn).MaxInputLength = 20
            CType(DataGrid_PA_Texte.Columns.Item("PATX_Text_4"), DataGridViewTextBoxColumn).MaxInputLength = 20
            CType(DataGrid_PA_Texte.Columns.Item("PATX_Text_5"), DataGridViewTextBoxColumn).MaxInputLength = 20
            CType(DataGrid_PA_Texte.Columns.Item("PATX_Text_6"), DataGridViewTextBoxColumn).MaxInputLength = 20
        End If
    End Sub

    ''' <summary>
    ''' Arrow-key navigation is handled on KeyUp, after the grid has already moved its current row.
    ''' The new row's dosages are loaded, the dosage selection is reset to the first row, and the
    ''' description column is opened for editing only for product type 4.
    ''' </summary>
    Private Sub DataGrid_PA_Produkte_KeyUp(sender As Object, e As KeyEventArgs) Handles DataGrid_PA_Produkte.KeyUp
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Up Then
            gProdArchDos_MarkedRow = 0
            ' Markierte Zeile speichern
            gProdArch_MarkedRow = DataGrid_PA_Produkte.CurrentRow.Index

            Dim ProdNb As Integer
            ProdNb = CInt(DataGrid_PA_Produkte.CurrentRow.Cells("PAPR_ProdNb").Value)
            fLoad_PADO_Tabelle(ProdNb)

            If fGetAuswahlNbByText(eAuswahl.ProdTyp, CStr(DataGrid_PA_Produkte.CurrentRow.Cells("PAPR_Typ").Value)) = 4 Then
                DataGrid_PA_Dosierungen.Columns("PADO_Beschreibung").ReadOnly = False
            Else
                DataGrid_PA_Dosierungen.Columns("PADO_Beschreibung").ReadOnly = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' This handler reacts only while the left mouse button is held. Mouse clicks reload the
    ''' dosages here, keyboard moves are left to KeyUp, and the selection changes that occur when
    ''' fLoad_PAPR_Tabelle sets CurrentCell during a reload do not trigger a second load.
    ''' </summary>
    Private Sub DataGrid_PA_Produkte_SelectionChanged(sender As Object, e As EventArgs) Handles DataGrid_PA_Produkte.SelectionChanged
        If Control.MouseButtons = MouseButtons.Left AndAlso DataGrid_PA_Produkte.CurrentRow IsNot Nothing Then
            gProdArchDos_MarkedRow = 0
            ' Markierte Zeile speichern
            gProdArch_MarkedRow = DataGrid_PA_Produkte.CurrentRow.Index

            Dim ProdNb As Integer
            ProdNb = CInt(DataGrid_PA_Produkte.CurrentRow.Cells("PAPR_ProdNb").Value)
            fLoad_PADO_Tabelle(ProdNb)

            If fGetAuswahlNbByText(eAuswahl.ProdTyp, CStr(DataGrid_PA_Produkte.CurrentRow.Cells("PAPR_Typ").Value)) = 4 Then
                DataGrid_PA_Dosierungen.Columns("PADO_Beschreibung").ReadOnly = False
            Else
                DataGrid_PA_Dosierungen.Columns("PADO_Beschreibung").ReadOnly = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' A product can be deleted only if none of its dosages is locked. If the count query returns
    ''' Nothing, the comparison with 0 is not True, so the delete is refused as well.
    ''' </summary>
    Private Sub Button_ProduktLoeschen_Click(sender As Object, e As EventArgs) Handles Button_ProduktLoeschen.Click
        Dim iProdNb As Integer
        Dim count1 As Nullable(Of Long)

        iProdNb = CInt(DataGrid_PA_Produkte.CurrentRow.Cells("PAPR_ProdNb").Value)
        count1 = gDosageArchiv.GetCountOfRowsByProdNbAndLocked(iProdNb, True)

        If count1 = 0 Then
            fDelete_Product()
            gProdArchDos_MarkedRow = 0
            fReloadArchivTabellen()
        Else
            ' The warning text and its caption are rows 174 and 158 of gKonfTexteTable, read in
            ' the current language. The same pair is used by the dosage delete and dose buttons.
            MsgBox(gKonfTexteTable.Rows(174)(gLangString).ToString, MsgBoxStyle.Critical, gKonfTexteTable.Rows(158)(gLangString).ToString)
        End If
    End Sub

    ''' <summary>
    ''' Writes back the type, class and option product of the edited row, whichever cell was edited.
    ''' Each combo text is mapped back to its stored number before a single update by ProdNb.
    ''' </summary>
    Private Sub DataGrid_PA_Produkte_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGrid_PA_Produkte.CellEndEdit
        Dim iProdNb As Integer
        Dim sTyp As String
        Dim iTyp As Integer
        Dim sKlasse As String
        Dim iKlasse As Integer
        Dim iOptionProdNb As Integer
        Dim Text1(40) As Byte

        iProdNb = CInt(DataGrid_PA_Produkte.CurrentRow.Cells("PAPR_ProdNb").Value)
        ' Produkt Typ holen und als nummer abspeichern
        sTyp = CStr(DataGrid_PA_Produkte.CurrentRow.Cells("PAPR_Typ").Value)
        iTyp = fGetAuswahlNbByText(eAuswahl.ProdTyp, sTyp)
        ' Produkt Klasse holen und als nummer abspeichern
        sKlasse = CStr(DataGrid_PA_Produkte.CurrentRow.Cells("PAPR_Klasse").Value)
        iKlasse = fGetAuswahlNbByText(eAuswahl.ProdClass, sKlasse)
        'Option ProduktNb finden
        If DataGrid_PA_Produkte.CurrentRow.Cells("PAPR_OptionProdNb").Value.ToString = "" Then
            iOptionProdNb = 0
        Else
            Text1 = System.Text.Encoding.Default.GetBytes(DataGrid_PA_Produkte.CurrentRow.Cells("PAPR_OptionProdNb").Value.ToString)
            ' The option product is found by its name: the display text is encoded back into bytes
            ' and passed to GetRowByText, and the ProdNb of the first returned row is used. If two
            ' products share the same name, that first row decides which one is linked.
            iOptionProdNb = CInt(gProductArchiv.GetRowByText(Text1).Rows(0)("ProdNb"))
        End If

        ' The row's current type, class and option values are all written at once, so any of these
        ' three cells being edited saves the whole row.
        gProductArchiv.UpdateProdDefByProdNb(iTyp, iKlasse, iOptionProdNb, iProdNb)
    End Sub

    Private Sub DataGrid_PA_Texte_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGrid_PA_Texte.CellEndEdit
        Dim iProdNb As Integer
        Dim Text1(40) As Byte
        Dim Text2(40) As Byte
        Dim Text3(40) As Byte
        Dim Text4(40) As Byte
        Dim Text5(40) As Byte
        Dim Text6(40) As Byte

        iProdNb = CInt(DataGrid_PA_Texte.CurrentRow.Cells("PATX_ProdNb").Value)
        ' All six texts are rewritten even if only one cell changed. For a DBNull cell,
        ' Value.ToString gives an empty string, so the stored value becomes an empty byte array.
        Text1 = System.Text.Encoding.Default.GetBytes(DataGrid_PA_Texte.CurrentRow.Cells("PATX_Text_1").Value.ToString)
        Text2 = System.Text.Encoding.Default.GetBytes(DataGrid_PA_Texte.CurrentRow.Cells("PATX_Text_2").Value.ToString)
        Text3 = System.Text.Encoding.Default.GetBytes(DataGrid_PA_Texte.CurrentRow.Cells("PATX_Text_3").Value.ToString)
        Text4 = System.Text.Encoding.Default.GetBytes(DataGrid_PA_Texte.CurrentRow.Cells("PATX_Text_4").Value.ToString)
        Text5 = System.Text.Encoding.Default.GetBytes(DataGrid_PA_Texte.CurrentRow.Cells("PATX_Text_5").Value.ToString)
        Text6 = System.Text.Encoding.Default.GetBytes(DataGrid_PA_Texte.CurrentRow.Cells("PATX_Text_6").Value.ToString)
        gProductArchiv.UpdateTextsByProdNb(Text1, Text2, Text3, Text4, Text5, Text6, iProdNb)


        'Produkte Option Menü neu zusammenstellen
        Dim tProdOptionColumn As DataGridViewComboBoxColumn
        tProdOptionColumn = CType(DataGrid_PA_Produkte.Columns.Item("PAPR_OptionProdNb"), DataGridViewComboBoxColumn)
        ' Product names may just have changed, so the option combo column is rebuilt from the
        ' database. It uses the same type filter as the constructor, so the option list shows the
        ' new name.
        tProdOptionColumn.Items.Clear()
        tProdOptionColumn.Items.Add("")

        ' Option-Produkte zur Combobox dazu nehmen
        Dim argDosageOptionDataTable As DataSet_Produkte.T_ProductDataTable
        argDosageOptionDataTable = Me.gProductArchiv.GetData()
        For intDosID As Integer = 0 To argDosageOptionDataTable.Rows.Count - 1
            ' Wenn produkt eine Espr. oder Cold Dos ist...
            If argDosageOptionDataTable.Rows(intDosID).Item("Typ") = eProdType.Cold Or argDosageOptionDataTable.Rows(intDosID).Item("Typ") = eProdType.Espresso Or argDosageOptionDataTable.Rows(intDosID).Item("Typ") = eProdType.EspressoMitRahm Then
                tProdOptionColumn.Items.Add(System.Text.Encoding.Default.GetString(argDosageOptionDataTable.Rows(intDosID).Item(gLangString)))
            End If
        Next intDosID

    End Sub

    ''' <summary>
    ''' Deletes the selected product from the archive: first its product row, then its dosages, then
    ''' its sequence rows. After each delete, the keys of the following rows are closed up. The
    ''' arguments passed are the number of removed rows and the key of the first removed row. It
    ''' always returns 1.
    ''' </summary>
    Public Function fDelete_Product() As Integer
        Dim iProdNb As Integer
        Dim iProdKey As Integer
        Dim iDosierungCount As Integer
        Dim iDosKey As Integer


        iProdNb = CInt(DataGrid_PA_Produkte.CurrentRow.Cells("PAPR_ProdNb").Value)
        iProdKey = CInt(DataGrid_PA_Produkte.CurrentRow.Cells("PAPR_Key").Value)

        'Vom Product-Archiv löschen
        gProductArchiv.DeleteByProdNb(iProdNb)
        'Shift key values of rows after deleted row
        gProductArchiv.DecrKeyMinusXBiggerThanY(1, iProdKey)

        'Dosierungen vom product-archiv löschen
        iDosierungCount = CInt(gDosageArchiv.GetCountOfRowsByProdNb(iProdNb))
        ' The first dosage key must be read before DeleteRowsByProdNb runs. Together with
        ' iDosierungCount, it tells the key shift how large the removed block was and where it
        ' started.
        iDosKey = CInt(gDosageArchiv.GetRowsByProdNb(iProdNb).Rows(0)("Key"))
        gDosageArchiv.DeleteRowsByProdNb(iProdNb)
        'Shift key values of rows after deleted rows
        gDosageArchiv.DecrKeyMinusXBiggerThanY(iDosierungCount, iDosKey)

        ' Produkt-Sequenz Tabelle löschen
        fDeleteProdSeq(iProdNb, gProdseqArchiv, gDosageArchiv)

        ' If the last product was selected, the marked row now lies past the end of the list and
        ' is moved up by one. For example, with five products and row 4 selected, the count after
        ' deleting is 4, so the marked row becomes 3.
        If gProdArch_MarkedRow = gProductArchiv.GetCountOfRows Then
            gProdArch_MarkedRow = gProdArch_MarkedRow - 1
        End If

        Return 1

    End Function

    ''' <summary>
    ''' Reloads the products grid and, if products remain, the dosages of the current product. If
    ''' none remain, the dosage grid is emptied and its buttons are disabled, because no product row
    ''' is left to load dosages for. It always returns 1.
    ''' </summary>
    Public Function fReloadArchivTabellen() As Integer
        ' Load Product DB in Tab 1
        If gProductArchiv.GetCountOfRows > 0 Then
            fLoad_PAPR_Tabelle()
            fLoad_PADO_Tabelle(CInt(DataGrid_PA_Produkte.CurrentRow.Cells("PAPR_ProdNb").Value))
        Else 'DB nicht vorhanden
            fLoad_PAPR_Tabelle()
            'Dosierungen entfernen und Buttons deaktivieren
            For i = 0 To DataGrid_PA_Dosierungen.Rows.Count - 1
                ' The number of iterations is fixed when the loop starts, and each pass removes
                ' whatever row is currently at index 0. After n passes, all n rows that were
                ' present at the start are gone.
                DataGrid_PA_Dosierungen.Rows.Remove(DataGrid_PA_Dosierungen.Rows(0))
            Next i
            Button_DosierungLoeschen.Enabled = False
            Button_DosierungKopieren.Enabled = False
            Button_Dosieren.Enabled = False
        End If
        Return 1
    End Function

    ''' <summary>
    ''' Appends a copy of the selected product under the next free Key and the next free ProdNb,
    ''' each being the current maximum plus one. Its type, class, texts and option are copied
    ''' unchanged. fInsertProduct then copies the dosages from and to the same archive connection.
    ''' </summary>
    Private Sub Button_ProduktKopieren_Click(sender As Object, e As EventArgs) Handles Button_ProduktKopieren.Click
        Dim iNewProdNb As Integer
        Dim iCurrProdNb As Integer
        Dim iTyp As Integer
        Dim iKlasse As Integer
        Dim iOption As Integer
        Dim Text1Bytes(40) As Byte
        Dim Text2Bytes(40) As Byte
        Dim Text3Bytes(40) As Byte
        Dim Text4Bytes(40) As Byte
        Dim Text5Bytes(40) As Byte
        Dim Text6Bytes(40) As Byte
        Dim argProtuctDataTable As New DataSet_Produkte.T_ProductDataTable
        Dim argProductTable As DataSet_Produkte.T_ProductDataTable
        Dim NewKey As Integer

        ' Aktuelle ProdNb holen
        iCurrProdNb = CInt(DataGrid_PA_Produkte.CurrentRow.Cells("PAPR_ProdNb").Value)

        'neue Produkt-Key-Nr herausfinden, um schluesselwerte auszuwechseln
        NewKey = CInt(gProductArchiv.GetMaxKey + 1)
        'neue Produkt Nb herausfinden
        iNewProdNb = CInt(gProductArchiv.GetMaxProdNb + 1)

        ' Produktdaten vom Originalprodukt holen
        argProductTable = gProductArchiv.GetRowByProdNb(iCurrProdNb)
        iTyp = CInt(argProductTable.Rows(0)("Typ"))
        iKlasse = CInt(argProductTable.Rows(0)("Klasse"))
        Text1Bytes = CType(argProductTable.Rows(0)("Text_1"), Byte())
        Text2Bytes = CType(argProductTable.Rows(0)("Text_2"), Byte())
        Text3Bytes = CType(argProductTable.Rows(0)("Text_3"), Byte())
        Text4Bytes = CType(argProductTable.Rows(0)("Text_4"), Byte())
        Text5Bytes = CType(argProductTable.Rows(0)("Text_5"), Byte())
        Text6Bytes = CType(argProductTable.Rows(0)("Text_6"), Byte())
        iOption = CInt(argProductTable.Rows(0)("OptionProdNb"))


        ' The order of the arguments follows InsertRow's parameter list, in which Text_6 comes
        ' after the option number.
        gProductArchiv.InsertRow(NewKey, iNewProdNb, iTyp, iKlasse, Text1Bytes, Text2Bytes, Text3Bytes, Text4Bytes, Text5Bytes, iOption, Text6Bytes)

        ' Dosierungen kopieren
        fInsertProduct(iCurrProdNb, Me.gConnArchiv, iNewProdNb, Me.gConnArchiv, True)
        ' Tabelle laden
        gProdArch_MarkedRow = DataGrid_PA_Produkte.Rows.Count
        ' The old grid row count is exactly the index of the appended product after the reload.
        ' For example, with 3 rows shown, the marked row becomes 3, which is the new fourth row.
        fLoad_PAPR_Tabelle()
        fLoad_PADO_Tabelle(iNewProdNb)
    End Sub

    ''' <summary>
    ''' Deletes the selected dosage only if it is unlocked. It removes the dosage row and its
    ''' sequence rows, and closes up the keys behind each. It then renumbers the product's higher
    ''' DosNb values down by one so they stay consecutive, and reloads the grid.
    ''' </summary>
    Private Sub Button_DosierungLoeschen_Click(sender As Object, e As EventArgs) Handles Button_DosierungLoeschen.Click
        Dim iProdNb As Integer
        Dim iDosNb As Integer
        Dim MaxDosNb As Integer
        Dim iKey As Integer
        Dim iDosSeqEnd As Integer
        Dim i As Integer

        If DataGrid_PA_Dosierungen.CurrentRow.Cells("PADO_Locked").Value = False Then

            iProdNb = CInt(DataGrid_PA_Produkte.CurrentRow.Cells("PAPR_ProdNb").Value)
            iDosNb = CInt(DataGrid_PA_Dosierungen.CurrentRow.Cells("PADO_DosNb").Value)

            ' The dosage count is used as the highest DosNb, which relies on DosNb running from 1
            ' up to the count. For example, deleting DosNb 2 of 4 renumbers 3 to 2 and 4 to 3 in
            ' both the dosage table and the sequence table.
            MaxDosNb = CInt(gDosageArchiv.GetCountOfRowsByProdNb(iProdNb))

            ' Dosage löschen
            iKey = CInt(gDosageArchiv.GetRowByProdNbAndDosNb(iProdNb, iDosNb).Rows(0)("Key"))
            gDosageArchiv.DeleteRowByProdNbAndDosNb(iProdNb, iDosNb)
            gDosageArchiv.DecrKeyMinusXBiggerThanY(1, iKey)

            ' Produktsequenzen löschen
            iDosSeqEnd = CInt(gProdseqArchiv.GetCountOfRowsByProdNbAndDosNb(iProdNb, iDosNb))
            ' The key of the first sequence row of this dosage is read before the delete, for the
            ' same reason as the dosage key above it.
            iKey = CInt(gProdseqArchiv.GetRowsByProdNbAndDosNb(iProdNb, iDosNb).Rows(0)("Key"))
            gProdseqArchiv.DeleteRowByProdNbAndDosNb(iProdNb, iDosNb)
            gProdseqArchiv.DecrKeyMinusXBiggerThanY(iDosSeqEnd, iKey)
            ' The dosage rows also refer to sequence keys, through a start key. The same shift by
            ' iDosSeqEnd above iKey is therefore applied to them, so they keep pointing at the
            ' right sequence rows after the gap is closed.
            gDosageArchiv.DecrStartKeyMinusXBiggerThanY(iDosSeqEnd, iKey)
            ' DosNb change zu grösseren DosNb's der gelöschten Dosierung
            For i = iDosNb + 1 To MaxDosNb
                ' Each higher DosNb i is renamed to i - 1, in ascending order. Doing it in
                ' ascending order means a target number has always been freed before it is reused.
                gDosageArchiv.UpdateDosNbByDosNbAndProdNb(i - 1, i, iProdNb)
                gProdseqArchiv.UpdateDosNbByDosNbANDProdNb(i - 1, i, iProdNb)
            Next i

            'Markierte Zeile auch bei DataGrid löschen
            If gProdArchDos_MarkedRow = DataGrid_PA_Dosierungen.Rows.Count - 1 Then
                gProdArchDos_MarkedRow = gProdArchDos_MarkedRow - 1
            End If

            'Dosierung_DataGrid neu laden
            fLoad_PADO_Tabelle(iProdNb)

        Else
            MsgBox(gKonfTexteTable.Rows(174)(gLangString).ToString, MsgBoxStyle.Critical, gKonfTexteTable.Rows(158)(gLangString).ToString)
        End If
    End Sub
    ''' <summary>
    ''' Copies the selected dosage. It does this by rebuilding all of the product's dosages and
    ''' sequences at the end of both tables from in-memory copies, and then appending the duplicate.
    ''' The product's dosage keys therefore stay consecutive, which the up and down buttons depend
    ''' on. The copy gets the next DosNb, the current date and time, and is unlocked.
    ''' </summary>
    Private Sub Button_DosierungKopieren_Click(sender As Object, e As EventArgs) Handles Button_DosierungKopieren.Click
        Dim iProdNb As Integer
        Dim iDosNb As Integer
        Dim sNewDosDatum As String
        Dim sNewDosZeit As String
        Dim sNewProdVersionsText As String
        Dim sDosVersionsText As String
        Dim iCount As Integer
        Dim iBID As Integer
        Dim iCID1 As Integer
        Dim iCID2 As Integer
        Dim iRetry As Integer
        Dim iDelay As Integer
        Dim iDuration As Integer
        Dim iFunction As Integer
        Dim iParam1 As Integer
        Dim iParam2 As Integer
        Dim iParam3 As Integer
        Dim iParam4 As Integer
        Dim iParam5 As Integer
        Dim iParam6 As Integer
        Dim iDosKey1 As Integer
        Dim iNewDosKey As Integer
        Dim tmpDatetimeDo As DateTime = DateTime.Now
        Dim sNewDosBeschreibung As String
        Dim iNewDosTyp As Integer
        Dim iNewDosZuckerAusgabe As Integer
        Dim iNewDosBechergroesse As Integer
        Dim iNewDosMixer As Integer
        Dim bNewDosLocked As Boolean
        Dim iChangesZutat1 As Integer
        Dim iChangesZutat2 As Integer
        Dim iChangesZutat3 As Integer
        Dim iChangesZutat4 As Integer
        Dim argProductRow As DataSet_Produkte.T_DosageRow
        Dim copyDosDataTable As New DataSet_Produkte.T_DosageDataTable
        Dim copySeqDataTable As New DataSet_Produkte.T_ProdSequenceDataTable
        Dim copySelSeqDataTable As New DataSet_Produkte.T_ProdSequenceDataTable

        ' Product Infos holen
        iProdNb = CInt(DataGrid_PA_Produkte.CurrentRow.Cells("PAPR_ProdNb").Value)
        iDosNb = CInt(DataGrid_PA_Dosierungen.CurrentRow.Cells("PADO_DosNb").Value)
        ' These in-memory copies of the product's dosages, its sequences and the selected dosage
        ' are taken before any delete. The rebuild below reads only from these copies.
        copyDosDataTable = gDosageArchiv.GetRowsByProdNb(iProdNb)
        copySeqDataTable = gProdseqArchiv.GetRowsByProdNb(iProdNb)

        argProductRow = DirectCast(gDosageArchiv.GetRowByProdNbAndDosNb(iProdNb, iDosNb).Rows(0), DataSet_Produkte.T_DosageRow)
        copySelSeqDataTable = gProdseqArchiv.GetRowsByProdNbAndDosNb(iProdNb, iDosNb)
        sNewProdVersionsText = CStr(argProductRow("Version"))


        ' Produkt Dosis löschen -> bleibt aber so in der Tal table bis die neue Zeit eingefügt wird
        iDosKey1 = CInt(gDosageArchiv.GetRowsByProdNb(iProdNb).Rows(0)("Key"))
        ' The removed rows are assumed to be one consecutive block of keys, starting at the
        ' product's first dosage key.
        iCount = CInt(gDosageArchiv.GetCountOfRowsByProdNb(iProdNb))
        gDosageArchiv.DeleteRowsByProdNb(iProdNb)
        gDosageArchiv.DecrKeyMinusXBiggerThanY(iCount, iDosKey1)

        ' Produktsequenzen löschen ebenfalls
        fDeleteProdSeq(iProdNb, gProdseqArchiv, gDosageArchiv)

        ' Next free Key for Product
        iDosKey1 = CInt(gDosageArchiv.GetMaxKey + 1)
        ' The product's dosages are inserted again with keys from the next free key upward, in the
        ' order of the copy. Each one first gets its own sequence rows, written to the next free
        ' sequence keys.
        For i = 0 To copyDosDataTable.Count - 1
            iDosNb = CInt(copyDosDataTable.Rows(i).Item("DosNb"))
            ' Produktsequence auskopieren
            iNewDosKey = CInt(gProdseqArchiv.GetMaxKey) + 1
            iCount = 0
            For j = 0 To copySeqDataTable.Count - 1

                If copySeqDataTable.Rows(j).Item("DosNb") = iDosNb Then

                    iBID = CInt(copySeqDataTable.Rows(j).Item("BID"))
                    iCID1 = CInt(copySeqDataTable.Rows(j).Item("CID1"))
                    iCID2 = CInt(copySeqDataTable.Rows(j).Item("CID2"))
                    iRetry = CInt(copySeqDataTable.Rows(j).Item("Retry"))
                    iDelay = CInt(copySeqDataTable.Rows(j).Item("Delay"))
                    iDuration = CInt(copySeqDataTable.Rows(j).Item("Duration"))
                    iFunction = CInt(copySeqDataTable.Rows(j).Item("Function"))
                    iParam1 = CInt(copySeqDataTable.Rows(j).Item("Param1"))
                    iParam2 = CInt(copySeqDataTable.Rows(j).Item("Param2"))
                    iParam3 = CInt(copySeqDataTable.Rows(j).Item("Param3"))
                    iParam4 = CInt(copySeqDataTable.Rows(j).Item("Param4"))
                    iParam5 = CInt(copySeqDataTable.Rows(j).Item("Param5"))
                    iParam6 = CInt(copySeqDataTable.Rows(j).Item("Param6"))

                    ' iNewDosKey is the first sequence key of this dosage's block, and iCount
                    ' counts the rows written. After the inner loop, both are passed to the dosage
                    ' insert below as its start key and its sequence count.
                    gProdseqArchiv.InsertRow(iNewDosKey + iCount, iProdNb, iDosNb, iBID, iCID1, iCID2, iRetry, iDelay, iDuration, iFunction, iParam1, iParam2, iParam3, iParam4, iParam5, iParam6)
                    iCount = iCount + 1
                End If
            Next
            ' All the values of the dosage row are copied unchanged, including its DosNb, date,
            ' time, version and lock state. Only the dosage key and the sequence start key are
            ' new.
            sNewDosBeschreibung = CStr(copyDosDataTable.Rows(i).Item("Beschreibung").ToString)
            sDosVersionsText = CStr(copyDosDataTable.Rows(i).Item("Version"))
            sNewDosDatum = CStr(copyDosDataTable.Rows(i).Item("Datum"))
            sNewDosZeit = CStr(copyDosDataTable.Rows(i).Item("Zeit"))
            iNewDosZuckerAusgabe = CInt(copyDosDataTable.Rows(i).Item("Zuckerausgabe"))
            iNewDosBechergroesse = CInt(copyDosDataTable.Rows(i).Item("Bechergroesse"))
            iNewDosMixer = CInt(copyDosDataTable.Rows(i).Item("Mixer"))
            bNewDosLocked = CBool(copyDosDataTable.Rows(i).Item("Locked"))
            iChangesZutat1 = CInt(copyDosDataTable.Rows(i).Item("Zutat1"))
            iChangesZutat2 = CInt(copyDosDataTable.Rows(i).Item("Zutat2"))
            iChangesZutat3 = CInt(copyDosDataTable.Rows(i).Item("Zutat3"))
            iChangesZutat4 = CInt(copyDosDataTable.Rows(i).Item("Zutat4"))
            iNewDosTyp = CInt(copyDosDataTable.Rows(i).Item("DosTyp"))
            ' Produktdatum auskopieren
            gDosageArchiv.InsertRow(iDosKey1 + i, iProdNb, iDosNb, sNewDosBeschreibung, sNewDosDatum, sNewDosZeit, sDosVersionsText, iNewDosZuckerAusgabe, iNewDosBechergroesse, iNewDosTyp, iNewDosMixer, bNewDosLocked, iNewDosKey, iCount, iChangesZutat1, iChangesZutat2, iChangesZutat3, iChangesZutat4)
        Next

        'Produktsequence Key in datum und Fortlaufende dosnb ändern

        'Nächste freie Keys holen
        iDosKey1 = CInt(gDosageArchiv.GetMaxKey + 1)
        iNewDosKey = CInt(gProdseqArchiv.GetMaxKey) + 1
        sNewDosDatum = tmpDatetimeDo.ToString("dd.MM.yy")
        ' The duplicate gets the next free dosage key and sequence key, and a date in
        ' day.month.two-digit-year form. Its DosNb is the product's highest DosNb plus one, and
        ' its lock flag is set to False whatever the lock state of the source dosage.
        sNewDosZeit = tmpDatetimeDo.ToString("HH:mm:ss")
        'Neue dosNb errechnen
        iDosNb = CInt(gDosageArchiv.GetMaxDosNbByProdNb(iProdNb) + 1)
        'Neue Dosierung mit der neuen dosNb, datum und zeit einfügen
        gDosageArchiv.InsertRow(iDosKey1, iProdNb, iDosNb, argProductRow("Beschreibung").ToString, sNewDosDatum, sNewDosZeit, sNewProdVersionsText, CType(argProductRow("Zuckerausgabe"), Long?), CType(argProductRow("Bechergroesse"), Long?), CType(argProductRow("DosTyp"), Long?), CType(argProductRow("Mixer"), Long?), False, iNewDosKey, copySelSeqDataTable.Count, CType(argProductRow("Zutat1"), Long?), CType(argProductRow("Zutat2"), Long?), CType(argProductRow("Zutat3"), Long?), CType(argProductRow("Zutat4"), Long?))

        'Alle Seq mit neuem key einfügen
        For i = 0 To copySelSeqDataTable.Count - 1
            ' The sequence rows of the selected dosage are copied under consecutive keys, starting
            ' at iNewDosKey. That is the start key, with copySelSeqDataTable.Count rows, that was
            ' stored in the new dosage row.
            iBID = CInt(copySelSeqDataTable.Rows(i).Item("BID"))
            iCID1 = CInt(copySelSeqDataTable.Rows(i).Item("CID1"))
            iCID2 = CInt(copySelSeqDataTable.Rows(i).Item("CID2"))
            iRetry = CInt(copySelSeqDataTable.Rows(i).Item("Retry"))
            iDelay = CInt(copySelSeqDataTable.Rows(i).Item("Delay"))
            iDuration = CInt(copySelSeqDataTable.Rows(i).Item("Duration"))
            iFunction = CInt(copySelSeqDataTable.Rows(i).Item("Function"))
            iParam1 = CInt(copySelSeqDataTable.Rows(i).Item("Param1"))
            iParam2 = CInt(copySelSeqDataTable.Rows(i).Item("Param2"))
            iParam3 = CInt(copySelSeqDataTable.Rows(i).Item("Param3"))
            iParam4 = CInt(copySelSeqDataTable.Rows(i).Item("Param4"))
            iParam5 = CInt(copySelSeqDataTable.Rows(i).Item("Param5"))
            iParam6 = CInt(copySelSeqDataTable.Rows(i).Item("Param6"))
            gProdseqArchiv.InsertRow(iNewDosKey + i, iProdNb, iDosNb, iBID, iCID1, iCID2, iRetry, iDelay, iDuration, iFunction, iParam1, iParam2, iParam3, iParam4, iParam5, iParam6)
        Next

        ' Tabelle laden
        gProdArchDos_MarkedRow = DataGrid_PA_Dosierungen.Rows.Count
        ' The old grid row count is the index of the appended duplicate, so the reload selects the
        ' new copy.
        fLoad_PADO_Tabelle(iProdNb)
    End Sub

    ''' <summary>
    ''' Edits to a locked dosage are cancelled. On an unlocked dosage, the description is limited to
    ''' 4 characters for product type 4 and to 100 characters for every other type.
    ''' </summary>
    Private Sub DataGrid_PA_Dosierungen_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles DataGrid_PA_Dosierungen.CellBeginEdit
        Dim iProdNb As Integer
        Dim sTypText As String
        Dim iTypNb As Integer

        If DataGrid_PA_Dosierungen.CurrentRow.Cells("PADO_Locked").Value = False Then
            iProdNb = CInt(DataGrid_PA_Produkte.CurrentRow.Cells("PAPR_ProdNb").Value)
            sTypText = CStr(DataGrid_PA_Produkte.CurrentRow.Cells("PAPR_Typ").Value)
            iTypNb = fGetAuswahlNbByText(eAuswahl.ProdTyp, sTypText)
            If iTypNb = 4 Then
                CType(DataGrid_PA_Dosierungen.Columns.Item("PADO_Beschreibung"), DataGridViewTextBoxColumn).MaxInputLength = 4
            Else
                CType(DataGrid_PA_Dosierungen.Columns.Item("PADO_Beschreibung"), DataGridViewTextBoxColumn).MaxInputLength = 100
            End If
        Else
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' A click on the lock picture of a data row toggles the hidden Locked value and the picture,
    ''' then saves the new state to the archive by ProdNb and DosNb. A RowIndex of -1 is a header
    ''' click and is ignored.
    ''' </summary>
    Private Sub DataGrid_PA_Dosierungen_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGrid_PA_Dosierungen.CellClick
        Dim iProdNb As Integer
        Dim iDosNb As Integer
        Dim bLoggingState As Boolean
        If e.ColumnIndex = DataGrid_PA_Dosierungen.Columns("PADO_LockPic").Index And e.RowIndex >= 0 Then
            ' The Locked cell holds the boolean that fLoad_PADO_Tabelle copied from the database,
            ' so the toggle starts from the stored state.
            If DataGrid_PA_Dosierungen.Rows(e.RowIndex).Cells("PADO_Locked").Value = True Then
                DataGrid_PA_Dosierungen.Rows(e.RowIndex).Cells("PADO_Locked").Value = False
                DataGrid_PA_Dosierungen.Rows(e.RowIndex).Cells("PADO_LockPic").Value = My.Resources.Unlocked
                bLoggingState = False
            Else
                DataGrid_PA_Dosierungen.Rows(e.RowIndex).Cells("PADO_Locked").Value = True
                DataGrid_PA_Dosierungen.Rows(e.RowIndex).Cells("PADO_LockPic").Value = My.Resources.Locked
                bLoggingState = True
            End If

            iProdNb = CInt(DataGrid_PA_Produkte.CurrentRow.Cells("PAPR_ProdNb").Value)
            iDosNb = CInt(DataGrid_PA_Dosierungen.CurrentRow.Cells("PADO_DosNb").Value)
            ' da datagrid_text nur mit localDB von Archive gefuellt, muss dort auch das update durchgefuehrt werden
            gDosageArchiv.UpdateLockedByProdNbAndDosNb(bLoggingState, iProdNb, iDosNb)
        End If
    End Sub

    ''' <summary>
    ''' Saves the cup size, the dosage type and the description of the edited dosage. The combo
    ''' texts are mapped back to numbers. For every product type except 4, the description is also
    ''' rebuilt as a prefix chosen by the dosage type, then " - ", then the part of the old text
    ''' after its first " - ".
    ''' </summary>
    Private Sub DataGrid_PA_Dosierungen_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGrid_PA_Dosierungen.CellEndEdit
        Dim iProdNb As Integer
        Dim iDosNb As Integer
        Dim sBecher As String
        Dim sDosTyp As String
        Dim iBecher As Integer
        Dim iDosTyp As Integer
        Dim iZucker As Integer
        Dim sNewDosBeschreibung As String
        Dim iPos As Integer

        iProdNb = CInt(DataGrid_PA_Produkte.CurrentRow.Cells("PAPR_ProdNb").Value)
        iDosNb = CInt(DataGrid_PA_Dosierungen.CurrentRow.Cells("PADO_DosNb").Value)

        sBecher = CStr(DataGrid_PA_Dosierungen.CurrentRow.Cells("PADO_Becher").Value)
        sDosTyp = CStr(DataGrid_PA_Dosierungen.CurrentRow.Cells("PADO_DosTyp").Value)

        ' The cup text is looked up among the values of parameter 73, and the dosage type text is
        ' looked up in selection list 8. If a text has no match, Rows(0) finds no row.
        iBecher = CInt(T_ParValsTableAdapter.GetRowByParNbAndText(73, sBecher).Rows(0)("Val"))
        iDosTyp = CInt(TableAdapter_T_Auswahl.GetRowByTypNbAndText(8, sDosTyp).Rows(0)("WahlNb"))
        ' The sugar setting is not edited in this grid, so it is read from the stored dosage. It
        ' is fetched here but not passed to the update below.
        iZucker = CInt(gDosageArchiv.GetRowByProdNbAndDosNb(iProdNb, iDosNb).Rows(0)("Zuckerausgabe"))

        sNewDosBeschreibung = DataGrid_PA_Dosierungen.CurrentRow.Cells("PADO_Beschreibung").Value.ToString

        'If Beschreibung kein Spezialtext
        If fGetAuswahlNbByText(eAuswahl.ProdTyp, CStr(DataGrid_PA_Produkte.CurrentRow.Cells("PAPR_Typ").Value)) <> 4 Then
            Dim separator As String
            separator = " - "
            ' For example, "X - v2" has the separator at position 2, so Mid starts at 2 + 3 = 5
            ' and keeps "v2". Text without the separator is kept in full as the suffix.
            iPos = InStr(sNewDosBeschreibung, separator)

            Dim BeschreibungVersions As String
            If iPos > 0 Then
                BeschreibungVersions = Mid(sNewDosBeschreibung, iPos + separator.Length, sNewDosBeschreibung.Length)
            Else
                BeschreibungVersions = sNewDosBeschreibung
            End If

            ' DosTyp 0 maps to one fixed prefix, 2 and 3 both map to a second prefix, and any
            ' other value maps to a third.
            If iDosTyp = 0 Then
                sNewDosBeschreibung = "Tropicana"
            ElseIf iDosTyp = 2 Then
                sNewDosBeschreibung = "Ecuador"
            ElseIf iDosTyp = 3 Then
                sNewDosBeschreibung = "Ecuador"
            Else
                sNewDosBeschreibung = "BR1,BR3"
            End If
            sNewDosBeschreibung = sNewDosBeschreibung + " - " + BeschreibungVersions
            ' The rebuilt text is written back into the cell so the grid shows what is saved
            ' without needing a reload.
            DataGrid_PA_Dosierungen.CurrentRow.Cells("PADO_Beschreibung").Value = sNewDosBeschreibung
        End If

        ' The description, cup and type are written in one update. For product type 4, the
        ' description is saved exactly as typed.
        gDosageArchiv.UpdateChangesByProdNbAndDosNb(sNewDosBeschreibung, iBecher, iDosTyp, iProdNb, iDosNb)
    End Sub

    ''' <summary>
    ''' Sets the captions of the tabs, group boxes, headers, buttons and help tooltip. These come
    ''' from gKonfTexteTable rows in the gLangString language column, or from parameter texts. It
    ''' always returns 1.
    ''' </summary>
    Public Function fLoadText_ProdukteArchiv() As Integer
        'Tab Text
        Tab_Produkte.Text = gKonfTexteTable.Rows(34)(gLangString).ToString
        Tab_Texte.Text = gKonfTexteTable.Rows(75)(gLangString).ToString
        'GroupBox Titel
        GroupBox_Produkte.Text = gKonfTexteTable.Rows(34)(gLangString).ToString 'Produkte
        GroupBox_Dosierungen.Text = gKonfTexteTable.Rows(78)(gLangString).ToString 'Dosierungen
        GroupBox_Texte.Text = gKonfTexteTable.Rows(75)(gLangString).ToString 'Texte
        'Label
        Label_Produkt1.Text = gKonfTexteTable.Rows(48)(gLangString).ToString & ":"
        'columns Überschriften
        'Produkte Datagrid
        DataGrid_PA_Produkte.Columns.Item("PAPR_Key").HeaderText = gKonfTexteTable.Rows(21)(gLangString).ToString 'Nr.   
        DataGrid_PA_Produkte.Columns.Item("PAPR_Produkt").HeaderText = gKonfTexteTable.Rows(48)(gLangString).ToString 'Produkt
        DataGrid_PA_Produkte.Columns.Item("PAPR_Typ").HeaderText = gKonfTexteTable.Rows(39)(gLangString).ToString 'Typ
        DataGrid_PA_Produkte.Columns.Item("PAPR_Klasse").HeaderText = gKonfTexteTable.Rows(40)(gLangString).ToString 'Klasse
        DataGrid_PA_Produkte.Columns.Item("PAPR_OptionProdNb").HeaderText = gKonfTexteTable.Rows(70)(gLangString).ToString 'Option
        'Text Datagrid
        DataGrid_PA_Texte.Columns.Item("PATX_Key").HeaderText = gKonfTexteTable.Rows(21)(gLangString).ToString 'Nr.
        ' One text column header is set per value of parameter 55, so that parameter is expected
        ' to have no more than the six PATX_Text columns.
        For i As Integer = 0 To T_ParValsTableAdapter.GetCountOfRowsByParNb(55) - 1
            DataGrid_PA_Texte.Columns.Item("PATX_Text_" & i + 1).HeaderText = fGetParValText(55, i)
        Next
        'Dosierung Datagrid
        DataGrid_PA_Dosierungen.Columns.Item("PADO_Nr").HeaderText = gKonfTexteTable.Rows(21)(gLangString).ToString 'Nr.
        DataGrid_PA_Dosierungen.Columns.Item("PADO_Beschreibung").HeaderText = gKonfTexteTable.Rows(23)(gLangString).ToString 'Name
        DataGrid_PA_Dosierungen.Columns.Item("PADO_Becher").HeaderText = gKonfTexteTable.Rows(37)(gLangString).ToString 'Becher
        DataGrid_PA_Dosierungen.Columns.Item("PADO_DosTyp").HeaderText = fGetParText(71) 'Typ
        DataGrid_PA_Dosierungen.Columns.Item("PADO_Zucker").HeaderText = fGetParText(72) 'Zuckerausgabe
        DataGrid_PA_Dosierungen.Columns.Item("PADO_Datum").HeaderText = gKonfTexteTable.Rows(24)(gLangString).ToString 'Datum
        DataGrid_PA_Dosierungen.Columns.Item("PADO_Zeit").HeaderText = gKonfTexteTable.Rows(25)(gLangString).ToString 'Zeit
        DataGrid_PA_Dosierungen.Columns.Item("PADO_Version").HeaderText = gKonfTexteTable.Rows(26)(gLangString).ToString 'Version
        DataGrid_PA_Dosierungen.Columns.Item("PADO_LockPic").HeaderText = ""
        'Buttons
        Button_Dosieren.Text = gKonfTexteTable.Rows(33)(gLangString).ToString
        Button_DosierungLoeschen.Text = gKonfTexteTable.Rows(137)(gLangString).ToString
        Button_DosierungKopieren.Text = gKonfTexteTable.Rows(31)(gLangString).ToString
        Button_ProduktKopieren.Text = gKonfTexteTable.Rows(31)(gLangString).ToString
        Button_ProduktLoeschen.Text = gKonfTexteTable.Rows(137)(gLangString).ToString
        ToolTip_Help.SetToolTip(Picture_Help, gKonfTexteTable(231)(gLangString).ToString)
        ToolTip_Help.ToolTipTitle = gKonfTexteTable(152)(gLangString).ToString

        Return 1
    End Function

    ''' <summary>
    ''' Opens the dosing dialog for the selected dosage, using the archive connection, but only if
    ''' the dosage is unlocked. ShowDialog blocks until the dialog closes, and only then is the
    ''' dosage grid reloaded to show any changes.
    ''' </summary>
    Private Sub Button_Dosieren_Click(sender As Object, e As EventArgs) Handles Button_Dosieren.Click
        Dim iProdNb As Integer
        Dim iDosNb As Integer

        If DataGrid_PA_Dosierungen.CurrentRow.Cells("PADO_Locked").Value = False Then
            iProdNb = CInt(DataGrid_PA_Produkte.CurrentRow.Cells("PAPR_ProdNb").Value)
            iDosNb = CInt(DataGrid_PA_Dosierungen.CurrentRow.Cells("PADO_DosNb").Value)
            Dim dia1 As Popup_Dosierung
            dia1 = New Popup_Dosierung(iProdNb, iDosNb, gConnArchiv, 0)
            dia1.ShowDialog()

            ' Load Dosage Data grid
            fLoad_PADO_Tabelle(iProdNb)
        Else
            MsgBox(gKonfTexteTable.Rows(174)(gLangString).ToString, MsgBoxStyle.Critical, gKonfTexteTable.Rows(158)(gLangString).ToString)
        End If
    End Sub

    ''' <summary>
    ''' Swaps the selected product with the next one by exchanging their Key values. Key 0 is used
    ''' as a temporary slot so that two rows never hold the same key at once. For example, with
    ''' CurrentKey 3, row 3 becomes 0, row 4 becomes 3, and row 0 becomes 4.
    ''' </summary>
    Private Sub Button_ProdRunter_Click(sender As Object, e As EventArgs) Handles Button_ProdRunter.Click
        Dim iProdNb As Integer
        Dim CurrentKey As Integer

        If DataGrid_PA_Produkte.CurrentRow IsNot Nothing Then
            iProdNb = CInt(DataGrid_PA_Produkte.CurrentRow.Cells("PAPR_ProdNb").Value)
            CurrentKey = CInt(gProductArchiv.GetRowByProdNb(iProdNb).Rows(0)("Key"))
            ' Product keys are treated as running from 1 to the row count, so a key equal to the
            ' count belongs to the last product and cannot move down.
            If CurrentKey < gProductArchiv.GetCountOfRows Then ' Nicht das Letzte Produkt

                ' Set Key of product to 0
                gProductArchiv.UpdateKeyByKey(0, CurrentKey)

                gProductArchiv.UpdateKeyByKey(CurrentKey, CurrentKey + 1)
                gProductArchiv.UpdateKeyByKey(CurrentKey + 1, 0)

                gProdArch_MarkedRow = DataGrid_PA_Produkte.CurrentRow.Index + 1

                ' Load Product Data grid
                fLoad_PAPR_Tabelle()

            End If
        End If
    End Sub

    ''' <summary>
    ''' Works like the move-down button in the opposite direction. The row with key CurrentKey - 1
    ''' takes CurrentKey, and the selected product takes CurrentKey - 1. Key 1 is the first product,
    ''' so it is not moved.
    ''' </summary>
    Private Sub Button_ProdRauf_Click(sender As Object, e As EventArgs) Handles Button_ProdRauf.Click
        Dim iProdNb As Integer
        Dim CurrentKey As Integer

        If DataGrid_PA_Produkte.CurrentRow IsNot Nothing Then
            iProdNb = CInt(DataGrid_PA_Produkte.CurrentRow.Cells("PAPR_ProdNb").Value)
            CurrentKey = CInt(gProductArchiv.GetRowByProdNb(iProdNb).Rows(0)("Key"))
            If CurrentKey > 1 Then ' Nicht das Erste Produkt

                ' Set Key of product to 0
                gProductArchiv.UpdateKeyByKey(0, CurrentKey)

                gProductArchiv.UpdateKeyByKey(CurrentKey, CurrentKey - 1)
                gProductArchiv.UpdateKeyByKey(CurrentKey - 1, 0)

                gProdArch_MarkedRow = DataGrid_PA_Produkte.CurrentRow.Index - 1

                ' Load Product Data grid
                fLoad_PAPR_Tabelle()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds the printable dosage document for the selected product from the archive connection,
    ''' and prints it only if the print dialog is confirmed with OK.
    ''' </summary>
    Private Sub PictureBox_Print2_Click(sender As Object, e As EventArgs) Handles PictureBox_Print2.Click
        Dim iProdNb As Integer
        iProdNb = CInt(DataGrid_PA_Produkte.CurrentRow.Cells("PAPR_ProdNb").Value)

        PrintDialog.Document = fPrintDosierungen(iProdNb, True, 0, 0, gConnArchiv)
        If PrintDialog.ShowDialog() = DialogResult.OK Then
            PrintDialog.Document.Print()
        End If
    End Sub

    ''' <summary>
    ''' Only mouse selections are stored as the marked dosage row. CurrentCell changes made by
    ''' fLoad_PADO_Tabelle during a reload leave the stored index as the callers set it.
    ''' </summary>
    Private Sub DataGrid_PA_Dosierungen_SelectionChanged(sender As Object, e As EventArgs) Handles DataGrid_PA_Dosierungen.SelectionChanged
        If Control.MouseButtons = MouseButtons.Left AndAlso DataGrid_PA_Dosierungen.CurrentRow IsNot Nothing Then
            ' Markierte Zeile speichern
            gProdArchDos_MarkedRow = DataGrid_PA_Dosierungen.CurrentRow.Index

        End If
    End Sub

    ''' <summary>
    ''' Swaps the selected dosage with the next one of the same product by exchanging keys, using 0
    ''' as the temporary slot. The product's dosage keys are assumed to be one consecutive block
    ''' that starts at the first row's key.
    ''' </summary>
    Private Sub Button_DosRunter_Click(sender As Object, e As EventArgs) Handles Button_DosRunter.Click
        Dim iProdNb As Integer
        Dim iDosNb As Integer
        Dim FirstKey As Integer
        Dim CurrentKey As Integer
        Dim rowCount As Integer

        If DataGrid_PA_Dosierungen.CurrentRow IsNot Nothing Then
            iProdNb = CInt(DataGrid_PA_Produkte.CurrentRow.Cells("PAPR_ProdNb").Value)
            iDosNb = CInt(DataGrid_PA_Dosierungen.CurrentRow.Cells("PADO_DosNb").Value)

            ' Get First Row key
            FirstKey = CInt(gDosageArchiv.GetRowsByProdNb(iProdNb).Rows(0)("Key"))
            ' Get Count of Rows in DB
            rowCount = CInt(gDosageArchiv.GetCountOfRowsByProdNb(iProdNb))
            ' Get Key of current Dosage
            CurrentKey = CInt(gDosageArchiv.GetRowByProdNbAndDosNb(iProdNb, iDosNb).Rows(0)("Key"))
            ' For example, with FirstKey 10 and rowCount 3, the block is keys 10 to 12. A dosage
            ' at key 12 is the last one and is not moved.
            If CurrentKey < FirstKey + rowCount - 1 Then ' Nicht die letzte Dosierung

                ' Set Key of product to 0
                gDosageArchiv.UpdateKeyByKey(0, CurrentKey)
                gDosageArchiv.UpdateKeyByKey(CurrentKey, CurrentKey + 1)
                gDosageArchiv.UpdateKeyByKey(CurrentKey + 1, 0)

                gProdArchDos_MarkedRow = DataGrid_PA_Dosierungen.CurrentRow.Index + 1
                ' Load Dosage Data grid
                fLoad_PADO_Tabelle(iProdNb)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Swaps the selected dosage with the previous one, again with key 0 as the temporary slot. The
    ''' first key of the product's block cannot move up.
    ''' </summary>
    Private Sub Button_DosRauf_Click(sender As Object, e As EventArgs) Handles Button_DosRauf.Click
        Dim iProdNb As Integer
        Dim iDosNb As Integer
        Dim FirstKey As Integer
        Dim CurrentKey As Integer

        If DataGrid_PA_Dosierungen.CurrentRow IsNot Nothing Then
            iProdNb = CInt(DataGrid_PA_Produkte.CurrentRow.Cells("PAPR_ProdNb").Value)
            iDosNb = CInt(DataGrid_PA_Dosierungen.CurrentRow.Cells("PADO_DosNb").Value)
            ' Get First Row key
            FirstKey = CInt(gDosageArchiv.GetRowsByProdNb(iProdNb).Rows(0)("Key"))
            ' Get Key of current Dosage
            CurrentKey = CInt(gDosageArchiv.GetRowByProdNbAndDosNb(iProdNb, iDosNb).Rows(0)("Key"))
            If CurrentKey > FirstKey Then ' Nicht die erste Dosierung

                ' Set Key of product to 0
                gDosageArchiv.UpdateKeyByKey(0, CurrentKey)
                gDosageArchiv.UpdateKeyByKey(CurrentKey, CurrentKey - 1)
                gDosageArchiv.UpdateKeyByKey(CurrentKey - 1, 0)

                gProdArchDos_MarkedRow = DataGrid_PA_Dosierungen.CurrentRow.Index - 1

                ' Load Dosage Data grid
                fLoad_PADO_Tabelle(iProdNb)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Keeps the same product selected across tabs. Both grids list products in the same order, so
    ''' the row index from the tab being left is stored as gProdArch_MarkedRow before the new tab's
    ''' grid is reloaded.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        If TabControl1.SelectedIndex = TabControl1.TabPages.IndexOf(Tab_Produkte) Then
            If DataGrid_PA_Texte.CurrentRow IsNot Nothing Then gProdArch_MarkedRow = DataGrid_PA_Texte.CurrentRow.Index
            fReloadArchivTabellen()
        End If
        If TabControl1.SelectedIndex = TabControl1.TabPages.IndexOf(Tab_Texte) Then
            If DataGrid_PA_Produkte.CurrentRow IsNot Nothing Then
                ' The texts grid is loaded only when a product row is selected, because
                ' fLoad_PATX_Tabelle places its current cell at gProdArch_MarkedRow.
                gProdArch_MarkedRow = DataGrid_PA_Produkte.CurrentRow.Index
                fLoad_PATX_Tabelle()
            End If
        End If
    End Sub

End Class
