' Loads prices and product-to-price assignments into two grids and several text boxes, lets the
' user edit them through the footer's service keypad, and writes each confirmed value both to the
' database and, packed into one number, through the data-command callback. Init fills everything
' in a fixed order, and LoadLegend fills Farbe, which DataGrid_PreisProdukt_Loaded later reads to
' colour rows by page. ReloadTexte refreshes captions and product names from the gLangString
' column without rebuilding the grid rows. Each touch handler opens the keypad and passes its own
' control, which KeypadOKPushed receives back as sender to decide what to update.
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Media
Imports Telnet
Imports MelreTro.DataSet_BrauG3TableAdapters

Public Class Service_Preise

    ''' <summary>
    ''' Declared WithEvents so the footer's ServiceKeypadOkPushed event reaches KeypadOKPushed; the
    ''' footer also hosts the keypad that every edit handler opens.
    ''' </summary>
    Private WithEvents vFooter As Grafik_Footer
    ''' <summary>
    ''' Five slots (indices 0 to 4) holding one brush per T_Touch_Seiten row; the Loaded handler
    ''' reads indices 0 to 3.
    ''' </summary>
    Dim Farbe(4) As SolidColorBrush
    ''' <summary>
    ''' Receives every changed value as an eDataCmd plus a packed Double built in KeypadOKPushed.
    ''' </summary>
    Dim vCallbackDataCmd As Telnet.CallbackDataCmd

    Public Sub New(ByVal callbackDataCmd As Telnet.CallbackDataCmd, ByRef Footer As Grafik_Footer)
        ' Dieser Aufruf ist erforderlich.
        Me.InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
        Me.vFooter = Footer
        Me.vCallbackDataCmd = callbackDataCmd
    End Sub

    ''' <summary>
    ''' Order matters: both grids get their tables before LoadTexte sets headers and LoadLegend sets
    ''' the page colours.
    ''' </summary>
    Sub Init()
        Load_Preise()
        Load_PreisProdukt()
        LoadTexte()
        LoadLegend()
    End Sub

    Sub LoadLegend()
        Dim TableAdapter_T_Touch_Seiten As New T_Touch_SeitenTableAdapter

        ' All four labels are hidden first, so only labels that receive a page row become visible.
        Label_Legende1.Visibility = Windows.Visibility.Collapsed
        Label_Legende2.Visibility = Windows.Visibility.Collapsed
        Label_Legende3.Visibility = Windows.Visibility.Collapsed
        Label_Legende4.Visibility = Windows.Visibility.Collapsed

        ' One iteration per page row; index 3 and above all fall into the Else branch and write
        ' Label_Legende4.
        For i = 0 To TableAdapter_T_Touch_Seiten.GetCountOfRows - 1 Step 1
            ' The Farbe column holds a brush string that BrushConverter turns into a
            ' SolidColorBrush, kept for the product grid's page colouring.
            Farbe(i) = New BrushConverter().ConvertFrom((TableAdapter_T_Touch_Seiten.GetData.Rows(i).Item("Farbe")))

            If i = 0 Then
                Label_Legende1.Visibility = Windows.Visibility.Visible
                ' The caption comes from the column named by gLangString, so it follows the
                ' selected language.
                Label_Legende1.Content = TableAdapter_T_Touch_Seiten.GetData.Rows(i).Item(gLangString)
                Label_Legende1.Background = Farbe(i)
            ElseIf i = 1 Then
                Label_Legende2.Visibility = Windows.Visibility.Visible
                Label_Legende2.Content = TableAdapter_T_Touch_Seiten.GetData.Rows(i).Item(gLangString)
                Label_Legende2.Background = Farbe(i)
            ElseIf i = 2 Then
                Label_Legende3.Visibility = Windows.Visibility.Visible
                Label_Legende3.Content = TableAdapter_T_Touch_Seiten.GetData.Rows(i).Item(gLangString)
                Label_Legende3.Background = Farbe(i)
            Else
                Label_Legende4.Visibility = Windows.Visibility.Visible
                Label_Legende4.Content = TableAdapter_T_Touch_Seiten.GetData.Rows(i).Item(gLangString)
                Label_Legende4.Background = Farbe(i)
            End If
        Next

        TableAdapter_T_Touch_Seiten.Dispose()
    End Sub

    Sub ReloadTexte()
        Load_PreisProduktTexte()
        LoadTexte()
        LoadLegend()
    End Sub

    Private Sub LoadTexte()
        Label_Preise.Content = fGetKonfText(84)
        Textblock_Rabatt.Text = fGetKonfText(100) & ":"
        ' Built as parameter text 103, the value text of parameter 102 at its current value in
        ' parentheses, then a CR LF line break and configuration text 304 in parentheses.
        Textblock_ZuschlagGrossePortion.Text = fGetParText(103) & " (" & fGetParValText(102, fGetParValue(102)) & "):" & Chr(13) & Chr(10) & "(" & fGetKonfText(304) & ")"
        Textblock_RabattKleinePortion.Text = fGetParText(110) & " (" & fGetParValText(109, fGetParValue(109)) & "):"
        Textblock_ZuschlagZucker.Text = fGetParText(111) & ":"
        Textblock_Kreditlimite_Jeton.Text = fGetParText(144) & ":"
        ' Headers are set by index, so they depend on the column order defined in the XAML.
        DataGrid_Preise.Columns(0).Header = fGetKonfText(21)
        DataGrid_Preise.Columns(1).Header = fGetKonfText(89)
        DataGrid_Preise.Columns(2).Header = fGetKonfText(90)
        DataGrid_Preise.Columns(3).Header = fGetKonfText(91)
        Label_PreisProdukt.Content = fGetKonfText(85)
        Label_Legende.Content = fGetKonfText(212) & ":"
        DataGrid_PreisProdukt.Columns(0).Header = fGetKonfText(217)
        DataGrid_PreisProdukt.Columns(1).Header = fGetKonfText(48)
        DataGrid_PreisProdukt.Columns(2).Header = fGetKonfText(148)
    End Sub

    Private Sub Load_Preise()
        Dim TableAdapter_T_Price As New T_PriceTableAdapter
        Dim DatenTable_T_Price As New DataSet_BrauG3.T_PriceDataTable
        Dim neuestabelle As New DataTable
        ' The columns are Int32, so the string values assigned below are converted back to
        ' integers by the DataTable.
        neuestabelle.Columns.Add("PR_Nb", Type.GetType("System.Int32"))
        neuestabelle.Columns.Add("PR_Bar", Type.GetType("System.Int32"))
        neuestabelle.Columns.Add("PR_CH1", Type.GetType("System.Int32"))
        neuestabelle.Columns.Add("PR_CH2", Type.GetType("System.Int32"))

        ' If loading fails, ErrorHandler runs and the loop below iterates over the empty table
        ' created above.
        Try
            DatenTable_T_Price = TableAdapter_T_Price.GetData
        Catch ex As Exception
            ErrorHandler("BrauG3.db", "T_Price", "Load_Preise")
        End Try

        For i = 0 To DatenTable_T_Price.Count - 1 Step 1
            ' Rows.Add(i) puts i into PR_Nb; the next line overwrites it with the stored PriceNb.
            neuestabelle.Rows.Add(i)
            neuestabelle.Rows(i).Item("PR_Nb") = DatenTable_T_Price.Rows(i).Item("PriceNb").ToString
            neuestabelle.Rows(i).Item("PR_Bar") = DatenTable_T_Price.Rows(i).Item("Bar").ToString
            neuestabelle.Rows(i).Item("PR_CH1") = DatenTable_T_Price.Rows(i).Item("Cashless1").ToString
            neuestabelle.Rows(i).Item("PR_CH2") = DatenTable_T_Price.Rows(i).Item("Cashless2").ToString

        Next

        ' The no-cup discount is read from the first price row only, matching the save in
        ' KeypadOKPushed, which writes to PriceNb 1.
        TextBox_Rabatt.Text = DatenTable_T_Price.Rows(0).Item("RabattNoCup").ToString
        ' These T_Par parameter numbers (103, 110, 111, 144) are the same ones used when saving in
        ' KeypadOKPushed.
        TextBox_ZuschlagGrossePortion.Text = fGetParValue(103).ToString
        TextBox_RabattKleinePortion.Text = fGetParValue(110).ToString
        TextBox_ZuschlagZucker.Text = fGetParValue(111).ToString
        TextBox_Kreditlimite_Jeton.Text = fGetParValue(144).ToString

        ' The grid is rebound to a freshly built table on each load, not to the adapter's table.
        DataGrid_Preise.ItemsSource = neuestabelle.DefaultView
        TableAdapter_T_Price.Dispose()
        DatenTable_T_Price.Dispose()
    End Sub

    Private Sub Load_PreisProdukt()
        Dim TableAdapter_T_Touch_Layout As New T_Touch_LayoutTableAdapter
        Dim DatenTable_T_Touch_Layout As DataTable = New DataSet_BrauG3.T_Touch_LayoutDataTable

        Dim neuestabelle As DataTable = New DataTable
        Dim Zellen_pro_Site As Integer = 0
        neuestabelle.Columns.Add("PP_PRL", Type.GetType("System.Int32"))
        neuestabelle.Columns.Add("PP_Produkt", Type.GetType("System.String"))
        neuestabelle.Columns.Add("PP_PriceNb", Type.GetType("System.Int32"))
        neuestabelle.Columns.Add("PP_PlaceNb", Type.GetType("System.Int32"))
        neuestabelle.Columns.Add("PP_SiteNb", Type.GetType("System.Int32"))

        Try
            ' Rows arrive ordered by SiteNb, so the grid lists products page by page.
            DatenTable_T_Touch_Layout = TableAdapter_T_Touch_Layout.GetDataOrderBySiteNb
        Catch ex As Exception
            ErrorHandler("BrauG3.db", "T_Touch_Layout", "Load_PreisProdukt")
        End Try

        Zellen_pro_Site = 0

        For i = 0 To DatenTable_T_Touch_Layout.Rows.Count - 1 Step 1
            ' Product names are stored as bytes, decoded with Encoding.Default; only rows with a
            ' non-null, non-empty name get a grid row.
            If IsDBNull(DatenTable_T_Touch_Layout.Rows(i).Item(gLangString)) = False Then
                If (System.Text.Encoding.Default.GetString(DatenTable_T_Touch_Layout.Rows(i).Item(gLangString))) <> "" Then
                    ' Zellen_pro_Site counts the rows added so far and indexes the new row, so it
                    ' lags behind i whenever layout rows are skipped.
                    neuestabelle.Rows.Add()
                    ' Combines page and place assuming 20 places per page, e.g. SiteNb 2, PlaceNb
                    ' 5 gives (2-1)*20+5 = 25; KeypadOKPushed and the Loaded handler decode this
                    ' value.
                    neuestabelle.Rows(Zellen_pro_Site).Item("PP_PRL") = ((DatenTable_T_Touch_Layout.Rows(i).Item("SiteNb") - 1) * 20) + DatenTable_T_Touch_Layout.Rows(i).Item("PlaceNb")
                    If IsDBNull(DatenTable_T_Touch_Layout.Rows(i).Item(gLangString)) = True Then
                        neuestabelle.Rows(Zellen_pro_Site).Item("PP_Produkt") = ""
                    Else
                        neuestabelle.Rows(Zellen_pro_Site).Item("PP_Produkt") = System.Text.Encoding.Default.GetString(DatenTable_T_Touch_Layout.Rows(i).Item(gLangString))
                    End If
                    neuestabelle.Rows(Zellen_pro_Site).Item("PP_PriceNb") = DatenTable_T_Touch_Layout.Rows(i).Item("PriceNb")
                    neuestabelle.Rows(Zellen_pro_Site).Item("PP_PlaceNb") = DatenTable_T_Touch_Layout.Rows(i).Item("PlaceNb")
                    neuestabelle.Rows(Zellen_pro_Site).Item("PP_SiteNb") = DatenTable_T_Touch_Layout.Rows(i).Item("SiteNb")
                    Zellen_pro_Site += 1
                End If
            End If
        Next

        DataGrid_PreisProdukt.ItemsSource = neuestabelle.DefaultView

        TableAdapter_T_Touch_Layout.Dispose()
        DatenTable_T_Touch_Layout.Dispose()
    End Sub

    ''' <summary>
    ''' Updates product names in place on the rows already bound, looking each one up again by
    ''' SiteNb and PlaceNb; no rows are added or removed, so a name that is now null shows as an
    ''' empty string.
    ''' </summary>
    Private Sub Load_PreisProduktTexte()
        Dim TableAdapter_T_Touch_Layout As New T_Touch_LayoutTableAdapter
        Dim Site, Place As Integer
        Dim Produkt_Name As Object = ""

        For i = 0 To DataGrid_PreisProdukt.Items.Count - 1

            ' Each item is a row view of the bound table, indexed by column name.
            Site = DataGrid_PreisProdukt.Items(i)("PP_SiteNb")
            Place = DataGrid_PreisProdukt.Items(i)("PP_PlaceNb")

            Try
                Produkt_Name = TableAdapter_T_Touch_Layout.GetRowsBySiteNbAndPlaceNb(Site, Place).Rows(0).Item(gLangString)
            Catch ex As Exception
                ErrorHandler("BrauG3.db", "T_Touch_Layout", "Load_PreisProduktTexte")
            End Try


            If IsDBNull(Produkt_Name) = False Then
                DataGrid_PreisProdukt.Items(i)("PP_Produkt") = (CStr(System.Text.Encoding.Default.GetString(Produkt_Name)))
            Else
                DataGrid_PreisProdukt.Items(i)("PP_Produkt") = ""
            End If
        Next

        TableAdapter_T_Touch_Layout.Dispose()
    End Sub

    ''' <summary>
    ''' Column 0 holds the price number and is read-only; other cells open the keypad with the
    ''' current value, range 0 to 50000, and pass the cell so it comes back as sender.
    ''' </summary>
    Private Sub DataGrid_Preise_CellClick(ByVal sender As Object, ByVal e As RoutedEventArgs)
        Dim SenderCell As DataGridCell = DirectCast(sender, DataGridCell)
        Dim SenderTextblock As TextBlock
        If SenderCell.Column.DisplayIndex = 0 Then

        Else
            SenderTextblock = TryCast(SenderCell.Content, TextBlock)
            vFooter.ShowServiceKeypad()
            DirectCast(vFooter.Keypad_Content.Content, Service_Keypad).ShowValue(CInt(SenderTextblock.Text), 0, 50000, SenderCell)
        End If

    End Sub

    ''' <summary>
    ''' The text-box handlers all use the range 0 to 65535 and pass the text box itself as the
    ''' target.
    ''' </summary>
    Private Sub TextBox_Rabatt_PreviewTouchDown(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles TextBox_Rabatt.PreviewTouchDown
        vFooter.ShowServiceKeypad()
        DirectCast(vFooter.Keypad_Content.Content, Service_Keypad).ShowValue(CInt(TextBox_Rabatt.Text), 0, 65535, TextBox_Rabatt)
    End Sub

    Private Sub TextBox_Zuschlag_PreviewTouchDown(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles TextBox_ZuschlagGrossePortion.PreviewTouchDown
        vFooter.ShowServiceKeypad()
        DirectCast(vFooter.Keypad_Content.Content, Service_Keypad).ShowValue(CInt(TextBox_ZuschlagGrossePortion.Text), 0, 65535, TextBox_ZuschlagGrossePortion)
    End Sub

    Private Sub TextBox_RabattKleinePortion_PreviewTouchDown(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles TextBox_RabattKleinePortion.PreviewTouchDown
        vFooter.ShowServiceKeypad()
        DirectCast(vFooter.Keypad_Content.Content, Service_Keypad).ShowValue(CInt(TextBox_RabattKleinePortion.Text), 0, 65535, TextBox_RabattKleinePortion)
    End Sub

    Private Sub TextBox_ZuschlagZucker_PreviewTouchDown(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles TextBox_ZuschlagZucker.PreviewTouchDown
        vFooter.ShowServiceKeypad()
        DirectCast(vFooter.Keypad_Content.Content, Service_Keypad).ShowValue(CInt(TextBox_ZuschlagZucker.Text), 0, 65535, TextBox_ZuschlagZucker)
    End Sub

    Private Sub TextBox_Kreditlimite_Jeton_PreviewTouchDown(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles TextBox_Kreditlimite_Jeton.PreviewTouchDown
        vFooter.ShowServiceKeypad()
        DirectCast(vFooter.Keypad_Content.Content, Service_Keypad).ShowValue(CInt(TextBox_Kreditlimite_Jeton.Text), 0, 65535, TextBox_Kreditlimite_Jeton)
    End Sub

    Private Sub DataGrid_PreisProdukt_CellClick(ByVal sender As Object, ByVal e As RoutedEventArgs)
        Dim SenderCell As DataGridCell = DirectCast(sender, DataGridCell)
        Dim SenderTextblock As TextBlock
        ' Only column 2, the assigned price number, is editable here, limited to 1 to 14.
        If SenderCell.Column.DisplayIndex <> 2 Then

        Else
            SenderTextblock = TryCast(SenderCell.Content, TextBlock)
            vFooter.ShowServiceKeypad()
            DirectCast(vFooter.Keypad_Content.Content, Service_Keypad).ShowValue(CInt(SenderTextblock.Text), 1, 14, SenderCell)
        End If
    End Sub

    ''' <summary>
    ''' Reacts to the keypad's OK for every editor on this page; sender is the control passed to
    ''' ShowValue, and its exact type chooses the grid or text-box branch.
    ''' </summary>
    Private Sub KeypadOKPushed(Result As String, ByVal sender As Object) Handles vFooter.ServiceKeypadOkPushed
        Dim T_PriceTableAdapter As New T_PriceTableAdapter
        Dim T_Touch_LayoutTAdp As New T_Touch_LayoutTableAdapter
        Dim T_ParTAdp As New T_ParTableAdapter
        Dim SenderCell As DataGridCell
        Dim neuerWert As Double
        Dim vrow, vcolum As Integer
        Dim vgrid As DataGrid

        If sender.GetType Is GetType(DataGridCell) Then 'nur für grid
            SenderCell = DirectCast(sender, DataGridCell)
            vgrid = GetGridFromCell(SenderCell)
            If vgrid.Name = "DataGrid_Preise" Then
                TryCast(SenderCell.Content, TextBlock).Text = Result
                vcolum = SenderCell.Column.DisplayIndex
                ' The row index plus 1 is used as PriceNb, so grid row i must hold PriceNb i+1.
                vrow = Functions.GetRowIndexOfCell(SenderCell)
                ' Columns 1, 2 and 3 map to Bar, Cashless1 and Cashless2.
                If vcolum - 1 = 0 Then
                    T_PriceTableAdapter.UpdateBarByPriceNb(CInt(Result), vrow + 1)
                ElseIf vcolum - 1 = 1 Then
                    T_PriceTableAdapter.UpdateCH1ByPriceNb(CInt(Result), vrow + 1)
                ElseIf vcolum - 1 = 2 Then
                    T_PriceTableAdapter.UpdateCH2ByPriceNb(CInt(Result), vrow + 1)
                End If
                ' Packs PriceNb into bits 24 and up, the column slot into bits 16 to 23 and the
                ' value into the low 16 bits; row 0, column 2, value 150 gives 16777216 + 65536 +
                ' 150 = 16842902, and the keypad limit of 50000 keeps the value within 16 bits.
                neuerWert = (vrow + 1) * 2 ^ 24
                neuerWert = neuerWert + (vcolum - 1) * 2 ^ 16
                neuerWert = neuerWert + CInt(Result)
                vCallbackDataCmd.Invoke(eDataCmd.SetPrice, neuerWert)

            ElseIf vgrid.Name = "DataGrid_PreisProdukt" Then
                TryCast(SenderCell.Content, TextBlock).Text = Result
                ' Reads the PP_PRL text from column 0 of the same row to recover page and place.
                Dim cellwert = CInt((DirectCast(Functions.GetCellOfRow(Functions.GetRowOfCell(SenderCell), 0, DataGrid_PreisProdukt).Content, TextBlock)).Text)
                ' Reverses the page-and-place encoding: PRL 25 gives place 25 Mod 20 = 5 and site
                ' 25 \ 20 + 1 = 2.
                vrow = cellwert Mod 20
                vcolum = cellwert \ 20 + 1
                T_Touch_LayoutTAdp.UpdatePriceNbBySiteNbAndPlaceNb(CInt(Result), vcolum, vrow)
                ' After the update, the layout row's Key minus 1 goes into bits 8 and up and the
                ' price number into the low byte; Key 7, price 3 gives 6*256 + 3 = 1539.
                neuerWert = CInt(T_Touch_LayoutTAdp.GetRowsBySiteNbAndPlaceNb(vcolum, vrow).Rows(0)("Key") - 1) * 2 ^ 8
                neuerWert = neuerWert + CInt(Result)
                vCallbackDataCmd.Invoke(eDataCmd.SetProdPrice, neuerWert)
            End If

        ElseIf sender.GetType Is GetType(TextBox) Then 'nur für textbox
            Dim sendertb = DirectCast(sender, TextBox)
            If sendertb.Equals(TextBox_Rabatt) Then
                TextBox_Rabatt.Text = Result
                T_PriceTableAdapter.UpdateRabattNoCupByPriceNb(CInt(Result), 1)
                ' Sent with the same layout as grid prices, PriceNb 1 and slot 3 after Bar, CH1
                ' and CH2; value 20 gives 16777216 + 196608 + 20 = 16973844.
                neuerWert = 1 * 16777216
                neuerWert = neuerWert + (3) * 65536
                neuerWert = neuerWert + CInt(Result)
                vCallbackDataCmd.Invoke(eDataCmd.SetPrice, neuerWert)
            ElseIf sendertb.Equals(TextBox_ZuschlagGrossePortion) Then
                TextBox_ZuschlagGrossePortion.Text = Result
                T_ParTAdp.UpdateParValByParNb(CInt(TextBox_ZuschlagGrossePortion.Text), 103)
                ' Parameter values pack the parameter number into bits 16 and up and the value
                ' into the low 16 bits; 103 with value 40 gives 6750208 + 40 = 6750248.
                neuerWert = 103 * 65536
                neuerWert = neuerWert + CInt(TextBox_ZuschlagGrossePortion.Text)
                vCallbackDataCmd.Invoke(eDataCmd.SetParValue, neuerWert)
            ElseIf sendertb.Equals(TextBox_RabattKleinePortion) Then
                TextBox_RabattKleinePortion.Text = Result
                T_ParTAdp.UpdateParValByParNb(CInt(TextBox_RabattKleinePortion.Text), 110)
                neuerWert = 110 * 65536
                neuerWert = neuerWert + CInt(TextBox_RabattKleinePortion.Text)
                vCallbackDataCmd.Invoke(eDataCmd.SetParValue, neuerWert)
            ElseIf sendertb.Equals(TextBox_ZuschlagZucker) Then
                TextBox_ZuschlagZucker.Text = Result
                T_ParTAdp.UpdateParValByParNb(CInt(TextBox_ZuschlagZucker.Text), 111)
                neuerWert = 111 * 65536
                neuerWert = neuerWert + CInt(TextBox_ZuschlagZucker.Text)
                vCallbackDataCmd.Invoke(eDataCmd.SetParValue, neuerWert)
            ElseIf sendertb.Equals(TextBox_Kreditlimite_Jeton) Then
                TextBox_Kreditlimite_Jeton.Text = Result
                T_ParTAdp.UpdateParValByParNb(CInt(TextBox_Kreditlimite_Jeton.Text), 144)
                neuerWert = 144 * 65536
                neuerWert = neuerWert + CInt(TextBox_Kreditlimite_Jeton.Text)
                vCallbackDataCmd.Invoke(eDataCmd.SetParValue, neuerWert)
            End If
        End If
        ' All three adapters are created for every call and disposed here whichever branch ran.
        T_PriceTableAdapter.Dispose()
        T_Touch_LayoutTAdp.Dispose()
        T_ParTAdp.Dispose()
    End Sub

    ''' <summary>
    ''' Colours each column-0 cell by page using floating division: PRL 25 / 20 = 1.25 selects
    ''' Farbe(1); this relies on LoadLegend having filled Farbe and on GetCell finding the row's
    ''' generated cell.
    ''' </summary>
    Private Sub DataGrid_PreisProdukt_Loaded(sender As Object, e As System.Windows.RoutedEventArgs) Handles DataGrid_PreisProdukt.Loaded
        For i = 0 To DataGrid_PreisProdukt.Items.Count - 1
            If DataGrid_PreisProdukt.Items(i)("PP_PRL") / 20 < 1 Then
                GetCell(i, 0, DataGrid_PreisProdukt).Background = Farbe(0)
            ElseIf DataGrid_PreisProdukt.Items(i)("PP_PRL") / 20 < 2 Then
                GetCell(i, 0, DataGrid_PreisProdukt).Background = Farbe(1)
            ElseIf DataGrid_PreisProdukt.Items(i)("PP_PRL") / 20 < 3 Then
                GetCell(i, 0, DataGrid_PreisProdukt).Background = Farbe(2)
            Else
                GetCell(i, 0, DataGrid_PreisProdukt).Background = Farbe(3)
            End If
        Next
    End Sub
End Class
