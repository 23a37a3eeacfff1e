''' <summary>
''' Holds one site's product entries, built from a layout table. Only rows whose gLangString text is
''' non-empty get a Produktwahl_Daten, packed from slot 0 upward, and vAnz_Produkte counts them.
''' ReloadTexte and ReloadPreisNb walk only that packed prefix. The array has 21 slots, of which the
''' constructor fills at most 20.
''' </summary>
Public Class Uebersicht_Daten
    Private vSiteNb As Integer
    Private vProduktwahl_Daten(20) As Produktwahl_Daten
    Private vAnz_Produkte As Integer
    Private vBackground As System.Windows.Media.SolidColorBrush

    Sub New(ByVal LayoutTable As DataSet_BrauG3.T_Touch_LayoutDataTable, ByVal Background As System.Windows.Media.SolidColorBrush)
        Dim i As Integer

        ' SiteNb comes from the first row only, and rows 0 to 19 are read, so the table needs at
        ' least 20 rows.
        vSiteNb = LayoutTable.Rows(0).Item("SiteNb")
        vBackground = Background

        vAnz_Produkte = 0
        For i = 0 To 19
            If IsDBNull(LayoutTable.Rows(i).Item(gLangString)) = False Then
                If System.Text.Encoding.Default.GetString(LayoutTable.Rows(i).Item(gLangString)) <> "" Then
                    ' Packing means array index is not place: if only rows 0 and 3 have text, they
                    ' land in slots 0 and 1.
                    vProduktwahl_Daten(vAnz_Produkte) = New Produktwahl_Daten(LayoutTable.Rows(i))
                    vAnz_Produkte += 1
                End If
            End If
        Next


    End Sub
    Sub ReloadTexte()
        Dim i As Integer

        For i = 0 To vAnz_Produkte - 1
            vProduktwahl_Daten(i).ReloadTexte()
        Next
    End Sub
    Sub ReloadPreisNb(ByVal LayoutTable As DataSet_BrauG3.T_Touch_LayoutDataTable)
        Dim i As Integer
        Dim y As Integer

        For i = 0 To vAnz_Produkte - 1
            y = 0
            ' Linear search for the row with the same PlaceNb, so every product's place must
            ' appear in the table; only PriceNb is refreshed.
            Do Until LayoutTable.Rows(y).Item("PlaceNb") = vProduktwahl_Daten(i).PlaceNb
                y += 1
            Loop
            vProduktwahl_Daten(i).PriceNb = LayoutTable.Rows(y).Item("PriceNb")
        Next


    End Sub

    Public Property SiteNb() As Integer
        Get
            Return vSiteNb
        End Get
        Set(ByVal value As Integer)
            vSiteNb = value
        End Set
    End Property
    Public Property Anzahl_Produkte() As Integer
        Get
            Return vAnz_Produkte
        End Get
        Set(ByVal value As Integer)
            vAnz_Produkte = value
        End Set
    End Property

    Public Property Background() As System.Windows.Media.SolidColorBrush
        Get
            Return vBackground
        End Get
        Set(ByVal value As System.Windows.Media.SolidColorBrush)
            vBackground = value
        End Set
    End Property
    ''' <summary>
    ''' Returns the internal array itself; only the first Anzahl_Produkte slots are non-Nothing.
    ''' </summary>
    ReadOnly Property Produktwahl_Data() As Produktwahl_Daten()
        Get
            Return vProduktwahl_Daten
        End Get
    End Property

End Class
