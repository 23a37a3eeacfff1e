Imports System.ComponentModel
Imports System.Windows
Imports System.Windows.Controls.Primitives
Imports System.Windows.Media.Animation
Imports System.Windows.Media.Imaging

Public Class Direktwahl_Button

#Region "Declaration"


#Region "Fields"

    'vProduktDaten sind die Daten, welche dargestellt werden sollen.
    Private vDirektwahl_Daten As Direktwahl_Daten

    'Der CallBack, der im Hauptformular ausgeführt wird, wenn das Kontrollelement geklickt wird.
    'Nötig, um einen separate Thread zu starten.
    Private fClickCallback As CallbackTyp

#End Region

#Region "Events"

    'Für was wird das noch benötigt?	- Ein Reverseevent nach unten.
    'Wo wird das benötigt?	 - Im Hauptfenster, um die Click-Event zu starten.
    Public Delegate Sub CallbackTyp(ByVal Direktwahl_Data As Direktwahl_Daten)

#End Region

#End Region

#Region "Constructor"
    Public Sub New(Direktwahl_Data As Direktwahl_Daten, Callback As CallbackTyp)

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
        'Initialisiert vDirektwahl_Daten (Daten des Produkts aus der XML).
        vDirektwahl_Daten = Direktwahl_Data

        fClickCallback = Callback

        ' Initialisiert den Text im Button.
        TextBlock_Name.Text = vDirektwahl_Daten.Text
        'Zeigt/versteckt den Preis
        If fGetParValue(22) <> 0 Then
            Label_CHF.Visibility = Visibility.Visible
            Label_Preis.Visibility = Visibility.Visible
            Path_Preis.Visibility = Visibility.Visible
        Else
            Label_CHF.Visibility = Visibility.Hidden
            Label_Preis.Visibility = Visibility.Hidden
            Path_Preis.Visibility = Visibility.Hidden
        End If

        'Referenziert das Bild im Pfad
        Dim Dateiname As String
        ' With an empty Bild neither the picture nor the play icon is loaded, so both images stay
        ' blank.
        If Direktwahl_Data.Bild <> "" Then
            Dateiname = Direktwahl_Data.Bild
            If System.IO.File.Exists(gDataPath & "Bilder\Direktwahlen\" & Dateiname) Then
                'Wenn die Datei gefunden wurde ein Bildobjekt der Bilderdatei erstellen
                Dim imageSource As New BitmapImage(New System.Uri(gDataPath & "Bilder\Direktwahlen\" & Dateiname))
                'Das Bildobjekt als Source auf die Image-Quelle zuweisen
                Image_Direktwahl.Source = imageSource
            Else
                ' If the placeholder file is missing too, the image is left without a source.
                If System.IO.File.Exists(gDataPath & "Bilder\Layout\Bild nicht gefunden.png") Then
                    Image_Direktwahl.Source = New BitmapImage(New System.Uri(gDataPath & "Bilder\Layout\Bild nicht gefunden.png"))
                End If
            End If

            If System.IO.File.Exists(gDataPath & "Bilder\Layout\Play.png") Then
                Dim imageSource As New BitmapImage(New System.Uri(gDataPath & "Bilder\Layout\Play.png"))
                Image_Play.Source = imageSource
            Else
                If System.IO.File.Exists(gDataPath & "Bilder\Layout\Bild nicht gefunden.png") Then
                    Image_Play.Source = New BitmapImage(New System.Uri(gDataPath & "Bilder\Layout\Bild nicht gefunden.png"))
                End If
            End If
        End If

    End Sub


    'Initializiert alle Werte, welche noch nicht auf die anderen Threads (im Constructor) angewendet werden dürfen.
    Public Sub Init()

    End Sub

#End Region

#Region "Properties"

    Public ReadOnly Property Direktwahl_Data() As Direktwahl_Daten
        Get
            Return vDirektwahl_Daten
        End Get
    End Property

#End Region

#Region "Events methods"

    ''' <summary>
    ''' Only touch input reaches the callback, because the bubbling TouchDown is handled here and no
    ''' mouse event is.
    ''' </summary>
    Public Sub Klick_Direktwahl(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles Grid_Direktwahl.TouchDown
        fClickCallback(vDirektwahl_Daten)
    End Sub

    Public Sub UpdateDirektwahlNb(ByVal DirektWahlNb As Integer)
        ' Only a value of exactly 1 appends the number, e.g. "Cola" and 3 give "Cola (3)". Any
        ' other value resets to the plain text and drops an earlier number.
        If fGetParValue(90) = 1 Then
            TextBlock_Name.Text = vDirektwahl_Daten.Text & " (" & DirektWahlNb.ToString & ")"
        Else
            TextBlock_Name.Text = vDirektwahl_Daten.Text
        End If
    End Sub


    Public Sub UpdatePreis(ByVal Preis As String)
        Label_Preis.Content = Preis
        Label_CHF.Content = fGetWaehrung()
    End Sub


#End Region


#Region "Hidden Methods"


#End Region

End Class
