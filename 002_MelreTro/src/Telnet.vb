' Keeps a polled TCP link to the machine controller at the address and port from My.Settings and
' turns its binary frames into typed state for the touchscreen. A 20 ms DispatcherTimer drives
' fPoll_RXTX, which connects lazily. It decodes each 77-byte packet through fSaveRXData into RX
' fields and change events, and treats any other packet as startup text carrying version and
' location strings. After every received packet it answers with a 21-byte frame built by
' fSaveTXData from the TX properties, plus at most one command taken from a ring filled by
' fSetTXData. Callers run fStartCommunication first and fStopCommunication to end polling.
Imports System.Net.Sockets
Imports System.Text
Imports System.Windows.Threading

Public Class Telnet
    ''' <summary>
    ''' Slot count used by the TX ring: both indices wrap to 0 on reaching it. One slot always stays
    ''' empty to tell a full ring from an empty one, so at most 15 commands can wait.
    ''' </summary>
    Private Const TELNET_TX_BUF_LEN = 16

    Public Delegate Sub CallbackDataCmd(dataCmd As eDataCmd, data As Double)

    'RX ENUMS
    Public Enum eCPUMainState
        Init
        Ready
        Nachtabsenkung
        Menu
        HardError
        Zubereitung
        Reinigung
    End Enum


    Public Enum ePrepState
        Idle
        ZubereitungLaeuft
        Vorwaermen
        Vorspuelen
        BecherUnterstellen
        GetraenkEntnehmen
        BoilerHeiztAuf
    End Enum


    Public Enum eCleanState
        Idle
        TablReinGedrueckt
        TablReinLaeuft
        AutSpuelung
    End Enum


    ''' <summary>
    ''' Bit flags decoded from RX bytes 3 to 6, most significant first, so several warnings can be
    ''' active at once. Example: bytes 0, 0, 2, 1 give 2*256 + 1 = 513, which is BoilerHeiztAuf
    ''' (512) together with KeineImpFlow (1).
    ''' </summary>
    Public Enum eSoftError
        NoError = 0
        KeineImpFlow = 2 ^ 0
        Bohnen1Leer = 2 ^ 1
        Bohnen2Leer = 2 ^ 2
        BohnenLeer = 2 ^ 3
        RaehmliLeer = 2 ^ 4
        Wartung1 = 2 ^ 5
        Wartung2 = 2 ^ 6
        KolbenBewegtNicht = 2 ^ 7
        SchieberKlemmt = 2 ^ 8
        BoilerHeiztAuf = 2 ^ 9
        Becher1Leer = 2 ^ 10
        Becher2Leer = 2 ^ 11
        BecherEntnehmen = 2 ^ 12
        KeinTouchscreen = 2 ^ 13
        Lid1Leer = 2 ^ 14
        Lid2Leer = 2 ^ 15
        Lid1Defekt = 2 ^ 16
        Lid2Defekt = 2 ^ 17
        VerkaufOhneBecher = 2 ^ 18
    End Enum


    ''' <summary>
    ''' A single code from RX byte 7, numbered 0 to 12 in declaration order rather than as flags.
    ''' Its detail number RXErrNb travels in bytes 8 and 9.
    ''' </summary>
    Public Enum eHardError
        NoError = 0
        HardwareIncompatible
        TransferIncomplete
        NoSDCard
        AbtropschaleVoll
        BechermagazinLeer
        SchieberKlemmt
        BoilerFBUeberhitzt
        BoilerIUeberhitzt
        FuehlerbruchFB
        FuehlerbruchInstant
        Boilerfuellung
        SWError
    End Enum


    ''' <summary>
    ''' Decoded from RX byte 10. The first three values count 0, 1, 2, while WriteError and
    ''' StickVoll are the single bits 4 and 8.
    ''' </summary>
    Public Enum eUSBState
        Idle
        Update
        Auslesen
        WriteError = 2 ^ 2
        StickVoll = 2 ^ 3
    End Enum


    Public Enum eCreditState
        Zahlsystem
        Freiverkauf
        Testwahl
        Token
        KeinZahlsystem
    End Enum


    ''' <summary>
    ''' Bit flags decoded from RX byte 14. Idle is the value with no bit set.
    ''' </summary>
    Public Enum eVendState
        Idle
        NoChange = 2 ^ 0
        MediumInserted = 2 ^ 1
        NoDisplay = 2 ^ 2
        Barpreise = 2 ^ 3
        CH1Preise = 2 ^ 4
        CH2Preise = 2 ^ 5
        LadenFailed = 2 ^ 6
        ''' <summary>
        ''' The one bit left in the byte. Status_Grafik shows the ready text only while it is set.
        ''' </summary>
        DontSpeak = 2 ^ 7
    End Enum


    Public Enum eReadyState
        Idle
        VerkaufNichtMoeglich
        VerkaufErfolgreich
        LowCredit
        ProduktUngueltig
    End Enum


    Public Enum eCPUMenuState
        Idle
        Passwort
        Nullen
        Aktiv
        Rezeptur
    End Enum


    ''' <summary>
    ''' Command code exchanged in both directions, as RX byte 17 and TX byte 15. Get codes run 0 to
    ''' 7 and Set codes start at 16, so the two groups occupy separate ranges of one byte.
    ''' </summary>
    Public Enum eDataCmd
        NoCommand
        GetDurchflussmenge
        GetPortionen
        GetAutomatencode
        GetAufstellcode
        GetPasswort
        GetZeit
        GetDatum
        SetDurchflussmenge = 16
        SetPortionen
        SetAutomatencode
        SetAufstellcode
        SetPasswort
        SetZeit
        SetDatum
        SetDosValue
        SetParValue
        SetCoins
        SetPrice
        SetProdPrice
        SetUmsatz
        SetDbValue
    End Enum


    ''' <summary>
    ''' Decoded from RX byte 33 on every frame, without a change event.
    ''' </summary>
    Public Enum eHeatReason
        Decrement
        FlowControl
        TempComp
        Comp30s
        Comp60s
        Comp120s
        Preheat
    End Enum


    ''' <summary>
    ''' Decoded from RX byte 30 on every frame, without a change event.
    ''' </summary>
    Public Enum eHeatState
        Idle
        Heizen
        Totzeit
    End Enum


    ''' <summary>
    ''' Decoded from RX byte 29 on every frame, without a change event.
    ''' </summary>
    Public Enum eKolbenState
        Off
        Up
        Down
    End Enum


    ''' <summary>
    ''' Text the controller asks to show. The duration byte is RX byte 34, and the two 16-character
    ''' rows follow it. The rows are refreshed only when the duration is nonzero.
    ''' </summary>
    Public Structure DisplayMsgRequest
        Public displayTime100ms As UInt32
        Public RowOne As String
        Public RowTwo As String
    End Structure

    ''' <summary>
    ''' Last decoded values of the incoming touchscreen frame; only InitVariables and fSaveRXData
    ''' write them.
    ''' </summary>
    Private vRXCPUMainState As eCPUMainState
    Private vRXPrepState As ePrepState
    Private vRXCleanState As eCleanState
    Private vRXSoftError As eSoftError
    Private vRXHardError As eHardError
    Private vRXErrNb As Integer
    Private vRXUSBState As eUSBState
    Private vRXCreditState As eCreditState
    Private vRXCredit As Integer
    Private vRXVendState As eVendState
    Private vRXReadyState As eReadyState
    Private vRXMenuState As eCPUMenuState
    Private vRXDataCmd As eDataCmd
    Private vRXData As Double
    Private vRXTempFB As Integer
    Private vRXTempI As Integer
    Private vRXIKolben As Integer
    Private vRXIMuehle As Integer
    Private vRXKolbenSchwelle As Integer
    Private vRXImax As Integer
    Private vRXKolbenState As eKolbenState
    Private vRXHeatState As eHeatState
    Private vRXHeatEnergy As Integer
    Private vRXHeatDeath As Integer
    Private vRXHeatReason As eHeatReason
    Private vRXDisplayMsgRequest As DisplayMsgRequest

    ''' <summary>
    ''' The RX properties expose those fields read-only. Values without a matching event, such as
    ''' temperatures and heater data, change silently and are only seen by reading them.
    ''' </summary>
    ReadOnly Property RXCPUMainState() As eCPUMainState
        Get
            Return vRXCPUMainState
        End Get
    End Property
    ReadOnly Property RXPrepState() As ePrepState
        Get
            Return vRXPrepState
        End Get
    End Property
    ReadOnly Property RXCleanState() As eCleanState
        Get
            Return vRXCleanState
        End Get
    End Property
    ReadOnly Property RXSoftError() As eSoftError
        Get
            Return vRXSoftError
        End Get
    End Property
    ReadOnly Property RXHardError() As eHardError
        Get
            Return vRXHardError
        End Get
    End Property
    ReadOnly Property RXErrNb() As Integer
        Get
            Return vRXErrNb
        End Get
    End Property
    ReadOnly Property RXUSBState() As eUSBState
        Get
            Return vRXUSBState
        End Get
    End Property
    ReadOnly Property RXCreditState() As eCreditState
        Get
            Return vRXCreditState
        End Get
    End Property
    ReadOnly Property RXCredit() As Integer
        Get
            Return vRXCredit
        End Get
    End Property
    ReadOnly Property RXVendState() As eVendState
        Get
            Return vRXVendState
        End Get
    End Property
    ReadOnly Property RXReadyState() As eReadyState
        Get
            Return vRXReadyState
        End Get
    End Property
    ReadOnly Property RXMenuState() As eCPUMenuState
        Get
            Return vRXMenuState
        End Get
    End Property
    ReadOnly Property RXDataCmd() As eDataCmd
        Get
            Return vRXDataCmd
        End Get
    End Property
    ReadOnly Property RXData() As Double
        Get
            Return vRXData
        End Get
    End Property
    ReadOnly Property RXTempFB() As Integer
        Get
            Return vRXTempFB
        End Get
    End Property
    ReadOnly Property RXTempI() As Integer
        Get
            Return vRXTempI
        End Get
    End Property
    ReadOnly Property RXIKolben() As Integer
        Get
            Return vRXIKolben
        End Get
    End Property
    ReadOnly Property RXIMuehle() As Integer
        Get
            Return vRXIMuehle
        End Get
    End Property
    ReadOnly Property RXKolbenSchwelle() As Integer
        Get
            Return vRXKolbenSchwelle
        End Get
    End Property
    ReadOnly Property RXHeatReason() As eHeatReason
        Get
            Return vRXHeatReason
        End Get
    End Property
    ReadOnly Property RXHeatEnergy() As Integer
        Get
            Return vRXHeatEnergy
        End Get
    End Property
    ReadOnly Property RXHeatDeath() As Integer
        Get
            Return vRXHeatDeath
        End Get
    End Property
    ReadOnly Property RXHeatState() As eHeatState
        Get
            Return vRXHeatState
        End Get
    End Property
    ReadOnly Property RXKolbenState() As eKolbenState
        Get
            Return vRXKolbenState
        End Get
    End Property
    ReadOnly Property RXImax() As Integer
        Get
            Return vRXImax
        End Get
    End Property
    ''' <summary>
    ''' Returns a copy of the structure, so changing the result leaves the stored request as it was.
    ''' </summary>
    ReadOnly Property RXDisplayMsgRequest() As DisplayMsgRequest
        Get
            Return vRXDisplayMsgRequest
        End Get
    End Property


    ''' <summary>
    ''' Result of comparing the reported versions with the supported reference. Disconnected is also
    ''' restored by InitVariables and by the timeout and failure paths of fPoll_RXTX.
    ''' </summary>
    Public Enum eCompatibility
        Disconnected
        Kompatibel
        AutomatNeu
        AutomatAlt
    End Enum

    ''' <summary>
    ''' Identifies the sender: fSaveTXData puts Touchscreen in byte 0 of every outgoing frame.
    ''' </summary>
    Public Enum eTelnetTyp
        No
        Touchscreen
        Konfigurator
    End Enum

    ''' <summary>
    ''' Connection flag as seen by the version check. It becomes True only after a startup packet
    ''' passes the compatibility block in fPoll_RXTX, not when the socket merely connects.
    ''' </summary>
    Private vConnected As Boolean
    Private vWelcomeKonf As String
    Private vWelcomeStandort As String
    Private vAutomatenSW As String
    Private vKonfigVers As String
    Private vCompatibility As eCompatibility

    ReadOnly Property Connected As Boolean
        Get
            ' With the global gNoKonfigUpdate set, the link is reported up regardless of the
            ' socket.
            If (gNoKonfigUpdate = True) Then Return True Else Return vConnected
        End Get
    End Property
    ReadOnly Property Compatibility As eCompatibility
        Get
            Return vCompatibility
        End Get
    End Property
    ''' <summary>
    ''' The four startup strings are cut from fixed positions of a non-77-byte packet and stay empty
    ''' until one arrives.
    ''' </summary>
    ReadOnly Property RXWelcomeKonf() As String
        Get
            Return vWelcomeKonf
        End Get
    End Property
    ReadOnly Property RXWelcomeStandort() As String
        Get
            Return vWelcomeStandort
        End Get
    End Property
    ReadOnly Property RXAutomatenSW() As String
        Get
            Return vAutomatenSW
        End Get
    End Property
    ReadOnly Property RXKonfigVers() As String
        Get
            Return vKonfigVers
        End Get
    End Property

#Region "TX variables"
    'TX ENUMS and variables
    Public Enum eTouchMenuState
        Idle
        Aktiv
        RezepturStart
        BoilerFuellen
        MenuExit
    End Enum
    ''' <summary>
    ''' Each TX value is sent as a single byte, so only values from 0 to 255 fit.
    ''' </summary>
    Enum eMuehle
        Keine
        Muehle1
        Muehle2
    End Enum
    Enum eZaehler
        Keiner
        Zaehler1
        Zaehler2
        Zaehler230V
        Zaehler1und2
    End Enum
    ''' <summary>
    ''' Normal, NoCup and Portioniert count 0 to 2, while the two cup sizes sit on separate bits 4
    ''' and 8.
    ''' </summary>
    Enum eTouchOptions
        Normal
        NoCup
        Portioniert
        Becher_L = 4
        Becher_S = 8
    End Enum
    ''' <summary>
    ''' Idle is 0 and VendGo is 1; the other events are separate bits from 4 to 32.
    ''' </summary>
    Enum eTouchEvent
        Idle
        VendGo
        Accept = 4
        Abort = 8
        Beep = 16
        ReloadDb = 32
    End Enum
    ''' <summary>
    ''' Outgoing state copied into every reply frame. Values persist between frames, except the
    ''' touch event, which fSaveTXData resets to Idle after sending it once.
    ''' </summary>
    Private vTXTouchMenuState As eTouchMenuState
    Private vTXTouchEvent As eTouchEvent
    Private vTXProdNb As Integer
    Private vTXTastIndex As Integer
    Private vTXZucker As Integer
    Private vTXMilch As Integer
    Private vTXKaffee As Integer
    Private vTXPortionen As Integer
    Private vTXMuehle As eMuehle
    Private vTXISternKaffee As Integer
    Private vTXZaehler As eZaehler
    Private vTXPriceNb As Integer
    Private vTXOptionen As eTouchOptions
    ''' <summary>
    ''' Parallel arrays forming the TX command ring; slot i holds a command code and its numeric
    ''' argument together.
    ''' </summary>
    Private vTXDataCmd(TELNET_TX_BUF_LEN) As eDataCmd
    Private vTXData(TELNET_TX_BUF_LEN) As Double
    ''' <summary>
    ''' vTXBufWrite is the next free slot and vTXBufRead the next slot to send. The ring is empty
    ''' when the two are equal.
    ''' </summary>
    Private vTXBufWrite As Integer
    Private vTXBufRead As Integer
    ''' <summary>
    ''' The TX properties only store the value, which goes out with the next frame built by
    ''' fSaveTXData.
    ''' </summary>
    Public WriteOnly Property TXTouchMenuState() As eTouchMenuState
        Set(ByVal value As eTouchMenuState)
            vTXTouchMenuState = value
        End Set
    End Property
    Public Property TXTouchEvent() As eTouchEvent
        Get
            Return vTXTouchEvent
        End Get
        Set(ByVal value As eTouchEvent)
            vTXTouchEvent = value
            ' Setting an event also runs a poll at once, but that poll only replies if a packet is
            ' already waiting. Otherwise the event goes out with a later reply or through
            ' ForceSending.
            fPoll_RXTX()
        End Set
    End Property
    ''' <summary>
    ''' Sent as two bytes, high then low, so values up to 65535 fit.
    ''' </summary>
    Public WriteOnly Property TXProdNb() As Integer
        Set(ByVal value As Integer)
            vTXProdNb = value
        End Set
    End Property
    Public WriteOnly Property TXTastIndex() As Integer
        Set(ByVal value As Integer)
            vTXTastIndex = value
        End Set
    End Property
    Public WriteOnly Property TXZucker() As Integer
        Set(ByVal value As Integer)
            vTXZucker = value
        End Set
    End Property
    Public WriteOnly Property TXMilch() As Integer
        Set(ByVal value As Integer)
            vTXMilch = value
        End Set
    End Property
    Public WriteOnly Property TXKaffee() As Integer
        Set(ByVal value As Integer)
            vTXKaffee = value
        End Set
    End Property
    Public WriteOnly Property TXPortionen() As Integer
        Set(ByVal value As Integer)
            vTXPortionen = value
        End Set
    End Property
    Public WriteOnly Property TXMuehle() As eMuehle
        Set(ByVal value As eMuehle)
            vTXMuehle = value
        End Set
    End Property
    Public WriteOnly Property TXISternKaffee() As Integer
        Set(ByVal value As Integer)
            vTXISternKaffee = value
        End Set
    End Property
    Public WriteOnly Property TXZaehler() As eZaehler
        Set(ByVal value As eZaehler)
            vTXZaehler = value
        End Set
    End Property
    Public WriteOnly Property TXPriceNb() As Integer
        Set(ByVal value As Integer)
            vTXPriceNb = value
        End Set
    End Property
    Public WriteOnly Property TXOptionen() As eTouchOptions
        Set(ByVal value As eTouchOptions)
            vTXOptionen = value
        End Set
    End Property
#End Region
    'standard variables
    Private networkStream As NetworkStream
    ''' <summary>
    ''' Created lazily by fPoll_RXTX and set to Nothing whenever the connection is dropped, so the
    ''' next poll starts a fresh connect.
    ''' </summary>
    Private tcpClient As TcpClient
    Private connectResult As IAsyncResult
    ''' <summary>
    ''' Receive buffer indexed 0 to 1024; a touchscreen frame occupies the first 77 bytes.
    ''' </summary>
    Private readBytes(1024) As Byte
    ''' <summary>
    ''' Send buffer indexed 0 to 21, of which bytes 0 to 20 are filled and sent.
    ''' </summary>
    Private writeBytes(21) As Byte
    ''' <summary>
    ''' Counts polls that saw no data or no connection. It is reset to 0 whenever a packet is
    ''' received.
    ''' </summary>
    Private Timeout As Integer
    ''' <summary>
    ''' The DispatcherTimer ticks on the dispatcher thread that created this object, so polling,
    ''' decoding and all events run on that thread.
    ''' </summary>
    Private myDispatcherTimer As New DispatcherTimer()

    ''' <summary>
    ''' Restores RX, TX and connection state to defaults. The socket is left as it is, and the
    ''' display request keeps its last contents.
    ''' </summary>
    Private Sub InitVariables()
        If (gNoKonfigUpdate = True) Then vRXCPUMainState = eCPUMainState.Ready Else vRXCPUMainState = eCPUMainState.Init
        vRXPrepState = ePrepState.Idle
        vRXCleanState = eCleanState.Idle
        vRXSoftError = eSoftError.NoError
        vRXHardError = eHardError.NoError
        vRXErrNb = 0
        vRXUSBState = eUSBState.Idle
        vRXCreditState = eCreditState.Zahlsystem
        vRXCredit = 0
        vRXVendState = eVendState.Idle
        vRXReadyState = eReadyState.Idle
        vRXMenuState = eCPUMenuState.Idle
        vRXDataCmd = eDataCmd.NoCommand
        vRXData = 0
        vRXTempFB = 0
        vRXTempI = 0
        vRXIKolben = 0
        vRXIMuehle = 0
        vRXKolbenSchwelle = 0
        vRXImax = 0
        vRXHeatDeath = 0
        vRXHeatEnergy = 0
        vRXHeatState = eHeatState.Idle
        vRXHeatReason = eHeatReason.TempComp
        vRXKolbenState = eKolbenState.Off

        'TX ENUMS and variables
        vTXTouchMenuState = eTouchMenuState.Idle
        vTXTouchEvent = eTouchEvent.Idle
        vTXProdNb = 0
        vTXTastIndex = 0
        ' Recipe strengths start at 100, and portions and price number start at 1.
        vTXZucker = 100
        vTXMilch = 100
        vTXKaffee = 100
        vTXPortionen = 1
        vTXMuehle = eMuehle.Keine
        vTXISternKaffee = 0
        vTXZaehler = eZaehler.Keiner
        vTXPriceNb = 1
        vTXOptionen = eTouchOptions.Normal

        Dim lIndex As Integer
        ' Clears every array element, including index TELNET_TX_BUF_LEN, and empties the ring by
        ' setting both indices to 0.
        For lIndex = 0 To TELNET_TX_BUF_LEN
            vTXDataCmd(lIndex) = eDataCmd.NoCommand
            vTXData(lIndex) = 0
        Next
        vTXBufRead = 0
        vTXBufWrite = 0

        'standard variables
        vWelcomeKonf = ""
        vWelcomeStandort = ""
        vAutomatenSW = ""
        vKonfigVers = ""
        vConnected = False
        vCompatibility = eCompatibility.Disconnected
    End Sub

    ''' <summary>
    ''' Prepares state and wires the timer without starting it, so nothing connects until
    ''' fStartCommunication.
    ''' </summary>
    Sub New()
        InitVariables()

        ' With a 20 ms period, the timeout counts in fPoll_RXTX match about 0.6 s, 0.9 s and 1.2 s
        ' without packets when only the timer polls.
        myDispatcherTimer.Interval = New TimeSpan(0, 0, 0, 0, 20)
        AddHandler myDispatcherTimer.Tick, Sub()
                                               fPoll_RXTX()
                                           End Sub
    End Sub

    ''' <summary>
    ''' Resets all state and resumes polling; the first tick creates the client if none exists.
    ''' </summary>
    Public Sub fStartCommunication()
        InitVariables()
        myDispatcherTimer.Start()
    End Sub

    ''' <summary>
    ''' Stops polling and releases the socket. It calls Close directly, so a client has to exist.
    ''' </summary>
    Public Sub fStopCommunication()
        myDispatcherTimer.Stop()
        tcpClient.Close()
        tcpClient = Nothing
    End Sub

    ''' <summary>
    ''' Queues one command with its argument for later sending. Each outgoing frame carries at most
    ''' one, in queued order.
    ''' </summary>
    Public Sub fSetTXData(TXDataCmd As eDataCmd, TXData As Double)
        ' The ring is full when advancing the write index would land on the read index, including
        ' the wrap case of write 15 with read 0. Example: read 3 and write 2 means 15 commands
        ' wait, so the new one is reported through ErrorHandler and dropped.
        If (((vTXBufWrite + 1 = vTXBufRead) Or ((vTXBufRead = 0) And (vTXBufWrite + 1 = TELNET_TX_BUF_LEN)))) Then
            ErrorHandler("Code internal", "", "Telnet TX buffer overflow")
            Return
        End If

        vTXDataCmd(vTXBufWrite) = TXDataCmd
        vTXData(vTXBufWrite) = TXData
        vTXBufWrite += 1
        If (vTXBufWrite >= TELNET_TX_BUF_LEN) Then vTXBufWrite = 0
    End Sub

    ''' <summary>
    ''' Builds and writes a frame immediately, without waiting for an incoming packet.
    ''' </summary>
    Public Sub ForceSending()
        ' Building the frame dequeues one command and resets the touch event before the write is
        ' attempted.
        fSaveTXData(writeBytes)
        ' Any failure in getting the stream or writing, including having no client, is discarded,
        ' and the dequeued command is not put back.
        Try
            networkStream = tcpClient.GetStream
            networkStream.Write(writeBytes, 0, 21)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Decodes one 77-byte frame into the RX fields. State fields up to byte 17 raise their event
    ''' only when the decoded value differs from the stored one, while bytes 23 to 33 are copied
    ''' every time without events.
    ''' </summary>
    Private Sub fSaveRXData(readBytes As Byte())

        If (vRXCPUMainState <> readBytes(0)) Then
            vRXCPUMainState = readBytes(0)
            RaiseEvent RXMainStateChanged()
        End If

        If (vRXPrepState <> readBytes(1)) Then
            vRXPrepState = readBytes(1)
            RaiseEvent RXPrepStateChanged()
        End If

        If (vRXCleanState <> readBytes(2)) Then
            vRXCleanState = readBytes(2)
            RaiseEvent RXCleanStateChanged()
        End If

        ' Bytes 3 to 6 combine big-endian into one 32-bit flag value. The same formula is used for
        ' the comparison and for the store.
        If (vRXSoftError <> (readBytes(3) * 2 ^ 24 + readBytes(4) * 2 ^ 16 + readBytes(5) * 2 ^ 8 + readBytes(6))) Then
            vRXSoftError = readBytes(3) * 2 ^ 24 + readBytes(4) * 2 ^ 16 + readBytes(5) * 2 ^ 8 + readBytes(6)
            RaiseEvent RXSoftErrorChanged()
        End If

        If (vRXHardError <> readBytes(7)) Then
            vRXHardError = readBytes(7)
            ' The error number in bytes 8 and 9 is read only together with a change of the error
            ' code. With an unchanged code, RXErrNb keeps its previous number.
            vRXErrNb = readBytes(8) * 256 + readBytes(9)
            RaiseEvent RXHardErrorChanged()
        End If

        If (vRXUSBState <> readBytes(10)) Then
            vRXUSBState = readBytes(10)
            RaiseEvent RXUSBStateChanged()
        End If

        If (vRXCreditState <> readBytes(11)) Then
            vRXCreditState = readBytes(11)
            RaiseEvent RXCreditStateChanged()
        End If

        ' Credit is two bytes, high first: bytes 1 and 44 give 1*256 + 44 = 300.
        If (vRXCredit <> (readBytes(12) * 256 + readBytes(13))) Then
            vRXCredit = readBytes(12) * 256 + readBytes(13)
            RaiseEvent RXCreditChanged()
        End If

        If (vRXVendState <> readBytes(14)) Then
            vRXVendState = readBytes(14)
            RaiseEvent RXVendStateChanged()
        End If

        If (vRXReadyState <> readBytes(15)) Then
            vRXReadyState = readBytes(15)
            RaiseEvent RXReadyStateChanged()
        End If

        If (vRXMenuState <> readBytes(16)) Then
            vRXMenuState = readBytes(16)
            RaiseEvent RXMenuStateChanged()
        End If

        ' The argument is decoded only when the command code differs from the previous frame. A
        ' repeated code leaves RXData and the event untouched.
        If (vRXDataCmd <> readBytes(17)) Then
            vRXDataCmd = readBytes(17)
            ' Five bytes, most significant first, with the top byte weighted by 2^32. Example: 0,
            ' 0, 0, 3, 232 give 3*256 + 232 = 1000.
            vRXData = readBytes(18) * 2 ^ 32 + readBytes(19) * 2 ^ 24 + readBytes(20) * 2 ^ 16 + readBytes(21) * 2 ^ 8 + readBytes(22)
            RaiseEvent RXDataCmdChanged()
        End If

        ' Telemetry bytes 23 to 33 are stored raw on every frame.
        vRXTempFB = readBytes(23)
        vRXTempI = readBytes(24)
        vRXIKolben = readBytes(25)
        vRXIMuehle = readBytes(26)
        vRXKolbenSchwelle = readBytes(27)
        vRXImax = readBytes(28)
        vRXKolbenState = readBytes(29)
        vRXHeatState = readBytes(30)
        vRXHeatEnergy = readBytes(31)
        vRXHeatDeath = readBytes(32)
        vRXHeatReason = readBytes(33)

        vRXDisplayMsgRequest.displayTime100ms = readBytes(34)
        ' A zero duration ends decoding here, so RowOne and RowTwo keep their last text and no
        ' RXDispMessageRequest is raised.
        If vRXDisplayMsgRequest.displayTime100ms = 0 Then
            Return
        End If

        ' Each row is 16 bytes decoded with the system default code page. Row one spans bytes 35
        ' to 50 and row two bytes 56 to 71; bytes 51 to 55 are not read.
        vRXDisplayMsgRequest.RowOne = Encoding.Default.GetString(readBytes, 35, 16)
        vRXDisplayMsgRequest.RowTwo = Encoding.Default.GetString(readBytes, 56, 16)
        RaiseEvent RXDispMessageRequest()
    End Sub

    ''' <summary>
    ''' Fills the reply layout: fixed fields in bytes 0 to 14, then a command code and its five-byte
    ''' argument in bytes 15 to 20.
    ''' </summary>
    Private Sub fSaveTXData(ByRef writeBytes As Byte())
        writeBytes(0) = eTelnetTyp.Touchscreen
        writeBytes(1) = vTXTouchMenuState
        writeBytes(2) = vTXTouchEvent
        ' Product number goes out high byte first: 300 becomes 1 and 44.
        writeBytes(3) = vTXProdNb >> 8
        writeBytes(4) = vTXProdNb Mod 256
        writeBytes(5) = vTXTastIndex
        writeBytes(6) = vTXZucker
        writeBytes(7) = vTXMilch
        writeBytes(8) = vTXKaffee
        writeBytes(9) = vTXPortionen
        writeBytes(10) = vTXMuehle
        writeBytes(11) = vTXISternKaffee
        writeBytes(12) = vTXZaehler
        writeBytes(13) = vTXPriceNb
        writeBytes(14) = vTXOptionen

        ' An empty ring sends NoCommand with a zero argument.
        If (vTXBufRead = vTXBufWrite) Then
            writeBytes(15) = eDataCmd.NoCommand
            writeBytes(16) = 0
            writeBytes(17) = 0
            writeBytes(18) = 0
            writeBytes(19) = 0
            writeBytes(20) = 0
        Else
            writeBytes(15) = vTXDataCmd(vTXBufRead)
            ' The argument is split into five bytes, most significant first; \ is integer division
            ' and binds tighter than Mod. Example: 1000 gives 0, 0, 0, 3, 232.
            writeBytes(16) = vTXData(vTXBufRead) \ 2 ^ 32
            writeBytes(17) = vTXData(vTXBufRead) \ 2 ^ 24 Mod 256
            writeBytes(18) = vTXData(vTXBufRead) \ 2 ^ 16 Mod 256
            writeBytes(19) = vTXData(vTXBufRead) \ 2 ^ 8 Mod 256
            writeBytes(20) = vTXData(vTXBufRead) Mod 256
            ' Advancing the read index removes the command, so each queued command is sent in one
            ' frame only.
            vTXBufRead += 1
            If (vTXBufRead >= TELNET_TX_BUF_LEN) Then vTXBufRead = 0
        End If
        ' Clearing the event here means an event set through TXTouchEvent goes out in exactly one
        ' frame.
        vTXTouchEvent = eTouchEvent.Idle
    End Sub

    ''' <summary>
    ''' One poll step: make sure a client exists, read and answer a waiting packet, then run either
    ''' the version check or the timeout handling.
    ''' </summary>
    Private Sub fPoll_RXTX()
        Dim bytesAvailable As Integer
        Dim result As String
        Dim Konfig As Boolean = False

        If (IsNothing(tcpClient)) Then
            tcpClient = New TcpClient()
            ' Connects asynchronously. Connected stays False until the connection completes, and
            ' the polls until then count toward Timeout.
            connectResult = tcpClient.BeginConnect(My.Settings.Maschine_Adresse, My.Settings.Telnet_Port, Nothing, Nothing)
        End If

        If (tcpClient.Connected) Then
            bytesAvailable = tcpClient.Available
            If (bytesAvailable) Then
                networkStream = tcpClient.GetStream()
                ' Reads what is available at this moment into the start of readBytes; the 77-byte
                ' test below uses the count taken just before.
                networkStream.Read(readBytes, 0, tcpClient.Available)
                ' Packet length alone decides the type: exactly 77 bytes is a touchscreen frame,
                ' and any other size is parsed as startup text.
                If (bytesAvailable = 77) Then
                    'Touch screen data
                    fSaveRXData(readBytes)
                Else
                    'Konfig startup data
                    result = Encoding.Default.GetString(readBytes)
                    ' Mid positions are 1-based. Characters 1 to 8 are the welcome string, 10 to
                    ' 14 the configuration version, 16 to 20 the machine software version, and 22
                    ' to 41 the location with trailing spaces removed.
                    vAutomatenSW = Mid(result, 16, 5)
                    vKonfigVers = Mid(result, 10, 5)
                    vWelcomeKonf = Mid(result, 1, 8)
                    vWelcomeStandort = RTrim(Mid(result, 22, 20))
                    Konfig = True
                End If
                ' Every received packet, of either kind, is answered with one TX frame.
                fSaveTXData(writeBytes)
                networkStream = tcpClient.GetStream()
                networkStream.Write(writeBytes, 0, 21)
                Timeout = 0
            Else
                Timeout += 1
            End If
        Else
            Timeout += 1
        End If

        ' The version check runs only on a startup packet while the stored flag differs from the
        ' socket state. Once vConnected is True, further startup packets skip it.
        If (vConnected <> tcpClient.Connected And Konfig = True) Then
            vConnected = tcpClient.Connected
            Try
                ' The version strings are reduced by ReplaceEx and converted with CInt. Text that
                ' does not convert throws and is handled by the Catch block below.
                Dim actKonfigVers As Integer = CInt(ReplaceEx(vKonfigVers, "C", ".", ",", ""))
                Dim actAutomatenSW As Integer = CInt(ReplaceEx(vAutomatenSW, "B", ".", ""))
                Dim supportedSW As Integer = CInt(ReplaceEx("D5.84", "D", ".", ""))

                ' Either version above the reference marks the machine as newer. Otherwise, either
                ' version below it marks the machine as older and stops polling; only equal
                ' versions count as compatible.
                If (actAutomatenSW > supportedSW Or actKonfigVers > supportedSW) Then
                    vCompatibility = eCompatibility.AutomatNeu
                ElseIf (actAutomatenSW < supportedSW Or actKonfigVers < supportedSW) Then
                    vCompatibility = eCompatibility.AutomatAlt
                    fStopCommunication()
                Else
                    vCompatibility = eCompatibility.Kompatibel
                End If
            Catch
                ' An unparsable version drops the socket and reports the link as disconnected.
                tcpClient.Close()
                tcpClient = Nothing
                vConnected = False
                vCompatibility = eCompatibility.Disconnected
            End Try
            ' Raised for every outcome of the check, including the failure case.
            RaiseEvent ConnectionStateChanged()
        Else
            ' At 30 and 45 idle polls the socket is closed so the next poll reconnects. Timeout
            ' keeps counting across these reconnects.
            If (Timeout = 30) Then
                tcpClient.Close()
                tcpClient = Nothing
            ElseIf (Timeout = 45) Then
                tcpClient.Close()
                tcpClient = Nothing
            ElseIf (Timeout > 60) Then
                tcpClient.Close()
                tcpClient = Nothing
                vConnected = False
                vCompatibility = eCompatibility.Disconnected
                RaiseEvent ConnectionStateChanged()
                Timeout = 0
            End If
        End If
    End Sub

#Region "Communication event"
    'RX EVENTS
    Public Event RXMainStateChanged()
    ''' <summary>
    ''' Events are raised synchronously from fSaveRXData or fPoll_RXTX on the timer's thread.
    ''' </summary>
    Public Event RXPrepStateChanged()
    Public Event RXCleanStateChanged()
    Public Event RXSoftErrorChanged()
    Public Event RXHardErrorChanged()
    Public Event RXUSBStateChanged()
    Public Event RXCreditStateChanged()
    Public Event RXCreditChanged()
    Public Event RXVendStateChanged()
    Public Event RXReadyStateChanged()
    Public Event RXMenuStateChanged()
    Public Event RXDataCmdChanged()
    Public Event ConnectionStateChanged()
    Public Event RXDispMessageRequest()

#End Region
End Class
