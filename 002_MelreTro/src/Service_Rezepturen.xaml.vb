' Provides a service page that lists every product placed on a preselection or direct-select touch
' key and dispenses the selected one through a callback supplied by the host. Init first builds
' the grid from the product database, then ReloadTexte fills the localized labels, the product
' names and the cup-size and mill combo boxes. The touch handler relies on the grid rows and combo
' entries these calls create. On a touch of the dosing area, the product number is resolved to its
' key layout index and the cup size and mill are read from the combo boxes; all four values go to
' the callback.
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Input
Imports System.Resources
Imports System.Data.DataRow
Imports System.Timers
Imports MelreTro.DataSet_ProdukteTableAdapters
Imports MelreTro.DataSet_BrauG3TableAdapters


Partial Public Class Service_Rezepturen
    Inherits System.Windows.Controls.UserControl

    Private WithEvents vFooter As Grafik_Footer
    ''' <summary>
    ''' Set once in the constructor and invoked only from the dosing touch handler, so the control
    ''' itself never dispenses.
    ''' </summary>
    Private vCallbackDosieren As CallbackTypDosieren


    ''' <summary>
    ''' Receives the product number, the zero-based layout key index (layout Key minus one), the cup
    ''' type and the mill chosen on this page.
    ''' </summary>
    Public Delegate Sub CallbackTypDosieren(ByVal ProdNb As Integer, _
                                ByVal TastIndex As Integer, _
                                ByVal BecherTyp As Produktwahl_Daten.eBecherTyp, _
                                ByVal Muehle As Telnet.eMuehle)


    Public Sub New(ByRef Footer As Grafik_Footer, _
                   ByVal CallbackDosieren As CallbackTypDosieren)


        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
        vFooter = Footer

        vCallbackDosieren = CallbackDosieren


    End Sub

    ''' <summary>
    ''' Order matters: the grid must be filled before ReloadTexte, because its name pass walks the
    ''' grid rows built here.
    ''' </summary>
    Public Sub Init()

        fLoad_ProdukteTabelle()
        ReloadTexte()

    End Sub

    ''' <summary>
    ''' Builds a three-column table (running key from 1, product number, localized name) from the
    ''' distinct keyed products and binds it to the grid with the first row selected; the return
    ''' value is always 1.
    ''' </summary>
    Public Function fLoad_ProdukteTabelle() As Integer

        Dim vTa_Products As New T_ProductTableAdapter
        Dim vTable As New DataTable
        Dim vProductsTable As New DataSet_Produkte.T_ProductDataTable
        ' fGetTastaturProdukte needs one slot per distinct keyed product, and 256 slots (0 to 255)
        ' are allocated here.
        Dim vTastaturArray(255) As Integer
        Dim vView As New DataView
        Dim vProdNb As Integer
        Dim vAnzProdukte As Integer
        Dim i As Integer

        vTable.Columns.Add("PRO_Key", Type.GetType("System.Int32"))
        vTable.Columns.Add("PRO_ProdNb", Type.GetType("System.Int32"))
        vTable.Columns.Add("PRO_Produkt", Type.GetType("System.String"))

        'Werte aus aus der Tastatur sammeln
        vAnzProdukte = fGetTastaturProdukte(vTastaturArray)

        For i = 0 To vAnzProdukte - 1
            vProdNb = vTastaturArray(i)

            Try
                vProductsTable = vTa_Products.GetRowByProdNb(vProdNb)
            Catch ex As Exception
                ErrorHandler("ProdG3.db", _
                             "T_Product", _
                             "Load_ProdukteTabelle"
                            )
            End Try

            vTable.Rows.Add()
            vTable.Rows(i).BeginEdit()

            ' PRO_Key is the 1-based row number, so the third product gets 3.
            vTable.Rows(i).Item("PRO_Key") = i + 1
            vTable.Rows(i).Item("PRO_ProdNb") = vProdNb

            ' Names are stored as raw bytes in the column named by gLangString and decoded with
            ' the system default ANSI code page; a DBNull name becomes an empty string.
            If IsDBNull(vProductsTable.Rows(0).Item(gLangString)) = False Then
                vTable.Rows(i).Item("PRO_Produkt") = System.Text.Encoding.Default.GetString(vProductsTable.Rows(0).Item(gLangString))
            Else
                vTable.Rows(i).Item("PRO_Produkt") = ""
            End If
            vTable.Rows(i).EndEdit()
        Next

        vTable.TableName = "ProduktListe"

        ' Binding the DefaultView lets fLoad_ProdukteTabelleTexte and the touch handler read and
        ' write rows by column name through the grid's items.
        DataGrid_Produkte.ItemsSource = vTable.DefaultView

        DataGrid_Produkte.SelectedIndex = 0

        vTa_Products.Dispose()
        vTable.Dispose()
        vProductsTable.Dispose()

        Return 1

    End Function

    ''' <summary>
    ''' Rebuilds the cup-size list from parameters. The parameter 109 entry is added first, only
    ''' when parameter 108 is 1. The parameter 73 entry is always added. The parameter 102 entry is
    ''' added last, only when parameter 80 is 2.
    ''' </summary>
    Public Sub Load_Becherauswahl()


        Label_Bechergroesse.Content = fGetText(189) & ":"

        ComboBox_Bechergroesse.Items.Clear()

        If fGetParValue(108) = 1 Then
            ComboBox_Bechergroesse.Items.Add(fGetParValText(109, _
                                                            fGetParValue(109)))
        End If

        ComboBox_Bechergroesse.Items.Add(fGetParValText(73, _
                                                        fGetParValue(73)))

        ' Selection is set before the optional last entry, so the parameter 73 entry is the
        ' default: with 108 = 1 and 80 = 2 the list is [109, 73, 102] and index 1 is selected.
        ComboBox_Bechergroesse.SelectedIndex = ComboBox_Bechergroesse.Items.Count - 1

        If fGetParValue(80) = 2 Then
            ComboBox_Bechergroesse.Items.Add(fGetParValText(102, _
                                                            fGetParValue(102)))
        End If


    End Sub

    ''' <summary>
    ''' The touch handler reads index 0 as Muehle1 and any other index as Muehle2.
    ''' </summary>
    Public Sub Load_Muehle()

        Label_Muehle.Content = fGetKonfText(149) & ":"

        ComboBox_Muehle.Items.Clear()
        ComboBox_Muehle.Items.Add(fGetKonfText(149) & "1")
        ComboBox_Muehle.Items.Add(fGetKonfText(149) & "2")

        ComboBox_Muehle.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Rewrites only the name column of rows already in the grid, using the current gLangString, so
    ''' a language change refreshes the names without rebuilding the list.
    ''' </summary>
    Public Sub fLoad_ProdukteTabelleTexte()

        Dim vTa_Products As New T_ProductTableAdapter
        Dim vProductsTable As New DataSet_Produkte.T_ProductDataTable
        Dim vTastaturArray(255) As Integer
        Dim vView As New DataView
        Dim vProdNb As Integer
        Dim i As Integer

        'Namen der Produkte auslesen

        For i = 0 To DataGrid_Produkte.Items.Count - 1
            vProdNb = DataGrid_Produkte.Items(i).Item("PRO_ProdNb")

            Try
                vProductsTable = vTa_Products.GetRowByProdNb(vProdNb)
            Catch ex As Exception
                ErrorHandler("ProdG3.db", _
                             "T_Product", _
                             "Load_ProdukteTabelle"
                            )
            End Try

            'Übersetzung
            If IsDBNull(vProductsTable.Rows(0).Item(gLangString)) = False Then
                DataGrid_Produkte.Items(i).Item("PRO_Produkt") = System.Text.Encoding.Default.GetString(vProductsTable.Rows(0).Item(gLangString))
            Else
                DataGrid_Produkte.Items(i).Item("PRO_Produkt") = ""
            End If

        Next

        vTa_Products.Dispose()
        vProductsTable.Dispose()

    End Sub

    ''' <summary>
    ''' Walks every product row and keeps those whose number is counted at least once in the
    ''' preselection key table or, failing that, in the direct-select key table. fSaveProdNb drops
    ''' duplicates. The return value is the number of filled slots in ProdArray.
    ''' </summary>
    Public Function fGetTastaturProdukte(ByRef ProdArray() As Integer) As Integer

        Dim vProductsTable As New DataSet_Produkte.T_ProductDataTable
        Dim vTa_Products As New T_ProductTableAdapter
        Dim vTa_Direktwahl As New DataSet_BrauG3TableAdapters.T_Touch_DirektwahlTableAdapter
        Dim vTa_Vorwahl As New DataSet_BrauG3TableAdapters.T_Touch_VorwahlTableAdapter
        Dim vProdNb As Integer
        Dim i As Integer
        Dim j As Integer

        vProductsTable = vTa_Products.GetData()

        'Produkte aus Tastatur kopieren
        j = 0

        For i = 0 To vProductsTable.Rows.Count - 1

            vProdNb = vProductsTable.Rows(i).Item("ProdNb")

            'Produkt in der Vorwahltaste?
            If vTa_Vorwahl.GetCountByProdNb(vProdNb) > 0 Then
                ' j advances only when the number was actually stored, so slots 0 to j-1 stay
                ' dense and unique.
                If fSaveProdNb(ProdArray, j, vProdNb) = True Then
                    j = j + 1
                End If
                'Produkt in einer Direktwahltaste?
            ElseIf vTa_Direktwahl.GetCountByProdNb(vProdNb) > 0 Then
                If fSaveProdNb(ProdArray, j, vProdNb) = True Then
                    j = j + 1
                End If
            End If
        Next


        vTa_Products.Dispose()
        vTa_Direktwahl.Dispose()
        vTa_Vorwahl.Dispose()
        vProductsTable.Dispose()

        Return j

    End Function

    ''' <summary>
    ''' Scans slots 0 to Index-1 and writes ProdNb to slot Index only if it is not already there.
    ''' KeyOK -1 converts to True (stored) and 0 to False (already present). For example, with Array
    ''' {5,7} and Index 2, ProdNb 7 gives False, while ProdNb 9 sets Array(2) to 9 and gives True.
    ''' </summary>
    Public Function fSaveProdNb(ByRef Array() As Integer, _
                                ByVal Index As Integer, _
                                ByVal ProdNb As Integer) As Boolean

        Dim i As Integer
        Dim KeyOK As Integer = -1

        For i = 0 To Index - 1
            If Array(i) = ProdNb Then KeyOK = 0
        Next

        If KeyOK = -1 Then Array(Index) = ProdNb

        Return KeyOK


    End Function


    Private Sub LoadTexte()

        Label_Produkte.Content = fGetKonfText(34) & ":"
        Label_Dosieren.Content = fGetKonfText(33)

        DataGrid_Produkte.Columns(0).Header = fGetKonfText(21)
        DataGrid_Produkte.Columns(1).Header = fGetKonfText(48)

    End Sub

    ''' <summary>
    ''' Called after Init and whenever texts must be refreshed; the cup and mill lists are rebuilt,
    ''' which resets their selections to the defaults.
    ''' </summary>
    Public Sub ReloadTexte()

        LoadTexte()
        fLoad_ProdukteTabelleTexte()
        Load_Becherauswahl()
        Load_Muehle()

    End Sub

    ''' <summary>
    ''' Leaves without dispensing when no grid row is selected or no layout row is found for the
    ''' product's direct-select key.
    ''' </summary>
    Private Sub Grid_Dosieren_TouchDown(ByVal sender As System.Object, ByVal e As System.Windows.Input.TouchEventArgs) Handles Grid_Dosieren.TouchDown

        Dim table_Direktwahl As New DataSet_BrauG3.T_Touch_DirektwahlDataTable
        Dim ta_Direktwahl As New T_Touch_DirektwahlTableAdapter
        Dim ta_Layout As New T_Touch_LayoutTableAdapter
        Dim table_Layout As New DataSet_BrauG3.T_Touch_LayoutDataTable
        Dim vProdNb As Integer
        Dim vTastIndex As Integer
        Dim vMuehle As Telnet.eMuehle

        'Platz-Modul und Platz-Nr auslesen
        If DataGrid_Produkte.SelectedIndex < 0 Then Exit Sub
        vProdNb = DataGrid_Produkte.Items(DataGrid_Produkte.SelectedIndex).Item("PRO_ProdNb")

        Try
            table_Direktwahl = ta_Direktwahl.GetRowByProdNb(vProdNb)
        Catch ex As Exception
            ErrorHandler("BrauG3.db", _
                            "T_Touch_Direktwahl", _
                            "Load_DirektwahlTabelle"
                        )
        End Try

        ' A product reached only through a preselection key has no direct-select row. Rows(0) then
        ' throws inside this Try, ErrorHandler runs, table_Layout stays empty and the count check
        ' below exits.
        Try
            table_Layout = ta_Layout.GetRowsBySiteNbAndPlaceNb( _
                                                        table_Direktwahl.Rows(0).Item("SiteNb"), _
                                                        table_Direktwahl.Rows(0).Item("PlaceNb")
                                                        )
        Catch ex As Exception
            ErrorHandler("BrauG3.db", _
                            "T_Touch_Layout", _
                            "Load_Layouttable"
                        )
        End Try

        If table_Layout.Rows.Count = 0 Then Exit Sub
        ' Layout Key values start at 1, so Key 1 becomes key index 0.
        vTastIndex = table_Layout.Rows(0).Item("Key") - 1

        If ComboBox_Muehle.SelectedIndex = 0 Then
            vMuehle = Telnet.eMuehle.Muehle1
        Else
            vMuehle = Telnet.eMuehle.Muehle2
        End If

        ' Parameter 80 = 2 enables the large entry and parameter 108 = 1 the small one, matching
        ' Load_Becherauswahl. The selected item is compared with freshly built texts, and anything
        ' matching neither small nor large is dispensed as Medium.
        If fGetParValue(80) <> 2 And _
            fGetParValue(108) = 0 Then
            vCallbackDosieren(vProdNb, vTastIndex, Produktwahl_Daten.eBecherTyp.Medium, vMuehle)
        ElseIf fGetParValue(80) = 2 And _
                            fGetParValue(108) = 0 Then
            If ComboBox_Bechergroesse.SelectedItem = fGetParValText(102, _
                                                                    fGetParValue(102)) Then
                vCallbackDosieren(vProdNb, vTastIndex, Produktwahl_Daten.eBecherTyp.Large, vMuehle)
            Else
                vCallbackDosieren(vProdNb, vTastIndex, Produktwahl_Daten.eBecherTyp.Medium, vMuehle)
            End If

        ElseIf fGetParValue(80) <> 2 And _
                            fGetParValue(108) = 1 Then
            If ComboBox_Bechergroesse.SelectedItem = fGetParValText(109, _
                                                                    fGetParValue(109)) Then
                vCallbackDosieren(vProdNb, vTastIndex, Produktwahl_Daten.eBecherTyp.Small, vMuehle)
            Else
                vCallbackDosieren(vProdNb, vTastIndex, Produktwahl_Daten.eBecherTyp.Medium, vMuehle)
            End If
        Else
            If ComboBox_Bechergroesse.SelectedItem = fGetParValText(109, _
                                                                    fGetParValue(109)) Then
                vCallbackDosieren(vProdNb, vTastIndex, Produktwahl_Daten.eBecherTyp.Small, vMuehle)
            ElseIf ComboBox_Bechergroesse.SelectedItem = fGetParValText(102, _
                                                                        fGetParValue(102)) Then
                vCallbackDosieren(vProdNb, vTastIndex, Produktwahl_Daten.eBecherTyp.Large, vMuehle)
            Else
                vCallbackDosieren(vProdNb, vTastIndex, Produktwahl_Daten.eBecherTyp.Medium, vMuehle)
            End If

        End If

        'Speicher freigeben
        ta_Layout.Dispose()
        ta_Direktwahl.Dispose()
        table_Direktwahl.Dispose()
        table_Layout.Dispose()


    End Sub

End Class
