' Handles edits on this user control's grids, text box, list box, combo boxes and numeric boxes,
' and writes each change straight to the database through table adapters. Most changes are stored
' as one value per parameter number through UpdateParValByParNb. Grid rows map to database rows by
' grid index plus one, and combo box choices are stored as their list index. Numeric box handlers
' write only once the shared flag bInitDone is set, so filling the controls during setup does not
' write them back, while the matching label refresh runs on every change. Choosing a picture loads
' it into a panel and places the port labels over it, scaled from stored coordinates.
Partial Public Class Automaten_Definition
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Saves the edited mixer row. The three container texts become container numbers by a lookup
    ''' in the product container table, and the two valve texts become numbers by dropping their
    ''' first character. All five values go to the mixer valve row that has the same number as the
    ''' grid row.
    ''' </summary>
    Private Sub DataGrid_Mixer_CellEndEdit(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGrid_Mixer.CellEndEdit
        ' All five values are read from the current row rather than from e, so every cell of the
        ' row is saved whichever column was edited.
        Dim stAVM_MI_1 As String = DataGrid_Mixer.CurrentRow.Cells("MI_1").Value.ToString
        Dim stAVM_MI_2 As String = DataGrid_Mixer.CurrentRow.Cells("MI_2").Value.ToString
        Dim stAVM_MI_3 As String = DataGrid_Mixer.CurrentRow.Cells("MI_3").Value.ToString
        Dim stAVM_MI_VH As String = DataGrid_Mixer.CurrentRow.Cells("MI_VH").Value.ToString
        Dim stAVM_MI_VK As String = DataGrid_Mixer.CurrentRow.Cells("MI_VK").Value.ToString

        Dim iRow As Integer
        Dim iAVM_MI_1 As Integer
        Dim iAVM_MI_2 As Integer
        Dim iAVM_MI_3 As Integer
        Dim iAVM_MI_VH As Integer
        Dim iAVM_MI_VK As Integer

        ' Database rows are numbered from 1 while grid indices start at 0, so grid row 0 updates
        ' mixer row 1.
        iRow = DataGrid_Mixer.CurrentRow.Index + 1

        'Calculate New Nbr
        iAVM_MI_1 = 0
        iAVM_MI_2 = 0
        iAVM_MI_3 = 0
        ' Each of the three lookups passes the cell text as all six arguments of GetRowByText and
        ' takes IntNb from the first row returned. No row, or any exception, leaves that number at
        ' 0, so an unknown container text is saved as 0.
        Try
            Dim _myDataTable As DataSet_Konfigurator.T_ProdBehaelterDataTable = Nothing
            _myDataTable = Me.T_ProdBehaelterTableAdapter.GetRowByText(stAVM_MI_1, stAVM_MI_1, stAVM_MI_1, stAVM_MI_1, stAVM_MI_1, stAVM_MI_1)
            If ((_myDataTable Is Nothing) = False) Then
                If (_myDataTable.Rows.Count > 0) Then
                    iAVM_MI_1 = CInt(_myDataTable(0).IntNb)
                End If
            End If
        Catch ex As Exception
        End Try
        Try
            Dim _myDataTable As DataSet_Konfigurator.T_ProdBehaelterDataTable = Nothing
            _myDataTable = Me.T_ProdBehaelterTableAdapter.GetRowByText(stAVM_MI_2, stAVM_MI_2, stAVM_MI_2, stAVM_MI_2, stAVM_MI_2, stAVM_MI_2)
            If ((_myDataTable Is Nothing) = False) Then
                If (_myDataTable.Rows.Count > 0) Then
                    iAVM_MI_2 = CInt(_myDataTable(0).IntNb)
                End If
            End If
        Catch ex As Exception
        End Try
        Try
            Dim _myDataTable As DataSet_Konfigurator.T_ProdBehaelterDataTable = Nothing
            _myDataTable = Me.T_ProdBehaelterTableAdapter.GetRowByText(stAVM_MI_3, stAVM_MI_3, stAVM_MI_3, stAVM_MI_3, stAVM_MI_3, stAVM_MI_3)
            If ((_myDataTable Is Nothing) = False) Then
                If (_myDataTable.Rows.Count > 0) Then
                    iAVM_MI_3 = CInt(_myDataTable(0).IntNb)
                End If
            End If
        Catch ex As Exception
        End Try
        ' A cell of exactly two spaces counts as no valve and is saved as 0. Any other text loses
        ' its first character and the rest is converted, so a text such as "V3" gives 3. If the
        ' remainder is not a number, CInt throws here and the update below is not reached.
        If stAVM_MI_VH = "  " Then
            iAVM_MI_VH = 0
        Else
            iAVM_MI_VH = CInt(Mid(stAVM_MI_VH, 2))
        End If
        If stAVM_MI_VK = "  " Then
            iAVM_MI_VK = 0
        Else
            iAVM_MI_VK = CInt(Mid(stAVM_MI_VK, 2))
        End If

        ' Argument order is the three container numbers, then the two valve numbers, with the
        ' one-based row number last.
        Me.T_MixerVentileTableAdapter.UpdateRowByMixer(iAVM_MI_1, iAVM_MI_2, iAVM_MI_3, iAVM_MI_VH, iAVM_MI_VK, iRow)
    End Sub

    ''' <summary>
    ''' Saves the edited product motor row. The motor text is resolved to a container number. When
    ''' the motor column itself was edited, the mass flow and the six text lines are taken fresh
    ''' from that container. Otherwise the mass flow comes from the grid and the text lines stay as
    ''' already stored for this row. Everything is then written in one UpdateRowByNr call.
    ''' </summary>
    Private Sub DataGrid_Produktmotor_CellEndEdit(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGrid_Produktmotor.CellEndEdit
        Dim sMotor As String
        Dim bHeizung As Boolean
        Dim iRow As Integer
        Dim iMotor As Integer
        Dim iMax As Integer
        ' Each array is replaced in one of the branches below before it is written, so its initial
        ' size of 41 bytes has no effect on what is stored.
        Dim bTextL1(40) As Byte
        Dim bTextL2(40) As Byte
        Dim bTextL3(40) As Byte
        Dim bTextL4(40) As Byte
        Dim bTextL5(40) As Byte
        Dim bTextL6(40) As Byte

        sMotor = DataGrid_Produktmotor.CurrentRow.Cells("PM_Motor").Value.ToString
        bHeizung = CBool(DataGrid_Produktmotor.CurrentRow.Cells("PM_Heizung").Value)
        ' One-based row number, as in the mixer grid: grid index 0 is motor row 1.
        iRow = DataGrid_Produktmotor.CurrentRow.Index + 1

        ' Any failure of the lookup saves the motor number as 0. This includes a lookup with no
        ' matching row, where indexing (0) is out of range.
        Try
            iMotor = CInt(Me.T_ProdBehaelterTableAdapter.GetRowByText(sMotor, sMotor, sMotor, sMotor, sMotor, sMotor)(0).IntNb)
        Catch ex As Exception
            iMotor = 0
        End Try

        ' Only an edit in the motor column reloads the container data. Edits in any other column
        ' keep the stored text lines.
        If (e.ColumnIndex = DataGrid_Produktmotor.Columns("PM_Motor").Index) Then
            Try
                iMax = CInt(Me.T_ProdBehaelterTableAdapter.GetRowByText(sMotor, sMotor, sMotor, sMotor, sMotor, sMotor)(0).Massenstrom)
                ' Each text line is fetched by its own query and converted to bytes with the
                ' system's default code page, the same encoding that the empty fallback below
                ' uses.
                bTextL1 = System.Text.Encoding.Default.GetBytes(Me.T_ProdBehaelterTableAdapter.GetRowByText(sMotor, sMotor, sMotor, sMotor, sMotor, sMotor)(0).Text_1)
                bTextL2 = System.Text.Encoding.Default.GetBytes(Me.T_ProdBehaelterTableAdapter.GetRowByText(sMotor, sMotor, sMotor, sMotor, sMotor, sMotor)(0).Text_2)
                bTextL3 = System.Text.Encoding.Default.GetBytes(Me.T_ProdBehaelterTableAdapter.GetRowByText(sMotor, sMotor, sMotor, sMotor, sMotor, sMotor)(0).Text_3)
                bTextL4 = System.Text.Encoding.Default.GetBytes(Me.T_ProdBehaelterTableAdapter.GetRowByText(sMotor, sMotor, sMotor, sMotor, sMotor, sMotor)(0).Text_4)
                bTextL5 = System.Text.Encoding.Default.GetBytes(Me.T_ProdBehaelterTableAdapter.GetRowByText(sMotor, sMotor, sMotor, sMotor, sMotor, sMotor)(0).Text_5)
                bTextL6 = System.Text.Encoding.Default.GetBytes(Me.T_ProdBehaelterTableAdapter.GetRowByText(sMotor, sMotor, sMotor, sMotor, sMotor, sMotor)(0).Text_6)
            Catch ex As Exception
                iMax = 0
                bTextL1 = System.Text.Encoding.Default.GetBytes("")
                bTextL2 = System.Text.Encoding.Default.GetBytes("")
                bTextL3 = System.Text.Encoding.Default.GetBytes("")
                bTextL4 = System.Text.Encoding.Default.GetBytes("")
                bTextL5 = System.Text.Encoding.Default.GetBytes("")
                bTextL6 = System.Text.Encoding.Default.GetBytes("")
            End Try
            ' Shows the new mass flow in the grid so the row matches what is written below.
            DataGrid_Produktmotor.CurrentRow.Cells("PM_Massenstrom").Value = iMax
        Else
            ' For edits outside the motor column the mass flow is taken from the grid. The six
            ' text lines are read back as raw bytes from the stored motor row, so saving leaves
            ' them unchanged.
            iMax = CInt(DataGrid_Produktmotor.CurrentRow.Cells("PM_Massenstrom").Value)
            bTextL1 = CType(Me.T_ProduktMotorenTableAdapter.GetRowByNr(iRow).Rows(0)("Text_1"), Byte())
            bTextL2 = CType(Me.T_ProduktMotorenTableAdapter.GetRowByNr(iRow).Rows(0)("Text_2"), Byte())
            bTextL3 = CType(Me.T_ProduktMotorenTableAdapter.GetRowByNr(iRow).Rows(0)("Text_3"), Byte())
            bTextL4 = CType(Me.T_ProduktMotorenTableAdapter.GetRowByNr(iRow).Rows(0)("Text_4"), Byte())
            bTextL5 = CType(Me.T_ProduktMotorenTableAdapter.GetRowByNr(iRow).Rows(0)("Text_5"), Byte())
            bTextL6 = CType(Me.T_ProduktMotorenTableAdapter.GetRowByNr(iRow).Rows(0)("Text_6"), Byte())
        End If

        ' The heater flag and motor number are written on every edit, whichever branch ran.
        Me.T_ProduktMotorenTableAdapter.UpdateRowByNr(iMotor, bHeizung, iMax, bTextL1, bTextL2, bTextL3, bTextL4, bTextL5, bTextL6, iRow)
    End Sub

    ''' <summary>
    ''' Only Enter triggers a save here; other keys pass through untouched.
    ''' </summary>
    Private Sub TextBox_Wert_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TextBox_Wert.KeyDown

        Dim iParNb As Integer
        Dim iVal As Integer

        If e.KeyCode = Keys.Enter Then

            ' The parameter number comes from the selected row of the parameter grid, so the value
            ' goes to whichever parameter is selected when Enter is pressed.
            iParNb = CInt(DataGrid_Parameter.CurrentRow.Cells("PAR_Nb").Value)
            iVal = If(IsNumeric(TextBox_Wert.Text), CInt(TextBox_Wert.Text), 0)

            ' fValidateParValue returns True when the value is rejected, the same result the
            ' Validating handler uses as e.Cancel, so only False writes to the database. Text that
            ' is not a number writes nothing.
            If IsNumeric(TextBox_Wert.Text) AndAlso (fValidateParValue(iParNb, iVal) = False) Then
                Me.T_ParTableAdapter.UpdateParValByParNb(CLng(iVal), CLng(iParNb))
                ' Copies the entered text into the grid so the displayed value matches the stored
                ' one without reloading the table.
                DataGrid_Parameter.CurrentRow.Cells("PAR_Wert").Value = TextBox_Wert.Text
            End If

        End If

    End Sub

    ''' <summary>
    ''' Clicking an entry stores its position in the list as the value of the selected parameter and
    ''' shows the entry's text in the grid. With nothing selected the index is -1, and -1 is the
    ''' value written.
    ''' </summary>
    Private Sub ListBox_Auswahl_Click(sender As Object, e As System.EventArgs) Handles ListBox_Auswahl.Click
        Dim iParNb As Integer

        iParNb = CInt(DataGrid_Parameter.CurrentRow.Cells("PAR_Nb").Value)
        Me.T_ParTableAdapter.UpdateParValByParNb(CLng(ListBox_Auswahl.SelectedIndex), CLng(iParNb))
        DataGrid_Parameter.CurrentRow.Cells("PAR_Wert").Value = ListBox_Auswahl.SelectedItem
    End Sub

    ''' <summary>
    ''' The open tab is recorded in gAutDef_OpenTab on every switch, even before bInitDone is set,
    ''' but data is reloaded only after initialisation. The system parameter tab reloads only the
    ''' parameter grid. Any other tab reloads the definition parameters and both quantity tables.
    ''' </summary>
    Private Sub TabControl_AutomatenDefinition_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl_AutomatenDefinition.SelectedIndexChanged
        gAutDef_OpenTab = TabControl_AutomatenDefinition.SelectedIndex
        If bInitDone Then
            If TabControl_AutomatenDefinition.SelectedIndex = TabControl_AutomatenDefinition.TabPages.IndexOf(Tab_Systemparameter) Then
                Me.DataGrid_Parameter.DataSource = fLoad_ParameterTabelle()
            Else
                fLoad_AutomatenDefParameter()
                Me.DataGrid_MengenInstant.DataSource = fLoad_MengenTabelleInstant()
                Me.DataGrid_MengenBohne.DataSource = fLoad_MengenTabelleBohne()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Stores the chosen list position as the value of parameter 71, so the order of the list
    ''' entries must match the stored codes; for example, index 0 is saved as 0.
    ''' </summary>
    Private Sub ComboBox_Automatentyp_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Automatentyp.SelectionChangeCommitted
        Me.T_ParTableAdapter.UpdateParValByParNb(CLng(ComboBox_Automatentyp.SelectedIndex), CLng(71))
    End Sub

    Private Sub ComboBox_Vorspuelen_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Vorspuelen.SelectionChangeCommitted
        ' Index and parameter number are widened to Long implicitly here. This is the same call as
        ' the explicit CLng form above.
        Me.T_ParTableAdapter.UpdateParValByParNb(ComboBox_Vorspuelen.SelectedIndex, 85)
    End Sub

    Private Sub ComboBox_small_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_small.SelectionChangeCommitted
        Me.T_ParTableAdapter.UpdateParValByParNb(ComboBox_small.SelectedIndex, 109)
    End Sub

    Private Sub ComboBox_medium_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_medium.SelectionChangeCommitted
        Me.T_ParTableAdapter.UpdateParValByParNb(ComboBox_medium.SelectedIndex, 73)
    End Sub

    Private Sub ComboBox_large_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_large.SelectionChangeCommitted
        Me.T_ParTableAdapter.UpdateParValByParNb(ComboBox_large.SelectedIndex, 102)
    End Sub

    ''' <summary>
    ''' Besides storing the keyboard type as parameter 65, this sets gTast_OpenTab from it. Index 0
    ''' or 5 gives 0, index 4 gives 2, and every other index, for example 3, gives 1.
    ''' </summary>
    Private Sub ComboBox_TastaturTyp_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_TastaturTyp.SelectionChangeCommitted
        Me.T_ParTableAdapter.UpdateParValByParNb(ComboBox_TastaturTyp.SelectedIndex, 65)
        If ComboBox_TastaturTyp.SelectedIndex = 0 Or ComboBox_TastaturTyp.SelectedIndex = 5 Then
            gTast_OpenTab = 0
        ElseIf ComboBox_TastaturTyp.SelectedIndex = 4 Then
            gTast_OpenTab = 2
        Else
            gTast_OpenTab = 1
        End If
    End Sub

    Private Sub ComboBox_Zuckerausgabe_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Zuckerausgabe.SelectionChangeCommitted
        Me.T_ParTableAdapter.UpdateParValByParNb(ComboBox_Zuckerausgabe.SelectedIndex, 72)
    End Sub

    Private Sub ComboBox_Sprache_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Sprache.SelectionChangeCommitted
        Me.T_ParTableAdapter.UpdateParValByParNb(ComboBox_Sprache.SelectedIndex, 55)
    End Sub

    Private Sub ComboBox_AnfahrtZuckerstop_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_AnfahrtZuckerstop.SelectionChangeCommitted
        Me.T_ParTableAdapter.UpdateParValByParNb(ComboBox_AnfahrtZuckerstop.SelectedIndex, 76)
    End Sub

    ''' <summary>
    ''' Loads the chosen picture from the Dokumentation\Bilder folder under gDataPath into the panel
    ''' and places the port labels on it. The name is stored with UpdateInfoFile even when no such
    ''' file exists; in that case the panel keeps its previous picture and labels.
    ''' </summary>
    Private Sub ComboBox_Bildauswahl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Bildauswahl.SelectedIndexChanged
        Dim sInp As String
        sInp = ComboBox_Bildauswahl.SelectedItem.ToString

        If System.IO.File.Exists(gDataPath & "Dokumentation\Bilder\" & sInp) Then
            ' Backslashes are turned into the platform's directory separator for the load; on
            ' Windows the path stays the same. fShowPictureLabels needs the new image already in
            ' place, because it scales by the image size.
            Panel_Picture.BackgroundImage = Image.FromFile((gDataPath & "Dokumentation\Bilder\" & sInp).Replace("\"c, IO.Path.DirectorySeparatorChar))
            fShowPictureLabels(sInp)
        End If

        Me.T_DatabaseTableAdapter.UpdateInfoFile(sInp)
    End Sub

#Region "Functions"

    Private Sub TextBox_Wert_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles TextBox_Wert.Validating
        Dim iParNb As Integer
        Dim iVal As Integer

        ' The parameter number and value are worked out as in the Enter handler. Text that is not
        ' a number becomes 0 before the check.
        iParNb = CInt(DataGrid_Parameter.CurrentRow.Cells("PAR_Nb").Value)
        iVal = If(IsNumeric(TextBox_Wert.Text), CInt(TextBox_Wert.Text), 0)

        ' A True result keeps focus in the text box. So does text that is not a number, without a
        ' message.
        e.Cancel = Not IsNumeric(TextBox_Wert.Text) OrElse fValidateParValue(iParNb, iVal)

    End Sub
#End Region

    ' Quick-Tabelle/Instant
    Private Sub DataGrid_MengenInstant_CellValidating(ByVal sender As Object, _
                                     ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGrid_MengenInstant.CellValidating
        ' Checks and saves a percentage cell of the instant quantity table. Only the ME_InstProz
        ' column is handled. Rows 0 to 2 map to parameters 68, 69 and 70, and every later row maps
        ' to 153. The value is written during validation, before the grid commits the cell.
        Dim iNewVal As Integer
        Dim iParNb As Integer

        If e.ColumnIndex = DataGrid_MengenInstant.Columns("ME_InstProz").Index Then
            ' Text that is not a number becomes 0 only so the variable has a value; such text is
            ' still rejected by the IsNumeric test below.
            iNewVal = If(IsNumeric(e.FormattedValue), CInt(e.FormattedValue), 0)

            If e.ColumnIndex = DataGrid_MengenInstant.Columns("ME_InstProz").Index Then
                If e.RowIndex = 0 Then
                    iParNb = 68
                ElseIf e.RowIndex = 1 Then
                    iParNb = 69
                ElseIf e.RowIndex = 2 Then
                    iParNb = 70
                Else
                    iParNb = 153
                End If
            End If

            ' A number that fValidateParValue accepts is stored at once. Anything else cancels,
            ' which keeps the cell in edit mode until a valid value is entered or the edit is
            ' cancelled.
            If IsNumeric(e.FormattedValue) AndAlso (fValidateParValue(iParNb, iNewVal) = False) Then
                Me.T_ParTableAdapter.UpdateParValByParNb(CLng(iNewVal), CLng(iParNb))
            Else
                e.Cancel = True
            End If

        End If
    End Sub

    Private Sub DataGrid_MengenInstant_CellEndEdit(ByVal sender As Object, _
                                     ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGrid_MengenInstant.CellEndEdit
    End Sub

    ' Quick-Tabelle/Bohne
    Private Sub DataGrid_MengenBohne_CellValidating(ByVal sender As Object, _
                 ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGrid_MengenBohne.CellValidating
        ' Handles only rows 0 and 1 of the ME_BohnProz and ME_Massenstrom columns; other cells
        ' pass without a check or a save. Row 0 maps to parameter 74 or 112 and row 1 to 75 or
        ' 113, for the percentage and mass flow columns respectively. For example, row 1 of
        ' ME_Massenstrom saves parameter 113.
        Dim iNewVal As Integer
        Dim iParNb As Integer

        If ((e.ColumnIndex = DataGrid_MengenBohne.Columns("ME_BohnProz").Index) And (e.RowIndex < 2)) Or ((e.ColumnIndex = DataGrid_MengenBohne.Columns("ME_Massenstrom").Index) And (e.RowIndex < 2)) Then
            iNewVal = If(IsNumeric(e.FormattedValue), CInt(e.FormattedValue), 0)

            If e.ColumnIndex = DataGrid_MengenBohne.Columns("ME_BohnProz").Index Then
                If e.RowIndex = 0 Then
                    iParNb = 74
                ElseIf e.RowIndex = 1 Then
                    iParNb = 75
                End If
            ElseIf e.ColumnIndex = DataGrid_MengenBohne.Columns("ME_Massenstrom").Index Then
                If e.RowIndex = 0 Then
                    iParNb = 112
                ElseIf e.RowIndex = 1 Then
                    iParNb = 113
                End If
            End If

            ' Same rule as the instant table: only numbers that pass fValidateParValue are
            ' written, and anything else keeps the cell in edit mode.
            If IsNumeric(e.FormattedValue) AndAlso (fValidateParValue(iParNb, iNewVal) = False) Then
                Me.T_ParTableAdapter.UpdateParValByParNb(CLng(iNewVal), CLng(iParNb))
            Else
                e.Cancel = True
            End If

        End If

    End Sub

    ''' <summary>
    ''' After any edit of the percentage cell in row 2, that cell is cleared to DBNull, so the row
    ''' never shows a percentage. Nothing was saved for it either, because the validating handler
    ''' skips rows from 2 on.
    ''' </summary>
    Private Sub DataGrid_MengenBohne_CellEndEdit(ByVal sender As Object, _
                           ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGrid_MengenBohne.CellEndEdit

        If e.ColumnIndex = DataGrid_MengenBohne.Columns("ME_BohnProz").Index And e.RowIndex = 2 Then
            DataGrid_MengenBohne.Rows(2).Cells("ME_BohnProz").Value = DBNull.Value
        End If

    End Sub

#Region "PictureHandling"
    ''' <summary>
    ''' Positions the thirteen port labels over the panel picture: four M labels, seven P labels and
    ''' two v labels. Stored coordinates are scaled to the panel's client area, separately for each
    ''' axis. A picture name with no stored labels falls back to the "Default" set. Always returns
    ''' 1.
    ''' </summary>
    Function fShowPictureLabels(ByVal sName As String) As Integer

        Dim wfactor As Double
        Dim hfactor As Double

        ' skalieren
        wfactor = Panel_Picture.ClientSize.Width / Panel_Picture.BackgroundImage.Width
        ' In Visual Basic, / between two integers gives a Double. A panel 400 pixels wide over an
        ' image 800 pixels wide therefore yields 0.5, not 0.
        hfactor = Panel_Picture.ClientSize.Height / Panel_Picture.BackgroundImage.Height

        ' With no label rows for this picture name, every label is looked up under "Default"
        ' instead.
        If (Me.T_PictureLabelsTableAdapter.GetCountByName(sName) = 0) Then
            sName = "Default"
        End If

        fSetLabelPosition(Label_M1, sName, "M1", wfactor, hfactor)
        fSetLabelPosition(Label_M2, sName, "M2", wfactor, hfactor)
        fSetLabelPosition(Label_M3, sName, "M3", wfactor, hfactor)
        fSetLabelPosition(Label_M4, sName, "M4", wfactor, hfactor)

        fSetLabelPosition(Label_P1, sName, "P1", wfactor, hfactor)
        fSetLabelPosition(Label_P2, sName, "P2", wfactor, hfactor)
        fSetLabelPosition(Label_P3, sName, "P3", wfactor, hfactor)
        fSetLabelPosition(Label_P4, sName, "P4", wfactor, hfactor)
        fSetLabelPosition(Label_P5, sName, "P5", wfactor, hfactor)
        fSetLabelPosition(Label_P6, sName, "P6", wfactor, hfactor)
        fSetLabelPosition(Label_P7, sName, "P7", wfactor, hfactor)

        fSetLabelPosition(Label_v1, sName, "v1", wfactor, hfactor)
        fSetLabelPosition(Label_v2, sName, "v2", wfactor, hfactor)

        Return (1)
    End Function

    ''' <summary>
    ''' Looks up the stored X and Y position of one port on one picture, scales both and moves the
    ''' label there. If no row is found, or the lookup or a conversion fails, both positions stay 0
    ''' and the label is hidden; a stored position of exactly 0,0 hides it too. Example: XPos 300
    ''' and YPos 120 with factors 0.5 and 0.25 put the label at 150, 30. The ByRef arguments are
    ''' only read. Always returns 1.
    ''' </summary>
    Function fSetLabelPosition(ByRef label As Label, ByRef sName As String, ByRef sPort As String, wfactor As Double, hfactor As Double) As Integer
        Dim dXPos As Double = 0
        Dim dYPos As Double = 0

        Try
            Dim _dataTable As DataSet_Konfigurator.T_PictureLabelsDataTable = Nothing
            _dataTable = Me.T_PictureLabelsTableAdapter.GetRowByNameAndLabel(sName, sPort)
            If ((_dataTable Is Nothing) = False) Then
                If (_dataTable.Rows.Count > 0) Then
                    dXPos = CDbl(_dataTable.Rows(0)("XPos")) * wfactor
                    dYPos = CDbl(_dataTable.Rows(0)("YPos")) * hfactor
                End If
            End If
        Catch ex As Exception
            ' Daten lassen sich nicht ermitteln
        End Try

        If dXPos = 0 And dYPos = 0 Then
            label.Visible = False
        Else
            label.Visible = True
            ' CInt rounds to the nearest whole pixel, with halves going to the even number, so
            ' 150.5 becomes 150 and 151.5 becomes 152.
            label.Location = New System.Drawing.Point(CInt(dXPos), CInt(dYPos))
        End If

        Return 1
    End Function
#End Region

#Region "HeizParameter"
    ''' <summary>
    ''' Each heating value is written to its parameter number only once bInitDone is set, so filling
    ''' the boxes during setup writes nothing. The label refresh runs on every change, including
    ''' during setup. Convert.ToInt64 rounds the decimal value to the nearest whole number, with
    ''' halves going to even.
    ''' </summary>
    Private Sub NumericUpDown_par_temp_i_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_par_temp_i.ValueChanged
        If bInitDone = True Then Me.T_ParTableAdapter.UpdateParValByParNb(Convert.ToInt64(NumericUpDown_par_temp_i.Value), 1)
        fHeizparameterUpdateLabel()
    End Sub

    Private Sub NumericUpDown_par_boiler_i_ueberhitzt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_par_boiler_i_ueberhitzt.ValueChanged
        If bInitDone = True Then Me.T_ParTableAdapter.UpdateParValByParNb(Convert.ToInt64(NumericUpDown_par_boiler_i_ueberhitzt.Value), 60)
        fHeizparameterUpdateLabel()
    End Sub

    Private Sub NumericUpDown_par_komp_i_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_par_komp_i.ValueChanged
        If bInitDone = True Then Me.T_ParTableAdapter.UpdateParValByParNb(Convert.ToInt64(NumericUpDown_par_komp_i.Value), 116)
        fHeizparameterUpdateLabel()
    End Sub

    Private Sub NumericUpDown_par_heizt_auf_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_par_heizt_auf.ValueChanged
        If bInitDone = True Then Me.T_ParTableAdapter.UpdateParValByParNb(Convert.ToInt64(NumericUpDown_par_heizt_auf.Value), 96)
        fHeizparameterUpdateLabel()
    End Sub

    Private Sub NumericUpDown_par_temp_e_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_par_temp_e.ValueChanged
        If bInitDone = True Then Me.T_ParTableAdapter.UpdateParValByParNb(Convert.ToInt64(NumericUpDown_par_temp_e.Value), 32)
        fHeizparameterUpdateLabel()
    End Sub

    Private Sub NumericUpDown_par_heizung_aus_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_par_heizung_aus.ValueChanged
        If bInitDone = True Then Me.T_ParTableAdapter.UpdateParValByParNb(Convert.ToInt64(NumericUpDown_par_heizung_aus.Value), 40)
        fHeizparameterUpdateLabel()
    End Sub

    Private Sub NumericUpDown_par_boiler_e_ueberhitzt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_par_boiler_e_ueberhitzt.ValueChanged
        If bInitDone = True Then Me.T_ParTableAdapter.UpdateParValByParNb(Convert.ToInt64(NumericUpDown_par_boiler_e_ueberhitzt.Value), 41)
        fHeizparameterUpdateLabel()
    End Sub

    Private Sub NumericUpDown_par_komp_e_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_par_komp_e.ValueChanged
        If bInitDone = True Then Me.T_ParTableAdapter.UpdateParValByParNb(Convert.ToInt64(NumericUpDown_par_komp_e.Value), 117)
        fHeizparameterUpdateLabel()
    End Sub

    Private Sub NumericUpDown_par_temp_30s_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_par_temp_30s.ValueChanged
        If bInitDone = True Then Me.T_ParTableAdapter.UpdateParValByParNb(Convert.ToInt64(NumericUpDown_par_temp_30s.Value), 42)
        fHeizparameterUpdateLabel()
    End Sub

    Private Sub NumericUpDown_par_temp_60s_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_par_temp_60s.ValueChanged
        If bInitDone = True Then Me.T_ParTableAdapter.UpdateParValByParNb(Convert.ToInt64(NumericUpDown_par_temp_60s.Value), 43)
        fHeizparameterUpdateLabel()
    End Sub

    Private Sub NumericUpDown_par_temp_120s_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_par_temp_120s.ValueChanged
        If bInitDone = True Then Me.T_ParTableAdapter.UpdateParValByParNb(Convert.ToInt64(NumericUpDown_par_temp_120s.Value), 44)
        fHeizparameterUpdateLabel()
    End Sub

    Private Sub NumericUpDown_par_heiz_komp_flow_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_par_heiz_komp_flow.ValueChanged
        If bInitDone = True Then Me.T_ParTableAdapter.UpdateParValByParNb(Convert.ToInt64(NumericUpDown_par_heiz_komp_flow.Value), 45)
        fHeizparameterUpdateLabel()
    End Sub

    Private Sub NumericUpDown_par_heiz_komp_delta_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_par_heiz_komp_delta.ValueChanged
        If bInitDone = True Then Me.T_ParTableAdapter.UpdateParValByParNb(Convert.ToInt64(NumericUpDown_par_heiz_komp_delta.Value), 46)
        fHeizparameterUpdateLabel()
    End Sub

    ''' <summary>
    ''' This handler has no bInitDone check. SelectedIndexChanged also fires when code sets the
    ''' index, so setting this box in code writes parameter 118 as well.
    ''' </summary>
    Private Sub ComboBox_par_getraenk_blockade_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_par_getraenk_blockade.SelectedIndexChanged
        Me.T_ParTableAdapter.UpdateParValByParNb(ComboBox_par_getraenk_blockade.SelectedIndex, 118)
    End Sub

#End Region

#Region "Becherwerk"
    ''' <summary>
    ''' Each of these combo boxes stores its list index under the parameter number that also appears
    ''' in its control name, here 80. Like the box above, they use SelectedIndexChanged without a
    ''' bInitDone check.
    ''' </summary>
    Private Sub ComboBox_par80_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_par80.SelectedIndexChanged
        Me.T_ParTableAdapter.UpdateParValByParNb(ComboBox_par80.SelectedIndex, 80)
    End Sub

    Private Sub ComboBox_par81_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_par81.SelectedIndexChanged
        Me.T_ParTableAdapter.UpdateParValByParNb(ComboBox_par81.SelectedIndex, 81)
    End Sub

    Private Sub ComboBox_par143_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_par143.SelectedIndexChanged
        Me.T_ParTableAdapter.UpdateParValByParNb(ComboBox_par143.SelectedIndex, 143)
    End Sub

    Private Sub ComboBox_par146_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_par146.SelectedIndexChanged
        Me.T_ParTableAdapter.UpdateParValByParNb(ComboBox_par146.SelectedIndex, 146)
    End Sub

    Private Sub ComboBox_par48_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_par48.SelectedIndexChanged
        Me.T_ParTableAdapter.UpdateParValByParNb(ComboBox_par48.SelectedIndex, 48)
    End Sub

    ''' <summary>
    ''' Same pattern as the heating values: the value is written only after init, then the
    ''' Becherwerk labels are refreshed. The parameter number again matches the control name.
    ''' </summary>
    Private Sub NumericUpDown_par4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_par4.ValueChanged
        If bInitDone = True Then Me.T_ParTableAdapter.UpdateParValByParNb(Convert.ToInt64(NumericUpDown_par4.Value), 4)
        fBecherwerkUpdateLabel()
    End Sub

    Private Sub NumericUpDown_par8_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_par8.ValueChanged
        If bInitDone = True Then Me.T_ParTableAdapter.UpdateParValByParNb(Convert.ToInt64(NumericUpDown_par8.Value), 8)
        fBecherwerkUpdateLabel()
    End Sub

    Private Sub NumericUpDown_par5_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_par5.ValueChanged
        If bInitDone = True Then Me.T_ParTableAdapter.UpdateParValByParNb(Convert.ToInt64(NumericUpDown_par5.Value), 5)
        fBecherwerkUpdateLabel()
    End Sub

    Private Sub NumericUpDown_par16_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_par16.ValueChanged
        If bInitDone = True Then Me.T_ParTableAdapter.UpdateParValByParNb(Convert.ToInt64(NumericUpDown_par16.Value), 16)
        fBecherwerkUpdateLabel()
    End Sub

    Private Sub NumericUpDown_par12_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_par12.ValueChanged
        If bInitDone = True Then Me.T_ParTableAdapter.UpdateParValByParNb(Convert.ToInt64(NumericUpDown_par12.Value), 12)
        fBecherwerkUpdateLabel()
    End Sub

    Private Sub NumericUpDown_par7_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_par7.ValueChanged
        If bInitDone = True Then Me.T_ParTableAdapter.UpdateParValByParNb(Convert.ToInt64(NumericUpDown_par7.Value), 7)
        fBecherwerkUpdateLabel()
    End Sub

    Private Sub NumericUpDown_par9_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_par9.ValueChanged
        If bInitDone = True Then Me.T_ParTableAdapter.UpdateParValByParNb(Convert.ToInt64(NumericUpDown_par9.Value), 9)
        fBecherwerkUpdateLabel()
    End Sub

    Private Sub NumericUpDown_par15_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_par15.ValueChanged
        If bInitDone = True Then Me.T_ParTableAdapter.UpdateParValByParNb(Convert.ToInt64(NumericUpDown_par15.Value), 15)
        fBecherwerkUpdateLabel()
    End Sub

    Private Sub NumericUpDown_par119_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_par119.ValueChanged
        If bInitDone = True Then Me.T_ParTableAdapter.UpdateParValByParNb(Convert.ToInt64(NumericUpDown_par119.Value), 119)
        fBecherwerkUpdateLabel()
    End Sub

    Private Sub NumericUpDown_par101_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_par101.ValueChanged
        If bInitDone = True Then Me.T_ParTableAdapter.UpdateParValByParNb(Convert.ToInt64(NumericUpDown_par101.Value), 101)
        fBecherwerkUpdateLabel()
    End Sub

    Private Sub NumericUpDown_par100_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_par100.ValueChanged
        If bInitDone = True Then Me.T_ParTableAdapter.UpdateParValByParNb(Convert.ToInt64(NumericUpDown_par100.Value), 100)
        fBecherwerkUpdateLabel()
    End Sub

    Private Sub NumericUpDown_par106_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_par106.ValueChanged
        If bInitDone = True Then Me.T_ParTableAdapter.UpdateParValByParNb(Convert.ToInt64(NumericUpDown_par106.Value), 106)
        fBecherwerkUpdateLabel()
    End Sub

#End Region

#Region "Mahlwerkmotor"
    ''' <summary>
    ''' Stores the selected list index as the value of parameter 64.
    ''' </summary>
    Private Sub ComboBox_par64_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_par64.SelectedIndexChanged
        Me.T_ParTableAdapter.UpdateParValByParNb(CLng(ComboBox_par64.SelectedIndex), CLng(64))
    End Sub
    ''' <summary>
    ''' Parameters 37 to 39 follow the same pattern: the value is written only after init, and the
    ''' grinder labels are always refreshed through fMahlwerkUpdateLabel. The piston values below
    ''' share that refresh.
    ''' </summary>
    Private Sub NumericUpDown_par39_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown_par39.ValueChanged
        If bInitDone = True Then Me.T_ParTableAdapter.UpdateParValByParNb(Convert.ToInt64(NumericUpDown_par39.Value), 39)
        fMahlwerkUpdateLabel()
    End Sub

    Private Sub NumericUpDown_par37_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown_par37.ValueChanged
        If bInitDone = True Then Me.T_ParTableAdapter.UpdateParValByParNb(Convert.ToInt64(NumericUpDown_par37.Value), 37)
        fMahlwerkUpdateLabel()
    End Sub

    Private Sub NumericUpDown_par38_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown_par38.ValueChanged
        If bInitDone = True Then Me.T_ParTableAdapter.UpdateParValByParNb(Convert.ToInt64(NumericUpDown_par38.Value), 38)
        fMahlwerkUpdateLabel()
    End Sub

#End Region

#Region "Mahlwerk Kolben"
    Private Sub NumericUpDown_par121_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown_par121.ValueChanged
        ' Written only after init, like the other grinder values. fMahlwerkUpdateLabel runs either
        ' way.
        If bInitDone = True Then Me.T_ParTableAdapter.UpdateParValByParNb(Convert.ToInt64(NumericUpDown_par121.Value), 121)
        fMahlwerkUpdateLabel()
    End Sub

    Private Sub NumericUpDown_par122_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown_par122.ValueChanged
        ' P122 has no label of its own; the call keeps the grinder labels current like its siblings.
        If bInitDone = True Then Me.T_ParTableAdapter.UpdateParValByParNb(Convert.ToInt64(NumericUpDown_par122.Value), 122)
        fMahlwerkUpdateLabel()
    End Sub

    Private Sub NumericUpDown_par123_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown_par123.ValueChanged
        If bInitDone = True Then Me.T_ParTableAdapter.UpdateParValByParNb(Convert.ToInt64(NumericUpDown_par123.Value), 123)
        fMahlwerkUpdateLabel()
    End Sub

#End Region

#Region "Externe SPI"
    Private Sub ComboBox_spi1_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_spi1.SelectionChangeCommitted
        ' As for the other combo boxes filled by fLoadExterneSPI, the list index is the stored
        ' value. SelectionChangeCommitted fires only on user changes, so loading writes nothing.
        Me.T_ParTableAdapter.UpdateParValByParNb(ComboBox_spi1.SelectedIndex, 135)
    End Sub

    ''' <summary>
    ''' Each of these combo boxes stores its index under its own parameter. The spi boxes use 135 to
    ''' 137, the schiebetuer boxes 138 and 139, and the liddispenser boxes 140 and 141.
    ''' </summary>
    Private Sub ComboBox_spi2_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_spi2.SelectionChangeCommitted
        Me.T_ParTableAdapter.UpdateParValByParNb(ComboBox_spi2.SelectedIndex, 136)
    End Sub

    Private Sub ComboBox_spi3_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_spi3.SelectionChangeCommitted
        Me.T_ParTableAdapter.UpdateParValByParNb(ComboBox_spi3.SelectedIndex, 137)
    End Sub

    Private Sub ComboBox_schiebetuer_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_schiebetuer.SelectionChangeCommitted
        Me.T_ParTableAdapter.UpdateParValByParNb(ComboBox_schiebetuer.SelectedIndex, 138)
    End Sub

    Private Sub ComboBox_schiebetuer_led_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_schiebetuer_led.SelectionChangeCommitted
        Me.T_ParTableAdapter.UpdateParValByParNb(ComboBox_schiebetuer_led.SelectedIndex, 139)
    End Sub

    Private Sub ComboBox_liddispenser1_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_liddispenser1.SelectionChangeCommitted
        Me.T_ParTableAdapter.UpdateParValByParNb(ComboBox_liddispenser1.SelectedIndex, 140)
    End Sub

    Private Sub ComboBox_liddispenser2_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_liddispenser2.SelectionChangeCommitted
        Me.T_ParTableAdapter.UpdateParValByParNb(ComboBox_liddispenser2.SelectedIndex, 141)
    End Sub

    Private Sub NumericUpDown_position_offen_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_position_offen.ValueChanged
        ' Written only after init, as in the other tabs. fExterneSPIUpdateLabel runs either way.
        If bInitDone = True Then Me.T_ParTableAdapter.UpdateParValByParNb(Convert.ToInt64(NumericUpDown_position_offen.Value), 127)
        fExterneSPIUpdateLabel()
    End Sub

    ''' <summary>
    ''' The remaining numeric values use parameters 128 to 132 in control order, and the
    ''' liddispenser timeout uses 142.
    ''' </summary>
    Private Sub NumericUpDown_geschwindigkeit_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_geschwindigkeit.ValueChanged
        If bInitDone = True Then Me.T_ParTableAdapter.UpdateParValByParNb(Convert.ToInt64(NumericUpDown_geschwindigkeit.Value), 128)
        fExterneSPIUpdateLabel()
    End Sub

    Private Sub NumericUpDown_beschleunigung_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_beschleunigung.ValueChanged
        If bInitDone = True Then Me.T_ParTableAdapter.UpdateParValByParNb(Convert.ToInt64(NumericUpDown_beschleunigung.Value), 129)
        fExterneSPIUpdateLabel()
    End Sub

    Private Sub NumericUpDown_abbremsung_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_abbremsung.ValueChanged
        If bInitDone = True Then Me.T_ParTableAdapter.UpdateParValByParNb(Convert.ToInt64(NumericUpDown_abbremsung.Value), 130)
        fExterneSPIUpdateLabel()
    End Sub

    Private Sub NumericUpDown_kraft_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_kraft.ValueChanged
        If bInitDone = True Then Me.T_ParTableAdapter.UpdateParValByParNb(Convert.ToInt64(NumericUpDown_kraft.Value), 131)
        fExterneSPIUpdateLabel()
    End Sub

    Private Sub NumericUpDown_schiebetuer_timeout_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_schiebetuer_timeout.ValueChanged
        If bInitDone = True Then Me.T_ParTableAdapter.UpdateParValByParNb(Convert.ToInt64(NumericUpDown_schiebetuer_timeout.Value), 132)
        fExterneSPIUpdateLabel()
    End Sub

    Private Sub NumericUpDown_liddispenser_timeout_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_liddispenser_timeout.ValueChanged
        If bInitDone = True Then Me.T_ParTableAdapter.UpdateParValByParNb(Convert.ToInt64(NumericUpDown_liddispenser_timeout.Value), 142)
        fExterneSPIUpdateLabel()
    End Sub

#End Region

    ''' <summary>
    ''' No mixer cell is marked, so every cell keeps the normal or alternating row colour, set back
    ''' the way the other grids reset a cell they do not mark.
    ''' </summary>
    Private Sub DataGrid_Mixer_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGrid_Mixer.CellFormatting
        ' Even row indices take the default colours and odd ones the alternating colours, so row 3
        ' gets the AlternatingRowsDefaultCellStyle colours. Setting the cell's own Style replaces
        ' any per-cell colour set earlier.
        If e.RowIndex Mod 2 = 0 Then
            DataGrid_Mixer.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.BackColor = DataGrid_Mixer.DefaultCellStyle.BackColor
            DataGrid_Mixer.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.SelectionBackColor = DataGrid_Mixer.DefaultCellStyle.SelectionBackColor
        Else
            DataGrid_Mixer.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.BackColor = DataGrid_Mixer.AlternatingRowsDefaultCellStyle.BackColor
            DataGrid_Mixer.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.SelectionBackColor = DataGrid_Mixer.AlternatingRowsDefaultCellStyle.SelectionBackColor
        End If
    End Sub

End Class
