' The start behind the login, the language switch, the path window and the start-up updates, as the program joins them.
Imports BrineTix

Public Class StartTests

    <Fact>
    Public Sub Start_hinter_der_Anmeldung_zeigt_Hauptform_mit_Infoboard()
        ' StarteHinterLogin clears the remembered menus, tabs and marked rows, lays the data
        ' folder down anew, stores an Administrator login and opens the login form. It then hands
        ' back the main form that the login opened.
        Dim hf As Hauptform = StarteHinterLogin()
        Assert.True(hf.Visible)
        Dim db As String = Datenordner & "Datenbanken/BrauG3.db"
        ' The status labels must match row Key 1 of T_Database as sqlite3 prints it. Standort is
        ' cast to TEXT so that its printed form can be compared with the label's text.
        Assert.Equal(Sql(db, "SELECT Name FROM T_Database WHERE ""Key"" = 1"), hf.StatusLabel_Konf.Text)
        Assert.Equal(Sql(db, "SELECT CAST(Standort AS TEXT) FROM T_Database WHERE ""Key"" = 1"), hf.StatusLabel_Standort.Text)
        Assert.Equal(Sql(db, "SELECT Datum FROM T_Database WHERE ""Key"" = 1"), hf.StatusLabel_Date.Text)
        ' Only the version label's presence is checked, not its value.
        Assert.NotEqual("", hf.StatusLabel_Version.Text)
        Assert.Equal("Valrivan Konfigurator C1.00", hf.Text)
        hf.Dispose()
    End Sub

    <Fact>
    Public Sub Sprachwechsel_aendert_Beschriftungen_und_gespeicherte_Sprache()
        Dim hf As Hauptform = StarteHinterLogin()
        Dim konf As String = Datenordner & "Datenbanken/Konfigurator.db"
        ' English sets the text column Text_3 and stores Language 2. French sets Text_2 and stores
        ' 1.
        hf.Button_English.PerformClick()
        Assert.Equal("Text_3", Globals.gLangString)
        Assert.Equal(Sql(konf, "SELECT Text_3 FROM T_KonfTexte WHERE TextNb = ?1", Defines.cTEXT_KONFIGURATION), hf.Button_Konfiguration.Text)
        Assert.Equal("2", Sql(konf, "SELECT Language FROM T_Konfigurator_Property"))
        hf.Button_French.PerformClick()
        Assert.Equal(Sql(konf, "SELECT Text_2 FROM T_KonfTexte WHERE TextNb = ?1", Defines.cTEXT_KONFIGURATION), hf.Button_Konfiguration.Text)
        Assert.Equal("1", Sql(konf, "SELECT Language FROM T_Konfigurator_Property"))
        hf.Dispose()
    End Sub

    <Fact>
    Public Sub Start_uebernimmt_Sprache_und_Anmeldung_aus_Konfigurator_alt_und_loescht_sie()
        ' The copy is taken from a freshly laid-down Konfigurator.db, so only the language and
        ' login written below differ from the seed.
        FrischeDaten()
        Dim alt As String = Datenordner & "Datenbanken/Konfigurator_alt.db"
        File.Copy(Datenordner & "Datenbanken/Konfigurator.db", alt)
        Sql(alt, "UPDATE T_Konfigurator_Property SET Language = 1, Login = ?1", CInt(Defines.eLogin.Kunde))
        ' Disposing the default instance and reading it again builds a new login form. That
        ' construction alone must carry out the takeover from Konfigurator_alt.db.
        BrineTix.My.MyProject.Forms.Popup_Login.Dispose()
        Dim anmeldung As Popup_Login = BrineTix.My.MyProject.Forms.Popup_Login
        Assert.False(File.Exists(alt))
        Assert.Equal("Text_2", Globals.gLangString)
        ' sqlite3 joins the two columns with "|", so Language 1 and the Kunde login read as "1|"
        ' followed by its number.
        Assert.Equal("1|" & CInt(Defines.eLogin.Kunde), Sql(Datenordner & "Datenbanken/Konfigurator.db", "SELECT Language, Login FROM T_Konfigurator_Property"))
        anmeldung.Dispose()
    End Sub


    <Fact>
    Public Sub Menu_Pfade_zeigt_Programm_und_Datenpfad()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim gezeigt As String() = Nothing
        MitDialogen(Sub() hf.MenuItem_Pfade.PerformClick(),
                 Sub(f)
                     ' The paths window's texts are captured inside the dialog handler, before the
                     ' window is closed.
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
        ' The update row names version 1.01 and targets BrauG3.db.
        Sql(Konfigurator, "INSERT INTO T_Update (""Key"", Version, Nr, ""Database"", Command) VALUES (1, '1.01', 1, 'BrauG3.db', 'UPDATE T_Par SET ParVal = 5 WHERE ParNb = 97')")
        ' The main form is dropped and a new login form is built, so the start-up runs again on
        ' data whose stored version is behind the program's C1.01.
        BrineTix.My.MyProject.Forms.Hauptform.Dispose()
        Dim anmeldung As New Popup_Login()
        For Each db As String In {BrauG3, Archiv & "Konfiguration/Demo_Werk_BrauG3.db", Archiv & "Konfiguration/Kunde_Bern_BrauG3.db"}
            ' The live BrauG3.db and both archived copies must each carry the script's value 5 and
            ' the new version.
            Assert.Equal("5|C1.01", Sql(db, "SELECT ParVal FROM T_Par WHERE ParNb = 97") & "|" & Sql(db, "SELECT Version FROM T_Database"))
        Next
        Assert.Equal("C1.01 C1.00 C1.00", Sql(Konfigurator, "SELECT Version FROM T_Archiv_Konfiguration WHERE Name = 'Kunde'"))
        anmeldung.Dispose()
    End Sub

End Class
