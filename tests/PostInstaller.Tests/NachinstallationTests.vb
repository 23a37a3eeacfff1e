''' <summary>
''' One test per job of the PostInstaller, called as installutil calls it: New Installer, then
''' Install(New Hashtable) and Commit(the same Hashtable). Both tests share this class, so xunit runs
''' them one after the other on the one data folder.
''' </summary>
Public Class NachinstallationTests
    Implements IDisposable

    Public Sub New()
        Szenario.SicherStellen()
        Szenario.Anlegen()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Szenario.Aufraeumen()
    End Sub

    <Fact>
    Public Sub Installieren_behaelt_Konfigurator_alt_verschiebt_Benutzerordner_ersetzt_Datenbanken_Archive_und_Bilder()
        Dim Nachinstallation As New Global.PostInstaller.Installer()
        Dim Zustand As New Hashtable()

        Nachinstallation.Install(Zustand)

        Dim D As String = DatenOrdner()
        Dim DB As String = Path.Combine(D, "Datenbanken")
        Dim B As String = Path.Combine(D, "Touchscreen", "Bilder")
        ' the old per-user folder is merged into the data folder (existing files win) and removed
        Assert.False(Directory.Exists(BenutzerOrdner()), "per-user folder still there")
        Assert.Equal("Benutzer", File.ReadAllText(Path.Combine(D, "FTP", "Konf_Backup", "Sicherung.txt")))
        ' the earlier Konfigurator.db is kept as Konfigurator_alt.db
        Assert.Equal(cALT, Kennung(Path.Combine(DB, "Konfigurator_alt.db")))
        ' databases and archives come from the update folder
        For Each Name As String In {"Konfigurator", "BrauG3", "ProdG3", "TextG3"}
            Assert.Equal(cUPDATE, Kennung(Path.Combine(DB, Name & ".db")))
        Next
        Assert.Equal("Produkte_Archiv.db", Dateien(Path.Combine(D, "Archive", "Produkte")))
        Assert.Equal(cUPDATE, Kennung(Path.Combine(D, "Archive", "Produkte", "Produkte_Archiv.db")))
        Assert.Equal("Texte_Archiv.db", Dateien(Path.Combine(D, "Archive", "Texte")))
        Assert.Equal(cUPDATE, Kennung(Path.Combine(D, "Archive", "Texte", "Texte_Archiv.db")))
        ' manuals and touchscreen pictures
        Assert.Equal("Anleitung.pdf", Dateien(Path.Combine(D, "Dokumentation", "Funktionen")))
        Assert.False(Directory.Exists(Path.Combine(B, "Seiten")), "Seiten still there")
        Assert.Equal("Menu1.png", Dateien(Path.Combine(B, "Menu", "Standard")))
        Assert.Equal("", Dateien(Path.Combine(B, "Direktwahlen")))
        Assert.Equal("Dw1.jpg", Dateien(Path.Combine(B, "Direktwahlen", "Standard")))
        Assert.Equal("", Dateien(Path.Combine(B, "Layout")))
        Assert.Equal("Layout1.png", Dateien(Path.Combine(B, "Layout", "Standard")))
        Assert.Equal("Layout1v.png", Dateien(Path.Combine(B, "Layout", "Variant1")))
        Assert.Equal("", Dateien(Path.Combine(B, "Produkte")))
        Assert.Equal("Produkt1.jpg", Dateien(Path.Combine(B, "Produkte", "Standard")))
        ' logos and backgrounds: present ones are kept, missing ones copied
        Assert.Equal("Kunde", File.ReadAllText(Path.Combine(B, "Logo", "Logo1.png")))
        Assert.Equal(cUPDATE, File.ReadAllText(Path.Combine(B, "Logo", "Logo2.png")))
        Assert.Equal("Kunde", File.ReadAllText(Path.Combine(B, "Hintergrund", "Hintergrund1.png")))
        Assert.Equal(cUPDATE, File.ReadAllText(Path.Combine(B, "Hintergrund", "Hintergrund2.png")))
        ' configurations and manual pictures are Commit's job
        Assert.Equal("Basis1BrauG3.db Basis1ProdG3.db Basis1TextG3.db Basis2BrauG3.db Basis2ProdG3.db Basis2TextG3.db Kunde1BrauG3.db Kunde1ProdG3.db Kunde1TextG3.db",
                     Dateien(Path.Combine(D, "Archive", "Konfiguration")))
        Assert.Equal(cALT, Kennung(Path.Combine(D, "Archive", "Konfiguration", "Basis1BrauG3.db")))
        Assert.Equal("Hilfe_alt.png", Dateien(Path.Combine(D, "Dokumentation", "Bilder")))
    End Sub

    <Fact>
    Public Sub Abschliessen_ersetzt_archivierte_Basiskonfigurationen_behaelt_Kunde_kopiert_gelistete_Anleitungsbilder()
        Dim Nachinstallation As New Global.PostInstaller.Installer()
        Dim Zustand As New Hashtable()
        Nachinstallation.Install(Zustand)

        Nachinstallation.Commit(Zustand)

        Dim D As String = DatenOrdner()
        Dim K As String = Path.Combine(D, "Archive", "Konfiguration")
        ' Basis1 (Basis, listed, in the update folder) replaced; Basis2 (Basis, not in the update)
        ' removed; Kunde1 (Kunde, listed, in the update folder too) stays; Basis3 (listed, not in
        ' the update folder) not made up
        Assert.Equal("Basis1BrauG3.db Basis1ProdG3.db Basis1TextG3.db Kunde1BrauG3.db Kunde1ProdG3.db Kunde1TextG3.db", Dateien(K))
        For Each Datei As String In {"BrauG3.db", "ProdG3.db", "TextG3.db"}
            Assert.Equal(cUPDATE, Kennung(Path.Combine(K, "Basis1" & Datei)))
            Assert.Equal(cALT, Kennung(Path.Combine(K, "Kunde1" & Datei)))
        Next
        ' manual pictures: the earlier ones removed, the listed one copied, the unlisted one not
        Assert.Equal("Hilfe1.png", Dateien(Path.Combine(D, "Dokumentation", "Bilder")))
        Assert.Equal(cUPDATE, File.ReadAllText(Path.Combine(D, "Dokumentation", "Bilder", "Hilfe1.png")))
    End Sub

End Class
