' The transfer jobs of the Uebertragung screen (and the touchscreen's USB package), run through the screens
' as Hauptform opens them, against the machine's stand-ins (stubs/Maschine): the Telnet side (Maschine.exe under mono)
' and the FTP side (ftp-server.sh), both started here on free local ports with My.Settings pointed at them.
' The modal dialogs the jobs open (MsgBox, FolderBrowserDialog, Popup_Uebertragung, Popup_Warten) are answered as a
' user would: OK, once the dialog's OK button is enabled.
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports BrineTix

Public Class UebertragungTests
    Implements IDisposable

    Private ReadOnly FtpOrdner As String = Path.Combine(Path.GetTempPath(), "brinetix-ftp-" & Guid.NewGuid().ToString("N"))
    ' The folder chosen for a USB package, as a folder dialog gives it: without a separator at its end.
    Private ReadOnly UsbOrdner As String = Path.Combine(Path.GetTempPath(), "brinetix-usb-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly FtpServer As Process
    Private ReadOnly Maschine As Process
    Private ReadOnly MaschinenAusgabe As New List(Of String)
    Private ReadOnly FtpAusgabe As New List(Of String)
    ''' <summary>The titles of the dialogs answered, in order.</summary>
    Private ReadOnly Beantwortet As New List(Of String)
    Private WithEvents Beantworter As New Windows.Forms.Timer With {.Interval = 100}

    Public Sub New()
        Dim ftpPort As Integer = FreierPort()
        Dim telnetPort As Integer = FreierPort()
        Directory.CreateDirectory(FtpOrdner)
        Directory.CreateDirectory(UsbOrdner)
        FtpServer = Starte("sh", Q(Path.Combine(RepoRoot(), "stubs", "Maschine", "ftp-server.sh")) & " " & Q(FtpOrdner) & " " & ftpPort, FtpAusgabe)
        Dim konfiguration As String = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory).Parent.Name
        Maschine = Starte("mono", Q(Path.Combine(RepoRoot(), "stubs", "Maschine", "bin", konfiguration, "net48", "Maschine.exe")) & " " & telnetPort &
                          " 127.0.0.1 --name Kantine --konf C0.98 --sw B4.61 --standort ""Halle 3""", MaschinenAusgabe)
        Try
            WarteAufPort(ftpPort)
            WarteAufPort(telnetPort)
        Catch
            Dispose()
            Throw
        End Try

        Global.BrineTix.My.MySettings.Default.Item("Maschine_Adresse") = "127.0.0.1"
        Global.BrineTix.My.MySettings.Default.Item("Telnet_Port") = telnetPort
        Global.BrineTix.My.MySettings.Default.Item("Ftp_Port") = ftpPort
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Beantworter.Stop()
        For Each p As Process In {Maschine, FtpServer}
            If Not p.HasExited Then p.Kill()
            p.WaitForExit()
        Next
        Directory.Delete(FtpOrdner, True)
        Directory.Delete(UsbOrdner, True)
    End Sub

    <Fact>
    Public Sub Konfiguration_senden()
        Dim seite As Uebertragung = OeffneUebertragung()
        For Each db As String In {"BRAUG3.DB", "PRODG3.DB", "TEXTG3.DB"}
            File.Delete(Path.Combine(FtpOrdner, db))
        Next
        Klicke(seite.Button_KonfUpdate)

        Dim gesendet As String = Datenordner & "FTP/Konf_Send/"
        For Each db As String In {"BrauG3.db", "ProdG3.db", "TextG3.db"}
            Assert.Equal(File.ReadAllBytes(gesendet & db), File.ReadAllBytes(Path.Combine(FtpOrdner, db.ToUpper())))
        Next
        Dim info() As Byte = File.ReadAllBytes(Path.Combine(FtpOrdner, "INFO.BIN"))
        Assert.Equal(16, info.Length)
        Assert.Equal(New FileInfo(gesendet & "TextG3.db").Length, Laenge(info, 8))
        Assert.Equal(0L, Laenge(info, 12))
    End Sub

    <Fact>
    Public Sub Software_senden_und_Downgrade()
        ' A Techniker sends the PC's software together with the configuration, as the machine's (B4.61) differs.
        Dim seite As Uebertragung = OeffneUebertragung(Defines.eLogin.Techniker)
        Klicke(seite.Button_SWUpdate)
        Dim software As String = gWorkPath & "Software/"
        Assert.Equal(File.ReadAllBytes(software & "B1_00.bin"), File.ReadAllBytes(Path.Combine(FtpOrdner, "APPL.BIN")))
        Assert.Equal(File.ReadAllBytes(Datenordner & "FTP/Konf_Send/BrauG3.db"), File.ReadAllBytes(Path.Combine(FtpOrdner, "BRAUG3.DB")))
        Assert.Equal(New FileInfo(software & "B1_00.bin").Length, Laenge(File.ReadAllBytes(Path.Combine(FtpOrdner, "INFO.BIN")), 12))

        ' The fixed downgrade asks first, then sends B3_08.bin alone.
        WarteBis(Function() seite.Button_SWDowngrade.Enabled)
        Klicke(seite.Button_SWDowngrade)
        Assert.Equal(File.ReadAllBytes(software & "B3_08.bin"), File.ReadAllBytes(Path.Combine(FtpOrdner, "APPL.BIN")))
        Assert.Equal(New FileInfo(software & "B3_08.bin").Length, Laenge(File.ReadAllBytes(Path.Combine(FtpOrdner, "INFO.BIN")), 12))
    End Sub

    <Fact>
    Public Sub Konfiguration_empfangen_neuere_abgelehnt_aeltere_migriert()
        Dim seite As Uebertragung = OeffneUebertragung()
        Dim brau As String = Datenordner & "Datenbanken/BrauG3.db"
        Dim backup As String = Datenordner & "FTP/Konf_Backup/BrauG3_Backup.db"

        ' Newer than the program (C1.00): refused, nothing replaced.
        Sql(Path.Combine(FtpOrdner, "BRAUG3.DB"), "UPDATE T_Database SET Name = 'Maschine', Version = 'C9.99'")
        Klicke(seite.Button_Empfangen)
        Assert.Contains(gKonfTexteTable.Rows(158)(gLangString).ToString, Beantwortet)
        Assert.Equal("Demo", Sql(brau, "SELECT Name FROM T_Database"))
        Assert.False(File.Exists(backup))

        ' Older: the old databases are backed up, the received ones adopted and migrated to C1.00.
        Sql(Path.Combine(FtpOrdner, "BRAUG3.DB"), "UPDATE T_Database SET Version = 'C0.99'")
        WarteBis(Function() seite.Button_Empfangen.Enabled)
        Klicke(seite.Button_Empfangen)
        Assert.Equal("Maschine|C1.00", Sql(brau, "SELECT Name || '|' || Version FROM T_Database"))
        Assert.Equal("Demo", Sql(backup, "SELECT Name FROM T_Database"))
        Assert.True(File.Exists(Datenordner & "FTP/Konf_Backup/ProdG3_Backup.db"))
        Assert.True(File.Exists(Datenordner & "FTP/Konf_Backup/TextG3_Backup.db"))
        Assert.Equal("Maschine", Global.BrineTix.My.MyProject.Forms.Hauptform.StatusLabel_Konf.Text)
    End Sub

    <Fact>
    Public Sub Verbindung_Konfiguration_Software_und_Standort_der_Maschine()
        Dim seite As Uebertragung = OeffneUebertragung()
        Assert.Equal("B4.61/C0.98", seite.Label_SWString.Text)
        Assert.Equal("Kantine ", seite.Label_KonfString.Text)
        Assert.Equal("Halle 3", seite.Label_StandortString.Text)
        ' The machine's software differs from the PC's, so the PC's is offered; from 460 on the commands are open.
        Assert.Equal("B1_00.bin", seite.Label_swLANUpdate.Text)
        Assert.True(seite.Button_Reset_Umsatz_Total.Enabled AndAlso seite.ButtonSetDateAndTime.Enabled)
    End Sub

    <Fact>
    Public Sub Umsatz_zuruecksetzen_und_Uhr_stellen()
        Dim seite As Uebertragung = OeffneUebertragung()
        Klicke(seite.Button_Reset_Umsatz_Periode)
        WarteAufMaschine("Befehl 0:", 1)
        Klicke(seite.Button_Reset_Umsatz_Total)
        WarteAufMaschine("Befehl 0:", 2)
        seite.DateTimePickerAutomat.Value = New DateTime(2024, 3, 15, 14, 7, 9)
        Klicke(seite.ButtonSetDateAndTime)

        Assert.Equal(1, MaschinenZeilen("Befehl 1: Umsatz Periode zurueckgesetzt"))
        Assert.Equal(1, MaschinenZeilen("Befehl 2: Umsatz Total zurueckgesetzt"))
        Assert.Equal(1, MaschinenZeilen("Befehl 3: Datum und Zeit gesetzt auf 2024-03-15 14:07:09"))
    End Sub

    <Fact>
    Public Sub USB_Update_der_Maschine()
        Dim seite As Uebertragung = OeffneUebertragung()
        seite.FolderBrowserDialog_USBSWUpdate.SelectedPath = UsbOrdner
        Klicke(seite.Button_Speichern)
        PruefeUsbPaket()
        Assert.StartsWith(Global.BrineTix.My.MyProject.Forms.Hauptform.Text & vbNewLine, File.ReadAllText(UsbOrdner & "/INFO.txt"))
    End Sub

    <Fact>
    Public Sub USB_Update_des_Touchscreens()
        Dim haupt As Hauptform = Anmelden(Defines.eLogin.Administrator)
        Klicke(haupt.MenuButton4)
        Dim seite As Touchscreen = haupt.Controls.OfType(Of Touchscreen)().Single()
        seite.TabControl_Touchscreen.SelectedTab = seite.Tab_USB_Update
        ' The first selector is the touchscreen program (Software\*.exe).
        Dim programm As Touch_Dateiauswahl = CType(seite.Panel_Auswahl.Controls(0), Touch_Dateiauswahl)
        Assert.Equal("D1_00.exe", programm.SelectedItem)
        programm.CheckBox_Auswahl.Checked = True
        seite.FolderBrowserDialog_USBSWUpdate.SelectedPath = UsbOrdner
        Klicke(seite.Button_Speichern)
        PruefeUsbPaket()
    End Sub

    <Fact>
    Public Sub Konfiguration_und_Software_senden_ohne_Software_nach_abgelehnter_Datenbank()
        ' The machine refuses BRAUG3.DB (a folder stands in its place): the software must not follow.
        Dim seite As Uebertragung = OeffneUebertragung(Defines.eLogin.Techniker)
        File.Delete(Path.Combine(FtpOrdner, "BRAUG3.DB"))
        Directory.CreateDirectory(Path.Combine(FtpOrdner, "BRAUG3.DB"))
        Klicke(seite.Button_SWUpdate)
        Assert.True(File.Exists(Path.Combine(FtpOrdner, "INFO.BIN")))
        Assert.False(File.Exists(Path.Combine(FtpOrdner, "APPL.BIN")))
    End Sub

#Region "Hilfen"

    ''' <summary>What both USB jobs write: the machine's files at the top, the touchscreen's in Touchscreen_Update.</summary>
    Private Sub PruefeUsbPaket()
        Dim usb As String = UsbOrdner & "/"
        For Each db As String In {"BrauG3.db", "ProdG3.db", "TextG3.db"}
            Assert.Equal(File.ReadAllBytes(Datenordner & "Datenbanken/" & db), File.ReadAllBytes(usb & db))
            Assert.True(File.Exists(usb & "Touchscreen_Update/DATA/Datenbanken/" & db))
        Next
        Assert.True(File.Exists(usb & "Touchscreen_Update/DATA/Datenbanken/Konfigurator.db"))
        Assert.Equal(File.ReadAllBytes(gWorkPath & "Software/B1_00.bin"), File.ReadAllBytes(usb & "APPL.BIN"))
        Assert.Contains("B1_00.bin", File.ReadAllText(usb & "INFO.txt"))
        Dim prog As String = usb & "Touchscreen_Update/PROG/"
        Assert.Equal(File.ReadAllBytes(gWorkPath & "Software/D1_00.exe"), File.ReadAllBytes(prog & "MelreTro.exe"))
        For Each dll As String In {"DynamicDataDisplay", "FastWpfGrid", "WriteableBitmapEx.Wpf", "Devart.Data", "Devart.Data.SQLite", "sqlite3",
                                   "Vlc.DotNet.Core", "Vlc.DotNet.Core.Interops", "Vlc.DotNet.Wpf", "Crc32.NET"}
            Assert.True(File.Exists(prog & dll & ".dll"), dll)
        Next
        Assert.True(Directory.Exists(prog & "libvlc"))
        Assert.True(File.Exists(usb & "Touchscreen_Update/INFO.txt"))
        ' update.bat ends with the checksum of everything before it.
        Dim bat As String = File.ReadAllText(usb & "Touchscreen_Update/update.bat")
        Dim rest As String = bat.Substring(0, bat.LastIndexOf("REM "))
        Assert.Contains("robocopy %3\PROG\ %1\ MelreTro.exe /is /it", rest)
        Assert.Equal("REM " & CalcChecksum(rest), bat.Substring(rest.Length))
    End Sub

    ''' <summary>Starts the program behind the login, with the program folder where the tests' BrineTix.exe is.</summary>
    Private Function Anmelden(login As Defines.eLogin) As Hauptform
        Dim haupt As Hauptform = StarteHinterLogin(login)
        ' Popup_Login takes the folder of the running executable, here the test host's (CodeBase: xunit shadow-copies).
        gWorkPath = Path.GetDirectoryName(New Uri(GetType(Hauptform).Assembly.CodeBase).LocalPath) & "\"
        Beantworter.Start()
        WarteBis(Function() haupt.Visible)
        ' The Konfiguration menu is the first one shown; its button also opens that menu's first screen.
        If gMainMenu <> Defines.eHM.eHM_Konfiguration Then Klicke(haupt.Button_Konfiguration)
        Return haupt
    End Function

    ''' <summary>Opens the Uebertragung screen through the menu and waits until it shows the machine connected.</summary>
    Private Function OeffneUebertragung(Optional login As Defines.eLogin = Defines.eLogin.Administrator) As Uebertragung
        Dim haupt As Hauptform = Anmelden(login)
        Klicke(haupt.MenuButton8)
        Dim seite As Uebertragung = haupt.Controls.OfType(Of Uebertragung)().Single()
        WarteBis(Function() seite.Button_SWUpdate.Enabled)
        Return seite
    End Function

    ''' <summary>Clicks the button; returns when its handler has, that is after every dialog it opened is answered.</summary>
    Private Sub Klicke(knopf As Button)
        Assert.True(knopf.Enabled AndAlso knopf.Visible, knopf.Name)
        knopf.PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>Answers an open MsgBox or folder dialog with OK, else clicks OK of a finished transfer or wait popup.</summary>
    Private Sub Beantworter_Tick(sender As Object, e As EventArgs) Handles Beantworter.Tick
        Dim offen() As Form = Application.OpenForms.Cast(Of Form)().ToArray()
        Dim frage As Form = offen.FirstOrDefault(Function(f) f.Modal AndAlso (f.GetType().Name = "MessageBoxForm" OrElse f.GetType().Name = "DialogForm"))
        If frage IsNot Nothing Then
            Beantwortet.Add(frage.Text)
            frage.DialogResult = DialogResult.OK
            Return
        End If
        For Each popup As Form In offen.Where(Function(f) TypeOf f Is Popup_Uebertragung OrElse TypeOf f Is Popup_Warten)
            Dim ok As Button = CType(popup.Controls.Find("Button_OK", True)(0), Button)
            If ok.Enabled Then
                Beantwortet.Add(popup.Text)
                ok.PerformClick()
            End If
        Next
    End Sub

    Private Sub WarteBis(bedingung As Func(Of Boolean), Optional sekunden As Integer = 20)
        Dim uhr As Stopwatch = Stopwatch.StartNew()
        Do Until bedingung()
            Assert.True(uhr.Elapsed.TotalSeconds < sekunden, "Zeit abgelaufen")
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
    End Sub

    Private Function MaschinenZeilen(anfang As String) As Integer
        SyncLock MaschinenAusgabe
            Return MaschinenAusgabe.Where(Function(z) z.StartsWith(anfang)).Count()
        End SyncLock
    End Function

    ''' <summary>Waits for the stand-in's n-th line of that kind, then for its status to reach the program.</summary>
    Private Sub WarteAufMaschine(anfang As String, anzahl As Integer)
        WarteBis(Function() MaschinenZeilen(anfang) >= anzahl)
        Dim uhr As Stopwatch = Stopwatch.StartNew()
        WarteBis(Function() uhr.ElapsedMilliseconds > 600)
    End Sub

    ''' <summary>A 32-bit length, most significant byte first, as Ftp.GenInfoFile writes it.</summary>
    Private Shared Function Laenge(info() As Byte, start As Integer) As Long
        Return (CLng(info(start)) << 24) Or (CLng(info(start + 1)) << 16) Or (CLng(info(start + 2)) << 8) Or info(start + 3)
    End Function

    Private Shared Function FreierPort() As Integer
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim port As Integer = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
        Return port
    End Function

    Private Shared Sub WarteAufPort(port As Integer)
        Dim uhr As Stopwatch = Stopwatch.StartNew()
        Do
            Try
                Using c As New TcpClient("127.0.0.1", port)
                    Return
                End Using
            Catch ex As SocketException
                Assert.True(uhr.Elapsed.TotalSeconds < 20, "Platzhalter der Maschine antwortet nicht auf Port " & port)
                Thread.Sleep(100)
            End Try
        Loop
    End Sub

    ''' <summary>Starts a stand-in; its output lines go to ausgabe.</summary>
    Private Shared Function Starte(programm As String, argumente As String, ausgabe As List(Of String)) As Process
        Dim p As Process = Process.Start(New ProcessStartInfo(programm, argumente) With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
        Dim lesen As DataReceivedEventHandler = Sub(s, e)
                                                    If e.Data IsNot Nothing Then SyncLock ausgabe : ausgabe.Add(e.Data) : End SyncLock
                                                End Sub
        AddHandler p.OutputDataReceived, lesen
        AddHandler p.ErrorDataReceived, lesen
        p.BeginOutputReadLine()
        p.BeginErrorReadLine()
        Return p
    End Function

    Private Shared Function Q(s As String) As String
        Return """" & s & """"
    End Function

#End Region

End Class
