' Shows one product as a touch tile with its picture, name and price. The constructor stores the
' data and a callback, loads the picture from the product image folder under gDataPath or falls
' back to the placeholder, sets the name and hides the price parts when parameter 22 is 0. A touch
' passes the stored data to the callback, and ReloadTexte and ReloadPrice later refresh the name
' and price from that same data.
Imports System.Windows
Imports System.Windows.Media.Animation
Imports System.Windows.Media.Imaging
Imports System.Windows.Markup

Public Class Produktbild_Mini

#Region "Declaration"

#Region "Fields"

    'vAuswahl_Daten sind die Daten, welche dargestellt werden sollen.
    Private vProduktwahl_Daten As Produktwahl_Daten
    ''' <summary>
    ''' Called with the stored data on every touch; nothing here checks it for Nothing.
    ''' </summary>
    Private fClickCallback As CallbackTyp

#End Region

#Region "Events"

    Public Delegate Sub CallbackTyp(ByVal Produktwahl_Data As Produktwahl_Daten)

#End Region

#End Region

#Region "Constructor"
    Public Sub New(Produktwahl_Data As Produktwahl_Daten, Callback As CallbackTyp)

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
        vProduktwahl_Daten = Produktwahl_Data
        fClickCallback = Callback

        Dim Dateiname As String
        ' With an empty image name no picture is set at all, not even the placeholder.
        If vProduktwahl_Daten.BildName <> "" Then
            Dateiname = vProduktwahl_Daten.BildName
            If System.IO.File.Exists(gDataPath & "Bilder\Produkte\" & Dateiname) Then
                'Wenn die Datei gefunden wurde ein Bildobjekt der Bilderdatei erstellen
                Dim imageSource As New BitmapImage(New System.Uri(gDataPath & "Bilder\Produkte\" & Dateiname))
                'Das Bildobjekt als Source auf die Image-Quelle zuweisen
                Image_Produkt.Source = imageSource
            Else
                ' If neither the product picture nor the placeholder file exists, the image stays
                ' empty.
                If System.IO.File.Exists(gDataPath & "Bilder\Layout\Bild nicht gefunden.png") Then
                    Image_Produkt.Source = New BitmapImage(New System.Uri(gDataPath & "Bilder\Layout\Bild nicht gefunden.png"))
                End If
            End If
        End If

        'Initialisiert den Text im Button.
        ReloadTexte()

        ' Only hides here; the price labels stay empty until ReloadPrice fills them and shows them
        ' again when parameter 22 is nonzero.
        If fGetParValue(22) = 0 Then
            Label_Preis.Visibility = Visibility.Hidden
            Label_Waehrung.Visibility = Visibility.Hidden
            Path_Preis.Visibility = Visibility.Hidden
        End If
    End Sub

#End Region

#Region "Properties"

    Public ReadOnly Property Produktwahl_Data() As Produktwahl_Daten
        Get
            Return vProduktwahl_Daten
        End Get
    End Property

#End Region

#Region "Events methods"

    ''' <summary>
    ''' PreviewTouchDown tunnels, so this runs before touch handlers on child elements of the grid.
    ''' </summary>
    Public Sub Klick_Produkt(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles Grid_Produkt.PreviewTouchDown
        fClickCallback(vProduktwahl_Daten)
    End Sub

#End Region

#Region "Hidden Methods"

    Public Sub ReloadTexte()
        'Updated den Text im Button.
        TextBlock_Name.Text = vProduktwahl_Daten.Text

    End Sub

    Public Sub ReloadPrice()

        Label_Preis.Content = fGetPreisString(vProduktwahl_Daten, False)
        Label_Waehrung.Content = fGetWaehrung()

        ' Sets visibility both ways, so a change of parameter 22 at runtime shows up on the next
        ' reload.
        If fGetParValue(22) = 0 Then
            Label_Preis.Visibility = Visibility.Hidden
            Label_Waehrung.Visibility = Visibility.Hidden
            Path_Preis.Visibility = Visibility.Hidden
        Else
            Label_Preis.Visibility = Visibility.Visible
            Label_Waehrung.Visibility = Visibility.Visible
            Path_Preis.Visibility = Visibility.Visible
        End If
    End Sub


#End Region

End Class
