''' <summary>
''' Builds an overview panel of product tiles from an Uebersicht_Daten object and passes a clicked
''' tile's product data to a callback supplied by the caller. LoadUebersicht picks one tile type for
''' all products from a parameter and the product count, keeps the tiles in vProduktbilder and adds
''' them to the panel. ReloadTexte and ReloadPrices then call each tile, casting it back to that
''' type. The constructor builds the tiles once and then fills in their prices.
''' </summary>
Public Class Uebersicht_Grafik
    Private vUebersicht_Daten As Uebersicht_Daten
    ''' <summary>
    ''' Supplied to the constructor and called by ProduktClicked with the data of the tile that was
    ''' clicked.
    ''' </summary>
    Private fClickCallback As CallbackTyp
    ''' <summary>
    ''' Tiles are stored as Object because their type depends on the layout chosen. The indices run
    ''' from 0 to 20, so there is room for 21 tiles.
    ''' </summary>
    Private vProduktbilder(20) As Object

    Delegate Sub CallbackTyp(ByVal Produktwahl_Data As Produktwahl_Daten)

    Public Sub New(ByVal Uebersicht_Data As Uebersicht_Daten, ByVal ClickCallback As CallbackTyp)
        InitializeComponent()

        fClickCallback = ClickCallback

        vUebersicht_Daten = Uebersicht_Data
        ' InitializeComponent must run first because it creates the panel. ReloadPrices runs after
        ' LoadUebersicht because it finds the tile type from the panel's first child.
        LoadUebersicht()
        ReloadPrices()
    End Sub

    Private Sub LoadUebersicht()
        ' Clearing first keeps tiles from an earlier build out of the panel.
        Inhalt_Produkte_Uebersicht.Children.Clear()

        ' With the large-image parameter at 1, more than 12 products use Mini, 7 to 12 use
        ' Extra_Klein and up to 6 use Gross. Otherwise more than 12 use Klein and up to 12 use
        ' Gross. For example, 9 products get Extra_Klein with the parameter at 1 and Gross without
        ' it.
        If fGetParValue(eParNb.Uebersicht_Grosse_Bilder) = 1 Then
            If vUebersicht_Daten.Anzahl_Produkte > 12 Then
                For i = 0 To vUebersicht_Daten.Anzahl_Produkte - 1
                    vProduktbilder(i) = New Produktbild_Mini(vUebersicht_Daten.Produktwahl_Data(i), AddressOf ProduktClicked)
                    ' A tile without an image name takes the overview background on its whole
                    ' grid. A tile with an image colours only its text strip and price shape, so
                    ' the picture stays visible.
                    If vUebersicht_Daten.Produktwahl_Data(i).BildName = "" Then
                        DirectCast(vProduktbilder(i), Produktbild_Mini).Grid_Produkt.Background = vUebersicht_Daten.Background
                    Else
                        DirectCast(vProduktbilder(i), Produktbild_Mini).Grid_Produkttext_Hintergrund.Background = vUebersicht_Daten.Background
                        DirectCast(vProduktbilder(i), Produktbild_Mini).Path_Preis.Fill = vUebersicht_Daten.Background
                    End If
                    Inhalt_Produkte_Uebersicht.Children.Add(DirectCast(vProduktbilder(i), Produktbild_Mini))
                Next
            ElseIf vUebersicht_Daten.Anzahl_Produkte > 6 Then
                For i = 0 To vUebersicht_Daten.Anzahl_Produkte - 1
                    vProduktbilder(i) = New Produktbild_Extra_Klein(vUebersicht_Daten.Produktwahl_Data(i), AddressOf ProduktClicked)
                    If vUebersicht_Daten.Produktwahl_Data(i).BildName = "" Then
                        DirectCast(vProduktbilder(i), Produktbild_Extra_Klein).Grid_Produkt.Background = vUebersicht_Daten.Background
                    Else
                        DirectCast(vProduktbilder(i), Produktbild_Extra_Klein).Grid_Produkttext_Hintergrund.Background = vUebersicht_Daten.Background
                        DirectCast(vProduktbilder(i), Produktbild_Extra_Klein).Path_Preis.Fill = vUebersicht_Daten.Background
                    End If
                    Inhalt_Produkte_Uebersicht.Children.Add(DirectCast(vProduktbilder(i), Produktbild_Extra_Klein))
                Next
            Else
                For i = 0 To vUebersicht_Daten.Anzahl_Produkte - 1
                    vProduktbilder(i) = New Produktbild_Gross(vUebersicht_Daten.Produktwahl_Data(i), AddressOf ProduktClicked)
                    If vUebersicht_Daten.Produktwahl_Data(i).BildName = "" Then
                        DirectCast(vProduktbilder(i), Produktbild_Gross).Grid_Produkt.Background = vUebersicht_Daten.Background
                    Else
                        DirectCast(vProduktbilder(i), Produktbild_Gross).Grid_Produkttext_Hintergrund.Background = vUebersicht_Daten.Background
                        DirectCast(vProduktbilder(i), Produktbild_Gross).Path_Preis.Fill = vUebersicht_Daten.Background
                    End If
                    Inhalt_Produkte_Uebersicht.Children.Add(DirectCast(vProduktbilder(i), Produktbild_Gross))
                Next
            End If
        Else
            If vUebersicht_Daten.Anzahl_Produkte > 12 Then
                For i = 0 To vUebersicht_Daten.Anzahl_Produkte - 1
                    vProduktbilder(i) = New Produktbild_Klein(vUebersicht_Daten.Produktwahl_Data(i), AddressOf ProduktClicked)
                    If vUebersicht_Daten.Produktwahl_Data(i).BildName = "" Then
                        DirectCast(vProduktbilder(i), Produktbild_Klein).Grid_Produkt.Background = vUebersicht_Daten.Background
                    Else
                        DirectCast(vProduktbilder(i), Produktbild_Klein).Grid_Produkttext_Hintergrund.Background = vUebersicht_Daten.Background
                        DirectCast(vProduktbilder(i), Produktbild_Klein).Path_Preis.Fill = vUebersicht_Daten.Background
                    End If
                    Inhalt_Produkte_Uebersicht.Children.Add(DirectCast(vProduktbilder(i), Produktbild_Klein))
                Next
            Else
                For i = 0 To vUebersicht_Daten.Anzahl_Produkte - 1
                    vProduktbilder(i) = New Produktbild_Gross(vUebersicht_Daten.Produktwahl_Data(i), AddressOf ProduktClicked)
                    If vUebersicht_Daten.Produktwahl_Data(i).BildName = "" Then
                        DirectCast(vProduktbilder(i), Produktbild_Gross).Grid_Produkt.Background = vUebersicht_Daten.Background
                    Else
                        DirectCast(vProduktbilder(i), Produktbild_Gross).Grid_Produkttext_Hintergrund.Background = vUebersicht_Daten.Background
                        DirectCast(vProduktbilder(i), Produktbild_Gross).Path_Preis.Fill = vUebersicht_Daten.Background
                    End If
                    Inhalt_Produkte_Uebersicht.Children.Add(DirectCast(vProduktbilder(i), Produktbild_Gross))
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Repeats LoadUebersicht's choice of tile type from the parameter and the product count, so
    ''' each cast matches the tiles only while both values are unchanged since the tiles were built.
    ''' </summary>
    Public Sub ReloadTexte()
        If fGetParValue(eParNb.Uebersicht_Grosse_Bilder) = 1 Then
            If vUebersicht_Daten.Anzahl_Produkte > 12 Then
                For i = 0 To vUebersicht_Daten.Anzahl_Produkte - 1
                    DirectCast(vProduktbilder(i), Produktbild_Mini).ReloadTexte()
                Next
            ElseIf vUebersicht_Daten.Anzahl_Produkte > 6 Then
                For i = 0 To vUebersicht_Daten.Anzahl_Produkte - 1
                    DirectCast(vProduktbilder(i), Produktbild_Extra_Klein).ReloadTexte()
                Next
            Else
                For i = 0 To vUebersicht_Daten.Anzahl_Produkte - 1
                    DirectCast(vProduktbilder(i), Produktbild_Gross).ReloadTexte()
                Next
            End If
        Else
            If vUebersicht_Daten.Anzahl_Produkte > 12 Then
                For i = 0 To vUebersicht_Daten.Anzahl_Produkte - 1
                    DirectCast(vProduktbilder(i), Produktbild_Klein).ReloadTexte()
                Next
            Else
                For i = 0 To vUebersicht_Daten.Anzahl_Produkte - 1
                    DirectCast(vProduktbilder(i), Produktbild_Gross).ReloadTexte()
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Passed to every tile as its click handler and hands the product data on to the caller's
    ''' callback.
    ''' </summary>
    Private Sub ProduktClicked(ByVal Produktwahl_Data As Produktwahl_Daten)
        fClickCallback.Invoke(Produktwahl_Data)
    End Sub

    ''' <summary>
    ''' Finds the tile type from the first child in the panel, so it does nothing when there are no
    ''' products. Any type not listed is treated as Gross.
    ''' </summary>
    Public Sub ReloadPrices()
        If Inhalt_Produkte_Uebersicht.Children.Count > 0 Then
            If Inhalt_Produkte_Uebersicht.Children(0).GetType() Is GetType(Produktbild_Mini) Then
                For i = 0 To vUebersicht_Daten.Anzahl_Produkte - 1
                    DirectCast(vProduktbilder(i), Produktbild_Mini).ReloadPrice()
                Next
            ElseIf Inhalt_Produkte_Uebersicht.Children(0).GetType() Is GetType(Produktbild_Extra_Klein) Then
                For i = 0 To vUebersicht_Daten.Anzahl_Produkte - 1
                    DirectCast(vProduktbilder(i), Produktbild_Extra_Klein).ReloadPrice()
                Next
            ElseIf Inhalt_Produkte_Uebersicht.Children(0).GetType() Is GetType(Produktbild_Klein) Then
                For i = 0 To vUebersicht_Daten.Anzahl_Produkte - 1
                    DirectCast(vProduktbilder(i), Produktbild_Klein).ReloadPrice()
                Next
            Else
                For i = 0 To vUebersicht_Daten.Anzahl_Produkte - 1
                    DirectCast(vProduktbilder(i), Produktbild_Gross).ReloadPrice()
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' The brush the overview uses for tile backgrounds, taken straight from the data object.
    ''' </summary>
    Public ReadOnly Property Hintergrund() As System.Windows.Media.SolidColorBrush
        Get
            Return vUebersicht_Daten.Background
        End Get
    End Property
End Class
