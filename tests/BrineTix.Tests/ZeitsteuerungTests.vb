' The time control (Zeitsteuerung): free sale, night setback, rinsing,
' driven through the screen as Hauptform opens it behind the login, on the seeded data folder.
Imports BrineTix

Public Class ZeitsteuerungTests

    <Fact>
    Public Sub Zeitsteuerung_Freiverkauf_Nachtabsenkung_Spuelung_Modus_und_Spuelzeit()
        Dim hf As Hauptform = TestDaten.StarteHinterLogin()
        Dim z As Zeitsteuerung = Oeffne(Of Zeitsteuerung)(hf, hf.Button_Konfiguration, hf.MenuButton6)

        Bearbeite(z.DataGrid_FreiNacht, 1, "FreiNacht_on1", "6:45")
        Bearbeite(z.DataGrid_FreiNacht, 2, "FreiNacht_off1", "2215")
        Bearbeite(z.DataGrid_Spuelung, 5, "SpuelungOnOff", True)
        Bearbeite(z.DataGrid_Spuelung, 0, "SpuelungOnOff", False)
        z.ComboBox_Zeitsteuerung.SelectedIndex = 2
        z.TextBox_Stunde.Focus()
        z.TextBox_Stunde.Text = "5"
        z.TextBox_Minute.Focus()
        z.TextBox_Minute.Text = "30"
        z.ComboBox_Zeitsteuerung.Focus()
        Assert.Equal("06:45", z.DataGrid_FreiNacht.Rows(1).Cells("FreiNacht_on1").Value)
        Assert.Equal("1|700|1800|0 2|645|1800|1 3|700|2215|1 6|700|1800|1", Sql(BrauG3, "SELECT * FROM T_TimeControl WHERE DayNb IN (1, 2, 3, 6)").Replace(vbLf, " "))
        Assert.Equal("59|2 79|530", Sql(BrauG3, "SELECT ParNb, ParVal FROM T_Par WHERE ParNb IN (59, 79)").Replace(vbLf, " "))

        ' a time that is no number is refused: the cell stays in edit and nothing is stored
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
        Dim r As Rectangle = g.GetCellDisplayRectangle(g.Columns("SpuelungOnOff").Index, 0, False)
        For Each m As String In {"OnMouseDown", "OnMouseUp", "OnMouseClick"}
            Ausloesen(g, m, New MouseEventArgs(MouseButtons.Left, 1, r.X + r.Width \ 2, r.Y + r.Height \ 2, 0))
        Next
        g.CurrentCell = g.Rows(3).Cells("SpuelungTag")
        Assert.Equal("0", Sql(BrauG3, "SELECT SpuelungOn FROM T_TimeControl WHERE DayNb = 1"))
    End Sub

End Class
