' The machine definition (Automaten_Definition) as Hauptform opens it behind the login, on
' the seeded data folder: each change is in BrauG3.db afterwards and shows again when the screen is
' opened anew (another screen, then the machine definition again).
Imports BrineTix

Public Class AutomatendefinitionTests

    <Fact>
    Public Sub Automatentyp_und_Ausstattung_Auswahlen_und_Zahlenfelder_speichern()
        Dim hf As Hauptform = StarteHinterLogin()
        Dim ad As Automaten_Definition = Oeffne(Of Automaten_Definition)(hf, hf.Button_Konfiguration, hf.MenuButton1)

        ' machine type, external SPI 1 (choices committed by the user), gate position open and the
        ' wiper hold time (numbers; the grinder label follows)
        ad.ComboBox_Automatentyp.SelectedIndex = 3
        Ausloesen(ad.ComboBox_Automatentyp, "OnSelectionChangeCommitted", EventArgs.Empty)
        ad.TabControl_AutomatenDefinition.SelectedTab = ad.Tab_Externe_SPI
        ad.ComboBox_spi1.SelectedIndex = 2
        Ausloesen(ad.ComboBox_spi1, "OnSelectionChangeCommitted", EventArgs.Empty)
        ad.NumericUpDown_position_offen.Value = 2500
        ad.TabControl_AutomatenDefinition.SelectedTab = ad.Tab_Mahlwerk
        ad.NumericUpDown_par121.Value = 2750
        Assert.Equal("= " & 2.75D.ToString("0.###") & "s", ad.Label_val_par121.Text)
        Assert.Equal("71|3 121|2750 127|2500 135|2", Sql(BrauG3, "SELECT ParNb, ParVal FROM T_Par WHERE ParNb IN (71, 121, 127, 135) ORDER BY ParNb").Replace(vbLf, " "))

        ' the quantity grids refuse a blank or letters as they refuse a value out of range: the cell
        ' is held in edit, no message, nothing stored (instant 1 and grinder 2's mass flow keep 100)
        Dim leer As DataGridViewCellValidatingEventArgs = Nothing, buchstaben As DataGridViewCellValidatingEventArgs = Nothing
        Assert.Empty(MitDialogen(
            Sub()
                leer = Pruefen(ad.DataGrid_MengenInstant, 0, "ME_InstProz", "")
                buchstaben = Pruefen(ad.DataGrid_MengenBohne, 1, "ME_Massenstrom", "abc")
            End Sub))
        Assert.True(leer.Cancel)
        Assert.True(buchstaben.Cancel)
        Assert.Equal("68|100 113|100", Sql(BrauG3, "SELECT ParNb, ParVal FROM T_Par WHERE ParNb IN (68, 113) ORDER BY ParNb").Replace(vbLf, " "))

        ad = Wiederoeffnen(hf)
        Assert.Equal(3, ad.ComboBox_Automatentyp.SelectedIndex)
        Assert.Equal(2, ad.ComboBox_spi1.SelectedIndex)
        Assert.Equal(2500D, ad.NumericUpDown_position_offen.Value)
        Assert.Equal(2750D, ad.NumericUpDown_par121.Value)
    End Sub

    <Fact>
    Public Sub Systemparameter_im_Raster_eingeben_Wert_ausserhalb_ParMin_ParMax_abgelehnt()
        Dim hf As Hauptform = StarteHinterLogin()
        Dim ad As Automaten_Definition = Oeffne(Of Automaten_Definition)(hf, hf.Button_Konfiguration, hf.MenuButton1)
        ad.TabControl_AutomatenDefinition.SelectedTab = ad.Tab_Systemparameter

        ' P1 (instant boiler temperature, 0..255): 300 is refused with message 175, 200 is stored
        Dim par As DataGridView = ad.DataGrid_Parameter
        Dim zeile As Integer = Array.IndexOf(Spalte(par, "PAR_Nb"), "1")
        par.CurrentCell = par.Rows(zeile).Cells("PAR_Beschreibung")
        ZellKlick(par, zeile, "PAR_Beschreibung")
        Assert.Equal("234", ad.TextBox_Wert.Text)
        ad.TextBox_Wert.Text = "300"
        Assert.Equal({String.Format(KonfText(175), "0", "255")}, MitDialogen(Sub() Ausloesen(ad.TextBox_Wert, "OnKeyDown", New KeyEventArgs(Keys.Enter))))
        Assert.Equal("234", Sql(BrauG3, "SELECT ParVal FROM T_Par WHERE ParNb = 1"))
        ad.TextBox_Wert.Text = "200"
        Assert.Empty(MitDialogen(Sub() Ausloesen(ad.TextBox_Wert, "OnKeyDown", New KeyEventArgs(Keys.Enter))))
        Assert.Equal("200", Sql(BrauG3, "SELECT ParVal FROM T_Par WHERE ParNb = 1"))
        ' a blank or letters are refused without a message: Enter stores nothing, leaving the box is
        ' held up
        ad.TextBox_Wert.Text = ""
        Assert.Empty(MitDialogen(Sub() Ausloesen(ad.TextBox_Wert, "OnKeyDown", New KeyEventArgs(Keys.Enter))))
        Assert.Equal("200", Sql(BrauG3, "SELECT ParVal FROM T_Par WHERE ParNb = 1"))
        ad.TextBox_Wert.Text = "abc"
        Dim verlassen As New ComponentModel.CancelEventArgs()
        Ausloesen(ad.TextBox_Wert, "OnValidating", verlassen)
        Assert.True(verlassen.Cancel)

        ' opened anew on the same tab, the grid shows the stored value
        ad = Wiederoeffnen(hf)
        Assert.Same(ad.Tab_Systemparameter, ad.TabControl_AutomatenDefinition.SelectedTab)
        Assert.Equal("200", ad.DataGrid_Parameter.Rows(zeile).Cells("PAR_Wert").Value.ToString())
    End Sub

    <Fact>
    Public Sub Produktmotor_und_Mixer_zuordnen()
        Dim hf As Hauptform = StarteHinterLogin()
        ' a mass flow of its own, so the copy into the motor row shows
        Sql(Konfigurator, "UPDATE T_ProdBehaelter SET Massenstrom = 140 WHERE IntNb = 4")
        Dim ad As Automaten_Definition = Oeffne(Of Automaten_Definition)(hf, hf.Button_Konfiguration, hf.MenuButton1)

        ' motor P3: Ovomaltine takes its mass flow and texts from the ingredient, then a mass flow of its own
        Bearbeite(ad.DataGrid_Produktmotor, 2, "PM_Motor", "Ovomaltine")
        Assert.Equal("4|140|Ovomaltine", Sql(BrauG3, "SELECT Zutat, Massenstrom, CAST(Text_1 AS TEXT) FROM T_ProduktMotoren WHERE Nr = 3"))
        Bearbeite(ad.DataGrid_Produktmotor, 2, "PM_Massenstrom", "120")
        Assert.Equal("4|120|Ovomaltine", Sql(BrauG3, "SELECT Zutat, Massenstrom, CAST(Text_1 AS TEXT) FROM T_ProduktMotoren WHERE Nr = 3"))

        ' mixer M3: chocolate on its first place, hot valve 3
        Bearbeite(ad.DataGrid_Mixer, 2, "MI_1", "Schokolade")
        Bearbeite(ad.DataGrid_Mixer, 2, "MI_VH", "V3")
        Assert.Equal("5|0|0|3|0", Sql(BrauG3, "SELECT Zutat1, Zutat2, Zutat3, VentilHeiss, VentilKalt FROM T_MixerVentile WHERE Mixer = 3"))

        ad = Wiederoeffnen(hf)
        Assert.Equal({"Ovomaltine", "120"}, {ad.DataGrid_Produktmotor.Rows(2).Cells("PM_Motor").Value.ToString(), ad.DataGrid_Produktmotor.Rows(2).Cells("PM_Massenstrom").Value.ToString()})
        Assert.Equal({"Schokolade", "V3"}, {ad.DataGrid_Mixer.Rows(2).Cells("MI_1").Value.ToString(), ad.DataGrid_Mixer.Rows(2).Cells("MI_VH").Value.ToString()})
    End Sub

    ''' <summary>Opens another screen, then the machine definition again, as Hauptform builds it anew.</summary>
    Private Function Wiederoeffnen(hf As Hauptform) As Automaten_Definition
        hf.MenuButton2.PerformClick()
        hf.MenuButton1.PerformClick()
        Application.DoEvents()
        Return hf.Controls.OfType(Of Automaten_Definition)().Single()
    End Function

End Class
