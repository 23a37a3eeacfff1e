' The start behind the login and the language switch, as the program joins them (issue 7).
Imports BrineTix

Public Class StartTests

    <Fact>
    Public Sub Start_hinter_der_Anmeldung_zeigt_Hauptform_mit_Infoboard()
        Dim hf As Hauptform = StarteHinterLogin()
        Assert.True(hf.Visible)
        Dim db As String = Datenordner & "Datenbanken/BrauG3.db"
        Assert.Equal(Sql(db, "SELECT Name FROM T_Database WHERE ""Key"" = 1"), hf.StatusLabel_Konf.Text)
        Assert.Equal(Sql(db, "SELECT CAST(Standort AS TEXT) FROM T_Database WHERE ""Key"" = 1"), hf.StatusLabel_Standort.Text)
        Assert.Equal(Sql(db, "SELECT Datum FROM T_Database WHERE ""Key"" = 1"), hf.StatusLabel_Date.Text)
        Assert.NotEqual("", hf.StatusLabel_Version.Text)
        hf.Dispose()
    End Sub

    <Fact>
    Public Sub Sprachwechsel_aendert_Beschriftungen_und_gespeicherte_Sprache()
        Dim hf As Hauptform = StarteHinterLogin()
        Dim konf As String = Datenordner & "Datenbanken/Konfigurator.db"
        hf.Button_English.PerformClick()
        Assert.Equal("Text_3", Globals.gLangString)
        Assert.Equal(Sql(konf, "SELECT Text_3 FROM T_KonfTexte WHERE TextNb = " & Defines.cTEXT_KONFIGURATION), hf.Button_Konfiguration.Text)
        Assert.Equal("2", Sql(konf, "SELECT Language FROM T_Konfigurator_Property"))
        hf.Button_French.PerformClick()
        Assert.Equal(Sql(konf, "SELECT Text_2 FROM T_KonfTexte WHERE TextNb = " & Defines.cTEXT_KONFIGURATION), hf.Button_Konfiguration.Text)
        Assert.Equal("1", Sql(konf, "SELECT Language FROM T_Konfigurator_Property"))
        hf.Dispose()
    End Sub

    <Fact>
    Public Sub Start_uebernimmt_Sprache_und_Anmeldung_aus_Konfigurator_alt_und_loescht_sie()
        FrischeDaten()
        Dim alt As String = Datenordner & "Datenbanken/Konfigurator_alt.db"
        File.Copy(Datenordner & "Datenbanken/Konfigurator.db", alt)
        Sql(alt, "UPDATE T_Konfigurator_Property SET Language = 1, Login = " & CInt(Defines.eLogin.Kunde))
        BrineTix.My.MyProject.Forms.Popup_Login.Dispose()
        Dim anmeldung As Popup_Login = BrineTix.My.MyProject.Forms.Popup_Login
        Assert.False(File.Exists(alt))
        Assert.Equal("Text_2", Globals.gLangString)
        Assert.Equal("1|" & CInt(Defines.eLogin.Kunde), Sql(Datenordner & "Datenbanken/Konfigurator.db", "SELECT Language, Login FROM T_Konfigurator_Property"))
        anmeldung.Dispose()
    End Sub

End Class
