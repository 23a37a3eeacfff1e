''' <summary>
''' Builds one product entry from a touch layout row. It reads the entry's text, picture name, key
''' index and place numbers, and derives a combined PRL number. It also loads the preselection
''' record and up to five direct-selection entries through table adapters. The cup type is settled
''' before the direct-selection entries are created, because fGetDirektNb receives it. IsWater is
''' set when any of those products' dosage rows uses water, and the layout row is kept so
''' ReloadTexte can re-read the text.
''' </summary>
Public Class Produktwahl_Daten
    Implements ICloneable
    Private vText As String
    Private vPlaceNb As Integer
    Private vPriceNb As Integer
    Private vBildName As String
    Private vNoCup As Boolean
    Private vBecherTyp As eBecherTyp
    Private vSiteNb As Integer
    Private vTastIndex As Integer
    Private vPRL As Integer

    Private vAnz_Direktwahl As Integer
    Private vAnz_Vorwahl As Integer

    Private vVorwahl_Daten As Vorwahl_Daten
    ''' <summary>
    ''' Six slots (0 to 5). The constructor fills only slots 0 to 4 whose ProdNb is above zero, so
    ''' the other slots stay Nothing and filled slots need not be contiguous.
    ''' </summary>
    Private vDirektwahl_Daten(5) As Direktwahl_Daten

    Private vLayoutRow As DataSet_BrauG3.T_Touch_LayoutRow
    Private vIsWater As Boolean

    Enum eBecherTyp
        Small
        Medium
        Large
    End Enum
    ''' <summary>
    ''' MemberwiseClone is shallow: the clone shares the same direct-selection array, Vorwahl_Daten
    ''' object and layout row with the original.
    ''' </summary>
    Function Clone() As Object Implements System.ICloneable.Clone
        Return Me.MemberwiseClone()
    End Function
    Sub New(ByVal LayoutRow As DataSet_BrauG3.T_Touch_LayoutRow)
        Dim myT_Touch_DirektwahlTableAdapter As New DataSet_BrauG3TableAdapters.T_Touch_DirektwahlTableAdapter
        Dim myT_Touch_VorwahlTableAdapter As New DataSet_BrauG3TableAdapters.T_Touch_VorwahlTableAdapter
        Dim myT_DosageTableAdapter As New DataSet_ProdukteTableAdapters.T_DosageTableAdapter
        Dim myT_Touch_DirektwahlDataTable As DataSet_BrauG3.T_Touch_DirektwahlDataTable
        Dim myT_Touch_VorwahlDataTable As DataSet_BrauG3.T_Touch_VorwahlDataTable


        Dim myT_DosageDataTable As New DataSet_Produkte.T_DosageDataTable
        Dim i As Integer
        Dim y As Integer

        vLayoutRow = LayoutRow

        ' The column named by gLangString holds bytes, which are decoded with the system default
        ' code page; DBNull gives an empty text.
        If IsDBNull(vLayoutRow.Item(gLangString)) = True Then
            vText = ""
        Else
            vText = System.Text.Encoding.Default.GetString(vLayoutRow.Item(gLangString))
        End If
        ' Key is one-based, so Key 1 becomes index 0.
        vTastIndex = LayoutRow.Item("Key") - 1


        vSiteNb = LayoutRow.Item("SiteNb")
        vPlaceNb = LayoutRow.Item("PlaceNb")
        vPriceNb = LayoutRow.Item("PriceNb")
        If IsDBNull(LayoutRow.Item("Bildname")) = True Then
            vBildName = ""
        Else
            vBildName = LayoutRow.Item("Bildname")
        End If

        ' Twenty places per site: SiteNb 2 and PlaceNb 5 give (2 - 1) * 20 + 5 = 25. PlaceNb reads
        ' vPlaceNb, so that field must be assigned first.
        vPRL = ((vSiteNb - 1) * 20) + PlaceNb

        ' Vorwahldaten einlesen
        myT_Touch_VorwahlDataTable = myT_Touch_VorwahlTableAdapter.GetRowBySiteNbAndPlaceNb(vSiteNb, vPlaceNb)
        ' Only the first row is used, so the query must return at least one row.
        vVorwahl_Daten = New Vorwahl_Daten(myT_Touch_VorwahlDataTable.Rows(0))
        ' Counts the four enable columns that are above zero; for example, Zu En 1, Mi En 0, Ka En
        ' 2 and Port En 0 give 2.
        vAnz_Vorwahl = 0
        If myT_Touch_VorwahlDataTable.Rows(0).Item("Zu En") > 0 Then vAnz_Vorwahl += 1
        If myT_Touch_VorwahlDataTable.Rows(0).Item("Mi En") > 0 Then vAnz_Vorwahl += 1
        If myT_Touch_VorwahlDataTable.Rows(0).Item("Ka En") > 0 Then vAnz_Vorwahl += 1
        If myT_Touch_VorwahlDataTable.Rows(0).Item("Port En") > 0 Then vAnz_Vorwahl += 1

        ' Vorwahl_Data needs vVorwahl_Daten set above. Small and Large each need two parameter
        ' values plus their enable flag; any other combination falls back to Medium.
        If fGetParValue(147) = 0 And fGetParValue(108) = 1 And Vorwahl_Data.Small_Enabled = True Then
            vBecherTyp = eBecherTyp.Small
        ElseIf fGetParValue(147) = 2 And fGetParValue(80) = 2 And Vorwahl_Data.XL_Enabled = True Then
            vBecherTyp = eBecherTyp.Large
        Else
            vBecherTyp = eBecherTyp.Medium
        End If

        If fGetParValue(3) = 1 Then
            vNoCup = True
        End If



        myT_Touch_DirektwahlDataTable = myT_Touch_DirektwahlTableAdapter.GetRowsBySiteNbAndPlaceNb(vSiteNb, vPlaceNb)
        vAnz_Direktwahl = 0
        vIsWater = False
        ' Reads rows 0 to 4 by position, so at least five rows are needed. Each slot keeps its row
        ' position, and i + 1 goes to fGetDirektNb as a one-based position.
        For i = 0 To 4
            If myT_Touch_DirektwahlDataTable.Rows(i).Item("ProdNb") > 0 Then
                vDirektwahl_Daten(i) = New Direktwahl_Daten(myT_Touch_DirektwahlDataTable.Rows(i), fGetDirektNb(vSiteNb, vPlaceNb, i + 1, vBecherTyp))
                vAnz_Direktwahl += 1

                myT_DosageDataTable = myT_DosageTableAdapter.GetRowsByProdNb(myT_Touch_DirektwahlDataTable.Rows(i).Item("ProdNb"))
                ' Any dosage row with water in one of its four ingredient columns sets vIsWater,
                ' which then stays True for the remaining products.
                y = 0
                Do Until y >= myT_DosageDataTable.Rows.Count
                    If myT_DosageDataTable.Rows(y).Item("Zutat1") = eZutaten.Wasser Or myT_DosageDataTable.Rows(y).Item("Zutat2") = eZutaten.Wasser Or myT_DosageDataTable.Rows(y).Item("Zutat3") = eZutaten.Wasser Or myT_DosageDataTable.Rows(y).Item("Zutat4") = eZutaten.Wasser Then
                        vIsWater = True
                    End If
                    y += 1
                Loop
            End If

        Next

        myT_Touch_DirektwahlTableAdapter.Dispose()
        myT_Touch_VorwahlTableAdapter.Dispose()
        myT_DosageTableAdapter.Dispose()
        myT_Touch_DirektwahlDataTable.Dispose()
        myT_Touch_VorwahlDataTable.Dispose()
        myT_DosageDataTable.Dispose()
    End Sub
    ''' <summary>
    ''' Decodes the text again using the column gLangString names at call time, then forwards to
    ''' each non-empty slot, slot 5 included; numeric fields are not re-read.
    ''' </summary>
    Sub ReloadTexte()
        Dim i As Integer

        If IsDBNull(vLayoutRow.Item(gLangString)) = True Then
            vText = ""
        Else
            vText = System.Text.Encoding.Default.GetString(vLayoutRow.Item(gLangString))
        End If

        For i = 0 To UBound(vDirektwahl_Daten)
            If vDirektwahl_Daten(i) IsNot Nothing Then vDirektwahl_Daten(i).ReloadTexte()
        Next
    End Sub

    Public Property Text() As String
        Get
            Return vText
        End Get
        Set(ByVal value As String)
            vText = value
        End Set
    End Property
    ''' <summary>
    ''' Setting SiteNb or PlaceNb does not recompute PRL.
    ''' </summary>
    Public Property PlaceNb() As Integer
        Get
            Return vPlaceNb
        End Get
        Set(ByVal value As Integer)
            vPlaceNb = value
        End Set
    End Property
    Public Property SiteNb() As Integer
        Get
            Return vSiteNb
        End Get
        Set(ByVal value As Integer)
            vSiteNb = value
        End Set
    End Property
    Public Property PRL() As Integer
        Get
            Return vPRL
        End Get
        Set(ByVal value As Integer)
            vPRL = value
        End Set
    End Property
    Public Property TastIndex() As Integer
        Get
            Return vTastIndex
        End Get
        Set(ByVal value As Integer)
            vTastIndex = value
        End Set
    End Property
    Public Property PriceNb() As Integer
        Get
            Return vPriceNb
        End Get
        Set(ByVal value As Integer)
            vPriceNb = value
        End Set
    End Property
    Public Property NoCup() As Boolean
        Get
            Return vNoCup
        End Get
        Set(ByVal value As Boolean)
            vNoCup = value
        End Set
    End Property
    Public Property IsWater() As Boolean
        Get
            Return vIsWater
        End Get
        Set(ByVal value As Boolean)
            vIsWater = value
        End Set
    End Property
    Public Property BecherTyp() As eBecherTyp
        Get
            Return vBecherTyp
        End Get
        Set(ByVal value As eBecherTyp)
            vBecherTyp = value
        End Set
    End Property
    Public Property BildName() As String
        Get
            Return vBildName
        End Get
        Set(ByVal value As String)
            vBildName = value
        End Set
    End Property
    Public Property Anzahl_Direktwahl() As Integer
        Get
            Return vAnz_Direktwahl
        End Get
        Set(ByVal value As Integer)
            vAnz_Direktwahl = value
        End Set
    End Property
    Public Property Anzahl_Vorwahl() As Integer
        Get
            Return vAnz_Vorwahl
        End Get
        Set(ByVal value As Integer)
            vAnz_Vorwahl = value
        End Set
    End Property
    ReadOnly Property Vorwahl_Data() As Vorwahl_Daten
        Get
            Return vVorwahl_Daten
        End Get
    End Property
    ''' <summary>
    ''' Default property: obj(i) returns slot i (0 to 5) and may be Nothing.
    ''' </summary>
    Default Public ReadOnly Property Produkt_Data(ByVal index As Integer) As Direktwahl_Daten
        Get
            Return vDirektwahl_Daten(index)
        End Get
    End Property

End Class
