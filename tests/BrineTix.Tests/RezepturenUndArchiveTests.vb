' Recipes and the product, ingredient and text archives, driven through the screens as
' Hauptform opens them, on the seeded data folder (four products with two dosages each).
' Modal windows (message boxes, file dialogs, the import/export popup, the print dialog) are
' answered by a timer while the click that opens them runs (MitDialogen).
Imports BrineTix

Public Class RezepturenUndArchiveTests

    Private Const ProdG3 As String = Datenordner & "Datenbanken/ProdG3.db"
    Private Const ProdArchiv As String = Datenordner & "Archive/Produkte/Produkte_Archiv.db"
    Private Const TexteArchiv As String = Datenordner & "Archive/Texte/Texte_Archiv.db"
    Private Const Konfigurator As String = Datenordner & "Datenbanken/Konfigurator.db"

    <Fact>
    Public Sub Produkte_Definition_zeigt_Rezepturen_und_ihre_Dosierungen()
        Dim hf As Hauptform = StarteHinterLogin()
        Dim seite As Produkte_Definition = Oeffne(Of Produkte_Definition)(hf, hf.Button_Konfiguration, hf.MenuButton2)
        Dim liste As DataGridView = seite.DataGrid_Produktliste

        Assert.Equal({"Kaffee", "Milchkaffee", "Schokolade", "Espresso"}, Spalte(liste, "PRO_Produkt"))
        Assert.Equal({"Kaffee normal", "Kaffee gross"}, Spalte(seite.DataGrid_Dosierungen, "PRBE_Beschreibung"))

        ' The user moves to the third recipe with the arrow key: its dosages follow.
        liste.CurrentCell = liste.Rows(2).Cells("PRO_Produkt")
        Taste(liste, Keys.Down)
        Assert.Equal("Schokolade", seite.Label_ProduktName.Text)
        Assert.Equal({"Schokolade normal", "Schokolade gross"}, Spalte(seite.DataGrid_Dosierungen, "PRBE_Beschreibung"))
        Assert.Equal(Sql(ProdG3, "SELECT group_concat(DosNb) FROM T_Dosage WHERE ProdNb = 3"),
                     String.Join(",", Spalte(seite.DataGrid_Dosierungen, "PRBE_DosNb")))
    End Sub

    <Fact>
    Public Sub Produkte_Definition_aktualisiert_Rezepturen_aus_dem_Produkte_Archiv()
        Dim hf As Hauptform = StarteHinterLogin()
        ' The archive differs from the configuration: product 2 has another name and other dosage
        ' texts, product 5 is new.
        Sql(ProdArchiv, "UPDATE T_Product SET Text_1 = CAST('Latte' AS BLOB) WHERE ProdNb = 2; " &
                        "UPDATE T_Dosage SET Beschreibung = 'Milchkaffee Archiv' WHERE ProdNb = 2; " &
                        "INSERT INTO T_Product SELECT 5, 5, Typ, Klasse, CAST('Tee' AS BLOB), Text_2, Text_3, Text_4, Text_5, 0, Text_6 FROM T_Product WHERE ProdNb = 1; " &
                        "INSERT INTO T_Dosage SELECT Key + 8, 5, DosNb, 'Tee ' || DosNb, Datum, Zeit, Version, Zuckerausgabe, Bechergroesse, Mixer, Locked, ProdSeqStartKey + 42, ProdSeqRowCount, Zutat1, Zutat2, Zutat3, Zutat4, DosTyp FROM T_Dosage WHERE ProdNb = 1; " &
                        "INSERT INTO T_ProdSequence SELECT Key + 42, 5, DosNb, BID, CID1, CID2, Retry, Delay, Duration, ""Function"", Param1, Param2, Param3, Param4, Param5, Param6 FROM T_ProdSequence WHERE ProdNb = 1;")
        Dim seite As Produkte_Definition = Oeffne(Of Produkte_Definition)(hf, hf.Button_Konfiguration, hf.MenuButton2)
        seite.Label_ListeEnthaeltUpdateTab.SelectedTab = seite.TabPageRezepturenUpdate
        Dim liste As DataGridView = seite.DataGridUpdateProduktliste

        ' Marked recipe: product 2 takes the archive's name and dosages.
        liste.CurrentCell = liste.Rows(1).Cells("PROUT_Key")
        seite.RadioButton_MarkierteRezeptur.Checked = True
        Assert.Equal({"Update beendet"}, MitDialogen(AddressOf seite.Button_UpdateProdukte.PerformClick))
        Assert.Equal("Latte|Milchkaffee Archiv|Milchkaffee Archiv", Sql(ProdG3, "SELECT CAST(Text_1 AS TEXT) || '|' || group_concat(Beschreibung, '|') FROM T_Product JOIN T_Dosage USING (ProdNb) WHERE ProdNb = 2"))

        ' New recipes: product 5 comes over with its dosages and steps.
        seite.RadioButtonNewRecipes.Checked = True
        Assert.Equal({"Update beendet"}, MitDialogen(AddressOf seite.Button_UpdateProdukte.PerformClick))
        Assert.Equal("Tee", Sql(ProdG3, "SELECT CAST(Text_1 AS TEXT) FROM T_Product WHERE ProdNb = 5"))
        Assert.Equal("2|10", Sql(ProdG3, "SELECT (SELECT COUNT(*) FROM T_Dosage WHERE ProdNb = 5), (SELECT COUNT(*) FROM T_ProdSequence WHERE ProdNb = 5)"))

        ' A marked recipe the archive does not hold is refused with its message.
        Sql(ProdArchiv, "DELETE FROM T_Product WHERE ProdNb = 4")
        seite.RadioButton_MarkierteRezeptur.Checked = True
        liste.CurrentCell = liste.Rows(3).Cells("PROUT_Key")
        Assert.Equal({"Produkt nicht gefunden", "Update beendet"}, MitDialogen(AddressOf seite.Button_UpdateProdukte.PerformClick))
        Assert.Equal("2", Sql(ProdG3, "SELECT COUNT(*) FROM T_Dosage WHERE ProdNb = 4"))

        ' All recipes: ProdG3.db is backed up, then replaced by the archive.
        Dim vorher As String = Sql(ProdG3, "SELECT group_concat(ProdNb) FROM T_Product")
        seite.RadioButton_AlleRezepturen.Checked = True
        Assert.Equal({"Update beendet"}, MitDialogen(AddressOf seite.Button_UpdateProdukte.PerformClick))
        Assert.Equal(vorher, Sql(Datenordner & "FTP/Konf_Backup/ProdG3_Backup.db", "SELECT group_concat(ProdNb) FROM T_Product"))
        Assert.Equal("1,2,3,5", Sql(ProdG3, "SELECT group_concat(ProdNb) FROM T_Product"))
        ' The keys of the product that is gone are cleared.
        Assert.Equal("0/0/1,0/0/1", Sql(Datenordner & "Datenbanken/BrauG3.db", "SELECT group_concat(ProdNb || '/' || length(Text_1) || '/' || PriceNb) FROM T_Tastaturen WHERE Key IN (4, 94)"))
    End Sub

    <Fact>
    Public Sub Produkte_Definition_exportiert_und_importiert_Rezepturen()
        Dim hf As Hauptform = StarteHinterLogin()
        Dim seite As Produkte_Definition = Oeffne(Of Produkte_Definition)(hf, hf.Button_Konfiguration, hf.MenuButton2)
        seite.Label_ListeEnthaeltUpdateTab.SelectedTab = seite.TabPageRezepturenUpdate
        Dim datei As String = Path.Combine(Path.GetTempPath(), "brinetix-export-" & Guid.NewGuid().ToString("N") & ".db")

        ' Export with nothing marked is refused; then recipes 1 and 2 go to a new file.
        Dim gesehen As List(Of String) = MitDialogen(AddressOf seite.ButtonExport.PerformClick,
            Sub(f)
                WaehleUndSpeichere(AlsPopup(f))
                WaehleUndSpeichere(AlsPopup(f), 0, 1)
            End Sub,
            AddressOf Schliessen,
            Sub(f) DateiWaehlen(f, datei))
        Assert.Equal("Keine Rezepturen für Export markiert", gesehen(1))
        Assert.Equal("1,2", Sql(datei, "SELECT group_concat(ProdNb) FROM T_Product"))
        Assert.Equal("1,2", Sql(datei, "SELECT group_concat(DISTINCT ProdNb) FROM T_Dosage"))

        ' The customer changed recipe 2 in the file; it is imported back.
        Sql(datei, "UPDATE T_Dosage SET Beschreibung = 'Milchkaffee Kunde' WHERE ProdNb = 2")
        MitDialogen(AddressOf seite.ButtonImport.PerformClick,
            Sub(f) DateiWaehlen(f, datei),
            Sub(f) WaehleUndSpeichere(AlsPopup(f), 1))
        Assert.Equal("Milchkaffee Kunde|Milchkaffee Kunde", Sql(ProdG3, "SELECT group_concat(Beschreibung, '|') FROM T_Dosage WHERE ProdNb = 2"))
        Assert.Equal("6", Sql(ProdG3, "SELECT COUNT(*) FROM T_ProdSequence WHERE ProdNb = 2 AND DosNb = 1"))
        File.Delete(datei)

        ' A recipe whose option has no name in this language is listed for export, its option empty.
        Sql(ProdG3, "UPDATE T_Product SET OptionProdNb = 3 WHERE ProdNb = 4; UPDATE T_Product SET Text_1 = NULL WHERE ProdNb = 3")
        MitDialogen(AddressOf seite.ButtonExport.PerformClick,
            Sub(f)
                Assert.Equal("", AlsPopup(f).DataGridProduktlistePopup.Rows(3).Cells("PROPU_Option").FormattedValue)
                Schliessen(f)
            End Sub)
    End Sub

    <Fact>
    Public Sub Rezepturen_drucken_in_der_Druckvorschau()
        Dim hf As Hauptform = StarteHinterLogin()
        Dim definition As Produkte_Definition = Oeffne(Of Produkte_Definition)(hf, hf.Button_Konfiguration, hf.MenuButton2)
        Assert.Single(MitDialogen(Sub() Klick(definition.PictureBox_Print), AddressOf Schliessen))
        Assert.Single(Vorschauseiten(definition.PrintDialog.Document))

        Dim archiv As Produkte_Archiv = Oeffne(Of Produkte_Archiv)(hf, hf.Button_Archive, hf.MenuButton2)
        Assert.Single(MitDialogen(Sub() Klick(archiv.PictureBox_Print2), AddressOf Schliessen))
        Assert.Single(Vorschauseiten(archiv.PrintDialog.Document))
    End Sub

    <Fact>
    Public Sub Produkte_Archiv_bearbeitet_Produkte_Namen_und_Dosierungen()
        Dim hf As Hauptform = StarteHinterLogin()
        Dim seite As Produkte_Archiv = Oeffne(Of Produkte_Archiv)(hf, hf.Button_Archive, hf.MenuButton2)
        Dim produkte As DataGridView = seite.DataGrid_PA_Produkte
        Dim dosierungen As DataGridView = seite.DataGrid_PA_Dosierungen

        ' Copy product 2 (to ProdNb 5, with its dosages and steps), then move it up one place.
        produkte.CurrentCell = produkte.Rows(1).Cells("PAPR_Produkt")
        seite.Button_ProduktKopieren.PerformClick()
        Assert.Equal("2|12", Sql(ProdArchiv, "SELECT (SELECT COUNT(*) FROM T_Dosage WHERE ProdNb = 5), (SELECT COUNT(*) FROM T_ProdSequence WHERE ProdNb = 5)"))
        seite.Button_ProdRauf.PerformClick()
        Assert.Equal("1,2,3,5,4", Sql(ProdArchiv, "SELECT group_concat(ProdNb) FROM (SELECT ProdNb FROM T_Product ORDER BY Key)"))

        ' Copy its first dosage, lock the copy: deleting it is refused; unlocked it goes.
        dosierungen.CurrentCell = dosierungen.Rows(0).Cells("PADO_Nr")
        seite.Button_DosierungKopieren.PerformClick()
        Assert.Equal("1,2,3", Sql(ProdArchiv, "SELECT group_concat(DosNb) FROM T_Dosage WHERE ProdNb = 5"))
        dosierungen.CurrentCell = dosierungen.Rows(2).Cells("PADO_Nr")
        ZellKlick(dosierungen, 2, "PADO_LockPic")
        Assert.Equal("1", Sql(ProdArchiv, "SELECT Locked FROM T_Dosage WHERE ProdNb = 5 AND DosNb = 3"))
        Assert.Equal({"Dosierung ist schreibgeschützt"}, MitDialogen(AddressOf seite.Button_DosierungLoeschen.PerformClick))
        ZellKlick(dosierungen, 2, "PADO_LockPic")
        seite.Button_DosierungLoeschen.PerformClick()
        Assert.Equal("1,2", Sql(ProdArchiv, "SELECT group_concat(DosNb) FROM T_Dosage WHERE ProdNb = 5"))

        ' Move the second dosage up, rename the dosage and the product.
        dosierungen.CurrentCell = dosierungen.Rows(1).Cells("PADO_Nr")
        seite.Button_DosRauf.PerformClick()
        Assert.Equal("2,1", Sql(ProdArchiv, "SELECT group_concat(DosNb) FROM (SELECT DosNb FROM T_Dosage WHERE ProdNb = 5 ORDER BY Key)"))
        ' A new dose type renames the dosage; a description without " - " stays whole behind the new name.
        Bearbeite(dosierungen, 0, "PADO_DosTyp", "Reserve")
        Assert.Equal("Ecuador - Milchkaffee gross", Sql(ProdArchiv, "SELECT Beschreibung FROM T_Dosage WHERE ProdNb = 5 AND DosNb = 2"))
        seite.TabControl1.SelectedTab = seite.Tab_Texte
        Bearbeite(seite.DataGrid_PA_Texte, 3, "PATX_Text_1", "Latte")
        Assert.Equal("Latte", Sql(ProdArchiv, "SELECT CAST(Text_1 AS TEXT) FROM T_Product WHERE ProdNb = 5"))

        ' Delete product 1.
        seite.TabControl1.SelectedTab = seite.Tab_Produkte
        produkte.CurrentCell = produkte.Rows(0).Cells("PAPR_Produkt")
        seite.Button_ProduktLoeschen.PerformClick()
        Assert.Equal("2,3,5,4", Sql(ProdArchiv, "SELECT group_concat(ProdNb) FROM (SELECT ProdNb FROM T_Product ORDER BY Key)"))
        Assert.Equal("0", Sql(ProdArchiv, "SELECT COUNT(*) FROM T_Dosage WHERE ProdNb = 1"))
    End Sub

    <Fact>
    Public Sub Zutaten_Archiv_bearbeitet_Namen_Massenstrom_und_Reihenfolge()
        Dim hf As Hauptform = StarteHinterLogin()
        Dim seite As Zutaten_Archiv = Oeffne(Of Zutaten_Archiv)(hf, hf.Button_Archive, hf.MenuButton4)
        Dim anzahl As Integer = CInt(Sql(Konfigurator, "SELECT COUNT(*) FROM T_ProdBehaelter"))

        Bearbeite(seite.DataGrid_Archiv, 2, "Text_1", "Vollmilch")
        Bearbeite(seite.DataGrid_Archiv, 2, "Massenstrom", "120")
        Assert.Equal("Vollmilch|120", Sql(Konfigurator, "SELECT Text_1 || '|' || Massenstrom FROM T_ProdBehaelter WHERE OrderNb = 3"))

        seite.Button_Hinzufuegen.PerformClick()
        Assert.Equal(CStr(anzahl + 1), Sql(Konfigurator, "SELECT COUNT(*) FROM T_ProdBehaelter"))
        Bearbeite(seite.DataGrid_Archiv, anzahl, "Text_1", "Hafermilch")

        seite.Button_Rauf.PerformClick()
        Assert.Equal("Hafermilch", Sql(Konfigurator, "SELECT Text_1 FROM T_ProdBehaelter WHERE OrderNb = ?1", anzahl))
    End Sub

    <Fact>
    Public Sub Texte_Archiv_bearbeitet_Texte_und_Sonderzeichen()
        Dim hf As Hauptform = StarteHinterLogin()
        ' A character without reference leaves only its own cell empty.
        Sql(TexteArchiv, "UPDATE T_SpecChars SET Reference = NULL WHERE Language = 0 AND Place = 129")
        Dim seite As Texte_Archiv = Oeffne(Of Texte_Archiv)(hf, hf.Button_Archive, hf.MenuButton3)
        Dim zeichen As DataGridView = seite.DataGrid_SpecChar
        Assert.Equal({"ä", "", "ü"}, {zeichen.Rows(0).Cells("SC_Char1").Value.ToString, zeichen.Rows(0).Cells("SC_Char2").Value.ToString, zeichen.Rows(0).Cells("SC_Char3").Value.ToString})

        Bearbeite(seite.DataGrid_Texte, 5, "TX_Text_1", "Bitte warten")
        Assert.Equal("Bitte warten", Sql(TexteArchiv, "SELECT CAST(Text_1 AS TEXT) FROM T_Text WHERE TextNb = 5"))

        ' Language 1, third character: new reference and one more pixel.
        zeichen.CurrentCell = zeichen.Rows(1).Cells("SC_Char3")
        ZellKlick(zeichen, 1, "SC_Char3")
        Assert.Equal("ü", seite.TextBox_SpecChar.Text)
        seite.TextBox_SpecChar.Text = "ß"
        Bearbeite(seite.DataGrid_SpecCharMatrix, 7, "SC_Byte4", True)
        Assert.Equal("ß|252", Sql(TexteArchiv, "SELECT CAST(Reference AS TEXT) || '|' || Byte4 FROM T_SpecChars WHERE Language = 1 AND Place = 130"))
    End Sub

#Region "Popup_Dosierung"

    <Fact>
    Public Sub Popup_Dosierung_bearbeitet_die_Schritte_einer_Dosierung()
        Dim hf As Hauptform = StarteHinterLogin()
        Dim seite As Produkte_Definition = Oeffne(Of Produkte_Definition)(hf, hf.Button_Konfiguration, hf.MenuButton2)
        seite.DataGrid_Dosierungen.CurrentCell = seite.DataGrid_Dosierungen.Rows(1).Cells("PRBE_Nr")

        ' Kaffee gross, motor step: a duration beyond the function's 60 s is refused, 2.5 s and
        ' amount 60 are saved.
        Dim gesehen As List(Of String) = MitDialogen(AddressOf seite.Button_Dosieren.PerformClick,
            Sub(f)
                Dim schritte As DataGridView = DirectCast(f, Popup_Dosierung).DataGrid_Dosierung
                Bearbeite(schritte, 1, "DOS_Dur", "70")
                Bearbeite(schritte, 1, "DOS_Dur", Format(2.5, "0.00"))
                Bearbeite(schritte, 1, "DOS_Par2", "60")
                DirectCast(f, Popup_Dosierung).Button_OK.PerformClick()
            End Sub)
        Assert.StartsWith("Der Wert muss zwischen", gesehen(1))
        Assert.Equal("2500|60", Sql(ProdG3, "SELECT Duration || '|' || Param2 FROM T_ProdSequence WHERE ProdNb = 1 AND DosNb = 2 AND BID = 2"))
    End Sub

#End Region

#Region "Helpers"

    Private Function AlsPopup(f As Form) As Popup_RezepturenImportExport
        Return DirectCast(f, Popup_RezepturenImportExport)
    End Function

    ''' <summary>Marks the given rows of the import/export popup and clicks its save button.</summary>
    Private Sub WaehleUndSpeichere(popup As Popup_RezepturenImportExport, ParamArray zeilen As Integer())
        popup.DataGridProduktlistePopup.ClearSelection()
        For Each z As Integer In zeilen
            popup.DataGridProduktlistePopup.Rows(z).Selected = True
        Next
        popup.Button_Speichern.PerformClick()
    End Sub

#End Region

#Region "Mausklicks"

    ' A left-button click raises SelectionChanged while the button is down, and Mono also raises it
    ' when a grid is (re)bound, before it has a current row. The clicks are made with the real
    ' pointer, as the handlers act only while Control.MouseButtons is Left.

    <Fact>
    Public Sub Produkte_Archiv_waehlt_Produkt_und_Reiter_mit_der_Maus()
        Dim hf As Hauptform = StarteHinterLogin()
        Dim seite As Produkte_Archiv = Oeffne(Of Produkte_Archiv)(hf, hf.Button_Archive, hf.MenuButton2)
        Dim produkte As DataGridView = seite.DataGrid_PA_Produkte

        ' A click on Milchkaffee reloads the dosage grid: its dosages show.
        MausKlick(produkte, produkte.GetCellDisplayRectangle(produkte.Columns("PAPR_Produkt").Index, 1, False))
        Assert.Equal({"Milchkaffee normal", "Milchkaffee gross"}, Spalte(seite.DataGrid_PA_Dosierungen, "PADO_Beschreibung"))

        ' Texte and back to Produkte: the product grid is reloaded while the button is down.
        MausKlick(seite.TabControl1, seite.TabControl1.GetTabRect(1))
        MausKlick(seite.TabControl1, seite.TabControl1.GetTabRect(0))
        Assert.Same(seite.Tab_Produkte, seite.TabControl1.SelectedTab)
    End Sub

    <Fact>
    Public Sub Produkte_Definition_oeffnet_den_Reiter_Update_mit_der_Maus()
        Dim hf As Hauptform = StarteHinterLogin()
        Dim seite As Produkte_Definition = Oeffne(Of Produkte_Definition)(hf, hf.Button_Konfiguration, hf.MenuButton2)
        Dim reiter As TabControl = seite.Label_ListeEnthaeltUpdateTab

        ' The update list is bound when its page first shows; then a click marks a recipe.
        MausKlick(reiter, reiter.GetTabRect(1))
        Assert.Same(seite.TabPageRezepturenUpdate, reiter.SelectedTab)
        Dim liste As DataGridView = seite.DataGridUpdateProduktliste
        MausKlick(liste, liste.GetCellDisplayRectangle(liste.Columns("PROUT_Key").Index, 2, False))
        Assert.Equal(2, Globals.gProdDefUpdateTab_MarkedRow)
    End Sub

    ''' <summary>
    ''' Clicks the middle of an area of a control with the real pointer (xdotool on the test's X
    ''' display): Mono's Control.MouseButtons follows the button only through the X events the
    ''' program reads. An exception raised meanwhile, which would end the program, is rethrown.
    ''' </summary>
    Private Sub MausKlick(c As Control, bereich As Rectangle)
        Dim p As Point = c.PointToScreen(New Point(bereich.X + bereich.Width \ 2, bereich.Y + bereich.Height \ 2))
        Dim fehler As Exception = Nothing
        Dim merke As Threading.ThreadExceptionEventHandler = Sub(s, e) fehler = If(fehler, e.Exception)
        AddHandler Application.ThreadException, merke
        Try
            Process.Start("xdotool", "mousemove " & p.X & " " & p.Y & " mousedown 1").WaitForExit()
            WarteAufTaste(MouseButtons.Left)
            Process.Start("xdotool", "mouseup 1").WaitForExit()
            WarteAufTaste(MouseButtons.None)
        Finally
            RemoveHandler Application.ThreadException, merke
        End Try
        If fehler IsNot Nothing Then Throw New InvalidOperationException("The click ended the program", fehler)
    End Sub

    Private Sub WarteAufTaste(taste As MouseButtons)
        Dim bis As Date = Now.AddSeconds(5)
        Do
            Application.DoEvents()
            If Control.MouseButtons = taste Then Return
            Threading.Thread.Sleep(20)
        Loop While Now < bis
        Assert.Fail("The mouse button did not become " & taste.ToString())
    End Sub

#End Region

End Class
