' Stand-in for the machine controller's Telnet side as BrineTix (001 Telnet.vb, Uebertragung.vb)
' sees it; the real device is not here.
' - On connect the welcome string (Programm.WillkommenBytes). With software >= 460 the client
'   then answers every block it receives with a 10-byte frame: &H2, command, 8 data bytes.
' - Every 250 ms a status block. The client reads only byte 0 (eStatus: 0 Idle, 1 Done), so the
'   block is that one byte. More than 30 client ticks (about 3 s) without a block make it
'   disconnect, so the pace is well inside that.
' - Commands (eCommand): 1 sales-period reset, 2 sales-total reset, 3 set date and time with BCD
'   data YY YY MM DD hh mm ss 00 (Uebertragung.EncodeDateTimePayload). The client repeats the
'   command in every frame until it sees status 1, then sends command 0. So a command is carried
'   out once when the command byte changes to it, the status goes to 1, and back to 0 with the
'   first frame that holds command 0.

Module KonfiguratorSeite

    Private Const STATUS_TAKT_MS As Integer = 250

    Sub Bedienen(ByVal Client As TcpClient)
        Dim Stream As NetworkStream = Client.GetStream()
        Dim Puffer As New List(Of Byte)
        Dim Lesen(1023) As Byte
        Dim Uebersprungen As Integer = 0
        Dim Status As Byte = 0
        Dim LetzterBefehl As Byte = 0
        Dim Takt As Stopwatch = Stopwatch.StartNew()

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

            ' A frame starts with &H2; anything else in front of it is skipped.
            While Puffer.Count >= 10
                If Puffer(0) <> &H2 Then
                    Uebersprungen += 1
                    Puffer.RemoveAt(0)
                    Continue While
                End If
                If Uebersprungen > 0 Then
                    Ausgabe(Uebersprungen.ToString & " unerwartete Bytes uebersprungen")
                    Uebersprungen = 0
                End If
                Dim Rahmen() As Byte = Puffer.GetRange(0, 10).ToArray()
                Puffer.RemoveRange(0, 10)

                Dim Befehl As Byte = Rahmen(1)
                If Befehl <> LetzterBefehl Then
                    If Befehl = 0 Then
                        Ausgabe("Befehl 0: kein Befehl, Status 0 (Idle)")
                        Status = 0
                    Else
                        Ausgabe(BefehlText(Rahmen) & ", Status 1 (Done)")
                        Status = 1
                    End If
                    LetzterBefehl = Befehl
                End If
            End While

            If Takt.ElapsedMilliseconds >= STATUS_TAKT_MS Then
                Stream.Write(New Byte() {Status}, 0, 1)
                Takt.Restart()
            End If
            Thread.Sleep(20)
        Loop
    End Sub

    Private Function BefehlText(ByVal Rahmen() As Byte) As String
        Dim Daten As String = "Daten " & HexText(Rahmen, 2, 8)
        Select Case Rahmen(1)
            Case 1
                Return "Befehl 1: Umsatz Periode zurueckgesetzt (" & Daten & ")"
            Case 2
                Return "Befehl 2: Umsatz Total zurueckgesetzt (" & Daten & ")"
            Case 3
                ' BCD digits print as themselves in hex.
                Return String.Format("Befehl 3: Datum und Zeit gesetzt auf {0:X2}{1:X2}-{2:X2}-{3:X2} {4:X2}:{5:X2}:{6:X2} ({7})",
                                     Rahmen(2), Rahmen(3), Rahmen(4), Rahmen(5), Rahmen(6), Rahmen(7), Rahmen(8), Daten)
            Case Else
                Return "Befehl " & Rahmen(1).ToString & ": unbekannt (" & Daten & ")"
        End Select
    End Function

End Module
