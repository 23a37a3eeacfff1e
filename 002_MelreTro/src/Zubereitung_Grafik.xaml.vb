' Fills the preparation screen for one selected product. The caller passes a Zubereitung_Daten
' holding the product selection, a 1-based choice number and a flag for the direct-select number.
' Init then sets the product names, the cup-size text, the optional direct-select number and
' grinder, the product image, the hot-drink warning and the optional stir-stick graphic. After
' Init, SetText1 and SetText2 replace the two status lines.
Imports System.IO
Imports System.Windows.Threading
Imports System.Windows.Media
Imports System.Windows.Media.Imaging

''' <summary>
''' WahlNb is 1-based, because Init reads the chosen entry at index WahlNb - 1.
''' </summary>
Public Class Zubereitung_Daten
    Public Property Produktwahl_Data As Produktwahl_Daten
    Public Property WahlNb As Integer
    Public Property Background As SolidColorBrush
    Public Property ShowDirektNb As Boolean
End Class

Public Class Zubereitung_Grafik

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub Init(ByVal Zubereitung_Data As Zubereitung_Daten)
        Label_Produkt1.Content = Zubereitung_Data.Produktwahl_Data.Text
        ' Both status lines are cleared so that text from a previously shown product does not
        ' remain. The second status line and the warning are drawn in red.
        Label_Text1.Content = ""
        Label_Text2.Content = ""
        Label_Text2.Foreground = New SolidColorBrush(Colors.Red)
        Label_Vorsicht.Foreground = New SolidColorBrush(Colors.Red)

        ' Bechergröße
        Dim sBecher As String
        ' Small uses parameter 109 and medium uses parameter 73. Any other cup type falls through
        ' to the large text, which uses parameter 102.
        If Zubereitung_Data.Produktwahl_Data.BecherTyp = Produktwahl_Daten.eBecherTyp.Small Then
            sBecher = fGetKonfText(272) & ", " & fGetParValText(109, fGetParValue(109))
        ElseIf Zubereitung_Data.Produktwahl_Data.BecherTyp = Produktwahl_Daten.eBecherTyp.Medium Then
            sBecher = fGetKonfText(273) & ", " & fGetParValText(73, fGetParValue(73))
        Else
            sBecher = fGetKonfText(274) & ", " & fGetParValText(102, fGetParValue(102))
        End If

        ' For example, WahlNb 2 shows the name of the entry at index 1.
        Label_Produkt2.Content = Zubereitung_Data.Produktwahl_Data(Zubereitung_Data.WahlNb - 1).Text

        ' Direktwahlnummer
        Dim iDirektNb As Integer
        ' The number appears only when parameter 90 equals 1 and the caller asked for it. It is
        ' computed from the site, place, choice number and cup type, and shown in parentheses
        ' after the cup text.
        If fGetParValue(90) = 1 And Zubereitung_Data.ShowDirektNb Then
            iDirektNb = fGetDirektNb(Zubereitung_Data.Produktwahl_Data.SiteNb, Zubereitung_Data.Produktwahl_Data.PlaceNb, Zubereitung_Data.WahlNb, Zubereitung_Data.Produktwahl_Data.BecherTyp)
            Label_Produkt3.Content = sBecher & " (" & fGetText(231) & " " & iDirektNb.ToString & ")"
        Else
            Label_Produkt3.Content = sBecher
        End If

        ' Mühle
        If Zubereitung_Data.Produktwahl_Data(Zubereitung_Data.WahlNb - 1).Muehle = Telnet.eMuehle.Muehle1 Then
            Label_Produkt3.Content &= ", " & fGetKonfText(149) & "1"
        ElseIf Zubereitung_Data.Produktwahl_Data(Zubereitung_Data.WahlNb - 1).Muehle = Telnet.eMuehle.Muehle2 Then
            Label_Produkt3.Content &= ", " & fGetKonfText(149) & "2"
        End If

        ' Produktbild
        If Zubereitung_Data.Produktwahl_Data.BildName <> "" Then
            If File.Exists(Globals.gDataPath & "Bilder\Produkte\" & Zubereitung_Data.Produktwahl_Data.BildName) Then
                Image_Produkt.Source = New BitmapImage(New Uri(Globals.gDataPath & "Bilder\Produkte\" & Zubereitung_Data.Produktwahl_Data.BildName))
            ElseIf File.Exists(Globals.gDataPath & "Bilder\Layout\Bild nicht gefunden.png") Then
                Image_Produkt.Source = New BitmapImage(New Uri(Globals.gDataPath & "Bilder\Layout\Bild nicht gefunden.png"))
            End If
        End If

        ' Warnhinweis bei heißen Getränken
        If Zubereitung_Data.Produktwahl_Data(Zubereitung_Data.WahlNb - 1).ProdType = Defines.eProdType.Cold Then
            Label_Vorsicht.Visibility = Windows.Visibility.Hidden
        Else
            Label_Vorsicht.Content = fGetKonfText(293)
            Label_Vorsicht.Visibility = Windows.Visibility.Visible
        End If

        ' Grafik Rührstab
        If fGetParValue(104) = 1 Then
            Grid_Ruehrstab.Visibility = Windows.Visibility.Visible
            If File.Exists(Globals.gDataPath & "Bilder\Layout\Ruehrstab.png") Then
                Image_Ruehrstab.Source = New BitmapImage(New Uri(Globals.gDataPath & "Bilder\Layout\Ruehrstab.png"))
            ElseIf File.Exists(Globals.gDataPath & "Bilder\Layout\Bild nicht gefunden.png") Then
                Image_Ruehrstab.Source = New BitmapImage(New Uri(Globals.gDataPath & "Bilder\Layout\Bild nicht gefunden.png"))
            End If
            TextBlock_Ruehrstab.Text = fGetKonfText(260)
            TextBlock_Ruehrstab.Visibility = Windows.Visibility.Visible
        Else
            Grid_Ruehrstab.Visibility = Windows.Visibility.Collapsed
            TextBlock_Ruehrstab.Visibility = Windows.Visibility.Collapsed
        End If
    End Sub

    Public Sub SetText1(ByVal Text As String)
        Label_Text1.Content = Text
    End Sub

    Public Sub SetText2(ByVal Text As String)
        Label_Text2.Content = Text
    End Sub

End Class
