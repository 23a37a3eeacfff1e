' Stand-in for Vlc.DotNet.Wpf's VlcControl (a WPF surface that shows libVLC's video). It draws
' nothing; SourceProvider hands out the stand-in player of Vlc.DotNet.Core.
' Written from MelreTro's calls (Grafik_Video.xaml, GrafikDataStream.xaml and their code).

Imports System.IO
Imports System.Windows.Controls
Imports Vlc.DotNet.Core

Namespace Vlc.DotNet.Wpf

    Public Class VlcControl
        Inherits Control

        Private ReadOnly vSourceProvider As New VlcSourceProvider

        Public ReadOnly Property SourceProvider As VlcSourceProvider
            Get
                Return vSourceProvider
            End Get
        End Property

    End Class

    ''' <summary>Creates the player that a VlcControl shows.</summary>
    Public Class VlcSourceProvider

        Private vMediaPlayer As VlcMediaPlayer

        Public ReadOnly Property MediaPlayer As VlcMediaPlayer
            Get
                Return vMediaPlayer
            End Get
        End Property

        Public Sub CreatePlayer(libDirectory As DirectoryInfo, ParamArray options As String())
            vMediaPlayer = New VlcMediaPlayer(libDirectory, options)
        End Sub

    End Class

End Namespace
