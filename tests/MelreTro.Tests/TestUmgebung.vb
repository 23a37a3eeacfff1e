' Helpers for the tests: a scratch data folder for MelreTro's gDataPath (MainWindow sets it to
' MyDocuments\Valrivan\Touchscreen\; the tests put it under a temp folder), the databases built from
' the shipped scripts, My.Settings pointed at the stand-ins on 127.0.0.1, and a dispatcher loop for
' the program's DispatcherTimers (Telnet and Ftp tick on the dispatcher of the thread that built them).
Imports System.Net
Imports System.Net.Sockets
Imports System.Windows.Threading

' The program's globals (gDataPath, the text caches) and My.Settings are shared: no two tests at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module TestUmgebung

    Function RepoRoot() As String
        Dim dir As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until File.Exists(Path.Combine(dir, "Automat.slnx"))
            dir = Path.GetDirectoryName(dir.TrimEnd("/"c))
        Loop
        Return dir
    End Function

    ''' <summary>A port nobody listens on at the moment.</summary>
    Function FreierPort() As Integer
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim port As Integer = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
        Return port
    End Function

    ''' <summary>
    ''' Runs this thread's dispatcher (the program's timers tick on it) until the condition holds;
    ''' False when the time is up first.
    ''' </summary>
    Function Warten(bedingung As Func(Of Boolean), Optional sekunden As Double = 10) As Boolean
        Dim ende As DateTime = DateTime.UtcNow.AddSeconds(sekunden)
        Do Until bedingung()
            If DateTime.UtcNow > ende Then Return False
            Dim frame As New DispatcherFrame()
            Dim takt As New DispatcherTimer(DispatcherPriority.Background) With {.Interval = TimeSpan.FromMilliseconds(10)}
            AddHandler takt.Tick, Sub()
                                      takt.Stop()
                                      frame.Continue = False
                                  End Sub
            takt.Start()
            Dispatcher.PushFrame(frame)
        Loop
        Return True
    End Function

    ''' <summary>Points the program's machine and FTP addresses at the stand-ins (application settings, set in memory).</summary>
    Sub ZeigeAuf(telnetPort As Integer, ftpPort As Integer)
        Dim s As Global.MelreTro.My.MySettings = Global.MelreTro.My.MySettings.Default
        s("Maschine_Adresse") = "127.0.0.1"
        s("Telnet_Port") = telnetPort
        s("Ftp_Port") = ftpPort
    End Sub

    ''' <summary>A program path (backslashes, mapped by MONO_IOMAP=all) as a tool outside Mono sees it.</summary>
    Function Echt(programmPfad As String) As String
        Return programmPfad.Replace("\"c, "/"c)
    End Function

    ''' <summary>sqlite3 on a database file; returns its output.</summary>
    Function Sql(db As String, query As String) As String
        Dim p As New ProcessStartInfo("sqlite3", """" & db & """ """ & query & """") With {.RedirectStandardOutput = True, .UseShellExecute = False}
        Using proc As Process = Process.Start(p)
            Dim out As String = proc.StandardOutput.ReadToEnd().Trim()
            proc.WaitForExit()
            Return out
        End Using
    End Function

End Module

''' <summary>
''' A scratch data folder as gDataPath (with the subfolders the program expects), removed again on
''' Dispose. The program's paths use backslashes: MONO_IOMAP=all maps them to folders, as the Devart
''' stand-in does for the database files; without it files and databases would part ways.
''' </summary>
Class Datenordner
    Implements IDisposable

    Public ReadOnly Basis As String

    Sub New()
        If Environment.GetEnvironmentVariable("MONO_IOMAP") <> "all" Then
            Throw New InvalidOperationException("MONO_IOMAP=all is not set: the program's backslash paths need it (test.sh sets it).")
        End If
        Basis = Path.Combine(Path.GetTempPath(), "melretro-tests-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Basis)
        Globals.gDataPath = Path.Combine(Basis, "Touchscreen") & "\"
        For Each ordner As String In {"Datenbanken\", "FTP\Konf_Receive\", "FTP\Konf_Backup\", "FTP\Konf_Send\"}
            Directory.CreateDirectory(gDataPath & ordner)
        Next
        Globals.gLangString = "Text_1"
    End Sub

    ''' <summary>
    ''' The four databases from 001_BrineTix/data/*.sql in Datenbanken\, the connection strings set as
    ''' MainWindow sets them, and the text caches loaded as Grafik_Automat.LoadDatabase loads them.
    ''' </summary>
    Sub DatenbankenAnlegen()
        For Each paar As String() In {({"BrauG3", "BrauG3.db"}), ({"ProdG3", "ProdG3.db"}), ({"TextG3", "TextG3.db"}), ({"Konfigurator", "Konfigurator.db"})}
            Dim p As New ProcessStartInfo("sqlite3", """" & Echt(gDataPath & "Datenbanken\" & paar(1)) & """") With {.RedirectStandardInput = True, .UseShellExecute = False}
            Using proc As Process = Process.Start(p)
                proc.StandardInput.Write(File.ReadAllText(Path.Combine(RepoRoot(), "001_BrineTix", "data", paar(0) & ".sql")))
                proc.StandardInput.Close()
                proc.WaitForExit()
                Assert.Equal(0, proc.ExitCode)
            End Using
        Next
        VerbindungenSetzen()
        gTexteTable = New DataSet_TexteTableAdapters.T_TextTableAdapter().GetData
        gKonfTexteTable = New DataSet_KonfiguratorTableAdapters.T_KonfTexteTableAdapter().GetData
    End Sub

    ''' <summary>The connection strings, as MainWindow.New sets them.</summary>
    Sub VerbindungenSetzen()
        Dim s As Global.MelreTro.My.MySettings = Global.MelreTro.My.MySettings.Default
        s("Connection_BrauG3") = "Data Source=" & gDataPath & "Datenbanken\BrauG3.db"
        s("Connection_Produkte_Archiv") = "Data Source=" & gDataPath & "Datenbanken\ProdG3.db"
        s("Connection_TexteArchiv") = "Data Source=" & gDataPath & "Datenbanken\TextG3.db"
        s("Connection_Konfigurator") = "Data Source=" & gDataPath & "Datenbanken\Konfigurator.db"
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        Devart.Data.SQLite.SQLiteConnection.ClearAllPools(True)
        Try
            Directory.Delete(Basis, True)
        Catch
        End Try
    End Sub

End Class

''' <summary>
''' A started stand-in process (stubs/Maschine) whose output lines are collected; killed on Dispose.
''' </summary>
MustInherit Class StandIn
    Implements IDisposable

    Public ReadOnly Port As Integer = FreierPort()
    Protected Prozess As Process
    Private ReadOnly vZeilen As New List(Of String)

    Protected Sub Starten(datei As String, argumente As String)
        Dim p As New ProcessStartInfo(datei, argumente) With {.UseShellExecute = False, .RedirectStandardInput = True,
                                                              .RedirectStandardOutput = True, .RedirectStandardError = True}
        Prozess = Process.Start(p)
        AddHandler Prozess.OutputDataReceived, AddressOf Zeile
        AddHandler Prozess.ErrorDataReceived, AddressOf Zeile
        Prozess.BeginOutputReadLine()
        Prozess.BeginErrorReadLine()
        ' Ready once the port takes connections.
        Dim ende As DateTime = DateTime.UtcNow.AddSeconds(20)
        Do
            Try
                Using c As New TcpClient()
                    c.Connect(IPAddress.Loopback, Port)
                End Using
                Exit Do
            Catch ex As SocketException
                If DateTime.UtcNow > ende OrElse Prozess.HasExited Then Throw New InvalidOperationException("Stand-in did not start: " & String.Join(" | ", Zeilen()))
                Threading.Thread.Sleep(100)
            End Try
        Loop
    End Sub

    Private Sub Zeile(sender As Object, e As DataReceivedEventArgs)
        If e.Data IsNot Nothing Then
            SyncLock vZeilen
                vZeilen.Add(e.Data)
            End SyncLock
        End If
    End Sub

    ''' <summary>What the stand-in has printed so far (stdout and stderr).</summary>
    Function Zeilen() As List(Of String)
        SyncLock vZeilen
            Return New List(Of String)(vZeilen)
        End SyncLock
    End Function

    Overridable Sub Dispose() Implements IDisposable.Dispose
        Try
            If Not Prozess.HasExited Then Prozess.Kill()
            Prozess.WaitForExit(5000)
        Catch
        End Try
    End Sub

End Class

''' <summary>The machine controller's touchscreen side: mono Maschine.exe --touch PORT 127.0.0.1 [options].</summary>
Class Maschine
    Inherits StandIn

    Sub New(ParamArray optionen() As String)
        ' The stand-in is built next to the tests, in the same configuration (bin/<Configuration>/net48).
        Dim konfiguration As String = Path.GetFileName(Path.GetDirectoryName(AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c)))
        Dim exe As String = Path.Combine(RepoRoot(), "stubs", "Maschine", "bin", konfiguration, "net48", "Maschine.exe")
        Starten("mono", """" & exe & """ --touch " & Port & " 127.0.0.1 " & String.Join(" ", optionen))
    End Sub

    Private ReadOnly vTelnets As New List(Of Telnet)

    ''' <summary>
    ''' A Telnet as Grafik_Automat.New makes it, pointed at this stand-in and started; stopped again
    ''' on Dispose (a running one would reconnect to the next test's stand-in).
    ''' </summary>
    Function NeuerTelnet() As Telnet
        ZeigeAuf(Port, 0)
        Dim t As New Telnet()
        vTelnets.Add(t)
        t.fStartCommunication()
        Return t
    End Function

    ''' <summary>NeuerTelnet, then waits for the startup text and the first frames.</summary>
    Function Verbinden() As Telnet
        Dim t As Telnet = NeuerTelnet()
        Assert.True(Warten(Function() t.Connected AndAlso t.RXCPUMainState = Telnet.eCPUMainState.Ready), "no connection: " & String.Join(" | ", Zeilen()))
        Return t
    End Function

    ''' <summary>True once the stand-in has printed a line starting with the text.</summary>
    Function Gesehen(anfang As String) As Boolean
        Return Warten(Function() Zeilen().Any(Function(z) z.StartsWith(anfang)))
    End Function

    Public Overrides Sub Dispose()
        For Each t As Telnet In vTelnets
            Try
                t.fStopCommunication()
            Catch
                ' Already stopped (an older machine makes the touch stop by itself).
            End Try
        Next
        ' A tick queued before the stop still runs: let it run now, while the settings point here.
        Warten(Function() False, 0.2)
        MyBase.Dispose()
    End Sub

    ''' <summary>A line on the stand-in's stdin: "N=V" sets frame byte N, "ready", "menu".</summary>
    Sub Eingabe(ParamArray zeilen() As String)
        For Each z As String In zeilen
            Prozess.StandardInput.WriteLine(z)
        Next
        Prozess.StandardInput.Flush()
    End Sub

End Class

''' <summary>The machine's FTP side: stubs/Maschine/ftp-server.sh ROOT PORT 127.0.0.1 [konf-version].</summary>
Class FtpServer
    Inherits StandIn

    Public ReadOnly Wurzel As String

    Sub New(wurzel As String, Optional version As String = "C5.84")
        Me.Wurzel = wurzel
        Starten("bash", """" & Path.Combine(RepoRoot(), "stubs", "Maschine", "ftp-server.sh") & """ """ & wurzel & """ " & Port & " 127.0.0.1 " & version)
    End Sub

    ''' <summary>How often the file was downloaded so far (pyftpdlib logs each finished RETR).</summary>
    Function Abrufe(datei As String) As Integer
        Return Zeilen().Where(Function(z) z.Contains(" RETR ") AndAlso z.Contains("/" & datei & " completed=1")).Count()
    End Function

End Class
