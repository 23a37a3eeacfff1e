' The FTP jobs (Ftp.vb) against the machine's FTP stand-in (ftp-server.sh): the configuration sync
' after a connect with its CRC check, the version label over the installed databases, and the sales
' file UM.CSV fetched for Service_Umsatz.
Public Class FtpTests

    ''' <summary>Runs one transfer as Grafik_Automat starts it and waits for its result event.</summary>
    Private Function Abgleich(f As Ftp, art As Ftp.eFTPTransfer) As String
        Dim ergebnis As String = ""
        Dim ok As Action = Sub() ergebnis = "ok"
        Dim fehler As Action = Sub() ergebnis = "failed"
        Dim defekt As Action = Sub() ergebnis = "corrupt"
        AddHandler f.FTP_RXDatabase_Successed, AddressOf ok.Invoke
        AddHandler f.FTP_DatabaseFailed, AddressOf fehler.Invoke
        AddHandler f.FTP_DatabaseCorrupt, AddressOf defekt.Invoke
        AddHandler f.FTP_RXUmsatz_Successed, AddressOf ok.Invoke
        AddHandler f.FTP_RXUmsatz_Failed, AddressOf fehler.Invoke
        f.fStartTransfer(art)
        Assert.True(f.Busy)
        Assert.True(Warten(Function() ergebnis <> "", 60), "no result")
        Assert.False(f.Busy)
        RemoveHandler f.FTP_RXDatabase_Successed, AddressOf ok.Invoke
        RemoveHandler f.FTP_DatabaseFailed, AddressOf fehler.Invoke
        RemoveHandler f.FTP_DatabaseCorrupt, AddressOf defekt.Invoke
        RemoveHandler f.FTP_RXUmsatz_Successed, AddressOf ok.Invoke
        RemoveHandler f.FTP_RXUmsatz_Failed, AddressOf fehler.Invoke
        Return ergebnis
    End Function

    ''' <summary>
    ''' Configuration sync: unequal CRC downloads and installs the three databases (with backups),
    ''' equal CRC downloads nothing, a changed local copy makes the CRC unequal again.
    ''' </summary>
    <Fact>
    Sub Konfigurationsabgleich_mit_CRC_Pruefung()
        Using d As New Datenordner(), server As New FtpServer(Path.Combine(d.Basis, "ftp"))
            ZeigeAuf(0, server.Port)
            Dim f As New Ftp()

            Assert.Equal("ok", Abgleich(f, Ftp.eFTPTransfer.ftpReceiveDatabase))
            Assert.Equal(Ftp.eSynchState.Synchron, f.SynchState)
            Assert.Equal(Telnet.eCompatibility.Kompatibel, f.Compatibility)
            Assert.Equal(1, server.Abrufe("DBG3.CRC"))
            For Each paar As String() In {({"BRAUG3.DB", "BrauG3"}), ({"PRODG3.DB", "ProdG3"}), ({"TEXTG3.DB", "TextG3"})}
                Dim maschine As Byte() = File.ReadAllBytes(Path.Combine(server.Wurzel, paar(0)))
                Assert.Equal(1, server.Abrufe(paar(0)))
                Assert.Equal(maschine, File.ReadAllBytes(gDataPath & "FTP\Konf_Receive\" & paar(1) & ".db"))
                Assert.Equal(maschine, File.ReadAllBytes(gDataPath & "Datenbanken\" & paar(1) & ".db"))
                Assert.Equal(maschine, File.ReadAllBytes(gDataPath & "FTP\Konf_Backup\" & paar(1) & "_Backup.db"))
            Next
            Assert.False(File.Exists(gDataPath & "FTP\Konf_Backup\Rollback.txt"))

            ' CRC equal: only DBG3.CRC is fetched.
            Assert.Equal("ok", Abgleich(f, Ftp.eFTPTransfer.ftpReceiveDatabase))
            Assert.Equal(2, server.Abrufe("DBG3.CRC"))
            Assert.Equal(1, server.Abrufe("BRAUG3.DB"))

            ' CRC unequal: the local copy differs from what the machine holds; all three come again.
            Sql(Echt(gDataPath & "FTP\Konf_Receive\BrauG3.db"), "UPDATE T_Database SET Name = 'Lokal'")
            Assert.Equal("ok", Abgleich(f, Ftp.eFTPTransfer.ftpReceiveDatabase))
            Assert.Equal(2, server.Abrufe("BRAUG3.DB"))
            Assert.Equal(2, server.Abrufe("TEXTG3.DB"))
            Assert.Equal("Demo", Sql(Echt(gDataPath & "Datenbanken\BrauG3.db"), "SELECT Name FROM T_Database"))

            ' The machine's T_Database has no row: the sync fails, the installed databases stay.
            Sql(Path.Combine(server.Wurzel, "BRAUG3.DB"), "DELETE FROM T_Database")
            Sql(Echt(gDataPath & "FTP\Konf_Receive\BrauG3.db"), "UPDATE T_Database SET Name = 'Lokal'")
            Assert.Equal("failed", Abgleich(f, Ftp.eFTPTransfer.ftpReceiveDatabase))
            Assert.Equal(3, server.Abrufe("BRAUG3.DB"))
            Assert.Equal("Demo", Sql(Echt(gDataPath & "Datenbanken\BrauG3.db"), "SELECT Name FROM T_Database"))
        End Using
    End Sub

    ''' <summary>A newer configuration on the machine is not installed; its version is kept for the message.</summary>
    <Fact>
    Sub Neuere_Konfiguration_wird_nicht_installiert()
        Using d As New Datenordner(), server As New FtpServer(Path.Combine(d.Basis, "ftp"), "C5.85")
            ZeigeAuf(0, server.Port)
            Dim f As New Ftp()
            Assert.Equal("ok", Abgleich(f, Ftp.eFTPTransfer.ftpReceiveDatabase))
            Assert.Equal(Telnet.eCompatibility.AutomatNeu, f.Compatibility)
            Assert.Equal("C5.85", f.ConfigVersion)
            Assert.False(File.Exists(gDataPath & "Datenbanken\BrauG3.db"))
        End Using
    End Sub

    ''' <summary>
    ''' Version label after the sync (Grafik_Automat.ShowVersion): the machine software from the
    ''' startup text and fGetKonfVersion over the installed databases.
    ''' </summary>
    <Fact>
    Sub Versionsanzeige_nach_dem_Abgleich()
        Using d As New Datenordner(), server As New FtpServer(Path.Combine(d.Basis, "ftp")), m As New Maschine()
            Dim t As Telnet = m.Verbinden()
            ' Grafik_Automat.telnetCom_ConnectionStateChanged: compatible, so Telnet stops and FTP fetches.
            Assert.Equal(Telnet.eCompatibility.Kompatibel, t.Compatibility)
            t.fStopCommunication()
            ZeigeAuf(m.Port, server.Port)
            Dim f As New Ftp()
            Assert.Equal("ok", Abgleich(f, Ftp.eFTPTransfer.ftpReceiveDatabase))
            ' FTP_RXDatabase_Successed: Telnet starts again and reconnects.
            t.fStartCommunication()
            Assert.True(Warten(Function() t.Connected AndAlso t.RXCPUMainState = Telnet.eCPUMainState.Ready))
            d.VerbindungenSetzen()
            ' Grafik_Automat.ftpCom_FTP_RXDatabase_Successed: a touch keyboard (parameter 65 = 4) means no keyboard error.
            Assert.Equal(4, fGetParValue(65))
            Assert.Equal("D5.84 - B5.84 - Demo \ Werk \ Grundkonfiguration \ 01.01.24 \ 12:00:00 \ C5.84 C5.84 C5.84",
                         "D5.84 - " & t.RXAutomatenSW & " - " & fGetKonfVersion())
        End Using
    End Sub

    ''' <summary>
    ''' Sales: UM.CSV fetched as Grafik_Automat.GetUmsatzFile starts it, into FTP\Konf_Receive\ where
    ''' Service_Umsatz.LoadUmsatzTables reads it (that page and its table loading are WPF).
    ''' </summary>
    <Fact>
    Sub Umsatzdatei_wird_geholt()
        Using d As New Datenordner(), server As New FtpServer(Path.Combine(d.Basis, "ftp"))
            ZeigeAuf(0, server.Port)
            Assert.Equal("ok", Abgleich(New Ftp(), Ftp.eFTPTransfer.ftpReceiveUmsatz))
            Assert.Equal(File.ReadAllBytes(Path.Combine(server.Wurzel, "UM.CSV")), File.ReadAllBytes(gDataPath & "FTP\Konf_Receive\UM.CSV"))
        End Using
    End Sub

End Class
