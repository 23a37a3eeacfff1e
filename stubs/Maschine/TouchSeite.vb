' Stand-in for the machine controller's Telnet side as the touchscreen MelreTro (002 Telnet.vb)
' sees it; the real device is not here. Byte positions as in 002 Telnet.vb fSaveRXData (frame,
' controller to touch) and fSaveTXData (reply, touch to controller).
' - On connect the startup text (Programm.WillkommenBytes, not 77 bytes long, versions C5.84 and
'   B5.84 as the touch's "D5.84" needs), then one 77-byte state frame every 150 ms, each its own
'   write: the touch takes a read of exactly 77 bytes as a frame and anything else as a startup
'   text, and reconnects after 30 silent ticks of 20 ms.
' - The touch answers every block with a 21-byte reply starting with 1 (eTelnetTyp.Touchscreen;
'   BrineTix's frames start with 2, eTelnetTyp.Konfigurator). Each reply is printed when it differs
'   from the one before (the touch event and data command always print).
' - Data commands (reply byte 15, value bytes 16-20, big-endian): a Get (1-7) is answered with
'   the code in frame byte 17 and the value in bytes 18-22; a Set (16-29) is stored (16-22 are the
'   values the Gets 1-7 return) and acknowledged the same way with its own code and value. The
'   touch takes byte 17 only when it changes, so a frame with 0 follows every answer.
' - A little of the controller's state machine: the service handshake (MainState Menu with
'   MenuState Passwort, the touch answers TouchMenuState Aktiv, MenuState goes Aktiv; MenuExit
'   returns to Ready), a short preparation after the touch event VendGo, and in service the same
'   preparation as a recipe (MenuState Rezeptur) after TouchMenuState RezepturStart. Other states
'   are set from stdin (Befehl).

Module TouchSeite

    Private Const RAHMEN_LAENGE As Integer = 77
    Private Const ANTWORT_LAENGE As Integer = 21
    Private Const RAHMEN_TAKT_MS As Integer = 150
    Private Const TYP_TOUCHSCREEN As Byte = 1      ' reply byte 0, eTelnetTyp.Touchscreen

    ' Frame bytes (002 Telnet.vb fSaveRXData)
    Private Const B_MAINSTATE As Integer = 0     ' Init0 Ready1 Nachtabsenkung2 Menu3 HardError4 Zubereitung5 Reinigung6
    Private Const B_PREPSTATE As Integer = 1     ' Idle0 Laeuft1 ... GetraenkEntnehmen5
    Private Const B_CREDIT As Integer = 12       ' 12-13, 65535 = no credit
    Private Const B_READYSTATE As Integer = 15
    Private Const B_MENUSTATE As Integer = 16    ' Idle0 Passwort1 Nullen2 Aktiv3 Rezeptur4
    Private Const B_DATACMD As Integer = 17      ' value in 18-22

    Private ReadOnly Sperre As New Object
    Private ReadOnly Zustand(RAHMEN_LAENGE - 1) As Byte
    Private ReadOnly Antworten As New Queue(Of KeyValuePair(Of Byte, Long))
    Private ReadOnly Werte As New Dictionary(Of Integer, Long)
    ' Preparation after VendGo, counted in frames: running, then "take the drink".
    Private ZubereitungTakte As Integer = 0

    Sub New()
        Zustand(B_MAINSTATE) = 1
        Zustand(B_CREDIT) = 255
        Zustand(B_CREDIT + 1) = 255
        ' Values the Get commands 1-7 return until a Set changes them.
        Werte(1) = 450              ' GetDurchflussmenge
        Werte(2) = 0                ' GetPortionen
        Werte(3) = 123456           ' GetAutomatencode
        Werte(4) = 12345            ' GetAufstellcode
        Werte(5) = 0                ' GetPasswort
        Dim Jetzt As DateTime = DateTime.Now
        Werte(6) = Bcd(Jetzt.Hour) * &H100L + Bcd(Jetzt.Minute)                    ' GetZeit 0xHHMM
        Werte(7) = Bcd(Jetzt.Day) * &H1000000L + Bcd(Jetzt.Month) * &H10000L +
                   Bcd(Jetzt.Year \ 100) * &H100L + Bcd(Jetzt.Year Mod 100)        ' GetDatum 0xDDMMYYYY
    End Sub

    Sub Bedienen(ByVal Client As TcpClient)
        Dim Stream As NetworkStream = Client.GetStream()
        Dim Puffer As New List(Of Byte)
        Dim Lesen(1023) As Byte
        Dim Uebersprungen As Integer = 0
        Dim LetzteAntwort As String = ""
        Dim LetzterCode As Byte = 0
        Dim Takt As Stopwatch = Stopwatch.StartNew()

        SyncLock Sperre
            Antworten.Clear()
        End SyncLock

        Dim Willkommen() As Byte = WillkommenBytes()
        Stream.Write(Willkommen, 0, Willkommen.Length)

        Do
            If Geschlossen(Client) Then Exit Do

            While Client.Available > 0
                Dim Anzahl As Integer = Stream.Read(Lesen, 0, Math.Min(Client.Available, Lesen.Length))
                For i As Integer = 0 To Anzahl - 1
                    Puffer.Add(Lesen(i))
                Next
            End While

            ' A reply starts with 1 (eTelnetTyp.Touchscreen); anything else in front is skipped.
            While Puffer.Count >= ANTWORT_LAENGE
                If Puffer(0) <> TYP_TOUCHSCREEN Then
                    Uebersprungen += 1
                    Puffer.RemoveAt(0)
                    Continue While
                End If
                If Uebersprungen > 0 Then
                    Ausgabe(Uebersprungen.ToString & " unerwartete Bytes uebersprungen")
                    Uebersprungen = 0
                End If
                Dim Antwort() As Byte = Puffer.GetRange(0, ANTWORT_LAENGE).ToArray()
                Puffer.RemoveRange(0, ANTWORT_LAENGE)
                AntwortVerarbeiten(Antwort, LetzteAntwort)
            End While

            If Takt.ElapsedMilliseconds >= RAHMEN_TAKT_MS Then
                Dim Rahmen() As Byte = RahmenBauen(LetzterCode)
                LetzterCode = Rahmen(B_DATACMD)
                Stream.Write(Rahmen, 0, RAHMEN_LAENGE)
                Takt.Restart()
            End If
            Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' The next state frame. A pending answer goes into bytes 17-22 only when the frame before had
    ''' 0 there, so each answer is a change the touch takes.
    ''' </summary>
    Private Function RahmenBauen(ByVal LetzterCode As Byte) As Byte()
        Dim Rahmen(RAHMEN_LAENGE - 1) As Byte
        SyncLock Sperre
            ZubereitungWeiter()
            Array.Copy(Zustand, Rahmen, RAHMEN_LAENGE)
            If LetzterCode = 0 AndAlso Antworten.Count > 0 Then
                Dim Naechste As KeyValuePair(Of Byte, Long) = Antworten.Dequeue()
                Rahmen(B_DATACMD) = Naechste.Key
                For i As Integer = 0 To 4
                    Rahmen(B_DATACMD + 1 + i) = CByte((Naechste.Value >> (8 * (4 - i))) And &HFF)
                Next
            Else
                Rahmen(B_DATACMD) = 0
                For i As Integer = 0 To 4
                    Rahmen(B_DATACMD + 1 + i) = 0
                Next
            End If
        End SyncLock
        Return Rahmen
    End Function

    Private Sub AntwortVerarbeiten(ByVal Antwort() As Byte, ByRef LetzteAntwort As String)
        Dim MenuState As Byte = Antwort(1)
        Dim TouchEvent As Byte = Antwort(2)
        Dim DataCmd As Byte = Antwort(15)
        Dim Wert As Long = 0
        For i As Integer = 16 To 20
            Wert = Wert * 256 + Antwort(i)
        Next

        Dim Text As String = String.Format("Touch: MenuState={0} Event={1} ProdNb={2} TastIndex={3} Zucker={4} Milch={5} Kaffee={6} Portionen={7} Muehle={8} ISternKaffee={9} Zaehler={10} PriceNb={11} Optionen={12}",
                                           MenuState, TouchEvent, Antwort(3) * 256 + Antwort(4), Antwort(5), Antwort(6), Antwort(7), Antwort(8),
                                           Antwort(9), Antwort(10), Antwort(11), Antwort(12), Antwort(13), Antwort(14))
        If Text <> LetzteAntwort Or TouchEvent <> 0 Then
            Ausgabe(Text)
            LetzteAntwort = Text
        End If

        SyncLock Sperre
            If DataCmd <> 0 Then
                Ausgabe(String.Format("Datenbefehl {0} ({1}) Wert {2} (0x{2:X})", DataCmd, BefehlName(DataCmd), Wert))
                If DataCmd >= 1 And DataCmd <= 7 Then
                    Antworten.Enqueue(New KeyValuePair(Of Byte, Long)(DataCmd, Werte(DataCmd)))
                ElseIf DataCmd >= 16 Then
                    If DataCmd <= 22 Then Werte(DataCmd - 15) = Wert
                    Antworten.Enqueue(New KeyValuePair(Of Byte, Long)(DataCmd, Wert))
                End If
            End If

            ' Service handshake (Grafik_Automat.UpdateInhalt): Passwort, touch Aktiv, then Aktiv.
            If Zustand(B_MAINSTATE) = 3 And Zustand(B_MENUSTATE) = 1 And MenuState = 1 Then
                Zustand(B_MENUSTATE) = 3
                Ausgabe("Zustand: MenuState Aktiv")
            ElseIf Zustand(B_MAINSTATE) = 3 And MenuState = 4 Then
                Zustand(B_MAINSTATE) = 1
                Zustand(B_MENUSTATE) = 0
                Ausgabe("Zustand: MenuExit, MainState Ready")
            ElseIf Zustand(B_MAINSTATE) = 3 And Zustand(B_MENUSTATE) = 3 And MenuState = 2 And ZubereitungTakte = 0 Then
                ' RezepturStart (calibration, dosing, the diagnosis product test): a recipe runs.
                Zustand(B_MENUSTATE) = 4
                Zustand(B_PREPSTATE) = 1
                ZubereitungTakte = 20
                Ausgabe("Zustand: Rezeptur laeuft")
            End If

            ' VendGo (eTouchEvent bit 1): about 2 s preparing, 1 s "take the drink".
            If (TouchEvent And 1) <> 0 And ZubereitungTakte = 0 Then
                If Zustand(B_MAINSTATE) = 1 Then Zustand(B_MAINSTATE) = 5
                If Zustand(B_MAINSTATE) = 3 Then Zustand(B_MENUSTATE) = 4
                Zustand(B_PREPSTATE) = 1
                ZubereitungTakte = 20
                Ausgabe("Zustand: Zubereitung laeuft")
            End If
        End SyncLock
    End Sub

    ''' <summary>
    ''' One frame step of the preparation started by VendGo; called under Sperre.
    ''' </summary>
    Private Sub ZubereitungWeiter()
        If ZubereitungTakte = 0 Then Return
        ZubereitungTakte -= 1
        If ZubereitungTakte = 7 Then
            Zustand(B_PREPSTATE) = 5
            Ausgabe("Zustand: Getraenk entnehmen")
        ElseIf ZubereitungTakte = 0 Then
            Zustand(B_PREPSTATE) = 0
            If Zustand(B_MAINSTATE) = 5 Then Zustand(B_MAINSTATE) = 1
            If Zustand(B_MENUSTATE) = 4 Then Zustand(B_MENUSTATE) = 3
            Ausgabe("Zustand: Zubereitung fertig")
        End If
    End Sub

    ''' <summary>
    ''' Reads stdin lines: "N=V" sets frame byte N (0-76) to V (0-255); "ready" is MainState Ready
    ''' with no menu or error; "menu" is MainState Menu with MenuState Passwort (service entry).
    ''' </summary>
    Sub EingabeLesen()
        Do
            Dim Zeile As String = Console.In.ReadLine()
            If Zeile Is Nothing Then Return
            Befehl(Zeile.Trim())
        Loop
    End Sub

    Sub Befehl(ByVal Zeile As String)
        SyncLock Sperre
            If Zeile = "ready" Then
                Array.Clear(Zustand, 0, RAHMEN_LAENGE)
                Zustand(B_MAINSTATE) = 1
                Zustand(B_CREDIT) = 255
                Zustand(B_CREDIT + 1) = 255
            ElseIf Zeile = "menu" Then
                Zustand(B_MAINSTATE) = 3
                Zustand(B_MENUSTATE) = 1
            ElseIf Zeile.Contains("=") Then
                Dim Teile() As String = Zeile.Split("="c)
                Dim Index, Wert As Integer
                If Integer.TryParse(Teile(0), Index) AndAlso Integer.TryParse(Teile(1), Wert) AndAlso
                   Index >= 0 AndAlso Index < RAHMEN_LAENGE AndAlso Wert >= 0 AndAlso Wert <= 255 Then
                    Zustand(Index) = CByte(Wert)
                Else
                    Ausgabe("Eingabe nicht verstanden: " & Zeile)
                    Return
                End If
            ElseIf Zeile = "" Then
                Return
            Else
                Ausgabe("Eingabe nicht verstanden: " & Zeile)
                Return
            End If
            Ausgabe("Zustand: " & HexText(Zustand, 0, 35))
        End SyncLock
    End Sub

    Private Function BefehlName(ByVal Code As Byte) As String
        Dim Namen() As String = {"NoCommand", "GetDurchflussmenge", "GetPortionen", "GetAutomatencode", "GetAufstellcode",
                                 "GetPasswort", "GetZeit", "GetDatum"}
        Dim SetNamen() As String = {"SetDurchflussmenge", "SetPortionen", "SetAutomatencode", "SetAufstellcode", "SetPasswort",
                                    "SetZeit", "SetDatum", "SetDosValue", "SetParValue", "SetCoins", "SetPrice",
                                    "SetProdPrice", "SetUmsatz", "SetDbValue"}
        If Code < Namen.Length Then Return Namen(Code)
        If Code >= 16 And Code - 16 < SetNamen.Length Then Return SetNamen(Code - 16)
        Return "unbekannt"
    End Function

    Private Function Bcd(ByVal Zahl As Integer) As Long
        Return (Zahl \ 10) * 16 + (Zahl Mod 10)
    End Function

End Module
