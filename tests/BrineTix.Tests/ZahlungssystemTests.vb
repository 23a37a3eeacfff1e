' The payment systems (Zahlungssystem): prices, price numbers, coins, coin lock and surcharges,
' driven through the screen as Hauptform opens it behind the login, on the seeded data folder.
Imports BrineTix

Public Class ZahlungssystemTests

    <Fact>
    Public Sub Zahlungssystem_Preise_Preisnummern_Zahlsystem_Muenzen_Muenzsperre_und_Zuschlaege()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim zs As Zahlungssystem = Oeffne(Of Zahlungssystem)(hf, hf.Button_Konfiguration, hf.MenuButton5)

        ' prices, the price number of direct key 91; price number 15 is refused with message 175
        zs.TabControl.SelectedTab = zs.Tab_Preise
        Bearbeite(zs.DataGrid_Preise, 1, "PR_Bar", "260")
        Bearbeite(zs.DataGrid_PreisProdukt, 0, "PR_PriceNr", "5")
        Dim meldungen As List(Of String) = MitDialogen(Sub() Bearbeite(zs.DataGrid_PreisProdukt, 1, "PR_PriceNr", "15"))
        zs.DataGrid_PreisProdukt.CancelEdit()
        Assert.Equal({String.Format(KonfText(175), "1", "14")}, meldungen)
        ' surcharge large cup, discount small cup, discount without cup (saved on leaving the box)
        zs.TextBox_Zuschlag_Becher_L.Focus()
        zs.TextBox_Zuschlag_Becher_L.Text = "35"
        zs.TextBox_Rabatt_Becher_S.Focus()
        zs.TextBox_Rabatt_Becher_S.Text = "15"
        zs.TextBox_Rabatt.Focus()
        zs.TextBox_Rabatt.Text = "12"
        zs.TextBox_Kreditlimite_Jeton.Focus()
        Assert.Equal("2|260", Sql(BrauG3, "SELECT PriceNb, Bar FROM T_Price WHERE PriceNb = 2"))
        Assert.Equal("12", Sql(BrauG3, "SELECT RabattNoCup FROM T_Price WHERE PriceNb = 1"))
        Assert.Equal("5 2", Sql(BrauG3, "SELECT PriceNb FROM T_Tastaturen WHERE ""Key"" IN (91, 92)").Replace(vbLf, " "))

        ' payment system, coin value of channel 3, coin lock masks (channel 2 blocked, channel 4 on the interface)
        zs.TabControl.SelectedTab = zs.Tab_Einstellungen
        zs.ComboBox_Zahlungssystem.SelectedIndex = 2
        Ausloesen(zs.ComboBox_Zahlungssystem, "OnSelectionChangeCommitted", EventArgs.Empty)
        Bearbeite(zs.DataGrid_Muenzwertigkeiten, 2, "CoinVal", "200")
        Bearbeite(zs.DataGrid_Muenzsperre, 0, "MP_2", True)
        Bearbeite(zs.DataGrid_Muenzsperre, 1, "MP_4", True)
        Assert.Equal("200", Sql(BrauG3, "SELECT CoinVal FROM T_Coins WHERE CoinNb = 3"))
        Assert.Equal("22|2 27|2 54|8 103|35 110|15", Sql(BrauG3, "SELECT ParNb, ParVal FROM T_Par WHERE ParNb IN (22, 27, 54, 103, 110)").Replace(vbLf, " "))
    End Sub

    <Fact>
    Public Sub Zahlungssystem_Preisnummer_ausser_Bereich_meldet_einmal()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim zs As Zahlungssystem = Oeffne(Of Zahlungssystem)(hf, hf.Button_Konfiguration, hf.MenuButton5)
        zs.TabControl.SelectedTab = zs.Tab_Preise

        ' price number 20 for direct key 92: after the box Mono activates the form again, and the
        ' grid's Leave ends the edit once more. The message comes once and 2 stays stored.
        Dim meldungen As List(Of String) = MitDialogen(
            Sub()
                Bearbeite(zs.DataGrid_PreisProdukt, 1, "PR_PriceNr", "20")
                Ausloesen(zs.DataGrid_PreisProdukt, "OnLeave", EventArgs.Empty)
            End Sub)
        Assert.Single(meldungen)
        Assert.Equal("2", Sql(BrauG3, "SELECT PriceNb FROM T_Tastaturen WHERE ""Key"" = 92"))
    End Sub

    <Fact>
    Public Sub Zahlungssystem_Muenzsperre_Haekchen_ein_und_aus()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim zs As Zahlungssystem = Oeffne(Of Zahlungssystem)(hf, hf.Button_Konfiguration, hf.MenuButton5)
        Dim g As DataGridView = zs.DataGrid_Muenzsperre
        Dim r As Rectangle = g.GetCellDisplayRectangle(g.Columns("MP_2").Index, 0, False)
        Dim klick As Action = Sub()
                                  For Each m As String In {"OnMouseDown", "OnMouseUp", "OnMouseClick"}
                                      Ausloesen(g, m, New MouseEventArgs(MouseButtons.Left, 1, r.X + r.Width \ 2, r.Y + r.Height \ 2, 0))
                                  Next
                              End Sub

        ' channel 2 of the first row clicked on, then off, each ended by a click on the row's text
        klick()
        g.CurrentCell = g.Rows(0).Cells("MP_Zustand")
        Assert.Equal("2", Sql(BrauG3, "SELECT ParVal FROM T_Par WHERE ParNb = 27"))
        Assert.Equal(True, g.Rows(0).Cells("MP_2").FormattedValue)
        klick()
        g.CurrentCell = g.Rows(0).Cells("MP_Zustand")
        Assert.Equal("0", Sql(BrauG3, "SELECT ParVal FROM T_Par WHERE ParNb = 27"))
    End Sub

End Class
