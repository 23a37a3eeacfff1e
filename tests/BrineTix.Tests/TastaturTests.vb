' The keyboards (Tastatur): ten-key and direct keys, their texts and key parameters,
' driven through the screen as Hauptform opens it behind the login, on the seeded data folder.
Imports BrineTix

Public Class TastaturTests

    <Fact>
    Public Sub Zehnertastatur_belegt_Taste_mit_Produkt_und_Text()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim t As Tastatur = Oeffne(Of Tastatur)(hf, hf.Button_Konfiguration, hf.MenuButton3)
        t.TabControl.SelectedTab = t.Tab_ZehnerTastatur
        ' key 6 (grid row 5) gets a product and, through the popup of its text cell, its own text
        Bearbeite(t.DataGrid_Zehner, 5, "Z_Rezeptur", "Schokolade")
        MitDialogen(Sub() Bearbeite(t.DataGrid_Zehner, 5, "Z_Text", Nothing), Sub(f) TextEingeben(f, "Heisse Schoggi"))
        Assert.Equal("3|Heisse Schoggi|Chocolat", Sql(BrauG3, "SELECT ProdNb, CAST(Text_1 AS TEXT), CAST(Text_2 AS TEXT) FROM T_Tastaturen WHERE ""Key"" = 6"))
    End Sub

    <Fact>
    Public Sub Zehnertastatur_nimmt_Dosierungen_nur_im_Bereich()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim t As Tastatur = Oeffne(Of Tastatur)(hf, hf.Button_Konfiguration, hf.MenuButton3)
        t.TabControl.SelectedTab = t.Tab_ZehnerTastatur
        ' key 1 takes a sugar dose of 80; 250 % milk on key 2 is refused with message 175, once: after
        ' the box Mono activates the form again, and the grid's Leave ends the edit once more
        Bearbeite(t.DataGrid_Zehner, 0, "Z_Sugar", "80")
        Dim meldungen As List(Of String) = MitDialogen(
            Sub()
                Bearbeite(t.DataGrid_Zehner, 1, "Z_Milk", "250")
                Ausloesen(t.DataGrid_Zehner, "OnLeave", EventArgs.Empty)
            End Sub)
        Assert.Equal({String.Format(KonfText(175), "0", "200")}, meldungen)
        Assert.Equal("80", Sql(BrauG3, "SELECT Sugar FROM T_Tastaturen WHERE ""Key"" = 1"))
        Assert.Equal("100", Sql(BrauG3, "SELECT Milk FROM T_Tastaturen WHERE ""Key"" = 2"))
    End Sub

    <Fact>
    Public Sub Tastenparameter_R_Taste_Anzeige_und_Zweitbelegung()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim t As Tastatur = Oeffne(Of Tastatur)(hf, hf.Button_Konfiguration, hf.MenuButton3)
        t.TabControl.SelectedTab = t.Tab_ZehnerTastatur
        t.ComboBox_RTaste.SelectedIndex = 1
        t.ComboBox_Anzeige.SelectedIndex = 1
        t.ComboBox_Zweitbelegung.SelectedIndex = 1
        t.ComboBox_ZweitbelegungInvers.SelectedIndex = 1
        Assert.Equal("56|1 61|1 78|1 89|1", Sql(BrauG3, "SELECT ParNb, ParVal FROM T_Par WHERE ParNb IN (61, 89, 78, 56)").Replace(vbLf, " "))
    End Sub

    <Fact>
    Public Sub Direkttastatur_belegt_Position_mit_Produkt_und_Text()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim t As Tastatur = Oeffne(Of Tastatur)(hf, hf.Button_Konfiguration, hf.MenuButton3)
        ' the seeded keyboard type (P65 = 1, direct) opens the direct tab first
        Assert.Same(t.Tab_Direkttastatur, t.TabControl.SelectedTab)
        ' position 5 (key 95) gets a product and a text of its own
        Dim d As DataGridView = t.DataGrid_DirTastatur
        Bearbeite(d, 4, "D_Rezeptur", "Milchkaffee")
        Do While t.ReloadDataGridBackgroundWorker.IsBusy
            Application.DoEvents()
        Loop
        Application.DoEvents()
        MitDialogen(Sub() Bearbeite(d, 4, "D_Text", Nothing), Sub(f) TextEingeben(f, "Milchkaffee gross"))
        Assert.Equal("2|Milchkaffee gross", Sql(BrauG3, "SELECT ProdNb, CAST(Text_1 AS TEXT) FROM T_Tastaturen WHERE ""Key"" = 95"))
    End Sub

    <Fact>
    Public Sub Direkttaste_loeschen()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim t As Tastatur = Oeffne(Of Tastatur)(hf, hf.Button_Konfiguration, hf.MenuButton3)
        ' position 2 (key 92) is cleared
        t.DataGrid_DirTastatur.CurrentCell = t.DataGrid_DirTastatur.Rows(1).Cells("D_Nr")
        t.Button_DirektLoeschen.PerformClick()
        Assert.Equal("0|", Sql(BrauG3, "SELECT ProdNb, CAST(Text_1 AS TEXT) FROM T_Tastaturen WHERE ""Key"" = 92"))
    End Sub

    <Fact>
    Public Sub Vorwahl_Option_leert_ihre_Direkttasten()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim t As Tastatur = Oeffne(Of Tastatur)(hf, hf.Button_Konfiguration, hf.MenuButton3)
        ' position 1 gets an option, which clears its keys 91, 115, 139, 163
        Bearbeite(t.DataGrid_Vorwahl, 0, "V_Vorwahl", t.V_Vorwahl.Items(1))
        Assert.Equal("1", Sql(BrauG3, "SELECT OptionDir FROM T_KeyConv WHERE ""Key"" = 1"))
        Assert.Equal("91|0 115|0", Sql(BrauG3, "SELECT ""Key"", ProdNb FROM T_Tastaturen WHERE ""Key"" IN (91, 115)").Replace(vbLf, " "))
    End Sub

    <Fact>
    Public Sub Zehnertastatur_ISternKaffee_gespeicherte_1_angehakt_und_ausschaltbar()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Sql(BrauG3, "UPDATE T_Tastaturen SET ISternKaffee = 1 WHERE ""Key"" = ?1", 1)
        Dim t As Tastatur = Oeffne(Of Tastatur)(hf, hf.Button_Konfiguration, hf.MenuButton3)
        t.TabControl.SelectedTab = t.Tab_ZehnerTastatur
        Dim g As DataGridView = t.DataGrid_Zehner
        ' key 1 (instant Kaffee), stored 1, is shown ticked; a click on its box, ended by a click on another row, stores 0
        Assert.Equal(True, g.Rows(0).Cells("Z_ISternKaffee").FormattedValue)
        ZellMausklick(g, 0, "Z_ISternKaffee")
        g.CurrentCell = g.Rows(3).Cells("Z_KeyCode")
        Assert.Equal("0", Sql(BrauG3, "SELECT ISternKaffee FROM T_Tastaturen WHERE ""Key"" = 1"))
    End Sub

End Class
