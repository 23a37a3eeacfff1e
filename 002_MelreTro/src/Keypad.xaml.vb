' A digit keypad control builds a number from pressed label keys and raises ProductClicked with
' that number and the cup flag once the entry reaches a threshold. Every key press and cup toggle
' also raises Activity. InitBecher sets the starting cup state, image and Label_B color from
' parameters 2 and 3, and becher_Click flips that state afterwards. Reshow clears the entry and
' runs InitBecher again.
Imports System.EventArgs
Imports System.Windows.Controls
Imports System.Windows.Media
Imports System.Windows.Media.Imaging

Public Class Keypad

    ''' <summary>
    ''' Digits typed so far, kept as text; an empty string means nothing has been entered yet.
    ''' </summary>
    Private vResult As String = ""

    Private vNoCup As Boolean

    Public Sub New()

        ' Dieser Aufruf ist für den Designer erforderlich.
        Me.InitializeComponent()

        Call InitBecher()
        Keypad_Result.Text = fGetText(219)

    End Sub


    ''' <summary>
    ''' Bild_Becher is shown only when parameter 2 is 1. In that case, parameter 3 equal to 1 starts
    ''' with vNoCup True and the Mit Becher image, and any other value starts with False and the
    ''' Ohne Becher image. A missing file leaves the previous Source unchanged.
    ''' </summary>
    Private Sub InitBecher()
        If (fGetParValue(2) = 1) Then
            If fGetParValue(3) = 1 Then
                vNoCup = True
                If (System.IO.File.Exists(gDataPath & "Bilder\Layout\Mit Becher Keypad.png")) Then
                    Me.Bild_Becher.Source = New BitmapImage(New Uri(gDataPath & "Bilder\Layout\Mit Becher Keypad.png"))
                End If
            Else
                vNoCup = False
                If (System.IO.File.Exists(gDataPath & "Bilder\Layout\Ohne Becher Keypad.png")) Then
                    Me.Bild_Becher.Source = New BitmapImage(New Uri(gDataPath & "Bilder\Layout\Ohne Becher Keypad.png"))
                End If
            End If
            Me.Bild_Becher.Visibility = Windows.Visibility.Visible
        Else
            vNoCup = False
            Me.Bild_Becher.Visibility = Windows.Visibility.Collapsed
        End If

        Call VorwahlOnOff(False, Grid_Becher, Label_B)
    End Sub


    Private Sub button_Click(sender As Object, e As System.Windows.RoutedEventArgs)

        Dim vValue As String
        Dim vNumberValue As Integer
        Dim lMenge0 As Integer

        Dim lLabel As Label = TryCast(sender, Label)

        ' An entry counts as complete at this threshold: 1000 when parameter 80 is 2 and parameter
        ' 108 is 1, otherwise 100.
        If fGetParValue(80) = 2 And fGetParValue(108) = 1 Then
            lMenge0 = 1000
        Else
            lMenge0 = 100
        End If


        ' An entry that reached the threshold was already sent on the previous press, so the next
        ' key starts a fresh entry instead of appending.
        If vResult <> "" Then
            If CInt(vResult) >= lMenge0 Then
                Me.vResult = ""
            End If
        End If


        vValue = lLabel.Content.ToString
        If (vValue = "C") Then
            Me.vResult = ""
        Else
            ' Example with threshold 100: pressing 1, 2, 3 builds "123", and the third press fires
            ' ProductClicked(123). Leading zeros are kept in the text but lost in CInt, so "099"
            ' stays at 99 and fires nothing.
            Me.vResult += lLabel.Content.ToString
        End If

        If Me.vResult <> "" Then
            vNumberValue = CInt(Me.vResult)

            If vNumberValue >= lMenge0 Then
                RaiseEvent ProductClicked(vNumberValue, vNoCup)
            End If
        End If

        Me.Keypad_Result.Text = vResult
        RaiseEvent Activity()
    End Sub

    ''' <summary>
    ''' The toggle works only when parameter 2 is 1. With parameter 3 equal to 1, Label_B turns
    ''' green when vNoCup becomes False; otherwise it turns green when vNoCup becomes True. Text 35
    ''' or 34 is shown for the new False or True state.
    ''' </summary>
    Private Sub becher_Click(sender As Object, e As System.Windows.RoutedEventArgs)
        If (fGetParValue(2) = 1) Then
            If fGetParValue(3) = 1 Then
                If vNoCup Then
                    vNoCup = False
                    Call VorwahlOnOff(True, Grid_Becher, Label_B)
                    Keypad_Result.Text = fGetText(35)
                Else
                    vNoCup = True
                    Call VorwahlOnOff(False, Grid_Becher, Label_B)
                    Keypad_Result.Text = fGetText(34)
                End If
            Else
                If vNoCup Then
                    vNoCup = False
                    Call VorwahlOnOff(False, Grid_Becher, Label_B)
                    Keypad_Result.Text = fGetText(35)
                Else
                    vNoCup = True
                    Call VorwahlOnOff(True, Grid_Becher, Label_B)
                    Keypad_Result.Text = fGetText(34)
                End If
            End If
        End If
        RaiseEvent Activity()
    End Sub

    Private Sub VorwahlOnOff(show As Boolean, grid As Grid, label As Label)
        If show Then
            label.Background = New SolidColorBrush(Colors.Green)
        Else
            label.Background = CType(New BrushConverter().ConvertFrom("#999999"), SolidColorBrush)
        End If
    End Sub

    ' ========================================================================
    ' = Result
    ' ========================================================================
#Region " Result "
    ''' <summary>
    ''' Both setters are private, so outside code only reads the entry and the cup flag.
    ''' </summary>
    Public Property Result() As String
        Get
            Return Me.vResult
        End Get
        Private Set(ByVal value As String)
            Me.vResult = value
        End Set
    End Property


    Public Property NoCup() As Boolean
        Get
            Return Me.vNoCup
        End Get
        Private Set(ByVal Value As Boolean)
            Me.vNoCup = Value
        End Set
    End Property

    ''' <summary>
    ''' Resets the control to prompt text 219 with an empty entry and re-derives the cup state from
    ''' the parameters.
    ''' </summary>
    Public Sub Reshow()
        Keypad_Result.Text = fGetText(219)
        vResult = ""
        Call InitBecher()
    End Sub

#End Region

    ' ========================================================================
    ' = Events / Delegates
    ' ========================================================================
#Region " Events / Delegates "

    Public Event ProductClicked(ByVal Number As Integer, ByVal bNoCup As Boolean)
    Public Event Activity()

#End Region

End Class
