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
        ' a cleared coffee percentage, handed to the check as text as Windows does, is refused with the
        ' same message
        Dim leer As List(Of String) = MitDialogen(Sub() Pruefen(t.DataGrid_Zehner, 2, "Z_Coffee", ""))
        Assert.Equal({String.Format(KonfText(175), "0", "200")}, leer)
        Assert.Equal("100", Sql(BrauG3, "SELECT Coffee FROM T_Tastaturen WHERE ""Key"" = 3"))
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
    Public Sub Tastatur_Haekchen_gespeicherte_1_angehakt_und_ausschaltbar()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Sql(BrauG3, "UPDATE T_Tastaturen SET ISternKaffee = ?1 WHERE ""Key"" = 1", 1)
        ' option key 139 (slot 48, the first option key) holds Espresso, listed as position 24 has the espresso option
        Sql(BrauG3, "UPDATE T_KeyConv SET OptionDir = ?1 WHERE ""Key"" = 24", 2)
        Sql(BrauG3, "UPDATE T_Tastaturen SET ProdNb = 4, OptionEn = ?1 WHERE ""Key"" = 139", 1)
        Dim t As Tastatur = Oeffne(Of Tastatur)(hf, hf.Button_Konfiguration, hf.MenuButton3)

        ' key 139's Option ein, stored 1, is shown ticked; a click on its box, ended by a click on another row, stores 0
        Dim d As DataGridView = t.DataGrid_DirTastatur
        Dim z As Integer = Array.IndexOf(Spalte(d, "D_Key"), "139")
        d.CurrentCell = d.Rows(z).Cells("D_Nr")
        Assert.Equal(True, d.Rows(z).Cells("D_OptionEn").FormattedValue)
        ZellMausklick(d, z, "D_OptionEn")
        d.CurrentCell = d.Rows(0).Cells("D_Nr")
        Assert.Equal("0", Sql(BrauG3, "SELECT OptionEn FROM T_Tastaturen WHERE ""Key"" = 139"))

        ' ten-key 1's I* Kaffee (instant Kaffee) likewise
        t.TabControl.SelectedTab = t.Tab_ZehnerTastatur
        Dim g As DataGridView = t.DataGrid_Zehner
        Assert.Equal(True, g.Rows(0).Cells("Z_ISternKaffee").FormattedValue)
        ZellMausklick(g, 0, "Z_ISternKaffee")
        g.CurrentCell = g.Rows(3).Cells("Z_KeyCode")
        Assert.Equal("0", Sql(BrauG3, "SELECT ISternKaffee FROM T_Tastaturen WHERE ""Key"" = 1"))
    End Sub

    <Fact>
    Public Sub Tastaturausdrucke_Werte_unter_ihren_Kopfzeilen()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Sql(BrauG3, "UPDATE T_Tastaturen SET Becher = ?1 WHERE ""Key"" = 95", CInt(Defines.eCupSize.Large))
        Sql(BrauG3, "UPDATE T_Tastaturen SET Sugar = ?1 WHERE ""Key"" = 1", 150)
        Dim drucken As Type = GetType(Hauptform).Assembly.GetType("BrineTix.Drucken")

        ' Direkttastatur: the table printed has the header list's columns, and key 95's cup as its text
        MitDialogen(AddressOf hf.MenuItem_Druck_Direkttastatur.PerformClick, AddressOf Schliessen)
        Vorschauseiten(hf.PrintPreviewDialog.Document)
        Dim kopf As DataGridView = CType(drucken.GetField("gDirektView", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing), DataGridView)
        Dim tabelle As DataTable = New Tastatur().fLoad_DirTabelleForPrint().Table
        Assert.Equal(kopf.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.Name), tabelle.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName))
        Assert.Equal("2.0 dl", tabelle.Select("D_Key = 95")(0)("D_Becher"))

        ' Dezimaltastatur: only key 1's sugar (150, not 100) is shaded, in the column under "Zucker",
        ' the fifth printed (widths 30, 140, 60, 140 before it, 50 wide, from the margin at 60)
        MitDialogen(AddressOf hf.MenuItem_Druck_Zehnertastatur.PerformClick, AddressOf Schliessen)
        Dim seite As Bitmap = CType(Vorschauseiten(hf.PrintPreviewDialog.Document)(0).Image, Bitmap)
        Dim gruen As New List(Of Point)
        For x As Integer = 0 To seite.Width - 1
            For y As Integer = 0 To seite.Height - 1
                If seite.GetPixel(x, y).ToArgb() = Color.LightGreen.ToArgb() Then gruen.Add(New Point(x, y))
            Next
        Next
        Assert.NotEmpty(gruen)
        Assert.All(gruen, Sub(p) Assert.InRange(p.X, 60 + 370 - 2, 60 + 420 - 2))
        Assert.InRange(gruen.Max(Function(p) p.Y) - gruen.Min(Function(p) p.Y), 0, 30)
    End Sub

End Class
