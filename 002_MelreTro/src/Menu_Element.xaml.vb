' A touch menu tile is built from one row of the pages table. It shows the row's text, its image
' from Bilder\Seiten, or both, and the layout is chosen by which of the two is present. Touching
' the label, the text or the image invokes the supplied callback with the row's SiteNb. Active
' switches the tile's background between the Background_Menu resource and the brush given to the
' constructor, and ReloadTexte re-reads the text from the same row.
Imports System.Windows.Media.Imaging
Public Class Menu_Element

    Public Enum eActive As Integer
        NotActive = 0
        FullActive = 1
    End Enum

    ''' <summary>
    ''' Receives the page number of the touched tile.
    ''' </summary>
    Public Delegate Sub CallbackTyp(ByVal SiteNb As Integer)

    Private vClickCallback As CallbackTyp

    Private vActive As eActive
    Private vSiteNb As Integer ' Die Seitennummer, die durch das Element aufgerufen wird

    Private vBild, vText As String
    Private vBackground As System.Windows.Media.SolidColorBrush

    ''' <summary>
    ''' The row is kept so that ReloadTexte can read the gLangString column again later.
    ''' </summary>
    Private vSeiteRow As DataSet_BrauG3.T_Touch_SeitenRow

    Public Sub New(ByVal SeiteRow As DataSet_BrauG3.T_Touch_SeitenRow, ByVal ClickCallback As CallbackTyp, ByVal Background As System.Windows.Media.SolidColorBrush, ByVal Width As Integer)

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()
        vSeiteRow = SeiteRow

        vSiteNb = CInt(SeiteRow.Item("SiteNb"))
        vActive = eActive.NotActive
        vClickCallback = ClickCallback
        vBackground = Background

        If IsDBNull(SeiteRow.Item(gLangString)) Then
            vText = ""
        Else
            vText = CStr(SeiteRow.Item(gLangString))
        End If
        Me.Menu_Text.Text = vText

        If IsDBNull(SeiteRow.Item("Bild")) Then
            vBild = ""
        Else
            vBild = CStr(SeiteRow.Item("Bild"))
            ' If the image file is missing, vBild is reset to empty, so the tile falls back to the
            ' text-only layout.
            If System.IO.File.Exists(gDataPath & "Bilder\Seiten\" & vBild) Then
                Me.Menu_Bild.Source = New BitmapImage(New Uri(gDataPath & "Bilder\Seiten\" & vBild))
            Else
                vBild = ""
            End If
        End If

        ' Example: empty text with any image gives an image-only layout even when vBild is also
        ' empty. Text without an image is centered. Text plus an image puts the text at the bottom
        ' left, 20 units narrower than Width, and the image at the top right.
        If vText = "" Then
            ' Nur Bild anzeigen
            Me.Menu_Bild.MaxWidth = Width
            Me.Menu_Bild.VerticalAlignment = Windows.VerticalAlignment.Center
            Me.Menu_Bild.HorizontalAlignment = Windows.HorizontalAlignment.Center
            Me.Menu_Text.Visibility = Windows.Visibility.Hidden
        Else
            If vBild = "" Then
                ' Nur Text anzeigen
                Me.Menu_Text.VerticalAlignment = Windows.VerticalAlignment.Center
                Me.Menu_Text.HorizontalAlignment = Windows.HorizontalAlignment.Center
                Me.Menu_Text.TextAlignment = Windows.TextAlignment.Center
                Me.Menu_Bild.Visibility = Windows.Visibility.Hidden
            Else
                ' Bild und Text anzeigen
                Me.Menu_Text.MaxWidth = Width - 20
                Me.Menu_Text.VerticalAlignment = Windows.VerticalAlignment.Bottom
                Me.Menu_Text.HorizontalAlignment = Windows.HorizontalAlignment.Left
                Me.Menu_Text.TextAlignment = Windows.TextAlignment.Left
                Me.Menu_Bild.HorizontalAlignment = Windows.HorizontalAlignment.Right
                Me.Menu_Bild.VerticalAlignment = Windows.VerticalAlignment.Top
            End If
        End If

    End Sub

    ''' <summary>
    ''' Only the text content is refreshed, not the layout. A tile built with empty text keeps
    ''' Menu_Text hidden even if the column now holds text.
    ''' </summary>
    Public Sub ReloadTexte()
        If IsDBNull(vSeiteRow.Item(gLangString)) Then
            vText = ""
        Else
            vText = CStr(vSeiteRow.Item(gLangString))
        End If
        Me.Menu_Text.Text = vText
    End Sub

    Public Property Active() As eActive

        Get
            Return vActive
        End Get

        Set(ByVal value As eActive)
            vActive = value
            ' Both states use opacity 0.9, so only the background tells them apart. Any other enum
            ' value stores vActive and leaves the visuals unchanged.
            Select Case vActive
                Case eActive.NotActive
                    Me.Menu_Label.Opacity = 0.9
                    Me.Menu_Label.Background = CType(Me.FindResource("Background_Menu"), System.Windows.Media.Brush)
                Case eActive.FullActive
                    Me.Menu_Label.Opacity = 0.9
                    Me.Menu_Label.Background = vBackground
            End Select
        End Set
    End Property

    Public ReadOnly Property Text() As String
        Get
            Return vText
        End Get
    End Property

    Public ReadOnly Property Hintergrund() As System.Windows.Media.SolidColorBrush
        Get
            Return vBackground
        End Get
    End Property



    ''' <summary>
    ''' Each of the three touch handlers calls the same callback, so a touch on any part of the tile
    ''' navigates to vSiteNb.
    ''' </summary>
    Private Sub Menu_Label_PreviewTouchDown(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles Menu_Label.PreviewTouchDown
        vClickCallback.Invoke(vSiteNb)
    End Sub

    Private Sub Menu_TextBlock_PreviewTouchDown(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles Menu_Text.PreviewTouchDown
        vClickCallback.Invoke(vSiteNb)
    End Sub

    Private Sub Bild_PreviewTouchDown(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles Menu_Bild.PreviewTouchDown
        vClickCallback.Invoke(vSiteNb)
    End Sub

End Class
