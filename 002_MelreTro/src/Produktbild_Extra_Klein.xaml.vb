''' <summary>
''' Product tile of the overview for 7 to 12 products with large pictures, between
''' Produktbild_Gross and Produktbild_Mini in size. Built and filled like its siblings.
''' </summary>
Public Class Produktbild_Extra_Klein
    Private vProduktwahl_Daten As Produktwahl_Daten
    Private fClickCallback As CallbackTyp

    Public Delegate Sub CallbackTyp(ByVal Produktwahl_Data As Produktwahl_Daten)

    Public Sub New(ByVal Produktwahl_Data As Produktwahl_Daten, ByVal Callback As CallbackTyp)
        InitializeComponent()

        vProduktwahl_Daten = Produktwahl_Data
        fClickCallback = Callback

        ' An empty BildName leaves the image empty. The not-found picture is used only when a
        ' named file is missing, and only if that picture itself exists.
        If vProduktwahl_Daten.BildName <> "" Then
            If IO.File.Exists(gDataPath & "Bilder\Produkte\" & vProduktwahl_Daten.BildName) = True Then
                Image_Produkt.Source = New System.Windows.Media.Imaging.BitmapImage(New Uri(gDataPath & "Bilder\Produkte\" & vProduktwahl_Daten.BildName))
            ElseIf IO.File.Exists(gDataPath & "Bilder\Layout\Bild nicht gefunden.png") = True Then
                Image_Produkt.Source = New System.Windows.Media.Imaging.BitmapImage(New Uri(gDataPath & "Bilder\Layout\Bild nicht gefunden.png"))
            End If
        End If

        ReloadTexte()

        ' Only ReloadPrice fills the price labels; here the price area is only hidden when prices
        ' are not shown.
        If fGetParValue(22) = 0 Then
            Label_Preis.Visibility = Windows.Visibility.Hidden
            Label_Waehrung.Visibility = Windows.Visibility.Hidden
            Path_Preis.Visibility = Windows.Visibility.Hidden
        End If
    End Sub

    Public ReadOnly Property Produktwahl_Data() As Produktwahl_Daten
        Get
            Return vProduktwahl_Daten
        End Get
    End Property

    ''' <summary>
    ''' PreviewTouchDown tunnels, so a touch on any child selects the product. Mouse clicks do not.
    ''' </summary>
    Public Sub Klick_Produkt(ByVal sender As Object, ByVal e As System.Windows.Input.TouchEventArgs) Handles Grid_Produkt.PreviewTouchDown
        fClickCallback.Invoke(vProduktwahl_Daten)
    End Sub

    Public Sub ReloadTexte()
        TextBlock_Name.Text = vProduktwahl_Daten.Text
    End Sub

    Public Sub ReloadPrice()
        Label_Preis.Content = fGetPreisString(vProduktwahl_Daten, False)
        Label_Waehrung.Content = fGetWaehrung()

        ' Both branches set visibility, so a changed parameter 22 takes effect on the next call.
        If fGetParValue(22) = 0 Then
            Label_Preis.Visibility = Windows.Visibility.Hidden
            Label_Waehrung.Visibility = Windows.Visibility.Hidden
            Path_Preis.Visibility = Windows.Visibility.Hidden
        Else
            Label_Preis.Visibility = Windows.Visibility.Visible
            Label_Waehrung.Visibility = Windows.Visibility.Visible
            Path_Preis.Visibility = Windows.Visibility.Visible
        End If
    End Sub

End Class
