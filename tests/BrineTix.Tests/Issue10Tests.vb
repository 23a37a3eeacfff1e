' Issue 10: keyboard, touchscreen, payment, time control, display texts, the configuration archive,
' the path window and the start-up updates, driven through the screens as Hauptform opens them.
Imports BrineTix

Public Class Issue10Tests

    Private Const Datenbanken As String = TestDaten.Datenordner & "Datenbanken/"
    Private Const BrauG3 As String = Datenbanken & "BrauG3.db"
    Private Const Konfigurator As String = Datenbanken & "Konfigurator.db"
    Private Const Archiv As String = TestDaten.Datenordner & "Archive/"

    ''' <summary>Edits the texts of the current row in an open Popup_Texte and closes it.</summary>
    Private Shared Sub TextEingeben(f As Form, text As String)
        Dim g As DataGridView = CType(f, Popup_Texte).DataGrid_TexteBearbeiten
        Bearbeite(g, g.CurrentRow.Index, "TXT_Text_1", text)
        f.Close()
    End Sub

    <Fact>
    Public Sub Tastatur_Zehner_und_Direkttasten_belegen_Texte_und_Tastenparameter()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim t As Tastatur = Oeffne(Of Tastatur)(hf, hf.Button_Konfiguration, hf.MenuButton3)
        ' the seeded keyboard type (P65 = 1, direct) opens the direct tab first
        Assert.Same(t.Tab_Direkttastatur, t.TabControl.SelectedTab)
        t.TabControl.SelectedTab = t.Tab_ZehnerTastatur

        ' Zehner keyboard: key 6 (grid row 5) gets a product and, through the popup of its text
        ' cell, its own text; key 1 a sugar dose. 250 % milk is refused with message 175.
        Bearbeite(t.DataGrid_Zehner, 5, "Z_Rezeptur", "Schokolade")
        MitDialogen(Sub() Bearbeite(t.DataGrid_Zehner, 5, "Z_Text", Nothing), Sub(f) TextEingeben(f, "Heisse Schoggi"))
        Bearbeite(t.DataGrid_Zehner, 0, "Z_Sugar", "80")
        Dim meldungen As List(Of String) = MitDialogen(Sub() Bearbeite(t.DataGrid_Zehner, 1, "Z_Milk", "250"))
        t.DataGrid_Zehner.CancelEdit()
        Assert.Equal({String.Format(KonfText(175), "0", "200")}, meldungen)
        Assert.Equal("3|Heisse Schoggi|Chocolat", Sql(BrauG3, "SELECT ProdNb, CAST(Text_1 AS TEXT), CAST(Text_2 AS TEXT) FROM T_Tastaturen WHERE ""Key"" = 6"))
        Assert.Equal("80", Sql(BrauG3, "SELECT Sugar FROM T_Tastaturen WHERE ""Key"" = 1"))
        Assert.Equal("100", Sql(BrauG3, "SELECT Milk FROM T_Tastaturen WHERE ""Key"" = 2"))

        ' R-key, display, second assignment and its inversion
        t.ComboBox_RTaste.SelectedIndex = 1
        t.ComboBox_Anzeige.SelectedIndex = 1
        t.ComboBox_Zweitbelegung.SelectedIndex = 1
        t.ComboBox_ZweitbelegungInvers.SelectedIndex = 1
        Assert.Equal("56|1 61|1 78|1 89|1", Sql(BrauG3, "SELECT ParNb, ParVal FROM T_Par WHERE ParNb IN (61, 89, 78, 56)").Replace(vbLf, " "))

        ' Direct keyboard: position 5 (key 95) gets a product and a text of its own, position 2
        ' (key 92) is cleared, position 1 gets an option, which clears its keys 91, 115, 139, 163.
        t.TabControl.SelectedTab = t.Tab_Direkttastatur
        Dim d As DataGridView = t.DataGrid_DirTastatur
        Bearbeite(d, 4, "D_Rezeptur", "Milchkaffee")
        Do While t.ReloadDataGridBackgroundWorker.IsBusy
            Application.DoEvents()
        Loop
        Application.DoEvents()
        d.CurrentCell = d.Rows(1).Cells("D_Nr")
        t.Button_DirektLoeschen.PerformClick()
        MitDialogen(Sub() Bearbeite(d, 4, "D_Text", Nothing), Sub(f) TextEingeben(f, "Milchkaffee gross"))
        Assert.Equal("92|0| 95|2|Milchkaffee gross", Sql(BrauG3, "SELECT ""Key"", ProdNb, CAST(Text_1 AS TEXT) FROM T_Tastaturen WHERE ""Key"" IN (92, 95)").Replace(vbLf, " "))
        Bearbeite(t.DataGrid_Vorwahl, 0, "V_Vorwahl", t.V_Vorwahl.Items(1))
        Assert.Equal("1", Sql(BrauG3, "SELECT OptionDir FROM T_KeyConv WHERE ""Key"" = 1"))
        Assert.Equal("91|0 115|0", Sql(BrauG3, "SELECT ""Key"", ProdNb FROM T_Tastaturen WHERE ""Key"" IN (91, 115)").Replace(vbLf, " "))
    End Sub

    <Fact>
    Public Sub Touchscreen_Seiten_Plaetze_Direktwahlen_Vorwahl_Farbe_Presets_Parameter_und_Bilder()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim ts As Touchscreen = Oeffne(Of Touchscreen)(hf, hf.Button_Konfiguration, hf.MenuButton4)

        ' pages: a third one is added and taken away again
        ts.Num_AnzSeiten.Value = 3
        Assert.Equal(3, ts.TabControl_Seiten.TabPages.Count)
        Assert.Equal("3", Sql(BrauG3, "SELECT COUNT(*) FROM T_Touch_Seiten"))
        ts.Num_AnzSeiten.Value = 2
        Assert.Equal("2", Sql(BrauG3, "SELECT COUNT(*) FROM T_Touch_Seiten"))

        ' page 1: title, a picture and a name per place, direct selection 3 of place 1 with a
        ' recipe and a preset, the XL preselection, the page colour
        Dim seite As Touchscreen_Seite = CType(ts.TabControl_Seiten.TabPages(0).Controls(0), Touchscreen_Seite)
        Bearbeite(seite.DataGrid_Seitentexte, 0, "TXT_Text_1", "Heiss")
        Bearbeite(seite.DataGrid_Produkte, 2, "PRO_Bild", "Kaffee.jpg")
        seite.DataGrid_Produkte.CurrentCell = seite.DataGrid_Produkte.Rows(0).Cells("PRO_PlaceNb")
        MitDialogen(Sub() Bearbeite(seite.DataGrid_Produkte, 0, "PRO_Name", Nothing), Sub(f) TextEingeben(f, "Café crème"))
        Bearbeite(seite.DataGrid_Direktwahl, 2, "DIR_Rezeptur", "Schokolade")
        Bearbeite(seite.DataGrid_Direktwahl, 2, "DIR_Direktwahl", "Mild")
        seite.CheckBox_XLBecher.Checked = True
        MitDialogen(Sub() Ausloesen(seite.PictureBox_Farbe, "OnClick", EventArgs.Empty),
                 Sub(f)
                     Dim farbe As ColorDialog = CType(Feld(f, "owner"), ColorDialog)
                     farbe.Color = System.Drawing.Color.FromArgb(&H12, &H34, &H56)
                     CType(Feld(farbe, "okButton"), Button).PerformClick()
                 End Sub)
        Assert.Equal("Heiss|#123456", Sql(BrauG3, "SELECT Text_1, Farbe FROM T_Touch_Seiten WHERE SiteNb = 1"))
        Assert.Equal("Café crème|Kaffee.jpg Schokolade|Kaffee.jpg", Sql(BrauG3, "SELECT CAST(Text_1 AS TEXT), Bildname FROM T_Touch_Layout WHERE SiteNb = 1 AND PlaceNb IN (1, 3)").Replace(vbLf, " "))
        Assert.Equal("3|0|2", Sql(BrauG3, "SELECT ProdNb, Muehle, PresetNb FROM T_Touch_Direktwahl WHERE SiteNb = 1 AND PlaceNb = 1 AND WahlNb = 3"))
        Assert.Equal("1", Sql(BrauG3, "SELECT [XL En] FROM T_Touch_Vorwahl WHERE SiteNb = 1 AND PlaceNb = 1"))

        ' presets: one added and named, the first deleted (the others move up)
        MitDialogen(Sub() seite.Button_Direktwahlen_Bearbeiten.PerformClick(),
                 Sub(f)
                     Dim p As Popup_Direktwahlen_Bearbeiten = CType(f, Popup_Direktwahlen_Bearbeiten)
                     p.Button_Hinzufuegen.PerformClick()
                     Bearbeite(p.DataGrid_Dir_Presets, 2, "PR_Text_1", "Extra")
                     p.DataGrid_Dir_Presets.CurrentCell = p.DataGrid_Dir_Presets.Rows(0).Cells("PR_PresetNb")
                     p.Button_Loeschen.PerformClick()
                     p.Button_Beenden.PerformClick()
                 End Sub)
        Assert.Equal("1|Mild 2|Extra", Sql(Konfigurator, "SELECT ""Key"", Text_1 FROM T_Touch_Presets").Replace(vbLf, " "))

        ' touch parameters: a choice (P91 "Video einblenden") and a number (P97, 0..10); 11 is
        ' refused with message 175
        ts.TabControl_Touchscreen.SelectedTab = ts.Tab_Einstellungen
        Dim par As DataGridView = ts.DataGrid_Parameter
        par.CurrentCell = par.Rows(1).Cells("PAR_Beschreibung")
        Ausloesen(par, "OnCellClick", New DataGridViewCellEventArgs(1, 1))
        ts.ListBox_Auswahl.SelectedIndex = 1
        Ausloesen(ts.ListBox_Auswahl, "OnClick", EventArgs.Empty)
        par.CurrentCell = par.Rows(6).Cells("PAR_Beschreibung")
        Ausloesen(par, "OnCellClick", New DataGridViewCellEventArgs(1, 6))
        ts.TextBox_Wert.Text = "7"
        Ausloesen(ts.TextBox_Wert, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        ts.TextBox_Wert.Text = "11"
        Dim meldungen As List(Of String) = MitDialogen(Sub() Ausloesen(ts.TextBox_Wert, "OnKeyDown", New KeyEventArgs(Keys.Enter)))
        Assert.Equal({String.Format(KonfText(175), "0", "10")}, meldungen)
        Assert.Equal("91|1 97|7", Sql(BrauG3, "SELECT ParNb, ParVal FROM T_Par WHERE ParNb IN (91, 97)").Replace(vbLf, " "))

        ' a logo picture and a video are added to the touchscreen folders; the logo is deleted again
        ts.TabControl_Touchscreen.SelectedTab = ts.Tab_USB_Update
        Dim logo As Touch_Dateiauswahl = ts.Panel_Auswahl.Controls.OfType(Of Touch_Dateiauswahl)().Single(Function(a) a.TypText = KonfText(249) & ":")
        Dim video As Touch_Dateiauswahl = ts.Panel_Auswahl.Controls.OfType(Of Touch_Dateiauswahl)().Single(Function(a) a.TypText = KonfText(238) & ":")
        Dim neu As String = Path.Combine(Path.GetTempPath(), "Firmenlogo.png")
        File.WriteAllBytes(neu, {1, 2, 3})
        Dim film As String = Path.Combine(Path.GetTempPath(), "Werbung.mp4")
        File.WriteAllBytes(film, {4, 5, 6})
        MitDialogen(Sub() logo.Button_Hinzufuegen.PerformClick(), Sub(f) DateiWaehlen(f, neu))
        MitDialogen(Sub() video.Button_Hinzufuegen.PerformClick(), Sub(f) DateiWaehlen(f, film))
        Assert.Equal("Firmenlogo.png", logo.SelectedItem)
        Assert.Equal("Werbung.mp4", video.SelectedItem)
        Assert.True(File.Exists(TestDaten.Datenordner & "Touchscreen/Video/Werbung.mp4"))
        MitDialogen(Sub() logo.Button_Loeschen.PerformClick(), Sub(f) DateiWaehlen(f, TestDaten.Datenordner & "Touchscreen/Bilder/Logo/Firmenlogo.png"))
        Assert.Empty(Directory.GetFiles(TestDaten.Datenordner & "Touchscreen/Bilder/Logo"))
        Assert.Null(logo.SelectedItem)
    End Sub

    <Fact>
    Public Sub Zahlungssystem_Preise_Preisnummern_Zahlsystem_Muenzen_Muenzsperre_und_Zuschlaege()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim zs As Zahlungssystem = Oeffne(Of Zahlungssystem)(hf, hf.Button_Konfiguration, hf.MenuButton5)

        ' prices, the price number of direct key 91; price number 15 is refused with message 175
        zs.TabControl.SelectedTab = zs.Tab_Preise
        Bearbeite(zs.DataGrid_Preise, 1, "PR_Bar", "260")
        Bearbeite(zs.DataGrid_PreisProdukt, 0, "PR_PriceNr", "5")
        Dim meldungen As List(Of String) = MitDialogen(Sub() Bearbeite(zs.DataGrid_PreisProdukt, 1, "PR_PriceNr", "15"))
        zs.DataGrid_PreisProdukt.CancelEdit()
        Assert.Equal({String.Format(KonfText(175), "1", "14")}, meldungen)
        ' surcharge large cup, discount small cup, discount without cup (saved on leaving the box)
        zs.TextBox_Zuschlag_Becher_L.Focus()
        zs.TextBox_Zuschlag_Becher_L.Text = "35"
        zs.TextBox_Rabatt_Becher_S.Focus()
        zs.TextBox_Rabatt_Becher_S.Text = "15"
        zs.TextBox_Rabatt.Focus()
        zs.TextBox_Rabatt.Text = "12"
        zs.TextBox_Kreditlimite_Jeton.Focus()
        Assert.Equal("2|260", Sql(BrauG3, "SELECT PriceNb, Bar FROM T_Price WHERE PriceNb = 2"))
        Assert.Equal("12", Sql(BrauG3, "SELECT RabattNoCup FROM T_Price WHERE PriceNb = 1"))
        Assert.Equal("5 2", Sql(BrauG3, "SELECT PriceNb FROM T_Tastaturen WHERE ""Key"" IN (91, 92)").Replace(vbLf, " "))

        ' payment system, coin value of channel 3, coin lock masks (channel 2 blocked, channel 4 on the interface)
        zs.TabControl.SelectedTab = zs.Tab_Einstellungen
        zs.ComboBox_Zahlungssystem.SelectedIndex = 2
        Ausloesen(zs.ComboBox_Zahlungssystem, "OnSelectionChangeCommitted", EventArgs.Empty)
        Bearbeite(zs.DataGrid_Muenzwertigkeiten, 2, "CoinVal", "200")
        Bearbeite(zs.DataGrid_Muenzsperre, 0, "MP_2", True)
        Bearbeite(zs.DataGrid_Muenzsperre, 1, "MP_4", True)
        Assert.Equal("200", Sql(BrauG3, "SELECT CoinVal FROM T_Coins WHERE CoinNb = 3"))
        Assert.Equal("22|2 27|2 54|8 103|35 110|15", Sql(BrauG3, "SELECT ParNb, ParVal FROM T_Par WHERE ParNb IN (22, 27, 54, 103, 110)").Replace(vbLf, " "))
    End Sub

    <Fact>
    Public Sub Zeitsteuerung_Freiverkauf_Nachtabsenkung_Spuelung_Modus_und_Spuelzeit()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim z As Zeitsteuerung = Oeffne(Of Zeitsteuerung)(hf, hf.Button_Konfiguration, hf.MenuButton6)

        Bearbeite(z.DataGrid_FreiNacht, 1, "FreiNacht_on1", "6:45")
        Bearbeite(z.DataGrid_FreiNacht, 2, "FreiNacht_off1", "2215")
        Bearbeite(z.DataGrid_Spuelung, 5, "SpuelungOnOff", True)
        Bearbeite(z.DataGrid_Spuelung, 0, "SpuelungOnOff", False)
        z.ComboBox_Zeitsteuerung.SelectedIndex = 2
        z.TextBox_Stunde.Focus()
        z.TextBox_Stunde.Text = "5"
        z.TextBox_Minute.Focus()
        z.TextBox_Minute.Text = "30"
        z.ComboBox_Zeitsteuerung.Focus()
        Assert.Equal("06:45", z.DataGrid_FreiNacht.Rows(1).Cells("FreiNacht_on1").Value)
        Assert.Equal("1|700|1800|0 2|645|1800|1 3|700|2215|1 6|700|1800|1", Sql(BrauG3, "SELECT * FROM T_TimeControl WHERE DayNb IN (1, 2, 3, 6)").Replace(vbLf, " "))
        Assert.Equal("59|2 79|530", Sql(BrauG3, "SELECT ParNb, ParVal FROM T_Par WHERE ParNb IN (59, 79)").Replace(vbLf, " "))

        ' a time that is no number is refused: the cell stays in edit and nothing is stored
        z.DataGrid_FreiNacht.CurrentCell = z.DataGrid_FreiNacht.Rows(3).Cells("FreiNacht_on1")
        z.DataGrid_FreiNacht.BeginEdit(True)
        z.DataGrid_FreiNacht.EditingControl.Text = "7h30"
        Assert.False(z.DataGrid_FreiNacht.EndEdit())
        Assert.Equal("700", Sql(BrauG3, "SELECT TimeOn FROM T_TimeControl WHERE DayNb = 4"))
    End Sub

    <Fact>
    Public Sub Anzeigetexte_bearbeiten_und_markierten_oder_alle_Texte_aus_dem_Archiv_holen()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim a As Anzeigetexte = Oeffne(Of Anzeigetexte)(hf, hf.Button_Konfiguration, hf.MenuButton7)
        Dim textG3 As String = Datenbanken & "TextG3.db"

        Bearbeite(a.DataGrid_Texte, 3, "TX_Text_1", "Bitte warten")
        Bearbeite(a.DataGrid_Texte, 5, "TX_Text_2", "Attendez")
        Assert.Equal("3|Bitte warten|Texte 3 5|Text 5|Attendez", Sql(textG3, "SELECT TextNb, CAST(Text_1 AS TEXT), CAST(Text_2 AS TEXT) FROM T_Text WHERE TextNb IN (3, 5)").Replace(vbLf, " "))

        ' the marked text 5 comes back from the archive, text 3 stays
        a.DataGrid_Texte.CurrentCell = a.DataGrid_Texte.Rows(5).Cells("TX_TextNb")
        a.RadioButton_MarkierteTexte.Checked = True
        Assert.Equal({KonfText(30)}, MitDialogen(Sub() a.Button_Update.PerformClick()))
        Assert.Equal("Texte 5", Sql(textG3, "SELECT CAST(Text_2 AS TEXT) FROM T_Text WHERE TextNb = 5"))
        Assert.Equal("Bitte warten", Sql(textG3, "SELECT CAST(Text_1 AS TEXT) FROM T_Text WHERE TextNb = 3"))

        ' all texts: TextG3.db is the archive again, the old one is kept as backup
        a.RadioButton_AlleTexte.Checked = True
        Assert.Equal({KonfText(30)}, MitDialogen(Sub() a.Button_Update.PerformClick()))
        Assert.Equal("Text 3", Sql(textG3, "SELECT CAST(Text_1 AS TEXT) FROM T_Text WHERE TextNb = 3"))
        Assert.Equal("Bitte warten", Sql(TestDaten.Datenordner & "FTP/Konf_Backup/TextG3_Backup.db", "SELECT CAST(Text_1 AS TEXT) FROM T_Text WHERE TextNb = 3"))
        Assert.Equal("Text 3", a.DataGrid_Texte.Rows(3).Cells("TX_Text_1").Value)
    End Sub

    <Fact>
    Public Sub Konfigurations_Archiv_speichern_ueberschreiben_umbenennen_sperren_loeschen_Vorschau()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim k As Konfigurations_Archiv = Oeffne(Of Konfigurations_Archiv)(hf, hf.Button_Archive, hf.MenuButton1)
        Dim g As DataGridView = k.DataGrid_Archiv
        Dim konf As String = Archiv & "Konfiguration/"

        ' save the current configuration as a new entry, then overwrite it after the question;
        ' an empty name is refused with message 159
        k.TextBox_Name.Text = "Neu" : k.TextBox_Standort.Text = "Basel" : k.TextBox_Beschreibung.Text = "Probe"
        Assert.Empty(MitDialogen(Sub() k.Button_Speichern.PerformClick()))
        k.TextBox_Beschreibung.Text = "Probe 2"
        Assert.Equal({KonfText(154)}, MitDialogen(Sub() k.Button_Speichern.PerformClick()))
        Assert.Equal("3|Neu|Probe 2|Basel|1", Sql(Konfigurator, "SELECT ""Key"", Name, Beschreibung, Standort, Typ FROM T_Archiv_Konfiguration WHERE ""Key"" = 3"))
        Assert.Equal("Neu|Basel|Probe 2", Sql(konf & "Neu_Basel_BrauG3.db", "SELECT Name, CAST(Standort AS TEXT), Beschreibung FROM T_Database"))
        Assert.True(File.Exists(konf & "Neu_Basel_ProdG3.db") And File.Exists(konf & "Neu_Basel_TextG3.db"))
        k.TextBox_Name.Text = ""
        Assert.Equal({KonfText(159)}, MitDialogen(Sub() k.Button_Speichern.PerformClick()))

        ' rename, describe and retype the customer entry (row 2) in the grid
        Bearbeite(g, 1, "AL_Name", "Kunde2")
        Bearbeite(g, 1, "AL_Beschreibung", "Umbenannt")
        Bearbeite(g, 1, "AL_Typ", "Basis")
        Assert.Equal("Kunde2|Umbenannt|0", Sql(Konfigurator, "SELECT Name, Beschreibung, Typ FROM T_Archiv_Konfiguration WHERE ""Key"" = 2"))
        Assert.Equal("Kunde2|Umbenannt|0", Sql(konf & "Kunde2_Bern_BrauG3.db", "SELECT Name, Beschreibung, Typ FROM T_Database"))
        Assert.False(File.Exists(konf & "Kunde_Bern_BrauG3.db"))

        ' lock the first entry: deleting it is refused with message 173; unlock it again
        Dim sperre As New DataGridViewCellEventArgs(g.Columns("AL_LockPic").Index, 0)
        g.CurrentCell = g.Rows(0).Cells("AL_Name")
        Ausloesen(g, "OnCellClick", sperre)
        Assert.Equal("1|1", Sql(Konfigurator, "SELECT Locked FROM T_Archiv_Konfiguration WHERE ""Key"" = 1") & "|" & Sql(konf & "Demo_Werk_BrauG3.db", "SELECT Locked FROM T_Database"))
        Assert.Equal({KonfText(173)}, MitDialogen(Sub() k.Button_Loeschen.PerformClick()))
        Assert.True(File.Exists(konf & "Demo_Werk_BrauG3.db"))
        Ausloesen(g, "OnCellClick", sperre)
        Assert.Equal("0", Sql(Konfigurator, "SELECT Locked FROM T_Archiv_Konfiguration WHERE ""Key"" = 1"))

        ' delete the new entry: its files go to the backups
        g.CurrentCell = g.Rows(2).Cells("AL_Name")
        k.Button_Loeschen.PerformClick()
        Assert.Equal("2", Sql(Konfigurator, "SELECT COUNT(*) FROM T_Archiv_Konfiguration"))
        Assert.False(File.Exists(konf & "Neu_Basel_BrauG3.db"))
        Assert.Equal("Neu", Sql(Archiv & "Backups/BrauG3_Backup.db", "SELECT Name FROM T_Database"))

        ' preview of the renamed entry
        g.CurrentCell = g.Rows(1).Cells("AL_Name")
        Dim titel As String = Nothing
        MitDialogen(Sub() k.Button_Vorschau.PerformClick(), Sub(f)
                                                               titel = f.Text
                                                               f.Close()
                                                           End Sub)
        Assert.Equal("Kunde2 / Bern / Umbenannt / 01.01.24 / 12:00:00", titel)
    End Sub

    <Fact>
    Public Sub Konfigurations_Archiv_archivierte_Konfiguration_als_aktuelle_laden()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim k As Konfigurations_Archiv = Oeffne(Of Konfigurations_Archiv)(hf, hf.Button_Archive, hf.MenuButton1)
        Dim g As DataGridView = k.DataGrid_Archiv

        ' the question answered with Cancel changes nothing, with OK the customer entry is loaded
        g.CurrentCell = g.Rows(1).Cells("AL_Name")
        Assert.Equal({KonfText(218)}, MitDialogen(Sub() k.Button_Laden.PerformClick(), Antwort(DialogResult.Cancel)))
        Assert.Equal("Demo|Werk", Sql(BrauG3, "SELECT Name, CAST(Standort AS TEXT) FROM T_Database"))
        Assert.Equal({KonfText(218), KonfText(136)}, MitDialogen(Sub() k.Button_Laden.PerformClick()))
        Assert.Equal("Kunde|Bern", Sql(BrauG3, "SELECT Name, CAST(Standort AS TEXT) FROM T_Database"))
        Assert.Equal("Demo|Werk", Sql(Archiv & "Backups/BrauG3_Backup.db", "SELECT Name, CAST(Standort AS TEXT) FROM T_Database"))
        Assert.Equal("Kunde", hf.StatusLabel_Konf.Text)

        ' an archive written by a newer program is refused with messages 265/266
        Sql(Konfigurator, "UPDATE T_Archiv_Konfiguration SET Version = 'C9.99 C1.00 C1.00' WHERE ""Key"" = 1")
        k.fLoadKonfArchivDataGrid()
        g.CurrentCell = g.Rows(0).Cells("AL_Name")
        Assert.Equal({KonfText(265) & vbCrLf & String.Format(KonfText(266), "C9.99")}, MitDialogen(Sub() k.Button_Laden.PerformClick()))
        Assert.Equal("Kunde", Sql(BrauG3, "SELECT Name FROM T_Database"))
    End Sub

    <Fact>
    Public Sub Konfigurations_Archiv_Kundenkonfigurationen_mit_Produkt_und_Textarchiv_aktualisieren()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Sql(Archiv & "Texte/Texte_Archiv.db", "UPDATE T_Text SET Text_1 = CAST('Neu im Archiv' AS BLOB) WHERE TextNb = 7")
        Sql(Archiv & "Produkte/Produkte_Archiv.db", "DELETE FROM T_Product WHERE ProdNb = 4")
        Dim k As Konfigurations_Archiv = Oeffne(Of Konfigurations_Archiv)(hf, hf.Button_Archive, hf.MenuButton1)

        ' type Kunde: products and texts from the archives; the keys of the removed product 4 are emptied
        k.ComboBox_Typ.SelectedIndex = 1
        k.CheckBox_Rezepturen.Checked = True
        k.CheckBox_Texte.Checked = True
        Assert.Equal({KonfText(30)}, MitDialogen(Sub() k.Button_Update.PerformClick()))
        Dim kunde As String = Archiv & "Konfiguration/Kunde_Bern_"
        Assert.Equal("Neu im Archiv", Sql(kunde & "TextG3.db", "SELECT CAST(Text_1 AS TEXT) FROM T_Text WHERE TextNb = 7"))
        Assert.Equal("3", Sql(kunde & "ProdG3.db", "SELECT COUNT(*) FROM T_Product"))
        Assert.Equal("0| 0|", Sql(kunde & "BrauG3.db", "SELECT ProdNb, CAST(Text_1 AS TEXT) FROM T_Tastaturen WHERE ""Key"" IN (4, 94)").Replace(vbLf, " "))
        Assert.Equal(DateTime.Now.ToString("dd.MM.yy"), Sql(kunde & "BrauG3.db", "SELECT Datum FROM T_Database"))
        Assert.Equal(DateTime.Now.ToString("dd.MM.yy"), Sql(Konfigurator, "SELECT Datum FROM T_Archiv_Konfiguration WHERE Name = 'Kunde'"))
        ' the basic configuration is left as it was
        Assert.Equal("Text 7|4", Sql(Archiv & "Konfiguration/Demo_Werk_TextG3.db", "SELECT CAST(Text_1 AS TEXT) FROM T_Text WHERE TextNb = 7") & "|" & Sql(Archiv & "Konfiguration/Demo_Werk_ProdG3.db", "SELECT COUNT(*) FROM T_Product"))
    End Sub

    <Fact>
    Public Sub Menu_Pfade_zeigt_Programm_und_Datenpfad()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim gezeigt As String() = Nothing
        MitDialogen(Sub() hf.MenuItem_Pfade.PerformClick(),
                 Sub(f)
                     Dim pfade As Menu_Pfade = CType(f, Menu_Pfade)
                     gezeigt = {pfade.Text, pfade.TextBox_Applikationspfad.Text, pfade.TextBox_Datenpfad.Text, CStr(pfade.TextBox_Datenpfad.ReadOnly)}
                     f.Close()
                 End Sub)
        Assert.Equal({KonfText(164), Globals.gWorkPath, Globals.gDataPath, "True"}, gezeigt)
        Assert.EndsWith("\Valrivan\Konfigurator\", Globals.gDataPath)
    End Sub

    <Fact>
    Public Sub Start_aktualisiert_Datenbanken_und_Archiv_mit_T_Update_und_baut_den_Archivindex()
        TestDaten.StarteHinterLogin()
        ' the seeded start lists both archived configurations
        Assert.Equal("1|Demo|0 2|Kunde|1", Sql(Konfigurator, "SELECT ""Key"", Name, Typ FROM T_Archiv_Konfiguration").Replace(vbLf, " "))

        ' a program of version C1.01 with one update script starts on the C1.00 data
        Sql(Konfigurator, "UPDATE T_Konfigurator_Property SET Version = 'C1.01'")
        Sql(Konfigurator, "INSERT INTO T_Update (""Key"", Version, Nr, ""Database"", Command) VALUES (1, '1.01', 1, 'BrauG3.db', 'UPDATE T_Par SET ParVal = 5 WHERE ParNb = 97')")
        BrineTix.My.MyProject.Forms.Hauptform.Dispose()
        Dim anmeldung As New Popup_Login()
        For Each db As String In {BrauG3, Archiv & "Konfiguration/Demo_Werk_BrauG3.db", Archiv & "Konfiguration/Kunde_Bern_BrauG3.db"}
            Assert.Equal("5|C1.01", Sql(db, "SELECT ParVal FROM T_Par WHERE ParNb = 97") & "|" & Sql(db, "SELECT Version FROM T_Database"))
        Next
        Assert.Equal("C1.01 C1.00 C1.00", Sql(Konfigurator, "SELECT Version FROM T_Archiv_Konfiguration WHERE Name = 'Kunde'"))
        anmeldung.Dispose()
    End Sub

End Class
