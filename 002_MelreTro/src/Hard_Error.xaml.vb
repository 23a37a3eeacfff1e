' Builds a fatal error screen from a Telnet.eHardError value. The first line is the heading text 5
' plus a fixed code, and the second line is chosen per error type. The error picture is loaded
' from the layout folder only when that file exists; otherwise the image keeps what the XAML gives
' it.
Imports System.IO
Imports System.Windows.Media.Imaging

Public Class Hard_Error
    Public Sub New(ErrorTyp As Telnet.eHardError, ErrNb As Integer)
        InitializeComponent()
        Dim myError As String = fGetText(5) & " D5.84" & vbCrLf
        ' Two types use fixed English wording and the rest use texts fetched with fGetText. An
        ' error type not listed here leaves the XAML's default text, without the heading.
        If ErrorTyp = Telnet.eHardError.HardwareIncompatible Then
            Errortext.Text = myError & "Hardware incompatible"
        ElseIf ErrorTyp = Telnet.eHardError.TransferIncomplete Then
            Errortext.Text = myError & "Configuration incomplete"
        ElseIf ErrorTyp = Telnet.eHardError.NoSDCard Then
            Errortext.Text = myError & fGetText(218)
        ElseIf ErrorTyp = Telnet.eHardError.AbtropschaleVoll Then
            Errortext.Text = myError & fGetText(6)
        ElseIf ErrorTyp = Telnet.eHardError.BechermagazinLeer Then
            Errortext.Text = myError & fGetText(9)
        ElseIf ErrorTyp = Telnet.eHardError.SchieberKlemmt Then
            Errortext.Text = myError & fGetText(7)
        ElseIf ErrorTyp = Telnet.eHardError.BoilerFBUeberhitzt Then
            Errortext.Text = myError & fGetText(11)
        ElseIf ErrorTyp = Telnet.eHardError.BoilerIUeberhitzt Then
            Errortext.Text = myError & fGetText(61)
        ElseIf ErrorTyp = Telnet.eHardError.FuehlerbruchFB Then
            Errortext.Text = myError & fGetText(59)
        ElseIf ErrorTyp = Telnet.eHardError.FuehlerbruchInstant Then
            Errortext.Text = myError & fGetText(63)
        ElseIf ErrorTyp = Telnet.eHardError.Boilerfuellung Then
            Errortext.Text = myError & fGetText(45)
        ElseIf ErrorTyp = Telnet.eHardError.SWError Then
            ' ErrNb is used only for software errors, where the number itself replaces the
            ' description. For example, 17 gives the heading line followed by 17.
            Errortext.Text = myError & ErrNb.ToString()
        End If
        If File.Exists(gDataPath & "Bilder\Layout\Error.png") Then
            Dim error_Bitmap = New BitmapImage(New Uri(gDataPath & "Bilder\Layout\Error.png"))
            Bild_Error.Source = error_Bitmap
        End If
    End Sub

End Class
