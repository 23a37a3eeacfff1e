' The payment systems (Zahlungssystem): prices, price numbers, coins, coin lock and surcharges,
' driven through the screen as Hauptform opens it behind the login, on the seeded data folder.
Imports BrineTix

Public Class ZahlungssystemTests

    <Fact>
    Public Sub Zahlungssystem_Preis_bearbeiten()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim zs As Zahlungssystem = Oeffne(Of Zahlungssystem)(hf, hf.Button_Konfiguration, hf.MenuButton5)
        zs.TabControl.SelectedTab = zs.Tab_Preise
        Bearbeite(zs.DataGrid_Preise, 1, "PR_Bar", "260")
        Assert.Equal("2|260", Sql(BrauG3, "SELECT PriceNb, Bar FROM T_Price WHERE PriceNb = 2"))
    End Sub

    <Fact>
    Public Sub Zahlungssystem_Preisnummer_der_Direkttaste_nur_1_bis_14()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim zs As Zahlungssystem = Oeffne(Of Zahlungssystem)(hf, hf.Button_Konfiguration, hf.MenuButton5)
        zs.TabControl.SelectedTab = zs.Tab_Preise
        ' direct key 91 takes price number 5; 20 on key 92 is refused with message 175, once: after
        ' the box Mono activates the form again, and the grid's Leave ends the edit once more
        Bearbeite(zs.DataGrid_PreisProdukt, 0, "PR_PriceNr", "5")
        Dim meldungen As List(Of String) = MitDialogen(
            Sub()
                Bearbeite(zs.DataGrid_PreisProdukt, 1, "PR_PriceNr", "20")
                Ausloesen(zs.DataGrid_PreisProdukt, "OnLeave", EventArgs.Empty)
            End Sub)
        Assert.Equal({String.Format(KonfText(175), "1", "14")}, meldungen)
        Assert.Equal("5 2", Sql(BrauG3, "SELECT PriceNb FROM T_Tastaturen WHERE ""Key"" IN (91, 92)").Replace(vbLf, " "))
    End Sub

    <Fact>
    Public Sub Zahlungssystem_Zuschlag_und_Rabatt()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim zs As Zahlungssystem = Oeffne(Of Zahlungssystem)(hf, hf.Button_Konfiguration, hf.MenuButton5)
        zs.TabControl.SelectedTab = zs.Tab_Preise
        ' surcharge large cup (a parameter) and discount without cup (a price field), saved on leaving the box
        zs.TextBox_Zuschlag_Becher_L.Focus()
        zs.TextBox_Zuschlag_Becher_L.Text = "35"
        zs.TextBox_Rabatt.Focus()
        zs.TextBox_Rabatt.Text = "12"
        zs.TextBox_Kreditlimite_Jeton.Focus()
        Assert.Equal("35", Sql(BrauG3, "SELECT ParVal FROM T_Par WHERE ParNb = 103"))
        Assert.Equal("12", Sql(BrauG3, "SELECT RabattNoCup FROM T_Price WHERE PriceNb = 1"))
        ' a cleared discount box keeps the stored discount
        zs.TextBox_Rabatt.Focus()
        zs.TextBox_Rabatt.Text = ""
        zs.TextBox_Kreditlimite_Jeton.Focus()
        Assert.Equal("12", Sql(BrauG3, "SELECT RabattNoCup FROM T_Price WHERE PriceNb = 1"))
    End Sub

    <Fact>
    Public Sub Zahlungssystem_waehlen()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim zs As Zahlungssystem = Oeffne(Of Zahlungssystem)(hf, hf.Button_Konfiguration, hf.MenuButton5)
        zs.TabControl.SelectedTab = zs.Tab_Einstellungen
        zs.ComboBox_Zahlungssystem.SelectedIndex = 2
        Ausloesen(zs.ComboBox_Zahlungssystem, "OnSelectionChangeCommitted", EventArgs.Empty)
        Assert.Equal("2", Sql(BrauG3, "SELECT ParVal FROM T_Par WHERE ParNb = 22"))
    End Sub

    <Fact>
    Public Sub Zahlungssystem_Muenzwertigkeit()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim zs As Zahlungssystem = Oeffne(Of Zahlungssystem)(hf, hf.Button_Konfiguration, hf.MenuButton5)
        zs.TabControl.SelectedTab = zs.Tab_Einstellungen
        Bearbeite(zs.DataGrid_Muenzwertigkeiten, 2, "CoinVal", "200")
        Assert.Equal("200", Sql(BrauG3, "SELECT CoinVal FROM T_Coins WHERE CoinNb = 3"))
    End Sub

    <Fact>
    Public Sub Zahlungssystem_Muenzsperre()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim zs As Zahlungssystem = Oeffne(Of Zahlungssystem)(hf, hf.Button_Konfiguration, hf.MenuButton5)
        Dim g As DataGridView = zs.DataGrid_Muenzsperre

        ' channel 2 of the first row clicked on, then off, each ended by a click on the row's text
        ZellMausklick(g, 0, "MP_2")
        g.CurrentCell = g.Rows(0).Cells("MP_Zustand")
        Assert.Equal("2", Sql(BrauG3, "SELECT ParVal FROM T_Par WHERE ParNb = 27"))
        Assert.Equal(True, g.Rows(0).Cells("MP_2").FormattedValue)
        ZellMausklick(g, 0, "MP_2")
        g.CurrentCell = g.Rows(0).Cells("MP_Zustand")
        Assert.Equal("0", Sql(BrauG3, "SELECT ParVal FROM T_Par WHERE ParNb = 27"))
    End Sub

End Class
