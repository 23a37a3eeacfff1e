' Stand-in for Vlc.DotNet.Core.Interops.Signatures.MediaStates: the libVLC media states, in
' libVLC's order. Written from MelreTro's use (Grafik_Video compares with Ended).

Namespace Vlc.DotNet.Core.Interops.Signatures

    Public Enum MediaStates
        NothingSpecial
        Opening
        Buffering
        Playing
        Paused
        Stopped
        Ended
        [Error]
    End Enum

End Namespace
