' The controller link (Telnet.vb) against the machine stand-in: the startup text and the 77-byte
' state frames parsed into the program's state, the 21-byte replies with their product fields,
' touch events and Get/Set data commands, as Grafik_Automat's jobs use them.
Public Class TelnetTests

    ''' <summary>Start and version label: the startup text (C5.84/B5.84) makes the link compatible; frames and replies follow.</summary>
    <Fact>
    Sub Startuptext_macht_die_Verbindung_kompatibel()
        Using m As New Maschine("--standort", "Bahnhof")
            Dim meldungen As Integer = 0
            Dim t As Telnet = m.NeuerTelnet()
            AddHandler t.ConnectionStateChanged, Sub() meldungen += 1
            Assert.True(Warten(Function() t.Connected AndAlso t.RXCPUMainState = Telnet.eCPUMainState.Ready))
            Assert.Equal(1, meldungen)
            Assert.Equal(Telnet.eCompatibility.Kompatibel, t.Compatibility)
            Assert.Equal("C5.84", t.RXKonfigVers)
            Assert.Equal("B5.84", t.RXAutomatenSW)
            Assert.Equal("Bahnhof", t.RXWelcomeStandort)
            Assert.Equal(65535, t.RXCredit)
            ' Each frame is answered with a 21-byte reply, which the stand-in prints.
            Assert.True(m.Gesehen("Touch: MenuState=0 Event=0 ProdNb=0 TastIndex=0 Zucker=100 Milch=100 Kaffee=100 Portionen=1"))
        End Using
    End Sub

    ''' <summary>Version messages: a newer configuration is reported, an older machine stops the link.</summary>
    <Fact>
    Sub Andere_Version_meldet_Automat_neu_oder_alt()
        Using m As New Maschine("--konf", "C5.85")
            Dim t As Telnet = m.NeuerTelnet()
            Assert.True(Warten(Function() t.Compatibility <> Telnet.eCompatibility.Disconnected))
            Assert.Equal(Telnet.eCompatibility.AutomatNeu, t.Compatibility)
            Assert.Equal("C5.85", t.RXKonfigVers)
        End Using
        Using m As New Maschine("--sw", "B5.83")
            Dim t As Telnet = m.NeuerTelnet()
            Assert.True(Warten(Function() t.Compatibility <> Telnet.eCompatibility.Disconnected))
            Assert.Equal(Telnet.eCompatibility.AutomatAlt, t.Compatibility)
            ' The touch stops polling and closes the socket.
            Assert.True(m.Gesehen("Getrennt"))
        End Using
    End Sub

    ''' <summary>Status line: soft errors, credit, payment states and a payment-system display message.</summary>
    <Fact>
    Sub Statuszeile_liest_Kredit_Fehler_und_Zahlsystemmeldung()
        Using m As New Maschine()
            Dim t As Telnet = m.Verbinden()
            m.Eingabe("3=0", "4=2", "5=2", "6=1", "11=1", "12=1", "13=44", "14=8", "15=3")
            Dim zeile1 As String = "Bitte zahlen".PadRight(16)
            Dim zeile2 As String = "Danke".PadRight(16)
            For i As Integer = 0 To 15
                m.Eingabe((35 + i) & "=" & AscW(zeile1(i)), (56 + i) & "=" & AscW(zeile2(i)))
            Next
            m.Eingabe("34=30")
            Assert.True(Warten(Function() t.RXDisplayMsgRequest.displayTime100ms = 30))
            Assert.Equal(Telnet.eSoftError.Lid2Defekt Or Telnet.eSoftError.BoilerHeiztAuf Or Telnet.eSoftError.KeineImpFlow, t.RXSoftError)
            Assert.Equal(Telnet.eCreditState.Freiverkauf, t.RXCreditState)
            Assert.Equal(300, t.RXCredit)
            Assert.Equal(Telnet.eVendState.Barpreise, t.RXVendState)
            Assert.Equal(Telnet.eReadyState.LowCredit, t.RXReadyState)
            Assert.Equal(zeile1, t.RXDisplayMsgRequest.RowOne)
            Assert.Equal(zeile2, t.RXDisplayMsgRequest.RowTwo)
        End Using
    End Sub

    ''' <summary>Hard-error screen: the error and its number (taken when the error changes).</summary>
    <Fact>
    Sub Hardfehler_mit_Fehlernummer()
        Using m As New Maschine()
            Dim t As Telnet = m.Verbinden()
            Dim meldungen As Integer = 0
            AddHandler t.RXHardErrorChanged, Sub() meldungen += 1
            m.Eingabe("8=1", "9=2", "7=12", "0=4")
            Assert.True(Warten(Function() t.RXCPUMainState = Telnet.eCPUMainState.HardError))
            Assert.Equal(Telnet.eHardError.SWError, t.RXHardError)
            Assert.Equal(258, t.RXErrNb)
            Assert.Equal(1, meldungen)
        End Using
    End Sub

    ''' <summary>Message screens: USB stick full or write error, tablet cleaning with OK/Cancel, night setback.</summary>
    <Fact>
    Sub Meldungen_USB_Reinigung_Nachtabsenkung()
        Using m As New Maschine()
            Dim t As Telnet = m.Verbinden()
            m.Eingabe("10=8")
            Assert.True(Warten(Function() (t.RXUSBState And Telnet.eUSBState.StickVoll) <> 0))
            m.Eingabe("10=4")
            Assert.True(Warten(Function() (t.RXUSBState And Telnet.eUSBState.WriteError) <> 0))
            m.Eingabe("10=0", "2=1", "0=6")
            Assert.True(Warten(Function() t.RXCPUMainState = Telnet.eCPUMainState.Reinigung))
            Assert.Equal(Telnet.eCleanState.TablReinGedrueckt, t.RXCleanState)
            ' OK and Cancel of the message box (Grafik_Automat.msgBox_OKPushed/CancelPushed).
            t.TXTouchEvent += Telnet.eTouchEvent.Accept
            Assert.True(m.Gesehen("Touch: MenuState=0 Event=4 "))
            t.TXTouchEvent += Telnet.eTouchEvent.Abort
            Assert.True(m.Gesehen("Touch: MenuState=0 Event=8 "))
            m.Eingabe("2=0", "0=2")
            Assert.True(Warten(Function() t.RXCPUMainState = Telnet.eCPUMainState.Nachtabsenkung))
        End Using
    End Sub

    ''' <summary>
    ''' Service screens: the service handshake, the Get commands of Optionen and Einstellungen, the Set
    ''' commands the screens send (echoed by the stand-in, values over five bytes), and the menu exit.
    ''' </summary>
    <Fact>
    Sub Service_Handshake_und_Datenbefehle()
        Using m As New Maschine()
            Dim t As Telnet = m.Verbinden()
            Dim antworten As New List(Of KeyValuePair(Of Telnet.eDataCmd, Double))
            AddHandler t.RXDataCmdChanged, Sub()
                                               If t.RXDataCmd <> Telnet.eDataCmd.NoCommand Then antworten.Add(New KeyValuePair(Of Telnet.eDataCmd, Double)(t.RXDataCmd, t.RXData))
                                           End Sub
            Dim antwort = Function(cmd As Telnet.eDataCmd) antworten.Last(Function(a) a.Key = cmd).Value

            ' MainState Menu with MenuState Passwort; the touch answers Aktiv (Grafik_Automat.UpdateInhalt).
            m.Eingabe("menu")
            Assert.True(Warten(Function() t.RXCPUMainState = Telnet.eCPUMainState.Menu AndAlso t.RXMenuState = Telnet.eCPUMenuState.Passwort))
            t.TXTouchMenuState = Telnet.eTouchMenuState.Aktiv
            Assert.True(Warten(Function() t.RXMenuState = Telnet.eCPUMenuState.Aktiv))

            ' Service_Optionen.RefreshData and Service_Einstellungen.RefreshData.
            For Each cmd As Telnet.eDataCmd In {Telnet.eDataCmd.GetDurchflussmenge, Telnet.eDataCmd.GetAutomatencode, Telnet.eDataCmd.GetAufstellcode,
                                                Telnet.eDataCmd.GetPortionen, Telnet.eDataCmd.GetDatum, Telnet.eDataCmd.GetZeit}
                t.fSetTXData(cmd, 0)
            Next
            Assert.True(Warten(Function() antworten.Count >= 6))
            Assert.Equal(450.0, antwort(Telnet.eDataCmd.GetDurchflussmenge))
            Assert.Equal(123456.0, antwort(Telnet.eDataCmd.GetAutomatencode))
            Assert.Equal(12345.0, antwort(Telnet.eDataCmd.GetAufstellcode))
            ' Date as BCD 0xDDMMYYYY, as Service_Einstellungen reads it.
            Dim heute As DateTime = DateTime.Now
            Assert.Equal(Convert.ToInt64(heute.ToString("ddMMyyyy"), 16), CLng(antwort(Telnet.eDataCmd.GetDatum)))

            ' Set commands, as the screens build them; the largest needs the fifth byte.
            Dim befehle As New List(Of KeyValuePair(Of Telnet.eDataCmd, Double)) From {
                New KeyValuePair(Of Telnet.eDataCmd, Double)(Telnet.eDataCmd.SetAutomatencode, 654321),
                New KeyValuePair(Of Telnet.eDataCmd, Double)(Telnet.eDataCmd.SetZeit, &H1234),
                New KeyValuePair(Of Telnet.eDataCmd, Double)(Telnet.eDataCmd.SetPrice, 2 * 2 ^ 24 + 1 * 2 ^ 16 + 250),
                New KeyValuePair(Of Telnet.eDataCmd, Double)(Telnet.eDataCmd.SetParValue, 103 * 65536 + 20),
                New KeyValuePair(Of Telnet.eDataCmd, Double)(Telnet.eDataCmd.SetDosValue, 300 * 2 ^ 24 + 5 * 2 ^ 16 + 1500)}
            antworten.Clear()
            For Each b In befehle
                t.fSetTXData(b.Key, b.Value)
            Next
            Assert.True(Warten(Function() antworten.Count >= befehle.Count))
            For Each b In befehle
                Assert.Equal(b.Value, antwort(b.Key))
            Next
            ' The controller keeps what was set: the Gets return it.
            antworten.Clear()
            t.fSetTXData(Telnet.eDataCmd.GetAutomatencode, 0)
            t.fSetTXData(Telnet.eDataCmd.GetZeit, 0)
            Assert.True(Warten(Function() antworten.Count >= 2))
            Assert.Equal(654321.0, antwort(Telnet.eDataCmd.GetAutomatencode))
            Assert.Equal(CDbl(&H1234), antwort(Telnet.eDataCmd.GetZeit))

            ' The left arrow on the main menu: MenuExit, the machine goes back to Ready.
            t.TXTouchMenuState = Telnet.eTouchMenuState.MenuExit
            Assert.True(Warten(Function() t.RXCPUMainState = Telnet.eCPUMainState.Ready AndAlso t.RXMenuState = Telnet.eCPUMenuState.Idle))
        End Using
    End Sub

    ''' <summary>Diagnosis: the telemetry bytes 23-33 the graphs poll, and a product test (RezepturStart) running in service.</summary>
    <Fact>
    Sub Diagnose_Telemetrie_und_Produkttest()
        Using m As New Maschine()
            Dim t As Telnet = m.Verbinden()
            m.Eingabe("23=85", "24=90", "25=12", "26=7", "27=30", "28=40", "29=1", "30=1", "31=55", "32=3", "33=4", "menu")
            Assert.True(Warten(Function() t.RXHeatReason = Telnet.eHeatReason.Comp60s AndAlso t.RXMenuState = Telnet.eCPUMenuState.Passwort))
            Assert.Equal(85, t.RXTempFB)
            Assert.Equal(90, t.RXTempI)
            Assert.Equal(12, t.RXIKolben)
            Assert.Equal(7, t.RXIMuehle)
            Assert.Equal(30, t.RXKolbenSchwelle)
            Assert.Equal(40, t.RXImax)
            Assert.Equal(Telnet.eKolbenState.Up, t.RXKolbenState)
            Assert.Equal(Telnet.eHeatState.Heizen, t.RXHeatState)
            Assert.Equal(55, t.RXHeatEnergy)
            Assert.Equal(3, t.RXHeatDeath)
            t.TXTouchMenuState = Telnet.eTouchMenuState.Aktiv
            Assert.True(Warten(Function() t.RXMenuState = Telnet.eCPUMenuState.Aktiv))
            ' Product test from the keypad in Diagnose (Grafik_Automat.KeypadProductClicked): RezepturStart.
            t.TXProdNb = 4
            t.TXTouchMenuState = Telnet.eTouchMenuState.RezepturStart
            Assert.True(Warten(Function() t.RXMenuState = Telnet.eCPUMenuState.Rezeptur AndAlso t.RXPrepState = Telnet.ePrepState.ZubereitungLaeuft))
            ' The touch answers Aktiv once the recipe runs (Grafik_Automat.UpdateInhalt).
            t.TXTouchMenuState = Telnet.eTouchMenuState.Aktiv
            Assert.True(Warten(Function() t.RXPrepState = Telnet.ePrepState.GetraenkEntnehmen))
            Assert.True(Warten(Function() t.RXMenuState = Telnet.eCPUMenuState.Aktiv AndAlso t.RXPrepState = Telnet.ePrepState.Idle))
        End Using
    End Sub

End Class
