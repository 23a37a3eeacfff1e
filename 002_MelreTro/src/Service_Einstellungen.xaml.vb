' Shows a date and a time as editable two-digit fields and sends changes back as packed BCD
' integers. RefreshData asks for both values through the data command callback; the Datum and Zeit
' setters split a packed value into the text boxes. Touching a box opens the footer's service
' keypad with that field's allowed range. When the keypad confirms, the field is updated and the
' whole date or time is re-packed and sent with SetDatum or SetZeit. The calibration label only
' forwards to the touch calibration callback.
Imports System.Windows

Public Class Service_Einstellungen

    ''' <summary>
    ''' WithEvents lets KeypadOKPushed receive the footer's ServiceKeypadOkPushed event, and the
    ''' footer also hosts the keypad the text boxes open.
    ''' </summary>
    Private WithEvents vFooter As Grafik_Footer

    ''' <summary>
    ''' Last packed values given through Datum and Zeit; Init resets both to 0 without redrawing the
    ''' text boxes.
    ''' </summary>
    Private vDatum As Int32
    Private vZeit As Int32
    Private vCallbackDataCmd As Telnet.CallbackDataCmd
    Private vCallbackTouchCal As CallbackTouchCal
    Public Delegate Sub CallbackTouchCal()

#Region "Inizialisierung & Texte"
    Public Sub New(ByVal callbackDataCmd As Telnet.CallbackDataCmd, ByRef Footer As Grafik_Footer, ByVal callbackTouchCal As CallbackTouchCal)

        ' Dieser Aufruf ist für den Designer erforderlich.
        Me.InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
        vCallbackDataCmd = callbackDataCmd
        vCallbackTouchCal = callbackTouchCal

        vFooter = Footer
    End Sub
    Public Sub Init()
        vDatum = 0
        vZeit = 0

        ReloadTexte()
    End Sub
    Public Sub ReloadTexte()
        ' Captions are looked up by index in the text tables; the date caption joins two entries
        ' with a slash.
        Textblock_Datum.Text = fGetText(92) + "/" + fGetText(93) + ":"
        Textblock_Zeit.Text = fGetText(91) + ":"
        Textblock_TouchCal.Text = fGetKonfText(233) + ":"
        Label_TouchCalButton.Content = fGetText(131)
    End Sub
#End Region

#Region "Datum"
    Public WriteOnly Property Datum() As Int32
        Set(ByVal value As Int32)
            '0xTTMMJJJJ
            vDatum = value
            ShowDatumString(vDatum)
        End Set
    End Property

    ''' <summary>
    ''' Each byte of the packed value is one BCD pair, split into high and low nibble digits.
    ''' Because Mod binds looser than \, the shift happens before the mask. Example 0x15032024:
    ''' value \ 16^6 = 0x15 gives "15", (value \ 16^4) Mod 256 = 0x03 gives "03", then 0x20 and 0x24
    ''' give "2024".
    ''' </summary>
    Private Sub ShowDatumString(ByVal value As Int32)
        Dim vTagS As String
        Dim vMonatS As String
        Dim vJahrS As String
        Dim vValue As Int32

        vValue = CInt(value \ 16 ^ 6)
        vTagS = (vValue \ 16).ToString + (vValue Mod 16).ToString
        vValue = CInt(value \ 16 ^ 4 Mod 256)
        vMonatS = (vValue \ 16).ToString + (vValue Mod 16).ToString
        vValue = CInt(value \ 16 ^ 2 Mod 256)
        vJahrS = (vValue \ 16).ToString + (vValue Mod 16).ToString
        vValue = value Mod 256
        vJahrS = vJahrS + (vValue \ 16).ToString + (vValue Mod 16).ToString

        TextBox_Tag.Text = vTagS
        TextBox_Monat.Text = vMonatS
        TextBox_Jahr.Text = vJahrS
    End Sub

    ''' <summary>
    ''' Reverse of ShowDatumString: each decimal pair is packed as tens*16 + units. Example day 15,
    ''' month 3, year 2024: 0x15 shifted by 16^6, 0x03 by 16^4, 0x20 (from 2024 \ 1000 = 2 and (2024
    ''' Mod 1000) \ 100 = 0) by 16^2, plus 0x24, gives 0x15032024. CInt throws if a box holds
    ''' non-numeric text.
    ''' </summary>
    Private Function GetDateValue() As Int32
        Dim vReturn As Int32
        Dim vValue As Int32

        vValue = CInt(TextBox_Tag.Text) Mod 10
        vValue = CInt(vValue + (CInt(TextBox_Tag.Text) \ 10) * 16 ^ 1)
        vReturn = CInt(vValue * 16 ^ 6)
        vValue = CInt(TextBox_Monat.Text) Mod 10
        vValue = CInt(vValue + (CInt(TextBox_Monat.Text) \ 10) * 16 ^ 1)
        vReturn = CInt(vReturn + vValue * 16 ^ 4)
        vValue = (CInt(TextBox_Jahr.Text) Mod 1000) \ 100
        vValue = CInt(vValue + (CInt(TextBox_Jahr.Text) \ 1000) * 16 ^ 1)
        vReturn = CInt(vReturn + vValue * 16 ^ 2)
        vValue = CInt(TextBox_Jahr.Text) Mod 10
        vValue = CInt(vValue + ((CInt(TextBox_Jahr.Text) Mod 100) \ 10) * 16 ^ 1)
        vReturn = vReturn + vValue

        Return vReturn
    End Function

#End Region

#Region "Zeit"
    Public WriteOnly Property Zeit() As Int32
        Set(ByVal value As Int32)
            '0xStundeMinute
            vZeit = value
            ShowTimeString(vZeit)
        End Set
    End Property

    ''' <summary>
    ''' Same nibble splitting for 0xHHMM; e.g. 0x0930 shows "09" and "30".
    ''' </summary>
    Private Sub ShowTimeString(ByVal value As Int32)
        Dim vStundeS As String
        Dim vMinuteS As String
        Dim vValue As Int32

        vValue = CInt(value \ 16 ^ 2 Mod 256)
        vStundeS = (vValue \ 16).ToString + (vValue Mod 16).ToString
        vValue = value Mod 256
        vMinuteS = (vValue \ 16).ToString + (vValue Mod 16).ToString

        TextBox_Stunde.Text = vStundeS
        TextBox_Minute.Text = vMinuteS
    End Sub

    ''' <summary>
    ''' Packs hour and minute as BCD; e.g. 9 and 30 give 0x09*256 + 0x30 = 0x0930.
    ''' </summary>
    Private Function GetTimeValue() As Int32
        Dim vReturn As Int32
        Dim vValue As Int32

        vValue = CInt(TextBox_Stunde.Text) Mod 10
        vValue = CInt(vValue + (CInt(TextBox_Stunde.Text) \ 10) * 16 ^ 1)
        vReturn = CInt(vValue * 16 ^ 2)

        vValue = CInt(TextBox_Minute.Text) Mod 10
        vValue = CInt(vValue + (CInt(TextBox_Minute.Text) \ 10) * 16 ^ 1)
        vReturn = vReturn + vValue

        Return vReturn
    End Function

#End Region

#Region "Daten updaten"
    ''' <summary>
    ''' Nothing is returned here; the display changes only when Datum or Zeit is later set.
    ''' </summary>
    Public Sub RefreshData()
        vCallbackDataCmd.Invoke(Telnet.eDataCmd.GetDatum, 0)
        vCallbackDataCmd.Invoke(Telnet.eDataCmd.GetZeit, 0)
    End Sub

#End Region

#Region "Eingaben"
    Private Sub TextBox_Jahr_PreviewTouchDown(ByVal sender As Object, ByVal e As System.Windows.Input.TouchEventArgs) Handles TextBox_Jahr.PreviewTouchDown
        vFooter.ShowServiceKeypad()
        ' The keypad gets the current value, the allowed range and the box itself; KeypadOKPushed
        ' matches the sender against the boxes to know which field was edited.
        CType(vFooter.Keypad_Content.Content, Service_Keypad).ShowValue(CInt(TextBox_Jahr.Text), 2000, 2100, TextBox_Jahr)
    End Sub

    Private Sub TextBox_Minute_PreviewTouchDown(ByVal sender As Object, ByVal e As System.Windows.Input.TouchEventArgs) Handles TextBox_Minute.PreviewTouchDown
        vFooter.ShowServiceKeypad()
        CType(vFooter.Keypad_Content.Content, Service_Keypad).ShowValue(CInt(TextBox_Minute.Text), 0, 59, TextBox_Minute)
    End Sub

    Private Sub TextBox_Monat_PreviewTouchDown(ByVal sender As Object, ByVal e As System.Windows.Input.TouchEventArgs) Handles TextBox_Monat.PreviewTouchDown
        vFooter.ShowServiceKeypad()
        CType(vFooter.Keypad_Content.Content, Service_Keypad).ShowValue(CInt(TextBox_Monat.Text), 1, 12, TextBox_Monat)
    End Sub

    Private Sub TextBox_Stunde_PreviewTouchDown(ByVal sender As Object, ByVal e As System.Windows.Input.TouchEventArgs) Handles TextBox_Stunde.PreviewTouchDown
        vFooter.ShowServiceKeypad()
        CType(vFooter.Keypad_Content.Content, Service_Keypad).ShowValue(CInt(TextBox_Stunde.Text), 0, 23, TextBox_Stunde)
    End Sub

    Private Sub TextBox_Tag_PreviewTouchDown(ByVal sender As Object, ByVal e As System.Windows.Input.TouchEventArgs) Handles TextBox_Tag.PreviewTouchDown
        vFooter.ShowServiceKeypad()
        ' The day range is 1 to 31 regardless of the month shown.
        CType(vFooter.Keypad_Content.Content, Service_Keypad).ShowValue(CInt(TextBox_Tag.Text), 1, 31, TextBox_Tag)
    End Sub

    Private Sub KeypadOKPushed(ByVal Result As String, ByVal sender As Object) Handles vFooter.ServiceKeypadOkPushed
        ' Exact type match, so a sender of any other type, including a TextBox subclass, is
        ' ignored.
        If sender.GetType Is GetType(Controls.TextBox) Then
            With CType(sender, Controls.TextBox)
                ' The edited field is written first because GetDateValue reads all three boxes, so
                ' the full date is sent even when only one field changed.
                If (.Equals(TextBox_Tag)) Or (.Equals(TextBox_Monat)) Or (.Equals(TextBox_Jahr)) Then
                    .Text = Result
                    vCallbackDataCmd.Invoke(Telnet.eDataCmd.SetDatum, GetDateValue)
                ElseIf (.Equals(TextBox_Stunde)) Or (.Equals(TextBox_Minute)) Then
                    ' As with the date, both time boxes are re-read and the full time is sent.
                    .Text = Result
                    vCallbackDataCmd.Invoke(Telnet.eDataCmd.SetZeit, GetTimeValue)
                End If
            End With
        End If
    End Sub

    Private Sub Label_TouchCalButton_PreviewTouchDown(ByVal sender As Object, ByVal e As System.Windows.Input.TouchEventArgs) Handles Label_TouchCalButton.PreviewTouchDown
        vCallbackTouchCal.Invoke()
    End Sub

#End Region

End Class
