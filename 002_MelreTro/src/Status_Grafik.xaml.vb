' Drives a two-line status area and a credit readout from the state values that a Telnet object
' has received. Update is called from outside with that object and the current service menu. It
' fills two texts for the first line and one text for the second line, and it sets the credit
' labels. A 2000 ms timer alternates the first line between its two texts. Assigning
' DisplayMessageRequest takes over both lines for a set time: it pauses the alternation and keeps
' Update from writing the second line until a second timer puts the saved texts back.
Imports System.Windows
Imports System.Windows.Media

Public Class Status_Grafik
    ''' <summary>
    ''' When False, Update returns without touching any text or label, so everything keeps its last
    ''' value until the flag is set again.
    ''' </summary>
    Private vVisible As Boolean
    ''' <summary>
    ''' Calls ToggleStatus on each tick and is switched off while a display message is shown.
    ''' </summary>
    Private vDispToggleTimer As New System.Windows.Threading.DispatcherTimer
    ''' <summary>
    ''' The first line's alternating texts: slot 0 holds the ready or fault heading and slot 1 the
    ''' detailed message. ToggleStatus skips a slot that is empty.
    ''' </summary>
    Private vStatusTexte(2) As String
    ''' <summary>
    ''' The last second-line text worked out by Update, kept apart from the label so that
    ''' DisplayMessageRequestStop can restore it after a message has covered the label.
    ''' </summary>
    Private vStatus2Text As String
    Private vData As Produktwahl_Daten
    Private vDisplayMessageRequest As Telnet.DisplayMsgRequest
    Private vDisplayMessageRequestTimer As New System.Windows.Threading.DispatcherTimer
    ''' <summary>
    ''' True while a display message owns the labels; Update still keeps vStatus2Text current but
    ''' leaves Label_Status2 alone.
    ''' </summary>
    Private vShowMdbDisplayMessageRequest As Boolean
    ''' <summary>
    ''' Chooses the slot ToggleStatus shows next: False shows slot 0 and True shows slot 1.
    ''' </summary>
    Private vToggle As Boolean = False

    Public Sub New()
        InitializeComponent()

        vVisible = True
        vShowMdbDisplayMessageRequest = False

        For i = 0 To 1
            vStatusTexte(i) = ""
        Next

        Label_Kredit.Content = fGetText(eTextNb.Credit)
        Label_Status1.Content = ""
        Label_Status2.Content = fGetText(eTextNb.KeinZahlsystem)
        vStatus2Text = fGetText(eTextNb.KeinZahlsystem)

        Label_Kredit.Visibility = Visibility.Collapsed
        Label_KreditValue.Visibility = Visibility.Hidden

        ' The TimeSpan arguments are days, hours, minutes, seconds and milliseconds, so each tick
        ' comes after 2000 ms.
        vDispToggleTimer.Interval = New System.TimeSpan(0, 0, 0, 0, 2000)
        AddHandler vDispToggleTimer.Tick, AddressOf ToggleStatus
        vDispToggleTimer.Start()

        vDisplayMessageRequest = Nothing
        ' The message timer's interval is taken from each request when it starts, so only its
        ' handler is wired here.
        AddHandler vDisplayMessageRequestTimer.Tick, AddressOf DisplayMessageRequestStop
    End Sub

    Private Sub DisplayMessageRequestStop()
        vDisplayMessageRequestTimer.Stop()
        vShowMdbDisplayMessageRequest = False

        ' Flipping vToggle here cancels the flip inside ToggleStatus, so the first line shows the
        ' text it had before the message and the alternation stays in step. For example, False is
        ' set to True, ToggleStatus takes its True branch, shows slot 1 and sets the flag back to
        ' False.
        vToggle = Not vToggle
        ToggleStatus()

        Label_Status1.Foreground = Brushes.Red
        Label_Status2.Content = vStatus2Text
        ' Setting IsEnabled to True starts the toggle timer again, so the next change comes a full
        ' interval later.
        vDispToggleTimer.IsEnabled = True
    End Sub

    ''' <summary>
    ''' Reads the duration and both rows from vDisplayMessageRequest, so that field must be set
    ''' first. Stopping the message timer first lets a new request replace one still on screen and
    ''' start its countdown again.
    ''' </summary>
    Private Sub DisplayMessageRequestStart()
        vDisplayMessageRequestTimer.Stop()
        vDispToggleTimer.IsEnabled = False

        ' displayTime100ms counts tenths of a second, so a value of 25 gives 2500 ms.
        vDisplayMessageRequestTimer.Interval = New System.TimeSpan(0, 0, 0, 0, CInt(100 * vDisplayMessageRequest.displayTime100ms))
        vShowMdbDisplayMessageRequest = True

        ' The first line takes the second line's colour so both message rows look alike. Stop sets
        ' it back to red.
        Label_Status1.Foreground = Label_Status2.Foreground
        Label_Status1.Content = vDisplayMessageRequest.RowOne
        Label_Status2.Content = vDisplayMessageRequest.RowTwo

        vDisplayMessageRequestTimer.Start()
    End Sub

    ''' <summary>
    ''' Shows the slot that vToggle names and then flips the flag. If that slot is empty the other
    ''' one is shown, so a single non-empty text stays in place and two empty slots give an empty
    ''' line.
    ''' </summary>
    Private Sub ToggleStatus()
        If vToggle = False Then
            vToggle = True
            If vStatusTexte(0) = "" Then
                Label_Status1.Content = vStatusTexte(1)
            Else
                Label_Status1.Content = vStatusTexte(0)
            End If
        Else
            vToggle = False
            If vStatusTexte(1) = "" Then
                Label_Status1.Content = vStatusTexte(0)
            Else
                Label_Status1.Content = vStatusTexte(1)
            End If
        End If
    End Sub

    Public Sub Update(ByVal telnetCom As Telnet, ByVal ServiceMenuNb As Service_Hauptmenu.eMenuNb)
        If vVisible = True Then
            ' The ready text goes into slot 0 only when the DontSpeak bit is set and the credit
            ' state is Zahlsystem. Otherwise slot 0 is cleared, and a fault below may fill it
            ' again.
            If (telnetCom.RXVendState And Telnet.eVendState.DontSpeak) > 0 And _
                telnetCom.RXCreditState = Telnet.eCreditState.Zahlsystem Then
                vStatusTexte(0) = fGetText(eTextNb.Bereit)
            Else
                vStatusTexte(0) = ""
            End If

            ' Checks the RXSoftError bits in a fixed priority and shows only the first one set.
            ' With both BohnenLeer and Bohnen1Leer set, only BohnenLeer appears. The first three
            ' faults also put the fault heading into slot 0; the later ones leave slot 0 as set
            ' above. When no bit matches, slot 1 is cleared.
            If (telnetCom.RXSoftError And Telnet.eSoftError.KeineImpFlow) > 0 Then
                vStatusTexte(0) = fGetText(eTextNb.STOERUNG)
                vStatusTexte(1) = fGetText(eTextNb.Kein_Impulsfluss)
            ElseIf (telnetCom.RXSoftError And Telnet.eSoftError.BohnenLeer) > 0 Then
                vStatusTexte(0) = fGetText(eTextNb.STOERUNG)
                vStatusTexte(1) = fGetText(eTextNb.BohnenLeer)
            ElseIf (telnetCom.RXSoftError And Telnet.eSoftError.KolbenBewegtNicht) > 0 Then
                vStatusTexte(0) = fGetText(eTextNb.STOERUNG)
                vStatusTexte(1) = fGetText(eTextNb.Kolben_bewegt_sich_nicht)
            ElseIf (telnetCom.RXSoftError And Telnet.eSoftError.Bohnen1Leer) > 0 Then
                vStatusTexte(1) = fGetText(eTextNb.Bohnen_1_Leer)
            ElseIf (telnetCom.RXSoftError And Telnet.eSoftError.Bohnen2Leer) > 0 Then
                vStatusTexte(1) = fGetText(eTextNb.Bohnen_2_Leer)
            ElseIf (telnetCom.RXSoftError And Telnet.eSoftError.RaehmliLeer) > 0 Then
                vStatusTexte(1) = fGetText(eTextNb.Raehmliwerk_leer)
            ElseIf (telnetCom.RXSoftError And Telnet.eSoftError.Wartung1) > 0 Then
                vStatusTexte(1) = fGetText(eTextNb.Wartung_faellig)
            ElseIf (telnetCom.RXSoftError And Telnet.eSoftError.Wartung2) > 0 Then
                ' With the parameter at 1, both slots get a two-part maintenance text, which
                ' replaces any ready text in slot 0.
                If fGetParValue(eParNb.Wartung2_Status_Anzeigen) = 1 Then
                    vStatusTexte(0) = fGetText(eTextNb.WartungFaellig_1)
                    vStatusTexte(1) = fGetText(eTextNb.WartungFaellig_2)
                Else
                    vStatusTexte(1) = fGetText(eTextNb.Wartung_2_faellig)
                End If
            ElseIf (telnetCom.RXSoftError And Telnet.eSoftError.SchieberKlemmt) > 0 Then
                vStatusTexte(1) = fGetText(eTextNb.Schieber_klemmt)
            ElseIf (telnetCom.RXSoftError And Telnet.eSoftError.BoilerHeiztAuf) > 0 Then
                vStatusTexte(1) = fGetText(eTextNb.Boiler_heizt_auf)
            ElseIf (telnetCom.RXSoftError And Telnet.eSoftError.VerkaufOhneBecher) > 0 Then
                vStatusTexte(1) = fGetText(eTextNb.Verkauf_ohne_Becher_nicht_erlaubt)
            ElseIf (telnetCom.RXSoftError And Telnet.eSoftError.Becher1Leer) > 0 Then
                vStatusTexte(1) = fGetText(eTextNb.TopCup_leer1)
            ElseIf (telnetCom.RXSoftError And Telnet.eSoftError.Becher2Leer) > 0 Then
                vStatusTexte(1) = fGetText(eTextNb.TopCup_leer2)
            ElseIf (telnetCom.RXSoftError And Telnet.eSoftError.BecherEntnehmen) > 0 Then
                vStatusTexte(1) = fGetText(eTextNb.Becher_entnehmen)
            ElseIf (telnetCom.RXSoftError And Telnet.eSoftError.Lid1Leer) > 0 Then
                vStatusTexte(1) = fGetText(eTextNb.TopLid_leer1)
            ElseIf (telnetCom.RXSoftError And Telnet.eSoftError.Lid2Leer) > 0 Then
                vStatusTexte(1) = fGetText(eTextNb.TopLid_leer2)
            ElseIf (telnetCom.RXSoftError And Telnet.eSoftError.Lid1Defekt) > 0 Then
                vStatusTexte(1) = fGetText(eTextNb.TopLid_defekt1)
            ElseIf (telnetCom.RXSoftError And Telnet.eSoftError.Lid2Defekt) > 0 Then
                vStatusTexte(1) = fGetText(eTextNb.TopLid_defekt2)
            Else
                vStatusTexte(1) = ""
            End If

            ' Second line. Main, ready or menu states that have no branch here leave vStatus2Text
            ' at its previous value.
            If telnetCom.RXCPUMainState = Telnet.eCPUMainState.Ready Then
                If telnetCom.RXReadyState = Telnet.eReadyState.LowCredit Then
                    ' The product comes from the Data property, and its Zucker value picks which
                    ' price the price string gives: False for zero, True otherwise.
                    If vData.Vorwahl_Data.Zucker = 0 Then
                        vStatus2Text = fGetText(eTextNb.Preis) & " " & fGetPreisString(vData, False) & " " & fGetWaehrung()
                    Else
                        vStatus2Text = fGetText(eTextNb.Preis) & " " & fGetPreisString(vData, True) & " " & fGetWaehrung()
                    End If
                ElseIf telnetCom.RXReadyState = Telnet.eReadyState.VerkaufNichtMoeglich Then
                    vStatus2Text = fGetText(eTextNb.Verkauf_nicht_moeglich)
                ElseIf telnetCom.RXReadyState = Telnet.eReadyState.ProduktUngueltig Then
                    vStatus2Text = fGetText(eTextNb.Ungueltige_Angaben)
                ElseIf telnetCom.RXReadyState = Telnet.eReadyState.Idle Then
                    ' Every credit state has a branch here.
                    If telnetCom.RXCreditState = Telnet.eCreditState.Zahlsystem Or telnetCom.RXCreditState = Telnet.eCreditState.Token Then
                        ' And binds tighter than Or. Any credit other than 65535, or a set
                        ' MediumInserted bit, asks for a drink choice; otherwise payment is requested.
                        If telnetCom.RXCredit <> 65535 Or telnetCom.RXVendState And Telnet.eVendState.MediumInserted Then
                            vStatus2Text = fGetText(eTextNb.Getraenkewahl)
                        Else
                            vStatus2Text = fGetText(eTextNb.Zahlsystem_einschieben)
                        End If
                    ElseIf telnetCom.RXCreditState = Telnet.eCreditState.Freiverkauf Or telnetCom.RXCreditState = Telnet.eCreditState.Testwahl Then
                        vStatus2Text = fGetText(eTextNb.Getraenkewahl)
                    ElseIf telnetCom.RXCreditState = Telnet.eCreditState.KeinZahlsystem Then
                        vStatus2Text = fGetText(eTextNb.KeinZahlsystem)
                    End If
                End If
            ElseIf telnetCom.RXCPUMainState = Telnet.eCPUMainState.Zubereitung Then
                vStatus2Text = fGetText(eTextNb.Zubereitung)
            ElseIf telnetCom.RXCPUMainState = Telnet.eCPUMainState.Menu Then
                If telnetCom.RXMenuState = Telnet.eCPUMenuState.Idle Then
                    vStatus2Text = ""
                ElseIf telnetCom.RXMenuState = Telnet.eCPUMenuState.Passwort Then
                    vStatus2Text = fGetText(eTextNb.Passwort_eingeben)
                ElseIf telnetCom.RXMenuState = Telnet.eCPUMenuState.Nullen Then
                    vStatus2Text = fGetText(eTextNb.Nullen)
                ElseIf telnetCom.RXMenuState = Telnet.eCPUMenuState.Aktiv Then
                    If ServiceMenuNb = Service_Hauptmenu.eMenuNb.Hauptmenu Then
                        vStatus2Text = ""
                    ElseIf ServiceMenuNb = Service_Hauptmenu.eMenuNb.Zahlsysteme Then
                        vStatus2Text = fGetKonfText(eKonfTextNb.ZahlsystemManagement)
                    ElseIf ServiceMenuNb = Service_Hauptmenu.eMenuNb.Preise Then
                        vStatus2Text = fGetKonfText(eKonfTextNb.Preise)
                    ElseIf ServiceMenuNb = Service_Hauptmenu.eMenuNb.Kalibrierung Then
                        vStatus2Text = fGetText(eTextNb.Kalibrierung)
                    ElseIf ServiceMenuNb = Service_Hauptmenu.eMenuNb.Einstellungen Then
                        vStatus2Text = fGetKonfText(eKonfTextNb.TechnischeEinstellungen)
                    ElseIf ServiceMenuNb = Service_Hauptmenu.eMenuNb.Zeitsteuerung Then
                        vStatus2Text = fGetKonfText(eKonfTextNb.Zeitsteuerung)
                    ElseIf ServiceMenuNb = Service_Hauptmenu.eMenuNb.Rezepturen Then
                        vStatus2Text = fGetKonfText(eKonfTextNb.Ingredients_Rezepturen)
                    ElseIf ServiceMenuNb = Service_Hauptmenu.eMenuNb.Dosierung Then
                        vStatus2Text = fGetKonfText(eKonfTextNb.Dosierung)
                    ElseIf ServiceMenuNb = Service_Hauptmenu.eMenuNb.Optionen Then
                        vStatus2Text = fGetKonfText(eKonfTextNb.Optionen)
                    ElseIf ServiceMenuNb = Service_Hauptmenu.eMenuNb.Diagnose Then
                        vStatus2Text = fGetKonfText(eKonfTextNb.Diagnose)
                    ElseIf ServiceMenuNb = Service_Hauptmenu.eMenuNb.Umsatz Then
                        vStatus2Text = fGetText(eTextNb.Umsatz_loeschen)
                    End If
                ElseIf telnetCom.RXMenuState = Telnet.eCPUMenuState.Rezeptur Then
                    vStatus2Text = fGetText(eTextNb.Zubereitung)
                End If
            End If

            ' While a display message is running, only the saved text changes;
            ' DisplayMessageRequestStop shows it later.
            If vShowMdbDisplayMessageRequest = False Then
                Label_Status2.Content = vStatus2Text
            End If

            ' In the service menu the credit area shows the service key text instead of an amount.
            If telnetCom.RXCPUMainState = Telnet.eCPUMainState.Menu Then
                Label_Kredit.Visibility = Visibility.Collapsed
                Label_KreditValue.Visibility = Visibility.Visible
                Label_KreditValue.Content = fGetKonfText(eKonfTextNb.ServiceKey)

            Else
                If telnetCom.RXCreditState = Telnet.eCreditState.Zahlsystem Then
                    ' The And gives a non-zero number when NoDisplay is set, and If treats any
                    ' non-zero number as True.
                    If telnetCom.RXVendState And Telnet.eVendState.NoDisplay Then
                        Label_Kredit.Visibility = Visibility.Collapsed
                        Label_KreditValue.Visibility = Visibility.Visible
                        Label_KreditValue.Content = fGetText(eTextNb.Beliebige_Taste)

                    Else
                        ' 65535 hides the credit, matching the check in the Idle ready-state
                        ' branch.
                        If telnetCom.RXCredit = 65535 Then
                            ' Collapsed frees the caption's layout space, while Hidden keeps the
                            ' value label's space, so the layout does not shift when the credit
                            ' comes back.
                            Label_Kredit.Visibility = Visibility.Collapsed
                            Label_KreditValue.Visibility = Visibility.Hidden
                        Else
                            Label_Kredit.Visibility = Visibility.Visible
                            Label_KreditValue.Visibility = Visibility.Visible
                            ' RXCredit counts hundredths, so 250 is shown as 2.50 followed by the
                            ' currency text. Format uses the current culture's decimal separator.
                            Label_KreditValue.Content = Format(telnetCom.RXCredit / 100, "0.00") & " " & fGetWaehrung()
                        End If
                    End If
                Else
                    ' Zahlsystem is handled above, so every credit state left has a branch here.
                    If telnetCom.RXCreditState = Telnet.eCreditState.Freiverkauf Or telnetCom.RXCreditState = Telnet.eCreditState.Token Then
                        Label_Kredit.Visibility = Visibility.Collapsed
                        Label_KreditValue.Visibility = Visibility.Visible
                        Label_KreditValue.Content = fGetText(eTextNb.Credit_SPiele)
                    ElseIf telnetCom.RXCreditState = Telnet.eCreditState.Testwahl Then
                        Label_Kredit.Visibility = Visibility.Collapsed
                        Label_KreditValue.Visibility = Visibility.Visible
                        Label_KreditValue.Content = fGetText(eTextNb.Testwahl)
                    ElseIf telnetCom.RXCreditState = Telnet.eCreditState.KeinZahlsystem Then
                        Label_Kredit.Visibility = Visibility.Collapsed
                        Label_KreditValue.Visibility = Visibility.Hidden
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The product whose price the LowCredit branch of Update shows; Update reads it there, so it
    ''' should be assigned before that state can occur.
    ''' </summary>
    Public Property Data() As Produktwahl_Daten
        Get
            Return vData
        End Get
        Set(ByVal value As Produktwahl_Daten)
            vData = value
        End Set
    End Property

    ''' <summary>
    ''' Hiding also hides both credit labels. Showing restores only the two status lines; the credit
    ''' labels return on the next Update.
    ''' </summary>
    Public Property Visible() As Boolean
        Get
            Return vVisible
        End Get
        Set(ByVal value As Boolean)
            vVisible = value
            If vVisible = True Then
                Label_Status1.Visibility = Visibility.Visible
                Label_Status2.Visibility = Visibility.Visible
            Else
                Label_Status1.Visibility = Visibility.Hidden
                Label_Status2.Visibility = Visibility.Hidden
                Label_Kredit.Visibility = Visibility.Collapsed
                Label_KreditValue.Visibility = Visibility.Hidden
            End If
        End Set
    End Property

    ''' <summary>
    ''' Each assignment shows the message at once. An assignment while a message is running replaces
    ''' it and starts the countdown again.
    ''' </summary>
    Public WriteOnly Property DisplayMessageRequest() As Telnet.DisplayMsgRequest
        Set(ByVal value As Telnet.DisplayMsgRequest)
            vDisplayMessageRequest = value
            DisplayMessageRequestStart()
        End Set
    End Property
End Class
