' Maps machine selection slots to numeric direct numbers and back, reads parameters, prices and
' localized texts from the SQLite configuration databases, formats prices, locates WPF DataGrid
' rows and cells, and applies versioned database updates. Most database readers create a fresh
' table adapter per call, query one row and dispose the adapter. On an exception they show a modal
' message through ErrorHandler and return the type's default value or an empty string. Text
' lookups depend on gLangString naming the language column, and fGetText and fGetKonfText depend
' on gTexteTable and gKonfTexteTable being filled beforehand. fKonfigurations_Update drives
' fDoKonfUpdate, which replays stored update commands version by version.
Imports Devart.Data.SQLite
Imports Devart.Common
Imports MelreTro.DataSet_KonfiguratorTableAdapters
Imports MelreTro.Defines
Imports System.IO
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Controls.Primitives
Imports System.Windows.Media
Imports System.Collections.Generic
Imports System.Linq

Module Functions

    ''' <summary>
    ''' Encodes a site, place, choice and cup size into one direct number. Each site holds 20 places
    ''' of 5 choices, so it spans 100 slots. The cup size then adds an offset of 0, 400 or 800 above
    ''' a base of 100 or 1000, depending on parameters 80 and 108. Example: site 2, place 3, choice
    ''' 4 gives slot 113; with both parameters set (base 1000) a Medium cup yields 1000 + 400 + 113
    ''' = 1513. A cup size that the active layout does not offer falls through every branch and
    ''' returns 0.
    ''' </summary>
    Public Function fGetDirektNb(ByVal SiteNb As Integer, ByVal PlaceNb As Integer, ByVal WahlNb As Integer, ByVal BecherTyp As Produktwahl_Daten.eBecherTyp) As Integer
        Dim wkDirektNb As Integer
        Dim wkDirektBasis As Integer
        Dim wkPlaceNb As Integer

        ' All three inputs are 1-based; subtracting 1 makes site 1, place 1, choice 1 map to slot
        ' 0.
        wkPlaceNb = (SiteNb - 1) * 20 * 5 + (PlaceNb - 1) * 5 + (WahlNb - 1)

        ' fGetParValue queries the database on every call, so each condition here reads parameters
        ' 80 and 108 again.
        If (fGetParValue(80) = 2) And (fGetParValue(108) = 1) Then               'Aroma und Jumbobecher
            wkDirektBasis = 1000
            If BecherTyp = Produktwahl_Daten.eBecherTyp.Small Then
                wkDirektNb = wkDirektBasis + wkPlaceNb
            ElseIf BecherTyp = Produktwahl_Daten.eBecherTyp.Medium Then
                wkDirektNb = wkDirektBasis + 400 + wkPlaceNb
            ElseIf BecherTyp = Produktwahl_Daten.eBecherTyp.Large Then
                wkDirektNb = wkDirektBasis + 800 + wkPlaceNb
            End If
        ElseIf (fGetParValue(80) = 2) And (fGetParValue(108) = 0) Then           'Aroma und kein Jumbobecher
            wkDirektBasis = 100
            If BecherTyp = Produktwahl_Daten.eBecherTyp.Medium Then
                wkDirektNb = wkDirektBasis + wkPlaceNb
            ElseIf BecherTyp = Produktwahl_Daten.eBecherTyp.Large Then
                wkDirektNb = wkDirektBasis + 400 + wkPlaceNb
            End If
        ElseIf (fGetParValue(80) <> 2) And (fGetParValue(108) = 1) Then          'kein Aroma und Jumbobecher
            wkDirektBasis = 100
            If BecherTyp = Produktwahl_Daten.eBecherTyp.Small Then
                wkDirektNb = wkDirektBasis + wkPlaceNb
            ElseIf BecherTyp = Produktwahl_Daten.eBecherTyp.Medium Then
                wkDirektNb = wkDirektBasis + 400 + wkPlaceNb
            End If
        ElseIf (fGetParValue(80) <> 2) And (fGetParValue(108) = 0) Then          'kein Aroma und kein Jumbobecher (Standard)
            wkDirektBasis = 100
            If BecherTyp = Produktwahl_Daten.eBecherTyp.Medium Then
                wkDirektNb = wkDirektBasis + wkPlaceNb
            End If
        End If
        Return wkDirektNb
    End Function

    ''' <summary>
    ''' Inverse of fGetDirektNb: splits a direct number into site, place, choice and cup size
    ''' through the ByRef arguments. Returns True only when the number lies inside the active
    ''' layout's range and the decoded site does not exceed AnzahlSeiten. Outside the range the
    ''' ByRef arguments are left unchanged. Inside it they are written even when the site check then
    ''' fails.
    ''' </summary>
    Public Function fGetSitePlaceWahlNb(ByRef SiteNb As Integer, ByRef PlaceNb As Integer, ByRef WahlNb As Integer, ByRef BecherTyp As Produktwahl_Daten.eBecherTyp, _
                                        ByVal DirektNb As Integer, ByVal AnzahlSeiten As Integer) As Boolean
        Dim wkPlaceNb As Integer
        Dim wkDirektBasis As Integer
        Dim wkDirektEnd As Integer
        Dim wkDirektRest As Integer
        Dim wkResult As Boolean = False

        ' The range end covers every cup block of the layout: three blocks of 400 with base 1000,
        ' two blocks with base 100 when only one parameter is set, and a single block otherwise,
        ' matching the offsets used in fGetDirektNb.
        If (fGetParValue(80) = 2) And (fGetParValue(108) = 1) Then                  'Aroma und Jumbobecher
            wkDirektBasis = 1000
            wkDirektEnd = wkDirektBasis + 1200
        ElseIf (fGetParValue(80) = 2) Or (fGetParValue(108) = 1) Then     'Aroma oder Jumbobecher
            wkDirektBasis = 100
            wkDirektEnd = wkDirektBasis + 800
        Else                                                                        'kein Aroma und kein Jumbobecher (Standard)
            wkDirektBasis = 100
            wkDirektEnd = wkDirektBasis + 400
        End If

        If (DirektNb >= wkDirektBasis) And (DirektNb < wkDirektEnd) Then
            If (fGetParValue(80) = 2) And (fGetParValue(108) = 1) Then           'Aroma und Jumbobecher
                ' Blocks are tested from the highest offset down, so each number falls into
                ' exactly one cup size.
                If DirektNb >= (wkDirektBasis + 800) Then
                    BecherTyp = Produktwahl_Daten.eBecherTyp.Large
                    wkPlaceNb = DirektNb - (wkDirektBasis + 800)
                ElseIf DirektNb >= (wkDirektBasis + 400) Then
                    BecherTyp = Produktwahl_Daten.eBecherTyp.Medium
                    wkPlaceNb = DirektNb - (wkDirektBasis + 400)
                Else
                    BecherTyp = Produktwahl_Daten.eBecherTyp.Small
                    wkPlaceNb = DirektNb - wkDirektBasis
                End If
            ElseIf (fGetParValue(80) = 2) And (fGetParValue(108) = 0) Then       'Aroma und kein Jumbobecher
                If DirektNb >= (wkDirektBasis + 400) Then
                    BecherTyp = Produktwahl_Daten.eBecherTyp.Large
                    wkPlaceNb = (DirektNb - (wkDirektBasis + 400))
                Else
                    BecherTyp = Produktwahl_Daten.eBecherTyp.Medium
                    wkPlaceNb = DirektNb - wkDirektBasis
                End If
            ElseIf (fGetParValue(80) <> 2) And (fGetParValue(108) = 1) Then      'kein Aroma und Jumbobecher
                If DirektNb >= (wkDirektBasis + 400) Then
                    BecherTyp = Produktwahl_Daten.eBecherTyp.Medium
                    wkPlaceNb = DirektNb - (wkDirektBasis + 400)
                Else
                    BecherTyp = Produktwahl_Daten.eBecherTyp.Small
                    wkPlaceNb = DirektNb - wkDirektBasis
                End If
            ElseIf (fGetParValue(80) <> 2) And (fGetParValue(108) = 0) Then      'kein Aroma und kein Jumbobecher (Standard)
                BecherTyp = Produktwahl_Daten.eBecherTyp.Medium
                wkPlaceNb = DirektNb - wkDirektBasis
            End If

            ' Worked example for 1513 with both parameters set: the Medium block leaves slot 113.
            ' 113 Mod 100 = 13 gives site (113 - 13) / 100 + 1 = 2, then 13 Mod 5 = 3 gives place
            ' (13 - 3) / 5 + 1 = 3 and choice 3 + 1 = 4. Subtracting the remainder first makes the
            ' divisions exact.
            wkDirektRest = wkPlaceNb Mod 100
            SiteNb = ((wkPlaceNb - wkDirektRest) / 100) + 1
            wkPlaceNb = wkDirektRest
            wkDirektRest = wkPlaceNb Mod 5
            PlaceNb = ((wkPlaceNb - wkDirektRest) / 5) + 1
            WahlNb = wkDirektRest + 1
            If SiteNb <= AnzahlSeiten Then
                wkResult = True
            End If
        End If
        Return wkResult
    End Function

    ''' <summary>
    ''' Reads the integer value of a parameter from T_Par by its number, using a new adapter each
    ''' time. If the row is missing or the query fails, ErrorHandler shows a message and 0 is
    ''' returned.
    ''' </summary>
    Public Function fGetParValue(ByVal ParNb As Integer) As Integer
        Dim wkValue As Integer
        Dim wkParValueTA As MelreTro.DataSet_BrauG3TableAdapters.T_ParTableAdapter

        wkParValueTA = New MelreTro.DataSet_BrauG3TableAdapters.T_ParTableAdapter()
        Try
            wkValue = wkParValueTA.GetParValByParNb(ParNb).Rows(0).Item("ParVal")
        Catch
            ErrorHandler("BrauG3.db", "T_Par", "Parameter: " & ParNb.ToString)
        End Try
        wkParValueTA.Dispose()

        Return wkValue
    End Function

    ''' <summary>
    ''' Writes a parameter value back to T_Par. A failure only produces the ErrorHandler message;
    ''' the caller gets no result telling it so.
    ''' </summary>
    Public Sub fSetParValue(ByVal ParNb As Integer, ByVal ParVal As Integer)
        Dim wkParValueTA As MelreTro.DataSet_BrauG3TableAdapters.T_ParTableAdapter

        wkParValueTA = New MelreTro.DataSet_BrauG3TableAdapters.T_ParTableAdapter()
        Try
            wkParValueTA.UpdateParValByParNb(ParVal, ParNb)
        Catch ex As Exception
            ErrorHandler("BrauG3.db", "T_Par", "Set Parameter: " & ParNb.ToString)
        End Try
        wkParValueTA.Dispose()
    End Sub

    ''' <summary>
    ''' Reads a price in hundredths from T_Price, taking the column chosen by the global
    ''' gPreisliste. If gPreisliste matches none of the three lists, no column is read and 0 is
    ''' returned.
    ''' </summary>
    Public Function fGetPrice(ByVal PriceNb As Integer) As Integer
        Dim wkPriceTA As MelreTro.DataSet_BrauG3TableAdapters.T_PriceTableAdapter
        Dim wkPrice As Integer

        wkPriceTA = New MelreTro.DataSet_BrauG3TableAdapters.T_PriceTableAdapter()
        Try
            If gPreisliste = ePriceListe.Bar Then
                wkPrice = wkPriceTA.GetRowByPriceNb(PriceNb).Rows(0).Item("Bar")
            ElseIf gPreisliste = ePriceListe.Cashless1 Then
                wkPrice = wkPriceTA.GetRowByPriceNb(PriceNb).Rows(0).Item("Cashless1")
            ElseIf gPreisliste = ePriceListe.Cashless2 Then
                wkPrice = wkPriceTA.GetRowByPriceNb(PriceNb).Rows(0).Item("Cashless2")
            End If
        Catch ex As Exception
            ErrorHandler("BrauG3.db", "T_Price", "Get PriceNb: " & PriceNb.ToString)
        End Try
        wkPriceTA.Dispose()

        Return wkPrice
    End Function

    ''' <summary>
    ''' Builds the displayed price string. The order of steps matters: the size surcharge or
    ''' discount and the sugar surcharge are applied per portion before multiplying by the portion
    ''' count, while the no-cup discount is subtracted once from the total. Example: base 250, a
    ''' Large non-water cup with surcharge 30, sugar 10, two portions and a no-cup discount of 20
    ''' give (250 + 30 + 10) * 2 - 20 = 560, shown as 5.60 with the current culture's decimal
    ''' separator.
    ''' </summary>
    Public Function fGetPreisString(ByVal Data As Produktwahl_Daten, ByVal AddSugar As Boolean) As String
        Dim wkPrice As Integer = fGetPrice(Data.PriceNb)
        Dim wkRabatt As Integer

        If (Data.BecherTyp = Produktwahl_Daten.eBecherTyp.Large) And (Data.IsWater = False) Then
            wkPrice += fGetParValue(103)
        ElseIf Data.BecherTyp = Produktwahl_Daten.eBecherTyp.Small Then
            wkRabatt = fGetParValue(110)
            ' Discounts are clamped so the price never drops below 0.
            If wkPrice >= wkRabatt Then wkPrice -= wkRabatt Else wkPrice = 0
        End If

        If AddSugar Then wkPrice += fGetParValue(111)

        If Data.Vorwahl_Data.Portioniert Then
            wkPrice = wkPrice * Data.Vorwahl_Data.Portionen
        End If

        If Data.NoCup Then
            wkRabatt = fGetRabattNoCup()
            If wkPrice >= wkRabatt Then wkPrice -= wkRabatt Else wkPrice = 0
        End If

        ' Prices are integers in hundredths; dividing by 100 produces the two-decimal amount.
        Return Format(wkPrice / 100, "0.00")
    End Function

    ''' <summary>
    ''' Reads the no-cup discount from the RabattNoCup column of price row 1, whatever price is
    ''' being discounted; returns 0 on failure.
    ''' </summary>
    Public Function fGetRabattNoCup() As Integer
        Dim wkPriceTA As DataSet_BrauG3TableAdapters.T_PriceTableAdapter
        Dim wkPrice As Integer

        wkPriceTA = New MelreTro.DataSet_BrauG3TableAdapters.T_PriceTableAdapter()
        Try
            wkPrice = wkPriceTA.GetRowByPriceNb(1).Rows(0).Item("RabattNoCup")
        Catch ex As Exception
            ErrorHandler("BrauG3.db", "T_Price", "Get RabattNoCup")
        End Try
        wkPriceTA.Dispose()

        Return wkPrice
    End Function

    ''' <summary>
    ''' Returns the parameter's description from the column named by gLangString, or an empty string
    ''' on failure.
    ''' </summary>
    Public Function fGetParText(ByVal ParNb As Integer) As String
        Dim wkParTextTA As MelreTro.DataSet_KonfiguratorTableAdapters.T_ParTextsTableAdapter
        Dim wkParText As String = ""

        wkParTextTA = New MelreTro.DataSet_KonfiguratorTableAdapters.T_ParTextsTableAdapter()
        Try
            wkParText = wkParTextTA.GetRowByParNb(ParNb).Rows(0).Item(gLangString).ToString
        Catch ex As Exception
            ErrorHandler("Konfigurator.db", "T_ParTexts", "Parameter: " & ParNb.ToString)
        End Try
        wkParTextTA.Dispose()

        Return wkParText
    End Function

    ''' <summary>
    ''' Searches the cached gTexteTable row by row for the first row whose TextNb matches; no
    ''' database access happens here. A missing number returns an empty string without calling
    ''' ErrorHandler, and a DBNull entry also yields an empty string.
    ''' </summary>
    Public Function fGetText(ByVal TextNb As Integer) As String
        Dim wkText As String = ""
        Dim wkTextFound As Boolean = False
        Dim wkI As Integer = 0

        Try
            While (Not wkTextFound) And (wkI < gTexteTable.Rows.Count)
                If gTexteTable.Rows(wkI).Item("TextNb") = TextNb Then
                    If IsDBNull(gTexteTable.Rows(wkI).Item(gLangString)) = True Then
                        wkText = ""
                    Else
                        ' Stored texts are byte arrays, decoded with the system default encoding.
                        wkText = Text.Encoding.Default.GetString(gTexteTable.Rows(wkI).Item(gLangString))
                    End If
                    wkTextFound = True
                End If
                wkI = wkI + 1
            End While
        Catch
            ErrorHandler("TextG3.db", "T_Text", "Text: " & TextNb.ToString)
        End Try

        Return wkText
    End Function

    ''' <summary>
    ''' Unlike fGetText, TextNb is used directly as a row index into gKonfTexteTable rather than
    ''' matched against a key column, so the result depends on row order. An index out of range
    ''' raises an exception, which ErrorHandler reports, and an empty string is returned.
    ''' </summary>
    Public Function fGetKonfText(ByVal TextNb As Integer) As String
        Dim wkText As String = ""

        Try
            If IsDBNull(gKonfTexteTable.Rows(TextNb).Item(gLangString)) = True Then
                wkText = ""
            Else
                wkText = CType(gKonfTexteTable.Rows(TextNb).Item(gLangString), String)
            End If
        Catch
            ErrorHandler("Konfigurator.db", "T_KonfTexte", "Text: " & TextNb.ToString)
        End Try

        Return wkText
    End Function

    ''' <summary>
    ''' Parameter 20 selects the currency text: values 0 to 3 map to texts 27, 28, 29 and 234, and
    ''' any other value falls back to text 270.
    ''' </summary>
    Public Function fGetWaehrung() As String
        Dim wkWaehrung As String
        Dim wkParVal As String

        wkParVal = fGetParValue(20)
        If wkParVal = 0 Then
            wkWaehrung = fGetText(27)
        ElseIf wkParVal = 1 Then
            wkWaehrung = fGetText(28)
        ElseIf wkParVal = 2 Then
            wkWaehrung = fGetText(29)
        ElseIf wkParVal = 3 Then
            wkWaehrung = fGetText(234)
        Else
            wkWaehrung = fGetText(270)
        End If

        Return wkWaehrung
    End Function

    ''' <summary>
    ''' Looks up the localized label for one value of a parameter in T_ParVals, reading the
    ''' gLangString column of the first matching row.
    ''' </summary>
    Public Function fGetParValText(ByVal ParNb As Integer, ByVal ParVal As Integer) As String
        Dim wkParValTA As DataSet_KonfiguratorTableAdapters.T_ParValsTableAdapter
        Dim wkDigidoseT_ParValsDT As DataSet_Konfigurator.T_ParValsDataTable
        Dim wkParText As String

        wkDigidoseT_ParValsDT = New DataSet_Konfigurator.T_ParValsDataTable
        wkParValTA = New DataSet_KonfiguratorTableAdapters.T_ParValsTableAdapter
        Try
            wkDigidoseT_ParValsDT = wkParValTA.GetRowByParNbAndParVal(ParNb, ParVal)
        Catch
            ErrorHandler("Konfigurator.db", "T_ParVals", "ParNb: " & ParNb.ToString & ", ParVal: " & ParVal.ToString)
        End Try

        wkParText = wkDigidoseT_ParValsDT.Rows(0).Item(gLangString).ToString
        wkDigidoseT_ParValsDT.Dispose()
        wkParValTA.Dispose()

        Return wkParText
    End Function

    ''' <summary>
    ''' Returns the localized label for one choice of the given selection type from T_Auswahl, or an
    ''' empty string on failure.
    ''' </summary>
    Public Function fGetAuswahlText(ByVal TypNb As eAuswahl, ByVal WahlNb As Integer) As String
        Dim wkAuswahlTA As MelreTro.DataSet_KonfiguratorTableAdapters.T_AuswahlTableAdapter
        Dim wkAuswahlText As String = ""

        wkAuswahlTA = New MelreTro.DataSet_KonfiguratorTableAdapters.T_AuswahlTableAdapter()
        Try
            wkAuswahlText = wkAuswahlTA.GetRowByTypNbAndWahlNb(TypNb, WahlNb).Rows(0).Item(gLangString).ToString
        Catch ex As Exception
            ErrorHandler("Konfigurator.db", "T_Auswahl", "TypNb: " & TypNb.ToString & ", WahlNb: " & WahlNb.ToString)
        End Try
        wkAuswahlTA.Dispose()

        Return wkAuswahlText
    End Function

    ''' <summary>
    ''' Assembles one version line from T_Database: installation name, location, description, date
    ''' and time. These are followed by the versions of BrauG3, the product database and the text
    ''' database, separated by spaces, giving the layout "Name \ Location \ Description \ Date \
    ''' Time \ V1 V2 V3". Any failure leaves the result empty.
    ''' </summary>
    Public Function fGetKonfVersion() As String
        Dim wkBrauG3DBTA As MelreTro.DataSet_BrauG3TableAdapters.T_DatabaseTableAdapter
        Dim wkProdG3DBTA As MelreTro.DataSet_ProdukteTableAdapters.T_InfoTableAdapter
        Dim wkTextG3DBTA As MelreTro.DataSet_TexteTableAdapters.T_InfoTableAdapter
        Dim wkInstallDBTA As MelreTro.DataSet_BrauG3TableAdapters.T_DatabaseTableAdapter
        Dim wkVersion As String
        Dim wkStandort As String
        Dim wkProgrammVersion As String

        wkBrauG3DBTA = New MelreTro.DataSet_BrauG3TableAdapters.T_DatabaseTableAdapter()
        wkProdG3DBTA = New MelreTro.DataSet_ProdukteTableAdapters.T_InfoTableAdapter()
        wkTextG3DBTA = New MelreTro.DataSet_TexteTableAdapters.T_InfoTableAdapter()
        wkInstallDBTA = New MelreTro.DataSet_BrauG3TableAdapters.T_DatabaseTableAdapter()
        wkVersion = ""
        Try
            ' Each GetData call runs the query again. The location field is stored as bytes and
            ' decoded the same way as fGetText's texts.
            If IsDBNull(wkInstallDBTA.GetData().Rows(0).Item("Standort")) = True Then
                wkStandort = ""
            Else
                wkStandort = Text.Encoding.Default.GetString(wkInstallDBTA.GetData().Rows(0).Item("Standort"))
            End If
            wkProgrammVersion = wkBrauG3DBTA.GetData().Rows(0).Item("Version") & " " & wkProdG3DBTA.GetData().Rows(0).Item("Version") & " " & wkTextG3DBTA.GetData().Rows(0).Item("Version")
            wkVersion = wkInstallDBTA.GetData().Rows(0).Item("Name") & " \ " & wkStandort & " \ " & wkInstallDBTA.GetData().Rows(0).Item("Beschreibung") & " \ " & wkInstallDBTA.GetData().Rows(0).Item("Datum") & " \ " & wkInstallDBTA.GetData().Rows(0).Item("Zeit") & " \ " & wkProgrammVersion
        Catch
            ErrorHandler("BrauG3.db ProdG3.db TextG3.db", "T_Database T_Info T_Info T_Database", "GetKonfVersion")
        End Try
        wkBrauG3DBTA.Dispose()
        wkProdG3DBTA.Dispose()
        wkTextG3DBTA.Dispose()
        wkInstallDBTA.Dispose()

        Return wkVersion
    End Function

    ''' <summary>
    ''' Returns the cell at a row and column index of a DataGrid, or Nothing when the row container
    ''' cannot be obtained. Because the grid virtualizes, the cell container may not exist yet, so
    ''' the column is scrolled into view and the lookup retried once.
    ''' </summary>
    Public Function GetCell(ByVal row As Integer, ByVal column As Integer, ByVal dataGrid As DataGrid) As DataGridCell
        Dim rowContainer As DataGridRow = GetRow(row, dataGrid)

        If rowContainer IsNot Nothing Then
            Dim presenter As DataGridCellsPresenter = GetVisualChild(Of DataGridCellsPresenter)(rowContainer)
            ' try to get the cell but it may possibly be virtualized
            Dim cell As DataGridCell = CType(presenter.ItemContainerGenerator.ContainerFromIndex(column), DataGridCell)
            If cell Is Nothing Then
                ' now try to bring into view and retreive it
                dataGrid.ScrollIntoView(rowContainer, dataGrid.Columns(column))
                cell = CType(presenter.ItemContainerGenerator.ContainerFromIndex(column), DataGridCell)
            End If
            Return cell
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Same cell lookup as GetCell, starting from a row container the caller already has.
    ''' </summary>
    Public Function GetCellOfRow(ByVal rowContainer As DataGridRow, ByVal column As Integer, ByVal dataGrid As DataGrid) As DataGridCell
        Dim presenter As DataGridCellsPresenter = GetVisualChild(Of DataGridCellsPresenter)(rowContainer)
        ' try to get the cell but it may possibly be virtualized
        Dim cell As DataGridCell = CType(presenter.ItemContainerGenerator.ContainerFromIndex(column), DataGridCell)
        If cell Is Nothing Then
            ' now try to bring into view and retreive it
            dataGrid.ScrollIntoView(rowContainer, dataGrid.Columns(column))
            cell = CType(presenter.ItemContainerGenerator.ContainerFromIndex(column), DataGridCell)
        End If
        Return cell
    End Function

    ''' <summary>
    ''' ContainerFromIndex returns Nothing for rows that are not realized. Updating the layout and
    ''' scrolling the item into view makes the generator create the container before the second
    ''' attempt.
    ''' </summary>
    Public Function GetRow(ByVal index As Integer, ByVal dataGrid As DataGrid) As DataGridRow
        Dim row As DataGridRow = CType(dataGrid.ItemContainerGenerator.ContainerFromIndex(index), DataGridRow)

        If row Is Nothing Then
            ' may be virtualized, bring into view and try again
            dataGrid.UpdateLayout()
            dataGrid.ScrollIntoView(dataGrid.Items(index))
            row = CType(dataGrid.ItemContainerGenerator.ContainerFromIndex(index), DataGridRow)
        End If
        Return row
    End Function

    ''' <summary>
    ''' Returns Nothing when the selected item has no realized row container.
    ''' </summary>
    Public Function GetSelectedRow(ByVal grid As DataGrid) As DataGridRow
        Return CType(grid.ItemContainerGenerator.ContainerFromItem(grid.SelectedItem), DataGridRow)
    End Function
    ''' <summary>
    ''' Uses the current item rather than the selected one; IndexOf gives -1 when there is none.
    ''' </summary>
    Public Function GetSelectedRowIndex(ByVal grid As DataGrid) As Integer
        Return grid.Items.IndexOf(grid.CurrentItem)
    End Function
    Public Function GetRowIndexOfCell(ByVal cell As DataGridCell) As Integer
        Return GetRowOfCell(cell).GetIndex
    End Function
    ''' <summary>
    ''' Walks up the visual tree from the cell until it finds an element whose exact type is
    ''' DataGridRow. Subclasses do not match, and Nothing is returned once the root is passed.
    ''' </summary>
    Public Function GetRowOfCell(ByVal cell As DataGridCell) As DataGridRow
        Dim result As DependencyObject = VisualTreeHelper.GetParent(cell)

        While result IsNot Nothing AndAlso result.GetType IsNot GetType(DataGridRow)
            result = VisualTreeHelper.GetParent(result)
        End While
        Return CType(result, DataGridRow)
    End Function
    ''' <summary>
    ''' Same upward walk as GetRowOfCell, stopping at the exact type DataGrid.
    ''' </summary>
    Public Function GetGridFromCell(ByVal cell As DataGridCell) As DataGrid
        Dim result As DependencyObject = VisualTreeHelper.GetParent(cell)

        While result IsNot Nothing AndAlso result.GetType IsNot GetType(DataGrid)
            result = VisualTreeHelper.GetParent(result)
        End While
        Return CType(result, DataGrid)
    End Function
    ''' <summary>
    ''' Depth-first search of the visual tree below parent that returns the first descendant of type
    ''' T, or Nothing. Each child is checked before its own subtree, and the search stops at the
    ''' first match.
    ''' </summary>
    Public Function GetVisualChild(Of T As Visual)(ByVal parent As Visual) As T
        Dim child As T = Nothing
        For i As Integer = 0 To VisualTreeHelper.GetChildrenCount(parent) - 1
            Dim v As Visual = CType(VisualTreeHelper.GetChild(parent, i), Visual)
            child = TryCast(v, T)
            If child Is Nothing Then
                child = GetVisualChild(Of T)(v)
            End If
            If child IsNot Nothing Then
                Exit For
            End If
        Next
        Return child
    End Function

    ''' <summary>
    ''' Collects the top-level files of SourceFolder for several patterns separated by "|", for
    ''' example "*.db|*.txt". A file matching more than one pattern appears once for each matching
    ''' pattern.
    ''' </summary>
    Public Function getFiles(ByVal SourceFolder As String, ByVal Filter As String) As String()
        ' ArrayList will hold all file names
        Dim alFiles As New ArrayList()

        ' for each filter ...
        For Each sFilter As String In Filter.Split("|")
            ' ... take all matching file names
            alFiles.AddRange(Directory.GetFiles(SourceFolder, sFilter))
        Next
        ' return file name as string array
        Return alFiles.ToArray(Type.[GetType]("System.String"))
    End Function

    ''' <summary>
    ''' Shows a modal critical message box and returns once the user closes it. An empty Table
    ''' selects the general application error text; otherwise the database, table and details are
    ''' listed.
    ''' </summary>
    Public Sub ErrorHandler(ByVal Database As String, ByVal Table As String, ByVal Details As String)
        If Table = "" Then
            MsgBox("A Error in touchscreen application occurred!" & ControlChars.NewLine & "Please update the version of automate, configuration and Touchscreen application to same version!" & ControlChars.NewLine & ControlChars.NewLine & "Error: " & Database & ControlChars.NewLine & "Details: " & Details, CType(MsgBoxStyle.Critical, MsgBoxStyle), "APPLICATION ERROR")
        Else
            MsgBox("A database error in touchscreen application occurred!" & ControlChars.NewLine & "Please update the configuration and touchscreen application to same version!" & ControlChars.NewLine & ControlChars.NewLine & "Database: " & Database & ControlChars.NewLine & "Table: " & Table & ControlChars.NewLine & "Details: " & Details, CType(MsgBoxStyle.Critical, MsgBoxStyle), "DATABASE ERROR")
        End If
    End Sub

    ''' <summary>
    ''' Compares the configuration version with the version stored in BrauG3.db. When the database
    ''' is older, it applies all pending updates and stamps the database with the new version, date
    ''' and time. Returns True only when an update was applied.
    ''' </summary>
    Public Function fKonfigurations_Update() As Boolean
        Dim wkKonfigurationsVersion As Integer
        Dim wkBrauG3Version As Integer
        Dim wkPathBrauG3 As String
        Dim wkDbBrauG3 As String
        Dim wkBrauG3DBTA As MelreTro.DataSet_BrauG3TableAdapters.T_DatabaseTableAdapter
        Dim wkKonfiguratorPPTA As MelreTro.DataSet_KonfiguratorTableAdapters.T_Konfigurator_PropertyTableAdapter
        Dim wkActDatum As Date = DateTime.Now
        Dim wkActDatumString As String
        Dim wkActZeitString As String
        Dim wkUpDate As Boolean = False

        wkBrauG3DBTA = New DataSet_BrauG3TableAdapters.T_DatabaseTableAdapter()
        wkKonfiguratorPPTA = New MelreTro.DataSet_KonfiguratorTableAdapters.T_Konfigurator_PropertyTableAdapter()
        ' Version strings become integers by removing "C", "." and ",": "C1.23" becomes 123, so
        ' versions compare numerically in hundredths.
        wkKonfigurationsVersion = ReplaceEx(wkKonfiguratorPPTA.GetData().Rows(0).Item("Version").ToString, "C", ".", ",", "")
        wkPathBrauG3 = gDataPath & "Datenbanken\"
        wkDbBrauG3 = "BrauG3.db"
        Using wkSQLiteConnection As SQLiteConnection = New SQLiteConnection()
            wkSQLiteConnection.ConnectionString = "DataSource=" & wkPathBrauG3 & wkDbBrauG3
            ' The adapter is pointed explicitly at the BrauG3.db file under gDataPath instead of
            ' using its configured connection.
            wkBrauG3DBTA.Connection = wkSQLiteConnection
            wkBrauG3Version = ReplaceEx(wkBrauG3DBTA.GetData().Rows(0).Item("Version"), "C", ".", ",", "")
            'Update Datenbank
            If wkBrauG3Version < wkKonfigurationsVersion Then
                fDoKonfUpdate(wkBrauG3Version, wkKonfigurationsVersion, wkPathBrauG3)
                wkActDatumString = wkActDatum.ToString("dd.MM.yy")
                wkActZeitString = wkActDatum.ToString("HH:mm:ss")
                ' Writes the version back in its stored form, turning 123 into "C1.23", together
                ' with today's date and time, into the row with key 1.
                wkBrauG3DBTA.UpdateDatumZeitVersionByKey("C" & Format(wkKonfigurationsVersion / 100, "0.00"), wkActDatumString, wkActZeitString, 1)
                wkUpDate = True
            End If
            wkSQLiteConnection.Close()
            wkSQLiteConnection.Dispose()
        End Using
        wkBrauG3DBTA.Dispose()
        wkKonfiguratorPPTA.Dispose()
        Return wkUpDate
    End Function

    Public Function Database_Integrity_Check(ByVal sPfad As String, ByVal sFile As String) As Boolean
        Dim wkCheck As Boolean = False
        Dim wkSQLiteCommand As SQLiteCommand
        Dim wkSQLiteDataReader As SQLiteDataReader

        Using wkSQLiteConnection As SQLiteConnection = New SQLiteConnection()
            wkSQLiteConnection.ConnectionString = "DataSource=" & sPfad & sFile
            Try
                wkSQLiteConnection.Open()
                wkSQLiteCommand = New SQLiteCommand("PRAGMA integrity_check;", wkSQLiteConnection)
                wkSQLiteDataReader = wkSQLiteCommand.ExecuteReader()
                If wkSQLiteDataReader.HasRows = True Then
                    While wkSQLiteDataReader.Read() And (wkCheck = False)
                        If wkSQLiteDataReader.GetString(0) = "ok" Then
                            wkCheck = True
                        End If
                    End While
                End If
                wkSQLiteDataReader.Close()
                wkSQLiteConnection.Close()
            Catch
            End Try
            wkSQLiteConnection.Dispose()
        End Using

        Return wkCheck
    End Function

    ''' <summary>
    ''' Replays stored update commands for every version step after UpdateVersion up to ActVersion.
    ''' For 121 to 123 it reads the T_Update rows for "1.22" and then "1.23". It executes each row's
    ''' Command against the database file named in that row's Database column under sPfad.
    ''' Exceptions are not caught here and reach the caller; the return value is always 1, and
    ''' UpdateVersion is not changed.
    ''' </summary>
    Public Function fDoKonfUpdate(ByRef UpdateVersion As Integer, ByVal ActVersion As Integer, ByVal sPfad As String) As Integer
        Dim wkKonfiguratorUpdateTA As MelreTro.DataSet_KonfiguratorTableAdapters.T_UpdateTableAdapter
        Dim wkT_UpdateDT As DataSet_Konfigurator.T_UpdateDataTable
        Dim wkVersion As String
        Dim wkDatabase As String

        wkKonfiguratorUpdateTA = New MelreTro.DataSet_KonfiguratorTableAdapters.T_UpdateTableAdapter()
        wkT_UpdateDT = New DataSet_Konfigurator.T_UpdateDataTable()

        For i = UpdateVersion + 1 To ActVersion
            wkVersion = Format(i / 100, "0.00")
            wkT_UpdateDT = wkKonfiguratorUpdateTA.GetRowsByVersion(wkVersion)
            For j = 0 To wkT_UpdateDT.Rows.Count - 1
                ' A separate connection per command lets consecutive commands target different
                ' database files.
                Using wkSQLiteConnection As SQLiteConnection = New SQLiteConnection()
                    wkDatabase = wkT_UpdateDT.Rows(j).Item("Database")
                    wkSQLiteConnection.ConnectionString = "DataSource=" & sPfad & wkDatabase
                    wkSQLiteConnection.Open()
                    Call New SQLiteCommand(wkT_UpdateDT.Rows(j).Item("Command"), wkSQLiteConnection).ExecuteNonQuery()
                    wkSQLiteConnection.Close()
                    wkSQLiteConnection.Dispose()
                End Using
            Next
        Next

        wkKonfiguratorUpdateTA.Dispose()
        wkT_UpdateDT.Dispose()

        Return 1
    End Function

    ''' <summary>
    ''' Replaces every argument except the last with the last one: ReplaceEx("C1.23", "C", ".", ",",
    ''' "") yields "123". With fewer than two extra arguments the text is returned unchanged.
    ''' </summary>
    Public Function ReplaceEx(ByVal sText As String, ByVal ParamArray sChars() As Object) As String
        Dim lIdx As Integer
        For lIdx = 0 To UBound(sChars) - 1
            sText = Replace(sText, sChars(lIdx), sChars(UBound(sChars)))
        Next
        Return sText
    End Function
    ''' <summary>
    ''' Returns True when the product's sequence contains at least one step with function number 1
    ''' that uses the given ingredient. A Nothing count makes the comparison Nothing, which the If
    ''' treats as not found.
    ''' </summary>
    Public Function CheckZutat(ByVal Zutat As eZutaten, ByVal ProdNb As Integer) As Boolean
        Dim wkZutatAnzahlTA As DataSet_ProdukteTableAdapters.T_ProdSequenceTableAdapter
        Dim wkZutatAnzahl As Nullable(Of Long)
        Dim wkFound As Nullable(Of Boolean)

        wkZutatAnzahlTA = New DataSet_ProdukteTableAdapters.T_ProdSequenceTableAdapter()
        wkZutatAnzahl = wkZutatAnzahlTA.GetCountByProdNbAndFuncNbAndZutat(ProdNb, 1, Zutat)
        wkFound = (wkZutatAnzahl > 0)
        If wkFound = True Then
            wkZutatAnzahlTA.Dispose()
            Return True
        Else
            wkZutatAnzahlTA.Dispose()
            Return False
        End If
    End Function


End Module
