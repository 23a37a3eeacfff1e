' Builds the touch panel for one product group: a pre-selection area for cup and cup size, up to
' five direct-selection buttons, and an optional fine-tuning view with sliders and a start button.
' New loads the pre-selections first, then the direct buttons, then the fine-tuning entry, because
' the direct-selection numbers are computed from the cup type that LoadVorwahlen settles. Each
' touch handler writes into the shared Produktwahl_Daten, fires the any-change callback and then
' calls ReloadPrice. The direct buttons and the start button hand the data and a selection number
' back through their own callbacks. ReloadPrice prices either the slider view or the button row,
' depending on whether Grid_Slider is visible.
Imports System.IO
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Input
Imports System.Windows.Media
Imports System.Windows.Media.Effects

Public Class Produktwahl_Grafik

    ''' <summary>
    ''' Raised after a selection on the panel has changed the shared data, before the price is
    ''' reloaded.
    ''' </summary>
    Public Delegate Sub AnyProductChangeCallbackTyp()
    ''' <summary>
    ''' Called from a direct-selection button with the shared data and the WahlNb of that button's
    ''' Direktwahl_Daten.
    ''' </summary>
    Public Delegate Sub DirektwahlCallbackTyp(Produktwahl_Data As Produktwahl_Daten, WahlNb As Integer)
    Public Delegate Sub NoClickTimeoutCallbackType()
    ''' <summary>
    ''' Called by the start button with the shared data and the slot number picked in
    ''' Grid_Start_PreviewTouchDown.
    ''' </summary>
    Public Delegate Sub StartCallbackTyp(Produktwahl_Data As Produktwahl_Daten, WahlNb As Integer)

    ''' <summary>
    ''' Shared selection state; every handler reads and writes this one object, and all callbacks
    ''' receive it.
    ''' </summary>
    Private vProduktwahl_Daten As Produktwahl_Daten

    Private vDirektwahlCallback As DirektwahlCallbackTyp
    Private vStartCallback As StartCallbackTyp
    Private vAnyProductChangeCallback As AnyProductChangeCallbackTyp

    Private vBackground As SolidColorBrush

    ''' <summary>
    ''' Glow put on the selected tile; vScheinOff has no blur and no depth, so assigning it removes
    ''' the glow.
    ''' </summary>
    Private vScheinOn As DropShadowEffect = New DropShadowEffect
    Private vScheinOff As DropShadowEffect = New DropShadowEffect

    Private vDirektwahl_Button(5) As Direktwahl_Button
    ''' <summary>
    ''' Sliders are packed from index 0 in the order sugar, milk, coffee, portions, so at most four
    ''' of the five slots are used; vSlidCount is the number of live entries.
    ''' </summary>
    Private vSliders(4) As Vorwahl_Slider
    Private vSlidCount As Integer

    ''' <summary>
    ''' Assigned only in Grid_Start_PreviewTouchDown, and only when a slot matches there.
    ''' </summary>
    Private vWahlNb As Integer

    ''' <summary>
    ''' Index of the sugar slider in vSliders, or 255 when there is none; every use tests for 255
    ''' before indexing, because vSliders has only five slots.
    ''' </summary>
    Private vZuckerSliderNb As Integer = 255

    Public Sub New(Produktwahl_Data As Produktwahl_Daten,
                   DirektwahlCallback As DirektwahlCallbackTyp,
                   StartCallback As StartCallbackTyp,
                   AnyProductChangeCallback As AnyProductChangeCallbackTyp,
                   Background As SolidColorBrush)

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        vProduktwahl_Daten = Produktwahl_Data

        vDirektwahlCallback = DirektwahlCallback
        vStartCallback = StartCallback
        vAnyProductChangeCallback = AnyProductChangeCallback

        vBackground = Background

        ' Both effects are white and only the On effect has blur and depth, so switching a grid's
        ' Effect between them toggles a glow.
        vScheinOn.Color = Colors.White
        vScheinOn.BlurRadius = 70
        vScheinOn.ShadowDepth = 10
        vScheinOff.Color = Colors.White
        vScheinOff.BlurRadius = 0
        vScheinOff.ShadowDepth = 0

        ' Order matters: LoadVorwahlen sets NoCup and BecherTyp, and LoadDirektwahlen numbers the
        ' buttons with that BecherTyp.
        LoadVorwahlen()
        LoadDirektwahlen()
        LoadFeineinstellung()

        ' The first price uses the non-sugar variant; the label stays hidden until the fine-tuning
        ' view opens with parameter 22 nonzero.
        Dim Preis As String = fGetPreisString(vProduktwahl_Daten, False) + " " + fGetWaehrung()

        Label_Preis.Content = Preis

        Label_Produkt.Content = vProduktwahl_Daten.Text
        Label_Vorwahl.Content = fGetText(220) + ":"
        Label_Direktwahl.Content = fGetKonfText(243) + ":"
        Label_Feineinstellung2.Content = fGetKonfText(261) + ":"
        Label_Feineinstellung.Content = fGetKonfText(261) + ":"

        Label_Preis.Visibility = Windows.Visibility.Hidden

        ' The panel starts in the direct-selection view; ReloadPrice reads this visibility to
        ' decide which prices to refresh.
        Grid_Slider.Visibility = Windows.Visibility.Collapsed

    End Sub

    ''' <summary>
    ''' Sets up the cup and cup-size tiles from parameters and resets the portion state; when no
    ''' tile would be offered, the whole area is collapsed and BecherTyp and the portion fields are
    ''' left unchanged.
    ''' </summary>
    Private Sub LoadVorwahlen()

        Dim PreselectedCup As Boolean = False

        ' NoCup follows parameter 3 whether or not the cup tiles end up shown.
        If fGetParValue(3) = 1 Then '"No cup on good" = 1 (test)
            vProduktwahl_Daten.NoCup = True '2017.01.03  wenn es vorgeschaltet ist immer no Cup (test)
        Else
            vProduktwahl_Daten.NoCup = False
        End If

        ' The area is collapsed only when no large tile (XL enabled and parameter 80 = 2) and no
        ' small tile is possible and parameter 2 is 0. Example: XL enabled with parameter 80 = 2
        ' makes the first clause False, so the area stays.
        If ((vProduktwahl_Daten.Vorwahl_Data.XL_Enabled = False Or fGetParValue(80) <> 2) And _
            (vProduktwahl_Daten.Vorwahl_Data.Small_Enabled = False Or fGetParValue(108) = 0) And _
            fGetParValue(2) = 0) Then

            Grid_Vorwahl.Visibility = Windows.Visibility.Collapsed

        Else

            ' Parameter 2 = 1 shows the with-cup and without-cup pair; the tile that starts
            ' highlighted matches the NoCup value set above.
            If (fGetParValue(2) = 1) Then

                If File.Exists(gDataPath + "Bilder\Layout\Ohne Becher.png") Then
                    Image_KeinBecher.Source = New Imaging.BitmapImage(New Uri(gDataPath + "Bilder\Layout\Ohne Becher.png"))
                End If
                TextBlock_KeinBecher.Text = fGetText(34)

                If File.Exists(gDataPath + "Bilder\Layout\Mit Becher.png") Then
                    Image_MitBecher.Source = New Imaging.BitmapImage(New Uri(gDataPath + "Bilder\Layout\Mit Becher.png"))
                End If
                TextBlock_MitBecher.Text = fGetText(35)


                If fGetParValue(3) = 1 Then '2017.01.03  who default is "without cup"?
                    VorwahlOnOff(True, Grid_KeinBecher, Grid_Text_Back_KeinBecher, Border_KeinBecher)
                    VorwahlOnOff(False, Grid_MitBecher, Grid_Text_Back_MitBecher, Border_MitBecher)
                Else
                    VorwahlOnOff(False, Grid_KeinBecher, Grid_Text_Back_KeinBecher, Border_KeinBecher)
                    VorwahlOnOff(True, Grid_MitBecher, Grid_Text_Back_MitBecher, Border_MitBecher)
                End If

            Else

                Grid_KeinBecher.Visibility = Windows.Visibility.Collapsed
                Grid_MitBecher.Visibility = Windows.Visibility.Collapsed

            End If

            ' Size tiles appear when small or large is offered; medium is then always shown beside
            ' them.
            If ((fGetParValue(80) = 2 And vProduktwahl_Daten.Vorwahl_Data.XL_Enabled) Or
                (fGetParValue(108) = 1 And vProduktwahl_Daten.Vorwahl_Data.Small_Enabled)) Then

                'Grid_Becher_M
                If File.Exists(gDataPath + "Bilder\Layout\" + GetCupPictureName(eCupSize.Medium)) Then
                    Image_Becher_M.Source = New Imaging.BitmapImage(New Uri(gDataPath + "Bilder\Layout\" + GetCupPictureName(eCupSize.Medium)))
                End If
                Border_Becher_M.BorderBrush = vBackground

                If (fGetParValue(108) = 1 And vProduktwahl_Daten.Vorwahl_Data.Small_Enabled) Then

                    'Grid_Becher_S
                    If File.Exists(gDataPath + "Bilder\Layout\" + GetCupPictureName(eCupSize.Small)) Then
                        Image_Becher_S.Source = New Imaging.BitmapImage(New Uri(gDataPath + "Bilder\Layout\" + GetCupPictureName(eCupSize.Small)))
                    End If
                    Border_Becher_S.BorderBrush = vBackground

                    ' Parameter 147 picks the default size: 0 is small, 2 is large, and any other
                    ' value falls through to medium below. PreselectedCup stops a later branch
                    ' from overriding an earlier choice.
                    If fGetParValue(147) = 0 And PreselectedCup = False Then '"Default cup" = small
                        vProduktwahl_Daten.BecherTyp = Produktwahl_Daten.eBecherTyp.Small
                        VorwahlOnOff(True, Grid_Becher_S, Nothing, Border_Becher_S)
                        PreselectedCup = True
                    End If

                Else

                    Grid_Becher_S.Visibility = Windows.Visibility.Collapsed

                End If

                If (fGetParValue(80) = 2 And vProduktwahl_Daten.Vorwahl_Data.XL_Enabled) Then

                    'Grid_Becher_L
                    If File.Exists(gDataPath + "Bilder\Layout\" + GetCupPictureName(eCupSize.Large)) Then
                        Image_Becher_L.Source = New Imaging.BitmapImage(New Uri(gDataPath + "Bilder\Layout\" + GetCupPictureName(eCupSize.Large)))
                    End If
                    Border_Becher_L.BorderBrush = vBackground

                    If fGetParValue(147) = 2 And PreselectedCup = False Then '"Default cup" = large
                        vProduktwahl_Daten.BecherTyp = Produktwahl_Daten.eBecherTyp.Large
                        VorwahlOnOff(True, Grid_Becher_L, Nothing, Border_Becher_L)
                        PreselectedCup = True
                    End If

                Else

                    Grid_Becher_L.Visibility = Windows.Visibility.Collapsed

                End If

            Else '2017.01.06

                ' Without size tiles, the no-cup tile takes the margin of the with-cup tile.
                Grid_Becher_S.Visibility = Windows.Visibility.Collapsed
                Grid_Becher_M.Visibility = Windows.Visibility.Collapsed
                Grid_Becher_L.Visibility = Windows.Visibility.Collapsed

                Dim v_M = Grid_MitBecher.Margin
                Grid_KeinBecher.Margin = v_M

            End If

            ' Medium is the fallback default; Grid_Becher_M is highlighted even when the size
            ' tiles are collapsed, which then only affects hidden controls.
            If PreselectedCup = False Then
                vProduktwahl_Daten.BecherTyp = Produktwahl_Daten.eBecherTyp.Medium
                VorwahlOnOff(True, Grid_Becher_M, Nothing, Border_Becher_M)
            End If

            ' Portions restart at one and Portioniert is cleared; SliderChanged and
            ' Actualize_Sliders set it again once the portion count changes.
            vProduktwahl_Daten.Vorwahl_Data.Portionen = 1
            vProduktwahl_Daten.Vorwahl_Data.Portioniert = False

        End If

    End Sub

    ''' <summary>
    ''' Highlights or clears one tile. With a text strip, the border's bottom edge is left open and
    ''' the strip is filled green, so frame and strip read as one green outline; without a strip,
    ''' the border gets all four sides. Clearing sets the thickness to zero, so the green brush set
    ''' first stays invisible, and returns the strip to vBackground.
    ''' </summary>
    Private Sub VorwahlOnOff(show As Boolean, grid As Grid, text_back As Grid, border As Border)

        border.BorderBrush = New SolidColorBrush(Colors.Green)

        If show = True Then
            grid.Effect = vScheinOn
            If IsNothing(text_back) Then
                border.BorderThickness = New Thickness(4) 'LeftTopRightBottom
            Else
                border.BorderThickness = New Thickness(4, 4, 4, 0) 'LeftTopRightBottom
                text_back.Background = New SolidColorBrush(Colors.Green)
            End If
        Else
            grid.Effect = vScheinOff
            border.BorderThickness = New Thickness(0)
            If IsNothing(text_back) = False Then
                text_back.Background = vBackground
            End If
        End If

    End Sub

    ''' <summary>
    ''' Maps a size to its picture file through the cup-size parameter: values 0 to 4 select the
    ''' five Becher files, e.g. parameter 73 = 2 gives Becher-1,8dl.png for medium. Any other value
    ''' returns an empty name, so the caller's path names only the layout folder, File.Exists is
    ''' false and the image stays unset.
    ''' </summary>
    Private Function GetCupPictureName(size As eCupSize) As String

        Dim PicName As String = ""
        Dim CupSize As Integer

        If size = eCupSize.Small Then
            CupSize = fGetParValue(109) 'small cup size
        ElseIf size = eCupSize.Medium Then
            CupSize = fGetParValue(73) 'medium cup size
        Else
            ' Every size other than Small and Medium reads the large-cup parameter.
            CupSize = fGetParValue(102) 'large cup size
        End If

        If CupSize = 0 Then
            PicName = "Becher-1,3dl.png"
        ElseIf CupSize = 1 Then
            PicName = "Becher-1,5dl.png"
        ElseIf CupSize = 2 Then
            PicName = "Becher-1,8dl.png"
        ElseIf CupSize = 3 Then
            PicName = "Becher-2,0dl.png"
        ElseIf CupSize = 4 Then
            PicName = "Becher-3,0dl.png"
        End If

        Return PicName

    End Function

    ''' <summary>
    ''' The no-cup and with-cup tiles exclude each other: each handler sets NoCup and highlights its
    ''' own tile while clearing the other one, then notifies and reprices.
    ''' </summary>
    Private Sub Grid_KeinBecher_PreviewTouchDown(sender As Object, e As TouchEventArgs) Handles Grid_KeinBecher.PreviewTouchDown

        vProduktwahl_Daten.NoCup = True

        VorwahlOnOff(True, Grid_KeinBecher, Grid_Text_Back_KeinBecher, Border_KeinBecher)
        VorwahlOnOff(False, Grid_MitBecher, Grid_Text_Back_MitBecher, Border_MitBecher)

        vAnyProductChangeCallback.Invoke()

        ReloadPrice()

    End Sub

    Private Sub Grid_MitBecher_PreviewTouchDown(sender As Object, e As TouchEventArgs) Handles Grid_MitBecher.PreviewTouchDown

        vProduktwahl_Daten.NoCup = False

        VorwahlOnOff(False, Grid_KeinBecher, Grid_Text_Back_KeinBecher, Border_KeinBecher)
        VorwahlOnOff(True, Grid_MitBecher, Grid_Text_Back_MitBecher, Border_MitBecher)

        vAnyProductChangeCallback.Invoke()

        ReloadPrice()

    End Sub

    ''' <summary>
    ''' Each size handler clears the other two tiles before highlighting its own, so only one size
    ''' stays highlighted.
    ''' </summary>
    Private Sub Grid_Becher_S_PreviewTouchDown(sender As Object, e As TouchEventArgs) Handles Grid_Becher_S.PreviewTouchDown

        vProduktwahl_Daten.BecherTyp = Produktwahl_Daten.eBecherTyp.Small
        VorwahlOnOff(False, Grid_Becher_M, Nothing, Border_Becher_M)
        VorwahlOnOff(False, Grid_Becher_L, Nothing, Border_Becher_L)
        VorwahlOnOff(True, Grid_Becher_S, Nothing, Border_Becher_S)

        ' The callback runs before ReloadPrice, so the listener already sees the new BecherTyp
        ' when prices are redrawn.
        vAnyProductChangeCallback.Invoke()
        ReloadPrice()

        ' Direct selection numbers depend on the cup size, so every button is renumbered after a
        ' size change. Empty slots have no button and are skipped.
        For index As Integer = 0 To 4
            If IsNothing(vProduktwahl_Daten.Produkt_Data(index)) Then Continue For

            vDirektwahl_Button(index).UpdateDirektwahlNb(fGetDirektNb(vProduktwahl_Daten.SiteNb,
                                                                      vProduktwahl_Daten.PlaceNb,
                                                                      index + 1,
                                                                      Produktwahl_Daten.eBecherTyp.Small))

        Next

    End Sub

    ''' <summary>
    ''' Same sequence as the small handler; the direct numbers are computed for Medium explicitly,
    ''' not from the stored BecherTyp.
    ''' </summary>
    Private Sub Grid_Becher_M_PreviewTouchDown(sender As Object, e As TouchEventArgs) Handles Grid_Becher_M.PreviewTouchDown

        vProduktwahl_Daten.BecherTyp = Produktwahl_Daten.eBecherTyp.Medium
        VorwahlOnOff(False, Grid_Becher_S, Nothing, Border_Becher_S)
        VorwahlOnOff(False, Grid_Becher_L, Nothing, Border_Becher_L)
        VorwahlOnOff(True, Grid_Becher_M, Nothing, Border_Becher_M)

        vAnyProductChangeCallback.Invoke()
        ReloadPrice()

        For index As Integer = 0 To 4
            If IsNothing(vProduktwahl_Daten.Produkt_Data(index)) Then Continue For

            vDirektwahl_Button(index).UpdateDirektwahlNb(fGetDirektNb(vProduktwahl_Daten.SiteNb,
                                                                      vProduktwahl_Daten.PlaceNb,
                                                                      index + 1,
                                                                      Produktwahl_Daten.eBecherTyp.Medium))

        Next

    End Sub

    ''' <summary>
    ''' Same sequence as the other size handlers, with Large.
    ''' </summary>
    Private Sub Grid_Becher_L_PreviewTouchDown(sender As Object, e As TouchEventArgs) Handles Grid_Becher_L.PreviewTouchDown

        vProduktwahl_Daten.BecherTyp = Produktwahl_Daten.eBecherTyp.Large
        VorwahlOnOff(False, Grid_Becher_S, Nothing, Border_Becher_S)
        VorwahlOnOff(False, Grid_Becher_M, Nothing, Border_Becher_M)
        VorwahlOnOff(True, Grid_Becher_L, Nothing, Border_Becher_L)

        vAnyProductChangeCallback.Invoke()
        ReloadPrice()

        For index As Integer = 0 To 4
            If IsNothing(vProduktwahl_Daten.Produkt_Data(index)) Then Continue For

            vDirektwahl_Button(index).UpdateDirektwahlNb(fGetDirektNb(vProduktwahl_Daten.SiteNb,
                                                                      vProduktwahl_Daten.PlaceNb,
                                                                      index + 1,
                                                                      Produktwahl_Daten.eBecherTyp.Large))

        Next

    End Sub

    ''' <summary>
    ''' Fills Direktwahl_Panel with one button per filled product slot, numbered for the current cup
    ''' type and priced in the sugar or non-sugar variant.
    ''' </summary>
    Private Sub LoadDirektwahlen()

        ' Buttons are created only where Produkt_Data(index) is set, at most five (indices 0 to 4), while
        ' vDirektwahl_Button has six slots.
        Direktwahl_Panel.Children.Clear()

        For index As Integer = 0 To 4

            If IsNothing(vProduktwahl_Daten.Produkt_Data(index)) = False Then

                vDirektwahl_Button(index) = New Direktwahl_Button(vProduktwahl_Daten.Produkt_Data(index), AddressOf Direktwahl_Clicked)
                ' The slot number passed is index + 1, so slot 0 becomes selection 1; with
                ' BecherTyp from LoadVorwahlen, the number matches the highlighted size tile.
                vDirektwahl_Button(index).UpdateDirektwahlNb(fGetDirektNb(vProduktwahl_Daten.SiteNb,
                                                                          vProduktwahl_Daten.PlaceNb,
                                                                          index + 1,
                                                                          vProduktwahl_Daten.BecherTyp))

                vDirektwahl_Button(index).Grid_Text_Hintergrund.Background = vBackground
                vDirektwahl_Button(index).Path_Preis.Fill = vBackground
                Direktwahl_Panel.Children.Add(vDirektwahl_Button(index))

                'Preis err#r
                If CheckZutat(eZutaten.Zucker, vProduktwahl_Daten.Produkt_Data(index).ProdNb) Then
                    vDirektwahl_Button(index).UpdatePreis(fGetPreisString(vProduktwahl_Daten, True))
                Else
                    vDirektwahl_Button(index).UpdatePreis(fGetPreisString(vProduktwahl_Daten, False))
                End If

            End If

        Next

    End Sub

    ''' <summary>
    ''' Forwards the clicked button's WahlNb together with the shared data; nothing on this panel
    ''' changes.
    ''' </summary>
    Private Sub Direktwahl_Clicked(Direktwahl_Data As Direktwahl_Daten)

        vDirektwahlCallback.Invoke(vProduktwahl_Daten, Direktwahl_Data.WahlNb)

    End Sub

    ''' <summary>
    ''' Offers the fine-tuning entry only when Anzahl_Vorwahl is positive and parameter 105 is 1;
    ''' otherwise both that entry and the slider view are collapsed. The placeholder picture is used
    ''' if the layout image is missing, and no image is set if both are missing.
    ''' </summary>
    Private Sub LoadFeineinstellung()

        If Produktwahl_Data.Anzahl_Vorwahl > 0 And fGetParValue(105) = 1 Then

            If File.Exists(gDataPath + "Bilder\Layout\" + "Feineinstellung.png") Then

                Image_Feineinstellung.Source = New Imaging.BitmapImage(New Uri(gDataPath + "Bilder\Layout\" + "Feineinstellung.png"))

            ElseIf File.Exists(gDataPath + "Bilder\Layout\" + "Bild nicht gefunden.png") Then

                Image_Feineinstellung.Source = New Imaging.BitmapImage(New Uri(gDataPath + "Bilder\Layout\" + "Bild nicht gefunden.png"))

            End If

        Else

            Grid_Feineinstellung.Visibility = Windows.Visibility.Collapsed

            Grid_Slider.Visibility = Windows.Visibility.Collapsed

        End If

    End Sub

    ''' <summary>
    ''' Switches from the button row to the slider view. LoadSliders makes Grid_Slider visible
    ''' before ReloadPrice runs, so ReloadPrice takes its slider branch and prices the label.
    ''' </summary>
    Private Sub Image_Feineinstellung_PreviewTouchDown(sender As Object, e As TouchEventArgs) Handles Image_Feineinstellung.PreviewTouchDown

        LoadSliders()

        Grid_Feineinstellung.Visibility = Windows.Visibility.Collapsed
        Grid_Direktwahl.Visibility = Windows.Visibility.Collapsed

        Grid_Slider.Visibility = Windows.Visibility.Visible

        If fGetParValue(22) <> 0 Then
            ReloadPrice()
            Label_Preis.Visibility = Windows.Visibility.Visible
        End If

    End Sub

    ''' <summary>
    ''' Builds the sliders each time the view opens. Sugar is added only if some slot holds a sugar
    ''' product with Zucker = 100, and milk likewise with Milch = 100. Coffee and portions depend on
    ''' their enable flags alone. Sugar is checked first, so when present it sits at index 0 and
    ''' vZuckerSliderNb becomes 0.
    ''' </summary>
    Private Sub LoadSliders()

        Dim ta As New DataSet_KonfiguratorTableAdapters.T_Touch_PresetsTableAdapter

        vSlidCount = 0
        Dim enabled As Boolean

        If vProduktwahl_Daten.Vorwahl_Data.Zucker_Enabled = True Then

            enabled = False

            'v0.78; start
            'Zuckerdose bei Direktwahl mit Zucker 100%
            For index As Integer = 0 To 4
                If IsNothing(vProduktwahl_Daten.Produkt_Data(index)) Then Continue For
                If CheckZutat(eZutaten.Zucker, vProduktwahl_Daten.Produkt_Data(index).ProdNb) And
                   vProduktwahl_Daten.Produkt_Data(index).Zucker = 100 Then
                    enabled = True
                    vZuckerSliderNb = vSlidCount
                End If
            Next

            If enabled Then

                ' Sugar, milk and coffee sliders start at 100; the portions slider starts at 1,
                ' matching the Portionen reset in LoadVorwahlen.
                vSliders(vSlidCount) = New Vorwahl_Slider(Vorwahl_Slider.eVorwahl_Slider.Zucker, 100, AddressOf SliderChanged)
                vSliders(vSlidCount).Grid_Slider.Background = vBackground
                vSlidCount += 1

            End If

        End If

        If vProduktwahl_Daten.Vorwahl_Data.Milch_Enabled = True Then

            enabled = False

            'v0.78; start
            For index As Integer = 0 To 4
                If IsNothing(vProduktwahl_Daten.Produkt_Data(index)) Then Continue For
                ' Uses And, not AndAlso, so empty slots are skipped before it.
                If CheckZutat(eZutaten.Milch, vProduktwahl_Daten.Produkt_Data(index).ProdNb) And
                   vProduktwahl_Daten.Produkt_Data(index).Milch = 100 Then
                    enabled = True
                End If
            Next
            'v0.78; end

            If enabled Then

                vSliders(vSlidCount) = New Vorwahl_Slider(Vorwahl_Slider.eVorwahl_Slider.Milch, 100, AddressOf SliderChanged)
                vSliders(vSlidCount).Grid_Slider.Background = vBackground
                vSlidCount += 1

            End If

        End If

        If vProduktwahl_Daten.Vorwahl_Data.Kaffee_Enabled = True Then

            vSliders(vSlidCount) = New Vorwahl_Slider(Vorwahl_Slider.eVorwahl_Slider.Kaffee, 100, AddressOf SliderChanged)
            vSliders(vSlidCount).Grid_Slider.Background = vBackground
            vSlidCount += 1

        End If

        If vProduktwahl_Daten.Vorwahl_Data.Portionen_Enabled = True Then

            vSliders(vSlidCount) = New Vorwahl_Slider(Vorwahl_Slider.eVorwahl_Slider.Portionen, 1, AddressOf SliderChanged)
            vSliders(vSlidCount).Grid_Slider.Background = vBackground
            vSlidCount += 1

        End If

        ' The panel is rebuilt from scratch, so opening the view again does not stack sliders.
        Panel_Sliders.Children.Clear()

        For index As Integer = 0 To vSlidCount - 1

            Panel_Sliders.Children.Add(vSliders(index))

        Next

        '****************************************
        ' Start-Button

        Grid_Start.Background = vBackground

        ' Start tile text and image; like the fine-tuning image, it falls back to the placeholder
        ' picture.
        TextBlock_Start.Text = fGetText(217)

        If File.Exists(gDataPath + "Bilder\Layout\" + "Start.png") Then
            Dim imSource = New Imaging.BitmapImage(New Uri(gDataPath + "Bilder\Layout\" + "Start.png"))
            Image_Start.Source = imSource
        ElseIf File.Exists(gDataPath + "Bilder\Layout\" + "Bild nicht gefunden.png") Then
            Image_Start.Source = New Imaging.BitmapImage(New Uri(gDataPath + "Bilder\Layout\" + "Bild nicht gefunden.png"))
        End If

        '****************************************

        Grid_Slider.Visibility = Windows.Visibility.Visible

        ta.Dispose()

    End Sub

    ''' <summary>
    ''' Only a portions change is stored at once; other slider values reach Vorwahl_Data through
    ''' Actualize_Sliders. Portioniert is set once the count differs and then stays set: going from
    ''' 1 to 2 sets it, and going back to 1 leaves it True.
    ''' </summary>
    Private Sub SliderChanged(Typ As Vorwahl_Slider.eVorwahl_Slider, Value As Integer)

        If Typ = Vorwahl_Slider.eVorwahl_Slider.Portionen Then

            If vProduktwahl_Daten.Vorwahl_Data.Portionen <> Value Then
                vProduktwahl_Daten.Vorwahl_Data.Portioniert = True
            End If

            vProduktwahl_Daten.Vorwahl_Data.Portionen = Value

        Else

        End If

        ' Notify, then reprice, as in the tile handlers; the label price depends on the sugar
        ' slider's position.
        vAnyProductChangeCallback.Invoke()

        ReloadPrice()

    End Sub

    ''' <summary>
    ''' Copies each live slider's Wert into the matching Vorwahl_Data field; call it before those
    ''' values are used, since only portions are stored while a slider moves. Portioniert follows
    ''' the same sticky rule as in SliderChanged.
    ''' </summary>
    Public Sub Actualize_Sliders()

        For index As Integer = 0 To vSlidCount - 1

            If vSliders(index).Typ = Vorwahl_Slider.eVorwahl_Slider.Zucker Then

                vProduktwahl_Daten.Vorwahl_Data.Zucker = vSliders(index).Wert

            ElseIf vSliders(index).Typ = Vorwahl_Slider.eVorwahl_Slider.Milch Then

                vProduktwahl_Daten.Vorwahl_Data.Milch = vSliders(index).Wert

            ElseIf vSliders(index).Typ = Vorwahl_Slider.eVorwahl_Slider.Kaffee Then

                vProduktwahl_Daten.Vorwahl_Data.Kaffee = vSliders(index).Wert

            ElseIf vSliders(index).Typ = Vorwahl_Slider.eVorwahl_Slider.Portionen Then

                If vProduktwahl_Daten.Vorwahl_Data.Portionen <> vSliders(index).Wert Then
                    vProduktwahl_Daten.Vorwahl_Data.Portioniert = True
                End If

                vProduktwahl_Daten.Vorwahl_Data.Portionen = vSliders(index).Wert

            End If

        Next

    End Sub

    ''' <summary>
    ''' Picks which direct selection to start. With a sugar slider above its minimum, it takes the
    ''' first slot whose product contains sugar with Zucker = 100; at the minimum, it takes the
    ''' first slot whose product has no sugar. Example: slot 0 plain and slot 1 sugar at 100 give 2
    ''' with the slider raised and 1 at the minimum. Without a sugar slider the result is 1.
    ''' </summary>
    Private Sub Grid_Start_PreviewTouchDown(sender As Object, e As TouchEventArgs) Handles Grid_Start.PreviewTouchDown

        '**************************************************************
        'v0.78 - start

        Dim ta As New DataSet_ProdukteTableAdapters.T_DosageTableAdapter

        If vZuckerSliderNb <> 255 Then

            'slider type Zucker present

            If vSliders(vZuckerSliderNb).Wert > vSliders(vZuckerSliderNb).Minimum Then

                'slider wert > minimum

                For index As Integer = 0 To 4
                    If IsNothing(vProduktwahl_Daten.Produkt_Data(index)) Then Continue For
                    If CheckZutat(eZutaten.Zucker, vProduktwahl_Daten.Produkt_Data(index).ProdNb) And
                      vProduktwahl_Daten.Produkt_Data(index).Zucker = 100 Then

                        vWahlNb = index + 1
                        ' The first matching direct selection wins.
                        Exit For

                    End If
                Next

            Else

                For index As Integer = 0 To 4
                    If IsNothing(vProduktwahl_Daten.Produkt_Data(index)) Then Continue For
                    If Not CheckZutat(eZutaten.Zucker, vProduktwahl_Daten.Produkt_Data(index).ProdNb) Then
                        vWahlNb = index + 1
                        Exit For
                    End If
                Next

            End If

        Else

            vWahlNb = 1

        End If

        ta.Dispose()

        'v0.78 - end
        '*************************************************************

        vStartCallback.Invoke(vProduktwahl_Daten, vWahlNb)

    End Sub

#Region "Public callable"

    ''' <summary>
    ''' Does nothing when parameter 22 is 0. Otherwise the visible view decides: the slider view
    ''' updates the price label and the button view updates each button.
    ''' </summary>
    Public Sub ReloadPrice()

        If fGetParValue(22) <> 0 Then

            If Grid_Slider.Visibility = Windows.Visibility.Visible Then

                '********************************************
                'Preisberechnung bei Vorwahl
                'v0.78 - start

                Dim sliderZuckerWert As Integer


                If vZuckerSliderNb <> 255 Then

                    'slider type Zucker present

                    sliderZuckerWert = vSliders(vZuckerSliderNb).Wert

                End If

                ' AndAlso matters here: without it, vSliders(255) would be indexed and throw,
                ' since the array has five slots.
                If vZuckerSliderNb <> 255 AndAlso sliderZuckerWert > vSliders(vZuckerSliderNb).Minimum Then

                    'slider type Zucker present; slider wert > minimum

                    Label_Preis.Content = fGetPreisString(vProduktwahl_Daten, True) + " " + fGetWaehrung()

                Else

                    Label_Preis.Content = fGetPreisString(vProduktwahl_Daten, False) + " " + fGetWaehrung()

                End If

                'v0.78 - end
                '********************************************

            Else

                '********************************************
                'Preisberechnung bei Direktwahl

                For index As Integer = 0 To 4
                    ' Empty slots have no button, so they are skipped before vDirektwahl_Button is
                    ' indexed.
                    If IsNothing(vProduktwahl_Daten.Produkt_Data(index)) Then Continue For

                    'Preis err#r
                    If CheckZutat(eZutaten.Zucker, vProduktwahl_Daten.Produkt_Data(index).ProdNb) Then
                        vDirektwahl_Button(index).UpdatePreis(fGetPreisString(vProduktwahl_Daten, True))
                    Else
                        vDirektwahl_Button(index).UpdatePreis(fGetPreisString(vProduktwahl_Daten, False))
                    End If

                Next

                '********************************************

            End If

        End If

    End Sub

#End Region

#Region "Helfer"

    ''' <summary>
    ''' Setting this replaces the shared data reference only; the tiles, buttons and sliders built
    ''' from the earlier data are not rebuilt.
    ''' </summary>
    Public Property Produktwahl_Data As Produktwahl_Daten

        Get
            Return vProduktwahl_Daten
        End Get
        Set(value As Produktwahl_Daten)
            vProduktwahl_Daten = value
        End Set

    End Property

    ''' <summary>
    ''' The background brush passed to New, which is also painted on the buttons, the sliders and
    ''' the start tile.
    ''' </summary>
    Public ReadOnly Property Hintergrund As SolidColorBrush

        Get

            Return vBackground

        End Get

    End Property

#End Region

End Class
