' Stand-in for the beverage machine's controller, Telnet side (the real device is not here).
' It listens on a TCP port the way the machine does on port 23 and talks to either client:
' - default: BrineTix (001 Telnet.vb): welcome string, status blocks, 10-byte command frames;
' - --touch: MelreTro (002 Telnet.vb): startup text, 77-byte state frames, 21-byte replies.
' Every byte position is taken from those two Telnet.vb files. What it receives is printed to
' stdout, one line each, flushed. The FTP side of the machine is ftp-server.sh.
'
' Command line: mono Maschine.exe [--touch] [port] [address] [options]
'   port     default 23           address  default 127.0.0.1
'   --name TEXT      welcome columns 1-8, configuration name (default "Demo")
'   --konf TEXT      welcome columns 10-14, configuration version (default C1.00, touch C5.84)
'   --sw TEXT        welcome columns 16-20, machine software (default B4.60, touch B5.84)
'   --standort TEXT  welcome columns 22-41, site (default "Werk")
'   --nichtg3        BrineTix only: a welcome starting with "Telnet" (a machine before G3)
' In touch mode, lines on stdin change the state frame: "N=V" sets byte N to V, "ready" and
' "menu" are shortcuts (see TouchSeite.Befehl).

Module Programm

    Private ReadOnly AusgabeSperre As New Object

    Public Touch As Boolean = False
    Public WelcomeName As String = "Demo"
    Public WelcomeKonf As String = ""
    Public WelcomeSW As String = ""
    Public WelcomeStandort As String = "Werk"
    Public NichtG3 As Boolean = False

    Sub Main(ByVal args() As String)
        Dim Port As Integer = 23
        Dim Adresse As String = "127.0.0.1"
        Dim Positionen As New List(Of String)

        Dim i As Integer = 0
        While i < args.Length
            Select Case args(i)
                Case "--touch" : Touch = True
                Case "--nichtg3" : NichtG3 = True
                Case "--name" : i += 1 : WelcomeName = args(i)
                Case "--konf" : i += 1 : WelcomeKonf = args(i)
                Case "--sw" : i += 1 : WelcomeSW = args(i)
                Case "--standort" : i += 1 : WelcomeStandort = args(i)
                Case Else : Positionen.Add(args(i))
            End Select
            i += 1
        End While
        If Positionen.Count > 0 Then Port = CInt(Positionen(0))
        If Positionen.Count > 1 Then Adresse = Positionen(1)
        If WelcomeKonf = "" Then WelcomeKonf = If(Touch, "C5.84", "C1.00")
        If WelcomeSW = "" Then WelcomeSW = If(Touch, "B5.84", "B4.60")

        Dim Listener As New TcpListener(IPAddress.Parse(Adresse), Port)
        Listener.Start()
        Ausgabe(String.Format("Maschine ({0}) hoert auf {1}:{2}, Willkommen ""{3}""",
                              If(Touch, "Touchscreen", "Konfigurator"), Adresse, Port, WillkommenText()))

        If Touch Then
            Dim Eingabe As New Thread(AddressOf TouchSeite.EingabeLesen)
            Eingabe.IsBackground = True
            Eingabe.Start()
        End If

        Do
            Dim Client As TcpClient = Listener.AcceptTcpClient()
            Client.NoDelay = True
            Dim Verbindung As New Thread(AddressOf Bedienen)
            Verbindung.IsBackground = True
            Verbindung.Start(Client)
        Loop
    End Sub

    Private Sub Bedienen(ByVal Objekt As Object)
        Dim Client As TcpClient = CType(Objekt, TcpClient)
        Try
            Ausgabe("Verbunden: " & Client.Client.RemoteEndPoint.ToString)
            If Touch Then
                TouchSeite.Bedienen(Client)
            Else
                KonfiguratorSeite.Bedienen(Client)
            End If
        Catch ex As Exception
            ' A socket closed by the client ends the connection here.
        End Try
        Client.Close()
        Ausgabe("Getrennt")
    End Sub

    ''' <summary>
    ''' One line to stdout, flushed at once so a reader of a redirected stdout sees it.
    ''' </summary>
    Sub Ausgabe(ByVal Text As String)
        SyncLock AusgabeSperre
            Console.Out.WriteLine(Text)
            Console.Out.Flush()
        End SyncLock
    End Sub

    ''' <summary>
    ''' The welcome text in the columns both Telnet.vb files read with Mid (1-based): name 1-8,
    ''' configuration version 10-14, software 16-20, site 22-41.
    ''' </summary>
    Function WillkommenText() As String
        If NichtG3 And Not Touch Then Return "Telnet " & WelcomeName
        Return WelcomeName.PadRight(8).Substring(0, 8) & " " &
               WelcomeKonf.PadRight(5).Substring(0, 5) & " " &
               WelcomeSW.PadRight(5).Substring(0, 5) & " " &
               WelcomeStandort.PadRight(20).Substring(0, 20)
    End Function

    ''' <summary>
    ''' The welcome as the machine's display charset sends it: 001 Telnet.vb maps 225, 239 and 245
    ''' back to ä, ö and ü; every other character goes as one Latin-1 byte. Ends with CR LF.
    ''' </summary>
    Function WillkommenBytes() As Byte()
        Dim Text As String = WillkommenText() & vbCrLf
        Dim Bytes() As Byte = Encoding.GetEncoding(28591).GetBytes(Text)
        For i As Integer = 0 To Text.Length - 1
            Select Case Text(i)
                Case "ä"c : Bytes(i) = 225
                Case "ö"c : Bytes(i) = 239
                Case "ü"c : Bytes(i) = 245
            End Select
        Next
        Return Bytes
    End Function

    ''' <summary>
    ''' True once the peer has closed the connection.
    ''' </summary>
    Function Geschlossen(ByVal Client As TcpClient) As Boolean
        Return Client.Client.Poll(0, SelectMode.SelectRead) AndAlso Client.Available = 0
    End Function

    Function HexText(ByVal Bytes() As Byte, ByVal Start As Integer, ByVal Anzahl As Integer) As String
        Return BitConverter.ToString(Bytes, Start, Anzahl).Replace("-", " ")
    End Function

End Module
