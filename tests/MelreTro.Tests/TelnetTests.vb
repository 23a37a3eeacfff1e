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

    ''' <summary>
    ''' State frames as the status line, the hard-error and message screens and the diagnosis read them:
    ''' soft errors, credit, payment states, a payment-system message, the hard error with its number
    ''' (taken when the error changes), USB and cleaning states, and the telemetry bytes 23-33.
    ''' </summary>
    <Fact>
    Sub Zustandsrahmen_fuer_Statuszeile_Hardfehler_Meldungen_und_Diagnose()
        Using m As New Maschine()
            Dim t As Telnet = m.Verbinden()
            m.Eingabe("3=0", "4=2", "5=2", "6=1", "11=1", "12=1", "13=44", "14=8", "15=3", "8=1", "9=2", "7=12", "0=4", "10=8", "2=1",
                      "23=85", "24=90", "25=12", "26=7", "27=30", "28=40", "29=1", "30=1", "31=55", "32=3", "33=4")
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
            Assert.Equal({zeile1, zeile2}, {t.RXDisplayMsgRequest.RowOne, t.RXDisplayMsgRequest.RowTwo})
            Assert.Equal(Telnet.eCPUMainState.HardError, t.RXCPUMainState)
            Assert.Equal(Telnet.eHardError.SWError, t.RXHardError)
            Assert.Equal(258, t.RXErrNb)
            Assert.Equal(Telnet.eUSBState.StickVoll, t.RXUSBState)
            Assert.Equal(Telnet.eCleanState.TablReinGedrueckt, t.RXCleanState)
            Assert.Equal({85, 90, 12, 7, 30, 40, 55, 3}, {t.RXTempFB, t.RXTempI, t.RXIKolben, t.RXIMuehle, t.RXKolbenSchwelle, t.RXImax, t.RXHeatEnergy, t.RXHeatDeath})
            Assert.Equal(Telnet.eKolbenState.Up, t.RXKolbenState)
            Assert.Equal(Telnet.eHeatState.Heizen, t.RXHeatState)
            Assert.Equal(Telnet.eHeatReason.Comp60s, t.RXHeatReason)
        End Using
    End Sub

    ''' <summary>
    ''' The reply to each frame carries the touch's menu state and selection (the product number over
    ''' two bytes); a touch event goes out in one reply only.
    ''' </summary>
    <Fact>
    Sub Antwort_traegt_Auswahl_und_Ereignis_einmal()
        Using m As New Maschine()
            Dim t As Telnet = m.Verbinden()
            t.TXTouchMenuState = Telnet.eTouchMenuState.Aktiv
            t.TXProdNb = 300
            t.TXTastIndex = 5
            t.TXZucker = 20
            t.TXMilch = 30
            t.TXKaffee = 40
            t.TXPortionen = 2
            t.TXMuehle = 2
            t.TXISternKaffee = 1
            t.TXZaehler = 3
            t.TXPriceNb = 6
            t.TXOptionen = Telnet.eTouchOptions.NoCup
            t.TXTouchEvent += Telnet.eTouchEvent.VendGo
            Dim auswahl As String = " ProdNb=300 TastIndex=5 Zucker=20 Milch=30 Kaffee=40 Portionen=2 Muehle=2 ISternKaffee=1 Zaehler=3 PriceNb=6 Optionen=1"
            Assert.True(m.Gesehen("Touch: MenuState=1 Event=1" & auswahl), String.Join(" | ", m.Zeilen()))
            Assert.True(m.Gesehen("Touch: MenuState=1 Event=0" & auswahl))
        End Using
    End Sub

    ''' <summary>
    ''' Data commands of the service screens: queued commands go out one per reply with their value
    ''' over five bytes, and the controller's answers are read back with theirs.
    ''' </summary>
    <Fact>
    Sub Datenbefehle_mit_fuenf_Byte_Werten()
        Using m As New Maschine()
            Dim t As Telnet = m.Verbinden()
            Dim antworten As New List(Of String)
            AddHandler t.RXDataCmdChanged, Sub()
                                               If t.RXDataCmd <> Telnet.eDataCmd.NoCommand Then antworten.Add(t.RXDataCmd.ToString() & " " & t.RXData)
                                           End Sub
            Dim dosierung As Double = 300 * 2 ^ 24 + 5 * 2 ^ 16 + 1500
            t.fSetTXData(Telnet.eDataCmd.SetAutomatencode, 654321)
            t.fSetTXData(Telnet.eDataCmd.SetDosValue, dosierung)
            Assert.True(m.Gesehen("Datenbefehl 18 (SetAutomatencode) Wert 654321 "))
            Assert.True(m.Gesehen("Datenbefehl 23 (SetDosValue) Wert " & dosierung & " "))
            Assert.True(Warten(Function() antworten.Count >= 2))
            Assert.Equal({"SetAutomatencode 654321", "SetDosValue " & dosierung}, antworten)
        End Using
    End Sub

End Class
