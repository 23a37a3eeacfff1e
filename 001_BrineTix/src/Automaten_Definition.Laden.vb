' Fills a user control's grids, combo boxes, numeric fields and captions from database tables.
' fLoad_MixerTabelle builds an in-memory string table for the mixer grid. It turns stored
' ingredient and valve numbers into the same strings it puts into that grid's combo columns, so
' each cell value can match an item. fLoadTextsAutomatenDefinition sets captions from
' gKonfTexteTable in the column named by gLangString, then hands off to four per-tab text
' routines. Each parameter load routine reads values through table adapters, fills combo lists
' before setting their selections, and calls its UpdateLabel routine only after the controls are
' set.
Partial Public Class Automaten_Definition
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Returns a DataView over a new table named "MI_Table" with one row per row of T_MixerVentile,
    ''' and refills the item lists of the mixer grid's combo columns as a side effect; binding the
    ''' view to the grid is left to the caller.
    ''' </summary>
    Public Function fLoad_MixerTabelle() As DataView
        Dim iMiTable As New DataTable
        Dim DataSet_BrauG3_1 As New DataSet_BrauG3.T_MixerVentileDataTable
        Dim iColumn1 As New DataGridViewComboBoxColumn
        Dim iColumn2 As New DataGridViewComboBoxColumn
        Dim iColumn3 As New DataGridViewComboBoxColumn
        Dim iColumnVK As New DataGridViewComboBoxColumn
        Dim iColumnVH As New DataGridViewComboBoxColumn
        Dim ix, iMax As Integer
        Dim iView As New DataView

        ' All five columns are strings so that cell values can match the string items of the combo
        ' columns, and their names match the grid column names looked up below.
        iMiTable.Columns.Add("MI_Nr", Type.GetType("System.String"))
        For ix = 1 To 3
            iMiTable.Columns.Add("MI_" & ix, Type.GetType("System.String"))
        Next
        iMiTable.Columns.Add("MI_VH", Type.GetType("System.String"))
        iMiTable.Columns.Add("MI_VK", Type.GetType("System.String"))

        ' The looked-up grid columns are assigned to combo column variables, so a named column
        ' that is not a DataGridViewComboBoxColumn fails here with a cast error.
        iColumn1 = DataGrid_Mixer.Columns("MI_1")
        iColumn2 = DataGrid_Mixer.Columns("MI_2")
        iColumn3 = DataGrid_Mixer.Columns("MI_3")
        iColumnVH = DataGrid_Mixer.Columns("MI_VH")
        iColumnVK = DataGrid_Mixer.Columns("MI_VK")

        ' Clearing first keeps repeated calls from appending the same items again.
        iColumn1.Items.Clear()
        iColumn2.Items.Clear()
        iColumn3.Items.Clear()
        iColumnVH.Items.Clear()
        iColumnVK.Items.Clear()

        ' The ingredient list length is the row count of T_ProdBehaelter, and gsZutaten is read at
        ' indices 0 to count-1; with 6 rows that is indices 0 to 5, and with 0 rows iMax is -1 and
        ' the loop adds nothing.
        iMax = T_ProdBehaelterTableAdapter.GetCountOfRows - 1
        For ix = 0 To iMax
            iColumn1.Items.Add(gsZutaten(ix))
            iColumn2.Items.Add(gsZutaten(ix))
            iColumn3.Items.Add(gsZutaten(ix))
        Next
        ' Index 0 adds a two-space blank item and 1 to 4 add "V1".."V4" for MI_VH and "v1".."v4"
        ' for MI_VK, so each valve column gets five items and the two are told apart only by
        ' letter case.
        For ix = 0 To 4
            If ix = 0 Then
                iColumnVH.Items.Add("  ")
                iColumnVK.Items.Add("  ")
            Else
                iColumnVH.Items.Add("V" & ix)
                iColumnVK.Items.Add("v" & ix)
            End If
        Next

        ' The freshly created typed table above is replaced here by the adapter's result.
        DataSet_BrauG3_1 = T_MixerVentileTableAdapter.GetData
        iMax = DataSet_BrauG3_1.Rows.Count - 1
        ' Rows keep the adapter's order, and the first stored row becomes "M1", the second "M2",
        ' and so on.
        For ix = 0 To iMax
            ' Rows.Add() with no arguments appends an empty row; because the table starts empty,
            ' the new row's index equals ix.
            iMiTable.Rows.Add()
            iMiTable.Rows(ix).BeginEdit()
            iMiTable.Rows(ix)("MI_Nr") = "M" & ix + 1
            ' Each stored ingredient value is converted with CInt before lookup, so a non-numeric
            ' or null value fails at this point.
            iMiTable.Rows(ix)("MI_1") = fGetProdBehByIntNb(CInt(DataSet_BrauG3_1.Rows(ix)("Zutat1")))
            iMiTable.Rows(ix)("MI_2") = fGetProdBehByIntNb(CInt(DataSet_BrauG3_1.Rows(ix)("Zutat2")))
            iMiTable.Rows(ix)("MI_3") = fGetProdBehByIntNb(CInt(DataSet_BrauG3_1.Rows(ix)("Zutat3")))
            ' A stored 0 maps to the blank "  " item, and any other number n becomes "V" & n, so 3
            ' gives "V3"; a value such as 5 gives "V5", which is not among the items added above.
            If DataSet_BrauG3_1.Rows(ix)("VentilHeiss") = 0 Then
                iMiTable.Rows(ix)("MI_VH") = "  "
            Else
                iMiTable.Rows(ix)("MI_VH") = "V" & DataSet_BrauG3_1.Rows(ix)("VentilHeiss")
            End If
            ' Same mapping as the hot-valve column but with lowercase "v", matching the items
            ' added to MI_VK.
            If DataSet_BrauG3_1.Rows(ix)("VentilKalt") = 0 Then
                iMiTable.Rows(ix)("MI_VK") = "  "
            Else
                iMiTable.Rows(ix)("MI_VK") = "v" & DataSet_BrauG3_1.Rows(ix)("VentilKalt")
            End If
            iMiTable.Rows(ix).EndEdit()
        Next
        iMiTable.TableName = "MI_Table"
        iView.Table = iMiTable
        fLoad_MixerTabelle = iView
    End Function
    ''' <summary>
    ''' Sets every caption from a fixed row index of gKonfTexteTable in the gLangString column, then
    ''' delegates the per-tab texts; the result is always 1.
    ''' </summary>
    Public Function fLoadTextsAutomatenDefinition() As Integer
        ' The same text row can serve several controls, such as row 83 for this tab and the system
        ' parameter group box.
        Tab_Systemparameter.Text = gKonfTexteTable.Rows(83)(gLangString).ToString
        Tab_Automatentyp.Text = gKonfTexteTable.Rows(29)(gLangString).ToString
        Tab_Heizparameter.Text = gKonfTexteTable.Rows(292)(gLangString).ToString
        Tab_Becherwerk.Text = gKonfTexteTable.Rows(297)(gLangString).ToString
        Tab_Mahlwerk.Text = gKonfTexteTable.Rows(299)(gLangString).ToString
        Tab_Externe_SPI.Text = gKonfTexteTable.Rows(309)(gLangString).ToString

        Groupbox_Automatentyp_bearbeiten.Text = gKonfTexteTable.Rows(104)(gLangString).ToString
        GroupBox_Systemparameter.Text = gKonfTexteTable.Rows(83)(gLangString).ToString

        DataGrid_Produktmotor.Columns("PM_Nr").HeaderText = gKonfTexteTable.Rows(106)(gLangString).ToString
        DataGrid_Produktmotor.Columns("PM_Motor").HeaderText = gKonfTexteTable.Rows(107)(gLangString).ToString
        DataGrid_Produktmotor.Columns("PM_Heizung").HeaderText = gKonfTexteTable.Rows(172)(gLangString).ToString

        DataGrid_Mixer.Columns("MI_Nr").HeaderText = gKonfTexteTable.Rows(109)(gLangString).ToString
        ' All three ingredient columns share text row 107 with the PM_Motor header.
        DataGrid_Mixer.Columns("MI_1").HeaderText = gKonfTexteTable.Rows(107)(gLangString).ToString
        DataGrid_Mixer.Columns("MI_2").HeaderText = gKonfTexteTable.Rows(107)(gLangString).ToString
        DataGrid_Mixer.Columns("MI_3").HeaderText = gKonfTexteTable.Rows(107)(gLangString).ToString
        ' MI_VK takes row 111 and MI_VH row 110, in the reverse of the order they appear in the
        ' grid setup above.
        DataGrid_Mixer.Columns("MI_VK").HeaderText = gKonfTexteTable.Rows(111)(gLangString).ToString
        DataGrid_Mixer.Columns("MI_VH").HeaderText = gKonfTexteTable.Rows(110)(gLangString).ToString

        DataGrid_MengenInstant.Columns("ME_Instant").HeaderText = gKonfTexteTable.Rows(181)(gLangString).ToString
        DataGrid_MengenBohne.Columns("ME_Bohnen").HeaderText = gKonfTexteTable.Rows(182)(gLangString).ToString

        DataGrid_Parameter.Columns("PAR_Nb").HeaderText = gKonfTexteTable.Rows(21)(gLangString).ToString
        DataGrid_Parameter.Columns("PAR_Beschreibung").HeaderText = gKonfTexteTable.Rows(23)(gLangString).ToString
        DataGrid_Parameter.Columns("PAR_Klasse").HeaderText = gKonfTexteTable.Rows(40)(gLangString).ToString
        DataGrid_Parameter.Columns("PAR_Wert").HeaderText = gKonfTexteTable.Rows(88)(gLangString).ToString
        DataGrid_Parameter.Columns("PAR_Default").HeaderText = gKonfTexteTable.Rows(300)(gLangString).ToString
        DataGrid_Parameter.Columns("PAR_Einheit").HeaderText = gKonfTexteTable.Rows(186)(gLangString).ToString

        ' Label captions get a trailing colon appended to the looked-up text.
        Label_Zuordnung_Motoren.Text = gKonfTexteTable.Rows(105)(gLangString).ToString & ":"
        Label_ZuordnungMixerUndVentile.Text = gKonfTexteTable.Rows(108)(gLangString).ToString & ":"
        Label_Bild.Text = gKonfTexteTable.Rows(113)(gLangString).ToString & ":"
        ' Some labels take their text from the parameter text table by parameter number, using the
        ' first returned row; if no row exists for that number, Rows(0) throws.
        Label_Boiler.Text = CStr(T_ParTextsTableAdapter.GetRowByParNb(71).Rows(0)(gLangString) & ":")
        Label_Tastaturtyp.Text = gKonfTexteTable.Rows(6)(gLangString).ToString & ":"
        Label_Zuckerausgabe.Text = CStr(T_ParTextsTableAdapter.GetRowByParNb(72).Rows(0)(gLangString) & ":")
        Label_Sprache.Text = gKonfTexteTable.Rows(17)(gLangString).ToString & ":"
        Label_Mengen.Text = gKonfTexteTable.Rows(180)(gLangString).ToString & ":"
        Label_AnfahrtZuckerstop.Text = CStr(T_ParTextsTableAdapter.GetRowByParNb(76).Rows(0)(gLangString) & ":")
        Label_Vorspuelen.Text = CStr(T_ParTextsTableAdapter.GetRowByParNb(85).Rows(0)(gLangString) & ":")
        Label_Werteingabe.Text = gKonfTexteTable.Rows(88)(gLangString).ToString & ":"

        ' These two captions join two text rows with a space, while Label_small below uses a
        ' single row.
        Label_medium.Text = gKonfTexteTable.Rows(37)(gLangString).ToString & " " _
            & gKonfTexteTable.Rows(273)(gLangString).ToString & ":"
        Label_large.Text = gKonfTexteTable.Rows(37)(gLangString).ToString & " " _
            & gKonfTexteTable.Rows(274)(gLangString).ToString & ":"
        Label_small.Text = gKonfTexteTable.Rows(270)(gLangString).ToString & ":"

        ' The four per-tab text routines run after this control's own captions are set.
        Call fHeizparameterLoadTexte()
        Call fBecherwerkLoadTexte()
        Call fMahlwerkLoadTexte()
        Call fExterneSPILoadTexte()

        Return 1
    End Function

    ''' <summary>
    ''' Each NumericUpDown takes ParVal from the first row returned for its parameter number; a
    ''' NumericUpDown throws ArgumentOutOfRangeException when Value is set outside its Minimum to
    ''' Maximum range.
    ''' </summary>
    Public Sub fLoadHeizparameter()
        'Heizparameter
        NumericUpDown_par_temp_i.Value = T_ParTableAdapter.GetRowByParNb(1)(0).ParVal
        NumericUpDown_par_boiler_i_ueberhitzt.Value = T_ParTableAdapter.GetRowByParNb(60)(0).ParVal
        NumericUpDown_par_komp_i.Value = T_ParTableAdapter.GetRowByParNb(116)(0).ParVal
        NumericUpDown_par_heizt_auf.Value = T_ParTableAdapter.GetRowByParNb(96)(0).ParVal
        NumericUpDown_par_temp_e.Value = T_ParTableAdapter.GetRowByParNb(32)(0).ParVal
        NumericUpDown_par_heizung_aus.Value = T_ParTableAdapter.GetRowByParNb(40)(0).ParVal
        NumericUpDown_par_boiler_e_ueberhitzt.Value = T_ParTableAdapter.GetRowByParNb(41)(0).ParVal
        NumericUpDown_par_komp_e.Value = T_ParTableAdapter.GetRowByParNb(117)(0).ParVal
        NumericUpDown_par_temp_30s.Value = T_ParTableAdapter.GetRowByParNb(42)(0).ParVal
        NumericUpDown_par_temp_60s.Value = T_ParTableAdapter.GetRowByParNb(43)(0).ParVal
        NumericUpDown_par_temp_120s.Value = T_ParTableAdapter.GetRowByParNb(44)(0).ParVal
        NumericUpDown_par_heiz_komp_flow.Value = T_ParTableAdapter.GetRowByParNb(45)(0).ParVal
        NumericUpDown_par_heiz_komp_delta.Value = T_ParTableAdapter.GetRowByParNb(46)(0).ParVal

        ComboBox_par_getraenk_blockade.Items.Clear()
        ' The loop variable is declared As Object, so fGetParValText receives a boxed integer;
        ' items are added for indices 0 to n-1, making an item's position equal to its value
        ' index.
        For iy As Object = 0 To T_ParValsTableAdapter.GetCountOfRowsByParNb(118) - 1
            ComboBox_par_getraenk_blockade.Items.Add(fGetParValText(118, iy))
        Next
        ' The stored ParVal is used directly as SelectedIndex; with 3 value rows the items are 0
        ' to 2, ParVal 2 selects the last one, and a ParVal of 3 or more throws.
        ComboBox_par_getraenk_blockade.SelectedIndex = T_ParTableAdapter.GetRowByParNb(118)(0).ParVal

        ' The label refresh comes last so that it sees the values just loaded.
        Call fHeizparameterUpdateLabel()
    End Sub
    ''' <summary>
    ''' All five combo lists are filled before any selection is set, so each SelectedIndex
    ''' assignment has its items available.
    ''' </summary>
    Public Sub fLoadBecherwerk()
        'Becherwerk
        ComboBox_par80.Items.Clear()
        For iy As Object = 0 To T_ParValsTableAdapter.GetCountOfRowsByParNb(80) - 1
            ComboBox_par80.Items.Add(fGetParValText(80, iy))
        Next
        ComboBox_par81.Items.Clear()
        For iy As Object = 0 To T_ParValsTableAdapter.GetCountOfRowsByParNb(81) - 1
            ComboBox_par81.Items.Add(fGetParValText(81, iy))
        Next
        ComboBox_par143.Items.Clear()
        For iy As Object = 0 To T_ParValsTableAdapter.GetCountOfRowsByParNb(143) - 1
            ComboBox_par143.Items.Add(fGetParValText(143, iy))
        Next
        ComboBox_par146.Items.Clear()
        For iy As Object = 0 To T_ParValsTableAdapter.GetCountOfRowsByParNb(146) - 1
            ComboBox_par146.Items.Add(fGetParValText(146, iy))
        Next
        ComboBox_par48.Items.Clear()
        For iy As Object = 0 To T_ParValsTableAdapter.GetCountOfRowsByParNb(48) - 1
            ComboBox_par48.Items.Add(fGetParValText(48, iy))
        Next

        ' Each selection is the stored ParVal used as an item index, relying on the same
        ' index-to-value order as the items added above.
        ComboBox_par80.SelectedIndex = T_ParTableAdapter.GetRowByParNb(80)(0).ParVal
        ComboBox_par81.SelectedIndex = T_ParTableAdapter.GetRowByParNb(81)(0).ParVal
        ComboBox_par143.SelectedIndex = T_ParTableAdapter.GetRowByParNb(143)(0).ParVal
        ComboBox_par146.SelectedIndex = T_ParTableAdapter.GetRowByParNb(146)(0).ParVal

        ' Each numeric field issues its own query for one parameter number, and par48's combo
        ' selection sits among them.
        NumericUpDown_par4.Value = T_ParTableAdapter.GetRowByParNb(4)(0).ParVal
        NumericUpDown_par8.Value = T_ParTableAdapter.GetRowByParNb(8)(0).ParVal
        NumericUpDown_par5.Value = T_ParTableAdapter.GetRowByParNb(5)(0).ParVal
        ComboBox_par48.SelectedIndex = T_ParTableAdapter.GetRowByParNb(48)(0).ParVal
        NumericUpDown_par16.Value = T_ParTableAdapter.GetRowByParNb(16)(0).ParVal
        NumericUpDown_par12.Value = T_ParTableAdapter.GetRowByParNb(12)(0).ParVal
        NumericUpDown_par7.Value = T_ParTableAdapter.GetRowByParNb(7)(0).ParVal
        NumericUpDown_par9.Value = T_ParTableAdapter.GetRowByParNb(9)(0).ParVal
        NumericUpDown_par15.Value = T_ParTableAdapter.GetRowByParNb(15)(0).ParVal
        NumericUpDown_par119.Value = T_ParTableAdapter.GetRowByParNb(119)(0).ParVal
        NumericUpDown_par101.Value = T_ParTableAdapter.GetRowByParNb(101)(0).ParVal
        NumericUpDown_par100.Value = T_ParTableAdapter.GetRowByParNb(100)(0).ParVal
        NumericUpDown_par106.Value = T_ParTableAdapter.GetRowByParNb(106)(0).ParVal


        '    Labels anpassen
        Call fBecherwerkUpdateLabel()
    End Sub
    ''' <summary>
    ''' One combo list is filled and selected first, then six numeric fields are set from their
    ''' parameter values before the label refresh.
    ''' </summary>
    Public Sub fLoadMahlwerk()
        'Mahlwerk
        ComboBox_par64.Items.Clear()
        For iy As Object = 0 To T_ParValsTableAdapter.GetCountOfRowsByParNb(64) - 1
            ComboBox_par64.Items.Add(fGetParValText(64, iy))
        Next
        ComboBox_par64.SelectedIndex = T_ParTableAdapter.GetRowByParNb(64)(0).ParVal
        NumericUpDown_par39.Value = T_ParTableAdapter.GetRowByParNb(39)(0).ParVal
        NumericUpDown_par37.Value = T_ParTableAdapter.GetRowByParNb(37)(0).ParVal
        NumericUpDown_par38.Value = T_ParTableAdapter.GetRowByParNb(38)(0).ParVal
        NumericUpDown_par121.Value = T_ParTableAdapter.GetRowByParNb(121)(0).ParVal
        NumericUpDown_par123.Value = T_ParTableAdapter.GetRowByParNb(123)(0).ParVal
        NumericUpDown_par122.Value = T_ParTableAdapter.GetRowByParNb(122)(0).ParVal

        call fMahlwerkUpdateLabel()
    End Sub
    ''' <summary>
    ''' Fills the external interface, sliding-door and lid-dispenser controls, then refreshes their
    ''' labels.
    ''' </summary>
    Public Sub fLoadExterneSPI()
        'Lade_Tabelle_ExterneSPI
        ComboBox_spi1.Items.Clear()
        ComboBox_spi2.Items.Clear()
        ComboBox_spi3.Items.Clear()
        ' The item count for all three combos comes from parameter 135 only, so combos for 136 and
        ' 137 get the same number of items, with texts looked up under their own parameter
        ' numbers.
        For iy As Object = 0 To T_ParValsTableAdapter.GetCountOfRowsByParNb(135) - 1
            ComboBox_spi1.Items.Add(fGetParValText(135, iy))
            ComboBox_spi2.Items.Add(fGetParValText(136, iy))
            ComboBox_spi3.Items.Add(fGetParValText(137, iy))
        Next
        ' Selections are set only after all three lists are filled, each from its own parameter's
        ' ParVal.
        ComboBox_spi1.SelectedIndex = T_ParTableAdapter.GetRowByParNb(135)(0).ParVal
        ComboBox_spi2.SelectedIndex = T_ParTableAdapter.GetRowByParNb(136)(0).ParVal
        ComboBox_spi3.SelectedIndex = T_ParTableAdapter.GetRowByParNb(137)(0).ParVal

        ComboBox_schiebetuer.Items.Clear()
        For iy As Object = 0 To T_ParValsTableAdapter.GetCountOfRowsByParNb(138) - 1
            ComboBox_schiebetuer.Items.Add(fGetParValText(138, iy))
        Next
        ComboBox_schiebetuer.SelectedIndex = T_ParTableAdapter.GetRowByParNb(138)(0).ParVal
        ComboBox_schiebetuer_led.Items.Clear()
        For iy As Object = 0 To T_ParValsTableAdapter.GetCountOfRowsByParNb(139) - 1
            ComboBox_schiebetuer_led.Items.Add(fGetParValText(139, iy))
        Next
        ComboBox_schiebetuer_led.SelectedIndex = T_ParTableAdapter.GetRowByParNb(139)(0).ParVal
        ' The numeric fields for parameters 127 to 132 are set one per parameter number, each
        ' subject to the control's Minimum and Maximum.
        NumericUpDown_position_offen.Value = T_ParTableAdapter.GetRowByParNb(127)(0).ParVal
        NumericUpDown_geschwindigkeit.Value = T_ParTableAdapter.GetRowByParNb(128)(0).ParVal
        NumericUpDown_beschleunigung.Value = T_ParTableAdapter.GetRowByParNb(129)(0).ParVal
        NumericUpDown_abbremsung.Value = T_ParTableAdapter.GetRowByParNb(130)(0).ParVal
        NumericUpDown_kraft.Value = T_ParTableAdapter.GetRowByParNb(131)(0).ParVal
        NumericUpDown_schiebetuer_timeout.Value = T_ParTableAdapter.GetRowByParNb(132)(0).ParVal

        ComboBox_liddispenser1.Items.Clear()
        ComboBox_liddispenser2.Items.Clear()
        ' As with the interface combos, parameter 140's value count sets the item count for both
        ' lid-dispenser lists.
        For iy As Object = 0 To T_ParValsTableAdapter.GetCountOfRowsByParNb(140) - 1
            ComboBox_liddispenser1.Items.Add(fGetParValText(140, iy))
            ComboBox_liddispenser2.Items.Add(fGetParValText(141, iy))
        Next
        ComboBox_liddispenser1.SelectedIndex = T_ParTableAdapter.GetRowByParNb(140)(0).ParVal
        ComboBox_liddispenser2.SelectedIndex = T_ParTableAdapter.GetRowByParNb(141)(0).ParVal
        NumericUpDown_liddispenser_timeout.Value = T_ParTableAdapter.GetRowByParNb(142)(0).ParVal

        ' The label refresh runs after all controls on this tab hold their loaded values.
        call fExterneSPIUpdateLabel
    End Sub
End Class
