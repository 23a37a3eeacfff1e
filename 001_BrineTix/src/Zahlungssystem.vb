' Sets up the payment-system settings page and saves each edit straight to the parameter table.
' fLoadTextsZahlungssystem fills tab, group, grid-header and label captions in the chosen
' language. Captions come from fixed row positions of gKonfTexteTable (column gLangString) or from
' fGetParText. Each editor handler writes a parameter through
' T_ParTableAdapter.UpdateParValByParNb(value, parameter number). Text boxes use a
' Validating/Validated pair, so a value is saved only after it passes the check. The product price
' grid colours its PR_Nr cells according to the global gTastatur, using the shared gColor palette.
Option Explicit On

Imports System.ComponentModel

Partial Class Zahlungssystem
    Inherits System.Windows.Forms.UserControl


    'Texts are loaded from DB depending on the selected language
    Public Function fLoadTextsZahlungssystem() As Int32
        ' Shared by the input-channel header loop and the touch-page loop further down.
        Dim i As Integer

        ' Reiter
        Tab_Einstellungen.Text = gKonfTexteTable.Rows(11)(gLangString).ToString() 'Einstellungen
        Tab_Preise.Text = gKonfTexteTable.Rows(84)(gLangString).ToString() 'Preise

        ' Gruppierung
        GroupBox_Zahlungssystem.Text = gKonfTexteTable.Rows(8)(gLangString).ToString() 'Allgemeine Einstellungen
        GroupBox_Cashless.Text = gKonfTexteTable.Rows(310)(gLangString).ToString() 'Cashless
        GroupBox_Muenzpruefer.Text = gKonfTexteTable.Rows(102)(gLangString).ToString() 'Muenzpruefer
        GroupBox_Muenzpruefer_Parallel.Text = gKonfTexteTable.Rows(86)(gLangString).ToString()  'Muenzwertigkeiten / Muenzsperre
        GroupBox_Preise.Text = gKonfTexteTable.Rows(84)(gLangString).ToString() 'Preise
        GroupBox_PreisProdukt.Text = gKonfTexteTable.Rows(85)(gLangString).ToString() 'Pro Produkt

        'Grids
        '   Münzsperre
        DataGrid_Muenzsperre.Columns.Item("MP_Zustand").HeaderText = gKonfTexteTable.Rows(87)(gLangString).ToString() 'Zustand
        ' Columns MP_1 to MP_14 all get the same caption with the channel number appended, so
        ' column "MP_3" shows the caption followed by "3".
        For i = 1 To 14
            DataGrid_Muenzsperre.Columns.Item("MP_" & i).HeaderText = gKonfTexteTable.Rows(21)(gLangString).ToString() & i 'Eingangskanal
        Next
        '   Münzwertigkeit / Preis ParNr
        DataGrid_Muenzwertigkeiten.Columns.Item("CoinNb").HeaderText = gKonfTexteTable.Rows(21)(gLangString).ToString() 'Eingangskanal
        DataGrid_Muenzwertigkeiten.Columns.Item("CoinVal").HeaderText = gKonfTexteTable.Rows(88)(gLangString).ToString() 'Münzwert
        '   Preise
        DataGrid_Preise.Columns.Item("PR_PriceNb").HeaderText = gKonfTexteTable.Rows(21)(gLangString).ToString() 'Eingangskanal
        DataGrid_Preise.Columns.Item("PR_Bar").HeaderText = gKonfTexteTable.Rows(89)(gLangString).ToString() 'Bar
        DataGrid_Preise.Columns.Item("PR_CH1").HeaderText = gKonfTexteTable.Rows(90)(gLangString).ToString() 'Kartenhalter 1
        DataGrid_Preise.Columns.Item("PR_CH2").HeaderText = gKonfTexteTable.Rows(91)(gLangString).ToString() 'Kartenhalter 2
        '   Preis pro Produkt
        DataGrid_PreisProdukt.Columns.Item("PR_Nr").HeaderText = gKonfTexteTable.Rows(217)(gLangString).ToString() 'PRL
        DataGrid_PreisProdukt.Columns.Item("PR_Produkt").HeaderText = gKonfTexteTable.Rows(48)(gLangString).ToString() 'Produkt
        DataGrid_PreisProdukt.Columns.Item("PR_PriceNr").HeaderText = gKonfTexteTable.Rows(148)(gLangString).ToString()  'Eingangskanal
        DataGrid_PreisProdukt.Columns.Item("PR_Bar_2").HeaderText = gKonfTexteTable.Rows(89)(gLangString).ToString() 'Bar
        DataGrid_PreisProdukt.Columns.Item("PR_CH1_2").HeaderText = gKonfTexteTable.Rows(90)(gLangString).ToString() 'Kartenhalter 1
        DataGrid_PreisProdukt.Columns.Item("PR_CH2_2").HeaderText = gKonfTexteTable.Rows(91)(gLangString).ToString() 'Kartenhalter 2

        ' Parameter
        Label_Geldwechsel.Text = fGetParText(28) & ":"
        Label_Max_BarKredit.Text = fGetParText(23) & ":"
        Label_Max_Rueckgabe.Text = fGetParText(24) & ":"
        Label_Muenzformel.Text = fGetParText(26) & ":"
        Label_Muenzoffset.Text = fGetParText(25) & ":"
        Label_Muenzsperre.Text = gKonfTexteTable.Rows(97)(gLangString).ToString() & ":"
        Label_Multivend.Text = fGetParText(29) & ":"
        Label_Nachkommastellen.Text = fGetParText(21) & ":"
        Label_Rabatt_Becherstorno.Text = gKonfTexteTable.Rows(100)(gLangString).ToString() & ":"
        ' The caption embeds the value text of parameter 109 as read now, so it only changes when
        ' this method runs again.
        Label_Rabatt_Becher_S.Text = fGetParText(110) & " (" & fGetParValText(109, fGetParValue(109)) & "):"
        Label_Zuschlag_Becher_L.Text = fGetParText(103) & " (" & fGetParValText(102, fGetParValue(102)) & "):"
        Label_Waehrung.Text = fGetParText(20) & ":"
        Label_Zahlungssystem.Text = fGetParText(22) & ":"
        Label_CommGateway.Text = fGetParText(66) & ":"
        Label_ErweiterteProdNb.Text = fGetParText(124) & ":"
        Label_Muenzwertigkeiten.Text = gKonfTexteTable.Rows(103)(gLangString).ToString() & ":"
        Label_Zuschlag_Zucker.Text = fGetParText(111) & ":"
        Label_Kreditlimite_Jeton.Text = fGetParText(144) & ":"
        ' This caption is wrapped in parentheses and has no trailing colon, unlike the parameter
        ' labels around it.
        Label_Kein_Zuschlag_Wasser.Text = "(" & gKonfTexteTable.Rows(304)(gLangString).ToString() & ")"

        Label_timeout_mp.Text = fGetParText(13) & ":"
        Label_AlwaysIdle.Text = fGetParText(148) & ":"

        'Die Seitenzuordnung und Farbgestaltung nur bei der Touch anzeigen -> braucht auf Direkt wahnsinnig lang zum Laden!
        GroupBox_Legende.Text = gKonfTexteTable.Rows(212)(gLangString).ToString() 'Legende

        Label_PRL.Text = gKonfTexteTable.Rows(217)(gLangString).ToString() 'PRL
        Label_Preisleitung.Text = "=   " & gKonfTexteTable.Rows(216)(gLangString).ToString() 'Preisleitung

        ' All four legend rows are hidden first, so they stay hidden on non-touch keyboards. Touch
        ' mode shows only as many rows as there are pages.
        Label_Seite1.Visible = False
        Label_Seite2.Visible = False
        Label_Seite3.Visible = False
        Label_Seite4.Visible = False
        PictureBox_Seite1.Visible = False
        PictureBox_Seite2.Visible = False
        PictureBox_Seite3.Visible = False
        PictureBox_Seite4.Visible = False

        'Anz. Seiten Touch / Zuweisung der Farbe zu der Seite
        If gTastatur = eTastaturTyp.Touch Then
            Dim AnzSeiten As Integer
            ' Subtracting one gives the last zero-based row index. With three page rows the loop
            ' runs i = 0..2 and shows Seite1 to Seite3. With no rows it gives -1, and the loop
            ' does not run.
            AnzSeiten = T_Touch_SeitenTableAdapter.GetCountOfRows() - 1
            For i = 0 To AnzSeiten
                If i = 0 Then
                    Label_Seite1.Visible = True
                    ' GetData is called inside each branch, so the page table is fetched again for
                    ' every legend row. The colour uses the same index i, so legend colour and
                    ' grid colour line up.
                    Label_Seite1.Text = "=   " & T_Touch_SeitenTableAdapter.GetData.Rows(i)(gLangString).ToString()
                    PictureBox_Seite1.Visible = True
                    PictureBox_Seite1.BackColor = gColor(i)
                ElseIf i = 1 Then
                    Label_Seite2.Visible = True
                    Label_Seite2.Text = "=   " & T_Touch_SeitenTableAdapter.GetData.Rows(i)(gLangString).ToString()
                    PictureBox_Seite2.Visible = True
                    PictureBox_Seite2.BackColor = gColor(i)
                ElseIf i = 2 Then
                    Label_Seite3.Visible = True
                    Label_Seite3.Text = "=   " & T_Touch_SeitenTableAdapter.GetData.Rows(i)(gLangString).ToString()
                    PictureBox_Seite3.Visible = True
                    PictureBox_Seite3.BackColor = gColor(i)
                Else
                    ' Every index from 3 upward lands in this branch, so with more than four pages
                    ' the fourth label ends up showing the last row.
                    Label_Seite4.Visible = True
                    Label_Seite4.Text = "=   " & T_Touch_SeitenTableAdapter.GetData.Rows(i)(gLangString).ToString()
                    PictureBox_Seite4.Visible = True
                    PictureBox_Seite4.BackColor = gColor(i)
                End If
            Next

        End If
        ' The return value is always 1; no path reports a failure.
        Return 1
    End Function

    Private Sub TabControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TabControl.SelectedIndexChanged
        ' Keeps the selected tab index in a global so code outside this control can read which tab
        ' is open.
        gZahlungssyst_OpenTab = TabControl.SelectedIndex
    End Sub

    Private Sub ComboBox_CommGateway_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox_CommGateway.SelectionChangeCommitted
        ' The selected position itself is stored as the parameter value (first item = 0), so item
        ' order must match the parameter encoding. SelectionChangeCommitted fires only on a user
        ' choice, not when code sets SelectedIndex, so filling the combos does not write back.
        T_ParTableAdapter.UpdateParValByParNb(ComboBox_CommGateway.SelectedIndex, 66)
    End Sub

    Private Sub ComboBox_ErweiterteProdNb_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox_ErweiterteProdNb.SelectionChangeCommitted
        T_ParTableAdapter.UpdateParValByParNb(ComboBox_ErweiterteProdNb.SelectedIndex, 124)
    End Sub

    Private Sub ComboBox_Geldwechsel_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox_Geldwechsel.SelectionChangeCommitted
        T_ParTableAdapter.UpdateParValByParNb(ComboBox_Geldwechsel.SelectedIndex, 28)
    End Sub

    Private Sub ComboBox_Muenzformel_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox_Muenzformel.SelectionChangeCommitted
        T_ParTableAdapter.UpdateParValByParNb(ComboBox_Muenzformel.SelectedIndex, 26)
    End Sub

    Private Sub ComboBox_Multivend_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox_Multivend.SelectionChangeCommitted
        T_ParTableAdapter.UpdateParValByParNb(ComboBox_Multivend.SelectedIndex, 29)
    End Sub

    Private Sub ComboBox_Nachkommastellen_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox_Nachkommastellen.SelectionChangeCommitted
        T_ParTableAdapter.UpdateParValByParNb(ComboBox_Nachkommastellen.SelectedIndex, 21)
    End Sub

    Private Sub ComboBox_Waehrung_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox_Waehrung.SelectionChangeCommitted
        T_ParTableAdapter.UpdateParValByParNb(ComboBox_Waehrung.SelectedIndex, 20)
    End Sub

    Private Sub ComboBox_Zahlungssystem_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox_Zahlungssystem.SelectionChangeCommitted
        T_ParTableAdapter.UpdateParValByParNb(ComboBox_Zahlungssystem.SelectedIndex, 22)
    End Sub


    Private Sub ComboBox_Always_Idle_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles ComboBox_AlwaysIdle.SelectionChangeCommitted
        T_ParTableAdapter.UpdateParValByParNb(ComboBox_AlwaysIdle.SelectedIndex, 148)
    End Sub

    Private Sub DataGrid_PreisProdukt_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGrid_PreisProdukt.CellFormatting
        ' On direct keyboards the cell colour follows PR_Key bands. Up to &H72 (114) is green, 115
        ' to 138 is salmon, 139 to 162 is khaki, and anything higher is plum. For example, key 128
        ' passes the first test, fails it, and is ≤ 138, so it gets LightSalmon.
        If gTastatur = eTastaturTyp.Direkt_14 Or gTastatur = eTastaturTyp.Direkt_16 Or gTastatur = eTastaturTyp.Direkt_24 Then

            If e.ColumnIndex = DataGrid_PreisProdukt.Columns.Item("PR_Nr").Index Then
                If DataGrid_PreisProdukt.Rows(e.RowIndex).Cells("PR_Key").Value <= &H72 Then
                    ' SelectionBackColor is set to the same colour so a selected row keeps its
                    ' band colour.
                    DataGrid_PreisProdukt.Rows(e.RowIndex).Cells("PR_Nr").Style.BackColor = Color.LightGreen
                    DataGrid_PreisProdukt.Rows(e.RowIndex).Cells("PR_Nr").Style.SelectionBackColor = Color.LightGreen
                ElseIf DataGrid_PreisProdukt.Rows(e.RowIndex).Cells("PR_Key").Value <= &H8A Then
                    DataGrid_PreisProdukt.Rows(e.RowIndex).Cells("PR_Nr").Style.BackColor = Color.LightSalmon
                    DataGrid_PreisProdukt.Rows(e.RowIndex).Cells("PR_Nr").Style.SelectionBackColor = Color.LightSalmon
                ElseIf DataGrid_PreisProdukt.Rows(e.RowIndex).Cells("PR_Key").Value <= &HA2 Then
                    DataGrid_PreisProdukt.Rows(e.RowIndex).Cells("PR_Nr").Style.BackColor = Color.Khaki
                    DataGrid_PreisProdukt.Rows(e.RowIndex).Cells("PR_Nr").Style.SelectionBackColor = Color.Khaki
                Else
                    DataGrid_PreisProdukt.Rows(e.RowIndex).Cells("PR_Nr").Style.BackColor = Color.Plum
                    DataGrid_PreisProdukt.Rows(e.RowIndex).Cells("PR_Nr").Style.SelectionBackColor = Color.Plum
                End If
            End If
        ElseIf gTastatur = eTastaturTyp.Touch Then
            If e.ColumnIndex = DataGrid_PreisProdukt.Columns.Item("PR_Nr").Index Then
                'Abhängig von der Zuteilung des Produkts auf die Touchseite -> wird dazu verwendet die Farbe zuzuweisen
                Dim Seite As Integer = (DataGrid_PreisProdukt.Rows(e.RowIndex).Cells("PR_Nr").Value \ 20) + 1
                DataGrid_PreisProdukt.Rows(e.RowIndex).Cells("PR_Nr").Style.BackColor = gColor(Seite - 1)
                DataGrid_PreisProdukt.Rows(e.RowIndex).Cells("PR_Nr").Style.SelectionBackColor = gColor(Seite - 1)

                Dim r As Integer = gColor(Seite - 1).R
                Dim g As Integer = gColor(Seite - 1).G
                Dim b As Integer = gColor(Seite - 1).B
                ' Weighted luminance of the page colour. For pure blue (0,0,255) it gives 0.0722 ×
                ' 255 ≈ 18.4, which is below 127, so the text turns white. Lighter colours leave
                ' ForeColor unchanged.
                If (0.2126 * r + 0.7152 * g + 0.0722 * b) < 127 Then
                    DataGrid_PreisProdukt.Rows(e.RowIndex).Cells("PR_Nr").Style.ForeColor = Color.White
                End If
            End If
        End If
    End Sub

    Private Sub TextBox_Zuschlag_Bechergroesse_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles TextBox_Zuschlag_Becher_L.Validating
        ' The numeric check comes before CInt, so a non-number cancels the edit and keeps focus
        ' instead of throwing. IsNumeric also accepts decimals: "2.5" passes, and CInt rounds it
        ' to 2.
        If Not IsNumeric(TextBox_Zuschlag_Becher_L.Text) Then
            e.Cancel = True
            Return
        End If
        ' fValidateParValue's result is used directly as Cancel, so True means parameter 103
        ' rejects the value. Validated runs only when Cancel stays False.
        e.Cancel = fValidateParValue(103, CInt(TextBox_Zuschlag_Becher_L.Text))
    End Sub

    Private Sub TextBox_Zuschlag_Bechergroesse_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox_Zuschlag_Becher_L.Validated
        ' Reached only after Validating accepted the text, so this CInt sees numeric input and
        ' saves the same rounded value that was checked.
        T_ParTableAdapter.UpdateParValByParNb(CInt(TextBox_Zuschlag_Becher_L.Text), 103)
    End Sub

    ''' <summary>
    ''' Same check-then-save pair as above, for parameter 110.
    ''' </summary>
    Private Sub TextBox_Rabatt_kleine_Port_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles TextBox_Rabatt_Becher_S.Validating
        If Not IsNumeric(TextBox_Rabatt_Becher_S.Text) Then
            e.Cancel = True
            Return
        End If
        ' A True result keeps focus in the box, and the Validated save below is skipped.
        e.Cancel = fValidateParValue(110, CInt(TextBox_Rabatt_Becher_S.Text))
    End Sub

    Private Sub TextBox_Rabatt_kleine_Port_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox_Rabatt_Becher_S.Validated
        T_ParTableAdapter.UpdateParValByParNb(CInt(TextBox_Rabatt_Becher_S.Text), 110)
    End Sub

    ''' <summary>
    ''' Same check-then-save pair, for parameter 111.
    ''' </summary>
    Private Sub TextBox_Zuschlag_Zucker_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles TextBox_Zuschlag_Zucker.Validating
        If Not IsNumeric(TextBox_Zuschlag_Zucker.Text) Then
            e.Cancel = True
            Return
        End If
        e.Cancel = fValidateParValue(111, CInt(TextBox_Zuschlag_Zucker.Text))
    End Sub

    Private Sub TextBox_Zuschlag_Zucker_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox_Zuschlag_Zucker.Validated
        T_ParTableAdapter.UpdateParValByParNb(CInt(TextBox_Zuschlag_Zucker.Text), 111)
    End Sub

    ''' <summary>
    ''' Same check-then-save pair, for parameter 144.
    ''' </summary>
    Private Sub TextBox_Kreditlimite_Jeton_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles TextBox_Kreditlimite_Jeton.Validating
        If Not IsNumeric(TextBox_Kreditlimite_Jeton.Text) Then
            e.Cancel = True
            Return
        End If
        e.Cancel = fValidateParValue(144, CInt(TextBox_Kreditlimite_Jeton.Text))
    End Sub

    Private Sub TextBox_Kreditlimite_Jeton_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox_Kreditlimite_Jeton.Validated
        ' Saves the value that the Validating handler for 144 just accepted.
        T_ParTableAdapter.UpdateParValByParNb(CInt(TextBox_Kreditlimite_Jeton.Text), 144)
    End Sub

    Public Sub fZahlsystemUpdateLabel()
        ' The control value is taken as tens of milliseconds and shown in seconds. A value of 250
        ' gives 250 × 10 / 1000 = 2.5 → "= 2.5s", and 300 gives "= 3s" because the "0.#" format
        ' drops a zero decimal. The method is public so other code can refresh the label after
        ' setting the value.
        Label_val_timeout_mp.Text = "= " & (NumericUpDown_timeout_mp.Value * 10 / 1000).ToString("0.#") & "s"
    End Sub

    Private Sub NumericUpDown_timeout_mp_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown_timeout_mp.ValueChanged
        ' ValueChanged also fires when code sets Value, so loading a value here writes it back to
        ' parameter 13. Convert.ToInt32 rounds the decimal control value before it is saved.
        T_ParTableAdapter.UpdateParValByParNb(Convert.ToInt32(NumericUpDown_timeout_mp.Value), 13)
        ' The label is refreshed after saving, so the seconds text always follows the current
        ' control value.
        fZahlsystemUpdateLabel()
    End Sub
End Class
