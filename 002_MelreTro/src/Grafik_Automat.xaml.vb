Imports MelreTro.Defines

''' <summary>
''' Main screen of the vending touch panel. It chooses what to show from the state that the Telnet
''' link reports: message boxes, product overview pages, the product choice screen, the preparation
''' view and the service menus. It turns touches and keypad input into Telnet transmit values. It
''' runs database and sales transfers over Ftp, pausing Telnet while they run. It also drives the
''' optional video stream area and the version label.
''' </summary>
Public Class Grafik_Automat

    ''' <summary>
    ''' Telnet link whose received state properties (RX...) drive UpdateInhalt and whose TX...
    ''' properties carry every product selection and touch event back to the machine.
    ''' </summary>
    Public WithEvents telnetCom As Telnet
    ''' <summary>
    ''' FTP transfers for the database and sales data; its SynchState, Busy, Corrupt and
    ''' Compatibility values feed the screen choice in UpdateInhalt and the resync logic in
    ''' telnetCom_ConnectionStateChanged.
    ''' </summary>
    Private WithEvents ftpCom As Ftp

    Private WithEvents msgBox As MessageBox_Grafik
    Private WithEvents gFooter As Grafik_Footer
    ''' <summary>
    ''' Video stream view, shown in Video_Stream_Content only while DataStreamPlaying is True; its
    ''' playing, paused and disconnected events are handled at the end of the class.
    ''' </summary>
    Private WithEvents gDataStream As GrafikDataStream
    ''' <summary>
    ''' Placeholder shown in the stream area whenever the stream is not playing; its source state is
    ''' set by the stream event handlers.
    ''' </summary>
    Private gNoDataStream As GrafikNoDataStream
    ''' <summary>
    ''' True between a playing event and the next paused or disconnected event; SetGrafik_Automat
    ''' uses it to pick gDataStream or gNoDataStream.
    ''' </summary>
    Private DataStreamPlaying As Boolean = False
    ''' <summary>
    ''' Fires every 15 seconds after the stream starts playing, to raise RefreshWindow a limited
    ''' number of times.
    ''' </summary>
    Private DataStreamRefreshWindowTimer As New System.Windows.Threading.DispatcherTimer
    ''' <summary>
    ''' Remaining RefreshWindow raises for the refresh timer; reset to 5 each time the stream starts
    ''' playing.
    ''' </summary>
    Private DataStreamRefreshWindowCounter As UInteger = 0
    ''' <summary>
    ''' USB stick watcher; its timer is stopped during the database transfer and started again once
    ''' the transfer ends.
    ''' </summary>
    Private WithEvents USBUpdate As USB_Update

    ''' <summary>
    ''' Hides the version label 60 seconds after ShowVersion shows it.
    ''' </summary>
    Private VersionTimer As New System.Windows.Threading.DispatcherTimer

    Private statusGrafik As Status_Grafik

    ''' <summary>
    ''' One overview view per page, indices 0 to 4, filled by LoadDatabase in the same order as
    ''' gSeiten.
    ''' </summary>
    Private Uebersichts_Seiten(4) As Uebersicht_Grafik
    Private vZubereitung_Grafik As Zubereitung_Grafik
    'Services:
    Private vService_Hauptmenu As Service_Hauptmenu
    Private vService_Zahlsysteme As Service_Zahlsysteme
    Private vService_Preise As Service_Preise
    Private WithEvents vService_Kalibrierung As Service_Kalibrierung
    Private vService_Einstellungen As Service_Einstellungen
    Private vService_Rezepturen As Service_Rezepturen
    Private vService_Optionen As Service_Optionen
    Private vService_Zeitsteuerung As Service_Zeitsteuerung
    Private vService_Dosierung As Service_Dosierung
    Private vService_Zubereitung As Service_Zubereitung
    Private vService_Diagnose As Service_Diagnose
    Private vService_Umsatz As Service_Umsatz

    ''' <summary>
    ''' Service screen currently chosen; UpdateInhalt reads it in the Telnet menu state Aktiv to
    ''' decide which service view to show, and the left arrow handler moves it back up the menu
    ''' tree.
    ''' </summary>
    Private vServiceMenuNb As Service_Hauptmenu.eMenuNb
    ''' <summary>
    ''' Data for the preparation view, written when a vend is sent (direct choice, start button or
    ''' keypad) and read by UpdateInhalt when the machine enters preparation.
    ''' </summary>
    Private vZubereitung_Data As Zubereitung_Daten = New Zubereitung_Daten

    ''' <summary>
    ''' Page buttons in the top menu; only created when there is more than one page, so code that
    ''' touches them first checks gAnzSeiten &gt; 1.
    ''' </summary>
    Private gMenu(4) As Menu_Element
    ''' <summary>
    ''' Page data for up to five pages (indices 0 to 4), built from the layout table rows of each
    ''' page.
    ''' </summary>
    Private gSeiten(4) As Uebersicht_Daten

    ''' <summary>
    ''' gProdNb, gTastIndex, gBecherTyp and gMuehle hold the recipe picked in the recipe service
    ''' view, stored by ServiceMenuRezepturen and passed to the dosing view's Init by UpdateInhalt.
    ''' </summary>
    Private gProdNb As Integer
    Private gTastIndex As Integer
    Private gBecherTyp As Produktwahl_Daten.eBecherTyp
    Private gMuehle As Telnet.eMuehle
    ''' <summary>
    ''' Current overview page, 1-based, so array access always uses gAktSeite - 1.
    ''' </summary>
    Public gAktSeite As Integer = 1
    ''' <summary>
    ''' Number of pages loaded by LoadDatabase, from 0 up to the number of rows in the pages table.
    ''' </summary>
    Private gAnzSeiten As Integer = 0

    ''' <summary>
    ''' Set after a database transfer when parameter 65 is not 4; while set, UpdateInhalt shows only
    ''' the keypad error box, and pressing OK clears it and restarts synchronisation.
    ''' </summary>
    Private bTastaturError As Boolean = False
    ''' <summary>
    ''' Text of the recipe being prepared from the service menus, shown by the diagnosis and service
    ''' preparation views; the keypad path and ServiceMenuZubereiten build it.
    ''' </summary>
    Private gRezepturText As String

    ''' <summary>
    ''' Cup and grinder suffix for gRezepturText, built when a recipe is started from the service
    ''' menus.
    ''' </summary>
    Private gBecherText As String
    ''' <summary>
    ''' Language from parameter 55 at load time; the screen returns to it after a preparation or a
    ''' product choice timeout, and a change in the options menu is detected by comparing against
    ''' it.
    ''' </summary>
    Private gStandardLanguage As Defines.eLanguage
    ''' <summary>
    ''' Value of parameter 3 at the last database load; leaving the options menu with a different
    ''' value triggers a full LoadDatabase.
    ''' </summary>
    Private gStandardBecherInvers As Defines.eEinAus
    Public Event DataBaseReloaded()
    Public Event AnyClick(ByVal ContentType As Type)

    ''' <summary>
    ''' StartVideoTimeout and StopVideoTimeout carry an eVWTouchState code telling the listener why
    ''' the video timeout is being started or stopped.
    ''' </summary>
    Public Event StartVideoTimeout(ByVal State As Int32)
    Public Event StopVideoTimeout(ByVal State As Int32)
    Public Event ShowVideo()

    ''' <summary>
    ''' Raised by SetGrafik_Automat on every content change: start while a product choice or a
    ''' non-first overview page is shown, stop otherwise.
    ''' </summary>
    Public Event StartProduktwahlTimeout()
    Public Event StopProduktwahlTimeout()

    ''' <summary>
    ''' Raised on stream state changes and by the refresh timer; the handling is left to the
    ''' listener.
    ''' </summary>
    Public Event RefreshWindow()

    ''' <summary>
    ''' Footer is kept and handed to most service views, so the footer passed in must already exist.
    ''' The service views are built before LoadDatabase because LoadDatabase calls their Init.
    ''' telnetCom and ftpCom must exist before the final UpdateInhalt, which reads their state.
    ''' </summary>
    Sub New(ByRef Footer As Grafik_Footer)

        Dim Hintergrund As String
        Dim Logo As String

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
        gFooter = Footer

        'Hintergrund Bild aufrufen
        Hintergrund = Dir(gDataPath & "Bilder\Hintergrund\")
        ' Dir on a folder path returns the first file name in that folder, or an empty string when
        ' there is none; so whichever file comes first becomes the background, and an empty folder
        ' keeps the designer image.
        If Hintergrund <> "" Then
            Bild_Hintergrund.ImageSource = New Imaging.BitmapImage(New Uri(gDataPath & "Bilder\Hintergrund\" & Hintergrund))
        End If

        'Logo Bild oben aufrufen
        Logo = Dir(gDataPath & "Bilder\Logo\")
        If Logo <> "" Then
            Bild_Logo_Oben.Source = New Imaging.BitmapImage(New Uri(gDataPath & "Bilder\Logo\" & Logo))
        End If

        'Pfeile Aufrufen
        If System.IO.File.Exists(gDataPath & "Bilder\Layout\Pfeil Rechts.png") Then
            Bild_Pfeil_Rechts.Source = New Imaging.BitmapImage(New Uri(gDataPath & "Bilder\Layout\Pfeil Rechts.png"))
        End If
        If System.IO.File.Exists(gDataPath & "Bilder\Layout\Pfeil Links.png") Then
            Bild_Pfeil_Links.Source = New Imaging.BitmapImage(New Uri(gDataPath & "Bilder\Layout\Pfeil Links.png"))
        End If

        ' 60000 milliseconds, so the version label stays visible for one minute.
        VersionTimer.Interval = New TimeSpan(0, 0, 0, 0, 60000)
        AddHandler VersionTimer.Tick, AddressOf HideVersion

        'Menü Version
        Me.Label_Version.Visibility = System.Windows.Visibility.Hidden

        'Die MenuTypen vor den Form-Objekten erstellen !
        Me.vServiceMenuNb = Service_Hauptmenu.eMenuNb.Hauptmenu
        ' Each service view receives callbacks into this class. ServiceMenuNbChanged switches
        ' screens, ServiceMenuDataCmd sends a data command over Telnet, and the others start
        ' recipes, touch calibration or the sales download.
        Me.vService_Hauptmenu = New Service_Hauptmenu(AddressOf ServiceMenuNbChanged)
        Me.vService_Zahlsysteme = New Service_Zahlsysteme(AddressOf ServiceMenuDataCmd, Me.gFooter)
        Me.vService_Preise = New Service_Preise(AddressOf ServiceMenuDataCmd, Me.gFooter)
        Me.vService_Kalibrierung = New Service_Kalibrierung(AddressOf ServiceMenuDataCmd, Me.gFooter, AddressOf ServiceMenuZubereiten)
        Me.vService_Einstellungen = New Service_Einstellungen(AddressOf ServiceMenuDataCmd, Me.gFooter, AddressOf ServiceTouchCal)
        Me.vService_Zeitsteuerung = New Service_Zeitsteuerung(AddressOf ServiceMenuDataCmd, Me.gFooter)
        Me.vService_Rezepturen = New Service_Rezepturen(Me.gFooter, AddressOf ServiceMenuRezepturen)
        Me.vService_Optionen = New Service_Optionen(AddressOf ServiceMenuDataCmd, Me.gFooter)
        Me.vService_Dosierung = New Service_Dosierung(AddressOf ServiceMenuZubereiten, AddressOf ServiceMenuDataCmd, Me.gFooter)
        Me.vService_Diagnose = New Service_Diagnose(Me.gFooter)
        Me.vService_Umsatz = New Service_Umsatz(AddressOf GetUmsatzFile, AddressOf ServiceMenuDataCmd, Me.gFooter)
        Me.vService_Zubereitung = New Service_Zubereitung

        ' Both stream views must exist before LoadDatabase, which calls gNoDataStream.Init and
        ' sets gDataStream.VideoStreamEnabled.
        gDataStream = New GrafikDataStream
        gNoDataStream = New GrafikNoDataStream
        Me.Video_Stream_Content.Content = gNoDataStream

        ' With a 15-second interval and a counter of 5, RefreshWindow is raised at 15, 30, 45, 60
        ' and 75 seconds after playback starts, and the timer stops itself on the tick at 90
        ' seconds.
        DataStreamRefreshWindowTimer.Interval = New TimeSpan(0, 0, 15)
        AddHandler DataStreamRefreshWindowTimer.Tick, AddressOf GrafikDataStream_RefreshWindow
        DataStreamRefreshWindowCounter = 5
        gDataStream.VideoStreamEnabled = False

        ' Loads texts, pages and menu buttons before the Telnet link is started, so the first
        ' state events find the overview pages ready.
        LoadDatabase()

        ' fStartCommunication runs before the diagnosis view is linked, so the diagnosis view gets
        ' a link that has already started.
        ftpCom = New Ftp
        telnetCom = New Telnet
        telnetCom.fStartCommunication()
        vService_Diagnose.LinkTelnet(telnetCom)

        statusGrafik = New Status_Grafik
        Status.Content = statusGrafik

        vZubereitung_Grafik = New Zubereitung_Grafik
        msgBox = New MessageBox_Grafik

        ' gNoUSBUpdate is inverted here; USBUpdate_USBStickFound checks the same flag again before
        ' copying anything.
        USBUpdate = New USB_Update(Not gNoUSBUpdate)

        ' First screen choice; with no connection yet this normally shows the connection message
        ' from UpdateInhalt.
        UpdateInhalt()
    End Sub

    ''' <summary>
    ''' Rebuilds everything that depends on the database: language column, text tables, page data,
    ''' overview views, page buttons, and the Init of the service views. It ends by raising
    ''' DataBaseReloaded. Called from the constructor, after a successful database transfer, and
    ''' when parameter 3 changed in the options menu. A failed table read is reported through
    ''' ErrorHandler and the method goes on with whatever the table holds.
    ''' </summary>
    Private Sub LoadDatabase()
        Dim TAT_Touch_Layout As New DataSet_BrauG3TableAdapters.T_Touch_LayoutTableAdapter
        Dim TAT_Touch_Seiten As New DataSet_BrauG3TableAdapters.T_Touch_SeitenTableAdapter
        Dim TAT_KonfTexte As New DataSet_KonfiguratorTableAdapters.T_KonfTexteTableAdapter
        Dim TAT_Texte As New DataSet_TexteTableAdapters.T_TextTableAdapter
        Dim DT_Touch_Layout As New DataSet_BrauG3.T_Touch_LayoutDataTable
        Dim DT_Touch_Seiten As New DataSet_BrauG3.T_Touch_SeitenDataTable
        Dim MenuWidth As Integer
        Dim Farbe As New SolidColorBrush

        ' Stored so the options menu exit can later detect a change of parameter 3 and reload.
        Me.gStandardBecherInvers = fGetParValue(3)
        Me.gStandardLanguage = fGetParValue(55)
        ' Maps the language to a text column: German to Text_1, French to Text_2, English, Dutch
        ' and Czech to Text_3, Swedish to Text_6. Any other value leaves gLangString as it was.
        If Me.gStandardLanguage = eLanguage.German Then
            Globals.gLangString = "Text_1"
        ElseIf Me.gStandardLanguage = eLanguage.French Then
            Globals.gLangString = "Text_2"
        ElseIf Me.gStandardLanguage = eLanguage.English Or Me.gStandardLanguage = eLanguage.Hollaendisch Or Me.gStandardLanguage = eLanguage.Tschechisch Then
            Globals.gLangString = "Text_3"
        ElseIf Me.gStandardLanguage = eLanguage.Schwedisch Then
            Globals.gLangString = "Text_6"
        End If
        ' The text tables are loaded after gLangString is set, so fGetText has both the table and
        ' the column before the views below load their texts.
        Try
            gTexteTable = TAT_Texte.GetData
        Catch ex As Exception
            ErrorHandler("TextG3.db", "T_Text", "LoadDatabase")
        End Try
        Try
            gKonfTexteTable = TAT_KonfTexte.GetData
        Catch ex As Exception
            ErrorHandler("Konfigurator.db", "T_KonfTexte", "LoadDatabase")
        End Try

        ' Every reload starts with the cash price list.
        Globals.gPreisliste = ePriceListe.Bar

        ' Page count and menu buttons are cleared first so a reload does not keep buttons or pages
        ' from the previous load.
        Me.gAnzSeiten = 0

        Me.Menu_Buttons.Children.Clear()
        Me.Menu_Buttons.ColumnDefinitions.Clear()

        Try
            DT_Touch_Seiten = TAT_Touch_Seiten.GetData()
        Catch ex As Exception
            ErrorHandler("BrauG3.db", "T_Touch_Seiten", "LoadDatabase")
        End Try

        ' Button width by page count, for example 3 pages give 207 each. Any other count leaves
        ' MenuWidth at 0, and with a single page no buttons are built anyway.
        If DT_Touch_Seiten.Rows.Count = 2 Then
            MenuWidth = 313
        ElseIf DT_Touch_Seiten.Rows.Count = 3 Then
            MenuWidth = 207
        ElseIf DT_Touch_Seiten.Rows.Count = 4 Then
            MenuWidth = 154
        End If

        ' Row i of the pages table becomes page i + 1; its layout rows are fetched by that 1-based
        ' site number.
        For i = 0 To DT_Touch_Seiten.Rows.Count - 1

            ' The page colour string from the table is converted to a brush and cloned, so setting
            ' Opacity below changes this page's own brush.
            Farbe = CType(New BrushConverter().ConvertFrom(DT_Touch_Seiten.Rows(i).Item("Farbe")), SolidColorBrush).Clone
            Farbe.Opacity = 0.96

            Try
                DT_Touch_Layout = TAT_Touch_Layout.GetRowsBySiteNb(i + 1)
            Catch ex As Exception
                ErrorHandler("BrauG3.db", "T_Touch_Layout", "LoadDatabase")
            End Try

            ' Page data and its overview view share the same colour brush; the view reports
            ' product touches to Produkt_Clicked.
            gSeiten(i) = New Uebersicht_Daten(DT_Touch_Layout, Farbe)

            Uebersichts_Seiten(i) = New Uebersicht_Grafik(gSeiten(i), AddressOf Produkt_Clicked)

            ' The page buttons only appear when there are at least two pages; gMenu stays empty
            ' otherwise, which is why the other code checks gAnzSeiten > 1 before using it.
            If DT_Touch_Seiten.Rows.Count > 1 Then

                gMenu(i) = New Menu_Element(DT_Touch_Seiten.Rows(i), AddressOf MenuClicked, Farbe, MenuWidth)

                Me.Menu_Buttons.ColumnDefinitions.Add(New ColumnDefinition())
                ' All columns get the same star weight, so the buttons share the grid width
                ' equally.
                Me.Menu_Buttons.ColumnDefinitions(i).Width = New GridLength(1000, GridUnitType.Star)
                Grid.SetColumn(gMenu(i), i)
                Me.Menu_Buttons.Children.Add(gMenu(i))
            End If

            Me.gAnzSeiten = Me.gAnzSeiten + 1
        Next

        ' Each service view reloads its data from the just-loaded tables; the dosing and service
        ' preparation views are set up later with recipe data instead.
        gNoDataStream.Init()
        vService_Hauptmenu.Init()
        vService_Zahlsysteme.Init()
        vService_Preise.Init()
        vService_Kalibrierung.Init()
        vService_Einstellungen.Init()
        vService_Zeitsteuerung.Init()
        vService_Rezepturen.Init()
        vService_Optionen.Init()
        vService_Diagnose.Init()
        vService_Umsatz.Init()

        ' Parameter 120 equal to 1 hides both the top logo and the footer logo; any other value
        ' shows both.
        If fGetParValue(120) = 1 Then
            Bild_Logo_Oben.Visibility = Windows.Visibility.Collapsed
            gFooter.Logo_Footer.Visibility = Windows.Visibility.Collapsed
        Else
            Bild_Logo_Oben.Visibility = Windows.Visibility.Visible
            gFooter.Logo_Footer.Visibility = Windows.Visibility.Visible
        End If

        ' Parameter 151 equal to 1 is also required in SetGrafik_Automat before the stream area is
        ' shown.
        If fGetParValue(151) = 1 Then
            gDataStream.VideoStreamEnabled = True
        Else
            gDataStream.VideoStreamEnabled = False
        End If

        ' Adapters and tables are only needed while loading; the page data objects were built from
        ' the tables above.
        TAT_Touch_Layout.Dispose()
        TAT_Touch_Seiten.Dispose()
        TAT_KonfTexte.Dispose()
        TAT_Texte.Dispose()
        DT_Touch_Layout.Dispose()
        DT_Touch_Seiten.Dispose()

        ' Raised only after pages, services and texts are all reloaded.
        RaiseEvent DataBaseReloaded()

    End Sub

    ''' <summary>
    ''' Forces pending Telnet data out, then sets the text column for Language with the same mapping
    ''' as LoadDatabase. It then makes every page, page button, stream placeholder and service view
    ''' reload its texts. It does not change the displayed content; ChangeLanguage calls
    ''' UpdateInhalt afterwards.
    ''' </summary>
    Public Sub ReloadTexte(ByVal Language As eLanguage)
        telnetCom.ForceSending()

        If Language = eLanguage.German Then
            Globals.gLangString = "Text_1"
        ElseIf Language = eLanguage.French Then
            Globals.gLangString = "Text_2"
        ElseIf Language = eLanguage.English Or Language = eLanguage.Hollaendisch Or Language = eLanguage.Tschechisch Then
            Globals.gLangString = "Text_3"
        ElseIf Language = eLanguage.Schwedisch Then
            Globals.gLangString = "Text_6"
        End If

        ' Pages and their overview views are reloaded together so the cached page texts and the
        ' displayed ones match.
        For i = 0 To Me.gAnzSeiten - 1
            Me.gSeiten(i).ReloadTexte()
            Me.Uebersichts_Seiten(i).ReloadTexte()

            ' Page buttons exist only when there are two or more pages.
            If Me.gAnzSeiten > 1 Then
                Me.gMenu(i).ReloadTexte()
            End If

        Next
        gNoDataStream.ReloadTexte()

        'Services
        vService_Hauptmenu.ReloadTexte()
        vService_Zahlsysteme.ReloadTexte()
        vService_Preise.ReloadTexte()
        vService_Kalibrierung.ReloadTexte()
        vService_Einstellungen.ReloadTexte()
        vService_Zeitsteuerung.ReloadTexte()
        vService_Rezepturen.ReloadTexte()
        vService_Optionen.ReloadTexte()
        vService_Diagnose.ReloadTexte()
        vService_Umsatz.ReloadTexte()
    End Sub

    ''' <summary>
    ''' Sets the 1-based page and lets UpdateInhalt decide whether the page can be shown; in a state
    ''' other than Ready the page is stored but another screen stays.
    ''' </summary>
    Public Sub LoadSeite(ByVal SiteNb As Int32)
        Me.gAktSeite = SiteNb
        UpdateInhalt()
    End Sub

    ''' <summary>
    ''' Single place where the main content changes. It puts InhaltObjekt in the content area and
    ''' sets the menu type. It shows or hides the status bar and the video area. It sets the footer
    ''' icons and raises the product choice timeout event. The footer and timeout checks read
    ''' Inhalt.Content, so they must run after the assignment.
    ''' </summary>
    Private Sub SetGrafik_Automat(ByVal InhaltObjekt As Object, ByVal MenuTyp As eMenuTyp, ByVal bStatusEnable As Boolean, ByVal DataStreamEnable As Boolean)

        ' Going back to an overview while the machine reports low credit sends an Abort touch
        ' event, which is added to the pending event value.
        If (InhaltObjekt.GetType Is GetType(Uebersicht_Grafik)) AndAlso (telnetCom.RXReadyState = Telnet.eReadyState.LowCredit) Then
            telnetCom.TXTouchEvent += Telnet.eTouchEvent.Abort
        End If

        Me.Inhalt.Content = InhaltObjekt
        'MenuTyp
        ShowMenu(MenuTyp)

        'Status?
        If bStatusEnable Then
            statusGrafik.Visible = True
            statusGrafik.Update(telnetCom, vServiceMenuNb)
        Else
            statusGrafik.Visible = False
        End If

        ' The stream area needs both the caller's request and parameter 151 equal to 1. The
        ' placeholder reloads its texts each time it is shown so it follows language changes.
        If DataStreamEnable And fGetParValue(151) = 1 Then
            Video_Stream_Grid.Visibility = Windows.Visibility.Visible
            gDataStream.VideoStreamEnabled = True
            If DataStreamPlaying Then
                Video_Stream_Content.Content = gDataStream
            Else
                gNoDataStream.ReloadTexte()
                Video_Stream_Content.Content = gNoDataStream
            End If

        Else
            Video_Stream_Grid.Visibility = Windows.Visibility.Hidden
            gDataStream.VideoStreamEnabled = False
        End If

        ' Overview pages and the diagnosis view show the keypad and language icons. The other
        ' service screens hide the keypad, and the dosing screen also hides the language icon.
        ' Non-service screens such as message boxes hide both.
        If Me.Inhalt.Content.GetType Is GetType(Uebersicht_Grafik) Or Me.Inhalt.Content.GetType Is GetType(Service_Diagnose) Then
            gFooter.ShowKeypadIcon()
            gFooter.ShowLanguageIcon()
        ElseIf MenuTyp = eMenuTyp.Service Then
            gFooter.HideKeypadStuff()
            If Me.Inhalt.Content.GetType Is GetType(Service_Dosierung) Then
                gFooter.HideLanguageIcon()
            Else
                gFooter.ShowLanguageIcon()
            End If
        Else
            gFooter.HideKeypadStuff()
            gFooter.HideLanguageIcon()
        End If

        ' And binds tighter than Or here: the timeout starts for any product choice screen, or for
        ' an overview page other than page 1.
        If Me.Inhalt.Content.GetType Is GetType(Produktwahl_Grafik) Or Me.Inhalt.Content.GetType Is GetType(Uebersicht_Grafik) And Me.gAktSeite <> 1 Then
            RaiseEvent StartProduktwahlTimeout()
        Else
            RaiseEvent StopProduktwahlTimeout()
        End If

    End Sub

    ''' <summary>
    ''' Sets the visibility of the top menu, the page buttons and the left and right arrows for the
    ''' given menu type. In the product menu it reads Inhalt.Content, so it is only called after
    ''' SetGrafik_Automat has set the content.
    ''' </summary>
    Private Sub ShowMenu(ByVal MenuTyp As eMenuTyp)

        If MenuTyp = eMenuTyp.Produkte Then

            Me.Menu.Visibility = Windows.Visibility.Visible
            Me.Menu_Buttons.Visibility = Windows.Visibility.Visible
            ' The current page's button is marked fully active and all others inactive.
            If Me.gAnzSeiten > 1 Then
                For i = 0 To Me.gAnzSeiten - 1
                    If i = Me.gAktSeite - 1 Then
                        Me.gMenu(i).Active = Menu_Element.eActive.FullActive
                    Else
                        Me.gMenu(i).Active = Menu_Element.eActive.NotActive
                    End If
                Next
            End If

            ' No forward arrow on a product choice screen or on the last page; for example, on
            ' page 3 of 3 it is hidden.
            If Me.Inhalt.Content.GetType Is GetType(Produktwahl_Grafik) Or Me.gAktSeite = Me.gAnzSeiten Then
                Me.Grid_Menu_right.Visibility = Windows.Visibility.Hidden
            Else
                Me.Grid_Menu_right.Visibility = Windows.Visibility.Visible
            End If

            ' The back arrow shows on overview pages after the first, on page 1 only when
            ' parameter 91 is not 0 (where it raises ShowVideo), and always on the product choice
            ' screen.
            If (Me.Inhalt.Content.GetType Is GetType(Uebersicht_Grafik) And Me.gAktSeite > 1) Or (Me.Inhalt.Content.GetType Is GetType(Uebersicht_Grafik) And Me.gAktSeite = 1 And fGetParValue(91) <> 0) Or Me.Inhalt.Content.GetType Is GetType(Produktwahl_Grafik) Then
                Me.Grid_Menu_left.Visibility = Windows.Visibility.Visible
            Else
                Me.Grid_Menu_left.Visibility = Windows.Visibility.Hidden
            End If

        ElseIf MenuTyp = eMenuTyp.Unsichtbar Then

            ' Collapsed arrows take no layout space, unlike the Hidden menu bar.
            Me.Menu.Visibility = Windows.Visibility.Hidden
            Me.Grid_Menu_left.Visibility = Windows.Visibility.Collapsed
            Me.Grid_Menu_right.Visibility = Windows.Visibility.Collapsed

        ElseIf MenuTyp = eMenuTyp.Service Then

            ' Service screens show the bar with only the back arrow, which
            ' Grid_Menu_Left_TouchDown turns into service navigation.
            Me.Menu.Visibility = Windows.Visibility.Visible
            Me.Menu_Buttons.Visibility = Windows.Visibility.Hidden
            Me.Grid_Menu_right.Visibility = Windows.Visibility.Collapsed
            Me.Grid_Menu_left.Visibility = Windows.Visibility.Visible

        End If

    End Sub

    ''' <summary>
    ''' Picks the screen from a fixed priority list where the first matching condition wins. The
    ''' order is keypad error, FTP busy, no connection, corrupt update, the three version
    ''' mismatches, a full USB stick, a USB write error, a hard error, cleaning, preparation,
    ''' standby, Ready and the service menu. It is called after almost every state change, so each
    ''' branch must be safe to run repeatedly.
    ''' </summary>
    Private Sub UpdateInhalt()

        ' Checked first so nothing else can cover the keypad error box until OK clears the flag.
        If bTastaturError Then

            'Tastaturfehler?
            msgBox.SetBox(fGetText(eTexte.F00Touch_Tastaturplatine), fGetText(eTexte.F01Touch_Softwarefehler_OK_drücken), MessageBox_Grafik.eMsgBox.OnlyOKButton)
            SetGrafik_Automat(msgBox, eMenuTyp.Unsichtbar, False, False)
        ElseIf ftpCom.Busy Then

            'Datenabgleich bzw. Becherbild Synchro?
            msgBox.SetBox(fGetText(eTexte.F08Touch_Datenabgleich), fGetText(eTexte.F02Touch_Bitte_warten_W), MessageBox_Grafik.eMsgBox.Spinner)
            SetGrafik_Automat(msgBox, eMenuTyp.Unsichtbar, False, False)

        ElseIf telnetCom.Connected = False Then

            'Verbindung zur SPS?
            msgBox.SetBox(fGetText(eTexte.F03Touch_Verbindung_unterbrochen), fGetText(eTexte.F04Touch_Datenaustausch_prüfen), MessageBox_Grafik.eMsgBox.OnlyText)
            SetGrafik_Automat(msgBox, eMenuTyp.Unsichtbar, False, False)

        ElseIf ftpCom.Corrupt Then

            msgBox.SetBox(fGetKonfText(eKonfTexte.K148Konfig_UpdateCorrupt), fGetKonfText(eKonfTexte.K149Konfig_FromStation), MessageBox_Grafik.eMsgBox.OnlyOKButton)
            SetGrafik_Automat(msgBox, eMenuTyp.Unsichtbar, False, False)

        ElseIf telnetCom.Compatibility = Telnet.eCompatibility.AutomatNeu Then

            Dim MeistVers As String = ""

            Try
                ' Both version strings are converted to integers via ReplaceEx and CInt. The
                ' larger one is shown as the version the panel needs. If either conversion throws,
                ' the machine software version is shown instead.
                If CInt(ReplaceEx(telnetCom.RXKonfigVers, "C", ".", ",", "")) > CInt(ReplaceEx(telnetCom.RXAutomatenSW, "B", ".", ",", "")) Then
                    MeistVers = ReplaceEx(telnetCom.RXKonfigVers, "C", "D")
                Else
                    MeistVers = ReplaceEx(telnetCom.RXAutomatenSW, "B", "D")
                End If
            Catch ex As Exception
                MeistVers = ReplaceEx(telnetCom.RXAutomatenSW, "B", "D")
            End Try

            msgBox.SetBox(String.Format(fGetKonfText(eKonfTexte.K135Konfig_AutomatVersionVonAlteVersionNichtUnterStütztVersionOderNeuer), MeistVers), "", MessageBox_Grafik.eMsgBox.OnlyText)
            SetGrafik_Automat(msgBox, eMenuTyp.Unsichtbar, False, False)

        ElseIf ftpCom.Compatibility = Telnet.eCompatibility.AutomatNeu Then

            ' Same message as the branch above, but the version comes from the FTP configuration
            ' version.
            Dim MeistVers As String = ReplaceEx(CStr(ftpCom.ConfigVersion), "C", "D")

            msgBox.SetBox(String.Format(fGetKonfText(eKonfTexte.K135Konfig_AutomatVersionVonAlteVersionNichtUnterStütztVersionOderNeuer), MeistVers), "", MessageBox_Grafik.eMsgBox.OnlyText)
            SetGrafik_Automat(msgBox, eMenuTyp.Unsichtbar, False, False)

        ElseIf telnetCom.Compatibility = Telnet.eCompatibility.AutomatAlt Or ftpCom.Compatibility = Telnet.eCompatibility.AutomatAlt Then

            ' Shows the panel's own version string in the message about an unsupported machine
            ' version; the OK button of this box restarts Telnet in msgBox_OKPushed.
            Dim MeistVers As String = ReplaceEx("D5.84", "D", "")

            msgBox.SetBox(String.Format(fGetKonfText(eKonfTexte.K136Konfig_AutomatVersionVonMeisterVersionNichtUnterStütztVersionOderNeuer), MeistVers), fGetText(eTexte.F01Touch_Softwarefehler_OK_drücken), MessageBox_Grafik.eMsgBox.OnlyOKButton)
            SetGrafik_Automat(msgBox, eMenuTyp.Unsichtbar, False, False)

        ElseIf (telnetCom.RXUSBState And Telnet.eUSBState.StickVoll) <> 0 Then

            ' The USB state is a set of bits; a full stick takes precedence over a write error
            ' when both are set.
            msgBox.SetBox(fGetText(eTexte.F09Touch_Stickvoll), fGetText(eTexte.F22Touch_USB_Stick_entfernen_und_Automat_aus_und_wieder_einschalten), MessageBox_Grafik.eMsgBox.OnlyOKButton)
            SetGrafik_Automat(msgBox, eMenuTyp.Unsichtbar, False, False)

        ElseIf (telnetCom.RXUSBState And Telnet.eUSBState.WriteError) <> 0 Then

            msgBox.SetBox(fGetText(eTexte.F10Touch_Stickschreibfehler), fGetText(eTexte.F22Touch_USB_Stick_entfernen_und_Automat_aus_und_wieder_einschalten), MessageBox_Grafik.eMsgBox.OnlyOKButton)
            SetGrafik_Automat(msgBox, eMenuTyp.Unsichtbar, False, False)

        ElseIf telnetCom.RXCPUMainState = Telnet.eCPUMainState.HardError Then
            ' A new error view is created on each call, with the current hard error and error
            ' number.
            SetGrafik_Automat(New Hard_Error(telnetCom.RXHardError, telnetCom.RXErrNb), eMenuTyp.Unsichtbar, False, False)
        ElseIf telnetCom.RXCPUMainState = Telnet.eCPUMainState.Reinigung Then

            ' The tablet cleaning prompt has OK and Cancel, which msgBox_OKPushed and
            ' msgBox_CancelPushed turn into Accept and Abort touch events. Clean states not listed
            ' here leave the current screen unchanged.
            If telnetCom.RXCleanState = Telnet.eCleanState.TablReinGedrueckt Then

                'ja nur wenn Bestätigung des Benutzers !!!
                msgBox.SetBox(fGetText(eTexte.F19Touch_Tablettenreinigung), "", MessageBox_Grafik.eMsgBox.OKAndCancel)
                SetGrafik_Automat(msgBox, eMenuTyp.Unsichtbar, False, False)

            ElseIf telnetCom.RXCleanState = Telnet.eCleanState.AutSpuelung Or telnetCom.RXCleanState = Telnet.eCleanState.TablReinLaeuft Then

                msgBox.SetBox(fGetText(eTexte.F18Touch_Reinigung), fGetText(eTexte.F02Touch_Bitte_warten_W), MessageBox_Grafik.eMsgBox.Spinner)
                SetGrafik_Automat(msgBox, eMenuTyp.Unsichtbar, False, False)

            End If

        ElseIf telnetCom.RXCPUMainState = Telnet.eCPUMainState.Zubereitung Then

            ' While the preparation view is already shown, only its two text lines change with the
            ' preparation state; other states keep the previous texts.
            If Me.Inhalt.Content.GetType Is GetType(Zubereitung_Grafik) Then

                With CType(Me.Inhalt.Content, Zubereitung_Grafik)

                    If telnetCom.RXPrepState = Telnet.ePrepState.Vorspuelen Then

                        .SetText1(fGetText(eTexte.F02Touch_Bitte_warten_W))
                        .SetText2(fGetText(eTexte.F12Touch_ScanVorspuelen))

                    ElseIf telnetCom.RXPrepState = Telnet.ePrepState.Vorwaermen Then

                        .SetText1(fGetText(eTexte.F02Touch_Bitte_warten_W))
                        .SetText2(fGetText(eTexte.F05Touch_Maschine_startet))

                    ElseIf telnetCom.RXPrepState = Telnet.ePrepState.ZubereitungLaeuft Then

                        .SetText1(fGetText(eTexte.F13Touch_Zubereitung))
                        .SetText2("")

                    ElseIf telnetCom.RXPrepState = Telnet.ePrepState.BecherUnterstellen Then

                        .SetText1(fGetText(eTexte.F00Touch_Taste_We))
                        .SetText2("")

                    ElseIf telnetCom.RXPrepState = Telnet.ePrepState.GetraenkEntnehmen Then

                        .SetText1(fGetText(eTexte.F14Touch_Getränk_WA))
                        .SetText2("")

                    ElseIf telnetCom.RXPrepState = Telnet.ePrepState.BoilerHeiztAuf Then

                        .SetText1(fGetText(eTexte.F02Touch_Bitte_warten_W))
                        .SetText2(fGetText(eTexte.F69Touch_Nachfuellen))

                    End If

                End With

            Else

                'Nur einmal beim aufstarten aufrufen ..
                vZubereitung_Grafik.Init(vZubereitung_Data)
                ' The status bar stays visible during preparation, the video area does not. Page 1
                ' is reset so the machine returns to the first overview page when Ready comes
                ' back.
                SetGrafik_Automat(vZubereitung_Grafik, eMenuTyp.Unsichtbar, True, False)
                RaiseEvent StopVideoTimeout(eVWTouchState.Zubereiten)

                Me.gAktSeite = 1

            End If

        ElseIf telnetCom.RXCPUMainState = Telnet.eCPUMainState.Nachtabsenkung Then

            msgBox.SetBox(fGetText(eTexte.F06Touch_Standby1), fGetText(eTexte.F07Touch_Standby2), MessageBox_Grafik.eMsgBox.OnlyText)
            SetGrafik_Automat(msgBox, eMenuTyp.Unsichtbar, False, False)

        ElseIf telnetCom.RXCPUMainState = Telnet.eCPUMainState.Ready Then

            ' Returning from preparation restarts the video timeout and goes back to the standard
            ' language, in case the customer had switched language.
            If Not IsNothing(Inhalt.Content) AndAlso Inhalt.Content.GetType = GetType(Zubereitung_Grafik) Then
                RaiseEvent StartVideoTimeout(eVWTouchState.Ready)
                ReloadTexte(gStandardLanguage)
            End If

            ' First Ready after a menu exit with synchronisation pending marks the data as
            ' synchronous again.
            If ftpCom.SynchState = Ftp.eSynchState.WaitForRestart Then
                ftpCom.SynchState = Ftp.eSynchState.Synchron
                RaiseEvent StartVideoTimeout(eVWTouchState.RestartSychro)
            End If

            ' Ready always shows the stored overview page, with product menu, status bar and video
            ' area requested.
            SetGrafik_Automat(Uebersichts_Seiten(Me.gAktSeite - 1), eMenuTyp.Produkte, True, True)

        ElseIf telnetCom.RXCPUMainState = Telnet.eCPUMainState.Menu Then

            ' Password state: the panel resets to the main service menu and reports itself active
            ' to the machine, then waits with a spinner until the menu state becomes Aktiv.
            If telnetCom.RXMenuState = Telnet.eCPUMenuState.Passwort Then

                'Verbindunsaufbau „Hauptmenü“
                Me.vServiceMenuNb = Service_Hauptmenu.eMenuNb.Hauptmenu
                RaiseEvent StopVideoTimeout(eVWTouchState.MainMenu)
                ' Setting TXTouchMenuState sends the panel's menu state back to the machine.
                Me.telnetCom.TXTouchMenuState = Telnet.eTouchMenuState.Aktiv
                msgBox.SetBox(fGetText(eTexte.F02Touch_Bitte_warten_W), "", MessageBox_Grafik.eMsgBox.Spinner)
                SetGrafik_Automat(msgBox, eMenuTyp.Unsichtbar, False, False)

            ElseIf telnetCom.RXMenuState = Telnet.eCPUMenuState.Nullen Then

                ' -> geht die Anzeige auch im Automat auf ?

            ElseIf telnetCom.RXMenuState = Telnet.eCPUMenuState.Aktiv Then

                ' WaitRestart is set when the main service menu is left; until the restart it
                ' shows a spinner asking for a recipe to start configuration.
                If Me.vServiceMenuNb = Service_Hauptmenu.eMenuNb.WaitRestart Then

                    '"Jetzt eine Rezeptur anwählen, um Konfiguration zu starten!" 
                    msgBox.SetBox(fGetText(eTexte.F02Touch_Bitte_warten_W), fGetKonfText(eKonfTexte.K132Konfig_Konfig_Aktiv_Rezeptur_Waehlen), MessageBox_Grafik.eMsgBox.Spinner)
                    SetGrafik_Automat(msgBox, eMenuTyp.Unsichtbar, False, False)

                ElseIf Me.vServiceMenuNb = Service_Hauptmenu.eMenuNb.Hauptmenu Then

                    RaiseEvent StopVideoTimeout(eVWTouchState.MainMenu)

                    SetGrafik_Automat(vService_Hauptmenu, eMenuTyp.Service, True, False)

                ElseIf Me.vServiceMenuNb = Service_Hauptmenu.eMenuNb.Zahlsysteme Then

                    SetGrafik_Automat(vService_Zahlsysteme, eMenuTyp.Service, True, False)

                ElseIf Me.vServiceMenuNb = Service_Hauptmenu.eMenuNb.Preise Then

                    SetGrafik_Automat(vService_Preise, eMenuTyp.Service, True, False)

                ElseIf Me.vServiceMenuNb = Service_Hauptmenu.eMenuNb.Kalibrierung Then

                    SetGrafik_Automat(vService_Kalibrierung, eMenuTyp.Service, True, False)

                ElseIf Me.vServiceMenuNb = Service_Hauptmenu.eMenuNb.Einstellungen Then

                    ' Settings and options refresh their data on every display, as the values may
                    ' have changed.
                    vService_Einstellungen.RefreshData()
                    SetGrafik_Automat(vService_Einstellungen, eMenuTyp.Service, True, False)

                ElseIf Me.vServiceMenuNb = Service_Hauptmenu.eMenuNb.Zeitsteuerung Then

                    SetGrafik_Automat(vService_Zeitsteuerung, eMenuTyp.Service, True, False)
                ElseIf Me.vServiceMenuNb = Service_Hauptmenu.eMenuNb.Diagnose Then

                    SetGrafik_Automat(vService_Diagnose, eMenuTyp.Service, True, False)
                    ' Diagram recording starts when the diagnosis view is entered and is stopped
                    ' by the back arrow; the text fields are cleared so a previous recipe's text
                    ' is not shown.
                    vService_Diagnose.StartDiagramms()

                    vService_Diagnose.SetProduktText("")
                    vService_Diagnose.SetText1("")
                    vService_Diagnose.SetText2("")

                ElseIf Me.vServiceMenuNb = Service_Hauptmenu.eMenuNb.Umsatz Then

                    SetGrafik_Automat(vService_Umsatz, eMenuTyp.Service, True, False)

                ElseIf Me.vServiceMenuNb = Service_Hauptmenu.eMenuNb.TouchCal Then

                    msgBox.SetBox(fGetKonfText(eKonfTexte.K160Konfig_Service_Touch_Calibrierung), "", MessageBox_Grafik.eMsgBox.OKAndCancel)
                    SetGrafik_Automat(msgBox, eMenuTyp.Unsichtbar, False, False)

                ElseIf Me.vServiceMenuNb = Service_Hauptmenu.eMenuNb.Rezepturen Then

                    'einen neuen Becher anwählen
                    vService_Rezepturen.Load_Becherauswahl()
                    ' Load_Becherauswahl runs on every display, so the recipe view always starts
                    ' from cup selection.
                    SetGrafik_Automat(vService_Rezepturen, eMenuTyp.Service, True, False)

                ElseIf Me.vServiceMenuNb = Service_Hauptmenu.eMenuNb.Dosierung Then

                    ' Uses the recipe stored by ServiceMenuRezepturen, so the dosing view must
                    ' only be reached after a recipe was picked.
                    vService_Dosierung.Init(gProdNb, gTastIndex, gBecherTyp, gMuehle)
                    SetGrafik_Automat(vService_Dosierung, eMenuTyp.Service, True, False)

                ElseIf Me.vServiceMenuNb = Service_Hauptmenu.eMenuNb.Optionen Then

                    vService_Optionen.RefreshData()
                    SetGrafik_Automat(vService_Optionen, eMenuTyp.Service, True, False)

                End If

            ElseIf telnetCom.RXMenuState = Telnet.eCPUMenuState.Rezeptur Then

                ' Recipe running from the service menus: the diagnosis view and the service
                ' preparation view only update their texts, and any other content is replaced by
                ' the service preparation view.
                If Me.Inhalt.Content.GetType Is GetType(Service_Diagnose) Then

                    If telnetCom.RXPrepState = Telnet.ePrepState.Vorspuelen Then

                        vService_Diagnose.SetText1(fGetText(eTexte.F02Touch_Bitte_warten_W))
                        vService_Diagnose.SetText2(fGetText(eTexte.F12Touch_ScanVorspuelen))

                    ElseIf telnetCom.RXPrepState = Telnet.ePrepState.Vorwaermen Then

                        vService_Diagnose.SetText1(fGetText(eTexte.F02Touch_Bitte_warten_W))
                        vService_Diagnose.SetText2(fGetText(eTexte.F05Touch_Maschine_startet))

                    ElseIf telnetCom.RXPrepState = Telnet.ePrepState.ZubereitungLaeuft Then

                        vService_Diagnose.SetText1(fGetText(eTexte.F13Touch_Zubereitung))
                        vService_Diagnose.SetText2("")

                    ElseIf telnetCom.RXPrepState = Telnet.ePrepState.BecherUnterstellen Then

                        vService_Diagnose.SetText1(fGetText(eTexte.F00Touch_Taste_We))
                        vService_Diagnose.SetText2("")

                    ElseIf telnetCom.RXPrepState = Telnet.ePrepState.GetraenkEntnehmen Then

                        vService_Diagnose.SetText1(fGetText(eTexte.F14Touch_Getränk_WA))
                        vService_Diagnose.SetText2("")

                    End If

                    'Your Program is started
                    telnetCom.TXTouchMenuState = Telnet.eTouchMenuState.Aktiv
                    ' The panel confirms it is active and shows the recipe text built by
                    ' KeypadProductClicked or ServiceMenuZubereiten.
                    vService_Diagnose.SetProduktText(gRezepturText)

                ElseIf Me.Inhalt.Content.GetType Is GetType(Service_Zubereitung) Then

                    With CType(Me.Inhalt.Content, Service_Zubereitung)

                        If telnetCom.RXPrepState = Telnet.ePrepState.Vorspuelen Then

                            .SetText1(fGetText(eTexte.F02Touch_Bitte_warten_W))
                            .SetText2(fGetText(eTexte.F12Touch_ScanVorspuelen))

                        ElseIf telnetCom.RXPrepState = Telnet.ePrepState.Vorwaermen Then

                            .SetText1(fGetText(eTexte.F02Touch_Bitte_warten_W))
                            .SetText2(fGetText(eTexte.F05Touch_Maschine_startet))

                        ElseIf telnetCom.RXPrepState = Telnet.ePrepState.ZubereitungLaeuft Then

                            .SetText1(fGetText(eTexte.F13Touch_Zubereitung))
                            .SetText2("")

                        ElseIf telnetCom.RXPrepState = Telnet.ePrepState.BecherUnterstellen Then

                            .SetText1(fGetText(eTexte.F00Touch_Taste_We))
                            .SetText2("")

                        ElseIf telnetCom.RXPrepState = Telnet.ePrepState.GetraenkEntnehmen Then

                            .SetText1(fGetText(eTexte.F14Touch_Getränk_WA))
                            .SetText2("")

                        End If

                    End With

                Else

                    ' First entry into recipe preparation from a service screen other than
                    ' diagnosis; the view is set up with the stored recipe and cup texts before it
                    ' is shown.
                    vService_Zubereitung.Init(gRezepturText, gBecherText)

                    'Your Program is started
                    SetGrafik_Automat(vService_Zubereitung, eMenuTyp.Unsichtbar, True, False)
                    ' Sets the panel menu state to Aktiv, the same value sent in the diagnosis
                    ' branch above.
                    telnetCom.TXTouchMenuState = Telnet.eTouchMenuState.Aktiv

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Shows the panel version, the machine software version and the configuration version, then
    ''' starts the one-minute timer that hides the label.
    ''' </summary>
    Private Sub ShowVersion()

        Me.Label_Version.Content = "D5.84 - " & telnetCom.RXAutomatenSW & " - " & fGetKonfVersion()

        Me.Label_Version.Visibility = Windows.Visibility.Visible

        Me.VersionTimer.Start()

    End Sub

    ''' <summary>
    ''' Tick handler of VersionTimer; stopping the timer makes the label appear again only through
    ''' ShowVersion.
    ''' </summary>
    Private Sub HideVersion()
        Me.Label_Version.Visibility = Windows.Visibility.Hidden

        Me.VersionTimer.Stop()
    End Sub

    ''' <summary>
    ''' Texts must be reloaded before UpdateInhalt so message boxes built there use the new
    ''' language.
    ''' </summary>
    Public Sub ChangeLanguage(ByVal Language As eLanguage)

        ReloadTexte(Language)

        UpdateInhalt()

    End Sub

    ''' <summary>
    ''' Called from outside when the product choice timeout runs out. It only acts while a product
    ''' choice or overview screen is shown.
    ''' </summary>
    Public Sub ProduktwahlTimeout()

        If Me.Inhalt.Content.GetType Is GetType(Produktwahl_Grafik) Or Me.Inhalt.Content.GetType Is GetType(Uebersicht_Grafik) Then

            ' An idle machine returns to page 1 in the standard language. Otherwise AnyClick is
            ' raised with the current content type, as a touch on the screen would.
            If telnetCom.RXReadyState = Telnet.eReadyState.Idle Then

                ReloadTexte(gStandardLanguage)
                gAktSeite = 1
                SetGrafik_Automat(Uebersichts_Seiten(gAktSeite - 1), eMenuTyp.Produkte, True, True)

            Else
                ' Raised while the machine is not idle, so the product choice screen stays up.
                RaiseEvent AnyClick(Me.Inhalt.Content.GetType)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Called by an overview view when a product tile is touched.
    ''' </summary>
    Private Sub Produkt_Clicked(ByVal Produktwahl_Data As Produktwahl_Daten)

        Dim ProdukteGrafik As Uebersicht_Grafik

        ' The choice screen opens when the tile has more than one direct choice, when it has a
        ' preselection and parameter 105 is 1, when parameter 2 is 1, or when XL is enabled and
        ' parameter 80 is 2. Otherwise the product is vended at once.
        If Produktwahl_Data.Anzahl_Direktwahl > 1 Or (Produktwahl_Data.Anzahl_Vorwahl > 0 And fGetParValue(105) = 1) Or
            fGetParValue(2) = 1 Or (Produktwahl_Data.Vorwahl_Data.XL_Enabled And fGetParValue(80) = 2) Then

            ' The choice screen reuses the current overview's background; this cast relies on the
            ' touch coming from an overview being shown.
            ProdukteGrafik = CType(Me.Inhalt.Content, Uebersicht_Grafik)

            SetGrafik_Automat(New Produktwahl_Grafik(Produktwahl_Data, AddressOf Direktwahl_Clicked, AddressOf Start_Clicked, AddressOf AnyProductChange_Clicked, ProdukteGrafik.Hintergrund), eMenuTyp.Produkte, True, False)

        Else

            ' Vends the first filled slot; for example, if slot 0 is empty and slot 1 is filled,
            ' Direktwahl_Clicked gets WahlNb 2.
            For i = 0 To 4
                If Not IsNothing(Produktwahl_Data.Produkt_Data(i)) Then

                    ' Begin kein Showcup ....
                    Direktwahl_Clicked(Produktwahl_Data, i + 1)

                    ' Setting the loop variable to 5 ends the For loop after the first filled slot
                    ' is vended.
                    i = 5
                End If
            Next

        End If

    End Sub

    ''' <summary>
    ''' Vends the product in slot WahlNb - 1 with that slot's stored values, ignoring any slider
    ''' preselection. Afterwards it prepares the data for the preparation view. With low credit it
    ''' only sends Abort.
    ''' </summary>
    Private Sub Direktwahl_Clicked(ByVal Data As Produktwahl_Daten, ByVal WahlNb As Integer)
        Dim vTouchOptions As Telnet.eTouchOptions

        ' Nothing is written to the TX values in this case, so the previous selection stays in
        ' place.
        If telnetCom.RXReadyState = Telnet.eReadyState.LowCredit Then
            telnetCom.TXTouchEvent += Telnet.eTouchEvent.Abort
            Exit Sub
        End If

        ' The preparation view shows the direct choice number for direct and keypad vends;
        ' Start_Clicked sets this to False.
        vZubereitung_Data.ShowDirektNb = True

        Me.telnetCom.TXTastIndex = Data.TastIndex

        ' WahlNb is 1-based, so choice 1 reads Produkt_Data(0).
        Me.telnetCom.TXProdNb = Data.Produkt_Data(WahlNb - 1).ProdNb
        Me.telnetCom.TXMuehle = Data.Produkt_Data(WahlNb - 1).Muehle
        Me.telnetCom.TXISternKaffee = Data.Produkt_Data(WahlNb - 1).ISternKaffee
        Me.telnetCom.TXZaehler = Data.Produkt_Data(WahlNb - 1).Zaehler
        Me.telnetCom.TXPortionen = Data.Produkt_Data(WahlNb - 1).Portionen
        Me.telnetCom.TXMilch = Data.Produkt_Data(WahlNb - 1).Milch
        Me.telnetCom.TXKaffee = Data.Produkt_Data(WahlNb - 1).Kaffee

        Me.telnetCom.TXPriceNb = Data.PriceNb


        ' Sugar is only sent when CheckZutat says the product has sugar; otherwise 0 is sent and
        ' the preselection is cleared to 0.
        If CheckZutat(eZutaten.Zucker, Data.Produkt_Data(WahlNb - 1).ProdNb) Then
            Me.telnetCom.TXZucker = Data.Produkt_Data(WahlNb - 1).Zucker
            Data.Vorwahl_Data.Zucker = Data.Produkt_Data(WahlNb - 1).Zucker
        Else
            Data.Vorwahl_Data.Zucker = 0
            Me.telnetCom.TXZucker = 0
        End If

        ' Options are combined by adding enum values: Normal, plus NoCup when no cup is used, plus
        ' one cup size for large or small cups.
        vTouchOptions = Telnet.eTouchOptions.Normal
        If Data.NoCup Then
            vTouchOptions += Telnet.eTouchOptions.NoCup
        End If
        If Data.BecherTyp = Produktwahl_Daten.eBecherTyp.Large Then
            vTouchOptions += Telnet.eTouchOptions.Becher_L
        ElseIf Data.BecherTyp = Produktwahl_Daten.eBecherTyp.Small Then
            vTouchOptions += Telnet.eTouchOptions.Becher_S
        End If
        Me.telnetCom.TXOptionen = vTouchOptions

        ' Adds VendGo to the pending touch event value, after all TX product values are set.
        Me.telnetCom.TXTouchEvent += Telnet.eTouchEvent.VendGo


        ' The preparation data gets the result of Data.Clone, while Start_Clicked stores Data
        ' itself.
        Me.vZubereitung_Data.Produktwahl_Data = Data.Clone
        Me.vZubereitung_Data.WahlNb = WahlNb
        Me.vZubereitung_Data.Background = gSeiten(Me.gAktSeite - 1).Background

    End Sub

    ''' <summary>
    ''' Start button of the product choice screen. It sends the product with the slider
    ''' preselections where each is enabled, and falls back to the stored slot values otherwise.
    ''' With low credit it only sends Abort.
    ''' </summary>
    Private Sub Start_Clicked(ByVal Data As Produktwahl_Daten, ByVal WahlNb As Integer)
        Dim vTouchOptions As Telnet.eTouchOptions

        If telnetCom.RXReadyState = Telnet.eReadyState.LowCredit Then
            telnetCom.TXTouchEvent += Telnet.eTouchEvent.Abort
            Exit Sub
        End If

        vZubereitung_Data.ShowDirektNb = False

        Me.telnetCom.TXTastIndex = Data.TastIndex

        Me.telnetCom.TXProdNb = Data.Produkt_Data(WahlNb - 1).ProdNb
        Me.telnetCom.TXMuehle = Data.Produkt_Data(WahlNb - 1).Muehle
        Me.telnetCom.TXISternKaffee = Data.Produkt_Data(WahlNb - 1).ISternKaffee
        Me.telnetCom.TXZaehler = Data.Produkt_Data(WahlNb - 1).Zaehler
        Me.telnetCom.TXPriceNb = Data.PriceNb

        vTouchOptions = Telnet.eTouchOptions.Normal
        ' Actualize_Sliders runs before the Vorwahl values below are read; the cast relies on the
        ' product choice screen being the current content.
        CType(Me.Inhalt.Content, Produktwahl_Grafik).Actualize_Sliders()

        ' Milk, coffee, portions and sugar each use the preselection only when its Enabled flag is
        ' set, otherwise the slot's stored value.
        If Data.Vorwahl_Data.Milch_Enabled Then
            Me.telnetCom.TXMilch = Data.Vorwahl_Data.Milch
        Else
            Me.telnetCom.TXMilch = Data.Produkt_Data(WahlNb - 1).Milch
        End If

        If Data.Vorwahl_Data.Kaffee_Enabled Then
            Me.telnetCom.TXKaffee = Data.Vorwahl_Data.Kaffee
        Else
            Me.telnetCom.TXKaffee = Data.Produkt_Data(WahlNb - 1).Kaffee
        End If

        ' Portions need both Portionen_Enabled and Portioniert, and in that case the Portioniert
        ' option is also added.
        If Data.Vorwahl_Data.Portionen_Enabled And Data.Vorwahl_Data.Portioniert Then
            vTouchOptions = vTouchOptions + Telnet.eTouchOptions.Portioniert
            Me.telnetCom.TXPortionen = Data.Vorwahl_Data.Portionen
        Else
            Me.telnetCom.TXPortionen = Data.Produkt_Data(WahlNb - 1).Portionen
        End If

        ' Products without sugar get 0 sent and the preselection cleared; with sugar but without
        ' the sugar slider, the stored sugar is also copied into the preselection.
        If CheckZutat(eZutaten.Zucker, Data.Produkt_Data(WahlNb - 1).ProdNb) Then

            If Data.Vorwahl_Data.Zucker_Enabled Then
                Me.telnetCom.TXZucker = Data.Vorwahl_Data.Zucker
            Else
                Me.telnetCom.TXZucker = Data.Produkt_Data(WahlNb - 1).Zucker
                Data.Vorwahl_Data.Zucker = Data.Produkt_Data(WahlNb - 1).Zucker
            End If
        Else
            Data.Vorwahl_Data.Zucker = 0
            Me.telnetCom.TXZucker = 0
        End If


        If Data.NoCup Then
            vTouchOptions = vTouchOptions + Telnet.eTouchOptions.NoCup
        End If
        If Data.BecherTyp = Produktwahl_Daten.eBecherTyp.Large Then
            vTouchOptions = vTouchOptions + Telnet.eTouchOptions.Becher_L
        ElseIf Data.BecherTyp = Produktwahl_Daten.eBecherTyp.Small Then
            vTouchOptions = vTouchOptions + Telnet.eTouchOptions.Becher_S
        End If
        Me.telnetCom.TXOptionen = vTouchOptions

        Me.telnetCom.TXTouchEvent += Telnet.eTouchEvent.VendGo

        ' Data itself is stored here, so later changes to it also reach the preparation data.
        Me.vZubereitung_Data.Produktwahl_Data = Data
        Me.vZubereitung_Data.WahlNb = WahlNb
        Me.vZubereitung_Data.Background = gSeiten(Me.gAktSeite - 1).Background

    End Sub

    ''' <summary>
    ''' Any change on the product choice screen while the machine reports low credit adds an Abort
    ''' touch event.
    ''' </summary>
    Private Sub AnyProductChange_Clicked()
        If telnetCom.RXReadyState = Telnet.eReadyState.LowCredit Then
            telnetCom.TXTouchEvent += Telnet.eTouchEvent.Abort
        End If
    End Sub

    ''' <summary>
    ''' Callback of the page buttons; SiteNb is the 1-based page number.
    ''' </summary>
    Private Sub MenuClicked(ByVal SiteNb As Integer)

        LoadSeite(SiteNb)

    End Sub

    ''' <summary>
    ''' Back arrow. On overviews it goes to the previous page, or raises ShowVideo from page 1. From
    ''' the product choice it returns to the overview. From the main service menu it exits the menu
    ''' and waits for a restart. From diagnosis it returns to the main menu. From other service
    ''' screens it saves or reloads what those screens changed, then moves one level up.
    ''' </summary>
    Private Sub Grid_Menu_Left_TouchDown(ByVal sender As Object, ByVal e As System.Windows.Input.TouchEventArgs) Handles Grid_Menu_left.TouchDown
        Dim TAT_Touch_Layout As New DataSet_BrauG3TableAdapters.T_Touch_LayoutTableAdapter
        Dim DT_Touch_Layout As New DataSet_BrauG3.T_Touch_LayoutDataTable

        ' The type checks run top down; the diagnosis check only matches while no recipe is
        ' running, so during a recipe the last branch handles the touch.
        If Me.Inhalt.Content.GetType Is GetType(Uebersicht_Grafik) Then

            If Me.gAktSeite > 1 Then

                LoadSeite(Me.gAktSeite - 1)

            ElseIf Me.gAktSeite = 1 Then

                ' Only reachable on page 1 when ShowMenu made the arrow visible, which needs
                ' parameter 91 not equal to 0.
                RaiseEvent ShowVideo()

            End If

        ElseIf (Me.Inhalt.Content.GetType Is GetType(Produktwahl_Grafik)) Then

            ' Returning from the product choice passes False for the stream area.
            SetGrafik_Automat(Uebersichts_Seiten(Me.gAktSeite - 1), eMenuTyp.Produkte, True, False)

        ElseIf (Me.Inhalt.Content.GetType Is GetType(Service_Hauptmenu)) Then
            ' A language changed in the service menus becomes the standard language on leaving.
            If fGetParValue(55) <> gStandardLanguage Then
                gStandardLanguage = fGetParValue(55)
                ReloadTexte(gStandardLanguage)
            End If

            ' MenuExit tells the machine the service menu was left. WaitForRestart makes the next
            ' Ready or reconnect mark the data as synchronous and start the video timeout.
            Me.telnetCom.TXTouchMenuState = Telnet.eTouchMenuState.MenuExit
            Me.vServiceMenuNb = Service_Hauptmenu.eMenuNb.WaitRestart
            Me.ftpCom.SynchState = Ftp.eSynchState.WaitForRestart

            UpdateInhalt()

        ElseIf (Me.Inhalt.Content.GetType Is GetType(Service_Diagnose)) And telnetCom.RXMenuState <> Telnet.eCPUMenuState.Rezeptur Then

            ' Stops the diagrams that were started when UpdateInhalt showed the diagnosis view.
            vService_Diagnose.StopDiagrams()
            Me.vServiceMenuNb = Service_Hauptmenu.eMenuNb.Hauptmenu
            UpdateInhalt()

        Else

            ' Payment system changes are saved and prices on all overview pages are reloaded
            ' before leaving.
            If Me.vServiceMenuNb = Service_Hauptmenu.eMenuNb.Zahlsysteme Then

                CType(Me.Inhalt.Content, Service_Zahlsysteme).SaveChanges()

                For i = 0 To Me.gAnzSeiten - 1
                    Me.Uebersichts_Seiten(i).ReloadPrices()
                Next

            ElseIf Me.vServiceMenuNb = Service_Hauptmenu.eMenuNb.Preise Then

                ' After price changes the price numbers of each page are read again from its
                ' layout rows, then the prices are redrawn.
                For i = 0 To Me.gAnzSeiten - 1

                    Try
                        DT_Touch_Layout = TAT_Touch_Layout.GetRowsBySiteNb(i + 1)
                    Catch ex As Exception
                        ErrorHandler("BrauG3.db", "T_Touch_Layout", "LoadDatabase")
                    End Try

                    ' If the read above failed, ReloadPreisNb receives the table as it was before
                    ' the failed read.
                    Me.gSeiten(i).ReloadPreisNb(DT_Touch_Layout)
                    Me.Uebersichts_Seiten(i).ReloadPrices()

                Next

            End If

            ' Dosing goes back to the recipe list, options and every other screen to the main
            ' menu.
            If Me.vServiceMenuNb = Service_Hauptmenu.eMenuNb.Dosierung Then
                Me.vServiceMenuNb = Service_Hauptmenu.eMenuNb.Rezepturen
            ElseIf Me.vServiceMenuNb = Service_Hauptmenu.eMenuNb.Optionen Then

                ' A changed language parameter adds a ReloadDb touch event for the machine.
                If fGetParValue(55) <> gStandardLanguage Then
                    'Sprache wurde geändert.....
                    telnetCom.TXTouchEvent += Telnet.eTouchEvent.ReloadDb
                End If

                ' gStandardBecherInvers is updated inside LoadDatabase, so the next exit only
                ' reloads again if parameter 3 changes again.
                If gStandardBecherInvers <> fGetParValue(3) Then
                    'Becherinversparameter wurde geändert.....
                    'Relading von Datenbank
                    LoadDatabase()
                End If

                Me.vServiceMenuNb = Service_Hauptmenu.eMenuNb.Hauptmenu
            Else
                Me.vServiceMenuNb = Service_Hauptmenu.eMenuNb.Hauptmenu
            End If

            UpdateInhalt()

        End If

        ' The adapter and table are created on every touch, even when only the page branches run,
        ' so they are disposed at the end of every path.
        TAT_Touch_Layout.Dispose()
        DT_Touch_Layout.Dispose()
    End Sub

    ''' <summary>
    ''' Forward arrow; it does nothing on the last page, for example page 3 of 3.
    ''' </summary>
    Private Sub Grid_Menu_Right_TouchDown(ByVal sender As Object, ByVal e As System.Windows.Input.TouchEventArgs) Handles Grid_Menu_right.TouchDown

        If (Me.gAktSeite < Me.gAnzSeiten) Then
            LoadSeite(Me.gAktSeite + 1)

        End If

    End Sub

    ''' <summary>
    ''' Produkt über die Nummer im Keypad anwählen...
    ''' </summary>
    ''' <param name="Number">Produktnummer</param>
    ''' <param name="NoCup">Becher sichtbar an/aus</param>
    ''' <remarks></remarks>
    Public Sub KeypadProductClicked(ByVal Number As Integer, ByVal NoCup As Boolean)
        ' fGetSitePlaceWahlNb fills SiteNb, PlaceNb, WahlNb and BecherTyp from the typed Number
        ' and the page count, and returns whether that worked.
        Dim SiteNb As Integer
        Dim PlaceNb As Integer
        Dim WahlNb As Integer
        Dim BecherTyp As Produktwahl_Daten.eBecherTyp
        Dim ProduktFound As Boolean = False
        Dim FoundSitePlaceIndex As Integer
        Dim FoundSiteDirektIndex As Integer
        Dim vProduktwahlDaten As Produktwahl_Daten
        Dim vTouchOptions As Integer

        If fGetSitePlaceWahlNb(SiteNb, PlaceNb, WahlNb, BecherTyp, Number, Me.gAnzSeiten) Then

            ' gSeiten has five entries, so a site number above 5 skips the search and leaves
            ' ProduktFound False.
            If Not Me.gSeiten.Length < SiteNb Then

                FoundSitePlaceIndex = 0
                ProduktFound = False
                ' Linear search for the tile whose PlaceNb matches. When it ends,
                ' FoundSitePlaceIndex points at the match if ProduktFound is True.
                While (FoundSitePlaceIndex < Me.gSeiten(SiteNb - 1).Anzahl_Produkte And ProduktFound = False)

                    If Me.gSeiten(SiteNb - 1).Produktwahl_Data(FoundSitePlaceIndex).PlaceNb = PlaceNb Then

                        ProduktFound = True

                    Else

                        FoundSitePlaceIndex = FoundSitePlaceIndex + 1

                    End If
                End While

                If ProduktFound Then

                    ' Second search within the found tile: slots 0 to 4, skipping empty ones, for
                    ' the product whose WahlNb matches the keypad number.
                    FoundSiteDirektIndex = 0
                    ProduktFound = False
                    While FoundSiteDirektIndex < 5 And ProduktFound = False
                        If Not IsNothing(Me.gSeiten(SiteNb - 1).Produktwahl_Data(FoundSitePlaceIndex).Produkt_Data(FoundSiteDirektIndex)) Then

                            If Me.gSeiten(SiteNb - 1).Produktwahl_Data(FoundSitePlaceIndex).Produkt_Data(FoundSiteDirektIndex).WahlNb = WahlNb Then

                                ProduktFound = True

                            Else

                                FoundSiteDirektIndex = FoundSiteDirektIndex + 1

                            End If
                        Else

                            FoundSiteDirektIndex = FoundSiteDirektIndex + 1

                        End If

                    End While

                End If
            End If
        End If

        ' Not found leads to the Else branch below, which sends product number 0 with VendGo so
        ' the machine gets an answer for the invalid number.
        If ProduktFound Then

            vProduktwahlDaten = Me.gSeiten(SiteNb - 1).Produktwahl_Data(FoundSitePlaceIndex)
            ' The cup type from the keypad number is written into the page's own tile data, which
            ' is also stored for the preparation view.
            vProduktwahlDaten.BecherTyp = BecherTyp
            Me.telnetCom.TXTastIndex = vProduktwahlDaten.TastIndex

            Me.telnetCom.TXProdNb = vProduktwahlDaten.Produkt_Data(FoundSiteDirektIndex).ProdNb
            Me.telnetCom.TXMuehle = vProduktwahlDaten.Produkt_Data(FoundSiteDirektIndex).Muehle
            Me.telnetCom.TXISternKaffee = vProduktwahlDaten.Produkt_Data(FoundSiteDirektIndex).ISternKaffee
            Me.telnetCom.TXZaehler = vProduktwahlDaten.Produkt_Data(FoundSiteDirektIndex).Zaehler
            Me.telnetCom.TXPortionen = vProduktwahlDaten.Produkt_Data(FoundSiteDirektIndex).Portionen
            Me.telnetCom.TXZucker = vProduktwahlDaten.Produkt_Data(FoundSiteDirektIndex).Zucker
            Me.telnetCom.TXMilch = vProduktwahlDaten.Produkt_Data(FoundSiteDirektIndex).Milch
            Me.telnetCom.TXKaffee = vProduktwahlDaten.Produkt_Data(FoundSiteDirektIndex).Kaffee
            Me.telnetCom.TXPriceNb = vProduktwahlDaten.PriceNb

            If CheckZutat(eZutaten.Zucker, Me.gSeiten(SiteNb - 1).Produktwahl_Data(FoundSitePlaceIndex).Produkt_Data(WahlNb - 1).ProdNb) = False Then
                vProduktwahlDaten.Vorwahl_Data.Zucker = 0
                Me.telnetCom.TXZucker = 0
            Else
                ' Products with sugar get a sugar preselection of 100; products without get 0, and
                ' TXZucker is set to 0.
                vProduktwahlDaten.Vorwahl_Data.Zucker = 100
            End If

            vTouchOptions = Telnet.eTouchOptions.Normal
            If NoCup Then
                vTouchOptions = vTouchOptions + Telnet.eTouchOptions.NoCup
            End If
            If vProduktwahlDaten.BecherTyp = Produktwahl_Daten.eBecherTyp.Large Then
                vTouchOptions = vTouchOptions + Telnet.eTouchOptions.Becher_L
            ElseIf vProduktwahlDaten.BecherTyp = Produktwahl_Daten.eBecherTyp.Small Then
                vTouchOptions = vTouchOptions + Telnet.eTouchOptions.Becher_S
            End If
            Me.telnetCom.TXOptionen = vTouchOptions

            ' From the diagnosis view the product is started as a service recipe: the recipe text
            ' gets cup and grinder suffixes and the menu state is set to RezepturStart instead of
            ' sending a vend.
            If Me.Inhalt.Content.GetType Is GetType(Service_Diagnose) Then
                gRezepturText = Me.gSeiten(SiteNb - 1).Produktwahl_Data(FoundSitePlaceIndex).Text
                If BecherTyp = Produktwahl_Daten.eBecherTyp.Small Then
                    gBecherText = ", " & fGetParValText(eParam.Becherdeckel, fGetParValue(eParam.Becherdeckel))
                ElseIf BecherTyp = Produktwahl_Daten.eBecherTyp.Medium Then
                    gBecherText = ", " & fGetParValText(eParam.Kleiner_Becher, fGetParValue(eParam.Kleiner_Becher))
                Else
                    gBecherText = ", " & fGetParValText(eParam.Grosser_Becher, fGetParValue(eParam.Grosser_Becher))
                End If
                If vProduktwahlDaten.Produkt_Data(FoundSiteDirektIndex).Muehle = Telnet.eMuehle.Muehle1 Then
                    gBecherText += ", " & fGetKonfText(eKonfTexte.K153Konfig_Mühle) & "1"
                ElseIf vProduktwahlDaten.Produkt_Data(FoundSiteDirektIndex).Muehle = Telnet.eMuehle.Muehle2 Then
                    gBecherText += ", " & fGetKonfText(eKonfTexte.K153Konfig_Mühle) & "2"
                End If
                gRezepturText += gBecherText

                ' UpdateInhalt then shows these texts in the diagnosis view when the machine
                ' enters the recipe state.
                Me.telnetCom.TXTouchMenuState = Telnet.eTouchMenuState.RezepturStart
                gFooter.CloseKeypad()
            Else
                ' Normal keypad vend: the preparation data points at the page's tile data and the
                ' page background of the found site.
                Me.vZubereitung_Data.ShowDirektNb = True
                Me.telnetCom.TXTouchEvent += Telnet.eTouchEvent.VendGo
                Me.vZubereitung_Data.Produktwahl_Data = vProduktwahlDaten
                Me.vZubereitung_Data.WahlNb = WahlNb
                Me.vZubereitung_Data.Background = gSeiten(SiteNb - 1).Background
            End If

        Else

            ' A number with no matching product still sends VendGo, with product number 0.
            Me.telnetCom.TXProdNb = 0

            Me.telnetCom.TXTouchEvent += Telnet.eTouchEvent.VendGo

        End If

    End Sub

    ''' <summary>
    ''' Preview touch fires before child controls handle the touch, so every touch on the screen
    ''' reports the current content type through AnyClick.
    ''' </summary>
    Private Sub Grid_Automat_PreviewTouchDown(ByVal sender As Object, ByVal e As System.Windows.Input.TouchEventArgs) Handles Grid_Automat.PreviewTouchDown
        RaiseEvent AnyClick(Me.Inhalt.Content.GetType)
    End Sub

    ''' <summary>
    ''' Starts a recipe from the calibration or dosing service views. Calibration products get no
    ''' cup text. Other products get the cup text, and coffee bean products also get the grinder.
    ''' The product is sent with fixed defaults and RezepturStart.
    ''' </summary>
    Private Sub ServiceMenuZubereiten(ByVal ProdNb As Integer, ByVal TastIndex As Integer, ByVal Text As String, ByVal BecherTyp As Produktwahl_Daten.eBecherTyp, ByVal Muehle As Telnet.eMuehle)
        Dim DT_Produkt As New DataSet_ProdukteTableAdapters.T_ProductTableAdapter
        Dim vTouchOptions As Telnet.eTouchOptions

        'Datenabfrage Produkt
        gRezepturText = Text
        ' Reads the product row by number; only the first returned row is used.
        If DT_Produkt.GetRowByProdNb(ProdNb).Rows.Item(0).Item("Typ") <> eProdType.Kalibration Then
            If BecherTyp = Produktwahl_Daten.eBecherTyp.Small Then
                gBecherText = fGetKonfText(eKonfTexte.K157Konfig_Becherdeckel) & ", " & fGetParValText(eParam.Becherdeckel, fGetParValue(eParam.Becherdeckel))
            ElseIf BecherTyp = Produktwahl_Daten.eBecherTyp.Medium Then
                gBecherText = fGetKonfText(eKonfTexte.K158Konfig_Kleiner_Becher) & ", " & fGetParValText(eParam.Kleiner_Becher, fGetParValue(eParam.Kleiner_Becher))
            Else
                gBecherText = fGetKonfText(eKonfTexte.K159Konfig_Grosser_Becher) & ", " & fGetParValText(eParam.Grosser_Becher, fGetParValue(eParam.Grosser_Becher))
            End If
            ' The grinder suffix is only added for the bean class and only for grinder 1 or 2.
            If DT_Produkt.GetRowByProdNb(ProdNb).Rows.Item(0).Item("Klasse") = eProdClass.Bohnen Then
                If Muehle = Telnet.eMuehle.Muehle1 Then
                    gBecherText += ", " & fGetKonfText(eKonfTexte.K153Konfig_Mühle) & "1"
                ElseIf Muehle = Telnet.eMuehle.Muehle2 Then
                    gBecherText += ", " & fGetKonfText(eKonfTexte.K153Konfig_Mühle) & "2"
                End If
            End If
        Else
            gBecherText = ""
        End If

        ' Service recipes use fixed values: no counter, one portion, sugar, milk and coffee at
        ' 100, price number 1, and no NoCup option.
        Me.telnetCom.TXTastIndex = TastIndex

        Me.telnetCom.TXProdNb = ProdNb
        Me.telnetCom.TXMuehle = Muehle
        Me.telnetCom.TXISternKaffee = 0
        Me.telnetCom.TXZaehler = Telnet.eZaehler.Keiner
        Me.telnetCom.TXPortionen = 1
        Me.telnetCom.TXZucker = 100
        Me.telnetCom.TXMilch = 100
        Me.telnetCom.TXKaffee = 100
        Me.telnetCom.TXPriceNb = 1

        vTouchOptions = Telnet.eTouchOptions.Normal
        If BecherTyp = Produktwahl_Daten.eBecherTyp.Large Then
            vTouchOptions += Telnet.eTouchOptions.Becher_L
        ElseIf BecherTyp = Produktwahl_Daten.eBecherTyp.Small Then
            vTouchOptions += Telnet.eTouchOptions.Becher_S
        End If
        Me.telnetCom.TXOptionen = vTouchOptions

        'CPU setzen:
        Me.telnetCom.TXTouchMenuState = Telnet.eTouchMenuState.RezepturStart

        ' Only the adapter is disposed; the tables returned by GetRowByProdNb are not kept.
        DT_Produkt.Dispose()
    End Sub

    ''' <summary>
    ''' Callback of the recipe view: it stores the chosen recipe and switches to the dosing screen,
    ''' which UpdateInhalt sets up from these fields.
    ''' </summary>
    Private Sub ServiceMenuRezepturen(ByVal ProdNb As Integer, ByVal TastIndex As Integer, ByVal BecherTyp As Produktwahl_Daten.eBecherTyp, ByVal Muehle As Telnet.eMuehle)

        Me.vServiceMenuNb = Service_Hauptmenu.eMenuNb.Dosierung
        gProdNb = ProdNb
        gBecherTyp = BecherTyp
        gMuehle = Muehle
        gTastIndex = TastIndex

        UpdateInhalt()

    End Sub

    ''' <summary>
    ''' Telnet is stopped before the sales transfer starts, and the menu is hidden; the FTP success
    ''' and failure handlers restart Telnet and show the service menu again.
    ''' </summary>
    Private Sub GetUmsatzFile()

        Me.telnetCom.fStopCommunication()
        ftpCom.fStartTransfer(Ftp.eFTPTransfer.ftpReceiveUmsatz)
        ShowMenu(eMenuTyp.Unsichtbar)

    End Sub

    ''' <summary>
    ''' Callback of the main service menu for every menu entry.
    ''' </summary>
    Private Sub ServiceMenuNbChanged(ByVal MenuNb As Service_Hauptmenu.eMenuNb)
        Me.vServiceMenuNb = MenuNb

        UpdateInhalt()
    End Sub

    ''' <summary>
    ''' Data commands from the service views are dropped while telnetCom has not been created yet.
    ''' </summary>
    Private Sub ServiceMenuDataCmd(ByVal dataCmd As Telnet.eDataCmd, ByVal data As Double)

        If Not IsNothing(telnetCom) Then
            Me.telnetCom.fSetTXData(dataCmd, data)
        End If

    End Sub

    ''' <summary>
    ''' Leads UpdateInhalt to the calibration confirmation box handled by msgBox_OKPushed and
    ''' msgBox_CancelPushed.
    ''' </summary>
    Private Sub ServiceTouchCal()
        Me.vServiceMenuNb = Service_Hauptmenu.eMenuNb.TouchCal
        UpdateInhalt()
    End Sub
    '..............................................................
    'TELNET
    '..............................................................
    Private Sub cal_boilerfuellungstarted() Handles vService_Kalibrierung.BoilerFuellungStarted

        ' Boiler filling hides the menu so the service screen cannot be left during filling; the
        ' stop handler shows the service menu again.
        ShowMenu(eMenuTyp.Unsichtbar)
        telnetCom.TXTouchMenuState = Telnet.eTouchMenuState.BoilerFuellen

    End Sub

    Private Sub cal_boilerfuellungstopped() Handles vService_Kalibrierung.BoilerFuellungStopped

        ShowMenu(eMenuTyp.Service)
        telnetCom.TXTouchMenuState = Telnet.eTouchMenuState.Aktiv

    End Sub

    ''' <summary>
    ''' Keeps the database in step with the machine across connection changes; with gNoKonfigUpdate
    ''' set it returns before doing anything, including UpdateInhalt.
    ''' </summary>
    Private Sub telnetCom_ConnectionStateChanged() Handles telnetCom.ConnectionStateChanged

        ' This exit also skips the UpdateInhalt call at the end.
        If gNoKonfigUpdate Then
            Exit Sub
        End If

        If Me.telnetCom.Connected Then

            ' Starts a database download only when all four hold: the data is unsynchronised, FTP
            ' is idle, there is no hard error and the versions are compatible. Telnet and the USB
            ' timer are stopped for the transfer.
            If Me.ftpCom.SynchState = Ftp.eSynchState.Unsynchron And Me.ftpCom.Busy = False And Me.telnetCom.RXHardError = Telnet.eHardError.NoError And Me.telnetCom.Compatibility = Telnet.eCompatibility.Kompatibel Then

                Me.telnetCom.fStopCommunication()
                Me.USBUpdate.StopTimer()
                RaiseEvent StopVideoTimeout(eVWTouchState.FTP)
                ftpCom.fStartTransfer(Ftp.eFTPTransfer.ftpReceiveDatabase)

            ElseIf Me.ftpCom.SynchState = Ftp.eSynchState.WaitForRestart Then

                ' Same reset as in the Ready branch of UpdateInhalt, for a restart that comes
                ' through a reconnect.
                Me.ftpCom.SynchState = Ftp.eSynchState.Synchron
                RaiseEvent StartVideoTimeout(eVWTouchState.RestartSychro)

            ElseIf Me.ftpCom.SynchState = Ftp.eSynchState.Synchron Then

                ShowVersion()

            End If
        Else
            ' A lost connection marks synchronous data as unsynchronised, so the next connection
            ' downloads the database again.
            If Me.ftpCom.SynchState = Ftp.eSynchState.Synchron Then
                Me.ftpCom.SynchState = Ftp.eSynchState.Unsynchron
            End If
        End If

        UpdateInhalt()

    End Sub

    ''' <summary>
    ''' With parameter 22 set, any credit other than 65535 stops the video timeout and 65535 starts
    ''' it again.
    ''' </summary>
    Private Sub telnetCom_RXCreditChanged() Handles telnetCom.RXCreditChanged

        If fGetParValue(22) Then
            If telnetCom.RXCredit <> 65535 Then
                RaiseEvent StopVideoTimeout(eVWTouchState.OhneKaution)
            Else
                RaiseEvent StartVideoTimeout(eVWTouchState.MitKaution)
            End If
        End If

        ' The status bar shows credit, so it is updated on every credit change.
        Me.statusGrafik.Update(telnetCom, vServiceMenuNb)

    End Sub

    ''' <summary>
    ''' Status-only changes update the status bar without changing the content.
    ''' </summary>
    Private Sub telnetCom_RXCreditStateChanged() Handles telnetCom.RXCreditStateChanged
        Me.statusGrafik.Update(telnetCom, vServiceMenuNb)
    End Sub

    ''' <summary>
    ''' Hard errors may need the error screen, so the full screen choice runs.
    ''' </summary>
    Private Sub telnetCom_RXHardErrorChanged() Handles telnetCom.RXHardErrorChanged
        UpdateInhalt()
    End Sub

    ''' <summary>
    ''' The status bar gets the product data of the last vend before it is updated.
    ''' </summary>
    Private Sub telnetCom_RXReadyStateChanged() Handles telnetCom.RXReadyStateChanged
        Me.statusGrafik.Data = vZubereitung_Data.Produktwahl_Data
        Me.statusGrafik.Update(telnetCom, vServiceMenuNb)
    End Sub

    Private Sub telnetCom_RXUSBStateChanged() Handles telnetCom.RXUSBStateChanged
        UpdateInhalt()
    End Sub

    ''' <summary>
    ''' Vend state changes only affect the status bar.
    ''' </summary>
    Private Sub telnetCom_RXVendStateChanged() Handles telnetCom.RXVendStateChanged
        Me.statusGrafik.Update(telnetCom, vServiceMenuNb)
    End Sub

    Private Sub telnetCom_RXSoftErrorChanged() Handles telnetCom.RXSoftErrorChanged
        Me.statusGrafik.Update(telnetCom, vServiceMenuNb)
    End Sub

    ''' <summary>
    ''' Preparation, clean and main state changes all run the full screen choice, which also updates
    ''' texts of a preparation view already shown.
    ''' </summary>
    Private Sub telnetCom_RXPrepStateChanged() Handles telnetCom.RXPrepStateChanged

        UpdateInhalt()

    End Sub

    Private Sub telnetCom_RXCleanStateChanged() Handles telnetCom.RXCleanStateChanged

        UpdateInhalt()

    End Sub

    Private Sub telnetCom_RXMainStateChanged() Handles telnetCom.RXMainStateChanged

        UpdateInhalt()

    End Sub

    ''' <summary>
    ''' The status bar is updated after UpdateInhalt, so it uses the service menu number set there.
    ''' </summary>
    Private Sub telnetCom_RXMenuStateChanged() Handles telnetCom.RXMenuStateChanged

        UpdateInhalt()

        Me.statusGrafik.Update(telnetCom, vServiceMenuNb)

    End Sub

    ''' <summary>
    ''' Values requested by the settings and options views are delivered here, each converted with
    ''' CInt; other data commands are ignored.
    ''' </summary>
    Private Sub telnetCom_RXDataCmdChanged() Handles telnetCom.RXDataCmdChanged

        If telnetCom.RXDataCmd = Telnet.eDataCmd.GetDatum Then
            Me.vService_Einstellungen.Datum = CInt(telnetCom.RXData)
        ElseIf telnetCom.RXDataCmd = Telnet.eDataCmd.GetZeit Then
            Me.vService_Einstellungen.Zeit = CInt(telnetCom.RXData)
        ElseIf telnetCom.RXDataCmd = Telnet.eDataCmd.GetDurchflussmenge Then
            Me.vService_Optionen.Durchflussmenge = CInt(telnetCom.RXData)
        ElseIf telnetCom.RXDataCmd = Telnet.eDataCmd.GetPortionen Then
            Me.vService_Optionen.Portionen = CInt(telnetCom.RXData)
        ElseIf telnetCom.RXDataCmd = Telnet.eDataCmd.GetAufstellcode Then
            Me.vService_Optionen.Aufstellungscode = CInt(telnetCom.RXData)
        ElseIf telnetCom.RXDataCmd = Telnet.eDataCmd.GetAutomatencode Then
            Me.vService_Optionen.Automatencode = CInt(telnetCom.RXData)
        End If

    End Sub

    ''' <summary>
    ''' The message request is passed to the status bar unchanged.
    ''' </summary>
    Private Sub telnetCom_RXDispMessageRequest() Handles telnetCom.RXDispMessageRequest

        Me.statusGrafik.DisplayMessageRequest = Me.telnetCom.RXDisplayMsgRequest

    End Sub

    '..............................................................
    'FTP
    '..............................................................

    Private Sub ftpCom_FTP_RXDatabase_Successed() Handles ftpCom.FTP_RXDatabase_Successed

        ' The new database is loaded and page 1 is chosen before deciding whether the keypad
        ' setting fits.
        LoadDatabase()

        Me.gAktSeite = 1

        'Datenabgleich für Keypad .. Swichplatine ...
        If fGetParValue(65) <> 4 Then

            ' Parameter 65 not equal to 4 leaves Telnet and the USB timer stopped and shows the
            ' keypad error box; pressing OK restarts both and forces a new sync.
            bTastaturError = True
            ShowVersion()

            UpdateInhalt()

        Else

            ' Success path: the video timeout restarts and Telnet and the USB timer run again.
            RaiseEvent StartVideoTimeout(eVWTouchState.DatabaseSynchro)

            telnetCom.fStartCommunication()
            USBUpdate.StartTimer()
            bTastaturError = False

        End If

    End Sub

    ''' <summary>
    ''' A failed download restarts Telnet and the USB timer, and the data stays unsynchronised.
    ''' </summary>
    Private Sub ftpCom_FTP_DatabaseFailed() Handles ftpCom.FTP_DatabaseFailed

        telnetCom.fStartCommunication()
        USBUpdate.StartTimer()
        UpdateInhalt()

    End Sub

    ''' <summary>
    ''' A corrupt download only restarts the USB timer; Telnet is restarted when OK is pressed on
    ''' the corrupt message.
    ''' </summary>
    Private Sub ftpCom_FTP_DatabaseCorrupt() Handles ftpCom.FTP_DatabaseCorrupt
        USBUpdate.StartTimer()
        UpdateInhalt()
    End Sub

    ''' <summary>
    ''' Success and failure of the sales download do the same: restart Telnet, reload the sales
    ''' tables and show the service menu again.
    ''' </summary>
    Private Sub ftpCom_FTP_RXUmsatz_Successed() Handles ftpCom.FTP_RXUmsatz_Successed
        Me.telnetCom.fStartCommunication()
        Me.vService_Umsatz.LoadUmsatzTables()
        ShowMenu(eMenuTyp.Service)
    End Sub

    Private Sub ftpCom_FTP_RXUmsatz_Failed() Handles ftpCom.FTP_RXUmsatz_Failed
        Me.telnetCom.fStartCommunication()
        Me.vService_Umsatz.LoadUmsatzTables()
        ShowMenu(eMenuTyp.Service)
    End Sub


    '..............................................................
    'MESSAGEBOX
    '..............................................................
    Private Sub msgBox_OKPushed() Handles msgBox.OKPushed

        ' OK on the keypad error box resets the flag, marks the data unsynchronised and restarts
        ' Telnet, so the next connection starts a new database download.
        If bTastaturError Then

            Me.ftpCom.SynchState = Ftp.eSynchState.Unsynchron
            Me.telnetCom.fStartCommunication()
            USBUpdate.StartTimer()
            Me.bTastaturError = False
            UpdateInhalt()

        Else

            ' Touch calibration writes a batch file that waits, runs tabcal.exe and then calls the
            ' enable batch. It then starts the disable batch with the runas verb and waits for
            ' that batch to exit.
            If Me.vServiceMenuNb = Service_Hauptmenu.eMenuNb.TouchCal Then

                ' WaitForExit blocks the calling thread until the batch ends.
                Dim p As New System.Diagnostics.Process
                System.IO.File.WriteAllText(gWorkPath & "\hotfix.bat", "timeout 300" & vbCrLf & "tabcal.exe" & vbCrLf & "call """ & gWorkPath & "\fbwfmgr_enable.bat""")
                p.StartInfo.FileName = gWorkPath & "\fbwfmgr_disable.bat"
                p.StartInfo.Verb = "runas"
                p.Start()

                p.WaitForExit()
            ElseIf telnetCom.Compatibility = Telnet.eCompatibility.AutomatAlt Or ftpCom.Corrupt Then
                ' After the version or corrupt update messages, OK only restarts Telnet.
                telnetCom.fStartCommunication()
            Else
                ' Any other box with an OK button, such as the tablet cleaning prompt, adds an
                ' Accept touch event.
                Me.telnetCom.TXTouchEvent += Telnet.eTouchEvent.Accept

            End If

        End If

    End Sub

    Private Sub msgBox_CancelPushed() Handles msgBox.CancelPushed
        ' Cancel on the calibration box returns to the settings screen; any other box with a
        ' Cancel button adds an Abort touch event.
        If vServiceMenuNb = Service_Hauptmenu.eMenuNb.TouchCal Then
            Me.vServiceMenuNb = Service_Hauptmenu.eMenuNb.Einstellungen
            UpdateInhalt()
        Else
            Me.telnetCom.TXTouchEvent += Telnet.eTouchEvent.Abort
        End If
    End Sub

    '..............................................................
    'USB Stick (Prestart update)
    '..............................................................
    Private Sub USBUpdate_USBStickFound(ByVal Path As String) Handles USBUpdate.USBStickFound

        ' Reacts to a USB stick found by the watcher.
        Dim proStart As System.Diagnostics.Process

        ' With USB updates disabled the stick is ignored.
        If Not gNoUSBUpdate Then

            ' Copies Prestart.exe from the stick over any existing copy in the work path.
            If IO.File.Exists(Path & "Prestart.exe") Then
                IO.File.Copy(Path & "Prestart.exe", gWorkPath & "\Prestart.exe", True)

            End If
            ' The copy in the work path is started even when the stick has no Prestart.exe, using
            ' a copy left by an earlier stick.
            proStart = Process.Start(gWorkPath & "\Prestart.exe")
        End If
    End Sub

    '..............................................................
    '  VIDEO STREAM
    '..............................................................
    Private Sub GrafikDataStream_VlcPlaying() Handles gDataStream.VlcMediaStatePlaying
        ' Sets the placeholder state to Connected before UpdateInhalt, so its texts match when it
        ' is shown again later.
        gNoDataStream._DataStreamSourceState = GrafikNoDataStream.eDataStreamSourceState.Connected
        If Not DataStreamPlaying Then
            DataStreamPlaying = True
        End If
        ' UpdateInhalt redraws the current screen, and in the Ready state SetGrafik_Automat now
        ' picks the stream view because DataStreamPlaying is True.
        Me.UpdateInhalt()
        RaiseEvent RefreshWindow()
        ' Each start of playback restarts the five refreshes described at the timer setup.
        DataStreamRefreshWindowCounter = 5
        DataStreamRefreshWindowTimer.Start()
    End Sub
    ''' <summary>
    ''' Paused keeps the source as Connected but clears the playing flag, so the placeholder is
    ''' shown and the refresh timer stops.
    ''' </summary>
    Private Sub GrafikDataStream_VlcPaused() Handles gDataStream.VlcMediaStatePaused
        gNoDataStream._DataStreamSourceState = GrafikNoDataStream.eDataStreamSourceState.Connected
        If DataStreamPlaying Then
            DataStreamPlaying = False
        End If
        Me.UpdateInhalt()
        RaiseEvent RefreshWindow()
        DataStreamRefreshWindowTimer.Stop()
    End Sub
    ''' <summary>
    ''' Disconnected works like paused but marks the source as disconnected for the placeholder.
    ''' </summary>
    Private Sub GrafikDataStream_VlcDisconnected() Handles gDataStream.VlcMediaStateDisconnected
        gNoDataStream._DataStreamSourceState = GrafikNoDataStream.eDataStreamSourceState.Disconnected
        If DataStreamPlaying Then
            DataStreamPlaying = False
        End If
        Me.UpdateInhalt()
        RaiseEvent RefreshWindow()
        DataStreamRefreshWindowTimer.Stop()
    End Sub
    ''' <summary>
    ''' Tick handler of the refresh timer: it raises RefreshWindow while the counter is above 0,
    ''' decrementing it each time, and stops the timer on the first tick with the counter at 0.
    ''' </summary>
    Private Sub GrafikDataStream_RefreshWindow()
        If DataStreamRefreshWindowCounter > 0 Then
            RaiseEvent RefreshWindow()
            DataStreamRefreshWindowCounter -= 1
        Else
            DataStreamRefreshWindowTimer.Stop()
        End If
    End Sub
End Class
