' The time control (Zeitsteuerung): free sale, night setback, rinsing,
' driven through the screen as Hauptform opens it behind the login, on the seeded data folder.
Imports BrineTix

Public Class ZeitsteuerungTests

    <Fact>
    Public Sub Zeitsteuerung_Ein_und_Ausschaltzeiten()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim z As Zeitsteuerung = Oeffne(Of Zeitsteuerung)(hf, hf.Button_Konfiguration, hf.MenuButton6)
        ' a time with a colon and one without
        Bearbeite(z.DataGrid_FreiNacht, 1, "FreiNacht_on1", "6:45")
        Bearbeite(z.DataGrid_FreiNacht, 2, "FreiNacht_off1", "2215")
        Assert.Equal("06:45", z.DataGrid_FreiNacht.Rows(1).Cells("FreiNacht_on1").Value)
        Assert.Equal("2|645|1800 3|700|2215", Sql(BrauG3, "SELECT DayNb, TimeOn, TimeOff FROM T_TimeControl WHERE DayNb IN (2, 3)").Replace(vbLf, " "))
    End Sub

    <Fact>
    Public Sub Zeitsteuerung_Zeit_ohne_Zahl_wird_abgewiesen()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim z As Zeitsteuerung = Oeffne(Of Zeitsteuerung)(hf, hf.Button_Konfiguration, hf.MenuButton6)
        ' the cell stays in edit and nothing is stored
        z.DataGrid_FreiNacht.CurrentCell = z.DataGrid_FreiNacht.Rows(3).Cells("FreiNacht_on1")
        z.DataGrid_FreiNacht.BeginEdit(True)
        z.DataGrid_FreiNacht.EditingControl.Text = "7h30"
        Assert.False(z.DataGrid_FreiNacht.EndEdit())
        Assert.Equal("700", Sql(BrauG3, "SELECT TimeOn FROM T_TimeControl WHERE DayNb = 4"))
    End Sub

    <Fact>
    Public Sub Zeitsteuerung_Spuelung_gespeicherte_1_angehakt_und_ausschaltbar()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim z As Zeitsteuerung = Oeffne(Of Zeitsteuerung)(hf, hf.Button_Konfiguration, hf.MenuButton6)
        Dim g As DataGridView = z.DataGrid_Spuelung

        ' Monday, stored 1, is shown ticked; a click on its box, ended by a click on another row, stores 0
        Assert.Equal(True, g.Rows(0).Cells("SpuelungOnOff").FormattedValue)
        ZellMausklick(g, 0, "SpuelungOnOff")
        g.CurrentCell = g.Rows(3).Cells("SpuelungTag")
        Assert.Equal("0", Sql(BrauG3, "SELECT SpuelungOn FROM T_TimeControl WHERE DayNb = 1"))
    End Sub

    <Fact>
    Public Sub Zeitsteuerung_Modus_waehlen()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim z As Zeitsteuerung = Oeffne(Of Zeitsteuerung)(hf, hf.Button_Konfiguration, hf.MenuButton6)
        z.ComboBox_Zeitsteuerung.SelectedIndex = 2
        Assert.Equal("2", Sql(BrauG3, "SELECT ParVal FROM T_Par WHERE ParNb = 59"))
    End Sub

    <Fact>
    Public Sub Zeitsteuerung_Spuelzeit()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim z As Zeitsteuerung = Oeffne(Of Zeitsteuerung)(hf, hf.Button_Konfiguration, hf.MenuButton6)
        ' saved on leaving the boxes
        z.TextBox_Stunde.Focus()
        z.TextBox_Stunde.Text = "5"
        z.TextBox_Minute.Focus()
        z.TextBox_Minute.Text = "30"
        z.ComboBox_Zeitsteuerung.Focus()
        Assert.Equal("530", Sql(BrauG3, "SELECT ParVal FROM T_Par WHERE ParNb = 79"))
        ' a negative hour is refused and the rinse time stays
        z.TextBox_Stunde.Focus()
        z.TextBox_Stunde.Text = "-5"
        z.ComboBox_Zeitsteuerung.Focus()
        Assert.Equal("530", Sql(BrauG3, "SELECT ParVal FROM T_Par WHERE ParNb = 79"))
    End Sub

End Class
