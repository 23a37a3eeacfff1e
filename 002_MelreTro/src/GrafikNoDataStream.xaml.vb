''' <summary>
'''     Interaktionslogik für GrafikNoDataStream.xaml
''' </summary>
Partial Public Class GrafikNoDataStream

    Enum eDataStreamSourceState
        Disconnected = 0
        Connected = 1
    End Enum

    Property _DataStreamSourceState As eDataStreamSourceState

    Sub New()
        Me.InitializeComponent()
        Init()
    End Sub

    ''' <summary>
    ''' Resets the state to Disconnected; as the constructor calls it, ReloadTexte shows
    ''' configuration text 312 until the state is set to Connected, which switches it to text 311.
    ''' </summary>
    Public Sub Init()
        _DataStreamSourceState = eDataStreamSourceState.Disconnected
    End Sub

    Public Sub ReloadTexte()
        If _DataStreamSourceState = eDataStreamSourceState.Connected Then
            Me.TB_Text1.Text = Functions.fGetKonfText(311)
        Else
            Me.TB_Text1.Text = Functions.fGetKonfText(312)
        End If
    End Sub

End Class
