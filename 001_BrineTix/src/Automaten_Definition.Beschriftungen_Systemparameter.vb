' Shows parameter values as converted readings, loads the parameter captions for the current
' language, and fills the parameter grid and its value editor. The Update*Label methods turn each
' NumericUpDown's raw value into a temperature, a time or a current on the label beside it. The
' Load*Texte methods take captions from gKonfTexteTable by fixed row index, or from the parameter
' text table by parameter number, always in the column named by gLangString.
' fLoad_ParameterTabelle builds the view of all parameters, and a click or sort in
' DataGrid_Parameter passes the chosen number to fLade_ParameterWerte, which shows either a choice
' list or a free text box.
Imports BrineTix.Functions

Partial Public Class Automaten_Definition
    Inherits System.Windows.Forms.UserControl

#Region "Functions-Heizparameter"

    ''' <summary>
    ''' Each temperature label passes either the raw value itself or 256 minus it to GetTemperature,
    ''' then subtracts the matching compensation value, P116 for the instant side (_i) or P117 for
    ''' the bean side (_e). So a raw value of 56 with the "256 -" form passes 200 to GetTemperature.
    ''' Results are shown with up to three decimals.
    ''' </summary>
    Public Sub fHeizparameterUpdateLabel()
        Label_temp_i.Text = "= " & (Functions.GetTemperature(256 - NumericUpDown_par_temp_i.Value) - NumericUpDown_par_komp_i.Value).ToString("0.###") & "°C"
        Label_boiler_i_ueberhitzt.Text = "= " & (Functions.GetTemperature(NumericUpDown_par_boiler_i_ueberhitzt.Value) - NumericUpDown_par_komp_i.Value).ToString("0.###") & "°C"

        Label_heizt_auf.Text = "= " & (Functions.GetTemperature(256 - NumericUpDown_par_heizt_auf.Value) - NumericUpDown_par_komp_e.Value).ToString("0.###") & "°C"
        Label_temp_e.Text = "= " & (Functions.GetTemperature(256 - NumericUpDown_par_temp_e.Value) - NumericUpDown_par_komp_e.Value).ToString("0.###") & "°C"
        Label_heizung_aus.Text = "= " & (Functions.GetTemperature(NumericUpDown_par_heizung_aus.Value) - NumericUpDown_par_komp_e.Value).ToString("0.###") & "°C"
        Label_boiler_e_ueberhitzt.Text = "= " & (Functions.GetTemperature(NumericUpDown_par_boiler_e_ueberhitzt.Value) - NumericUpDown_par_komp_e.Value).ToString("0.###") & "°C"

        ' These timer values are counted in tenths of a second, so a raw 300 shows as "= 30s".
        Label_temp_30s.Text = "= " & (NumericUpDown_par_temp_30s.Value * 0.1).ToString("0.###") & "s"
        Label_temp_60s.Text = "= " & (NumericUpDown_par_temp_60s.Value * 0.1).ToString("0.###") & "s"
        Label_temp_120s.Text = "= " & (NumericUpDown_par_temp_120s.Value * 0.1).ToString("0.###") & "s"

        Label_heiz_komp_flow.Text = "= " & (NumericUpDown_par_heiz_komp_flow.Value * 0.01).ToString("0.###") & "s/ml"
        ' The raw value is scaled by 0.1 and divided by 1.5, so a raw 15 shows as "= 1s/°C".
        Label_heiz_komp_delta.Text = "= " & (NumericUpDown_par_heiz_komp_delta.Value * 0.1 / 1.5).ToString("0.###") & "s/°C"
    End Sub

    ''' <summary>
    ''' Each raw value is scaled to seconds by a fixed step per unit: 50 ms for some parameters, 100
    ''' ms for others, and 1 s where it is shown unchanged. The Value is a Decimal, so the division
    ''' by 1000S (a Short literal) stays exact.
    ''' </summary>
    Public Sub fBecherwerkUpdateLabel()
        ' 50 ms per step, so a raw 40 shows as "= 2s".
        Label_val_par4.Text = "= " & ((NumericUpDown_par4.Value * 50) / 1000S).ToString("0.###") & "s"
        Label_val_par8.Text = "= " & (NumericUpDown_par8.Value).ToString("0.###") & "s"
        ' 100 ms per step, so a raw 25 shows as "= 2.5s".
        Label_val_par5.Text = "= " & ((NumericUpDown_par5.Value * 100) / 1000).ToString("0.###") & "s"
        Label_val_par16.Text = "= " & ((NumericUpDown_par16.Value * 100) / 1000).ToString("0.###") & "s"
        Label_val_par12.Text = "= " & ((NumericUpDown_par12.Value * 50) / 1000).ToString("0.###") & "s"
        Label_val_par7.Text = "= " & ((NumericUpDown_par7.Value * 100) / 1000).ToString("0.###") & "s"
        Label_val_par15.Text = "= " & ((NumericUpDown_par15.Value * 50) / 1000).ToString("0.###") & "s"
        Label_val_par119.Text = "= " & ((NumericUpDown_par119.Value * 50) / 1000).ToString("0.###") & "s"
        Label_val_par101.Text = "= " & ((NumericUpDown_par101.Value * 50) / 1000).ToString("0.###") & "s"
        Label_val_par100.Text = "= " & ((NumericUpDown_par100.Value * 50) / 1000).ToString("0.###") & "s"
        ' P106, like P8, is already in whole seconds and is only formatted.
        Label_val_par106.Text = "= " & (NumericUpDown_par106.Value).ToString("0.###") & "s"
    End Sub

    Public Sub fMahlwerkUpdateLabel()
        ' Turns the raw value into a current by multiplying by 0.0196 and dividing by 0.85,
        ' rounded to one decimal. A raw 100 gives 1.96 / 0.85 ≈ 2.306, which shows as "= 2.3A".
        Label_val_par39.Text = "= " & ((NumericUpDown_par39.Value * 0.0196) / 0.8500000000000001).ToString("0.#") & "A"
        Label_val_par37.Text = "= " & ((NumericUpDown_par37.Value * 100S) / 1000S).ToString("0.###") & "s"
        Label_val_par38.Text = "= " & ((NumericUpDown_par38.Value * 100) / 1000).ToString("0.###") & "s"
        ' P121 and P123 are held in milliseconds, so a raw 1500 shows as "= 1.5s".
        Label_val_par121.Text = "= " & (NumericUpDown_par121.Value / 1000S).ToString("0.###") & "s"
        Label_val_par123.Text = "= " & (NumericUpDown_par123.Value / 1000S).ToString("0.###") & "s"
    End Sub


    ''' <summary>
    ''' Both timeouts count 100 ms steps and show one decimal, so a raw 25 shows as "= 2.5s".
    ''' </summary>
    Public Sub fExterneSPIUpdateLabel()
        Label_par_timeout_schiebetor.Text = "= " & ((NumericUpDown_schiebetuer_timeout.Value * 100) / 1000).ToString("0.#") & "s"
        Label_par_timeout_liddispenser.Text = "= " & ((NumericUpDown_liddispenser_timeout.Value * 100) / 1000).ToString("0.#") & "s"
    End Sub

    ''' <summary>
    ''' Group captions come from fixed row indexes of gKonfTexteTable. Each parameter label takes
    ''' row 0 of the text lookup for its number, with a "(Pn)" prefix and a trailing colon. Row 0
    ''' must exist for every number used here, or the indexing throws.
    ''' </summary>
    Public Sub fHeizparameterLoadTexte()
        GroupBox_Instant.Text = gKonfTexteTable.Rows(181).Item(gLangString).ToString
        GroupBox_Bohnen.Text = gKonfTexteTable.Rows(182).Item(gLangString).ToString

        Label_par_temp_i.Text = "(P1) " & T_ParTextsTableAdapter.GetRowByParNb(1).Rows(0).Item(gLangString) & ":"
        Label_par_boiler_i_ueberhitzt.Text = "(P60) " & T_ParTextsTableAdapter.GetRowByParNb(60).Rows(0).Item(gLangString) & ":"
        Label_par_komp_i.Text = "(P116) " & T_ParTextsTableAdapter.GetRowByParNb(116).Rows(0).Item(gLangString) & ":"
        Label_par_heizt_auf.Text = "(P96) " & T_ParTextsTableAdapter.GetRowByParNb(96).Rows(0).Item(gLangString) & ":"
        Label_par_temp_e.Text = "(P32) " & T_ParTextsTableAdapter.GetRowByParNb(32).Rows(0).Item(gLangString) & ":"
        Label_par_heizung_aus.Text = "(P40) " & T_ParTextsTableAdapter.GetRowByParNb(40).Rows(0).Item(gLangString) & ":"
        Label_par_boiler_e_ueberhitzt.Text = "(P41) " & T_ParTextsTableAdapter.GetRowByParNb(41).Rows(0).Item(gLangString) & ":"
        Label_par_komp_e.Text = "(P117) " & T_ParTextsTableAdapter.GetRowByParNb(117).Rows(0).Item(gLangString) & ":"
        Label_par_getraenk_blockade.Text = "(P118) " & T_ParTextsTableAdapter.GetRowByParNb(118).Rows(0).Item(gLangString) & ":"
        Label_par_temp_30s.Text = "(P42) " & T_ParTextsTableAdapter.GetRowByParNb(42).Rows(0).Item(gLangString) & ":"
        Label_par_temp_60s.Text = "(P43) " & T_ParTextsTableAdapter.GetRowByParNb(43).Rows(0).Item(gLangString) & ":"
        Label_par_temp_120s.Text = "(P44) " & T_ParTextsTableAdapter.GetRowByParNb(44).Rows(0).Item(gLangString) & ":"
        Label_par_heiz_komp_flow.Text = "(P45) " & T_ParTextsTableAdapter.GetRowByParNb(45).Rows(0).Item(gLangString) & ":"
        Label_par_heiz_komp_delta.Text = "(P46) " & T_ParTextsTableAdapter.GetRowByParNb(46).Rows(0).Item(gLangString) & ":"

    End Sub

    Public Sub fBecherwerkLoadTexte()
        GroupBox_becherwerk.Text = gKonfTexteTable.Rows(297).Item(gLangString).ToString
        ' Both pusher groups share caption row 298 and differ only by the appended " 1" or " 2".
        GroupBox_becherschieber_1.Text = gKonfTexteTable.Rows(298).Item(gLangString).ToString & " 1"
        GroupBox_becherschieber_2.Text = gKonfTexteTable.Rows(298).Item(gLangString).ToString & " 2"

        ' Unlike the heating labels, these captions carry no "(Pn)" prefix, only the trailing
        ' colon.
        Label_par80.Text = T_ParTextsTableAdapter.GetRowByParNb(80).Rows(0).Item(gLangString) & ":"
        Label_par81.Text = T_ParTextsTableAdapter.GetRowByParNb(81).Rows(0).Item(gLangString) & ":"
        Label_par143.Text = T_ParTextsTableAdapter.GetRowByParNb(143).Rows(0).Item(gLangString) & ":"
        Label_par146.Text = T_ParTextsTableAdapter.GetRowByParNb(146).Rows(0).Item(gLangString) & ":"
        Label_par4.Text = T_ParTextsTableAdapter.GetRowByParNb(4).Rows(0).Item(gLangString) & ":"
        Label_par8.Text = T_ParTextsTableAdapter.GetRowByParNb(8).Rows(0).Item(gLangString) & ":"
        Label_par5.Text = T_ParTextsTableAdapter.GetRowByParNb(5).Rows(0).Item(gLangString) & ":"
        Label_par48.Text = T_ParTextsTableAdapter.GetRowByParNb(48).Rows(0).Item(gLangString) & ":"
        Label_par16.Text = T_ParTextsTableAdapter.GetRowByParNb(16).Rows(0).Item(gLangString) & ":"
        Label_par12.Text = T_ParTextsTableAdapter.GetRowByParNb(12).Rows(0).Item(gLangString) & ":"
        Label_par7.Text = T_ParTextsTableAdapter.GetRowByParNb(7).Rows(0).Item(gLangString) & ":"
        Label_par9.Text = T_ParTextsTableAdapter.GetRowByParNb(9).Rows(0).Item(gLangString) & ":"
        Label_par15.Text = T_ParTextsTableAdapter.GetRowByParNb(15).Rows(0).Item(gLangString) & ":"
        Label_par119.Text = T_ParTextsTableAdapter.GetRowByParNb(119).Rows(0).Item(gLangString) & ":"
        Label_par101.Text = T_ParTextsTableAdapter.GetRowByParNb(101).Rows(0).Item(gLangString) & ":"
        Label_par100.Text = T_ParTextsTableAdapter.GetRowByParNb(100).Rows(0).Item(gLangString) & ":"
        Label_par106.Text = T_ParTextsTableAdapter.GetRowByParNb(106).Rows(0).Item(gLangString) & ":"

    End Sub

    ''' <summary>
    ''' Loads the grinder and piston group captions, then the labels for P64, P39, P37, P38, P121,
    ''' P123 and P122.
    ''' </summary>
    Public Sub fMahlwerkLoadTexte()
        GroupBox_muehle.Text = gKonfTexteTable.Rows(149).Item(gLangString).ToString
        GroupBox_kolben.Text = gKonfTexteTable.Rows(284).Item(gLangString).ToString

        Label_par64.Text = T_ParTextsTableAdapter.GetRowByParNb(64).Rows(0).Item(gLangString) & ":"
        Label_par39.Text = T_ParTextsTableAdapter.GetRowByParNb(39).Rows(0).Item(gLangString) & ":"
        Label_par37.Text = T_ParTextsTableAdapter.GetRowByParNb(37).Rows(0).Item(gLangString) & ":"
        Label_par38.Text = T_ParTextsTableAdapter.GetRowByParNb(38).Rows(0).Item(gLangString) & ":"
        Label_par121.Text = T_ParTextsTableAdapter.GetRowByParNb(121).Rows(0).Item(gLangString) & ":"
        Label_par123.Text = T_ParTextsTableAdapter.GetRowByParNb(123).Rows(0).Item(gLangString) & ":"
        Label_par122.Text = T_ParTextsTableAdapter.GetRowByParNb(122).Rows(0).Item(gLangString) & ":"
    End Sub

    Public Sub fExterneSPILoadTexte()
        GroupBox_beschaltung.Text = gKonfTexteTable.Rows(307).Item(gLangString).ToString

        ' The sliding door group box and Label_schiebetuer both show the text of parameter 138.
        ' These captions get no colon, and the Object from Item is assigned straight to Text.
        GroupBox_schiebetuer.Text = T_ParTextsTableAdapter.GetRowByParNb(138).Rows(0).Item(gLangString)
        GroupBox_liddispenser.Text = gKonfTexteTable.Rows(308).Item(gLangString).ToString

        Label_spi1.Text = T_ParTextsTableAdapter.GetRowByParNb(135).Rows(0).Item(gLangString)
        Label_spi2.Text = T_ParTextsTableAdapter.GetRowByParNb(136).Rows(0).Item(gLangString)
        Label_spi3.Text = T_ParTextsTableAdapter.GetRowByParNb(137).Rows(0).Item(gLangString)

        Label_schiebetuer.Text = T_ParTextsTableAdapter.GetRowByParNb(138).Rows(0).Item(gLangString)
        Label_schiebetuer_led.Text = T_ParTextsTableAdapter.GetRowByParNb(139).Rows(0).Item(gLangString)
        Label_position_offen.Text = T_ParTextsTableAdapter.GetRowByParNb(127).Rows(0).Item(gLangString)
        Label_geschwindigkeit.Text = T_ParTextsTableAdapter.GetRowByParNb(128).Rows(0).Item(gLangString)
        Label_beschleunigung.Text = T_ParTextsTableAdapter.GetRowByParNb(129).Rows(0).Item(gLangString)
        Label_abbremsung.Text = T_ParTextsTableAdapter.GetRowByParNb(130).Rows(0).Item(gLangString)
        Label_kraft.Text = T_ParTextsTableAdapter.GetRowByParNb(131).Rows(0).Item(gLangString)
        Label_schiebetuer_timeout.Text = T_ParTextsTableAdapter.GetRowByParNb(132).Rows(0).Item(gLangString)

        Label_liddispenser1.Text = T_ParTextsTableAdapter.GetRowByParNb(140).Rows(0).Item(gLangString)
        Label_liddispenser2.Text = T_ParTextsTableAdapter.GetRowByParNb(141).Rows(0).Item(gLangString)
        Label_liddispenser_timeout.Text = T_ParTextsTableAdapter.GetRowByParNb(142).Rows(0).Item(gLangString)
    End Sub

    ''' <summary>
    ''' Builds one row per parameter in the stored parameter table, holding its number, description,
    ''' class name, current value, default and unit. Parameters with a choice list ("Auswahl") show
    ''' the texts of the chosen value and of the default, not the raw numbers. The result is a
    ''' DataView over a new table named "PAR_Table".
    ''' </summary>
    Public Function fLoad_ParameterTabelle() As DataView
        Dim kDT_PAR_Table As New DataTable
        Dim kDT_PAR_Texts As DataTable = New DataSet_Konfigurator.T_ParTextsDataTable
        Dim kDBPar As DataTable = New DataSet_BrauG3.T_ParDataTable
        Dim mPara As Integer
        Dim kPar As Integer
        Dim kParVal As Integer
        Dim kDataView As New DataView

        ' Reads every stored parameter row. The loop below takes its bound from a separate row
        ' count query and indexes this table by the same position.
        kDBPar = T_ParTableAdapter.GetData

        ' The column names set here are the names the grid handlers read back, for example
        ' "PAR_Nb" in the click and sort handlers.
        kDT_PAR_Table.Columns.Add("PAR_Nb", GetType(Integer))
        kDT_PAR_Table.Columns.Add("PAR_Beschreibung", Type.GetType("System.String"))
        kDT_PAR_Table.Columns.Add("PAR_Klasse", Type.GetType("System.String"))
        kDT_PAR_Table.Columns.Add("PAR_Wert", Type.GetType("System.String"))
        kDT_PAR_Table.Columns.Add("PAR_Default", Type.GetType("System.String"))
        kDT_PAR_Table.Columns.Add("PAR_Einheit", Type.GetType("System.String"))


        ' kPar is the index of the next row to write in the new table. It lags behind mPara
        ' whenever a parameter is skipped.
        kPar = 0
        For mPara = 0 To T_ParTableAdapter.GetCountOfRows - 1
            ' Parameter 120 is listed only when the login is Administrator, and every other number
            ' is always listed. "And" and "Or" here evaluate both sides, so each lookup runs even
            ' when its result is not needed.
            If (((gLogin = eLogin.Administrator) And (kDBPar.Rows(mPara).Item("ParNb") = 120)) Or (kDBPar.Rows(mPara).Item("ParNb") <> 120)) Then
                ' Adds an empty row first, then fills it field by field through index kPar.
                kDT_PAR_Table.Rows.Add()
                kDT_PAR_Texts = T_ParTextsTableAdapter.GetRowByParNb(kDBPar.Rows(mPara).Item("ParNb"))
                kDT_PAR_Table.Rows(kPar)("PAR_Nb") = kDBPar.Rows(mPara).Item("ParNb")
                kDT_PAR_Table.Rows(kPar)("PAR_Beschreibung") = kDT_PAR_Texts.Rows(0).Item(gLangString).ToString

                ' The class column is filled from row 0 of the class lookup by the parameter's
                ' ParClass number, in the current language.
                kDT_PAR_Table.Rows(kPar)("PAR_Klasse") = T_ParClassesTableAdapter.GetRowByNb(kDBPar.Rows(mPara).Item("ParClass")).Rows(0).Item(gLangString).ToString

                kDT_PAR_Table.Rows(kPar)("PAR_Einheit") = kDT_PAR_Texts.Rows(0).Item("Einheit")
                kParVal = kDBPar.Rows(mPara).Item("ParVal")
                ' For choice parameters the stored value selects an entry of the value text table.
                ' For example, ParVal 2 shows the text stored for that parameter number and value
                ' 2. A matching row must exist, because row 0 is read directly.
                If kDT_PAR_Texts.Rows(0).Item("Auswahl") = True Then
                    kDT_PAR_Table.Rows(kPar)("PAR_Wert") = T_ParValsTableAdapter.GetRowByParNbAndParVal(kDBPar.Rows(mPara).Item("ParNb"), kParVal).Rows(0).Item(gLangString).ToString
                Else
                    ' Plain parameters show the number itself, converted into the string column.
                    kDT_PAR_Table.Rows(kPar)("PAR_Wert") = kDBPar.Rows(mPara).Item("ParVal")
                End If

                If kDT_PAR_Texts.Rows(0).Item("Auswahl") = True Then
                    ' The default is resolved the same way as the current value, through the value
                    ' text lookup for choice parameters, or as plain text otherwise.
                    kDT_PAR_Table.Rows(kPar)("PAR_Default") = T_ParValsTableAdapter.GetRowByParNbAndParVal(kDBPar.Rows(mPara).Item("ParNb"), kDT_PAR_Texts.Rows(0).Item("Default")).Rows(0).Item(gLangString).ToString
                Else
                    kDT_PAR_Table.Rows(kPar)("PAR_Default") = kDT_PAR_Texts.Rows(0).Item("Default").ToString
                End If

                kPar += 1
            End If
        Next
        kDT_PAR_Table.TableName = "PAR_Table"
        kDataView.Table = kDT_PAR_Table

        Return kDataView
    End Function

    ''' <summary>
    ''' Reads the parameter number of the grid's current row and reloads the value editor for it. A
    ''' current row must exist when the event fires.
    ''' </summary>
    Private Sub DataGrid_Parameter_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGrid_Parameter.CellClick
        Dim kParNb As Integer


        kParNb = DataGrid_Parameter.CurrentRow.Cells("PAR_Nb").Value
        fLade_ParameterWerte(kParNb)
    End Sub

    ''' <summary>
    ''' The list box is owner-drawn, and every item's drawing is handed to fDrawListbox.
    ''' </summary>
    Private Sub ListBox_Auswahl_DrawItem(sender As Object, e As System.Windows.Forms.DrawItemEventArgs) Handles ListBox_Auswahl.DrawItem
        fDrawListbox(ListBox_Auswahl, e)
    End Sub

    ''' <summary>
    ''' Shows the stored value of parameter ParNb. A choice parameter gets an enabled list of its
    ''' option texts with the stored value selected, and a plain parameter gets an enabled text box
    ''' holding the value. Always returns 1.
    ''' </summary>
    Public Function fLade_ParameterWerte(ParNb As Integer) As Integer
        Dim kText As String
        Dim kValCount As Integer
        Dim kParVal As Integer

        kParVal = T_ParTableAdapter.GetRowByParNb(ParNb).Rows(0).Item("ParVal")
        ' The list is cleared on both paths, so a plain parameter never shows the previous
        ' parameter's options.
        ListBox_Auswahl.Items.Clear()
        If T_ParTextsTableAdapter.GetRowByParNb(ParNb).Rows(0).Item("Auswahl") = True Then
            ListBox_Auswahl.BackColor = Defines.Color_Field_Enabled
            ListBox_Auswahl.Enabled = True
            ' Options are fetched by index from 0 to the option count minus 1, so list position n
            ' holds the text for value n.
            For kValCount = 0 To T_ParValsTableAdapter.GetCountOfRowsByParNb(ParNb) - 1
                kText = fGetParValText(ParNb, kValCount)
                ListBox_Auswahl.Items.Add(kText)
            Next
            ' Scrollbar handling runs after all items are added, so it sees the full list. The
            ' other branch switches the scrollbar off instead.
            fSetHorizontalScrollbar(ListBox_Auswahl)

            ' The stored value is used directly as the list position, so it must lie between 0 and
            ' the option count minus 1, or setting SelectedIndex throws.
            ListBox_Auswahl.SelectedIndex = kParVal
            ' The text box is emptied and disabled, so only the list can show the value of a
            ' choice parameter.
            TextBox_Wert.Text = ""
            TextBox_Wert.Enabled = False
        Else
            TextBox_Wert.Enabled = True
            TextBox_Wert.Text = kParVal.ToString
            ListBox_Auswahl.Enabled = False
            ListBox_Auswahl.BackColor = Defines.Color_Field_Disabled

            ListBox_Auswahl.HorizontalScrollbar = False

        End If
        Return 1
    End Function

    ''' <summary>
    ''' Sorting can change which record is the current row, so the value editor is reloaded from
    ''' that row's PAR_Nb.
    ''' </summary>
    Private Sub DataGrid_Parameter_Sorted(sender As Object, e As System.EventArgs) Handles DataGrid_Parameter.Sorted
        Dim kParNb As Integer

        kParNb = DataGrid_Parameter.CurrentRow.Cells("PAR_Nb").Value
        fLade_ParameterWerte(kParNb)
    End Sub

#End Region
End Class
