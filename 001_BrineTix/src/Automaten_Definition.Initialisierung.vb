' Builds the machine-definition user control: the constructor fills the grids and combo boxes from
' the parameter tables, loads the picture list, restores the last open tab and hides pages by
' login level. Each selection combo box is filled with one text per stored value of a parameter
' number. The stored parameter value is then used as the zero-based index of the selected entry.
' The quantity and product-motor loaders build small in-memory tables, each wrapped in a DataView,
' which become the grids' data sources. Any parameter or database row these methods read must
' exist, because the code indexes row 0 without checking.
Imports System.Windows.Forms.ComboBox
Imports System.IO
Imports BrineTix.DataSet_BrauG3
Imports BrineTix.Defines
Imports BrineTix.Functions

Partial Public Class Automaten_Definition
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Stays False while the constructor loads everything, and is set to True only after the stored
    ''' tab has been selected.
    ''' </summary>
    Dim bInitDone As Boolean = False
    ''' <summary>
    ''' Init Form
    ''' </summary>
    ''' <remarks></remarks>
    Sub New()

        InitializeComponent()

        'mit load_Routine gefüllt, damit bei der Initialisierung das Datagrid direkt mit dem Content der Tabellen gefüllt wird. Bei Standardvorgehen erscheint das DG nur leer, und erst beim 2. mal aufrufen werden die Werte korrekt angezeigt.
        DataGrid_MengenInstant.DataSource = fLoad_MengenTabelleInstant()
        ' These data sources are set after InitializeComponent because fLoad_ProduktMotorTabelle
        ' reads the designer column "PM_Motor" from DataGrid_Produktmotor.
        DataGrid_MengenBohne.DataSource = fLoad_MengenTabelleBohne()
        DataGrid_Produktmotor.DataSource = fLoad_ProduktMotorTabelle()
        DataGrid_Mixer.DataSource = fLoad_MixerTabelle()
        DataGrid_Parameter.DataSource = fLoad_ParameterTabelle()

        ' The texts are loaded before the parameter loaders that follow.
        fLoadTextsAutomatenDefinition()

        '************************************************************************
        '* Abarbeitung der Parameter Systemparameter                            *
        '************************************************************************
        fLade_ParameterWerte(1)

        '************************************************************************
        '* Abarbeitung der Parameter Grundausstattung                            *
        '************************************************************************
        fLoad_AutomatenDefParameter()

        '************************************************************************
        '* Abarbeitung der Parameter Heizung                                 *
        '************************************************************************
        fLoadHeizparameter()

        '************************************************************************
        '* Abarbeitung der Parameter Becherwerk                                 *
        '************************************************************************
        fLoadBecherwerk()

        '************************************************************************
        '* Abarbeitung der Parameter Mahlwerk/Lüfter                                 *
        '************************************************************************
        fLoadMahlwerk()

        '************************************************************************
        '* Abarbeitung der Parameter Externe SPI                                 *
        '************************************************************************

        fLoadExterneSPI()

        '************************************************************************************
        'Pictures in Combobox, um die verschiedenen Automaten Layouts auszuwählen einfügen. 
        'Layout muss über die Auswahlliste gesetzt werden, damit diese Eingestellt sind, wenn man dieses Tab öffnet.
        '************************************************************************************
        'DIR liest alle Dateien aus dem Ordner, mit Type *.png und weist diese an die ComboBox_Bildauswahl.ITEMS zu
        'erste Schleife legt Werte in der Combobox_Bildauswahl-Items ab

        Dim vsPicturePath As String = Dir(Globals.gDataPath & "Dokumentation\Bilder\*.png")      'Auslesen des Bildordners mit Endung *.png (nur diese Ausgeben)

        ' Dir with a pattern returns only the first matching file name, without its folder, and
        ' Dir() with no argument returns the next one. An empty string ends the loop, so an empty
        ' or missing folder leaves the list empty.
        Do While vsPicturePath <> ""                                         'Solange Dateien gefunden werden diese einfügen
            ComboBox_Bildauswahl.Items.Add(vsPicturePath)                    'ComboBox_Bildauswahl.ITEMS: Pfad aufnehmen
            vsPicturePath = Dir()                                            'nächstes File suchen
        Loop

        'Aus der Datenbank das aktuelle Bild laden
        Dim sPath As String = T_DatabaseTableAdapter.GetData.Rows(0).Item("InfoFile").ToString()

        'neuen Bildpfad aus der Datenbank in die Combobox_Bildauswahl eintragen
        If ComboBox_Bildauswahl.Items.Contains(sPath) Then
            ' Only an exact string match with a listed file name is selected and its labels shown;
            ' otherwise the combo box stays unselected.
            ComboBox_Bildauswahl.SelectedIndex = ComboBox_Bildauswahl.Items.IndexOf(sPath)
            fShowPictureLabels(sPath)
        End If

        '************************************************************************
        '* Abarbeitung öffnen geübtes Tab                                 *
        '************************************************************************

        TabControl_AutomatenDefinition.SelectedIndex = Globals.gAutDef_OpenTab
        ' Set before the tab pages are removed below, so the stored tab index refers to the full
        ' set of pages.
        bInitDone = True
        '************************************************************************
        '* TAB sichtbar machen für SERVICE                                 *
        '************************************************************************
        If Globals.gLogin = eLogin.Operateur Or Globals.gLogin = eLogin.Techniker Then
            ' For Operateur and Techniker logins, five service pages are removed; Operateur
            ' additionally loses the picture selection below.
            TabControl_AutomatenDefinition.TabPages.Remove(Tab_Systemparameter)
            TabControl_AutomatenDefinition.TabPages.Remove(Tab_Heizparameter)
            TabControl_AutomatenDefinition.TabPages.Remove(Tab_Mahlwerk)
            TabControl_AutomatenDefinition.TabPages.Remove(Tab_Becherwerk)
            TabControl_AutomatenDefinition.TabPages.Remove(Tab_Externe_SPI)

        End If

        '************************************************************************
        '* Bildauswahl für Operateur ausblenden                                  *
        '************************************************************************
        If Globals.gLogin = eLogin.Operateur Then
            ComboBox_Bildauswahl.Visible = False
            Label_Bild.Visible = False
        End If
    End Sub

#Region "Load_Automatendefinition"
    ''' <summary>
    ''' Each block clears its combo box, adds one text per value row of a parameter number, and
    ''' selects the stored ParVal as a zero-based index. A ParVal outside the list throws when
    ''' assigned to SelectedIndex. The function always returns 1.
    ''' </summary>
    Function fLoad_AutomatenDefParameter() As Integer

        '////////////////////////////GRUNDAUSSTATTUNG////////////////////////////////////////////////////
        'legt die ComboBox mit den Parameternlegt

        '----------------------------Automatentyp-------------------------
        ComboBox_Automatentyp.Items.Clear()

        ' When the parameter has no value rows the loop runs 0 To -1, so it adds nothing, and the
        ' SelectedIndex assignment below then fails for any ParVal other than -1.
        For sIndex = 0 To T_ParValsTableAdapter.GetCountOfRowsByParNb(71) - 1

            ComboBox_Automatentyp.Items.Add(fGetParValText(71, sIndex))

        Next
        ' GetRowByParNb returns rows; (0) takes the first, so parameter 71 must exist in T_Par.
        ComboBox_Automatentyp.SelectedIndex = T_ParTableAdapter.GetRowByParNb(71)(0).ParVal

        '-----------------------------Tastaturtyp-------------------------
        ComboBox_TastaturTyp.Items.Clear()
        'Bezeichnung der Varianten in die Liste einfügen
        For sIndex = 0 To T_ParValsTableAdapter.GetCountOfRowsByParNb(65) - 1
            ComboBox_TastaturTyp.Items.Add(fGetParValText(65, sIndex))
        Next
        'aktuellen Wert einstellen
        ComboBox_TastaturTyp.SelectedIndex = T_ParTableAdapter.GetRowByParNb(65)(0).ParVal

        ' Maps the keyboard type to a keyboard tab, e.g. index 5 gives tab 0, 4 gives tab 2, and 3
        ' gives tab 1.
        If ComboBox_TastaturTyp.SelectedIndex = 0 Or ComboBox_TastaturTyp.SelectedIndex = 5 Then
            Globals.gTast_OpenTab = 0
        ElseIf ComboBox_TastaturTyp.SelectedIndex = 4 Then
            Globals.gTast_OpenTab = 2
        Else
            Globals.gTast_OpenTab = 1
        End If

        '---------------------------Zuckerausgabe-------------------------
        ComboBox_Zuckerausgabe.Items.Clear()

        For sIndex = 0 To T_ParValsTableAdapter.GetCountOfRowsByParNb(72) - 1

            ComboBox_Zuckerausgabe.Items.Add(fGetParValText(72, sIndex))

        Next
        ComboBox_Zuckerausgabe.SelectedIndex = T_ParTableAdapter.GetRowByParNb(72)(0).ParVal

        '---------------------------Sprache-------------------------

        ComboBox_Sprache.Items.Clear()

        For sIndex = 0 To T_ParValsTableAdapter.GetCountOfRowsByParNb(55) - 1
            ComboBox_Sprache.Items.Add(fGetParValText(55, sIndex))
        Next
        ComboBox_Sprache.SelectedIndex = T_ParTableAdapter.GetRowByParNb(55)(0).ParVal

        '---------------------------Messbecher-------------------------
        ComboBox_small.Items.Clear()
        ComboBox_medium.Items.Clear()
        ComboBox_large.Items.Clear()

        ' The item count for all three cup sizes comes from parameter 73, while the texts come
        ' from 109 (small), 73 (medium) and 102 (large). The small and large lists therefore have
        ' as many entries as parameter 73 has values.
        For sIndex = 0 To T_ParValsTableAdapter.GetCountOfRowsByParNb(73) - 1
            ComboBox_small.Items.Add(fGetParValText(109, sIndex))
            ComboBox_medium.Items.Add(fGetParValText(73, sIndex))
            ComboBox_large.Items.Add(fGetParValText(102, sIndex))
        Next
        ' Each size selects its own stored value, which must be below the count taken from
        ' parameter 73.
        ComboBox_small.SelectedIndex = T_ParTableAdapter.GetRowByParNb(109)(0).ParVal
        ComboBox_medium.SelectedIndex = T_ParTableAdapter.GetRowByParNb(73)(0).ParVal
        ComboBox_large.SelectedIndex = T_ParTableAdapter.GetRowByParNb(102)(0).ParVal


        '---------------------------Anfahrt Zuckerstop-------------------------

        ComboBox_AnfahrtZuckerstop.Items.Clear()

        For sIndex = 0 To T_ParValsTableAdapter.GetCountOfRowsByParNb(76) - 1
            ComboBox_AnfahrtZuckerstop.Items.Add(fGetParValText(76, sIndex))
        Next
        ComboBox_AnfahrtZuckerstop.SelectedIndex = T_ParTableAdapter.GetRowByParNb(76)(0).ParVal

        '---------------------------Kanal Vorspülen-------------------------
        ComboBox_Vorspuelen.Items.Clear()
        For sIndex = 0 To T_ParValsTableAdapter.GetCountOfRowsByParNb(85) - 1
            ComboBox_Vorspuelen.Items.Add(fGetParValText(85, sIndex))
        Next
        ComboBox_Vorspuelen.SelectedIndex = T_ParTableAdapter.GetRowByParNb(85)(0).ParVal

        Return 1

    End Function

    ''' <summary>
    ''' Builds a four-row table of instant quantities. Each row takes its label from a configuration
    ''' text row in the current language and its percentage from one T_Par parameter.
    ''' </summary>
    Function fLoad_MengenTabelleInstant() As DataView

        Dim dtMengen As New DataTable
        Dim dvMengen As New DataView

        dtMengen.Columns.Add("ME_Instant", Type.GetType("System.String"))
        dtMengen.Columns.Add("ME_InstProz", GetType(Integer))

        '-----------------------------------------------------------------
        'Mengen aus T_Par lesen

        dtMengen.Rows.Add()
        ' gLangString names the language column of the configuration text table, so the labels
        ' follow the selected language.
        dtMengen.Rows(0).Item("ME_Instant") = Globals.gKonfTexteTable.Rows(45).Item(Globals.gLangString).ToString
        ' Rows map as text 45 to parameter 68, 46 to 69, 314 to 70 and 315 to 153.
        dtMengen.Rows(0).Item("ME_InstProz") = T_ParTableAdapter.GetRowByParNb(68)(0).ParVal

        dtMengen.Rows.Add()
        dtMengen.Rows(1).Item("ME_Instant") = Globals.gKonfTexteTable.Rows(46).Item(Globals.gLangString).ToString
        dtMengen.Rows(1).Item("ME_InstProz") = T_ParTableAdapter.GetRowByParNb(69)(0).ParVal

        dtMengen.Rows.Add()
        dtMengen.Rows(2).Item("ME_Instant") = Globals.gKonfTexteTable.Rows(314).Item(Globals.gLangString).ToString
        dtMengen.Rows(2).Item("ME_InstProz") = T_ParTableAdapter.GetRowByParNb(70)(0).ParVal

        dtMengen.Rows.Add()
        dtMengen.Rows(3).Item("ME_Instant") = Globals.gKonfTexteTable.Rows(315).Item(Globals.gLangString).ToString
        dtMengen.Rows(3).Item("ME_InstProz") = T_ParTableAdapter.GetRowByParNb(153)(0).ParVal

        dtMengen.TableName = "ME_Instant_Table"
        ' The view wraps the new table, and the grid binds to the view.
        dvMengen.Table = dtMengen


        ' Assigning to the function name sets the return value in Visual Basic.
        fLoad_MengenTabelleInstant = dvMengen

    End Function

    ''' <summary>
    ''' Builds two bean rows that share the label of text row 149, with " 1" or " 2" appended. Each
    ''' row holds a percentage and a mass-flow parameter.
    ''' </summary>
    Function fLoad_MengenTabelleBohne() As DataView

        Dim dtMengen As New DataTable
        Dim dvMengen As New DataView


        dtMengen.Columns.Add("ME_Bohnen", Type.GetType("System.String"))
        dtMengen.Columns.Add("ME_BohnProz", GetType(Integer))
        dtMengen.Columns.Add("ME_Massenstrom", GetType(Integer))

        dtMengen.Rows.Add()
        dtMengen.Rows(0).Item("ME_Bohnen") = Globals.gKonfTexteTable.Rows(149).Item(Globals.gLangString).ToString & " 1"
        dtMengen.Rows(0).Item("ME_BohnProz") = T_ParTableAdapter.GetRowByParNb(74)(0).ParVal
        ' Bean 1 uses parameters 74 (percentage) and 112 (mass flow); bean 2 uses 75 and 113.
        dtMengen.Rows(0).Item("ME_Massenstrom") = T_ParTableAdapter.GetRowByParNb(112)(0).ParVal

        dtMengen.Rows.Add()
        dtMengen.Rows(1).Item("ME_Bohnen") = Globals.gKonfTexteTable.Rows(149).Item(Globals.gLangString).ToString & " 2"
        dtMengen.Rows(1).Item("ME_BohnProz") = T_ParTableAdapter.GetRowByParNb(75)(0).ParVal
        dtMengen.Rows(1).Item("ME_Massenstrom") = T_ParTableAdapter.GetRowByParNb(113)(0).ParVal


        dtMengen.TableName = "ME_Bohne_Table"
        dvMengen.Table = dtMengen

        fLoad_MengenTabelleBohne = dvMengen

    End Function
#End Region

    ''' <summary>
    ''' Builds one grid row per product-motor record. The motor column is a combo box whose items
    ''' are the ingredient names, so the text written into PM_Motor must equal one of those items
    ''' for the cell to show it.
    ''' </summary>
    Function fLoad_ProduktMotorTabelle() As DataView

        Dim dtPMTabelle As New DataTable
        ' This typed table instance is replaced by the adapter result further down.
        Dim dtBDPMTable As DataTable = New BrineTix.DataSet_BrauG3.T_ProduktMotorenDataTable
        ' This new column object is replaced by the designer column below; the cast there needs
        ' "PM_Motor" to be a DataGridViewComboBoxColumn.
        Dim dcPMMotor As New DataGridViewComboBoxColumn             'Spalte für die ComboBox

        Dim dvPMTabelle As New DataView
        Dim nIndex, nRowNrPM As Integer

        dtPMTabelle.Columns.Add("PM_Nr", Type.GetType("System.String"))
        dtPMTabelle.Columns.Add("PM_Motor", Type.GetType("System.String"))
        dtPMTabelle.Columns.Add("PM_Massenstrom", GetType(Integer))
        dtPMTabelle.Columns.Add("PM_Heizung", Type.GetType("System.Boolean"))

        dcPMMotor = CType(DataGrid_Produktmotor.Columns("PM_Motor"), DataGridViewComboBoxColumn)
        dcPMMotor.Items.Clear()                                     'Liste für Zutaten löschen
        ' Liste für Zutaten neu aufbauen
        For nIndex = 0 To T_ProdBehaelterTableAdapter.GetCountOfRows() - 1
            ' Takes one name from gsZutaten per product-container row, so that array needs at
            ' least that many entries.
            dcPMMotor.Items.Add(Globals.gsZutaten(nIndex))
        Next

        dtBDPMTable = T_ProduktMotorenTableAdapter.GetData
        For nRowNrPM = 0 To dtBDPMTable.Rows.Count - 1

            dtPMTabelle.Rows.Add()
            ' BeginEdit and EndEdit group the four assignments into one edit of the row.
            dtPMTabelle.Rows(nRowNrPM).BeginEdit()
            ' Row index 0 becomes "P1", index 1 becomes "P2", and so on.
            dtPMTabelle.Rows(nRowNrPM).Item("PM_Nr") = "P" & (nRowNrPM + 1)

            ' The stored ingredient number is converted with CInt and turned into the text that
            ' the combo column lists.
            dtPMTabelle.Rows(nRowNrPM).Item("PM_Motor") = fGetProdBehByIntNb(CInt(dtBDPMTable.Rows(nRowNrPM).Item("Zutat")))
            dtPMTabelle.Rows(nRowNrPM).Item("PM_Heizung") = dtBDPMTable.Rows(nRowNrPM).Item("Heizung")
            dtPMTabelle.Rows(nRowNrPM).Item("PM_Massenstrom") = dtBDPMTable.Rows(nRowNrPM).Item("Massenstrom")
            dtPMTabelle.Rows(nRowNrPM).EndEdit()

        Next

        dtPMTabelle.TableName = "PM_Table"
        dvPMTabelle.Table = dtPMTabelle

        fLoad_ProduktMotorTabelle = dvPMTabelle
    End Function

End Class
