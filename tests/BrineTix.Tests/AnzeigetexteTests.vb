' The display texts (Anzeigetexte) and their update from the text archive,
' driven through the screen as Hauptform opens it behind the login, on the seeded data folder.
Imports BrineTix

Public Class AnzeigetexteTests

    <Fact>
    Public Sub Anzeigetexte_bearbeiten_und_markierten_oder_alle_Texte_aus_dem_Archiv_holen()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim a As Anzeigetexte = Oeffne(Of Anzeigetexte)(hf, hf.Button_Konfiguration, hf.MenuButton7)
        Dim textG3 As String = Datenbanken & "TextG3.db"

        Bearbeite(a.DataGrid_Texte, 3, "TX_Text_1", "Bitte warten")
        Bearbeite(a.DataGrid_Texte, 5, "TX_Text_2", "Attendez")
        Assert.Equal("3|Bitte warten|Texte 3 5|Text 5|Attendez", Sql(textG3, "SELECT TextNb, CAST(Text_1 AS TEXT), CAST(Text_2 AS TEXT) FROM T_Text WHERE TextNb IN (3, 5)").Replace(vbLf, " "))

        ' the marked text 5 comes back from the archive, its missing Swedish text too, text 3 stays
        Sql(TestDaten.Archiv & "Texte/Texte_Archiv.db", "UPDATE T_Text SET Text_6 = NULL WHERE TextNb = 5")
        a.DataGrid_Texte.CurrentCell = a.DataGrid_Texte.Rows(5).Cells("TX_TextNb")
        a.RadioButton_MarkierteTexte.Checked = True
        Assert.Equal({KonfText(30)}, MitDialogen(Sub() a.Button_Update.PerformClick()))
        Assert.Equal("Texte 5", Sql(textG3, "SELECT CAST(Text_2 AS TEXT) FROM T_Text WHERE TextNb = 5"))
        Assert.Equal("1", Sql(textG3, "SELECT Text_6 IS NULL FROM T_Text WHERE TextNb = 5"))
        Assert.Equal("Bitte warten", Sql(textG3, "SELECT CAST(Text_1 AS TEXT) FROM T_Text WHERE TextNb = 3"))

        ' all texts: TextG3.db is the archive again, the old one is kept as backup
        a.RadioButton_AlleTexte.Checked = True
        Assert.Equal({KonfText(30)}, MitDialogen(Sub() a.Button_Update.PerformClick()))
        Assert.Equal("Text 3", Sql(textG3, "SELECT CAST(Text_1 AS TEXT) FROM T_Text WHERE TextNb = 3"))
        Assert.Equal("Bitte warten", Sql(TestDaten.Datenordner & "FTP/Konf_Backup/TextG3_Backup.db", "SELECT CAST(Text_1 AS TEXT) FROM T_Text WHERE TextNb = 3"))
        Assert.Equal("Text 3", a.DataGrid_Texte.Rows(3).Cells("TX_Text_1").Value)
    End Sub

End Class
