' Main window of a touchscreen vending UI. At startup it restores or repairs three databases from
' backup copies, points the connection settings at them, and moves images into new folders. It
' then builds the footer, vending-machine page and video views. Two DispatcherTimers drive idle
' behaviour, both using the interval in seconds from parameter 92: when parameter 91 is nonzero
' the video view replaces the machine page, otherwise the product-choice timeout sends the machine
' page back. Events from the three views all lead into these timers and the content swaps.
Imports System.Windows
Imports System.Windows.Input
Imports System.Windows.Threading
Class MainWindow

    'Timer um das Idle-Video abzuspielen
    Private VideoTimeout As New DispatcherTimer
    'Timer der eingestellten Automatenseite in die Startseite zu setzen
    Private ProduktwahlTimeout As New DispatcherTimer

    'Pointer der globalen Grafikklasse
    Private WithEvents gVideo As Grafik_Video
    Private WithEvents gAutomat As Grafik_Automat
    Private WithEvents gFooter As Grafik_Footer
    ''' <summary>
    ''' Bit mask of reasons that block the idle video. StopVideoTimeout sets a bit and
    ''' StartVideoTimeout clears the matching one; the timer restarts only while the mask is 0.
    ''' </summary>
    Private gVideo_State As Integer


    Public Sub New()

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()
        ' Die initialisierung-Funktionen hier hinzufügen.
        Mouse.OverrideCursor = Cursors.None
        Scrollbar.VerticalScrollBarVisibility = Windows.Controls.ScrollBarVisibility.Hidden

        'Funktion um die globalen Pfade zu überprüfen
        gDataPath = Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\Valrivan\Touchscreen\"
        gWorkPath = System.IO.Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly.Location)

        ' A rollback marker makes the backups overwrite the three live databases. The marker is
        ' then deleted, so each marker triggers only one restore.
        If System.IO.File.Exists(gDataPath & "FTP\Konf_Backup\Rollback.txt") Then
            System.IO.File.Copy(gDataPath & "FTP\Konf_Backup\BrauG3_Backup.db", gDataPath & "Datenbanken\BrauG3.db", True)
            System.IO.File.Copy(gDataPath & "FTP\Konf_Backup\TextG3_Backup.db", gDataPath & "Datenbanken\TextG3.db", True)
            System.IO.File.Copy(gDataPath & "FTP\Konf_Backup\ProdG3_Backup.db", gDataPath & "Datenbanken\ProdG3.db", True)
            System.IO.File.Delete(gDataPath & "FTP\Konf_Backup\Rollback.txt")
        End If

        'Funktion die die Integrität der Datenbank überprüft
        Dim bool_Brau As Boolean, bool_Prod As Boolean, bool_Text As Boolean, files_Video As String()
        bool_Brau = Database_Integrity_Check(gDataPath & "Datenbanken\", "BrauG3.db")
        bool_Prod = Database_Integrity_Check(gDataPath & "Datenbanken\", "ProdG3.db")
        bool_Text = Database_Integrity_Check(gDataPath & "Datenbanken\", "TextG3.db")
        ' If any of the three checks fails, all three files are replaced from backup, not only the
        ' failing one.
        If Not (bool_Brau) Or Not (bool_Prod) Or Not (bool_Text) Then
            System.IO.File.Copy(gDataPath & "FTP\Konf_Backup\BrauG3_Backup.db", gDataPath & "Datenbanken\BrauG3.db", True)
            System.IO.File.Copy(gDataPath & "FTP\Konf_Backup\TextG3_Backup.db", gDataPath & "Datenbanken\TextG3.db", True)
            System.IO.File.Copy(gDataPath & "FTP\Konf_Backup\ProdG3_Backup.db", gDataPath & "Datenbanken\ProdG3.db", True)
        End If
        ' Set after the restore steps, so the connections always point at whatever files those
        ' steps left in place.
        My.Settings("Connection_BrauG3") = "Data Source=" & gDataPath & "Datenbanken\BrauG3.db"
        My.Settings("Connection_Produkte_Archiv") = "Data Source=" & gDataPath & "Datenbanken\ProdG3.db"
        My.Settings("Connection_TexteArchiv") = "Data Source=" & gDataPath & "Datenbanken\TextG3.db"
        My.Settings("Connection_Konfigurator") = "Data Source=" & gDataPath & "Datenbanken\Konfigurator.db"

        'Ordnerstruktur anpassen
        If Not IO.Directory.Exists(gDataPath & "Bilder\Logo\") Then
            IO.Directory.CreateDirectory(gDataPath & "Bilder\Logo\")
            IO.File.Move(gDataPath & "Bilder\Layout\Logo.png", gDataPath & "Bilder\Logo\Logo.png")
        End If
        If Not IO.Directory.Exists(gDataPath & "Bilder\Hintergrund\") Then
            IO.Directory.CreateDirectory(gDataPath & "Bilder\Hintergrund\")
            IO.File.Move(gDataPath & "Bilder\Layout\Hintergrund.png", gDataPath & "Bilder\Hintergrund\Hintergrund.png")
        End If
        If Not IO.Directory.Exists(gDataPath & "Bilder\Diashow\") Then
            IO.Directory.CreateDirectory(gDataPath & "Bilder\Diashow\") : files_Video = getFiles(gDataPath & "Video\", "*.gif|*.png|*.bmp|*.jpe|*.jpg|*.jpeg|*.tif|*.tiff")
            For i As Integer = 0 To files_Video.Count - 1
                ' Right(...) keeps the text after the last backslash. For example,
                ' "C:\a\Video\x.png" has length 16 and its last "\" is at position 11, so 5
                ' characters, "x.png", are kept.
                IO.File.Move(files_Video(i), gDataPath & "Bilder\Diashow\" & Right(files_Video(i), files_Video(i).Length - InStrRev(files_Video(i), "\")))
            Next
        End If

        ' The footer is created first because Grafik_Automat receives it in its constructor.
        gFooter = New Grafik_Footer
        Content_Footer.Content = gFooter
        gAutomat = New Grafik_Automat(gFooter)
        gVideo = New Grafik_Video
        Main_Window.Content = gAutomat

        '+++++ Produktwahl Timeout einstellen
        ProduktwahlTimeout.Interval = New TimeSpan(0, 0, 0, fGetParValue(92))
        AddHandler ProduktwahlTimeout.Tick, AddressOf ProduktwahlTimeoutFunction
        '+++++ Video Timeout einstellen
        gVideo_State = 0
        VideoTimeout.Interval = New TimeSpan(0, 0, 0, fGetParValue(92))
        AddHandler VideoTimeout.Tick, AddressOf ShowVideo
    End Sub

    'Funktion um das Videobild zu starten oder zurückzusetzen
    Private Sub StartVideoTimeout(State As eVideo_State)
        ' A nonzero parameter 91 enables the video timer. StartProduktwahlTimeout runs only when
        ' it is zero, so only one of the two idle timers can be armed.
        If fGetParValue(91) <> 0 Then
            ' Each start reason clears only its own bit. For example, with mask 6, Start_Restart
            ' leaves 2 and the timer stays off; a later Start_Ready brings it to 0 and restarts
            ' the timer. Values matching none of these bits, such as Started, restart the timer
            ' only if the mask is already 0.
            If (gVideo_State And 4) <> 0 AndAlso State = eVideo_State.Start_Restart Then gVideo_State -= 4
            If (gVideo_State And 2) <> 0 AndAlso State = eVideo_State.Start_Ready Then gVideo_State -= 2
            If (gVideo_State And 1) <> 0 AndAlso State = eVideo_State.Start_KeinKredit Then gVideo_State -= 1
            If (gVideo_State And 8) <> 0 AndAlso State = eVideo_State.Start_DatabaseReceived Then gVideo_State -= 8

            If gVideo_State = 0 Then
                ' Stop followed by Start resets the countdown to the full interval.
                VideoTimeout.Stop()
                VideoTimeout.Start()
            End If
        Else
            VideoTimeout.Stop()
        End If
    End Sub

    'Funktion um das Videobild zu stoppen
    Private Sub StopVideoTimeout(State As eVideo_State)
        ' If the video is showing, the machine page comes back before the timer is blocked.
        If Main_Window.Content.GetType Is GetType(Grafik_Video) Then ChangeToAutomat()
        VideoTimeout.Stop()
        ' State is used as a bit here. It is added only if not already set, so repeated stops
        ' cannot push the mask past that bit.
        If (gVideo_State And State) = 0 Then gVideo_State += State
    End Sub

    'Funktion um den Produktwahl Timeout auf die StartSeite zu starten
    Private Sub StartProduktwahlTimeout()
        If fGetParValue(91) = 0 Then
            ProduktwahlTimeout.Stop()
            ProduktwahlTimeout.Start()
        End If
    End Sub

    'Funktion um den Produktwahl Timeout zu stoppen
    Private Sub StopProduktwahlTimeout()
        ProduktwahlTimeout.Stop()
    End Sub

    'Funktion um die eingestellte Automatenseite als Startseite zu benutzen
    Private Sub ProduktwahlTimeoutFunction()
        ' One-shot: the timer stops itself before the machine page resets, and it runs again only
        ' after StartProduktwahlTimeout is called.
        ProduktwahlTimeout.Stop()
        gAutomat.ProduktwahlTimeout()
    End Sub

    Private Sub ChangeToAutomat()
        gVideo.VideoPause()
        Main_Window.Content = gAutomat
    End Sub

    Private Sub ShowVideo()
        ' Stopped so the video is not shown again on every interval. Content switches only when
        ' VideoRestart returns True, but the footer icons are shown either way.
        VideoTimeout.Stop()
        If gVideo.VideoRestart Then Main_Window.Content = gVideo
        gFooter.ShowKeypadIcon()
        gFooter.ShowLanguageIcon()
    End Sub

    Private Sub Grid_Main_PreviewTouchDown(sender As Object, e As Input.TouchEventArgs) Handles Grid_Main.PreviewTouchDown
        ' Audible feedback of 1500 Hz for 50 ms. It is attached to the preview event, so it sounds
        ' for every touch, before the child controls handle it.
        Console.Beep(1500, 50)
    End Sub

    Private Sub gVideo_AnyClick() Handles gVideo.AnyClick
        ' Touching the video always returns to page 1 and rearms the video timer.
        gAutomat.LoadSeite(1)
        ChangeToAutomat()
        StartVideoTimeout(eVideo_State.Started)
    End Sub

    Private Sub gAutomat_AnyClick(ContentType As Type) Handles gAutomat.AnyClick
        StartVideoTimeout(eVideo_State.Started)
        gFooter.CloseKeypad()
        ' The keypad icon appears only for the overview and the service diagnosis. The product
        ' timeout runs on the product-choice page or on any overview page except page 1, so the
        ' start page never times out.
        If ContentType Is GetType(Uebersicht_Grafik) Or ContentType Is GetType(Service_Diagnose) Then gFooter.ShowKeypadIcon()
        If ContentType Is GetType(Produktwahl_Grafik) Or (ContentType Is GetType(Uebersicht_Grafik) And gAutomat.gAktSeite <> 1) Then StartProduktwahlTimeout()
    End Sub

    Private Sub gAutomat_DatabaseReloaded() Handles gAutomat.DataBaseReloaded
        'Funktion um das Videobild einzustellen und neu zu starten.
        VideoTimeout.Interval = New TimeSpan(0, 0, 0, fGetParValue(92))
        ProduktwahlTimeout.Interval = New TimeSpan(0, 0, 0, fGetParValue(92))
        StartVideoTimeout(eVideo_State.Started)
        StartProduktwahlTimeout()
    End Sub

    Private Sub gAutomat_ShowVideo() Handles gAutomat.ShowVideo
        ShowVideo()
    End Sub

    Private Sub gAutomat_StopVideoTimeout(State As eVideo_State) Handles gAutomat.StopVideoTimeout
        StopVideoTimeout(State)
    End Sub

    Private Sub gAutomat_StartVideoTimeout(State As eVideo_State) Handles gAutomat.StartVideoTimeout
        StartVideoTimeout(State)
    End Sub

    Private Sub gAutomat_StopProduktwahlTimeout() Handles gAutomat.StopProduktwahlTimeout
        StopProduktwahlTimeout()
    End Sub

    Private Sub gAutomat_StartProduktwahlTimeout() Handles gAutomat.StartProduktwahlTimeout
        StartProduktwahlTimeout()
    End Sub

    'Funktion um die Sprache zu wechseln
    Private Sub gFooter_LanguageChanged(Language As Grafik_Footer.eLanguage) Handles gFooter.LanguageChanged
        gFooter.CloseKeypad()
        gAutomat.ChangeLanguage(Language)
        ' If the video is showing, a language change also brings the machine page back and rearms
        ' the idle timer.
        If Main_Window.Content.GetType Is GetType(Grafik_Video) Then ChangeToAutomat()
        StartVideoTimeout(eVideo_State.Started)
    End Sub

    'Funktion die das Keypad verarbeitet
    Private Sub gFooter_KeypadProductClicked(Number As Integer, NoCup As Boolean) Handles gFooter.KeypadProductClicked
        gAutomat.KeypadProductClicked(Number, NoCup)
    End Sub

    Private Sub gFooter_KeypadIconClicked() Handles gFooter.KeypadIconClicked
        'Funktion um Video oder Seite anzuzeigen
        If Main_Window.Content.GetType Is GetType(Grafik_Video) Then ChangeToAutomat()
        StartVideoTimeout(eVideo_State.Started)
    End Sub

    Private Sub gFooter_KeypadActivity() Handles gFooter.KeypadActivity
        If Main_Window.Content.GetType Is GetType(Grafik_Video) Then ChangeToAutomat()
        StartVideoTimeout(eVideo_State.Started)
    End Sub

    ''' <summary>
    ''' Moving the window down by one and back forces WPF to lay out and redraw it, while its
    ''' position stays the same.
    ''' </summary>
    Private Sub InitializeWindow() Handles gVideo.RefreshWindow, gAutomat.RefreshWindow
        'Funktion um das Fenster zu refreshen
        myWindow.Top += 1 : myWindow.Top -= 1
    End Sub
End Class
