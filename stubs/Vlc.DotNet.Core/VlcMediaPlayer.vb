' Stand-in for Vlc.DotNet.Core's VlcMediaPlayer (a libVLC video player). Nothing is decoded or
' shown: the player only keeps the media it was given and the state Play/Pause put it in.
' Written from MelreTro's calls (Grafik_Video, GrafikDataStream).

Imports System.IO
Imports Vlc.DotNet.Core.Interops.Signatures

Namespace Vlc.DotNet.Core

    Public Class VlcMediaPlayer

        Private ReadOnly vLibDirectory As DirectoryInfo
        Private ReadOnly vOptions As String()
        Private vMedia As String
        Private vState As MediaStates = MediaStates.NothingSpecial

        Public Sub New(libDirectory As DirectoryInfo, options As String())
            vLibDirectory = libDirectory
            vOptions = options
        End Sub

        ''' <summary>Raised by a real player when the media has played to its end; never raised here.</summary>
        Public Event EndReached As EventHandler

        Public ReadOnly Property State As MediaStates
            Get
                Return vState
            End Get
        End Property

        ''' <summary>Play position in milliseconds; stays 0 because nothing is played.</summary>
        Public ReadOnly Property Time As Long
            Get
                Return 0
            End Get
        End Property

        Public Sub SetMedia(media As Uri, ParamArray options As String())
            SetMedia(media.AbsoluteUri, options)
        End Sub

        Public Sub SetMedia(mrl As String, ParamArray options As String())
            vMedia = mrl
            vState = MediaStates.NothingSpecial
        End Sub

        Public Sub Play()
            If vMedia IsNot Nothing Then vState = MediaStates.Playing
        End Sub

        Public Sub Pause()
            If vState = MediaStates.Playing Then vState = MediaStates.Paused
        End Sub

    End Class

End Namespace
