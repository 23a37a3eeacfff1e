' Runs a payment settings page that loads prices, price assignments per key, coin lockout masks,
' coin values and payment parameters into grids and controls. It writes each edit back at once
' through the table adapters. The constructor must run in order: it sets up the product database
' connection, reads the keyboard type into gTastatur and loads the colours, then fills the grids
' and combo boxes. gTastatur decides whether key rows come from the touch layout or from the key
' table, both when the price-product grid is built and when a key's price number is saved. A price
' edit in the first grid rebuilds the price-product grid so that its copied amounts follow.
Partial Public Class Zahlungssystem
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' All three product adapters are pointed at gConn in the constructor before any query runs;
    ''' gProductAdapter supplies each product's type while the price-product table is built.
    ''' </summary>
    Private gDosageAdapter As New BrineTix.DataSet_ProdukteTableAdapters.T_DosageTableAdapter
    Private gProdseqAdapter As New BrineTix.DataSet_ProdukteTableAdapters.T_ProdSequenceTableAdapter
    Private gProductAdapter As New BrineTix.DataSet_ProdukteTableAdapters.T_ProductTableAdapter
    ''' <summary>
    ''' The constructor builds its connection string from gDataPath, so gDataPath must already end
    ''' with a path separator.
    ''' </summary>
    Dim gConn As New Devart.Data.SQLite.SQLiteConnection
    ''' <summary>
    ''' Holds indices 0 to 4, filled in the order of the rows of the touch page table.
    ''' </summary>
    Dim gColor(4) As Color

    Sub New()
        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()
        ' The adapters must get this connection before fLoadPreisProduktTabelle runs further down,
        ' because that method queries gProductAdapter.
        gConn.ConnectionString = "DataSource=" & gDataPath & "Datenbanken\ProdG3.db"
        gProductAdapter.Connection = gConn
        gProdseqAdapter.Connection = gConn
        gDosageAdapter.Connection = gConn
        ' gTastatur must be set before fLoadPreisProduktTabelle and the edit handlers run, since
        ' they branch on it; the value comes from the first row of parameter 65.
        gTastatur = T_ParTableAdapter.GetRowByParNb(65).Rows(0).Item("ParVal")

        'gColor mit den Oberflächenfarben belegen
        Dim SCounter As Long?
        ' Each pass calls GetData again, takes row SCounter and turns its HTML colour string into
        ' a Color.
        For SCounter = 0 To T_Touch_SeitenTableAdapter.GetCountOfRows - 1
            gColor(SCounter) = ColorTranslator.FromHtml(T_Touch_SeitenTableAdapter.GetData().Rows(SCounter).Item("Farbe").ToString)
        Next
        ' The price grid is loaded before the price-product grid, which copies its amounts from
        ' the same price table.
        DataGrid_Preise.DataSource = fLoadPreisTabelle()
        DataGrid_PreisProdukt.DataSource = fLoadPreisProduktTabelle()

        ' TextBox_Rabatt_Validated writes the value back to the same price number 1.
        TextBox_Rabatt.Text = T_PriceTableAdapter.GetRowByPriceNb(1)(0).RabattNoCup.ToString       ' *** current price only ***
        ' The sugar surcharge field is shown and filled only for touch keyboards; otherwise it is
        ' hidden and its text stays unset.
        If fGetParValue(65) <> eTastaturTyp.Touch Then
            Label_Zuschlag_Zucker.Visible = False
            TextBox_Zuschlag_Zucker.Visible = False
        Else
            TextBox_Zuschlag_Zucker.Text = fGetParValue(111).ToString
        End If
        ' Each of these parameters is read from its first row and shown as plain text.
        TextBox_Rabatt_Becher_S.Text = T_ParTableAdapter.GetRowByParNb(110).Item(0).ParVal.ToString
        TextBox_Zuschlag_Becher_L.Text = T_ParTableAdapter.GetRowByParNb(103).Item(0).ParVal.ToString
        TextBox_Kreditlimite_Jeton.Text = T_ParTableAdapter.GetRowByParNb(144).Item(0).ParVal.ToString

        ' The combo boxes are filled first, then the lockout grid, the coin grid and the texts;
        ' the tab stored in gZahlungssyst_OpenTab is reselected last.
        fLoadPaySysEinstellungen()
        DataGrid_Muenzsperre.DataSource = fLoadMuenzsperreTabelle()
        DataGrid_Muenzwertigkeiten.DataSource = fLoadMuenzWertigkeitenTabelle()
        fLoadTextsZahlungssystem()
        TabControl.SelectedIndex = gZahlungssyst_OpenTab
    End Sub

    ''' <summary>
    ''' Wraps a freshly fetched price table; changes are saved by DataGrid_Preise_CellEndEdit, not
    ''' through this view.
    ''' </summary>
    Public Function fLoadPreisTabelle() As DataView
        Dim Source As New DataView
        Source.Table = T_PriceTableAdapter.GetData
        Return Source
    End Function

    ''' <summary>
    ''' Wraps a freshly fetched coin table; DataGrid_Muenzwertigkeiten_CellEndEdit saves each edited
    ''' value by coin number.
    ''' </summary>
    Public Function fLoadMuenzWertigkeitenTabelle() As DataView
        Dim Source As New DataView
        Source.Table = T_CoinsTableAdapter.GetData
        Return Source
    End Function

    ''' <summary>
    ''' Builds an unbound table with one row per usable key: the shown key number, the key, the
    ''' product name, the price number and the three amounts copied from that price row.
    ''' </summary>
    Public Function fLoadPreisProduktTabelle() As DataView
        Dim TastaturTB As DataTable = New DataSet_BrauG3.T_TastaturenDataTable
        Dim TouchTB As DataTable = New DataSet_BrauG3.T_Touch_LayoutDataTable
        Dim Tabelle As New DataTable
        Dim Source As New DataView
        Dim PriceRow As DataSet_BrauG3.T_PriceDataTable = New DataSet_BrauG3.T_PriceDataTable
        Dim LoopCounter As Integer
        Dim KeyNb, FirstKey, LastKey As Integer
        Dim AddRow, EspressoUseRahm, EspressoActive As Boolean

        ' These flags are true when at least one key conversion row with option direction 2 or 4
        ' exists; they only affect key table rows from 138 on.
        If T_KeyConvTableAdapter.GetCountByOptionDir(2) > 0 Then
            EspressoActive = True
        Else
            EspressoActive = False
        End If
        If T_KeyConvTableAdapter.GetCountByOptionDir(4) > 0 Then
            EspressoUseRahm = True
        Else
            EspressoUseRahm = False
        End If

        ' The amount columns are strings that only display copied values; the grid's CellEndEdit
        ' reads back only PR_Key and PR_PriceNr.
        Tabelle.Columns.Add("PR_Nr", GetType(Integer))
        Tabelle.Columns.Add("PR_Key", GetType(Integer))
        Tabelle.Columns.Add("PR_Produkt", System.Type.GetType("System.String"))
        Tabelle.Columns.Add("PR_PriceNr", System.Type.GetType("System.String"))
        Tabelle.Columns.Add("PR_Bar_2", System.Type.GetType("System.String"))
        Tabelle.Columns.Add("PR_CH1_2", System.Type.GetType("System.String"))
        Tabelle.Columns.Add("PR_CH2_2", System.Type.GetType("System.String"))

        Dim Curr_Row As Integer

        'PlaceNb für Profibox ist identisch mit Key in pos. Tasten
        'PlaceNb für Touchscreen ist für jede Site beginnend bei 1 nummeriert, für Zeigezahl muss daher SiteNb um 1 verringert und mit 20 multipliziert werden und dann   die PlaceNb addiert werden
        If gTastatur = eTastaturTyp.Touch Then
            ' In the touch branch, each layout row ordered by site is one candidate key.
            TouchTB = T_Touch_LayoutTableAdapter.GetDataOrderBySiteNb
            Curr_Row = 0
            For LoopCounter = 0 To TouchTB.Rows.Count - 1
                'nur Tasten aufnehmen, die einen Namen haben
                If Not IsDBNull(TouchTB.Rows(LoopCounter).Item(gLangString)) AndAlso System.Text.Encoding.Default.GetString(TouchTB.Rows(LoopCounter).Item(gLangString)) <> "" Then
                    Tabelle.Rows.Add()
                    Tabelle.Rows(Curr_Row).Item("PR_Key") = TouchTB.Rows(LoopCounter).Item("Key")
                    ' For example, SiteNb 2 and PlaceNb 5 give (2 - 1) * 20 + 5 = 25.
                    Tabelle.Rows(Curr_Row).Item("PR_Nr") = (TouchTB.Rows(LoopCounter).Item("SiteNb") - 1) * 20 + TouchTB.Rows(LoopCounter).Item("PlaceNb")
                    If IsDBNull(TouchTB.Rows(LoopCounter).Item(gLangString)) Then
                        Tabelle.Rows(Curr_Row).Item("PR_Produkt") = ""
                    Else
                        Tabelle.Rows(Curr_Row).Item("PR_Produkt") = System.Text.Encoding.Default.GetString(TouchTB.Rows(LoopCounter).Item(gLangString))
                    End If
                    ' PriceRow(0) is read without a check, so every price number used on a key
                    ' needs a row in the price table.
                    PriceRow = T_PriceTableAdapter.GetRowByPriceNb(TouchTB.Rows(LoopCounter).Item("PriceNb"))
                    Tabelle.Rows(Curr_Row).Item("PR_PriceNr") = TouchTB.Rows(LoopCounter).Item("PriceNb")
                    Tabelle.Rows(Curr_Row).Item("PR_Bar_2") = PriceRow(0).Bar
                    Tabelle.Rows(Curr_Row).Item("PR_CH1_2") = PriceRow(0).Cashless1
                    Tabelle.Rows(Curr_Row).Item("PR_CH2_2") = PriceRow(0).Cashless2
                    Curr_Row = Curr_Row + 1
                End If
            Next
        Else
            TastaturTB = T_TastaturenTableAdapter.GetData
            Curr_Row = 0
            ' Ten-key keyboards use key table rows 0 to 89 and other keyboards rows 90 to 185;
            ' rows are addressed by position, so the table must hold at least LastKey + 1 rows.
            If gTastatur = eTastaturTyp.ZehnerWurlitzer Or gTastatur = eTastaturTyp.ZehnerGETT Then
                FirstKey = 0
                LastKey = 89
            Else
                FirstKey = 90
                LastKey = 185
            End If
            For LoopCounter = FirstKey To LastKey
                KeyNb = TastaturTB.Rows(LoopCounter).Item("ProdNb")
                ' A ProdNb of 0 or less marks an empty key, which is skipped.
                If KeyNb > 0 Then
                    ' Rows below 138 are always listed. From 138 on, a key is listed only if it
                    ' holds a cold product while EspressoUseRahm is set, or an espresso or
                    ' espresso-with-cream product while EspressoActive is set. The product type is
                    ' looked up anew for each test.
                    If LoopCounter >= 138 Then
                        If KeyNb > 0 Then
                            If EspressoUseRahm And gProductAdapter.GetRowByProdNb(KeyNb).Rows(0)("Typ") = eProdType.Cold Then
                                AddRow = True
                            ElseIf EspressoActive And (gProductAdapter.GetRowByProdNb(KeyNb).Rows(0)("Typ") = eProdType.Espresso Or gProductAdapter.GetRowByProdNb(KeyNb).Rows(0)("Typ") = eProdType.EspressoMitRahm) Then
                                AddRow = True
                            Else
                                AddRow = False
                            End If
                        Else
                            AddRow = False
                        End If
                    Else
                        AddRow = True
                    End If
                    If AddRow Then
                        Tabelle.Rows.Add()
                        Tabelle.Rows(Curr_Row).Item("PR_Key") = TastaturTB.Rows(LoopCounter).Item("Key")

                        If gTastatur = eTastaturTyp.ZehnerWurlitzer Or gTastatur = eTastaturTyp.ZehnerGETT Then
                            ' Ten-key keyboards show the stored KeyCode; other keyboards show the
                            ' position from row 90 on.
                            Tabelle.Rows(Curr_Row).Item("PR_Nr") = TastaturTB.Rows(LoopCounter).Item("KeyCode")
                        Else
                            'Tasten nummeriert von 1 bis 20 besitzen keinen Code
                            Tabelle.Rows(Curr_Row).Item("PR_Nr") = LoopCounter - 90 + 1
                        End If
                        ' The name is decoded the same way as in the touch branch, but here
                        ' without a null check.
                        Tabelle.Rows(Curr_Row).Item("PR_Produkt") = System.Text.Encoding.Default.GetString(TastaturTB.Rows(LoopCounter).Item(gLangString))
                        PriceRow = T_PriceTableAdapter.GetRowByPriceNb(TastaturTB.Rows(LoopCounter).Item("PriceNb"))
                        Tabelle.Rows(Curr_Row).Item("PR_PriceNr") = TastaturTB.Rows(LoopCounter).Item("PriceNb")
                        Tabelle.Rows(Curr_Row).Item("PR_Bar_2") = PriceRow(0).Bar
                        Tabelle.Rows(Curr_Row).Item("PR_CH1_2") = PriceRow(0).Cashless1
                        Tabelle.Rows(Curr_Row).Item("PR_CH2_2") = PriceRow(0).Cashless2
                        Curr_Row = Curr_Row + 1
                    End If
                End If
            Next
        End If
        Tabelle.TableName = "PreisProdukt"
        Source.Table = Tabelle
        Return Source
    End Function

    ''' <summary>
    ''' Reads the four price cells of the current row and saves them for that price number. The
    ''' price-product grid is then rebuilt, so every key that uses this price number shows the new
    ''' amounts.
    ''' </summary>
    Private Sub DataGrid_Preise_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGrid_Preise.CellEndEdit
        Dim PriceNb, Bar, Ch1, Ch2 As Integer
        PriceNb = DataGrid_Preise.CurrentRow.Cells("PR_PriceNb").Value
        Bar = DataGrid_Preise.CurrentRow.Cells("PR_Bar").Value
        Ch1 = DataGrid_Preise.CurrentRow.Cells("PR_CH1").Value
        Ch2 = DataGrid_Preise.CurrentRow.Cells("PR_CH2").Value

        T_PriceTableAdapter.UpdatePricesByPriceNb(Bar, Ch1, Ch2, PriceNb)
        DataGrid_PreisProdukt.DataSource = fLoadPreisProduktTabelle()

    End Sub

    ''' <summary>
    ''' Saves the edited price number for the key, in the touch layout or the key table depending on
    ''' gTastatur. The amounts of the new price number are then copied into the row's cells without
    ''' a rebuild.
    ''' </summary>
    Private Sub DataGrid_PreisProdukt_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGrid_PreisProdukt.CellEndEdit
        Dim Key, PriceNb, Bar, Ch1, Ch2 As Integer
        Key = DataGrid_PreisProdukt.CurrentRow.Cells("PR_Key").Value
        PriceNb = DataGrid_PreisProdukt.CurrentRow.Cells("PR_PriceNr").Value

        If gTastatur = eTastaturTyp.Touch Then
            T_Touch_LayoutTableAdapter.UpdatePriceNbByKey(PriceNb, Key)
        Else
            T_TastaturenTableAdapter.UpdatePriceNbByKey(PriceNb, Key)
        End If
        ' Each amount is fetched with its own query for the same price row; a price number without
        ' a row fails at Rows(0).
        Bar = T_PriceTableAdapter.GetRowByPriceNb(PriceNb).Rows(0).Item("Bar")
        Ch1 = T_PriceTableAdapter.GetRowByPriceNb(PriceNb).Rows(0).Item("Cashless1")
        Ch2 = T_PriceTableAdapter.GetRowByPriceNb(PriceNb).Rows(0).Item("Cashless2")

        DataGrid_PreisProdukt.CurrentRow.Cells("PR_Bar_2").Value = Bar
        DataGrid_PreisProdukt.CurrentRow.Cells("PR_CH1_2").Value = Ch1
        DataGrid_PreisProdukt.CurrentRow.Cells("PR_CH2_2").Value = Ch2
    End Sub

    Private Sub DataGrid_PreisProdukt_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGrid_PreisProdukt.CellValidating
        ' Only the price number column is checked: values from 1 to 14 pass. Non-numeric input
        ' becomes 0 and is rejected, and the message fills its two placeholders with the bounds.
        If e.ColumnIndex = DataGrid_PreisProdukt.Columns("PR_PriceNr").Index Then
            Dim value As Integer = If(IsNumeric(e.FormattedValue), CInt(e.FormattedValue), 0)
            Dim MinValue As Integer = 1
            Dim MaxValue As Integer = 14
            If value < MinValue Or value > MaxValue Then
                MsgBox(String.Format(gKonfTexteTable.Rows(175).Item(gLangString).ToString(), MinValue.ToString(), MaxValue.ToString()), MsgBoxStyle.Critical, gKonfTexteTable.Rows(158).Item(gLangString).ToString())
                ' Mono validates the cell again once the form is active after the box, so the
                ' stored value is put back and the message comes once.
                DataGrid_PreisProdukt.CancelEdit()
                e.Cancel = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Non-numeric text is not saved and the box keeps it; CInt rounds a decimal entry, so 7.5 is
    ''' stored as 8.
    ''' </summary>
    Private Sub TextBox_Rabatt_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Rabatt.Validated
        If IsNumeric(TextBox_Rabatt.Text) Then T_PriceTableAdapter.UpdateRabattNoCupByPriceNb(CInt(TextBox_Rabatt.Text), 1)
    End Sub

    ''' <summary>
    ''' Each combo box is filled with the texts of its parameter's possible values for indices 0 to
    ''' count - 1, then selects the stored value as its index. The stored value must lie in that
    ''' range. Items are appended, so a second call would list each entry twice. The return value is
    ''' always 1.
    ''' </summary>
    Public Function fLoadPaySysEinstellungen() As Integer
        Dim Counter As Integer
        'liste mit Bezahlsystemen füllen
        For Counter = 0 To T_ParValsTableAdapter.GetCountOfRowsByParNb(22) - 1
            ComboBox_Zahlungssystem.Items.Add(fGetParValText(22, Counter))
        Next
        ' The stored parameter value is used directly as the list index; the same holds for every
        ' combo box below.
        ComboBox_Zahlungssystem.SelectedIndex = T_ParTableAdapter.GetRowByParNb(22).Item(0).ParVal
        'liste mit Comm Gateways (GSM,GPRS,Ethernet) füllen
        For Counter = 0 To T_ParValsTableAdapter.GetCountOfRowsByParNb(66) - 1
            ComboBox_CommGateway.Items.Add(fGetParValText(66, Counter))
        Next
        ComboBox_CommGateway.SelectedIndex = T_ParTableAdapter.GetRowByParNb(66).Item(0).ParVal
        'liste mit erweiterte ProdNb Werten füllen
        For Counter = 0 To T_ParValsTableAdapter.GetCountOfRowsByParNb(124) - 1
            ComboBox_ErweiterteProdNb.Items.Add(fGetParValText(124, Counter))
        Next
        ComboBox_ErweiterteProdNb.SelectedIndex = T_ParTableAdapter.GetRowByParNb(124).Item(0).ParVal

        'liste Währung
        For Counter = 0 To T_ParValsTableAdapter.GetCountOfRowsByParNb(20) - 1
            ComboBox_Waehrung.Items.Add(fGetParValText(20, Counter))
        Next
        ComboBox_Waehrung.SelectedIndex = T_ParTableAdapter.GetRowByParNb(20).Item(0).ParVal

        'Anzahl Nachkommastellen = 2 oder 1
        For Counter = 0 To T_ParValsTableAdapter.GetCountOfRowsByParNb(21) - 1
            ComboBox_Nachkommastellen.Items.Add(fGetParValText(21, Counter))
        Next
        ComboBox_Nachkommastellen.SelectedIndex = T_ParTableAdapter.GetRowByParNb(21).Item(0).ParVal

        For Counter = 0 To T_ParValsTableAdapter.GetCountOfRowsByParNb(148) - 1
            ComboBox_AlwaysIdle.Items.Add(fGetParValText(148, Counter))
        Next
        ComboBox_AlwaysIdle.SelectedIndex = T_ParTableAdapter.GetRowByParNb(148).Item(0).ParVal

        'liste mit Muenzformeln bestücken
        For Counter = 0 To T_ParValsTableAdapter.GetCountOfRowsByParNb(26) - 1
            ComboBox_Muenzformel.Items.Add(fGetParValText(26, Counter))
        Next
        ComboBox_Muenzformel.SelectedIndex = T_ParTableAdapter.GetRowByParNb(26).Item(0).ParVal

        'Max Kredit
        TextBox_Max_Kredit.Text = T_ParTableAdapter.GetRowByParNb(23).Item(0).ParVal.ToString
        'Max Rückgabe
        TextBox_Max_Rueckgabe.Text = T_ParTableAdapter.GetRowByParNb(24).Item(0).ParVal.ToString

        'getmuenze Delay
        TextBox_Muenzoffset.Text = (T_ParTableAdapter.GetRowByParNb(25).Item(0).ParVal.ToString)

        'Idle nach Kreditleerung (archiv mp timeout)
        NumericUpDown_timeout_mp.Value = CDec(T_ParTableAdapter.GetRowByParNb(13).Item(0).ParVal.ToString)

        'Liste Geldwechsel 
        For Counter = 0 To T_ParValsTableAdapter.GetCountOfRowsByParNb(28) - 1
            ComboBox_Geldwechsel.Items.Add(fGetParValText(28, Counter))
        Next
        ' Like the other lists, the money-change setting is selected by its stored value as an
        ' index.
        ComboBox_Geldwechsel.SelectedIndex = T_ParTableAdapter.GetRowByParNb(28).Item(0).ParVal

        'liste Multivend
        For Counter = 0 To T_ParValsTableAdapter.GetCountOfRowsByParNb(29) - 1
            ComboBox_Multivend.Items.Add(fGetParValText(29, Counter))
        Next
        ComboBox_Multivend.SelectedIndex = T_ParTableAdapter.GetRowByParNb(29).Item(0).ParVal

        ' Runs once every combo box holds its stored selection.
        fZahlsystemUpdateLabel()
        ' The constant 1 carries no status.
        Return 1
    End Function

    ''' <summary>
    ''' Builds two rows of 14 flags: row 0 from the mask in parameter 27 and row 1 from the mask in
    ''' parameter 54. DataGrid_Muenzsperre_CellEndEdit relies on this row order when saving.
    ''' </summary>
    Public Function fLoadMuenzsperreTabelle() As DataView
        Dim Tabelle As New DataTable
        Dim Source As New DataView
        Dim Bit, State2, InterfaceState2 As Integer

        Tabelle.TableName = "Muenzsperre"
        Dim Zustand As New DataColumn
        Zustand.DataType = System.Type.GetType("System.String")
        Zustand.ColumnName = "MP_Zustand"
        Tabelle.Columns.Add(Zustand)
        ' Columns MP_1 to MP_14 stand for bits 0 to 13 of the stored masks. They are Boolean, the
        ' 0 and 1 below become False and True: Mono's checkbox cell ignores FalseValue and TrueValue,
        ' so the grid's columns take False and True as their values too.
        For Bit = 1 To 14
            Tabelle.Columns.Add("MP_" & Bit, System.Type.GetType("System.Boolean"))
            CType(DataGrid_Muenzsperre.Columns("MP_" & Bit), DataGridViewCheckBoxColumn).TrueValue = True
            CType(DataGrid_Muenzsperre.Columns("MP_" & Bit), DataGridViewCheckBoxColumn).FalseValue = False
        Next
        'zeilen anlegen
        Tabelle.Rows.Add(0)
        Tabelle.Rows.Add(1)
        Tabelle.Rows(0).Item("MP_Zustand") = gKonfTexteTable.Rows(81).Item(gLangString).ToString
        Tabelle.Rows(1).Item("MP_Zustand") = gKonfTexteTable.Rows(82).Item(gLangString).ToString
        State2 = T_ParTableAdapter.GetRowByParNb(27).Item(0).ParVal
        InterfaceState2 = T_ParTableAdapter.GetRowByParNb(54).Item(0).ParVal

        For Bit = 0 To 13
            ' Bit n of a mask sets column MP_(n + 1); for example, a mask of 6 ticks MP_2 and
            ' MP_3.
            If (State2 And (2 ^ (Bit))) <> 0 Then
                Tabelle.Rows(0).Item("MP_" & Bit + 1) = 1
            Else
                Tabelle.Rows(0).Item("MP_" & Bit + 1) = 0
            End If
            If (InterfaceState2 And (2 ^ (Bit))) <> 0 Then
                Tabelle.Rows(1).Item("MP_" & Bit + 1) = 1
            Else
                Tabelle.Rows(1).Item("MP_" & Bit + 1) = 0
            End If
        Next
        Source.Table = Tabelle
        Return Source
    End Function

    ''' <summary>
    ''' Like the other value boxes, non-numeric text is not saved and a decimal entry is rounded by
    ''' CInt before parameter 23 is written.
    ''' </summary>
    Private Sub TextBox_Max_Kredit_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Max_Kredit.Validated
        If IsNumeric(TextBox_Max_Kredit.Text) Then T_ParTableAdapter.UpdateParValByParNb(CInt(TextBox_Max_Kredit.Text), 23)
    End Sub

    Private Sub TextBox_Max_Rueckgabe_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Max_Rueckgabe.Validated
        If IsNumeric(TextBox_Max_Rueckgabe.Text) Then T_ParTableAdapter.UpdateParValByParNb(CInt(TextBox_Max_Rueckgabe.Text), 24)
    End Sub

    Private Sub TextBox_Muenzoffset_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Muenzoffset.Validated
        ' Parameter 25 is written under the same rule as the credit and return limits.
        If IsNumeric(TextBox_Muenzoffset.Text) Then T_ParTableAdapter.UpdateParValByParNb(CInt(TextBox_Muenzoffset.Text), 25)
    End Sub

    ''' <summary>
    ''' Rebuilds the mask of the edited row and saves it: row 0 goes to parameter 27 and any other
    ''' row to parameter 54, matching the rows built by fLoadMuenzsperreTabelle.
    ''' </summary>
    Private Sub DataGrid_Muenzsperre_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGrid_Muenzsperre.CellEndEdit
        Dim Bit, State2 As Integer
        State2 = 0
        ' The whole mask is rebuilt from all 14 cells of the edited row. For example, ticks in
        ' MP_1 and MP_3 give 5.
        For Bit = 0 To 13
            If DataGrid_Muenzsperre.CurrentRow.Cells("MP_" & Bit + 1).Value = True Then
                State2 = State2 + (2 ^ (Bit))
            End If
        Next

        If DataGrid_Muenzsperre.CurrentRow.Index = 0 Then
            T_ParTableAdapter.UpdateParValByParNb(State2, 27)
        Else 'Interface
            T_ParTableAdapter.UpdateParValByParNb(State2, 54)
        End If
    End Sub

    ''' <summary>
    ''' Saves the edited coin value for the current row's coin number at once; the grid is not
    ''' reloaded.
    ''' </summary>
    Private Sub DataGrid_Muenzwertigkeiten_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGrid_Muenzwertigkeiten.CellEndEdit
        Dim CoinNb, CoinVal As Integer
        CoinNb = DataGrid_Muenzwertigkeiten.CurrentRow.Cells("CoinNb").Value
        CoinVal = DataGrid_Muenzwertigkeiten.CurrentRow.Cells("CoinVal").Value
        T_CoinsTableAdapter.UpdateCoinValByCoinNb(CoinVal, CoinNb)
    End Sub

End Class
