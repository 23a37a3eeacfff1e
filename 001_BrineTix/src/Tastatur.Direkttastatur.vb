' Edits the keypad setup through the Tastatur control's grids, combo boxes and buttons. Each
' handler reads the current grid row and writes its changes through the table adapters. It then
' reloads the affected grid with fLoad_DirektTabelle, fLoad_VorwahlTabelle or fLoad_ZehnerTabelle
' so the view shows what is stored. A direct key and its partner row at key + 48 are kept in step:
' recipe, grinder and delete actions write both rows, while edits to other columns touch only the
' base row. Recipe and grinder edits hand the reload to ReloadDataGridBackgroundWorker and pass
' the row to reselect through the shared gIndex.
Imports System.Text
''' <summary>
''' Partial Class Tastatur
''' </summary>
''' <remarks>Tastatur Konfiguration Direkt und Zehner Tastatur</remarks>
Partial Public Class Tastatur
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Handle Vorwahl Table End Edit Event
    ''' </summary>
    ''' <param name="sender">Not Used</param>
    ''' <param name="e">Not Used</param>
    ''' <remarks></remarks>
    Private Sub DataGrid_Vorwahl_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGrid_Vorwahl.CellEndEdit
        Dim lKey As Integer
        Dim lOptionNb As Integer
        Dim bTextEmpty(40) As Byte

        lKey = DataGrid_Vorwahl.CurrentRow.Cells("V_Key").Value
        ' The key comes from V_Key of the edited row, and the option number comes from the
        ' selected V_Vorwahl text, mapped back through the Options selection list.
        lOptionNb = Functions.fGetAuswahlNbByText(Defines.eAuswahl.Options, DataGrid_Vorwahl.CurrentRow.Cells("V_Vorwahl").Value.ToString)


        ' The option number is stored for the key before any other step, even when it is 0 or
        ' below, so clearing the selection also updates the stored option.
        T_KeyConvTableAdapter.UpdateOptionDirByKey(lOptionNb, lKey)
        ' Only a positive option number resets the four rows at the cTAST_DIR_* offsets plus lKey.
        ' Each gets product 0 with the defaults 1, 1, 0, 1, 0, then the encoded empty string in
        ' all six text columns, grinder 0 and price number 1.
        If lOptionNb > 0 Then
            'Tasten der Vorwahl zurücksetzen
            T_TastaturenTableAdapter.UpdateDirTast(0, 1, 1, 0, 1, 0, cTAST_DIR_ERST_OFFSET + lKey)
            T_TastaturenTableAdapter.UpdateDirTast(0, 1, 1, 0, 1, 0, cTAST_DIR_ZWEIT_OFFSET + lKey)
            T_TastaturenTableAdapter.UpdateDirTast(0, 1, 1, 0, 1, 0, cTAST_DIR_ERST_OPTION_OFFSET + lKey)
            T_TastaturenTableAdapter.UpdateDirTast(0, 1, 1, 0, 1, 0, cTAST_DIR_ZWEIT_OPTION_OFFSET + lKey)

            bTextEmpty = System.Text.Encoding.Default.GetBytes("")
            T_TastaturenTableAdapter.UpdateTextByKey(bTextEmpty, bTextEmpty, bTextEmpty, bTextEmpty, bTextEmpty, bTextEmpty, cTAST_DIR_ERST_OFFSET + lKey)
            T_TastaturenTableAdapter.UpdateTextByKey(bTextEmpty, bTextEmpty, bTextEmpty, bTextEmpty, bTextEmpty, bTextEmpty, cTAST_DIR_ZWEIT_OFFSET + lKey)
            T_TastaturenTableAdapter.UpdateTextByKey(bTextEmpty, bTextEmpty, bTextEmpty, bTextEmpty, bTextEmpty, bTextEmpty, cTAST_DIR_ERST_OPTION_OFFSET + lKey)
            T_TastaturenTableAdapter.UpdateTextByKey(bTextEmpty, bTextEmpty, bTextEmpty, bTextEmpty, bTextEmpty, bTextEmpty, cTAST_DIR_ZWEIT_OPTION_OFFSET + lKey)

            T_TastaturenTableAdapter.UpdateMuehleByKey(0, cTAST_DIR_ERST_OFFSET + lKey)
            T_TastaturenTableAdapter.UpdateMuehleByKey(0, cTAST_DIR_ZWEIT_OFFSET + lKey)
            T_TastaturenTableAdapter.UpdateMuehleByKey(0, cTAST_DIR_ERST_OPTION_OFFSET + lKey)
            T_TastaturenTableAdapter.UpdateMuehleByKey(0, cTAST_DIR_ZWEIT_OPTION_OFFSET + lKey)

            T_TastaturenTableAdapter.UpdatePriceNbByKey(1, cTAST_DIR_ERST_OFFSET + lKey)
            T_TastaturenTableAdapter.UpdatePriceNbByKey(1, cTAST_DIR_ZWEIT_OFFSET + lKey)
            T_TastaturenTableAdapter.UpdatePriceNbByKey(1, cTAST_DIR_ERST_OPTION_OFFSET + lKey)
            T_TastaturenTableAdapter.UpdatePriceNbByKey(1, cTAST_DIR_ZWEIT_OPTION_OFFSET + lKey)


        End If
        ' The direct grid is reloaded in every case, so a change of the option number alone also
        ' shows up there.
        DataGrid_DirTastatur.DataSource = fLoad_DirektTabelle()

    End Sub

    ''' <summary>
    ''' Handle Tab Control Select Index Changed Event
    ''' </summary>
    ''' <param name="sender">Not Used</param>
    ''' <param name="e">Not Used</param>
    ''' <remarks></remarks>
    Private Sub TabControl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl.SelectedIndexChanged
        ' Selecting the direct-key tab reloads both of its grids; selecting any other tab reloads
        ' only the Zehner grid, with fLoad_ZehnerTabelle called with False.
        If TabControl.SelectedIndex = TabControl.TabPages.IndexOf(Tab_Direkttastatur) Then
            DataGrid_Vorwahl.DataSource = fLoad_VorwahlTabelle()
            DataGrid_DirTastatur.DataSource = fLoad_DirektTabelle()
        Else
            DataGrid_Zehner.DataSource = fLoad_ZehnerTabelle(False)
        End If

    End Sub

    ''' <summary>
    ''' Handle R Taste Combobox Changed Event
    ''' </summary>
    ''' <param name="sender">Not Used</param>
    ''' <param name="e">Not Used</param>
    ''' <remarks></remarks>
    Private Sub ComboBox_RTaste_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_RTaste.SelectedIndexChanged
        ' bInitDone stops the handler from writing while the control is still being filled,
        ' because setting a combo box selection from code also raises SelectedIndexChanged. Once
        ' it is set, the selected index is stored as the value of parameter 61.
        If bInitDone Then
            T_ParTableAdapter.UpdateParValByParNb(ComboBox_RTaste.SelectedIndex, 61)
        End If
    End Sub

    ''' <summary>
    ''' Handle Anzeige Combobox Changed Event
    ''' </summary>
    ''' <param name="sender">Not Used</param>
    ''' <param name="e">Not Used</param>
    ''' <remarks></remarks>
    Private Sub ComboBox_Anzeige_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Anzeige.SelectedIndexChanged
        ' Uses the same bInitDone guard as the R key box; the selected index is stored as
        ' parameter 89.
        If bInitDone Then
            T_ParTableAdapter.UpdateParValByParNb(ComboBox_Anzeige.SelectedIndex, 89)
        End If
    End Sub

    ''' <summary>
    ''' Handle Zweitbelegung Invers Combobox Changed Event
    ''' </summary>
    ''' <param name="sender">Not Used</param>
    ''' <param name="e">Not Used</param>
    ''' <remarks></remarks>
    Private Sub ComboBox_ZweitbelegungInvers_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_ZweitbelegungInvers.SelectedIndexChanged
        ' Uses the same bInitDone guard; the selected index is stored as parameter 56.
        If bInitDone Then
            T_ParTableAdapter.UpdateParValByParNb(ComboBox_ZweitbelegungInvers.SelectedIndex, 56)
        End If
    End Sub

    ''' <summary>
    ''' Handle Zweitbelegung Combobox Changed Event
    ''' </summary>
    ''' <param name="sender">Not Used</param>
    ''' <param name="e">Not Used</param>
    ''' <remarks></remarks>
    Private Sub ComboBox_Zweitbelegung_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Zweitbelegung.SelectedIndexChanged
        ' Uses the same bInitDone guard; the selected index is stored as parameter 78.
        If bInitDone Then
            T_ParTableAdapter.UpdateParValByParNb(ComboBox_Zweitbelegung.SelectedIndex, 78)
        End If
    End Sub

    ''' <summary>
    ''' Handle Zehner Loeschen Button Click
    ''' </summary>
    ''' <param name="sender">Not Used</param>
    ''' <param name="e">Not Used</param>
    ''' <remarks></remarks>
    Private Sub Button_ZehnerLoeschen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ZehnerLoeschen.Click
        Dim lKeyCode As Integer
        Dim bTextEmpty(40) As Byte

        ' The Zehner row is identified by Z_KeyCode, not by Z_Key, and all four table updates
        ' below are keyed by this code.
        lKeyCode = DataGrid_Zehner.CurrentRow.Cells("Z_KeyCode").Value

        bTextEmpty = System.Text.Encoding.Default.GetBytes("")
        ' The table row is reset to empty texts and grinder 0. The Zehner fields get product 0,
        ' three values of 100, then 1, 1, 1, 0, and the price number is set to 1.
        T_TastaturenTableAdapter.UpdateZehnerText(bTextEmpty, bTextEmpty, bTextEmpty, bTextEmpty, bTextEmpty, bTextEmpty, lKeyCode)
        T_TastaturenTableAdapter.UpdateZehnerMuehle(0, lKeyCode)
        T_TastaturenTableAdapter.UpdateZehner(0, 100, 100, 100, 1, 1, 1, 0, lKeyCode)
        T_TastaturenTableAdapter.UpdatePriceNbByKeyCode(1, lKeyCode)

        ' The grid cells are overwritten with the same defaults instead of reloading the grid. The
        ' selection texts come from fGetAuswahlText and the cup text from the Medium size, so the
        ' row shows what was just written.
        DataGrid_Zehner.CurrentRow.Cells("Z_ProdNb").Value = 0
        DataGrid_Zehner.CurrentRow.Cells("Z_Text").Value = ""
        DataGrid_Zehner.CurrentRow.Cells("Z_Rezeptur").Value = ""
        DataGrid_Zehner.CurrentRow.Cells("Z_ISternKaffee").Value = 0
        DataGrid_Zehner.CurrentRow.Cells("Z_Muehle").Value = Functions.fGetAuswahlText(Defines.eAuswahl.Muehle, 0)
        DataGrid_Zehner.CurrentRow.Cells("Z_Sugar").Value = 100
        DataGrid_Zehner.CurrentRow.Cells("Z_Milk").Value = 100
        DataGrid_Zehner.CurrentRow.Cells("Z_Coffee").Value = 100
        DataGrid_Zehner.CurrentRow.Cells("Z_Zaehler").Value = Functions.fGetAuswahlText(Defines.eAuswahl.Zaehler, 1)
        DataGrid_Zehner.CurrentRow.Cells("Z_Portionen").Value = Functions.fGetAuswahlText(Defines.eAuswahl.Portionen, 1)
        DataGrid_Zehner.CurrentRow.Cells("Z_Becher").Value = Functions.fGetBecherText(Defines.eCupSize.Medium)

        ' For key codes below &H62 (98) the selection moves to row index lKeyCode - 9, so code 20
        ' moves it to row 11. Codes of &H62 and above leave the current cell where it is.
        If lKeyCode < &H62 Then DataGrid_Zehner.CurrentCell = DataGrid_Zehner.Rows(lKeyCode - &H9).Cells("Z_KeyCode")

    End Sub

    ''' <summary>
    ''' Handle Direktauswahl CellBeginEdit Event
    ''' </summary>
    ''' <param name="sender">Not Used</param>
    ''' <param name="e">Not Used</param>
    ''' <remarks></remarks>
    Private Sub DataGrid_DirTastatur_CellBeginEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles DataGrid_DirTastatur.CellBeginEdit
        Dim lProdukt As Integer
        Dim frmPopup As Popup_Texte

        ' The text cell is never edited in place, and the edit is cancelled either way. With a
        ' product set, Popup_Texte opens for the row's D_Key with first argument 1, and the grid
        ' reloads after the modal dialog closes. Without a product nothing opens.
        If e.ColumnIndex = DataGrid_DirTastatur.Columns("D_Text").Index Then
            If DataGrid_DirTastatur.CurrentRow.Cells("D_ProdNb").Value > 0 Then
                frmPopup = New Popup_Texte(1, DataGrid_DirTastatur.CurrentRow.Cells("D_Key").Value, 0, 0)
                frmPopup.ShowDialog()
                DataGrid_DirTastatur.DataSource = fLoad_DirektTabelle()
                e.Cancel = True
            Else
                e.Cancel = True
            End If
        ElseIf e.ColumnIndex = DataGrid_DirTastatur.Columns("D_Muehle").Index Then
            ' Grinder editing is cancelled when the row has no product (ProdNb 0) or when the
            ' product's Klasse is Instant.
            lProdukt = DataGrid_DirTastatur.CurrentRow.Cells("D_ProdNb").Value
            If lProdukt = 0 Then
                e.Cancel = True
            ElseIf gProductAdapter.GetRowByProdNb(lProdukt).Rows(0).Item("Klasse") = Defines.eProdClass.Instant Then
                e.Cancel = True
            End If
        ElseIf e.ColumnIndex = DataGrid_DirTastatur.Columns("D_ISternKaffee").Index Then
            ' The ISternKaffee cell is cancelled for an empty row or for a Bohnen product, so
            ' within this grid it can only be edited for other classes.
            lProdukt = DataGrid_DirTastatur.CurrentRow.Cells("D_ProdNb").Value
            If lProdukt = 0 Then
                e.Cancel = True
            ElseIf gProductAdapter.GetRowByProdNb(lProdukt).Rows(0).Item("Klasse") = Defines.eProdClass.Bohnen Then
                e.Cancel = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handle Direktauswahl CellEndEdit Event
    ''' </summary>
    ''' <param name="sender">Not Used</param>
    ''' <param name="e">Not Used</param>
    ''' <remarks>Loads Product Text, Portions, Counter, Cups, Options, Milling and Sterno Values for the current Direktauswahl Selection</remarks>
    Private Sub DataGrid_DirTastatur_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGrid_DirTastatur.CellEndEdit
        Dim lKey As Integer
        Dim lProdukt As Integer
        Dim lOptionProd As Integer
        Dim lPortion As Integer
        Dim lCounter As Integer
        Dim lOptionEn As Integer
        Dim lCups As Integer
        Dim liStern As Integer
        Dim sText As String
        Dim bText1(40) As Byte
        Dim bText2(40) As Byte
        Dim bText3(40) As Byte
        Dim bText4(40) As Byte
        Dim bText5(40) As Byte
        Dim bText6(40) As Byte
        Dim bTextEmpty(40) As Byte

        ' lKey is the base row, and the partner row written alongside it is lKey + 48; key 100,
        ' for example, pairs with 148.
        lKey = DataGrid_DirTastatur.CurrentRow.Cells("D_Key").Value

        Dim lAuswahl As Integer

        ' Choosing a recipe rewrites the whole key pair. An empty choice clears both rows to the
        ' same defaults the delete button writes, and price number 1 is used as in the other reset
        ' paths.
        If e.ColumnIndex = DataGrid_DirTastatur.Columns("D_Rezeptur").Index Then
            sText = DataGrid_DirTastatur.CurrentRow.Cells("D_Rezeptur").Value.ToString
            If sText = "" Then
                bTextEmpty = System.Text.Encoding.Default.GetBytes("")
                T_TastaturenTableAdapter.UpdateTextByKey(bTextEmpty, bTextEmpty, bTextEmpty, bTextEmpty, bTextEmpty, bTextEmpty, lKey)
                T_TastaturenTableAdapter.UpdateTextByKey(bTextEmpty, bTextEmpty, bTextEmpty, bTextEmpty, bTextEmpty, bTextEmpty, lKey + 48)

                T_TastaturenTableAdapter.UpdateMuehleByKey(0, lKey)
                T_TastaturenTableAdapter.UpdateMuehleByKey(0, lKey + 48)

                T_TastaturenTableAdapter.UpdateDirTast(0, 1, 1, 0, 1, 0, lKey)
                T_TastaturenTableAdapter.UpdateDirTast(0, 1, 1, 0, 1, 0, lKey + 48)
                T_TastaturenTableAdapter.UpdatePriceNbByKey(1, lKey)
                T_TastaturenTableAdapter.UpdatePriceNbByKey(1, lKey + 48)
            Else
                ' The product is found by its encoded display text and its number taken from the
                ' first matching row. Its six text columns are then read and copied to the base
                ' key.
                lAuswahl = gProductAdapter.GetRowByText(System.Text.Encoding.Default.GetBytes(sText)).Rows(0).Item("ProdNb")
                bText1 = gProductAdapter.GetRowByProdNb(lAuswahl).Rows(0).Item("Text_1")
                bText2 = gProductAdapter.GetRowByProdNb(lAuswahl).Rows(0).Item("Text_2")
                bText3 = gProductAdapter.GetRowByProdNb(lAuswahl).Rows(0).Item("Text_3")
                bText4 = gProductAdapter.GetRowByProdNb(lAuswahl).Rows(0).Item("Text_4")
                bText5 = gProductAdapter.GetRowByProdNb(lAuswahl).Rows(0).Item("Text_5")
                bText6 = gProductAdapter.GetRowByProdNb(lAuswahl).Rows(0).Item("Text_6")

                'Anzeige-Text - B:
                T_TastaturenTableAdapter.UpdateTextByKey(bText1, bText2, bText3, bText4, bText5, bText6, lKey)

                'T-Schritte -B:
                lPortion = Functions.fGetAuswahlNbByText(Defines.eAuswahl.Portionen, DataGrid_DirTastatur.CurrentRow.Cells("D_Portionen").Value)
                ' Portions and counter are turned back from their displayed texts into numbers,
                ' and the option checkbox is converted to 1 or 0.
                lCounter = Functions.fGetAuswahlNbByText(Defines.eAuswahl.Zaehler, DataGrid_DirTastatur.CurrentRow.Cells("D_Zaehler").Value)
                lOptionEn = If(DataGrid_DirTastatur.CurrentRow.Cells("D_OptionEn").Value, 1, 0)
                ' Only Instant products keep the ISternKaffee flag. For any other class the flag
                ' is written as 0 and the grid cell is cleared to match.
                If gProductAdapter.GetRowByProdNb(lAuswahl).Rows(0).Item("Klasse") = Defines.eProdClass.Instant Then
                    liStern = If(DataGrid_DirTastatur.CurrentRow.Cells("D_ISternKaffee").Value, 1, 0)
                Else
                    liStern = 0
                    DataGrid_DirTastatur.CurrentRow.Cells("D_ISternKaffee").Value = 0
                End If
                lCups = Functions.fGetCupSize(DataGrid_DirTastatur.CurrentRow.Cells("D_Becher").Value)

                ' The base key gets the chosen product together with the counter, portions, option
                ' flag, cup size and ISternKaffee value collected above.
                T_TastaturenTableAdapter.UpdateDirTast(lAuswahl, lCounter, lPortion, lOptionEn, lCups, liStern, lKey)

                ' The grinder follows the product class for both rows of the pair: 0 for Instant,
                ' 1 for everything else. The grinder column edit can change it later.
                If gProductAdapter.GetRowByProdNb(lAuswahl).Rows(0).Item("Klasse") = Defines.eProdClass.Instant Then
                    'Muehle zurücksetzen
                    T_TastaturenTableAdapter.UpdateMuehleByKey(0, lKey)
                    T_TastaturenTableAdapter.UpdateMuehleByKey(0, lKey + 48)
                Else
                    'Muehle setzen
                    T_TastaturenTableAdapter.UpdateMuehleByKey(1, lKey)
                    T_TastaturenTableAdapter.UpdateMuehleByKey(1, lKey + 48)
                End If
                ' When the product has an OptionProdNb above 0, that option product goes on the
                ' partner key. It keeps its own six texts but takes the base row's portions,
                ' counter and cup size, with option enable fixed to 1 and price number 1.
                lOptionProd = gProductAdapter.GetRowByProdNb(lAuswahl).Rows(0).Item("OptionProdNb")
                'Wenn für die Taste eine Option definiert ist...
                If lOptionProd > 0 Then
                    'Anzeigetext
                    bText1 = gProductAdapter.GetRowByProdNb(lOptionProd).Rows(0).Item("Text_1")
                    bText2 = gProductAdapter.GetRowByProdNb(lOptionProd).Rows(0).Item("Text_2")
                    bText3 = gProductAdapter.GetRowByProdNb(lOptionProd).Rows(0).Item("Text_3")
                    bText4 = gProductAdapter.GetRowByProdNb(lOptionProd).Rows(0).Item("Text_4")
                    bText5 = gProductAdapter.GetRowByProdNb(lOptionProd).Rows(0).Item("Text_5")
                    bText6 = gProductAdapter.GetRowByProdNb(lOptionProd).Rows(0).Item("Text_6")
                    'Anzeigetext
                    T_TastaturenTableAdapter.UpdateTextByKey(bText1, bText2, bText3, bText4, bText5, bText6, lKey + 48)
                    'T-Schritte
                    lPortion = Functions.fGetAuswahlNbByText(Defines.eAuswahl.Portionen, DataGrid_DirTastatur.CurrentRow.Cells("D_Portionen").Value)
                    lCounter = Functions.fGetAuswahlNbByText(Defines.eAuswahl.Zaehler, DataGrid_DirTastatur.CurrentRow.Cells("D_Zaehler").Value)
                    'iStern und Becher von Grundtaste übernehmen
                    liStern = If(DataGrid_DirTastatur.CurrentRow.Cells("D_ISternKaffee").Value, 1, 0)
                    lCups = Functions.fGetCupSize(DataGrid_DirTastatur.CurrentRow.Cells("D_Becher").Value)

                    ' The ISternKaffee value is read again from the cell. For a non-Instant base
                    ' product that cell was just cleared, so the partner key also receives 0.
                    T_TastaturenTableAdapter.UpdateDirTast(lOptionProd, lCounter, lPortion, 1, lCups, liStern, lKey + 48)

                    T_TastaturenTableAdapter.UpdatePriceNbByKey(1, lKey + 48)
                Else
                    'ohne zweitbelegung Taste löschen
                    bTextEmpty = System.Text.Encoding.Default.GetBytes("")
                    ' Without an option product the partner key is reset to empty texts, default
                    ' values, price 1 and grinder 0, so an earlier option product does not remain
                    ' on it.
                    T_TastaturenTableAdapter.UpdateTextByKey(bTextEmpty, bTextEmpty, bTextEmpty, bTextEmpty, bTextEmpty, bTextEmpty, lKey + 48)
                    T_TastaturenTableAdapter.UpdateDirTast(0, 1, 1, 0, 1, 0, lKey + 48)
                    T_TastaturenTableAdapter.UpdatePriceNbByKey(1, lKey + 48)
                    T_TastaturenTableAdapter.UpdateMuehleByKey(0, lKey + 48)
                End If
            End If
            ' The row index is kept in gIndex for RunWorkerCompleted, which reloads the grid and
            ' reselects this row after the worker finishes. Setting the current cell from inside
            ' CellEndEdit would be a reentrant call that the grid rejects. RunWorkerAsync throws
            ' if the worker is still busy from an earlier edit.
            gIndex = DataGrid_DirTastatur.CurrentRow.Index
            ReloadDataGridBackgroundWorker.RunWorkerAsync()
        ElseIf e.ColumnIndex = DataGrid_DirTastatur.Columns("D_Muehle").Index Then
            ' The grinder text is mapped to its number. For a Bohnen product a choice of 0 is
            ' raised to 1, so picking the 0 entry stores 1 on both keys of the pair.
            lAuswahl = Functions.fGetAuswahlNbByText(Defines.eAuswahl.Muehle, DataGrid_DirTastatur.CurrentRow.Cells("D_Muehle").Value.ToString)
            lProdukt = DataGrid_DirTastatur.CurrentRow.Cells("D_ProdNb").Value
            ' The class lookup runs only when lProdukt > 0, because AndAlso stops at a false left
            ' side. The inner And evaluates both of its operands.
            If (lProdukt > 0) AndAlso ((lAuswahl = 0) And (gProductAdapter.GetRowByProdNb(lProdukt).Rows(0).Item("Klasse") = Defines.eProdClass.Bohnen)) Then
                lAuswahl = 1
            End If
            'Muehle in Grundtaste und Optionstaste übernehmen
            T_TastaturenTableAdapter.UpdateMuehleByKey(lAuswahl, lKey)
            T_TastaturenTableAdapter.UpdateMuehleByKey(lAuswahl, lKey + 48)
            gIndex = DataGrid_DirTastatur.CurrentRow.Index
            ReloadDataGridBackgroundWorker.RunWorkerAsync()
        Else
            ' Any other column rewrites only the base row's direct-key fields from the current
            ' cells. The partner row at lKey + 48 is left unchanged and the grid is not reloaded.
            lPortion = Functions.fGetAuswahlNbByText(Defines.eAuswahl.Portionen, DataGrid_DirTastatur.CurrentRow.Cells("D_Portionen").Value)
            lCounter = Functions.fGetAuswahlNbByText(Defines.eAuswahl.Zaehler, DataGrid_DirTastatur.CurrentRow.Cells("D_Zaehler").Value)
            lCups = Functions.fGetCupSize(DataGrid_DirTastatur.CurrentRow.Cells("D_Becher").Value)

            lProdukt = DataGrid_DirTastatur.CurrentRow.Cells("D_ProdNb").Value
            lOptionEn = If(DataGrid_DirTastatur.CurrentRow.Cells("D_OptionEn").Value, 1, 0)
            liStern = If(DataGrid_DirTastatur.CurrentRow.Cells("D_ISternKaffee").Value, 1, 0)
            T_TastaturenTableAdapter.UpdateDirTast(lProdukt, lCounter, lPortion, lOptionEn, lCups, liStern, lKey)
        End If


    End Sub

    ''' <summary>
    ''' Handle Direktauswahl Loeschen Button Click
    ''' </summary>
    ''' <param name="sender">Not Used</param>
    ''' <param name="e">Not Used</param>
    ''' <remarks></remarks>
    Private Sub Button_DirektLoeschen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_DirektLoeschen.Click
        Dim lKey As Integer
        Dim lIndex As Integer
        Dim bTextEmpty(40) As Byte

        lKey = DataGrid_DirTastatur.CurrentRow.Cells("D_Key").Value
        ' Keys from 139 upward are refused with a message built from rows 215 and 158 of
        ' gKonfTexteTable in the gLangString column. These are the same rows whose recipe and
        ' grinder cells the formatting handler makes read-only.
        If lKey < 139 Then
            ' Both rows of the pair are reset to empty texts, grinder 0, product 0 with the
            ' defaults 1, 1, 0, 1, 0, and price number 1.
            bTextEmpty = System.Text.Encoding.Default.GetBytes("")
            T_TastaturenTableAdapter.UpdateTextByKey(bTextEmpty, bTextEmpty, bTextEmpty, bTextEmpty, bTextEmpty, bTextEmpty, lKey)
            T_TastaturenTableAdapter.UpdateTextByKey(bTextEmpty, bTextEmpty, bTextEmpty, bTextEmpty, bTextEmpty, bTextEmpty, lKey + 48)
            T_TastaturenTableAdapter.UpdateMuehleByKey(0, lKey)
            T_TastaturenTableAdapter.UpdateMuehleByKey(0, lKey + 48)

            T_TastaturenTableAdapter.UpdateDirTast(0, 1, 1, 0, 1, 0, lKey)
            T_TastaturenTableAdapter.UpdateDirTast(0, 1, 1, 0, 1, 0, lKey + 48)

            T_TastaturenTableAdapter.UpdatePriceNbByKey(1, lKey)
            T_TastaturenTableAdapter.UpdatePriceNbByKey(1, lKey + 48)
            ' The row index is read before the reload. Afterwards the selection moves to the
            ' following row unless the cleared row was the last one, so clearing row 4 of 10
            ' selects row 5.
            lIndex = DataGrid_DirTastatur.CurrentRow.Index
            DataGrid_DirTastatur.DataSource = fLoad_DirektTabelle()

            If lIndex < DataGrid_DirTastatur.Rows.Count - 1 Then
                DataGrid_DirTastatur.CurrentCell = DataGrid_DirTastatur.Rows(lIndex + 1).Cells("D_Nr")
            End If
        Else
            MsgBox(gKonfTexteTable.Rows(215).Item(gLangString).ToString, MsgBoxStyle.Critical, gKonfTexteTable.Rows(158).Item(gLangString).ToString)
        End If

    End Sub

    ''' <summary>
    ''' Handle Direktauswahl CellFormatting Event
    ''' </summary>
    ''' <param name="sender">Not Used</param>
    ''' <param name="e">Not Used</param>
    ''' <remarks>Set colors and read-only state for the cells of the Direktauswahl table</remarks>
    Private Sub DataGrid_DirTastatur_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGrid_DirTastatur.CellFormatting
        Dim lProdukt As Integer
        Dim bSetDefault As Boolean = False

        ' Only the Rezeptur column gets a status color. It turns red when fSearchDosage returns
        ' False for the product and its ISternKaffee flag; otherwise, and for rows without a
        ' product, it gets the plain row color.
        If e.ColumnIndex = DataGrid_DirTastatur.Columns("D_Rezeptur").Index Then
            lProdukt = DataGrid_DirTastatur.Rows(e.RowIndex).Cells("D_ProdNb").Value
            ' gBecher is set from this row's cup column on each formatting pass of a Rezeptur
            ' cell, before fSearchDosage is called. Because it is shared state, its value
            ' afterwards is the cup number of the last row formatted.
            gBecher = Functions.fGetAuswahlNbByText(Defines.eAuswahl.Becher, DataGrid_DirTastatur.Rows(e.RowIndex).Cells("D_Becher").Value)
            If lProdukt > 0 Then
                Dim iStern As Integer = If(DataGrid_DirTastatur.Rows(e.RowIndex).Cells("D_ISternKaffee").Value, 1, 0)
                If Not fSearchDosage(lProdukt, iStern) Then
                    'Farbe auf rot setzen
                    DataGrid_DirTastatur.Rows(e.RowIndex).Cells("D_Rezeptur").Style.BackColor = Color.IndianRed
                    DataGrid_DirTastatur.Rows(e.RowIndex).Cells("D_Rezeptur").Style.SelectionBackColor = Color.IndianRed
                Else
                    ' Farbe wieder auf grau setzen
                    bSetDefault = True
                End If
            Else
                bSetDefault = True
            End If
        End If
        ' bSetDefault is only ever set in the Rezeptur branch, so this reset touches only that
        ' column. Even rows take the default style and odd rows the alternating style, matching
        ' the rest of the grid.
        If bSetDefault Then
            If e.RowIndex Mod 2 = 0 Then
                DataGrid_DirTastatur.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.BackColor = DataGrid_DirTastatur.DefaultCellStyle.BackColor
                DataGrid_DirTastatur.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.SelectionBackColor = DataGrid_DirTastatur.DefaultCellStyle.SelectionBackColor
            Else
                DataGrid_DirTastatur.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.BackColor = DataGrid_DirTastatur.AlternatingRowsDefaultCellStyle.BackColor
                DataGrid_DirTastatur.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.SelectionBackColor = DataGrid_DirTastatur.AlternatingRowsDefaultCellStyle.SelectionBackColor
            End If
        End If

        ' The number cell is colored by key band using the legend picture boxes: up to 114, 115 to
        ' 138, 139 to 162, and above 162. Key 120, for example, takes the PictureBox_Zweitbelegung
        ' color.
        If e.ColumnIndex = DataGrid_DirTastatur.Columns("D_Nr").Index Then

            If DataGrid_DirTastatur.Rows(e.RowIndex).Cells("D_Key").Value <= 114 Then
                DataGrid_DirTastatur.Rows(e.RowIndex).Cells("D_Nr").Style.BackColor = PictureBox_Erstbelegung.BackColor
                DataGrid_DirTastatur.Rows(e.RowIndex).Cells("D_Nr").Style.SelectionBackColor = PictureBox_Erstbelegung.BackColor
            ElseIf DataGrid_DirTastatur.Rows(e.RowIndex).Cells("D_Key").Value <= 138 Then
                DataGrid_DirTastatur.Rows(e.RowIndex).Cells("D_Nr").Style.BackColor = PictureBox_Zweitbelegung.BackColor
                DataGrid_DirTastatur.Rows(e.RowIndex).Cells("D_Nr").Style.SelectionBackColor = PictureBox_Zweitbelegung.BackColor
            ElseIf DataGrid_DirTastatur.Rows(e.RowIndex).Cells("D_Key").Value <= 162 Then
                DataGrid_DirTastatur.Rows(e.RowIndex).Cells("D_Nr").Style.BackColor = PictureBox_OptErstbelegung.BackColor
                DataGrid_DirTastatur.Rows(e.RowIndex).Cells("D_Nr").Style.SelectionBackColor = PictureBox_OptErstbelegung.BackColor
            Else
                DataGrid_DirTastatur.Rows(e.RowIndex).Cells("D_Nr").Style.BackColor = PictureBox_OptZweitbelegung.BackColor
                DataGrid_DirTastatur.Rows(e.RowIndex).Cells("D_Nr").Style.SelectionBackColor = PictureBox_OptZweitbelegung.BackColor
            End If
        End If
        'Deaktiviere Checkbox für Zweitbelegungstaste
        If DataGrid_DirTastatur.Rows(e.RowIndex).Cells("D_Key").Value <= 138 Then
            If e.ColumnIndex = DataGrid_DirTastatur.Columns("D_OptionEn").Index Then
                DirectCast(DataGrid_DirTastatur.Rows(e.RowIndex).Cells("D_OptionEn"), DataGridViewCheckBoxCell).ReadOnly = True
            End If
        Else
            If e.ColumnIndex = DataGrid_DirTastatur.Columns("D_Rezeptur").Index Then
                Dim zb As DataGridViewComboBoxCell = DirectCast(DataGrid_DirTastatur.Rows(e.RowIndex).Cells("D_Rezeptur"), DataGridViewComboBoxCell)
                zb.DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing
                zb.ReadOnly = True
            ElseIf e.ColumnIndex = DataGrid_DirTastatur.Columns("D_Muehle").Index Then
                Dim zb As DataGridViewComboBoxCell = DirectCast(DataGrid_DirTastatur.Rows(e.RowIndex).Cells("D_Muehle"), DataGridViewComboBoxCell)
                zb.DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing
                zb.ReadOnly = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Handle Zehner Bearbeiten Button Click
    ''' </summary>
    ''' <param name="sender">Not Used</param>
    ''' <param name="e">Not Used</param>
    ''' <remarks>Open new Popup_Texte Form in Edit Mode with the Key for current Zehner Selection</remarks>
    Private Sub Button_ZehnerBearbeiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ZehnerBearbeiten.Click
        Dim frmPopup As Popup_Texte

        ' The Zehner dialog is created with first argument 0 and the row's Z_Key. The grid reloads
        ' after ShowDialog returns, because the dialog is modal.
        frmPopup = New Popup_Texte(0, DataGrid_Zehner.CurrentRow.Cells("Z_Key").Value, 0, 0)
        frmPopup.ShowDialog()
        DataGrid_Zehner.DataSource = fLoad_ZehnerTabelle(False)
    End Sub

    ''' <summary>
    ''' Handle Direktauswahl Bearbeiten Button Click
    ''' </summary>
    ''' <param name="sender">Not Used</param>
    ''' <param name="e">Not Used</param>
    ''' <remarks>Open new Popup_Texte Form in Edit Mode with the Key for current Direktauswahl Selection</remarks>
    Private Sub Button_DirektBearbeiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_DirektBearbeiten.Click
        Dim frmPopup As Popup_Texte

        ' Works like the text cell of the direct grid: first argument 1 and the row's D_Key, then
        ' a reload once the modal dialog closes.
        frmPopup = New Popup_Texte(1, DataGrid_DirTastatur.CurrentRow.Cells("D_Key").Value, 0, 0)
        frmPopup.ShowDialog()
        DataGrid_DirTastatur.DataSource = fLoad_DirektTabelle()
    End Sub

    ''' <summary>
    ''' Handle Reload Background Worker Completed Event
    ''' </summary>
    ''' <param name="sender">Not Used</param>
    ''' <param name="e">Not Used</param>
    ''' <remarks>Reloads the Direktauswahl table and selects the last edited row</remarks>
    Private Sub ReloadDataGridBackgroundWorker_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles ReloadDataGridBackgroundWorker.RunWorkerCompleted

        ' Runs on the UI thread after the worker started from CellEndEdit finishes. It reloads the
        ' grid and puts the current cell back on row gIndex, the row that was being edited.
        DataGrid_DirTastatur.DataSource = fLoad_DirektTabelle()
        DataGrid_DirTastatur.CurrentCell = DataGrid_DirTastatur.Rows(gIndex).Cells("D_Nr")

    End Sub

End Class
