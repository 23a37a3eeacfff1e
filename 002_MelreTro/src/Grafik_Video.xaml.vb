' Shows the idle screen either as a looping video in an embedded VLC control or as a timed image
' slideshow, chosen by parameter 91 (1 for video, 2 for images). The constructor builds the player
' from the libvlc win-x86 folder beside the entry assembly, reads both file lists once and loads
' the first video. Callers use VideoRestart and VideoPause to start and stop whichever mode is
' set, and both raise RefreshWindow.
Imports System.IO
Imports System.Windows.Input
Imports System.Windows.Media
Imports System.Windows.Threading
Imports Vlc.DotNet.Core.Interops
Imports Vlc.DotNet.Wpf

Public Class Grafik_Video
    Dim myDispatcherTimer As New DispatcherTimer
    Dim checkEndOfVideoReachedTimer As New DispatcherTimer


    ''' <summary>
    ''' Full paths of the found videos. Only the first entry is ever played.
    ''' </summary>
    Private vVideo() As String
    Private vImages() As String
    ''' <summary>
    ''' Index of the next slideshow image. ChangeImage shows it and then moves it on, wrapping to 0.
    ''' </summary>
    Private vImageIndex As Integer

#Region "Eventhandling"
    Public Event AnyClick()
    Public Event RefreshWindow()
#End Region


#Region "VLC"

    Dim currentAssembly As Reflection.Assembly
    Dim currentDirectory As String
    Dim libDirectory As DirectoryInfo

    Dim VlcOptions() As String

    Dim VideoSource As FileInfo

#End Region

    Public Sub New()
        InitializeComponent()

        currentAssembly = System.Reflection.Assembly.GetEntryAssembly()
        currentDirectory = New FileInfo(currentAssembly.Location).DirectoryName
        libDirectory = New DirectoryInfo(System.IO.Path.Combine(currentDirectory, "libvlc", "win-x86"))
        VlcOptions = New String() {""}

        ' The player must be created here, because SetMedia and the EndReached handler further
        ' down both go through SourceProvider.MediaPlayer.
        VlcControl.BeginInit()
        VlcControl.SourceProvider.CreatePlayer(libDirectory, VlcOptions)
        vImages = Functions.getFiles(gDataPath & "Bilder\Diashow\", "*.gif|*.png|*.bmp|*.jpe|*.jpg|*.jpeg|*.tif|*.tiff")
        vImageIndex = 0
        vVideo = Functions.getFiles(gDataPath & "Video\", "*.wmv|*.mpeg|*.avi|*.mp4")
        ' With no videos, no media is set, and VideoRestart then shows the not-found label
        ' instead.
        If vVideo.Count > 0 Then
            VlcControl.SourceProvider.MediaPlayer.SetMedia(New Uri(vVideo(0)))
        End If
        VlcControl.EndInit()

        AddHandler myDispatcherTimer.Tick, AddressOf Me.ChangeImage
        AddHandler checkEndOfVideoReachedTimer.Tick, AddressOf Me.RepeateVideo
        AddHandler VlcControl.SourceProvider.MediaPlayer.EndReached, AddressOf Me.Video_Timeout_MediaEnded


    End Sub

    ''' <summary>
    ''' The restart is not done here. It is handed to a 1 ms DispatcherTimer, so RepeateVideo runs
    ''' on the UI thread even if the player raises EndReached from elsewhere.
    ''' </summary>
    Private Sub Video_Timeout_MediaEnded()
        If vVideo.Count > 0 Then
            checkEndOfVideoReachedTimer.Interval = TimeSpan.FromMilliseconds(1)
            checkEndOfVideoReachedTimer.Start()
        End If
    End Sub

    Private Sub RepeateVideo()
        ' The timer is stopped first so this one-shot restart does not repeat every millisecond.
        checkEndOfVideoReachedTimer.Stop()
        VlcControl.SourceProvider.MediaPlayer.SetMedia(New Uri(vVideo(0)))
        VlcControl.SourceProvider.MediaPlayer.Play()
        RaiseEvent RefreshWindow()
    End Sub


    Public Function VideoRestart() As Boolean
        VideoRestart = False
        ' Returns True only for mode 1 or 2. Any other value changes nothing on screen but still
        ' raises RefreshWindow.
        If fGetParValue(91) = 1 Then
            If vVideo.Count > 0 Then
                Label_Media_not_found.Visibility = Windows.Visibility.Collapsed
                ' Only an ended player gets its media reloaded. A paused one resumes from where
                ' VideoPause left it.
                If VlcControl.SourceProvider.MediaPlayer.State = Signatures.MediaStates.Ended Then
                    VlcControl.SourceProvider.MediaPlayer.SetMedia(New Uri(vVideo(0)))
                End If
                VlcControl.SourceProvider.MediaPlayer.Play()
            Else
                VlcControl.Visibility = Windows.Visibility.Collapsed
                Label_Media_not_found.Visibility = Windows.Visibility.Visible
            End If

            Image_Timeout.Visibility = Windows.Visibility.Collapsed
            VideoRestart = True
        ElseIf fGetParValue(91) = 2 Then
            If vImages.Count > 0 Then
                Image_Timeout.Visibility = Windows.Visibility.Visible
                Label_Media_not_found.Visibility = Windows.Visibility.Collapsed
                ' The first image is shown at once, because the timer's first Tick only comes
                ' after a full interval. For example, with parameter 95 set to 10, the next image
                ' follows after 10 seconds.
                ChangeImage()
                'WorkAround für das CPU Problem (50% auf Quadcore). Windows findet 4 Prozessoren. VLC liegt das irgendwie nicht.
                myDispatcherTimer.Interval = New TimeSpan(0, 0, 0, fGetParValue(95))
                myDispatcherTimer.Start()
            Else
                Image_Timeout.Visibility = Windows.Visibility.Collapsed
                Label_Media_not_found.Visibility = Windows.Visibility.Visible
            End If
            VlcControl.Visibility = Windows.Visibility.Collapsed
            VideoRestart = True
        End If

        RaiseEvent RefreshWindow()

    End Function

    Public Sub VideoPause()
        If fGetParValue(91) = 1 Then
            VlcControl.SourceProvider.MediaPlayer.Pause()
        ElseIf fGetParValue(91) = 2 Then
            ' vImageIndex is kept, so the next VideoRestart continues with the image after the one
            ' left showing.
            myDispatcherTimer.Stop()
        End If
        RaiseEvent RefreshWindow()
    End Sub

    ''' <summary>
    ''' Despite its name, this handles touch-down in the preview phase, so the touch is seen before
    ''' child controls handle it.
    ''' </summary>
    Private Sub Grid_Video_MouseDown(sender As Object, e As TouchEventArgs) Handles Grid_Video.PreviewTouchDown
        RaiseEvent AnyClick()
    End Sub

    Private Sub ChangeImage()
        ' With three images the index runs 0, 1, 2 and then back to 0.
        Dim vBitmap = New Imaging.BitmapImage(New Uri(vImages(vImageIndex)))
        Image_Timeout.Source = vBitmap
        vImageIndex += 1
        If vImageIndex >= vImages.Count Then
            vImageIndex = 0
        End If
    End Sub

End Class
