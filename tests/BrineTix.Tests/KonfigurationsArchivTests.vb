' The configuration archive (Konfigurations_Archiv),
' driven through the screen as Hauptform opens it behind the login, on the seeded data folder.
Imports BrineTix

''' <summary>
''' Each test starts the program behind the login and opens the archive screen through the Archive
''' group's first menu button. The seeded archive holds entry 1, Demo/Werk, and entry 2, Kunde/Bern,
''' which is grid row 1.
''' </summary>
Public Class KonfigurationsArchivTests

    <Fact>
    Public Sub Konfigurations_Archiv_aktuelle_Konfiguration_speichern()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim k As Konfigurations_Archiv = Oeffne(Of Konfigurations_Archiv)(hf, hf.Button_Archive, hf.MenuButton1)
        Dim konf As String = Archiv & "Konfiguration/"
        k.TextBox_Name.Text = "Neu" : k.TextBox_Standort.Text = "Basel" : k.TextBox_Beschreibung.Text = "Probe"
        ' An empty list means the save opened no window at all: a new name and place are saved
        ' without a question.
        Assert.Empty(MitDialogen(Sub() k.Button_Speichern.PerformClick()))
        ' The new entry takes Key 3, the next after the two seeded entries, and Typ 1.
        Assert.Equal("3|Neu|Probe|Basel|1", Sql(Konfigurator, "SELECT ""Key"", Name, Beschreibung, Standort, Typ FROM T_Archiv_Konfiguration WHERE ""Key"" = 3"))
        ' The archive files are named Name_Standort_ followed by the database, so Neu/Basel gives
        ' Neu_Basel_BrauG3.db.
        Assert.Equal("Neu|Basel|Probe", Sql(konf & "Neu_Basel_BrauG3.db", "SELECT Name, CAST(Standort AS TEXT), Beschreibung FROM T_Database"))
        Assert.True(File.Exists(konf & "Neu_Basel_ProdG3.db") And File.Exists(konf & "Neu_Basel_TextG3.db"))
    End Sub

    <Fact>
    Public Sub Konfigurations_Archiv_Eintrag_nach_Rueckfrage_ueberschreiben()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim k As Konfigurations_Archiv = Oeffne(Of Konfigurations_Archiv)(hf, hf.Button_Archive, hf.MenuButton1)
        ' the customer entry's name and place: question 154, then overwritten
        k.TextBox_Name.Text = "Kunde" : k.TextBox_Standort.Text = "Bern" : k.TextBox_Beschreibung.Text = "Probe 2"
        ' Kunde/Bern matches entry 2, so question 154 appears. With no answers given, MitDialogen
        ' answers OK, which overwrites the entry and keeps its key, 2.
        Assert.Equal({KonfText(154)}, MitDialogen(Sub() k.Button_Speichern.PerformClick()))
        Assert.Equal("2|Kunde|Probe 2|Bern", Sql(Konfigurator, "SELECT ""Key"", Name, Beschreibung, Standort FROM T_Archiv_Konfiguration WHERE Name = 'Kunde'"))
        ' The new description also reaches the entry's archived BrauG3 file, not just the
        ' Konfigurator table.
        Assert.Equal("Probe 2", Sql(Archiv & "Konfiguration/Kunde_Bern_BrauG3.db", "SELECT Beschreibung FROM T_Database"))
    End Sub

    <Fact>
    Public Sub Konfigurations_Archiv_ohne_Namen_wird_nicht_gespeichert()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim k As Konfigurations_Archiv = Oeffne(Of Konfigurations_Archiv)(hf, hf.Button_Archive, hf.MenuButton1)
        k.TextBox_Name.Text = "" : k.TextBox_Standort.Text = "Basel"
        ' An empty name is refused with message 159, and the entry count stays at the seeded 2.
        Assert.Equal({KonfText(159)}, MitDialogen(Sub() k.Button_Speichern.PerformClick()))
        Assert.Equal("2", Sql(Konfigurator, "SELECT COUNT(*) FROM T_Archiv_Konfiguration"))
        ' a place that no file name can hold: message 120, no entry
        k.TextBox_Name.Text = "Neu" : k.TextBox_Standort.Text = "Basel/Ost"
        ' A "/" cannot be part of a file name, so the place is refused with message 120 before any
        ' entry is written.
        Assert.Equal({KonfText(120)}, MitDialogen(Sub() k.Button_Speichern.PerformClick()))
        Assert.Equal("2", Sql(Konfigurator, "SELECT COUNT(*) FROM T_Archiv_Konfiguration"))
    End Sub

    <Fact>
    Public Sub Konfigurations_Archiv_Eintrag_umbenennen_beschreiben_und_Typ_aendern()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim k As Konfigurations_Archiv = Oeffne(Of Konfigurations_Archiv)(hf, hf.Button_Archive, hf.MenuButton1)
        Dim g As DataGridView = k.DataGrid_Archiv
        Dim konf As String = Archiv & "Konfiguration/"
        ' the customer entry (row 2) in the grid
        Bearbeite(g, 1, "AL_Name", "Kunde2")
        Bearbeite(g, 1, "AL_Beschreibung", "Umbenannt")
        ' Picking "Basis" in the type cell is stored as Typ 0 in both places.
        Bearbeite(g, 1, "AL_Typ", "Basis")
        Assert.Equal("Kunde2|Umbenannt|0", Sql(Konfigurator, "SELECT Name, Beschreibung, Typ FROM T_Archiv_Konfiguration WHERE ""Key"" = 2"))
        Assert.Equal("Kunde2|Umbenannt|0", Sql(konf & "Kunde2_Bern_BrauG3.db", "SELECT Name, Beschreibung, Typ FROM T_Database"))
        Assert.False(File.Exists(konf & "Kunde_Bern_BrauG3.db"))

        ' renamed to the other entry's name and place: Cancel puts the cells back, OK overwrites that entry
        Bearbeite(g, 1, "AL_Name", "Demo")
        ' The name alone, Demo with place Bern, matched nothing. The place Werk now makes the row
        ' equal to entry 1, so question 154 comes prefixed with "Demo: ". Cancel returns the place
        ' cell to Bern.
        Assert.Equal({"Demo: " & KonfText(154)}, MitDialogen(Sub() Bearbeite(g, 1, "AL_Standort", "Werk"), Antwort(DialogResult.Cancel)))
        Assert.Equal("Bern", g.Rows(1).Cells("AL_Standort").Value)
        ' The same edit answered with OK overwrites entry 1 with the renamed row.
        Assert.Equal({"Demo: " & KonfText(154)}, MitDialogen(Sub() Bearbeite(g, 1, "AL_Standort", "Werk")))
        ' Pending messages are processed before the grid's rows are read.
        Application.DoEvents()
        ' A single row remains. It keeps Key 1 and carries the description from the entry that was
        ' moved onto it.
        Assert.Equal({"1|Demo|Werk|Umbenannt"}, g.Rows.Cast(Of DataGridViewRow)().Select(Function(r) String.Join("|", r.Cells("AL_Key").Value, r.Cells("AL_Name").Value, r.Cells("AL_Standort").Value, r.Cells("AL_Beschreibung").Value)).ToArray())
        Assert.Equal("1|Demo|Werk|Umbenannt", Sql(Konfigurator, "SELECT ""Key"", Name, Standort, Beschreibung FROM T_Archiv_Konfiguration"))
    End Sub

    <Fact>
    Public Sub Konfigurations_Archiv_gesperrter_Eintrag_wird_nicht_geloescht()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim k As Konfigurations_Archiv = Oeffne(Of Konfigurations_Archiv)(hf, hf.Button_Archive, hf.MenuButton1)
        Dim g As DataGridView = k.DataGrid_Archiv
        Dim konf As String = Archiv & "Konfiguration/"
        ' lock the first entry: deleting it is refused with message 173; unlock it again
        Dim sperre As New DataGridViewCellEventArgs(g.Columns("AL_LockPic").Index, 0)
        ' The current cell is put on row 0, as a user's click would put it.
        g.CurrentCell = g.Rows(0).Cells("AL_Name")
        Ausloesen(g, "OnCellClick", sperre)
        ' The lock is written to both the Konfigurator table and entry 1's BrauG3 file.
        Assert.Equal("1|1", Sql(Konfigurator, "SELECT Locked FROM T_Archiv_Konfiguration WHERE ""Key"" = 1") & "|" & Sql(konf & "Demo_Werk_BrauG3.db", "SELECT Locked FROM T_Database"))
        ' A locked entry is refused with message 173, and its files stay.
        Assert.Equal({KonfText(173)}, MitDialogen(Sub() k.Button_Loeschen.PerformClick()))
        Assert.True(File.Exists(konf & "Demo_Werk_BrauG3.db"))
        ' A second click on the lock cell sets Locked back to 0.
        Ausloesen(g, "OnCellClick", sperre)
        Assert.Equal("0", Sql(Konfigurator, "SELECT Locked FROM T_Archiv_Konfiguration WHERE ""Key"" = 1"))
    End Sub

    <Fact>
    Public Sub Konfigurations_Archiv_Eintrag_loeschen_sichert_seine_Dateien()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim k As Konfigurations_Archiv = Oeffne(Of Konfigurations_Archiv)(hf, hf.Button_Archive, hf.MenuButton1)
        ' the customer entry's files go to the backups
        k.DataGrid_Archiv.CurrentCell = k.DataGrid_Archiv.Rows(1).Cells("AL_Name")
        ' Without MitDialogen, this click must open no modal window; any message box would block
        ' PerformClick.
        k.Button_Loeschen.PerformClick()
        Assert.Equal("1", Sql(Konfigurator, "SELECT COUNT(*) FROM T_Archiv_Konfiguration"))
        Assert.False(File.Exists(Archiv & "Konfiguration/Kunde_Bern_BrauG3.db"))
        ' The deleted entry's BrauG3 file turns up as Backups/BrauG3_Backup.db.
        Assert.Equal("Kunde", Sql(Archiv & "Backups/BrauG3_Backup.db", "SELECT Name FROM T_Database"))
    End Sub

    <Fact>
    Public Sub Konfigurations_Archiv_Vorschau()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim k As Konfigurations_Archiv = Oeffne(Of Konfigurations_Archiv)(hf, hf.Button_Archive, hf.MenuButton1)
        k.DataGrid_Archiv.CurrentCell = k.DataGrid_Archiv.Rows(1).Cells("AL_Name")
        Dim titel As String = Nothing
        ' The only answer records the preview window's title and closes it.
        MitDialogen(Sub() k.Button_Vorschau.PerformClick(), Sub(f)
                                                               titel = f.Text
                                                               f.Close()
                                                           End Sub)
        ' The title joins name, place, type text, date and time with " / ".
        Assert.Equal("Kunde / Bern / Kundenkonfiguration / 01.01.24 / 12:00:00", titel)
    End Sub

    <Fact>
    Public Sub Konfigurations_Archiv_archivierte_Konfiguration_als_aktuelle_laden()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim k As Konfigurations_Archiv = Oeffne(Of Konfigurations_Archiv)(hf, hf.Button_Archive, hf.MenuButton1)
        Dim g As DataGridView = k.DataGrid_Archiv

        ' the question answered with Cancel changes nothing, with OK the customer entry is loaded
        g.CurrentCell = g.Rows(1).Cells("AL_Name")
        ' Answered with Cancel, question 218 leaves the current BrauG3 database as Demo/Werk.
        Assert.Equal({KonfText(218)}, MitDialogen(Sub() k.Button_Laden.PerformClick(), Antwort(DialogResult.Cancel)))
        Assert.Equal("Demo|Werk", Sql(BrauG3, "SELECT Name, CAST(Standort AS TEXT) FROM T_Database"))
        ' Answered with OK, the load is followed by message 136. The current configuration becomes
        ' Kunde/Bern, the previous one goes to the backup file, and the status label shows the new
        ' name.
        Assert.Equal({KonfText(218), KonfText(136)}, MitDialogen(Sub() k.Button_Laden.PerformClick()))
        Assert.Equal("Kunde|Bern", Sql(BrauG3, "SELECT Name, CAST(Standort AS TEXT) FROM T_Database"))
        Assert.Equal("Demo|Werk", Sql(Archiv & "Backups/BrauG3_Backup.db", "SELECT Name, CAST(Standort AS TEXT) FROM T_Database"))
        Assert.Equal("Kunde", hf.StatusLabel_Konf.Text)
    End Sub

    <Fact>
    Public Sub Konfigurations_Archiv_eines_neueren_Programms_wird_nicht_geladen()
        ' an archive written by a newer program is refused with messages 265/266
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        ' The first part of the version is set above the program's, before the screen opens, so
        ' its grid is loaded with it.
        Sql(Konfigurator, "UPDATE T_Archiv_Konfiguration SET Version = 'C9.99 C1.00 C1.00' WHERE ""Key"" = 2")
        Dim k As Konfigurations_Archiv = Oeffne(Of Konfigurations_Archiv)(hf, hf.Button_Archive, hf.MenuButton1)
        k.DataGrid_Archiv.CurrentCell = k.DataGrid_Archiv.Rows(1).Cells("AL_Name")
        ' Messages 265 and 266 come in one box, joined by CrLf, with 266 formatted with the
        ' archive's version "C9.99".
        Assert.Equal({KonfText(265) & vbCrLf & String.Format(KonfText(266), "C9.99")}, MitDialogen(Sub() k.Button_Laden.PerformClick()))
        ' The refused load leaves the current configuration as Demo.
        Assert.Equal("Demo", Sql(BrauG3, "SELECT Name FROM T_Database"))
    End Sub

    <Fact>
    Public Sub Konfigurations_Archiv_Kundenkonfigurationen_mit_Produkt_und_Textarchiv_aktualisieren()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        ' Both archives are changed before the update: text 7 gets a new value and product 4 is
        ' removed.
        Sql(Archiv & "Texte/Texte_Archiv.db", "UPDATE T_Text SET Text_1 = CAST('Neu im Archiv' AS BLOB) WHERE TextNb = 7")
        Sql(Archiv & "Produkte/Produkte_Archiv.db", "DELETE FROM T_Product WHERE ProdNb = 4")
        Dim k As Konfigurations_Archiv = Oeffne(Of Konfigurations_Archiv)(hf, hf.Button_Archive, hf.MenuButton1)

        ' type Kunde: products and texts from the archives; the keys of the removed product 4 are emptied
        k.ComboBox_Typ.SelectedIndex = 1
        k.CheckBox_Rezepturen.Checked = True
        k.CheckBox_Texte.Checked = True
        ' Message 30 ends the update.
        Assert.Equal({KonfText(30)}, MitDialogen(Sub() k.Button_Update.PerformClick()))
        Dim kunde As String = Archiv & "Konfiguration/Kunde_Bern_"
        Assert.Equal("Neu im Archiv", Sql(kunde & "TextG3.db", "SELECT CAST(Text_1 AS TEXT) FROM T_Text WHERE TextNb = 7"))
        ' The customer configuration takes the archive's products, so 3 remain of the seeded 4.
        Assert.Equal("3", Sql(kunde & "ProdG3.db", "SELECT COUNT(*) FROM T_Product"))
        ' Keys 4 and 94 held product 4 and are now emptied: ProdNb 0 and no text. Sql joins the
        ' two rows with vbLf, so the result reads "0| 0|".
        Assert.Equal("0| 0|", Sql(kunde & "BrauG3.db", "SELECT ProdNb, CAST(Text_1 AS TEXT) FROM T_Tastaturen WHERE ""Key"" IN (4, 94)").Replace(vbLf, " "))
        ' The update stamps today's date as dd.MM.yy on both the archived file and the archive
        ' table.
        Assert.Equal(DateTime.Now.ToString("dd.MM.yy"), Sql(kunde & "BrauG3.db", "SELECT Datum FROM T_Database"))
        Assert.Equal(DateTime.Now.ToString("dd.MM.yy"), Sql(Konfigurator, "SELECT Datum FROM T_Archiv_Konfiguration WHERE Name = 'Kunde'"))
        ' the basic configuration is left as it was
        Assert.Equal("Text 7|4", Sql(Archiv & "Konfiguration/Demo_Werk_TextG3.db", "SELECT CAST(Text_1 AS TEXT) FROM T_Text WHERE TextNb = 7") & "|" & Sql(Archiv & "Konfiguration/Demo_Werk_ProdG3.db", "SELECT COUNT(*) FROM T_Product"))
    End Sub

End Class
