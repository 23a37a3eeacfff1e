' The touchscreen (Touchscreen, Touchscreen_Seite and their popups):
' driven through the screen as Hauptform opens it behind the login, on the seeded data folder.
Imports BrineTix

''' <summary>
''' Every test repeats one opening: login through TestDaten, then the Konfiguration button and
''' MenuButton4 passed to Oeffne. The checks read the databases back through Sql, so they test what
''' the screen stored rather than what it shows.
''' </summary>
Public Class TouchscreenTests

    <Fact>
    Public Sub Touchscreen_Seite_hinzufuegen_und_wegnehmen()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim ts As Touchscreen = Oeffne(Of Touchscreen)(hf, hf.Button_Konfiguration, hf.MenuButton4)
        ' The count of 3 is checked both as tab pages and as rows of T_Touch_Seiten, so the
        ' control and the table must stay in step.
        ts.Num_AnzSeiten.Value = 3
        Assert.Equal(3, ts.TabControl_Seiten.TabPages.Count)
        Assert.Equal("3", Sql(BrauG3, "SELECT COUNT(*) FROM T_Touch_Seiten"))
        ' Lowering the count to 2 must delete a row as well; only the table is checked here, not
        ' the tabs.
        ts.Num_AnzSeiten.Value = 2
        Assert.Equal("2", Sql(BrauG3, "SELECT COUNT(*) FROM T_Touch_Seiten"))
    End Sub

    <Fact>
    Public Sub Touchscreen_Seite_Titel_und_Farbe()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim ts As Touchscreen = Oeffne(Of Touchscreen)(hf, hf.Button_Konfiguration, hf.MenuButton4)
        ' Each tab page holds its Touchscreen_Seite as its first control; page index 0 is SiteNb =
        ' 1 in the queries below.
        Dim seite As Touchscreen_Seite = CType(ts.TabControl_Seiten.TabPages(0).Controls(0), Touchscreen_Seite)
        Bearbeite(seite.DataGrid_Seitentexte, 0, "TXT_Text_1", "Heiss")
        ' The dialog form f is reached by field name: its owner field gives the ColorDialog, and
        ' that dialog's okButton field is then clicked to confirm the colour.
        MitDialogen(Sub() Ausloesen(seite.PictureBox_Farbe, "OnClick", EventArgs.Empty),
                 Sub(f)
                     Dim farbe As ColorDialog = CType(Feld(f, "owner"), ColorDialog)
                     ' The components 0x12, 0x34 and 0x56 must come back as "#123456", that is two
                     ' hex digits each, in R, G, B order.
                     farbe.Color = System.Drawing.Color.FromArgb(&H12, &H34, &H56)
                     CType(Feld(farbe, "okButton"), Button).PerformClick()
                 End Sub)
        ' Sql joins the two columns with "|", so one string checks title and colour together.
        Assert.Equal("Heiss|#123456", Sql(BrauG3, "SELECT Text_1, Farbe FROM T_Touch_Seiten WHERE SiteNb = 1"))
    End Sub

    <Fact>
    Public Sub Touchscreen_Platz_Bild_und_Name()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim ts As Touchscreen = Oeffne(Of Touchscreen)(hf, hf.Button_Konfiguration, hf.MenuButton4)
        Dim seite As Touchscreen_Seite = CType(ts.TabControl_Seiten.TabPages(0).Controls(0), Touchscreen_Seite)
        ' place 3 a picture, place 1 a name through the text popup
        Bearbeite(seite.DataGrid_Produkte, 2, "PRO_Bild", "Kaffee.jpg")
        ' The current cell is moved to row 0 first, so the text popup opened by editing PRO_Name
        ' works on place 1. Passing Nothing leaves the popup as the only source of the text.
        seite.DataGrid_Produkte.CurrentCell = seite.DataGrid_Produkte.Rows(0).Cells("PRO_PlaceNb")
        MitDialogen(Sub() Bearbeite(seite.DataGrid_Produkte, 0, "PRO_Name", Nothing), Sub(f) TextEingeben(f, "Café crème"))
        ' Rows come back separated by line feeds, turned into spaces here. Place 1 must end with
        ' "Café crème" and place 3 with "Schokolade", both with Kaffee.jpg.
        Assert.Equal("Café crème|Kaffee.jpg Schokolade|Kaffee.jpg", Sql(BrauG3, "SELECT CAST(Text_1 AS TEXT), Bildname FROM T_Touch_Layout WHERE SiteNb = 1 AND PlaceNb IN (1, 3)").Replace(vbLf, " "))
        ' with the popup's rows sorted by the Swedish texts, place 3's texts still go to place 3
        MitDialogen(Sub() Bearbeite(seite.DataGrid_Produkte, 2, "PRO_Name", Nothing),
                 Sub(f)
                     Dim g As DataGridView = CType(f, Popup_Texte).DataGrid_TexteBearbeiten
                     ' Sorting by TXT_Text_6 reorders the rows, so a row's position no longer
                     ' matches its TXT_Nr. The next line therefore finds the row by its TXT_Nr
                     ' value.
                     g.Sort(g.Columns("TXT_Text_6"), System.ComponentModel.ListSortDirection.Ascending)
                     ' Single fails the test unless exactly one row carries TXT_Nr 3.
                     g.CurrentCell = g.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CInt(r.Cells("TXT_Nr").Value) = 3).Cells("TXT_Text_1")
                     TextEingeben(f, "Heisse Schoggi")
                 End Sub)
        ' Place 3 receiving the text shows that the popup writes by the row's number, not by its
        ' position after sorting.
        Assert.Equal("Heisse Schoggi", Sql(BrauG3, "SELECT CAST(Text_1 AS TEXT) FROM T_Touch_Layout WHERE SiteNb = 1 AND PlaceNb = 3"))
    End Sub

    <Fact>
    Public Sub Touchscreen_Direktwahl_mit_Rezeptur_und_Preset()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim ts As Touchscreen = Oeffne(Of Touchscreen)(hf, hf.Button_Konfiguration, hf.MenuButton4)
        Dim seite As Touchscreen_Seite = CType(ts.TabControl_Seiten.TabPages(0).Controls(0), Touchscreen_Seite)
        ' direct selection 3 of place 1
        Bearbeite(seite.DataGrid_Direktwahl, 2, "DIR_Rezeptur", "Schokolade")
        Bearbeite(seite.DataGrid_Direktwahl, 2, "DIR_Direktwahl", "Mild")
        ' Expected: ProdNb 3, Muehle 0 and PresetNb 2. Mild's key of 2 matches the preset test,
        ' where Mild sits under key 2 until the first preset is deleted.
        Assert.Equal("3|0|2", Sql(BrauG3, "SELECT ProdNb, Muehle, PresetNb FROM T_Touch_Direktwahl WHERE SiteNb = 1 AND PlaceNb = 1 AND WahlNb = 3"))
    End Sub

    <Fact>
    Public Sub Touchscreen_Vorwahl_XL_Becher()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        ' This update runs before the screen opens, so place 2 loads with Port En already 1; the
        ' check on CheckBox_Portionierbar below depends on it.
        Sql(BrauG3, "UPDATE T_Touch_Vorwahl SET [Port En] = 1 WHERE SiteNb = 1 AND PlaceNb = 2")
        Dim ts As Touchscreen = Oeffne(Of Touchscreen)(hf, hf.Button_Konfiguration, hf.MenuButton4)
        Dim seite As Touchscreen_Seite = CType(ts.TabControl_Seiten.TabPages(0).Controls(0), Touchscreen_Seite)
        ' Ticking the box writes [XL En] for place 1 at once, with no save step in between.
        seite.CheckBox_XLBecher.Checked = True
        Assert.Equal("1", Sql(BrauG3, "SELECT [XL En] FROM T_Touch_Vorwahl WHERE SiteNb = 1 AND PlaceNb = 1"))
        ' emptying place 1 moves on to place 2, whose preselection stays as stored
        seite.Button_Loeschen.PerformClick()
        ' Place 2's flags must read back as stored, with XL En and Small En both 0, so place 1's
        ' XL tick is not carried over.
        Assert.Equal("1|1|1|1|0|0", Sql(BrauG3, "SELECT [Zu En], [Mi En], [Ka En], [Port En], [XL En], [Small En] FROM T_Touch_Vorwahl WHERE SiteNb = 1 AND PlaceNb = 2"))
        ' The box now shows place 2's Port En of 1, stored before the screen opened.
        Assert.True(seite.CheckBox_Portionierbar.Checked)
    End Sub

    <Fact>
    Public Sub Touchscreen_Presets_hinzufuegen_benennen_und_loeschen()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim ts As Touchscreen = Oeffne(Of Touchscreen)(hf, hf.Button_Konfiguration, hf.MenuButton4)
        Dim seite As Touchscreen_Seite = CType(ts.TabControl_Seiten.TabPages(0).Controls(0), Touchscreen_Seite)
        ' one added and named, the first deleted (the others move up)
        MitDialogen(Sub() seite.Button_Direktwahlen_Bearbeiten.PerformClick(),
                 Sub(f)
                     Dim p As Popup_Direktwahlen_Bearbeiten = CType(f, Popup_Direktwahlen_Bearbeiten)
                     ' The new preset is expected in row 2. It is named before the deletion, while
                     ' it still sits at that index.
                     p.Button_Hinzufuegen.PerformClick()
                     Bearbeite(p.DataGrid_Dir_Presets, 2, "PR_Text_1", "Extra")
                     ' Row 0 made current marks the first preset as the one Button_Loeschen
                     ' removes.
                     p.DataGrid_Dir_Presets.CurrentCell = p.DataGrid_Dir_Presets.Rows(0).Cells("PR_PresetNb")
                     p.Button_Loeschen.PerformClick()
                     p.Button_Beenden.PerformClick()
                 End Sub)
        ' This reads Konfigurator, not BrauG3. After key 1 is deleted, Mild moves from 2 to 1 and
        ' the added Extra moves from 3 to 2.
        Assert.Equal("1|Mild 2|Extra", Sql(Konfigurator, "SELECT ""Key"", Text_1 FROM T_Touch_Presets").Replace(vbLf, " "))
    End Sub

    <Fact>
    Public Sub Touchscreen_Parameter_aus_der_Auswahl()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim ts As Touchscreen = Oeffne(Of Touchscreen)(hf, hf.Button_Konfiguration, hf.MenuButton4)
        ' The parameter grid lives on the Einstellungen tab, so that tab is selected first.
        ts.TabControl_Touchscreen.SelectedTab = ts.Tab_Einstellungen
        ' P91 "Video einblenden"
        Dim par As DataGridView = ts.DataGrid_Parameter
        ' Row 1 is parameter 91. CellClick is raised by hand with column 1, row 1, because setting
        ' CurrentCell does not raise it.
        par.CurrentCell = par.Rows(1).Cells("PAR_Beschreibung")
        Ausloesen(par, "OnCellClick", New DataGridViewCellEventArgs(1, 1))
        ' List index 1 raised through Click ends as ParVal 1 for P91.
        ts.ListBox_Auswahl.SelectedIndex = 1
        Ausloesen(ts.ListBox_Auswahl, "OnClick", EventArgs.Empty)
        Assert.Equal("1", Sql(BrauG3, "SELECT ParVal FROM T_Par WHERE ParNb = 91"))
    End Sub

    <Fact>
    Public Sub Touchscreen_Parameter_als_Zahl_nur_im_Bereich()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim ts As Touchscreen = Oeffne(Of Touchscreen)(hf, hf.Button_Konfiguration, hf.MenuButton4)
        ts.TabControl_Touchscreen.SelectedTab = ts.Tab_Einstellungen
        ' P97 (0..10) takes 7; 11 is refused with message 175
        Dim par As DataGridView = ts.DataGrid_Parameter
        ' Row 6 is parameter 97. Its bounds 0 and 10 are the two arguments expected in message
        ' 175.
        par.CurrentCell = par.Rows(6).Cells("PAR_Beschreibung")
        Ausloesen(par, "OnCellClick", New DataGridViewCellEventArgs(1, 6))
        ts.TextBox_Wert.Text = "7"
        ' 7 lies inside 0..10, so Enter stores it.
        Ausloesen(ts.TextBox_Wert, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        ts.TextBox_Wert.Text = "11"
        ' 11 exceeds the upper bound, so the one dialog text must be message 175 filled with "0"
        ' and "10", and the stored value stays 7.
        Dim meldungen As List(Of String) = MitDialogen(Sub() Ausloesen(ts.TextBox_Wert, "OnKeyDown", New KeyEventArgs(Keys.Enter)))
        Assert.Equal({String.Format(KonfText(175), "0", "10")}, meldungen)
        Assert.Equal("7", Sql(BrauG3, "SELECT ParVal FROM T_Par WHERE ParNb = 97"))
        ' a blank or letters are refused without a message: Enter stores nothing, leaving the box is
        ' held up
        ts.TextBox_Wert.Text = ""
        ' An empty list from MitDialogen means that no dialog appeared for the blank entry.
        Assert.Empty(MitDialogen(Sub() Ausloesen(ts.TextBox_Wert, "OnKeyDown", New KeyEventArgs(Keys.Enter))))
        Assert.Equal("7", Sql(BrauG3, "SELECT ParVal FROM T_Par WHERE ParNb = 97"))
        ts.TextBox_Wert.Text = "abc"
        Dim verlassen As New ComponentModel.CancelEventArgs()
        ' Validating is raised directly, and Cancel set to True is what keeps the focus in the
        ' box.
        Ausloesen(ts.TextBox_Wert, "OnValidating", verlassen)
        Assert.True(verlassen.Cancel)
    End Sub

    <Fact>
    Public Sub Touchscreen_Bild_hinzufuegen()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim ts As Touchscreen = Oeffne(Of Touchscreen)(hf, hf.Button_Konfiguration, hf.MenuButton4)
        ts.TabControl_Touchscreen.SelectedTab = ts.Tab_USB_Update
        ' The logo selector is found by its label, text 249 followed by a colon, not by position;
        ' Single fails unless exactly one selector matches.
        Dim logo As Touch_Dateiauswahl = ts.Panel_Auswahl.Controls.OfType(Of Touch_Dateiauswahl)().Single(Function(a) a.TypText = KonfText(249) & ":")
        Dim neu As String = Path.Combine(Path.GetTempPath(), "Firmenlogo.png")
        ' Three bytes are enough, since the check is a byte-for-byte copy into the Logo folder
        ' under the same name.
        File.WriteAllBytes(neu, {1, 2, 3})
        MitDialogen(Sub() logo.Button_Hinzufuegen.PerformClick(), Sub(f) DateiWaehlen(f, neu))
        Assert.Equal("Firmenlogo.png", logo.SelectedItem)
        Assert.Equal({1, 2, 3}, File.ReadAllBytes(TestDaten.Datenordner & "Touchscreen/Bilder/Logo/Firmenlogo.png"))
    End Sub

    <Fact>
    Public Sub Touchscreen_Bild_loeschen()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        ' The file is written before the screen opens, so the selector lists it on load.
        File.WriteAllBytes(TestDaten.Datenordner & "Touchscreen/Bilder/Logo/Firmenlogo.png", {1, 2, 3})
        Dim ts As Touchscreen = Oeffne(Of Touchscreen)(hf, hf.Button_Konfiguration, hf.MenuButton4)
        ts.TabControl_Touchscreen.SelectedTab = ts.Tab_USB_Update
        Dim logo As Touch_Dateiauswahl = ts.Panel_Auswahl.Controls.OfType(Of Touch_Dateiauswahl)().Single(Function(a) a.TypText = KonfText(249) & ":")
        MitDialogen(Sub() logo.Button_Loeschen.PerformClick(), Sub(f) DateiWaehlen(f, TestDaten.Datenordner & "Touchscreen/Bilder/Logo/Firmenlogo.png"))
        ' After the deletion the Logo folder holds no file at all, and nothing is left selected.
        Assert.Empty(Directory.GetFiles(TestDaten.Datenordner & "Touchscreen/Bilder/Logo"))
        Assert.Null(logo.SelectedItem)
    End Sub

    <Fact>
    Public Sub Touchscreen_Seiten_beim_Oeffnen_passen_in_ihre_Registerkarte()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim ts As Touchscreen = Oeffne(Of Touchscreen)(hf, hf.Button_Konfiguration, hf.MenuButton4)

        For Each seite As TabPage In ts.TabControl_Seiten.TabPages
            ' Each page's control must lie inside its tab's client rectangle; on failure the
            ' message gives the tab text and the bounds.
            Assert.True(seite.ClientRectangle.Contains(seite.Controls(0).Bounds), seite.Text & ": " & seite.Controls(0).Bounds.ToString())
        Next
    End Sub

    <Fact>
    Public Sub Direktwahlen_Bearbeiten_neues_Preset_auf_der_anderen_offenen_Seite_waehlbar()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim ts As Touchscreen = Oeffne(Of Touchscreen)(hf, hf.Button_Konfiguration, hf.MenuButton4)
        ' Both pages are taken before the popup runs, so page 2 already exists when the preset is
        ' added.
        Dim seite1 As Touchscreen_Seite = CType(ts.TabControl_Seiten.TabPages(0).Controls(0), Touchscreen_Seite)
        Dim seite2 As Touchscreen_Seite = CType(ts.TabControl_Seiten.TabPages(1).Controls(0), Touchscreen_Seite)

        MitDialogen(Sub() seite1.Button_Direktwahlen_Bearbeiten.PerformClick(),
                 Sub(f)
                     Dim p As Popup_Direktwahlen_Bearbeiten = CType(f, Popup_Direktwahlen_Bearbeiten)
                     p.Button_Hinzufuegen.PerformClick()
                     Bearbeite(p.DataGrid_Dir_Presets, 2, "PR_Text_1", "Extra")
                     p.Button_Beenden.PerformClick()
                 End Sub)
        ' The second tab is shown before the edit. The added Extra takes key 3, and that key is
        ' expected for SiteNb 2.
        ts.TabControl_Seiten.SelectedIndex = 1
        Bearbeite(seite2.DataGrid_Direktwahl, 0, "DIR_Direktwahl", "Extra")
        Assert.Equal("3", Sql(BrauG3, "SELECT PresetNb FROM T_Touch_Direktwahl WHERE SiteNb = 2 AND PlaceNb = 1 AND WahlNb = 1"))
    End Sub

    <Fact>
    Public Sub Touchscreen_Direktwahl_Kaffee_Instant_gespeicherte_1_angehakt_und_ausschaltbar()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        ' The parameter ?1 receives 1 before the screen opens, so the grid loads the stored 1.
        Sql(BrauG3, "UPDATE T_Touch_Direktwahl SET ISternKaffee = ?1 WHERE SiteNb = 1 AND PlaceNb = 1 AND WahlNb = 1", 1)
        Dim ts As Touchscreen = Oeffne(Of Touchscreen)(hf, hf.Button_Konfiguration, hf.MenuButton4)
        Dim g As DataGridView = CType(ts.TabControl_Seiten.TabPages(0).Controls(0), Touchscreen_Seite).DataGrid_Direktwahl

        ' direct selection 1 of place 1 (instant coffee), stored 1, is shown ticked; a click on its
        ' box, ended by a click on another row, stores 0
        Assert.Equal(True, g.Rows(0).Cells("DIR_ISternKaffee").FormattedValue)
        ' The mouse click on the check box cell toggles it to unticked.
        ZellMausklick(g, 0, "DIR_ISternKaffee")
        ' Moving to another row ends the cell edit, which commits the unticked value so that 0 is
        ' stored.
        g.CurrentCell = g.Rows(3).Cells("DIR_Nb")
        Assert.Equal("0", Sql(BrauG3, "SELECT ISternKaffee FROM T_Touch_Direktwahl WHERE SiteNb = 1 AND PlaceNb = 1 AND WahlNb = 1"))
    End Sub

End Class
