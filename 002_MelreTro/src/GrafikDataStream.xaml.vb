' Hosts a VLC player for the configured stream URL and, while the stream is enabled, checks it
' once per second. Each tick starts a background ping of the source address if none is running. It
' then advances a state machine from the last ping result and from whether the player's time moved
' since the previous tick, raising the Playing, Paused or Disconnected events on transitions.
' PingSuccessful is written by the worker thread and read on the UI thread, so a tick acts on the
' result of an earlier ping, not the one it just started.
Imports System.ComponentModel
Imports System.Reflection
Imports System.Windows.Threading
Imports Vlc.DotNet.Core
Imports Vlc.DotNet.Wpf

''' <summary>
'''     Interaktionslogik für GrafikDataStream.xaml
''' </summary>
Public Class GrafikDataStream

    'Objekte/Variable
    Private currentAssembly As Assembly
    Private currentDirectory As String
    Private libDirectory As System.IO.DirectoryInfo
    Private VlcOptions As String()

    ''' <summary>
    ''' Ticks on the UI dispatcher every second; the handler does nothing unless
    ''' VideoStreamEnabledSave is set.
    ''' </summary>
    Private VlcStateCheckTimer As DispatcherTimer = New DispatcherTimer()
    ''' <summary>
    ''' Defaults to Disconnected (0), so the first successful ping moves it to Connected.
    ''' </summary>
    Private VlcMediaState As eDataStreamSourceState

    Private VlcConnectionTries As UInteger 'Variable um Anzahl der Verbindungsversuche abzuzählen
    Private VlcNoTimeChangeRetries As UInteger 'Variable um Anzahl der Wiederholungsversuche zu zählen
    Private DataStreamActive As Boolean 'momentaner Status des Daten Streams (für Event Start/Stop)
    ''' <summary>
    ''' Player time recorded at the end of each enabled tick; comparing it with the current time is
    ''' the only sign used to tell playing from stalled.
    ''' </summary>
    Private DataStreamTime As Long 'für den momentanen Zeitstatus des VLC medias

    Private WithEvents PingVideoSource As BackgroundWorker = New BackgroundWorker() With {.WorkerSupportsCancellation = True}
    Private PingSuccessful As Boolean = False

    Private VideoStreamEnabledSave As Boolean = False

    'Konstruktor
    Sub New()
        InitializeComponent()
        'Timer initialisieren um Status zu prüfen
        VlcStateCheckTimer.Interval = New TimeSpan(0, 0, 0, 1, 0)
        AddHandler VlcStateCheckTimer.Tick, AddressOf VlcStateChangedCheck
        VlcStateCheckTimer.Start()

        Me.VideoStreamEnabled = False

        'Variable initialisieren
        VlcConnectionTries = 0
        VlcNoTimeChangeRetries = 0

        'VLC initialisieren
        currentAssembly = Assembly.GetEntryAssembly()
        currentDirectory = New IO.FileInfo(currentAssembly.Location).DirectoryName
        libDirectory = New IO.DirectoryInfo(IO.Path.Combine(currentDirectory, "libvlc", "win-x86"))
        VlcOptions = New String() {""}
        Me.VlcControl.BeginInit()
        Me.VlcControl.SourceProvider.CreatePlayer(libDirectory, VlcOptions)
        VlcControl.SourceProvider.MediaPlayer.SetMedia(My.Settings.Stream_Ziel_Url)

        DataStreamTime = 0
        Me.VlcControl.EndInit()

    End Sub

    Private Sub VlcStateChangedCheck()
        If VideoStreamEnabledSave Then
            Try

                'prüfen ob Server erreichbar ist
                If Not PingVideoSource.IsBusy Then
                    PingVideoSource.RunWorkerAsync(My.Settings.Stream_Quelle_Adresse)
                End If

                ' From Disconnected, a good ping needs three ticks to reach a time check:
                ' Disconnected to Connected (Paused event), then Connected to StartPlay with
                ' Play(), then StartPlay compares times.
                If PingSuccessful Then
                    VlcConnectionTries = 0
                    'es wird sekündlich geprüft ob eine Verbindung möglich ist
                    'Achtung: sekündliches nachladen resultiert in einem queuing effekt im VLC player und bewirkt ein nachhinken des streams
                    Select Case VlcMediaState
                        Case eDataStreamSourceState.Connected
                            VlcMediaState = eDataStreamSourceState.StartPlay
                            VlcControl.SourceProvider.MediaPlayer.Play()
                        Case eDataStreamSourceState.Disconnected
                            VlcMediaState = eDataStreamSourceState.Connected
                            RaiseEvent VlcMediaStatePaused() 'event auslösen
                        Case eDataStreamSourceState.Paused
                            VlcMediaState = eDataStreamSourceState.StartPlay
                        Case eDataStreamSourceState.StartPlay
                            VlcControl.SourceProvider.MediaPlayer.Play()
                            'wenn ein neuer Zeitschritt erkannt wurde, gehe in playing über
                            If Not DataStreamTime = VlcControl.SourceProvider.MediaPlayer.Time Then
                                VlcMediaState = eDataStreamSourceState.Playing
                                RaiseEvent VlcMediaStatePlaying() 'event auslösen
                            Else
                                VlcMediaState = eDataStreamSourceState.Paused
                            End If
                        Case eDataStreamSourceState.Playing
                            'wenn ein stream ausgelöst wird aber die zeit noch nicht fortgeschreiten ist
                            If Not DataStreamTime = VlcControl.SourceProvider.MediaPlayer.Time Then
                                VlcMediaState = eDataStreamSourceState.Playing
                                VlcNoTimeChangeRetries = 0
                            ElseIf VlcNoTimeChangeRetries < 3 Then
                                VlcNoTimeChangeRetries += 1
                            ElseIf VlcNoTimeChangeRetries = 3 Then
                                VlcNoTimeChangeRetries += 1 'nur um pausierung beim dritten versuch auszulösen
                                VlcMediaState = eDataStreamSourceState.StartPlay
                                RaiseEvent VlcMediaStatePaused() 'event auslösen
                            End If
                        Case Else
                            'nothing
                    End Select
                Else
                    If Not VlcMediaState = eDataStreamSourceState.Disconnected Then
                        ' Failed pings count up 1, 2, 3; the fourth consecutive failure marks
                        ' Disconnected and raises the event once, because later failures skip this
                        ' block. A successful ping resets the count.
                        If VlcConnectionTries < 3 Then
                            VlcConnectionTries += 1
                        Else
                            VlcMediaState = eDataStreamSourceState.Disconnected
                            RaiseEvent VlcMediaStateDisconnected() 'event auslösen
                        End If
                    End If
                End If

            Catch
                ' Any exception from starting the ping or from the player calls is treated as a
                ' lost connection, raised only when not already Disconnected.
                If Not VlcMediaState = eDataStreamSourceState.Disconnected Then
                    VlcMediaState = eDataStreamSourceState.Disconnected
                    RaiseEvent VlcMediaStateDisconnected() 'event auslösen
                End If
            End Try
            'aktuelle Zeit festhalten hange festhalten
            DataStreamTime = VlcControl.SourceProvider.MediaPlayer.Time
        End If

    End Sub

    Private Sub PingVideoSourceDoWork(sender As Object, e As DoWorkEventArgs) Handles PingVideoSource.DoWork
        Try
            ' Runs on a thread-pool thread with a 10 ms timeout; the address is read from settings
            ' again rather than from the worker argument, and any exception counts as failure.
            PingSuccessful = My.Computer.Network.Ping(My.Settings.Stream_Quelle_Adresse, 10)
        Catch ex As Exception
            PingSuccessful = False
        End Try
    End Sub

    Public Event VlcMediaStatePlaying()
    Public Event VlcMediaStatePaused()
    Public Event VlcMediaStateDisconnected()

    Private Enum eDataStreamSourceState
        Disconnected = 0
        Connected = 1
        StartPlay = 2
        Playing = 3
        Paused = 4
    End Enum

    Public Property VideoStreamEnabled() As Boolean
        Get
            Return VideoStreamEnabledSave
        End Get
        Set(value As Boolean)
            ' Clearing it freezes the state machine in its current state; the player is not
            ' stopped here.
            VideoStreamEnabledSave = value
        End Set
    End Property
End Class
