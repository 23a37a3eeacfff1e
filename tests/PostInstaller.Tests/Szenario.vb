''' <summary>
''' What installutil finds on a machine with an earlier install: the install folder (where
''' PostInstaller.dll sits) with its Update tree, the data folder \Valrivan\Konfigurator\ of the
''' earlier install, an old per-user data folder under HOME, and the Windows Installer component
''' records in Mono's registry. Database files carry a marker (T_Info.Version "alt" or "Update") so a
''' test can tell the earlier copy from the update copy.
''' </summary>
Friend Module Szenario

    Friend Const cKEY_USERDATA As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\Installer\UserData"
    Friend Const cPRODUKT As String = "5A3F0C2B9E8D47A1B6C4D2E0F1A2B3C4"
    Friend Const cPFAD_INSTALLIERT As String = "C:\Program Files (x86)\Valrivan\Konfigurator\"
    Friend Const cALT As String = "alt"
    Friend Const cUPDATE As String = "Update"

    ''' <summary>The install folder: the installer takes it from PostInstaller.dll's location.</summary>
    Friend Function InstallOrdner() As String
        Return Path.GetDirectoryName(GetType(Global.PostInstaller.Installer).Assembly.Location)
    End Function

    Friend Function UpdateOrdner() As String
        Return Path.Combine(InstallOrdner(), "Update")
    End Function

    ''' <summary>The data folder, from the installer's own expression; /Valrivan/Konfigurator under MONO_IOMAP=all.</summary>
    Friend Function DatenOrdner() As String
        Return Path.GetFullPath(Environment.GetFolderPath(Environment.SpecialFolder.CommonDocuments) & Global.PostInstaller.Installer.cPATH_DATA_ROOT).TrimEnd("/"c)
    End Function

    ''' <summary>The old per-user data folder that Install moves into the data folder.</summary>
    Friend Function BenutzerOrdner() As String
        Return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "Valrivan", "Konfigurator")
    End Function

    ''' <summary>
    ''' Refuses to go on unless the process runs isolated: Install copies and deletes the parent of
    ''' HOME without MONO_IOMAP=all, moves and deletes HOME/Valrivan/Konfigurator, writes the machine's
    ''' Mono registry without MONO_REGISTRY_PATH, and the data folder /Valrivan/Konfigurator is shared
    ''' with BrineTix on this machine. Mono reads HOME once at start-up, so HOME cannot be changed from
    ''' inside the test: all of it must be set before the process starts (run-tests.sh does that).
    ''' </summary>
    Friend Sub SicherStellen()
        Dim Fehler As New List(Of String)
        If Environment.GetEnvironmentVariable("MONO_IOMAP") <> "all" Then
            Fehler.Add("MONO_IOMAP=all is not set (without it Install copies and deletes the parent of HOME).")
        End If
        Dim Registrierung As String = Environment.GetEnvironmentVariable("MONO_REGISTRY_PATH")
        If String.IsNullOrEmpty(Registrierung) OrElse Path.GetFullPath(Registrierung).TrimEnd("/"c) = "/etc/mono/registry" Then
            Fehler.Add("MONO_REGISTRY_PATH is not set to a scratch folder (the test writes HKLM component records).")
        End If
        Dim Heim As String = Environment.GetFolderPath(Environment.SpecialFolder.Personal).TrimEnd("/"c)
        If Heim = "" OrElse Heimordner().Contains(Heim) Then
            Fehler.Add("HOME (" & Heim & ") is not a scratch folder; Mono reads HOME once at start-up, so set it before the test process starts.")
        End If
        If Not File.ReadAllLines("/proc/self/mountinfo").Any(Function(z) z.Split(" "c)(4) = "/Valrivan") Then
            Fehler.Add("/Valrivan is not a private mount (the data folder /Valrivan/Konfigurator is shared with BrineTix here).")
        End If
        If Fehler.Count > 0 Then
            Throw New InvalidOperationException("Refusing to run the PostInstaller: " & String.Join(" ", Fehler) &
                " Run the tests with tests/PostInstaller.Tests/run-tests.sh.")
        End If
    End Sub

    Private Function Heimordner() As HashSet(Of String)
        Dim Ordner As New HashSet(Of String)
        For Each Zeile As String In File.ReadAllLines("/etc/passwd")
            Dim Felder() As String = Zeile.Split(":"c)
            If Felder.Length > 5 Then Ordner.Add(Felder(5).TrimEnd("/"c))
        Next
        Return Ordner
    End Function

    ''' <summary>Removes everything the scenario and the installer leave behind.</summary>
    Friend Sub Aufraeumen()
        For Each Ordner As String In {UpdateOrdner(), DatenOrdner(), BenutzerOrdner()}
            If Directory.Exists(Ordner) Then Directory.Delete(Ordner, True)
        Next
        Microsoft.Win32.Registry.LocalMachine.DeleteSubKeyTree(cKEY_USERDATA, False)
    End Sub

    Friend Sub Anlegen()
        Aufraeumen()

        ' Install folder: the Update tree next to PostInstaller.dll
        Dim U As String = UpdateOrdner()
        For Each Name As String In {"Konfigurator", "BrauG3", "ProdG3", "TextG3"}
            Datenbank(Path.Combine(U, "Datenbanken", Name & ".db"), cUPDATE)
        Next
        Datenbank(Path.Combine(U, "Produkte", "Produkte_Archiv.db"), cUPDATE)
        Datenbank(Path.Combine(U, "Texte", "Texte_Archiv.db"), cUPDATE)
        Konfiguration(Path.Combine(U, "Konfigurationen"), "Basis1", Global.PostInstaller.Installer.eKonfTyp.Basis, cUPDATE)
        Konfiguration(Path.Combine(U, "Konfigurationen"), "Kunde1", Global.PostInstaller.Installer.eKonfTyp.Kunde, cUPDATE)
        Datei(Path.Combine(U, "Dokumentation", "Funktionen", "Anleitung.pdf"), cUPDATE)
        Datei(Path.Combine(U, "Dokumentation", "Bilder", "Hilfe1.png"), cUPDATE)
        Datei(Path.Combine(U, "Dokumentation", "Bilder", "Hilfe2.png"), cUPDATE)
        Dim T As String = Path.Combine(U, "Touchscreen", "Bilder")
        Datei(Path.Combine(T, "Menu", "Menu1.png"), cUPDATE)
        Datei(Path.Combine(T, "Direktwahlen", "Dw1.jpg"), cUPDATE)
        Datei(Path.Combine(T, "Layout", "Standard", "Layout1.png"), cUPDATE)
        Datei(Path.Combine(T, "Layout", "Variant1", "Layout1v.png"), cUPDATE)
        Datei(Path.Combine(T, "Produkte", "Produkt1.jpg"), cUPDATE)
        Datei(Path.Combine(T, "Logo", "Logo1.png"), cUPDATE)
        Datei(Path.Combine(T, "Logo", "Logo2.png"), cUPDATE)
        Datei(Path.Combine(T, "Hintergrund", "Hintergrund1.png"), cUPDATE)
        Datei(Path.Combine(T, "Hintergrund", "Hintergrund2.png"), cUPDATE)

        ' Data folder of the earlier install; every folder the installer copies into exists
        Dim D As String = DatenOrdner()
        For Each Name As String In {"Konfigurator", "BrauG3", "ProdG3", "TextG3"}
            Datenbank(Path.Combine(D, "Datenbanken", Name & ".db"), cALT)
        Next
        Datenbank(Path.Combine(D, "Archive", "Produkte", "Produkte_Archiv.db"), cALT)
        Datenbank(Path.Combine(D, "Archive", "Produkte", "Produkte_Alt.db"), cALT)
        Datenbank(Path.Combine(D, "Archive", "Texte", "Texte_Archiv.db"), cALT)
        Dim K As String = Path.Combine(D, "Archive", "Konfiguration")
        Konfiguration(K, "Basis1", Global.PostInstaller.Installer.eKonfTyp.Basis, cALT)
        Konfiguration(K, "Basis2", Global.PostInstaller.Installer.eKonfTyp.Basis, cALT)
        Konfiguration(K, "Kunde1", Global.PostInstaller.Installer.eKonfTyp.Kunde, cALT)
        Datei(Path.Combine(D, "Dokumentation", "Funktionen", "Anleitung_alt.pdf"), cALT)
        Datei(Path.Combine(D, "Dokumentation", "Bilder", "Hilfe_alt.png"), cALT)
        Dim B As String = Path.Combine(D, "Touchscreen", "Bilder")
        Datei(Path.Combine(B, "Seiten", "Seite1.png"), cALT)
        Datei(Path.Combine(B, "Menu", "Standard", "Menu_alt.png"), cALT)
        Datei(Path.Combine(B, "Direktwahlen", "Dw_alt.jpg"), cALT)
        Datei(Path.Combine(B, "Direktwahlen", "Standard", "Dw_std_alt.jpg"), cALT)
        Datei(Path.Combine(B, "Layout", "Layout_alt.png"), cALT)
        Datei(Path.Combine(B, "Layout", "Standard", "Layout_std_alt.png"), cALT)
        Datei(Path.Combine(B, "Layout", "Variant1", "Layout_v1_alt.png"), cALT)
        Datei(Path.Combine(B, "Produkte", "Produkt_alt.jpg"), cALT)
        Datei(Path.Combine(B, "Produkte", "Standard", "Produkt_std_alt.jpg"), cALT)
        Datei(Path.Combine(B, "Logo", "Logo1.png"), "Kunde")
        Datei(Path.Combine(B, "Hintergrund", "Hintergrund1.png"), "Kunde")

        ' The old per-user data folder
        Datei(Path.Combine(BenutzerOrdner(), "FTP", "Konf_Backup", "Sicherung.txt"), "Benutzer")
        Datei(Path.Combine(BenutzerOrdner(), "Touchscreen", "Bilder", "Logo", "Logo1.png"), "Benutzer")

        ' Windows Installer component records; each component's first value holds the installed path
        Komponente("0D1C2B3A4F5E6D7C8B9A0F1E2D3C4B5A", "Update\Konfigurationen\Basis1BrauG3.db")
        Komponente("1D1C2B3A4F5E6D7C8B9A0F1E2D3C4B5A", "Update\Konfigurationen\Basis1ProdG3.db")
        Komponente("2D1C2B3A4F5E6D7C8B9A0F1E2D3C4B5A", "Update\Konfigurationen\Kunde1BrauG3.db")
        Komponente("3D1C2B3A4F5E6D7C8B9A0F1E2D3C4B5A", "Update\Konfigurationen\Basis3BrauG3.db")
        Komponente("4D1C2B3A4F5E6D7C8B9A0F1E2D3C4B5A", "Update\Dokumentation\Bilder\Hilfe1.png")
        Komponente("5D1C2B3A4F5E6D7C8B9A0F1E2D3C4B5A", "PostInstaller.dll")
    End Sub

    Private Sub Komponente(Komponente As String, Pfad As String)
        Using Schluessel As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.CreateSubKey(cKEY_USERDATA & "\S-1-5-18\Components\" & Komponente)
            Schluessel.SetValue(cPRODUKT, cPFAD_INSTALLIERT & Pfad)
        End Using
    End Sub

    Friend Sub Datei(Datei As String, Inhalt As String)
        Directory.CreateDirectory(Path.GetDirectoryName(Datei))
        File.WriteAllText(Datei, Inhalt)
    End Sub

    ''' <summary>A database file whose T_Info row (Key 1) holds the marker.</summary>
    Friend Sub Datenbank(Datei As String, Kennung As String, Optional Typ As Integer = -1, Optional Name As String = Nothing)
        Directory.CreateDirectory(Path.GetDirectoryName(Datei))
        Using Verbindung As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Datei)
            Verbindung.Open()
            Using Befehl As Mono.Data.Sqlite.SqliteCommand = Verbindung.CreateCommand()
                Befehl.CommandText = "CREATE TABLE T_Info(""Key"" INTEGER PRIMARY KEY, Version TEXT)"
                Befehl.ExecuteNonQuery()
                Befehl.CommandText = "INSERT INTO T_Info(""Key"", Version) VALUES (@Key, @Version)"
                Befehl.Parameters.AddWithValue("@Key", 1)
                Befehl.Parameters.AddWithValue("@Version", Kennung)
                Befehl.ExecuteNonQuery()
                If Typ >= 0 Then
                    Befehl.Parameters.Clear()
                    Befehl.CommandText = "CREATE TABLE T_Database(""Key"" INTEGER PRIMARY KEY, Name TEXT, Beschreibung TEXT, Version TEXT, Datum TEXT, Zeit TEXT, InfoFile TEXT, Locked BOOLEAN, Typ INTEGER, Standort BLOB)"
                    Befehl.ExecuteNonQuery()
                    Befehl.CommandText = "INSERT INTO T_Database(""Key"", Name, Typ) VALUES (@Key, @Name, @Typ)"
                    Befehl.Parameters.AddWithValue("@Key", 1)
                    Befehl.Parameters.AddWithValue("@Name", Name)
                    Befehl.Parameters.AddWithValue("@Typ", Typ)
                    Befehl.ExecuteNonQuery()
                End If
            End Using
        End Using
    End Sub

    ''' <summary>The three files of one configuration; its BrauG3 file holds the Typ in T_Database.</summary>
    Friend Sub Konfiguration(Ordner As String, Prefix As String, Typ As Integer, Kennung As String)
        Datenbank(Path.Combine(Ordner, Prefix & "BrauG3.db"), Kennung, Typ, Prefix)
        Datenbank(Path.Combine(Ordner, Prefix & "ProdG3.db"), Kennung)
        Datenbank(Path.Combine(Ordner, Prefix & "TextG3.db"), Kennung)
    End Sub

    ''' <summary>The marker of a database file, or "(missing)".</summary>
    Friend Function Kennung(Datei As String) As String
        If Not File.Exists(Datei) Then Return "(missing)"
        Using Verbindung As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Datei & ";FailIfMissing=True")
            Verbindung.Open()
            Using Befehl As Mono.Data.Sqlite.SqliteCommand = Verbindung.CreateCommand()
                Befehl.CommandText = "SELECT Version FROM T_Info WHERE ""Key"" = @Key"
                Befehl.Parameters.AddWithValue("@Key", 1)
                Return CStr(Befehl.ExecuteScalar())
            End Using
        End Using
    End Function

    ''' <summary>The file names directly in a folder, sorted and space-separated ("(missing)" without the folder).</summary>
    Friend Function Dateien(Ordner As String) As String
        If Not Directory.Exists(Ordner) Then Return "(missing)"
        Return String.Join(" ", Directory.GetFiles(Ordner).Select(Function(f) Path.GetFileName(f)).OrderBy(Function(n) n, StringComparer.Ordinal))
    End Function

End Module
