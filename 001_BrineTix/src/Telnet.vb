' Polls a machine over TCP from a 100 ms Windows Forms timer and classifies it by its welcome
' text. For machines that use the frame protocol, it answers every received packet with a command
' frame. fStartCommunication resets the state and starts the timer, and each tick runs fPoll_RXTX,
' which connects on demand and reads whatever is available. Setting TXData stores the payload and
' runs one poll at once. On the timer path, ConnectionStateChanged and RXStatusChanged are raised
' on the UI thread.
Imports System.IO
Imports System.Net.Sockets
Imports System.Windows.Forms

Public Class Telnet

#Region "Declarations"
    'mögliche externe Zustände
    Public Enum eStatus
        Idle = 0
        Done = 1
    End Enum

    'mögliche Kompatibilitäten
    Public Enum eCompatibility
        Disconnected
        NichtG3
        OhneTelnetProtoll
        MitTelnetProtokoll
    End Enum

    'mögliche Automatentypen
    Public Enum eTelnetTyp
        No
        Touchscreen
        Konfigurator
    End Enum

    'mögliche Kommandos
    Public Enum eCommand
        No
        UmsatzPeriodeReset
        UmsatzAbsolutReset
        DateAndTimeSet
    End Enum

#End Region

#Region "Property Definitions"
    Public ReadOnly Property Connected() As Boolean
        Get
            Return vConnected
        End Get
    End Property

    Public ReadOnly Property Compatibility() As eCompatibility
        Get
            Return vCompatibility
        End Get
    End Property

    Public ReadOnly Property RXWelcomeKonf() As String
        Get
            Return vWelcomeKonf
        End Get
    End Property

    Public ReadOnly Property RXWelcomeStandort() As String
        Get
            Return vWelcomeStandort
        End Get
    End Property

    Public ReadOnly Property RXAutomatenSW() As String
        Get
            Return vAutomatenSW
        End Get
    End Property

    Public ReadOnly Property RXKonfigVers() As String
        Get
            Return vKonfigVers
        End Get
    End Property

    Public ReadOnly Property RXStatus() As eStatus
        Get
            Return vRXStatus
        End Get
    End Property

    Public Property TXCommand() As eCommand
        Get
            Return vTXCommand
        End Get
        Set(ByVal value As eCommand)
            vTXCommand = value
        End Set
    End Property

    Public Property TXData() As Byte()
        Get
            Return vTxData
        End Get
        Set(ByVal value As Byte())
            vTxData = value
            ' Runs one poll pass at once; in protocol mode the payload still goes out only in the
            ' reply written after the next received frame.
            fPoll_RXTX(Nothing, Nothing)
        End Set
    End Property
#End Region

#Region "Declaration property fields"
    Private vTXCommand As eCommand
    Private vTxData As Byte()
    Private vRXStatus As eStatus
    Private vConnected As Boolean
    Private vWelcomeKonf As String
    Private vWelcomeStandort As String
    Private vAutomatenSW As String
    Private vKonfigVers As String
    Private vCompatibility As eCompatibility
#End Region

#Region "Declaration local fields"
    Private networkStream As NetworkStream
    Private tcpClient As TcpClient
    Private connectResult As IAsyncResult
    ''' <summary>
    ''' Both arrays are declared with upper bounds, so readBytes holds 1025 bytes and writeBytes
    ''' holds 11, of which only the first 10 are sent.
    ''' </summary>
    Private readBytes(1024) As Byte             'Empfangs-Void
    Private writeBytes(10) As Byte              'Antwort-Void
    ''' <summary>
    ''' Counts poll passes in a row that had no data or no connection; past 30 the socket is
    ''' dropped, which is about 3.1 s at the 100 ms tick.
    ''' </summary>
    Private Timeout As Integer
#End Region

#Region "Declare internal Timer"
    Dim TelnetTimer As System.Windows.Forms.Timer = New System.Windows.Forms.Timer
#End Region

#Region "Declare custom Events"
    'Routine muss die Form implementieren
    Public Event ConnectionStateChanged()

    'Routine muss die Form implementieren
    Public Event RXStatusChanged()
#End Region

#Region "Private methods that handles the object"

    'Constructor
    Public Sub New()
        InitVariables()
        TelnetTimer.Interval = 100
        AddHandler TelnetTimer.Tick, AddressOf fPoll_RXTX
    End Sub

    Private Sub InitVariables()
        vTXCommand = eCommand.No
        vRXStatus = eStatus.Idle
        vWelcomeKonf = ""
        vWelcomeStandort = ""
        vAutomatenSW = ""
        vKonfigVers = ""
        vConnected = False
        vCompatibility = BrineTix.Telnet.eCompatibility.Disconnected
    End Sub

    Public Sub fStartCommunication()
        InitVariables()
        TelnetTimer.Start()
    End Sub

    Public Sub fStopCommunication()
        TelnetTimer.Stop()
        If Not IsNothing(tcpClient) Then
            tcpClient.Close()
            tcpClient = Nothing
        End If
    End Sub

    Private Sub fSaveRXData(ByVal readBytes() As Byte)
        ' Only the first received byte carries the status, and it is cast to eStatus without a
        ' range check. The event fires only when the value changes, so repeated identical frames
        ' stay silent.
        If vRXStatus <> readBytes(0) Then
            vRXStatus = CType(readBytes(0), eStatus)
            RaiseEvent RXStatusChanged()
        End If
    End Sub


    Private Sub fSaveTXData(ByRef writeBytes() As Byte)
        Dim i As Integer : i = 0
        ' Frame layout: byte 0 is 0x02, byte 1 is the command code, then the TXData bytes follow.
        ' For example, DateAndTimeSet with a 3-byte payload gives 02 03 d0 d1 d2, and payload
        ' bytes that do not fit the buffer are dropped.
        writeBytes(i) = &H2 : i = i + 1
        writeBytes(i) = CByte(vTXCommand) : i = i + 1

        If Not vTxData Is Nothing Then
            For Each b As Byte In vTxData
                If i < writeBytes.Length Then
                    writeBytes(i) = b
                    i = i + 1
                End If
            Next

        End If
    End Sub

    Private Sub fPoll_RXTX(ByVal e As Object, ByVal sender As System.EventArgs)
        Dim vlocalCompatibility As Integer


        ' A fresh client starts a non-blocking connect and resets the idle count; later passes
        ' only check Connected until the connect completes or the count runs out.
        If IsNothing(tcpClient) Then
            tcpClient = New TcpClient
            connectResult = tcpClient.BeginConnect(My.Settings.Maschine_Adresse, My.Settings.Telnet_Port, Nothing, Nothing)
            Timeout = 0
        End If

        If tcpClient.Connected Then
            If tcpClient.Available Then
                Try

                networkStream = tcpClient.GetStream
                ' The read is capped at the buffer size. The buffer is cleared first and only the
                ' bytes of this read are decoded below.
                Array.Clear(readBytes, 0, readBytes.Length)
                Dim readCount As Integer = networkStream.Read(readBytes, 0, Math.Min(tcpClient.Available, readBytes.Length))

                ' Until the machine is known to use the protocol, any received data is parsed as a
                ' welcome text. Non-protocol results close the socket, so each new connection is
                ' probed again.
                If vCompatibility = eCompatibility.Disconnected Or vCompatibility = eCompatibility.NichtG3 Or vCompatibility = eCompatibility.OhneTelnetProtoll Then
                    Call fReplaceSpecChars(readBytes)
                    Dim P_String As String = System.Text.Encoding.Default.GetString(readBytes, 0, readCount)
                    ' LSet pads or cuts the text to 6 characters, so only a welcome that starts
                    ' exactly with Telnet marks the machine as NichtG3 and blanks all fields.
                    If StrComp(LSet(P_String, 6), "Telnet") = 0 Then
                        vAutomatenSW = "-"
                        vWelcomeKonf = "-"
                        vKonfigVers = "-"
                        vWelcomeStandort = "-"
                        vCompatibility = eCompatibility.NichtG3
                    Else
                        ' Fixed 1-based positions in the welcome: characters 1-8 hold the Konf
                        ' text, 10-14 the configuration version, 16-20 the software version, and
                        ' 22-41 the location with trailing blanks removed.
                        vAutomatenSW = Mid(P_String, 16, 5)
                        vKonfigVers = Mid(P_String, 10, 5)
                        vWelcomeKonf = Mid(P_String, 1, 8)
                        vWelcomeStandort = RTrim(Mid(P_String, 22, 20))
                        Dim Help As String = ReplaceEx(vAutomatenSW, {"B", ".", ",", ""})
                        If IsNumeric(Help) Then vlocalCompatibility = CInt(Help) Else vlocalCompatibility = 0


                        ' The cleaned software version decides the mode. A value of 461 reaches
                        ' 460 and switches to protocol mode, while 455 or any non-numeric text
                        ' (taken as 0) does not. In protocol mode, the first command frame is sent
                        ' right after the welcome.
                        If vlocalCompatibility >= 460 Then
                            vCompatibility = eCompatibility.MitTelnetProtokoll
                            vConnected = True
                            RaiseEvent ConnectionStateChanged()
                            fSaveTXData(writeBytes)
                            networkStream = tcpClient.GetStream
                            networkStream.Write(writeBytes, 0, 10)
                        Else
                            vCompatibility = eCompatibility.OhneTelnetProtoll
                        End If
                    End If
                    ' Non-protocol machines count as connected, but the socket is closed at once;
                    ' the next pass reconnects and reads a new welcome.
                    If vCompatibility <> eCompatibility.MitTelnetProtokoll Then
                        vConnected = True
                        tcpClient.Close()
                        tcpClient = Nothing
                        RaiseEvent ConnectionStateChanged()
                    End If
                ElseIf vCompatibility = eCompatibility.MitTelnetProtokoll Then
                    fSaveRXData(readBytes)
                    fSaveTXData(writeBytes)
                    networkStream = tcpClient.GetStream
                    networkStream.Write(writeBytes, 0, 10)
                End If
                Timeout = 0
                Catch ex As IOException
                    ' Connection lost: reach the limit below so the connection is closed and reset.
                    Timeout = 31
                End Try
            Else
                Timeout = Timeout + 1
            End If
        Else
            Timeout = Timeout + 1
        End If
        'Timeout Max
        If Timeout > 30 Then
            ' Clearing the client makes the next pass reconnect. Resetting compatibility to
            ' Disconnected makes the next data be parsed as a welcome again.
            tcpClient.Close()
            tcpClient = Nothing
            vConnected = False
            vCompatibility = eCompatibility.Disconnected
            RaiseEvent ConnectionStateChanged()
        End If
    End Sub

    Private Sub fReplaceSpecChars(ByRef Bytes() As Byte)

        Dim _ATSpecCharsTable As New DataSet_TexteTableAdapters.T_SpecCharsTableAdapter
        ' The language is read from parameter 55 on every call and selects the replacement rows
        ' used for bytes 128 to 135.
        Dim Language As Integer = CInt(New DataSet_BrauG3TableAdapters.T_ParTableAdapter().GetRowByParNb(55).Rows(0)("ParVal"))
        For i As Integer = 0 To Bytes.Length - 1
            ' ä, ö, ü kleiner schreiben
            If Bytes(i) = 225 Then
                Bytes(i) = 228
            ElseIf Bytes(i) = 245 Then
                Bytes(i) = 252
            ElseIf Bytes(i) = 239 Then
                Bytes(i) = 246
            ElseIf Bytes(i) >= 128 And Bytes(i) <= 135 Then
                Dim CharArray() As Byte = CType(_ATSpecCharsTable.GetRowsByLangAndPlace(Language, Bytes(i)).Rows(0)("Reference"), Byte())
                Bytes(i) = CharArray(0)
            End If

        Next

    End Sub

#End Region

End Class
