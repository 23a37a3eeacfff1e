' Edits one touchscreen page: its page texts, colour and picture, the list of product places on
' it, and the direct selections and preselection flags of the selected place. Every value is read
' from table adapters and written straight back to them, and there is no separate save step. The
' constructor fills the combo columns, loads the machine parameters and builds every grid. After
' that, each change of product selection (key, mouse, button or reload) calls LoadDirektwahl and
' LoadVorwahl with the selected place number, which is the grid row index plus one. CellFormatting
' colours direct selections, asking fSearchDosage whether the chosen recipe can be dosed with the
' parameters loaded at construction.
Imports Devart.Data.SQLite

Public Class Touchscreen_Seite
    Inherits System.Windows.Forms.UserControl

    Private bInitDone As Boolean = False
    ''' <summary>
    ''' Page number this control edits, starting at 1. It filters every layout, direct-selection and
    ''' preselection query, and LoadSeitenTexte uses it as the row position vSiteNb - 1.
    ''' </summary>
    Private vSiteNb As Integer
    ''' <summary>
    ''' The constructor gives both product-side adapters gConn, so they read ProdG3.db under
    ''' gDataPath.
    ''' </summary>
    Private gProductAdapter As New DataSet_ProdukteTableAdapters.T_ProductTableAdapter
    Private gDosageAdapter As New DataSet_ProdukteTableAdapters.T_DosageTableAdapter
    Private gConn As New SQLiteConnection
    ''' <summary>
    ''' The mixer-valve and product-motor tables are loaded once in the constructor and passed
    ''' unchanged to every fSearchDosage call.
    ''' </summary>
    Private gMixerVentTable As New DataSet_BrauG3.T_MixerVentileDataTable
    Private gProdMotorTable As New DataSet_BrauG3.T_ProduktMotorenDataTable
    ''' <summary>
    ''' Filled once in the constructor from parameters 72, 73 and 71; no other code here assigns
    ''' them, so later parameter changes are not seen by this instance.
    ''' </summary>
    Private gZucker As Integer
    Private gBecher As Integer
    Private gAutTyp As Integer
    ''' <summary>
    ''' Derived from gAutTyp in the constructor and cast to eDosTypen in fSearchDosage.
    ''' </summary>
    Private gDosTyp As Integer

    Public Delegate Sub ReloadCallbackTyp()
    ''' <summary>
    ''' Invoked only after Popup_Direktwahlen_Bearbeiten closes, so the owner can react to what was
    ''' edited there.
    ''' </summary>
    Private fReloadDirektwahlCallback As ReloadCallbackTyp

    ''' <summary>
    ''' Step order matters: all combo columns receive their items before any grid is bound, the
    ''' tables that fSearchDosage needs are loaded before the grids are filled, and the header texts
    ''' are set before the data.
    ''' </summary>
    Public Sub New(ByVal SiteNb As Integer, ByVal ReloadDirektwahlCallback As ReloadCallbackTyp)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        vSiteNb = SiteNb
        fReloadDirektwahlCallback = ReloadDirektwahlCallback
        ' gDataPath is concatenated directly with the relative path, so it must end with a path
        ' separator.
        gConn.ConnectionString = "DataSource=" & gDataPath & "Datenbanken\ProdG3.db"
        gProductAdapter.Connection = gConn
        gDosageAdapter.Connection = gConn

        Dim dirCombo As DataGridViewComboBoxColumn
        dirCombo = DataGrid_Direktwahl.Columns("DIR_Rezeptur")
        ' The blank entry comes first so that a direct selection without a recipe (ProdNb 0, shown
        ' as "") is a valid combo value. CellEndEdit treats "" as no product.
        dirCombo.Items.Add("")
        dirCombo.ValueType = GetType(String)
        dirCombo.DefaultCellStyle.NullValue = ""

        Dim dt As New DataSet_Produkte.T_ProductDataTable
        Dim prodName As String
        dt = gProductAdapter.GetData()

        For i As Integer = 0 To dt.Rows.Count - 1
            Dim prodNb As Integer = dt.Rows(i).Item("ProdNb")
            ' Calibration products are left out of the recipe list, so they cannot be chosen for a
            ' direct selection.
            If dt.Rows(i).Item("Typ") <> eProdType.Kalibration Then
                ' Names are stored as bytes in the language column and decoded with the system
                ' default encoding. CellEndEdit encodes the chosen name back with the same
                ' encoding to find its ProdNb, so both directions must use the same encoding for
                ' the lookup to match.
                prodName = System.Text.Encoding.Default.GetString(dt.Rows(i).Item(gLangString))
                dirCombo.Items.Add(prodName)
            End If
        Next


        'Füllen von Combo-Boxen in Direktwahl-Tabelle
        Dim dirComboZaehler As DataGridViewComboBoxColumn
        dirComboZaehler = DataGrid_Direktwahl.Columns("DIR_Zaehler")
        ' Insert at index 0 makes the blank the first item, which Grids_DataError uses as the
        ' fallback value for empty cells.
        dirComboZaehler.Items.Insert(0, "")
        dirComboZaehler.ValueType = GetType(String)
        dirComboZaehler.DefaultCellStyle.NullValue = ""
        ' The list position is only the display order. CellEndEdit turns the chosen text back into
        ' the stored number with fGetAuswahlNbByText.
        For i As Integer = 0 To fGetAuswahlCount(eAuswahl.Zaehler) - 1
            dirComboZaehler.Items.Add(gsZaehler(i))
        Next

        Dim dirComboMuehle As DataGridViewComboBoxColumn
        dirComboMuehle = DataGrid_Direktwahl.Columns("DIR_Muehle")
        dirComboMuehle.Items.Insert(0, "")
        dirComboMuehle.ValueType = GetType(String)
        dirComboMuehle.DefaultCellStyle.NullValue = ""
        For i As Integer = 0 To fGetAuswahlCount(eAuswahl.Muehle) - 1
            dirComboMuehle.Items.Add(gsMuehle(i))
        Next

        Dim dirComboPort As DataGridViewComboBoxColumn
        dirComboPort = DataGrid_Direktwahl.Columns("DIR_Portionen")
        dirComboPort.Items.Insert(0, "")
        dirComboPort.ValueType = GetType(String)
        dirComboPort.DefaultCellStyle.NullValue = ""
        For i As Integer = 0 To fGetAuswahlCount(eAuswahl.Portionen) - 1
            dirComboPort.Items.Add(gsPortionen(i))
        Next

        'Füllen von Combo-Box in Produkte-Tabelle
        Dim imgName As String = Dir(gDataPath & "Touchscreen\Bilder\Produkte\Standard\*.jpg")
        Dim pictureBoxColumn As DataGridViewComboBoxColumn = DataGrid_Produkte.Columns("PRO_Bild")
        pictureBoxColumn.Items.Add("")
        Do Until imgName = ""
            pictureBoxColumn.Items.Add(imgName)
            imgName = Dir()
        Loop

        'Füllen von Combo-Box in Seitentexte-Tabelle
        Dim textPictureBoxColumn As DataGridViewComboBoxColumn = DataGrid_Seitentexte.Columns("TXT_Bild")
        textPictureBoxColumn.Items.Add("")
        ' PNG names from every subfolder of Menu are listed without their folder, so a name
        ' present in two folders appears twice. LoadSeitenTexte accepts a stored name if it exists
        ' in any of these folders.
        Dim Ordners() As String = IO.Directory.GetDirectories(gDataPath & "Touchscreen\Bilder\Menu\")
        For Each Ordner As String In Ordners
            Dim Bilder() As String = IO.Directory.GetFiles(Ordner, "*.png")
            For Each Bild As String In Bilder
                textPictureBoxColumn.Items.Add(IO.Path.GetFileName(Bild))
            Next
        Next

        '' Load Mixer-Valves Table
        gMixerVentTable = T_MixerVentileTableAdapter.GetData()

        '' Load Product-Motor Table
        gProdMotorTable = T_ProduktMotorenTableAdapter.GetData()

        ''Anzahl Zuckereinheiten und Becherklassen laden (für Dosationsprüfung)
        gZucker = T_ParTableAdapter.GetRowByParNb(72).Rows(0).Item("ParVal")
        ' Each parameter query reads Rows(0), so parameters 71, 72 and 73 must exist or the
        ' constructor fails.
        gBecher = T_ParTableAdapter.GetRowByParNb(73).Rows(0).Item("ParVal")


        ''Brühertyp laden
        gAutTyp = T_ParTableAdapter.GetRowByParNb(71).Rows(0).Item("ParVal")
        ''DosierTyp laden
        If gAutTyp = 0 Or gAutTyp = 2 Then
            ' Worked mapping: gAutTyp 0 or 2 gives gDosTyp 1; 1 gives 0; 4 or 5 give 3; any other
            ' value, such as 3, falls to 2.
            gDosTyp = 1
        ElseIf gAutTyp = 1 Then
            gDosTyp = 0
        ElseIf gAutTyp = 5 Or gAutTyp = 4 Then
            gDosTyp = 3
        Else
            gDosTyp = 2
        End If

        ' fReloadDirektwahlen fills the preset combo before it loads the direct selections of the
        ' current place (place 1 when there is none yet), so the preset texts it writes can be
        ' found among the combo items.
        fLoadTexte()
        LoadSeitenTexte()
        DataGrid_Produkte.DataSource = LoadProdukte(vSiteNb)
        fReloadDirektwahlen()
        LoadVorwahl(1)

        Me.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Top

        Button_ProduktRunter.Text = "▼"
        Button_ProduktRauf.Text = "▲"

        ' For any other login the button that opens Popup_Direktwahlen_Bearbeiten is hidden, so
        ' only administrators reach the callback path.
        If gLogin <> eLogin.Administrator Then
            Button_Direktwahlen_Bearbeiten.Visible = False
        End If

        bInitDone = True

    End Sub

    ''' <summary>
    ''' Public refresh for the owner. It reloads the page texts, the products and the preset list
    ''' with its direct selections, then the flags of the place that is current after rebinding. The
    ''' Try falls back to place 1 when CurrentRow is Nothing.
    ''' </summary>
    Public Sub ReloadSeite()
        LoadSeitenTexte()
        DataGrid_Produkte.DataSource = LoadProdukte(vSiteNb)
        fReloadDirektwahlen()
        Dim row As Integer
        Try
            row = DataGrid_Produkte.CurrentRow.Index + 1
        Catch
            row = 1
        End Try
        LoadVorwahl(row)
    End Sub

    ''' <summary>
    ''' Builds a detached table with one row per layout row of the site, numbering places 1..n by
    ''' position in the order the adapter returns them. The grid binds to the returned view, so
    ''' edits reach the database only through the CellEndEdit and popup handlers, not through
    ''' binding.
    ''' </summary>
    Public Function LoadProdukte(ByVal SiteNb As Integer) As DataView

        Dim produkteTable As New DataTable
        Dim produkte As New DataView
        Dim touchLayout As New DataSet_BrauG3.T_Touch_LayoutDataTable

        touchLayout = T_Touch_LayoutTableAdapter.GetRowsBySiteNb(SiteNb)

        produkteTable.Columns.Add("PRO_PlaceNb", GetType(Integer))
        produkteTable.Columns.Add("PRO_PRL", GetType(Integer))
        produkteTable.Columns.Add("PRO_Name", Type.GetType("System.String"))
        produkteTable.Columns.Add("PRO_Bild", Type.GetType("System.String"))


        For i As Integer = 0 To touchLayout.Rows.Count - 1

            ' Rows.Add with one value fills only the first column, PRO_PlaceNb, which is then set
            ' to i + 1. For example, the third layout row becomes place 3.
            produkteTable.Rows.Add(i)
            produkteTable.Rows(i)("PRO_PlaceNb") = i + 1
            produkteTable.Rows(i).Item("PRO_PRL") = fTouch_GenPRL(SiteNb, i + 1)

            ' A NULL name becomes "", which is what Button_Kopieren compares against to find empty
            ' places.
            If Not IsDBNull(touchLayout.Rows(i).Item(gLangString)) Then
                produkteTable.Rows(i)("PRO_Name") = System.Text.Encoding.Default.GetString(touchLayout.Rows(i).Item(gLangString))
            Else
                produkteTable.Rows(i)("PRO_Name") = ""
            End If

            ' The picture name is passed through unchecked. A name missing from the PRO_Bild combo
            ' raises DataError, which Grids_DataError absorbs.
            produkteTable.Rows(i).Item("PRO_Bild") = touchLayout.Rows(i).Item("Bildname")

        Next


        produkteTable.TableName = "Produkte"
        produkte.Table = produkteTable

        Return produkte

    End Function

    ''' <summary>
    ''' Rebuilds the direct-selection grid for one place of this page from current database values
    ''' and titles GroupBox_Produkt with that place's name. Whatever the grid showed before is
    ''' replaced.
    ''' </summary>
    Private Sub LoadDirektwahl(ByVal PlaceNb As Integer)

        Dim direktTable As New DataTable
        Dim direkt As New DataView
        Dim direktwahl As New DataSet_BrauG3.T_Touch_DirektwahlDataTable

        direktwahl = T_Touch_DirektwahlTableAdapter.GetRowsBySiteNbAndPlaceNb(vSiteNb, PlaceNb)

        ' DIR_Nb is text because it can hold several direct numbers joined by "/".
        direktTable.Columns.Add("DIR_Nb", Type.GetType("System.String"))
        direktTable.Columns.Add("DIR_WahlNb", GetType(Integer))
        direktTable.Columns.Add("DIR_ProdNb", GetType(Integer))
        direktTable.Columns.Add("DIR_Direktwahl", Type.GetType("System.String"))
        direktTable.Columns.Add("DIR_Muehle", Type.GetType("System.String"))
        direktTable.Columns.Add("DIR_Rezeptur", Type.GetType("System.String"))
        ' Boolean, as Mono's checkbox cell ignores the column's TrueValue "1" and FalseValue "0" and
        ' draws and toggles only Boolean values; the stored 0 or 1 becomes False or True.
        direktTable.Columns.Add("DIR_ISternKaffee", GetType(Boolean))
        DIR_ISternKaffee.TrueValue = True : DIR_ISternKaffee.FalseValue = False
        direktTable.Columns.Add("DIR_Sugar", GetType(Integer))
        direktTable.Columns.Add("DIR_Milk", GetType(Integer))
        direktTable.Columns.Add("DIR_Coffee", GetType(Integer))
        direktTable.Columns.Add("DIR_Portionen", Type.GetType("System.String"))
        direktTable.Columns.Add("DIR_Zaehler", Type.GetType("System.String"))

        For i As Integer = 0 To direktwahl.Rows.Count - 1

            ' Rows.Add(i) writes i as text into DIR_Nb, the first column. One branch below
            ' overwrites it; if parameter 108 is neither 0 nor 1, no branch applies and the index
            ' remains.
            direktTable.Rows.Add(i)
            direktTable.Rows(i).Item("DIR_WahlNb") = i + 1
            ' The Medium number is always present. Parameter 80 equal to 2 adds Large after it,
            ' and parameter 108 equal to 1 adds Small before it. For example, with 2 and 1,
            ' numbers 12, 13 and 14 show as "12/13/14". fLoadTexte builds the column header under
            ' the same four conditions, so the parts line up.
            If fGetParValue(80) = 2 And fGetParValue(108) = 1 Then
                Dim SmallDirNb As Integer, MediumDirNb As Integer, LargeDirNb As Integer
                SmallDirNb = fGetDirektNb(vSiteNb, PlaceNb, i + 1, eBecherTyp.Small)
                MediumDirNb = fGetDirektNb(vSiteNb, PlaceNb, i + 1, eBecherTyp.Medium)
                LargeDirNb = fGetDirektNb(vSiteNb, PlaceNb, i + 1, eBecherTyp.Large)
                direktTable.Rows(i).Item("DIR_Nb") = SmallDirNb.ToString & "/" & MediumDirNb.ToString & "/" & LargeDirNb.ToString
            ElseIf fGetParValue(80) = 2 And fGetParValue(108) = 0 Then
                Dim MediumDirNb As Integer, LargeDirNb As Integer
                MediumDirNb = fGetDirektNb(vSiteNb, PlaceNb, i + 1, eBecherTyp.Medium)
                LargeDirNb = fGetDirektNb(vSiteNb, PlaceNb, i + 1, eBecherTyp.Large)
                direktTable.Rows(i).Item("DIR_Nb") = MediumDirNb.ToString & "/" & LargeDirNb.ToString
            ElseIf fGetParValue(80) <> 2 And fGetParValue(108) = 1 Then
                Dim SmallDirNb As Integer, MediumDirNb As Integer
                SmallDirNb = fGetDirektNb(vSiteNb, PlaceNb, i + 1, eBecherTyp.Small)
                MediumDirNb = fGetDirektNb(vSiteNb, PlaceNb, i + 1, eBecherTyp.Medium)
                direktTable.Rows(i).Item("DIR_Nb") = SmallDirNb.ToString & "/" & MediumDirNb.ToString
            ElseIf fGetParValue(80) <> 2 And fGetParValue(108) = 0 Then
                direktTable.Rows(i).Item("DIR_Nb") = fGetDirektNb(vSiteNb, PlaceNb, i + 1, eBecherTyp.Medium).ToString
            End If

            ' ProdNb 0 means no recipe. A positive number must exist in T_Product, because Rows(0)
            ' of its lookup is read.
            Dim direkt_ProdNb As Integer = CInt(direktwahl.Rows(i).Item("ProdNb"))

            If direkt_ProdNb > 0 Then
                Dim prodName As String
                prodName = System.Text.Encoding.Default.GetString(gProductAdapter.GetRowByProdNb(direkt_ProdNb).Rows(0).Item(gLangString))
                direktTable.Rows(i).Item("DIR_Rezeptur") = prodName
            Else
                direktTable.Rows(i).Item("DIR_Rezeptur") = ""
            End If
            direktTable.Rows(i).Item("DIR_ISternKaffee") = direktwahl.Rows(i).Item("ISternKaffee")
            direktTable.Rows(i).Item("DIR_ProdNb") = direkt_ProdNb
            ' fGetPresetText turns 0, an out-of-range number or a NULL text into "", the blank
            ' preset item.
            direktTable.Rows(i).Item("DIR_Direktwahl") = fGetPresetText(CInt(direktwahl.Rows(i).Item("PresetNb")))
            direktTable.Rows(i).Item("DIR_Sugar") = direktwahl.Rows(i).Item("Zucker")
            direktTable.Rows(i).Item("DIR_Milk") = direktwahl.Rows(i).Item("Milch")
            direktTable.Rows(i).Item("DIR_Coffee") = direktwahl.Rows(i).Item("Kaffee")

            Dim Muehle As Object
            Dim Portionen As Object
            Dim Zaehler As Object

            Muehle = fGetAuswahlText(eAuswahl.Muehle, direktwahl.Rows(i).Item("Muehle"))
            Portionen = fGetAuswahlText(eAuswahl.Portionen, direktwahl.Rows(i).Item("Portionen"))
            Zaehler = fGetAuswahlText(eAuswahl.Zaehler, direktwahl.Rows(i).Item("Zaehler"))

            ' fGetAuswahlText results of Nothing or DBNull become "", so CStr below cannot fail
            ' and the cell shows the blank combo item.
            If Muehle Is Nothing OrElse IsDBNull(Muehle) Then Muehle = ""
            If Portionen Is Nothing OrElse IsDBNull(Portionen) Then Portionen = ""
            If Zaehler Is Nothing OrElse IsDBNull(Zaehler) Then Zaehler = ""

            direktTable.Rows(i).Item("DIR_Muehle") = CStr(Muehle)
            direktTable.Rows(i).Item("DIR_Portionen") = CStr(Portionen)
            direktTable.Rows(i).Item("DIR_Zaehler") = CStr(Zaehler)

        Next

        direktTable.TableName = "Direktwahlen"
        direkt.Table = direktTable
        ' Binding a new view replaces all rows at once. The combo item lists were filled earlier
        ' and are not touched here.
        DataGrid_Direktwahl.DataSource = direkt


        ' The layout row is fetched by site and place. A NULL name gives an empty group box title;
        ' otherwise the bytes are decoded with the default encoding as elsewhere.
        If IsDBNull(T_Touch_LayoutTableAdapter.GetRowBySiteNbAndPlaceNb(vSiteNb, PlaceNb).Rows(0).Item(gLangString)) Then
            GroupBox_Produkt.Text = ""
        Else
            GroupBox_Produkt.Text = System.Text.Encoding.Default.GetString( _
             T_Touch_LayoutTableAdapter.GetRowBySiteNbAndPlaceNb(vSiteNb, PlaceNb).Rows(0).Item(gLangString))
        End If

    End Sub

    ''' <summary>
    ''' Sets the six check boxes from the place's preselection row, where any non-zero value counts
    ''' as checked. Each actual change raises CheckedChanged, and SaveVorwahl then writes all six
    ''' boxes to the place of DataGrid_Produkte's current row, so callers select that row first.
    ''' After the last change, the stored row equals what was read. With no row found, the boxes
    ''' keep the previous place's states.
    ''' </summary>
    Private Sub LoadVorwahl(ByVal PlaceNb As Integer)

        Dim vorwahl As New DataSet_BrauG3.T_Touch_VorwahlDataTable

        vorwahl = T_Touch_VorwahlTableAdapter.GetRowBySiteNbAndPlaceNb(vSiteNb, PlaceNb)

        If vorwahl.Rows.Count > 0 Then
            If vorwahl.Rows(0).Item("Zu En") = 0 Then
                CheckBox_Zucker.Checked = False
            Else
                CheckBox_Zucker.Checked = True
            End If

            If vorwahl.Rows(0).Item("Mi En") = 0 Then
                CheckBox_Milch.Checked = False
            Else
                CheckBox_Milch.Checked = True
            End If
            If vorwahl.Rows(0).Item("Ka En") = 0 Then
                CheckBox_Kaffee.Checked = False
            Else
                CheckBox_Kaffee.Checked = True
            End If
            If vorwahl.Rows(0).Item("Port En") = 0 Then
                CheckBox_Portionierbar.Checked = False
            Else
                CheckBox_Portionierbar.Checked = True
            End If
            If vorwahl.Rows(0).Item("XL En") = 0 Then
                CheckBox_XLBecher.Checked = False
            Else
                CheckBox_XLBecher.Checked = True
            End If
            If vorwahl.Rows(0).Item("Small En") = 0 Then
                CheckBox_KleinePortion.Checked = False
            Else
                CheckBox_KleinePortion.Checked = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Copies this page's six texts, colour and picture name into the single row of
    ''' DataGrid_Seitentexte. The page row is found by position (vSiteNb - 1), so T_Touch_Seiten
    ''' must list pages in site order starting at 1.
    ''' </summary>
    Private Sub LoadSeitenTexte()

        Dim seitentexte As New DataSet_BrauG3.T_Touch_SeitenDataTable
        Dim Bild As String
        Dim gefunden As Boolean = False

        seitentexte = T_Touch_SeitenTableAdapter.GetData()
        ' An empty grid, or one showing only the new-row placeholder, gets a real row, so Rows(0)
        ' below is always a data row.
        If DataGrid_Seitentexte.Rows.Count = 0 OrElse DataGrid_Seitentexte.Rows(0).IsNewRow Then
            DataGrid_Seitentexte.Rows.Add()
        End If
        DataGrid_Seitentexte.Rows(0).Cells("TXT_Text_1").Value = seitentexte.Rows(vSiteNb - 1)("Text_1").ToString
        DataGrid_Seitentexte.Rows(0).Cells("TXT_Text_2").Value = seitentexte.Rows(vSiteNb - 1)("Text_2").ToString
        DataGrid_Seitentexte.Rows(0).Cells("TXT_Text_3").Value = seitentexte.Rows(vSiteNb - 1)("Text_3").ToString
        DataGrid_Seitentexte.Rows(0).Cells("TXT_Text_4").Value = seitentexte.Rows(vSiteNb - 1)("Text_4").ToString
        DataGrid_Seitentexte.Rows(0).Cells("TXT_Text_5").Value = seitentexte.Rows(vSiteNb - 1)("Text_5").ToString
        DataGrid_Seitentexte.Rows(0).Cells("TXT_Text_6").Value = seitentexte.Rows(vSiteNb - 1)("Text_6").ToString
        ' FromHtml accepts both "#RRGGBB" and named colours, as ToHtml produces in
        ' PictureBox_Farbe_Click. An empty string gives Color.Empty.
        PictureBox_Farbe.BackColor = ColorTranslator.FromHtml(seitentexte.Rows(vSiteNb - 1)("Farbe").ToString)
        Label_Farbcode.Text = seitentexte.Rows(vSiteNb - 1)("Farbe").ToString
        Bild = seitentexte.Rows(vSiteNb - 1)("Bild").ToString

        ' The stored picture counts as present if a file of that name exists in any Menu
        ' subfolder. Otherwise the cell is cleared and the database entry reset to "", so a
        ' vanished image is dropped on the next load. An empty name never matches a file and
        ' writes "" again.
        Dim Ordners() As String = IO.Directory.GetDirectories(gDataPath & "Touchscreen\Bilder\Menu\")
        For Each Ordner As String In Ordners
            If IO.File.Exists(Ordner & "\" & Bild) Then
                gefunden = True
            End If
        Next

        If gefunden Then
            DataGrid_Seitentexte.Rows(0).Cells("TXT_Bild").Value = Bild
        Else
            DataGrid_Seitentexte.Rows(0).Cells("TXT_Bild").Value = ""
            T_Touch_SeitenTableAdapter.UpdateBildBySiteNb("", vSiteNb)
        End If

    End Sub

    ''' <summary>
    ''' Any edit of the single row saves all six texts and the picture together for this page, then
    ''' retitles Me.Parent.
    ''' </summary>
    Private Sub DataGrid_Seitentexte_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGrid_Seitentexte.CellEndEdit

        Dim txtDE As String = DataGrid_Seitentexte.Rows(0).Cells("TXT_Text_1").Value
        Dim txtFR As String = DataGrid_Seitentexte.Rows(0).Cells("TXT_Text_2").Value
        Dim txtEN As String = DataGrid_Seitentexte.Rows(0).Cells("TXT_Text_3").Value
        Dim txtNL As String = DataGrid_Seitentexte.Rows(0).Cells("TXT_Text_4").Value
        Dim txtCZ As String = DataGrid_Seitentexte.Rows(0).Cells("TXT_Text_5").Value
        Dim txtLT As String = DataGrid_Seitentexte.Rows(0).Cells("TXT_Text_6").Value
        Dim txtImg As String = DataGrid_Seitentexte.Rows(0).Cells("TXT_Bild").Value

        T_Touch_SeitenTableAdapter.UpdateRow( _
            txtDE, txtFR, txtEN, txtNL, txtCZ, txtLT, txtImg, vSiteNb)

        ' The column name is built from gLangString, so it must equal one of the Text_n names. An
        ' empty or unset cell compares equal to "" in VB, and the title then falls back to
        ' configuration text 219 followed by the page number, for example "<text> 3" for page 3.
        If DataGrid_Seitentexte.Rows(0).Cells("TXT_" & gLangString).Value = "" Then
            Me.Parent.Text = gKonfTexteTable.Rows(219).Item(gLangString).ToString & " " & vSiteNb.ToString
        Else
            Me.Parent.Text = DataGrid_Seitentexte.Rows(0).Cells("TXT_" & gLangString).Value
        End If

    End Sub

    Private Sub LoadTexte()

    End Sub

    ''' <summary>
    ''' Names are not edited inline. Opening the cell opens Popup_Texte for the row, then the list
    ''' is reloaded and the same row reselected. Setting e.Cancel keeps the grid's own editor from
    ''' opening.
    ''' </summary>
    Private Sub DataGrid_Produkte_CellBeginEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles DataGrid_Produkte.CellBeginEdit

        If e.ColumnIndex = DataGrid_Produkte.Columns("PRO_Name").Index Then
            Dim NamenBearbeiten As New Popup_Texte(2, DataGrid_Produkte.CurrentRow.Index, vSiteNb, 0)
            NamenBearbeiten.ShowDialog()
            NamenBearbeiten.Dispose()

            Dim row As Integer = DataGrid_Produkte.CurrentRow.Index
            DataGrid_Produkte.DataSource = LoadProdukte(vSiteNb)
            ' Rebinding replaces every row, so the index saved beforehand restores the cursor to
            ' the same place.
            DataGrid_Produkte.CurrentCell = DataGrid_Produkte.Rows(row).Cells("PRO_PlaceNb")
            e.Cancel = True

        End If

    End Sub

    ''' <summary>
    ''' Only PRO_Bild is persisted here. Row index + 1 is the place number because LoadProdukte
    ''' numbers places by position.
    ''' </summary>
    Private Sub DataGrid_Produkte_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGrid_Produkte.CellEndEdit

        If e.ColumnIndex = DataGrid_Produkte.Columns("PRO_Bild").Index Then

            Dim bildName As String = DataGrid_Produkte.CurrentRow.Cells("PRO_Bild").Value.ToString
            T_Touch_LayoutTableAdapter.UpdateBildBySiteNbAndPlaceNb( _
                   bildName, vSiteNb, e.RowIndex + 1)

        End If

    End Sub

    ''' <summary>
    ''' Runs on key release, when CurrentRow already points at the newly reached row, so the loads
    ''' use the new place.
    ''' </summary>
    Private Sub DataGrid_Produkte_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGrid_Produkte.KeyUp

        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Up Or e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Tab _
            Or e.KeyCode = Keys.PageDown Or e.KeyCode = Keys.PageUp Or e.KeyCode = Keys.Home Or e.KeyCode = Keys.End Then
            Dim row As Integer = DataGrid_Produkte.CurrentRow.Index + 1
            LoadDirektwahl(row)
            LoadVorwahl(row)
        End If

    End Sub

    Private Sub DataGrid_Produkte_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGrid_Produkte.SelectionChanged

        If DataGrid_Produkte.Focused And MouseButtons = Windows.Forms.MouseButtons.Left Then

            Dim row As Integer = DataGrid_Produkte.CurrentRow.Index + 1
            LoadDirektwahl(row)
            LoadVorwahl(row)

        End If 'ist SelectionChange nicht durch Tastatur verursacht, so umgeht es den KeyUp-Event
        'und später mit innvaliden Werten gespeichert wird

    End Sub

    ''' <summary>
    ''' Saves the whole edited direct selection, not only the edited cell. When the recipe changed,
    ''' it first adjusts the dependent cells. It then reads every cell of the current row back into
    ''' stored numbers and writes them for the current product place and this row's WahlNb.
    ''' </summary>
    Private Sub DataGrid_Direktwahl_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGrid_Direktwahl.CellEndEdit

        Dim PlaceNb As Integer = DataGrid_Produkte.CurrentRow.Cells("PRO_PlaceNb").Value
        Dim WahlNb As Integer = DataGrid_Direktwahl.CurrentRow.Cells("DIR_WahlNb").Value
        Dim prodName As String
        Dim prodNb As Integer
        ' A recipe change decides the dependent values: a blank recipe resets the row to defaults,
        ' and a named recipe sets ProdNb and the mill from the product class.
        If e.ColumnIndex = DataGrid_Direktwahl.Columns("DIR_Rezeptur").Index Then
            prodName = DataGrid_Direktwahl.CurrentRow.Cells("DIR_Rezeptur").Value.ToString
            If prodName = "" Then
                prodNb = 0
                DataGrid_Direktwahl.CurrentRow.Cells("DIR_ProdNb").Value = prodNb
                DataGrid_Direktwahl.CurrentRow.Cells("DIR_Muehle").Value = fGetAuswahlText(eAuswahl.Muehle, 0)
                DataGrid_Direktwahl.CurrentRow.Cells("DIR_ISternKaffee").Value = 0
                DataGrid_Direktwahl.CurrentRow.Cells("DIR_Zaehler").Value = fGetAuswahlText(eAuswahl.Zaehler, 1)
                ' 100 is the value CellFormatting leaves unmarked; other sugar, milk and coffee
                ' values are shown green.
                DataGrid_Direktwahl.CurrentRow.Cells("DIR_Sugar").Value = 100
                DataGrid_Direktwahl.CurrentRow.Cells("DIR_Milk").Value = 100
                DataGrid_Direktwahl.CurrentRow.Cells("DIR_Coffee").Value = 100
                DataGrid_Direktwahl.CurrentRow.Cells("DIR_Portionen").Value = fGetAuswahlText(eAuswahl.Portionen, 1)
                DataGrid_Direktwahl.CurrentRow.Cells("DIR_Direktwahl").Value = ""
            Else
                ' The name is encoded to bytes with the same default encoding used for display,
                ' and the first matching product supplies ProdNb. Two products with identical
                ' names resolve to the first one returned.
                prodNb = gProductAdapter.GetRowByText(System.Text.Encoding.Default.GetBytes(prodName)).Rows(0).Item("ProdNb")
                DataGrid_Direktwahl.CurrentRow.Cells("DIR_ProdNb").Value = prodNb
                ' Instant products get mill option 0, and CellBeginEdit keeps the mill cell locked
                ' for them. Any other class gets mill option 1 and has ISternKaffee cleared.
                If gProductAdapter.GetRowByProdNb(prodNb).Rows(0).Item("Klasse") = eProdClass.Instant Then
                    DataGrid_Direktwahl.CurrentRow.Cells("DIR_Muehle").Value = fGetAuswahlText(eAuswahl.Muehle, 0)
                Else
                    DataGrid_Direktwahl.CurrentRow.Cells("DIR_Muehle").Value = fGetAuswahlText(eAuswahl.Muehle, 1)
                    DataGrid_Direktwahl.CurrentRow.Cells("DIR_ISternKaffee").Value = 0
                End If
            End If
        Else
            prodNb = DataGrid_Direktwahl.CurrentRow.Cells("DIR_ProdNb").Value
        End If

        Dim Muehle As Integer
        Dim Zaehler As Integer
        Dim Sugar As Integer = DataGrid_Direktwahl.CurrentRow.Cells("DIR_Sugar").Value
        Dim Milk As Integer = DataGrid_Direktwahl.CurrentRow.Cells("DIR_Milk").Value
        Dim Coffee As Integer = DataGrid_Direktwahl.CurrentRow.Cells("DIR_Coffee").Value
        Dim PresetNb As Integer
        Dim Portionen As Integer
        ' The check cell holds a Boolean; it is stored as 1 or 0.
        Dim ISternKaffee As Integer = If(DataGrid_Direktwahl.CurrentRow.Cells("DIR_ISternKaffee").Value, 1, 0)

        ' An empty preset cell stores 0. Otherwise the first preset whose text matches supplies
        ' its Key, the reverse of fGetPresetText.
        If DataGrid_Direktwahl.CurrentRow.Cells("DIR_Direktwahl").Value.ToString = "" Then
            PresetNb = 0
        Else
            PresetNb = T_Touch_PresetsTableAdapter.GetRowByText(DataGrid_Direktwahl.CurrentRow.Cells("DIR_Direktwahl").Value.ToString).Rows(0).Item("Key")
        End If

        ' Display texts go back to stored numbers through the same lists that filled the combos in
        ' the constructor.
        Portionen = fGetAuswahlNbByText(eAuswahl.Portionen, CStr(DataGrid_Direktwahl.CurrentRow.Cells("DIR_Portionen").Value))
        Zaehler = fGetAuswahlNbByText(eAuswahl.Zaehler, CStr(DataGrid_Direktwahl.CurrentRow.Cells("DIR_Zaehler").Value))
        Muehle = fGetAuswahlNbByText(eAuswahl.Muehle, DataGrid_Direktwahl.CurrentRow.Cells("DIR_Muehle").Value.ToString)

        ' For a Bohnen product, a mill of 0 is raised to 1 and shown as such. The ISternKaffee
        ' cell is cleared, matching CellBeginEdit, which never lets that cell be edited for
        ' Bohnen.
        If prodNb > 0 Then
            If Muehle = 0 And gProductAdapter.GetRowByProdNb(prodNb).Rows(0).Item("Klasse") = eProdClass.Bohnen Then
                Muehle = 1
                DataGrid_Direktwahl.CurrentRow.Cells("DIR_Muehle").Value = fGetAuswahlText(eAuswahl.Muehle, 1)
            End If

            If gProductAdapter.GetRowByProdNb(prodNb).Rows(0).Item("Klasse") = eProdClass.Bohnen Then
                DataGrid_Direktwahl.CurrentRow.Cells("DIR_ISternKaffee").Value = 0
            End If
        End If

        T_Touch_DirektwahlTableAdapter.UpdateRowBySiteNbPlaceNbWahlNb( _
            Muehle, _
            Portionen, _
            prodNb, _
            Zaehler, _
            Coffee, _
            Milk, _
            Sugar, _
            PresetNb, _
            ISternKaffee, _
            vSiteNb, _
            PlaceNb, _
            WahlNb)

    End Sub

    ''' <summary>
    ''' Same popup as editing the name cell. Afterwards the direct selections and flags are reloaded
    ''' explicitly, because setting CurrentCell while the button has focus does not pass the focus
    ''' test in DataGrid_Produkte_SelectionChanged.
    ''' </summary>
    Private Sub Button_NameBearbeiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_NameBearbeiten.Click
        Dim NamenBearbeiten As New Popup_Texte(2, DataGrid_Produkte.CurrentRow.Index, vSiteNb, 0)
        NamenBearbeiten.ShowDialog()
        NamenBearbeiten.Dispose()

        Dim row As Integer = DataGrid_Produkte.CurrentRow.Index
        DataGrid_Produkte.DataSource = LoadProdukte(vSiteNb)
        DataGrid_Produkte.CurrentCell = DataGrid_Produkte.Rows(row).Cells("PRO_PlaceNb")
        LoadDirektwahl(row + 1)
        LoadVorwahl(row + 1)

    End Sub

    ''' <summary>
    ''' Empties a place rather than removing it. The texts become zero-length byte arrays, the
    ''' picture "", the price number 1, and all direct selections and the preselection row of the
    ''' place get fixed values. Other places keep their numbers.
    ''' </summary>
    Private Sub Button_ProduktLoeschen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Loeschen.Click

        ' GetBytes("") yields a zero-length array. LoadProdukte decodes it to "", so the place
        ' then counts as empty for Button_Kopieren.
        Dim dummy As Byte() = System.Text.Encoding.Default.GetBytes("")
        Dim PlaceNb As Integer = DataGrid_Produkte.CurrentRow.Cells("PRO_PlaceNb").Value

        T_Touch_LayoutTableAdapter.UpdateTextsBySiteNbAndPlaceNb(dummy, dummy, dummy, dummy, dummy, dummy, vSiteNb, PlaceNb)
        T_Touch_LayoutTableAdapter.UpdateBildBySiteNbAndPlaceNb("", vSiteNb, PlaceNb)
        T_Touch_LayoutTableAdapter.UpdatePriceNbBySiteNbAndPlaceNb(1, vSiteNb, PlaceNb)

        T_Touch_DirektwahlTableAdapter.UpdateRowsBySiteNbAndPlaceNb(0, 1, 0, 1, 100, 100, 100, 0, 0, vSiteNb, PlaceNb)
        T_Touch_VorwahlTableAdapter.UpdateRowBySiteNbAndPlaceNb(1, 1, 1, 0, 0, 0, vSiteNb, PlaceNb)

        Dim row As Integer = DataGrid_Produkte.CurrentRow.Index
        DataGrid_Produkte.DataSource = LoadProdukte(vSiteNb)
        ' The cursor moves on to the next place unless the cleared row is the last. For example,
        ' with 20 rows, clearing index 5 selects index 6, while clearing index 19 stays on 19.
        If row < DataGrid_Produkte.Rows.Count - 1 Then
            DataGrid_Produkte.CurrentCell = DataGrid_Produkte.Rows(row + 1).Cells("PRO_PlaceNb")
        Else
            DataGrid_Produkte.CurrentCell = DataGrid_Produkte.Rows(row).Cells("PRO_PlaceNb")
        End If
        LoadDirektwahl(DataGrid_Produkte.CurrentRow.Index + 1)
        LoadVorwahl(DataGrid_Produkte.CurrentRow.Index + 1)

    End Sub

    ''' <summary>
    ''' Styles are set on the cell itself and persist, so every branch either paints a marker colour
    ''' or, through bNextCol, restores the even or odd default colours. Without the reset, a marker
    ''' would stay after the value returned to normal.
    ''' </summary>
    Private Sub DataGrid_Direktwahl_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGrid_Direktwahl.CellFormatting

        Dim prodNb As Integer
        Dim bNextCol As Boolean = False

        ' A recipe is shown red when fSearchDosage finds no usable dosage for it with the row's
        ' ISternKaffee setting. An empty recipe (ProdNb 0) is never marked.
        If e.ColumnIndex = DataGrid_Direktwahl.Columns("DIR_Rezeptur").Index Then
            prodNb = DataGrid_Direktwahl.Rows(e.RowIndex).Cells("DIR_ProdNb").Value
            If prodNb > 0 Then
                Dim ISternKaffee As Integer = If(DataGrid_Direktwahl.Rows(e.RowIndex).Cells("DIR_ISternKaffee").Value, 1, 0)
                If fSearchDosage(prodNb, ISternKaffee) = False Then
                    DataGrid_Direktwahl.Rows(e.RowIndex).Cells("DIR_Rezeptur").Style.BackColor = Color.IndianRed
                    DataGrid_Direktwahl.Rows(e.RowIndex).Cells("DIR_Rezeptur").Style.SelectionBackColor = Color.IndianRed
                Else
                    bNextCol = True
                End If
            Else
                bNextCol = True
            End If
        End If

        If e.ColumnIndex = DataGrid_Direktwahl.Columns("DIR_Sugar").Index Then
            If DataGrid_Direktwahl.Rows(e.RowIndex).Cells("DIR_Sugar").Value <> 100 Then
                DataGrid_Direktwahl.Rows(e.RowIndex).Cells("DIR_Sugar").Style.BackColor = Color.LightGreen
                DataGrid_Direktwahl.Rows(e.RowIndex).Cells("DIR_Sugar").Style.SelectionBackColor = Color.LightGreen
            Else
                bNextCol = True
            End If
        End If

        If e.ColumnIndex = DataGrid_Direktwahl.Columns("DIR_Milk").Index Then
            If DataGrid_Direktwahl.Rows(e.RowIndex).Cells("DIR_Milk").Value <> 100 Then
                DataGrid_Direktwahl.Rows(e.RowIndex).Cells("DIR_Milk").Style.BackColor = Color.LightGreen
                DataGrid_Direktwahl.Rows(e.RowIndex).Cells("DIR_Milk").Style.SelectionBackColor = Color.LightGreen
            Else
                bNextCol = True
            End If
        End If

        If e.ColumnIndex = DataGrid_Direktwahl.Columns("DIR_Coffee").Index Then
            If DataGrid_Direktwahl.Rows(e.RowIndex).Cells("DIR_Coffee").Value <> 100 Then
                DataGrid_Direktwahl.Rows(e.RowIndex).Cells("DIR_Coffee").Style.BackColor = Color.LightGreen
                DataGrid_Direktwahl.Rows(e.RowIndex).Cells("DIR_Coffee").Style.SelectionBackColor = Color.LightGreen
            Else
                bNextCol = True
            End If
        End If

        ' Even row indexes take DefaultCellStyle colours and odd ones take
        ' AlternatingRowsDefaultCellStyle colours, matching the grid's striping.
        If bNextCol Then

            If e.RowIndex Mod 2 = 0 Then
                DataGrid_Direktwahl.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.BackColor = DataGrid_Direktwahl.DefaultCellStyle.BackColor
                DataGrid_Direktwahl.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.SelectionBackColor = DataGrid_Direktwahl.DefaultCellStyle.SelectionBackColor
            Else
                DataGrid_Direktwahl.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.BackColor = DataGrid_Direktwahl.AlternatingRowsDefaultCellStyle.BackColor
                DataGrid_Direktwahl.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.SelectionBackColor = DataGrid_Direktwahl.AlternatingRowsDefaultCellStyle.SelectionBackColor
            End If
        End If


    End Sub

    ''' <summary>
    ''' Locks cells that do not apply to the row's recipe. The mill is locked when there is no
    ''' product or the product is Instant. ISternKaffee is locked when there is no product or the
    ''' product is Bohnen. These locks match the values that CellEndEdit forces.
    ''' </summary>
    Private Sub DataGrid_Direktwahl_CellBeginEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles DataGrid_Direktwahl.CellBeginEdit

        Dim prodNb As Integer

        If e.ColumnIndex = DataGrid_Direktwahl.Columns("DIR_Muehle").Index Then

            prodNb = DataGrid_Direktwahl.CurrentRow.Cells("DIR_ProdNb").Value

            If prodNb = 0 Then
                e.Cancel = True
                Return
            ElseIf gProductAdapter.GetRowByProdNb(prodNb).Rows(0).Item("Klasse") = eProdClass.Instant Then
                e.Cancel = True
                Return
            End If

        ElseIf e.ColumnIndex = DataGrid_Direktwahl.Columns("DIR_ISternKaffee").Index Then

            prodNb = DataGrid_Direktwahl.CurrentRow.Cells("DIR_ProdNb").Value


            If prodNb = 0 Then
                e.Cancel = True
                Return
            ElseIf gProductAdapter.GetRowByProdNb(prodNb).Rows(0).Item("Klasse") = eProdClass.Bohnen Then
                e.Cancel = True
            End If

        End If

    End Sub

    ''' <summary>
    ''' Loads all dosage rows of the product and returns fGetUsedDosNb's verdict for the machine
    ''' setup loaded in the constructor. The dosage number it outputs is not used here.
    ''' </summary>
    Public Function fSearchDosage(ByVal ProdNb As Integer, ByVal ISternKaffee As Integer) As Boolean
        Dim DosageTable As New DataSet_Produkte.T_DosageDataTable
        DosageTable = gDosageAdapter.GetRowsByProdNb(ProdNb)

        Dim usedDosNb As Integer
        Return fGetUsedDosNb(gMixerVentTable, gProdMotorTable, DosageTable, CType(gZucker, eZuckerausgabe), gBecher, CType(gDosTyp, eDosTypen), ISternKaffee, usedDosNb)

    End Function

    ''' <summary>
    ''' Copies the current place's layout, direct selections and flags into the first empty place,
    ''' held in SourcePlaceNb, and then selects that copy.
    ''' </summary>
    Private Sub Button_Kopieren_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Kopieren.Click

        Dim PlaceNb As Integer
        Dim SourcePlaceNb As Integer
        Dim SourceTxtCount As Integer
        Dim PresetNb As Integer
        Dim pictureName As String
        Dim txt1, txt2, txt3, txt4, txt5, txt6 As Byte()
        Dim prodNb As Integer
        Dim prodSugar As Integer
        Dim prodMilk As Integer
        Dim prodCoffee As Integer
        Dim prodMuehle As Integer
        Dim prodZaehler As Integer
        Dim prodPortionen As Integer
        Dim ISternKaffee As Integer

        Dim touchLayout As New DataSet_BrauG3.T_Touch_LayoutDataTable
        Dim direktwahl As New DataSet_BrauG3.T_Touch_DirektwahlDataTable
        Dim vorwahl As New DataSet_BrauG3.T_Touch_VorwahlDataTable

        ' Counts named places and remembers the first unnamed one. For example, names "A", "B",
        ' "", "C", "" give SourceTxtCount 3 and SourcePlaceNb 3.
        SourceTxtCount = 0
        SourcePlaceNb = 0
        For i As Integer = 0 To DataGrid_Produkte.Rows.Count - 1
            If DataGrid_Produkte.Rows(i).Cells("PRO_Name").Value <> "" Then
                SourceTxtCount = SourceTxtCount + 1
            ElseIf SourcePlaceNb = 0 Then
                SourcePlaceNb = i + 1
            End If
        Next
        PlaceNb = DataGrid_Produkte.CurrentRow.Cells("PRO_PlaceNb").Value
        ' Copying happens only when at least one place is empty and the first empty place lies
        ' after the current one. In the example, copying from place 1 or 2 goes to place 3, while
        ' from place 4 nothing happens.
        If SourceTxtCount < (DataGrid_Produkte.Rows.Count) And SourcePlaceNb > PlaceNb Then

            touchLayout = T_Touch_LayoutTableAdapter.GetRowBySiteNbAndPlaceNb(vSiteNb, PlaceNb)
            pictureName = touchLayout.Rows(0).Item("Bildname").ToString

            ' NULL texts become zero-length arrays, so the target's columns receive empty text.
            If IsDBNull(touchLayout.Rows(0).Item("Text_1")) Then txt1 = System.Text.Encoding.Default.GetBytes("") Else txt1 = touchLayout.Rows(0).Item("Text_1")
            If IsDBNull(touchLayout.Rows(0).Item("Text_2")) Then txt2 = System.Text.Encoding.Default.GetBytes("") Else txt2 = touchLayout.Rows(0).Item("Text_2")
            If IsDBNull(touchLayout.Rows(0).Item("Text_3")) Then txt3 = System.Text.Encoding.Default.GetBytes("") Else txt3 = touchLayout.Rows(0).Item("Text_3")
            If IsDBNull(touchLayout.Rows(0).Item("Text_4")) Then txt4 = System.Text.Encoding.Default.GetBytes("") Else txt4 = touchLayout.Rows(0).Item("Text_4")
            If IsDBNull(touchLayout.Rows(0).Item("Text_5")) Then txt5 = System.Text.Encoding.Default.GetBytes("") Else txt5 = touchLayout.Rows(0).Item("Text_5")
            If IsDBNull(touchLayout.Rows(0).Item("Text_6")) Then txt6 = System.Text.Encoding.Default.GetBytes("") Else txt6 = touchLayout.Rows(0).Item("Text_6")

            ' The picture and all six texts go to the target place together with the fixed values
            ' 1 and 0.
            T_Touch_LayoutTableAdapter.UpdateRowBySiteNbAndPlaceNb( _
                pictureName, 1, 0, txt1, txt2, txt3, txt4, txt5, txt6, vSiteNb, SourcePlaceNb)
            direktwahl = T_Touch_DirektwahlTableAdapter.GetRowsBySiteNbAndPlaceNb(vSiteNb, PlaceNb)
            ' The loop runs over as many rows as the direct-selection grid shows for the current
            ' place, copying each to the same WahlNb at the target.
            For i As Integer = 0 To DataGrid_Direktwahl.Rows.Count - 1

                prodNb = direktwahl.Rows(i).Item("ProdNb")
                prodSugar = direktwahl.Rows(i).Item("Zucker")
                prodMilk = direktwahl.Rows(i).Item("Milch")
                prodCoffee = direktwahl.Rows(i).Item("Kaffee")
                prodPortionen = direktwahl.Rows(i).Item("Portionen")
                prodZaehler = direktwahl.Rows(i).Item("Zaehler")
                PresetNb = direktwahl.Rows(i).Item("PresetNb")
                ISternKaffee = direktwahl.Rows(i).Item("ISternKaffee")
                prodMuehle = direktwahl.Rows(i).Item("Muehle")
                T_Touch_DirektwahlTableAdapter.UpdateRowBySiteNbPlaceNbWahlNb( _
                    prodMuehle, _
                    prodPortionen, _
                    prodNb, _
                    prodZaehler, _
                    prodCoffee, _
                    prodMilk, _
                    prodSugar, _
                    PresetNb, _
                    ISternKaffee, _
                    vSiteNb, _
                    SourcePlaceNb, _
                    i + 1)

            Next


            ' The six preselection flags are copied unchanged to the target place.
            Dim vorwahlCmp As New DataSet_BrauG3.T_Touch_VorwahlDataTable
            vorwahlCmp = T_Touch_VorwahlTableAdapter.GetRowBySiteNbAndPlaceNb(vSiteNb, PlaceNb)
            Dim en_Suger As Integer = CInt(vorwahlCmp.Rows(0).Item("Zu En"))
            Dim en_Milk As Integer = CInt(vorwahlCmp.Rows(0).Item("Mi En"))
            Dim en_Coffee As Integer = CInt(vorwahlCmp.Rows(0).Item("Ka En"))
            Dim en_Port As Integer = CInt(vorwahlCmp.Rows(0).Item("Port En"))
            Dim en_Big As Integer = CInt(vorwahlCmp.Rows(0).Item("XL En"))
            Dim en_Small As Integer = CInt(vorwahlCmp.Rows(0).Item("Small En"))

            T_Touch_VorwahlTableAdapter.UpdateRowBySiteNbAndPlaceNb( _
                en_Suger, en_Milk, en_Coffee, en_Port, en_Big, en_Small, vSiteNb, SourcePlaceNb)


            ' The product list is rebuilt so the copied name appears, and the cursor moves to the
            ' copy, row index SourcePlaceNb - 1.
            DataGrid_Produkte.DataSource = LoadProdukte(vSiteNb)
            DataGrid_Produkte.CurrentCell = DataGrid_Produkte.Rows(SourcePlaceNb - 1).Cells("PRO_PlaceNb")
            LoadDirektwahl(SourcePlaceNb)
            LoadVorwahl(SourcePlaceNb)
        End If


    End Sub

    ''' <summary>
    ''' Lets the user pick the page colour. The dialog's sixteen custom colours are seeded from the
    ''' colour table and written back after OK, so they are shared between uses of the dialog.
    ''' </summary>
    Private Sub PictureBox_Farbe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_Farbe.Click

        Dim ColorDialog As New ColorDialog
        Dim iSeitenTableAdapter As New BrineTix.DataSet_BrauG3TableAdapters.T_Touch_SeitenTableAdapter
        Dim ColorTable As New BrineTix.DataSet_KonfiguratorTableAdapters.T_ColorsTableAdapter

        ColorDialog.FullOpen = True
        ColorDialog.ShowHelp = True
        ColorDialog.Color = PictureBox_Farbe.BackColor

        ' CustomColors takes OLE colour integers, so each stored HTML string goes through FromHtml
        ' and ToOle. The colour table must have at least 16 rows.
        ColorDialog.CustomColors = New Integer() { _
         ColorTranslator.ToOle(ColorTranslator.FromHtml((ColorTable.GetData().Rows(0).Item("Farbe").ToString))), _
         ColorTranslator.ToOle(ColorTranslator.FromHtml((ColorTable.GetData().Rows(1).Item("Farbe").ToString))), _
         ColorTranslator.ToOle(ColorTranslator.FromHtml((ColorTable.GetData().Rows(2).Item("Farbe").ToString))), _
         ColorTranslator.ToOle(ColorTranslator.FromHtml((ColorTable.GetData().Rows(3).Item("Farbe").ToString))), _
         ColorTranslator.ToOle(ColorTranslator.FromHtml((ColorTable.GetData().Rows(4).Item("Farbe").ToString))), _
         ColorTranslator.ToOle(ColorTranslator.FromHtml((ColorTable.GetData().Rows(5).Item("Farbe").ToString))), _
         ColorTranslator.ToOle(ColorTranslator.FromHtml((ColorTable.GetData().Rows(6).Item("Farbe").ToString))), _
         ColorTranslator.ToOle(ColorTranslator.FromHtml((ColorTable.GetData().Rows(7).Item("Farbe").ToString))), _
         ColorTranslator.ToOle(ColorTranslator.FromHtml((ColorTable.GetData().Rows(8).Item("Farbe").ToString))), _
         ColorTranslator.ToOle(ColorTranslator.FromHtml((ColorTable.GetData().Rows(9).Item("Farbe").ToString))), _
         ColorTranslator.ToOle(ColorTranslator.FromHtml((ColorTable.GetData().Rows(10).Item("Farbe").ToString))), _
         ColorTranslator.ToOle(ColorTranslator.FromHtml((ColorTable.GetData().Rows(11).Item("Farbe").ToString))), _
         ColorTranslator.ToOle(ColorTranslator.FromHtml((ColorTable.GetData().Rows(12).Item("Farbe").ToString))), _
         ColorTranslator.ToOle(ColorTranslator.FromHtml((ColorTable.GetData().Rows(13).Item("Farbe").ToString))), _
         ColorTranslator.ToOle(ColorTranslator.FromHtml((ColorTable.GetData().Rows(14).Item("Farbe").ToString))), _
         ColorTranslator.ToOle(ColorTranslator.FromHtml((ColorTable.GetData().Rows(15).Item("Farbe").ToString))) _
         }

        If ColorDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then

            ' ToHtml produces "#RRGGBB" or a colour name, and LoadSeitenTexte reads either form
            ' back with FromHtml.
            Label_Farbcode.Text = ColorTranslator.ToHtml(ColorDialog.Color)
            PictureBox_Farbe.BackColor = ColorDialog.Color

            iSeitenTableAdapter.UpdateFarbeBySiteNb(Label_Farbcode.Text, vSiteNb)

            'Colors zurückschreiben
            For i As Integer = 0 To 15
                ' The custom colours are converted back from OLE to HTML and stored under keys 1
                ' to 16 with type 0, including any the user changed in the dialog.
                ColorTable.UpdateFarbeByKeyAndTyp(ColorTranslator.ToHtml(ColorTranslator.FromOle(ColorDialog.CustomColors.GetValue(i))).ToString, i + 1, 0)
            Next


        End If


    End Sub

    ''' <summary>
    ''' Maps a preset number to its text by position: number n reads row n - 1 of the presets table
    ''' in the current language. Zero, a number beyond the row count and a NULL text all give "".
    ''' The result matches the combo list only when the keys run 1..n in row order.
    ''' </summary>
    Public Function fGetPresetText(ByVal PresetNb As Integer) As String

        Dim Preset As String
        If PresetNb = 0 Then
            Preset = ""
        Else
            If PresetNb <= T_Touch_PresetsTableAdapter.GetCountOfRows() Then
                If IsDBNull(T_Touch_PresetsTableAdapter.GetData().Rows(PresetNb - 1).Item(gLangString)) Then
                    Preset = ""
                Else
                    Preset = T_Touch_PresetsTableAdapter.GetData().Rows(PresetNb - 1).Item(gLangString)
                End If
            Else
                Preset = ""
            End If
        End If

        Return Preset

    End Function

    ''' <summary>
    ''' Rebuilds the preset combo list with a blank first entry followed by each preset's text
    ''' fetched by key 1..count. It then reloads the direct selections of the current place, or
    ''' place 1 when there is no current row, so their preset texts match the new list.
    ''' </summary>
    Public Sub fReloadDirektwahlen()

        Dim DirekConmbo As DataGridViewComboBoxColumn
        Dim list As New List(Of String)
        Dim row As Integer
        'Füllen von Combo-Box in Direktwahl-Tabelle
        DirekConmbo = DataGrid_Direktwahl.Columns("DIR_Direktwahl")
        list.Add("")
        For i = 0 To T_Touch_PresetsTableAdapter.GetCountOfRows() - 1
            list.Add(T_Touch_PresetsTableAdapter.GetRowByKey(i + 1).Rows(0).Item(gLangString))
        Next
        ' The column now takes its items from the bound list, not from its Items collection.
        DirekConmbo.DataSource = list

        Try
            If DataGrid_Produkte.CurrentRow IsNot Nothing Then row = DataGrid_Produkte.CurrentRow.Index + 1 Else row = 1
        Catch
            row = 1
        End Try
        LoadDirektwahl(row)
    End Sub

    ''' <summary>
    ''' Swaps the current product with the next place, up to place 20. Layout keys, place numbers,
    ''' direct selections and preselection rows all swap, and the cursor follows the moved product.
    ''' </summary>
    Private Sub Button_ProduktRunter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ProduktRunter.Click

        Dim PlaceNb As Integer = DataGrid_Produkte.CurrentRow.Cells("PRO_PlaceNb").Value
        Dim Key As Integer = T_Touch_LayoutTableAdapter.GetRowBySiteNbAndPlaceNb(vSiteNb, PlaceNb).Rows(0).Item("Key")

        If PlaceNb < 20 Then

            ' A three-step swap parked at key 0 keeps two rows from holding the same key at once,
            ' so each update-by-key hits one row. This assumes the next place's layout row has Key
            ' + 1. For example, place 4 with key 34 ends with key 35 and place 5, while the former
            ' place 5 gets key 34 and place 4.
            T_Touch_LayoutTableAdapter.UpdateKeyByKey(0, Key)
            T_Touch_LayoutTableAdapter.UpdateKeyByKey(Key, Key + 1)
            T_Touch_LayoutTableAdapter.UpdateKeyByKey(Key + 1, 0)

            T_Touch_LayoutTableAdapter.UpdatePlaceNbByKey(PlaceNb, Key)
            T_Touch_LayoutTableAdapter.UpdatePlaceNbByKey(PlaceNb + 1, Key + 1)

            ' Direct selections and preselection rows swap places the same way, parked at place 0,
            ' so the two sets of rows never mix.
            T_Touch_DirektwahlTableAdapter.UpdatePlaceNbBySiteNbAndPlaceNb(0, vSiteNb, PlaceNb)
            T_Touch_DirektwahlTableAdapter.UpdatePlaceNbBySiteNbAndPlaceNb(PlaceNb, vSiteNb, PlaceNb + 1)
            T_Touch_DirektwahlTableAdapter.UpdatePlaceNbBySiteNbAndPlaceNb(PlaceNb + 1, vSiteNb, 0)

            T_Touch_VorwahlTableAdapter.UpdatePlaceNbBySiteNbAndPlaceNb(0, vSiteNb, PlaceNb)
            T_Touch_VorwahlTableAdapter.UpdatePlaceNbBySiteNbAndPlaceNb(PlaceNb, vSiteNb, PlaceNb + 1)
            T_Touch_VorwahlTableAdapter.UpdatePlaceNbBySiteNbAndPlaceNb(PlaceNb + 1, vSiteNb, 0)

            DataGrid_Produkte.DataSource = LoadProdukte(vSiteNb)
            ' Row index PlaceNb is place PlaceNb + 1, where the moved product now is.
            DataGrid_Produkte.CurrentCell = DataGrid_Produkte.Rows(PlaceNb).Cells("PRO_PlaceNb")
            LoadDirektwahl(PlaceNb + 1)
            LoadVorwahl(PlaceNb + 1)

        End If

    End Sub

    ''' <summary>
    ''' Mirror of Button_ProduktRunter_Click, swapping with the previous place from place 2 upwards.
    ''' It assumes the previous place's layout row has Key - 1.
    ''' </summary>
    Private Sub Button_ProduktRauf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ProduktRauf.Click

        Dim PlaceNb As Integer = DataGrid_Produkte.CurrentRow.Cells("PRO_PlaceNb").Value
        Dim Key As Integer = T_Touch_LayoutTableAdapter.GetRowBySiteNbAndPlaceNb(vSiteNb, PlaceNb).Rows(0).Item("Key")

        If PlaceNb > 1 Then

            T_Touch_LayoutTableAdapter.UpdateKeyByKey(0, Key)
            T_Touch_LayoutTableAdapter.UpdateKeyByKey(Key, Key - 1)
            T_Touch_LayoutTableAdapter.UpdateKeyByKey(Key - 1, 0)

            T_Touch_LayoutTableAdapter.UpdatePlaceNbByKey(PlaceNb, Key)
            T_Touch_LayoutTableAdapter.UpdatePlaceNbByKey(PlaceNb - 1, Key - 1)

            T_Touch_DirektwahlTableAdapter.UpdatePlaceNbBySiteNbAndPlaceNb(0, vSiteNb, PlaceNb)
            T_Touch_DirektwahlTableAdapter.UpdatePlaceNbBySiteNbAndPlaceNb(PlaceNb, vSiteNb, PlaceNb - 1)
            T_Touch_DirektwahlTableAdapter.UpdatePlaceNbBySiteNbAndPlaceNb(PlaceNb - 1, vSiteNb, 0)

            T_Touch_VorwahlTableAdapter.UpdatePlaceNbBySiteNbAndPlaceNb(0, vSiteNb, PlaceNb)
            T_Touch_VorwahlTableAdapter.UpdatePlaceNbBySiteNbAndPlaceNb(PlaceNb, vSiteNb, PlaceNb - 1)
            T_Touch_VorwahlTableAdapter.UpdatePlaceNbBySiteNbAndPlaceNb(PlaceNb - 1, vSiteNb, 0)

            DataGrid_Produkte.DataSource = LoadProdukte(vSiteNb)
            ' Row index PlaceNb - 2 is place PlaceNb - 1, where the moved product now is.
            DataGrid_Produkte.CurrentCell = DataGrid_Produkte.Rows(PlaceNb - 2).Cells("PRO_PlaceNb")
            LoadDirektwahl(PlaceNb - 1)
            LoadVorwahl(PlaceNb - 1)

        End If

    End Sub

    ''' <summary>
    ''' Sets every label, header and button caption from the configuration texts in the current
    ''' language column.
    ''' </summary>
    Private Sub fLoadTexte()
        Label_Seitentext.Text = gKonfTexteTable.Rows(240).Item(gLangString).ToString & " \ " & gKonfTexteTable.Rows(239).Item(gLangString).ToString() & ":"
        Label_Farbe.Text = gKonfTexteTable.Rows(241).Item(gLangString).ToString() & ":"
        Label_Produkte.Text = gKonfTexteTable.Rows(34).Item(gLangString).ToString()
        Label_Vorwahl.Text = gKonfTexteTable.Rows(44).Item(gLangString).ToString() & ":"
        Label_Direktwahlen.Text = gKonfTexteTable.Rows(236).Item(gLangString).ToString() & ":"

        ' The six page-text columns are headed by the value texts of parameter 55, in the same
        ' order as Text_1 to Text_6.
        DataGrid_Seitentexte.Columns("TXT_Text_1").HeaderText = fGetParValText(55, 0)
        DataGrid_Seitentexte.Columns("TXT_Text_2").HeaderText = fGetParValText(55, 1)
        DataGrid_Seitentexte.Columns("TXT_Text_3").HeaderText = fGetParValText(55, 2)
        DataGrid_Seitentexte.Columns("TXT_Text_4").HeaderText = fGetParValText(55, 3)
        DataGrid_Seitentexte.Columns("TXT_Text_5").HeaderText = fGetParValText(55, 4)
        DataGrid_Seitentexte.Columns("TXT_Text_6").HeaderText = fGetParValText(55, 5)

        DataGrid_Produkte.Columns("PRO_PlaceNb").HeaderText = gKonfTexteTable.Rows(21).Item(gLangString).ToString()
        DataGrid_Produkte.Columns("PRO_PRL").HeaderText = gKonfTexteTable.Rows(217).Item(gLangString).ToString()
        DataGrid_Produkte.Columns("PRO_Name").HeaderText = gKonfTexteTable.Rows(22).Item(gLangString).ToString()
        DataGrid_Produkte.Columns("PRO_Bild").HeaderText = gKonfTexteTable.Rows(239).Item(gLangString).ToString()

        CheckBox_Zucker.Text = gKonfTexteTable.Rows(45).Item(gLangString).ToString()
        CheckBox_Milch.Text = gKonfTexteTable.Rows(46).Item(gLangString).ToString()
        CheckBox_Kaffee.Text = gKonfTexteTable.Rows(47).Item(gLangString).ToString()
        CheckBox_Portionierbar.Text = gKonfTexteTable.Rows(242).Item(gLangString).ToString()
        CheckBox_XLBecher.Text = gKonfTexteTable.Rows(271).Item(gLangString).ToString()
        CheckBox_KleinePortion.Text = gKonfTexteTable.Rows(270).Item(gLangString).ToString()

        ' Each cup label is the text of the value currently set for parameters 109, 73 and 102.
        Dim SmallCupText As String = fGetParValText(109, fGetParValue(109))
        Dim MediumCupText As String = fGetParValText(73, fGetParValue(73))
        Dim LargeCupText As String = fGetParValText(102, fGetParValue(102))

        ' The header shows the cup labels in the same order and under the same parameter
        ' conditions that LoadDirektwahl uses to join the numbers, so "(S/M/L)" lines up with
        ' "12/13/14".
        If fGetParValue(80) = 2 And fGetParValue(108) = 1 Then
            DataGrid_Direktwahl.Columns("DIR_Nb").HeaderText = gKonfTexteTable.Rows(21).Item(gLangString).ToString() & " (" & SmallCupText & "/" & MediumCupText & "/" & LargeCupText & ")"
        ElseIf fGetParValue(80) = 2 And fGetParValue(108) = 0 Then
            DataGrid_Direktwahl.Columns("DIR_Nb").HeaderText = gKonfTexteTable.Rows(21).Item(gLangString).ToString() & " (" & MediumCupText & "/" & LargeCupText & ")"
        ElseIf fGetParValue(80) <> 2 And fGetParValue(108) = 1 Then
            DataGrid_Direktwahl.Columns("DIR_Nb").HeaderText = gKonfTexteTable.Rows(21).Item(gLangString).ToString() & " (" & SmallCupText & "/" & MediumCupText & ")"
        ElseIf fGetParValue(80) <> 2 And fGetParValue(108) = 0 Then
            DataGrid_Direktwahl.Columns("DIR_Nb").HeaderText = gKonfTexteTable.Rows(21).Item(gLangString).ToString() & " (" & MediumCupText & ")"
        End If

        DataGrid_Direktwahl.Columns("DIR_Direktwahl").HeaderText = gKonfTexteTable.Rows(243).Item(gLangString).ToString()
        DataGrid_Direktwahl.Columns("DIR_Rezeptur").HeaderText = gKonfTexteTable.Rows(5).Item(gLangString).ToString()
        DataGrid_Direktwahl.Columns("DIR_ISternKaffee").HeaderText = gKonfTexteTable.Rows(315).Item(gLangString).ToString()
        DataGrid_Direktwahl.Columns("DIR_Sugar").HeaderText = gKonfTexteTable.Rows(45).Item(gLangString).ToString()
        DataGrid_Direktwahl.Columns("DIR_Milk").HeaderText = gKonfTexteTable.Rows(46).Item(gLangString).ToString()
        DataGrid_Direktwahl.Columns("DIR_Coffee").HeaderText = gKonfTexteTable.Rows(47).Item(gLangString).ToString()
        DataGrid_Direktwahl.Columns("DIR_Muehle").HeaderText = gKonfTexteTable.Rows(149).Item(gLangString).ToString()
        DataGrid_Direktwahl.Columns("DIR_Portionen").HeaderText = gKonfTexteTable.Rows(145).Item(gLangString).ToString()
        DataGrid_Direktwahl.Columns("DIR_Zaehler").HeaderText = gKonfTexteTable.Rows(179).Item(gLangString).ToString()

        Button_Kopieren.Text = gKonfTexteTable.Rows(31).Item(gLangString).ToString()
        Button_NameBearbeiten.Text = gKonfTexteTable.Rows(223).Item(gLangString).ToString()
        Button_Loeschen.Text = gKonfTexteTable.Rows(137).Item(gLangString).ToString()
        Button_Direktwahlen_Bearbeiten.Text = gKonfTexteTable.Rows(36).Item(gLangString).ToString()

    End Sub

    ''' <summary>
    ''' Each of the six check boxes saves all six flags on change, including changes made by
    ''' LoadVorwahl.
    ''' </summary>
    Private Sub CheckBox_Zucker_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Zucker.CheckedChanged
        SaveVorwahl()
    End Sub

    Private Sub CheckBox_Milch_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Milch.CheckedChanged
        SaveVorwahl()
    End Sub

    Private Sub CheckBox_Kaffee_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Kaffee.CheckedChanged
        SaveVorwahl()
    End Sub
    Private Sub CheckBox_Portionierbar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Portionierbar.CheckedChanged
        SaveVorwahl()
    End Sub

    Private Sub CheckBox_XLBecher_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_XLBecher.CheckedChanged
        SaveVorwahl()
    End Sub

    Private Sub CheckBox_KleinePortion_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_KleinePortion.CheckedChanged
        SaveVorwahl()
    End Sub

    ''' <summary>
    ''' Writes the six check box states as 0 or 1 to the preselection row of the place of
    ''' DataGrid_Produkte's current row. It does nothing when the grid has no current row.
    ''' </summary>
    Private Sub SaveVorwahl()
        Dim PlaceNb As Integer
        Dim en_Suger As Integer
        Dim en_Milk As Integer
        Dim en_Coffee As Integer
        Dim en_Port As Integer
        Dim en_Big As Integer
        Dim en_Small As Integer

        If Not IsNothing(DataGrid_Produkte.CurrentRow) Then
            PlaceNb = DataGrid_Produkte.CurrentRow.Cells("PRO_PlaceNb").Value

            If Not CheckBox_Zucker.Checked Then
                en_Suger = 0
            Else
                en_Suger = 1
            End If
            If Not CheckBox_Milch.Checked Then
                en_Milk = 0
            Else
                en_Milk = 1
            End If
            If Not CheckBox_Kaffee.Checked Then
                en_Coffee = 0
            Else
                en_Coffee = 1
            End If
            If Not CheckBox_Portionierbar.Checked Then
                en_Port = 0
            Else
                en_Port = 1
            End If
            If Not CheckBox_XLBecher.Checked Then
                en_Big = 0
            Else
                en_Big = 1
            End If
            If Not CheckBox_KleinePortion.Checked Then
                en_Small = 0
            Else
                en_Small = 1
            End If


            T_Touch_VorwahlTableAdapter.UpdateRowBySiteNbAndPlaceNb( _
                en_Suger, en_Milk, en_Coffee, en_Port, en_Big, en_Small, vSiteNb, PlaceNb)
        End If
    End Sub

    ''' <summary>
    ''' Opens Popup_Direktwahlen_Bearbeiten modally, then hands control to the callback passed to
    ''' New.
    ''' </summary>
    Private Sub Button_Direktwahlen_Bearbeiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Direktwahlen_Bearbeiten.Click

        Dim Direktwahlen As New Popup_Direktwahlen_Bearbeiten
        Direktwahlen.ShowDialog()
        Direktwahlen.Dispose()
        fReloadDirektwahlCallback()
    End Sub

    ''' <summary>
    ''' Suppresses every data error of the three grids. For a combo cell whose value is Nothing or
    ''' DBNull, it substitutes the first item, which the constructor makes the blank entry. The
    ''' Count check skips columns whose Items collection is empty, such as a column filled through
    ''' DataSource.
    ''' </summary>
    Private Sub Grids_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGrid_Produkte.DataError, DataGrid_Direktwahl.DataError, DataGrid_Seitentexte.DataError

        e.ThrowException = False
        Dim dgv = DirectCast(sender, DataGridView)
        Dim combo = TryCast(dgv.Columns(e.ColumnIndex), DataGridViewComboBoxColumn)
        If combo IsNot Nothing Then
            Dim cell = dgv.Rows(e.RowIndex).Cells(e.ColumnIndex)
            If cell.Value Is Nothing OrElse cell.Value Is DBNull.Value Then
                If combo.Items.Count > 0 Then
                    cell.Value = combo.Items(0)
                End If
            End If
        End If

    End Sub


End Class
