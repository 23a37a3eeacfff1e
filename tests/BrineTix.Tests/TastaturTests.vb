' The keyboards (Tastatur): ten-key and direct keys, their texts and key parameters,
' driven through the screen as Hauptform opens it behind the login, on the seeded data folder.
Imports BrineTix

Public Class TastaturTests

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
    Public Sub Tastatur_Zehner_Prozent_ausser_Bereich_meldet_einmal()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim t As Tastatur = Oeffne(Of Tastatur)(hf, hf.Button_Konfiguration, hf.MenuButton3)
        t.TabControl.SelectedTab = t.Tab_ZehnerTastatur

        ' Zucker 100150 on key 1: after the box Mono activates the form again, and the grid's Leave
        ' ends the edit once more. The message comes once and 100 stays stored.
        Dim meldungen As List(Of String) = MitDialogen(
            Sub()
                Bearbeite(t.DataGrid_Zehner, 0, "Z_Sugar", "100150")
                Ausloesen(t.DataGrid_Zehner, "OnLeave", EventArgs.Empty)
            End Sub)
        Assert.Single(meldungen)
        Assert.Equal("100", Sql(BrauG3, "SELECT Sugar FROM T_Tastaturen WHERE ""Key"" = 1"))
    End Sub

End Class
