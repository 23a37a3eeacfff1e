''' <summary>
''' Service options panel that shows and edits machine counters, codes and temperature offsets,
''' forwarding each change to the service through the shared data-command callback. The constructor
''' builds nine Service_Parameter controls and two temperature sliders into the XAML panels. Init
''' must then run to capture each slider's starting value, since the temperature texts show only the
''' difference from it. RefreshData asks the service for flow volume, machine code, setup code and
''' portions, and the write-only properties update the fields and texts when those values are set.
''' Temperature slider changes are stored in the local T_Par table and sent as SetParValue, while
''' code edits go through the footer's service keypad.
''' </summary>
Public Class Service_Optionen
    Private Const cANZ_PARS As Integer = 9
    Private WithEvents vFooter As Grafik_Footer
    ''' <summary>
    ''' Indexes 0 to 8 are filled in the constructor; the array has one more slot (index cANZ_PARS)
    ''' that stays empty, and ReloadTexte stops before it.
    ''' </summary>
    Private vPars(cANZ_PARS) As Service_Parameter
    Private vCallbackDataCmd As Telnet.CallbackDataCmd
    Private vDurchflussmenge As Integer
    Private vPortionen As Integer
    Private vAutomatencode As Integer
    Private vAufstellungscode As Integer
    Private vTempInst_Start As Integer
    Private vTempFB_Start As Integer
    ''' <summary>
    ''' Set once the foam slider has left its start value; from then on every foam change also sends
    ''' parameter 45, even back at the start value. Init clears it.
    ''' </summary>
    Private vPar45Gesendet As Boolean
    Private vSlider_Inst As Parameter_Slider
    Private vSlider_FB As Parameter_Slider
    Private vAutomatentyp As Defines.eAutomatentyp

#Region "Initialisierung"
    Public Sub New(ByVal callbackDataCmd As Telnet.CallbackDataCmd, _
                   ByRef Footer As Grafik_Footer)

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
        vFooter = Footer
        vCallbackDataCmd = callbackDataCmd

        'Panel Durchflussmenge
        vPars(0) = New Service_Parameter(33, False, callbackDataCmd, Footer, -1)
        Panel_Durchfluss.Children.Add(vPars(0))
        vPars(1) = New Service_Parameter(35, False, callbackDataCmd, Footer, -1)
        Panel_Durchfluss.Children.Add(vPars(1))

        'Panel Temperaturänderungen
        vSlider_Inst = New Parameter_Slider(1, AddressOf TempInstChanged)
        Grid_Slider_Temp_Inst.Children.Add(vSlider_Inst)
        vPars(2) = New Service_Parameter(2, False, callbackDataCmd, Footer, -1)
        Panel_Instant_Pars.Children.Add(vPars(2))
        vPars(3) = New Service_Parameter(3, False, callbackDataCmd, Footer, -1)
        Panel_Instant_Pars.Children.Add(vPars(3))
        vPars(4) = New Service_Parameter(48, False, callbackDataCmd, Footer, -1)
        Panel_Instant_Pars.Children.Add(vPars(4))
        ' Index 8 sits in the instant panel, so the array order does not follow the panel order.
        vPars(8) = New Service_Parameter(55, False, callbackDataCmd, Footer, -1)
        Panel_Instant_Pars.Children.Add(vPars(8))

        'Panel Portionen
        vPars(5) = New Service_Parameter(34, False, callbackDataCmd, Footer, -1)
        Panel_Portionen.Children.Add(vPars(5))
        vPars(6) = New Service_Parameter(36, False, callbackDataCmd, Footer, -1)
        Panel_Portionen.Children.Add(vPars(6))
        vPars(7) = New Service_Parameter(107, False, callbackDataCmd, Footer, -1)
        Panel_Portionen.Children.Add(vPars(7))

        vSlider_FB = New Parameter_Slider(32, AddressOf TempFBChanged)
        Grid_Slider_Temp_FB.Children.Add(vSlider_FB)
    End Sub

    Public Sub Init()
        vDurchflussmenge = 0
        vPortionen = 0
        vAutomatencode = 0
        vAufstellungscode = 0

        vAutomatentyp = Functions.fGetParValue(71)

        vSlider_Inst.Init()
        ' The start value is the zero point for the displayed temperature difference, so it must
        ' be read after the slider's own Init.
        vTempInst_Start = vSlider_Inst.Wert

        vSlider_FB.Init()
        vTempFB_Start = vSlider_FB.Wert
        vPar45Gesendet = False

        'Anpassung des Displays an Automatentyp
        If vAutomatentyp = Defines.eAutomatentyp.BREWBOY Then
            Grid_Optionen_Bohnen.Visibility = Windows.Visibility.Hidden

        End If

        'Texte laden
        ReloadTexte()

    End Sub


    Public Sub ReloadTexte()
        ' Runs over indexes 0 to 8, the filled slots only.
        For i = 0 To cANZ_PARS - 1
            vPars(i).ReloadTexte()
        Next
        ShowDurchflussmenge()
        Label_Button_Reset_Durchfluss.Content = Functions.fGetText(146)
        ShowPortionen()
        Label_Button_Reset_Portionen.Content = Functions.fGetText(146)

        Textblock_Aufstellungscode.Text = Functions.fGetText(137) & ":"
        Textblock_Automatencode.Text = Functions.fGetText(136) & ":"
        ShowTempInst()
        ShowTempFB()
    End Sub


    Public Sub RefreshData()
        'Daten beim Service abfragen
        vCallbackDataCmd.Invoke(Telnet.eDataCmd.GetDurchflussmenge, 0)
        vCallbackDataCmd.Invoke(Telnet.eDataCmd.GetAutomatencode, 0)
        vCallbackDataCmd.Invoke(Telnet.eDataCmd.GetAufstellcode, 0)
        vCallbackDataCmd.Invoke(Telnet.eDataCmd.GetPortionen, 0)
    End Sub
#End Region

#Region "Aktionen - Durchfluss"
    Private Sub Grid_Button_Reset_Durchfluss_PreviewTouchDown(sender As Object, e As TouchEventArgs) Handles Grid_Button_Reset_Durchfluss.PreviewTouchDown
        ' Sends zero to the service and shows zero at once, without waiting for a refreshed
        ' reading.
        vCallbackDataCmd.Invoke(Telnet.eDataCmd.SetDurchflussmenge, 0)
        vDurchflussmenge = 0
        ShowDurchflussmenge()

    End Sub

    Private Sub Grid_Button_Reset_Portionen_PreviewTouchDown(sender As Object, e As TouchEventArgs) Handles Grid_Button_Reset_Portionen.PreviewTouchDown
        vCallbackDataCmd.Invoke(Telnet.eDataCmd.SetPortionen, 0)
        vPortionen = 0
        ShowPortionen()

    End Sub

    Private Sub ShowDurchflussmenge()
        Textblock_Durchfluss.Text = Functions.fGetText(142) & ":  " + vDurchflussmenge.ToString + " " + Functions.fGetKonfText(259)
    End Sub

    Private Sub ShowPortionen()
        Textblock_Portionen.Text = Functions.fGetText(150) & ":  " + vPortionen.ToString + " " + Functions.fGetKonfText(145)
    End Sub


    Private Sub ShowTempInst()
        Dim TempFaktor As Integer
        Dim Diff As Integer

        ' Without a slider the factor equals the start value, so Diff is 0 and only the label is
        ' shown.
        If IsNothing(vSlider_Inst) Then
            TempFaktor = vTempInst_Start
        Else
            TempFaktor = vSlider_Inst.Wert
        End If
        Diff = TempFaktor - vTempInst_Start

        'Anzahl Temperaturfaktoren in Grad
        Dim Temp As Double = Diff * 1.4

        ' Each slider step counts as 1.4 °C: two steps above the start gives Diff 2, Temp 2.8 and
        ' the text "+2.8°C"; at the start value only the label is shown.
        If Diff = 0 Then
            Textblock_Temp_Inst.Text = Functions.fGetParText(1) + ":  "
        Else
            Textblock_Temp_Inst.Text = Functions.fGetParText(1) + ":  " + Format(Temp, "+#.#;-#.#;0") + "°C"
        End If
    End Sub

    Private Sub ShowTempFB()
        Dim TempFaktor As Integer
        Dim Diff As Integer

        If IsNothing(vSlider_FB) Then
            TempFaktor = vTempFB_Start
        Else
            TempFaktor = vSlider_FB.Wert
        End If
        Diff = TempFaktor - vTempFB_Start

        'Anzahl Temperaturfaktoren in Grad
        Dim Temp As Double = Diff * 1.4

        ' Same display rule as ShowTempInst, relative to the foam slider's start value.
        If Diff = 0 Then
            Textblock_Temp_FB.Text = Functions.fGetParText(32) + ":  "
        Else
            Textblock_Temp_FB.Text = Functions.fGetParText(32) + ":  " + Format(Temp, "+#.#;-#.#;0") + "°C"
        End If
    End Sub

    Public WriteOnly Property Durchflussmenge As Integer
        Set(ByVal Value As Integer)
            vDurchflussmenge = Value
            ShowDurchflussmenge()
        End Set
    End Property

    Public WriteOnly Property Automatencode As Integer
        Set(ByVal Value As Integer)
            vAutomatencode = Value
            ' Padded to six digits, so 42 becomes 000042; the keypad handler parses this text back
            ' with CInt.
            TextBox_Automatencode.Text = Value.ToString("000000")
        End Set
    End Property


    Public WriteOnly Property Aufstellungscode As Integer
        Set(ByVal Value As Integer)
            vAufstellungscode = Value
            ' Padded to five digits, matching the keypad limit of 99999.
            TextBox_Aufstellungscode.Text = Value.ToString("00000")
        End Set
    End Property

    Public WriteOnly Property Portionen As Integer
        Set(ByVal Value As Integer)
            vPortionen = Value
            ShowPortionen()
        End Set
    End Property
#End Region

#Region "Aktionen - Temperatur"
    Private Sub TempInstChanged()
        Dim Taptemp As New DataSet_BrauG3TableAdapters.T_ParTableAdapter
        ShowTempInst()

        'Fakten aktualisieren und senden
        Taptemp.UpdateParValByParNb(vSlider_Inst.Wert, 1)
        ' The value sent packs the parameter number above the low 16 bits: 65536 is 1 × 65536, so
        ' a slider value of 230 goes out as 65766.
        Dim TempSend As Double = 65536
        TempSend = TempSend + vSlider_Inst.Wert

        vCallbackDataCmd.Invoke(Telnet.eDataCmd.SetParValue, TempSend)
        Taptemp.Dispose()
    End Sub

    Private Sub TempFBChanged()
        Dim Taptemp As New DataSet_BrauG3TableAdapters.T_ParTableAdapter
        ShowTempFB()

        'Fakten aktualisieren und senden
        Taptemp.UpdateParValByParNb(vSlider_FB.Wert, 32)
        Dim TempSend As Double = 2097152 'Offset = Parameter 32
        TempSend = TempSend + vSlider_FB.Wert

        vCallbackDataCmd.Invoke(Telnet.eDataCmd.SetParValue, TempSend)
        'Abwärtskomp: Par32 = Par45 (Steuerung II)

        If vSlider_FB.Wert <> vTempFB_Start OrElse vPar45Gesendet Then
            Dim FaktorOld As Integer
            vPar45Gesendet = True
            ' Assigning to Integer rounds the division: a slider value of 230 gives (230 - 219) /
            ' 3 = 3.67, plus 14 = 17.67, stored as 18.
            FaktorOld = (vSlider_FB.Wert - 218 - 1) / 3 + 14
            Taptemp.UpdateParValByParNb(FaktorOld, 45)

            ' 2949120 is 45 × 65536, the same packing as above with parameter 45.
            TempSend = 2949120 + FaktorOld
            vCallbackDataCmd.Invoke(Telnet.eDataCmd.SetParValue, TempSend)
        End If
        Taptemp.Dispose()
    End Sub
#End Region

#Region "Aktionen - Codes"
    Private Sub TextBox_Automatencode_PreviewTouchDown(sender As Object, e As TouchEventArgs) Handles TextBox_Automatencode.PreviewTouchDown
        vFooter.ShowServiceKeypad()
        ' Opens the keypad with the current code and the range 0 to 999999, passing the box so the
        ' OK handler knows which code was edited.
        CType(vFooter.Keypad_Content.Content, Service_Keypad).ShowValue(CInt(TextBox_Automatencode.Text), 0, 999999, Me.TextBox_Automatencode)
    End Sub

    Private Sub TextBox_Aufstellungscode_PreviewTouchDown(sender As Object, e As TouchEventArgs) Handles TextBox_Aufstellungscode.PreviewTouchDown
        vFooter.ShowServiceKeypad()
        ' Same as the machine code, with the five-digit range 0 to 99999.
        CType(vFooter.Keypad_Content.Content, Service_Keypad).ShowValue(CInt(TextBox_Aufstellungscode.Text), 0, 99999, Me.TextBox_Aufstellungscode)
    End Sub


    Private Sub KeypadOKPushed(ByVal Result As String, ByVal sender As Object) Handles vFooter.ServiceKeypadOkPushed
        ' Keypad results from other senders are ignored; the box reference selects which code
        ' command is sent.
        If sender.GetType = GetType(TextBox) Then
            Dim Box As TextBox = CType(sender, TextBox)

            If Box.Equals(TextBox_Aufstellungscode) Then
                ' Reformats the entered value to the box's digit count, then sends it as the new
                ' setup code.
                Box.Text = CInt(Result).ToString("00000")
                vCallbackDataCmd.Invoke(Telnet.eDataCmd.SetAufstellcode, CInt(Result))

            ElseIf Box.Equals(TextBox_Automatencode) Then
                Box.Text = CInt(Result).ToString("000000")
                vCallbackDataCmd.Invoke(Telnet.eDataCmd.SetAutomatencode, CInt(Result))
            End If
        End If
    End Sub


#End Region

    
End Class
