' My.Computer for this WPF program. With MyType Custom the compiler supplies no My.Computer, so
' this module does (GrafikDataStream pings the stream source through My.Computer.Network).

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleName()>
    Module MyWpfExtension

        Private ReadOnly s_Computer As New Global.Microsoft.VisualBasic.Devices.Computer

        ''' <summary>
        ''' One shared instance; its Network.Ping may be called from any thread.
        ''' </summary>
        Friend ReadOnly Property Computer() As Global.Microsoft.VisualBasic.Devices.Computer
            Get
                Return s_Computer
            End Get
        End Property

    End Module

End Namespace
