' Footer control that hosts a keypad area and touch icons for language selection. The keypad area
' shows either the direct-selection keypad or the service keypad, and it raises this control's own
' events for product picks, activity, OK/ESC and language changes. A shared dispatcher timer
' collapses the direct-selection keypad back to its icon after a period of inactivity. Parameter
' 90 decides whether the keypad icon may be shown at all. Parameter 93 gives the timeout in
' seconds.
Imports System.Windows.Markup
Imports System.Windows.Media.Animation

Partial Public Class Grafik_Footer : Inherits UserControl
    ''' <summary>
    ''' Only German, French and English are raised by this control's touch handlers.
    ''' </summary>
    Public Enum eLanguage
        German
        French
        English
        Hollaendisch
        Tschechisch
    End Enum

    Dim TimeoutTimer As New System.Windows.Threading.DispatcherTimer()

    Private WithEvents vDirektwahlKeypad As Keypad
    Private WithEvents vServiceKeypad As Service_Keypad

    Public Sub New()
        ' Dieser Aufruf ist erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.

        AddHandler TimeoutTimer.Tick, AddressOf Timeout
        ' The arguments are days, hours, minutes, seconds and milliseconds, so a parameter value
        ' of 30 gives a 30-second timeout.
        TimeoutTimer.Interval = New TimeSpan(0, 0, 0, fGetParValue(93), 0)

        ' Each image is replaced only when its file exists, otherwise the XAML default stays.
        If System.IO.File.Exists(gDataPath + "Bilder\Layout\Keypad.png") Then Bild_Keypad.Source = New System.Windows.Media.Imaging.BitmapImage(New Uri(gDataPath + "Bilder\Layout\Keypad.png"))
        If System.IO.File.Exists(gDataPath + "Bilder\Layout\Deutsch.png") Then Bild_German.Source = New System.Windows.Media.Imaging.BitmapImage(New Uri(gDataPath + "Bilder\Layout\Deutsch.png"))
        If System.IO.File.Exists(gDataPath + "Bilder\Layout\Franzoesisch.png") Then Bild_French.Source = New System.Windows.Media.Imaging.BitmapImage(New Uri(gDataPath + "Bilder\Layout\Franzoesisch.png"))
        If System.IO.File.Exists(gDataPath + "Bilder\Layout\Englisch.png") Then Bild_English.Source = New System.Windows.Media.Imaging.BitmapImage(New Uri(gDataPath + "Bilder\Layout\Englisch.png"))

        vDirektwahlKeypad = New Keypad
        vServiceKeypad = New Service_Keypad

        Keypad_Content.Content = vDirektwahlKeypad

        ' The control starts with the keypad, its icon and the language icons all out of view, and
        ' with the timer stopped.
        HideKeypadStuff()
        HideLanguageIcon()

    End Sub

    Private Sub vDirektwahlKeypad_ProductClicked(Number As Integer, bNoCup As Boolean) Handles vDirektwahlKeypad.ProductClicked
        RaiseEvent KeypadProductClicked(Number, bNoCup)
    End Sub

    Private Sub vDirektwahlKeypad_Activity() Handles vDirektwahlKeypad.Activity
        ' Stopping before starting resets the countdown, so the timeout is measured from the last
        ' keypad activity.
        If TimeoutTimer.IsEnabled Then TimeoutTimer.Stop()
        TimeoutTimer.Start()
        RaiseEvent KeypadActivity()
    End Sub

    Private Sub Label_Keypad_Icon_PreviewTouchDown(sender As Object, e As TouchEventArgs) Handles Label_Keypad_Icon.PreviewTouchDown
        ShowDirektwahlKeypad()
        RaiseEvent KeypadIconClicked()
    End Sub

    Public Sub ShowKeypadIcon()
        If fGetParValue(90) = 1 Then
            ' The icon is shown only when the keypad isn't already open, so an open keypad stays
            ' as it is. Any parameter value other than 1 hides everything and stops the timer.
            If Keypad_Content.Visibility <> Visibility.Visible Then Label_Keypad_Icon.Visibility = Visibility.Visible : Keypad_Content.Visibility = Visibility.Collapsed
        Else
            HideKeypadStuff()
        End If
    End Sub

    Public Sub ShowDirektwahlKeypad()
        ' This swaps the content back in case the service keypad was shown last.
        Keypad_Content.Content = vDirektwahlKeypad
        vDirektwahlKeypad.Reshow()
        Label_Keypad_Icon.Visibility = Visibility.Collapsed
        Keypad_Content.Visibility = Visibility.Visible

        ' The interval is read again on each show, so a changed parameter takes effect the next
        ' time the keypad opens.
        TimeoutTimer.Interval = New TimeSpan(0, 0, 0, fGetParValue(93), 0)
        TimeoutTimer.Start()
    End Sub

    ''' <summary>
    ''' The idle timer is stopped and not started, so the service keypad stays open until OK or ESC.
    ''' </summary>
    Public Sub ShowServiceKeypad()
        Keypad_Content.Content = vServiceKeypad
        Keypad_Content.Visibility = Visibility.Visible
        If TimeoutTimer.IsEnabled Then TimeoutTimer.Stop()
    End Sub

    Public Event ServiceKeypadOkPushed(Result As String, sender As Object)
    Sub ServiceKeypad_OKPushed(Result As String, sender As Object) Handles vServiceKeypad.OKPushed
        ' Handlers run before the keypad closes, so the keypad is still visible while they run.
        RaiseEvent ServiceKeypadOkPushed(Result, sender)
        CloseKeypad()
    End Sub

    Public Event ServiceKeypadESCPushed()
    Sub ServiceKeypad_ESCPushed() Handles vServiceKeypad.ESCPushed
        RaiseEvent ServiceKeypadESCPushed()
        CloseKeypad()
    End Sub

    Public Sub HideKeypadStuff()
        Label_Keypad_Icon.Visibility = Visibility.Collapsed
        Keypad_Content.Visibility = Visibility.Collapsed
        If TimeoutTimer.IsEnabled Then TimeoutTimer.Stop()
    End Sub

    Public Sub CloseKeypad()
        Keypad_Content.Visibility = Visibility.Collapsed
        ' Focus is cleared only when the exact service keypad type is hosted. CloseKeypad neither
        ' shows the icon nor stops the timer.
        If Keypad_Content.Content.GetType() = GetType(Service_Keypad) Then
            DirectCast(Keypad_Content.Content, Service_Keypad).ClearFocus()
        End If
    End Sub

    Private Sub Timeout()
        ' The icon comes back even when parameter 90 is not 1. Stopping the timer makes each
        ' timeout fire once per start.
        Label_Keypad_Icon.Visibility = Visibility.Visible
        Keypad_Content.Visibility = Visibility.Collapsed
        TimeoutTimer.Stop()
    End Sub

    Public Sub ShowLanguageIcon()
        Label_German.Visibility = Visibility.Visible
        Label_French.Visibility = Visibility.Visible
        Label_English.Visibility = Visibility.Visible
    End Sub

    Public Sub HideLanguageIcon()
        ' Hidden keeps the labels' layout space, unlike Collapsed.
        Label_German.Visibility = Visibility.Hidden
        Label_French.Visibility = Visibility.Hidden
        Label_English.Visibility = Visibility.Hidden
    End Sub

    Public Event LanguageChanged(Language As eLanguage)
    Private Sub Label_German_PreviewTouchDown(sender As Object, e As TouchEventArgs) Handles Label_German.PreviewTouchDown
        RaiseEvent LanguageChanged(eLanguage.German)
    End Sub

    Private Sub Label_French_PreviewTouchDown(sender As Object, e As TouchEventArgs) Handles Label_French.PreviewTouchDown
        RaiseEvent LanguageChanged(eLanguage.French)
    End Sub

    Private Sub Label_English_PreviewTouchDown(sender As Object, e As TouchEventArgs) Handles Label_English.PreviewTouchDown
        RaiseEvent LanguageChanged(eLanguage.English)
    End Sub

    Public Event KeypadProductClicked(Number As Integer, NoCup As Boolean)
    Public Event KeypadIconClicked()
    Public Event KeypadActivity()

End Class
