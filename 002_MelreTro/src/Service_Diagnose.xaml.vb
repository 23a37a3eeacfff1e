' Service diagnose screen that, while its timer runs, reads the linked Telnet object's values
' every 100 ms and displays them. Two raw temperature readings are turned into degrees through an
' NTC resistance table, reduced by offset parameters 116 and 117, averaged over the last 16
' samples and sent to the temperature chart. Four raw current counts are scaled and sent to the
' current chart, and piston and heating states go to labels. The timer is created in the
' constructor but runs only between StartDiagramms and StopDiagrams; Init also stops it. Touching
' the pause label makes ticks skip their update while the timer keeps running.
Imports System.Windows.Threading
Imports Common
Imports System.Threading

Class Service_Diagnose
    ''' <summary>
    ''' Number of rows filled in NTCArray; GetTemperature scans indices 0 to this value minus one.
    ''' </summary>
    Private Const COUNT_OF_NTC_POINT As Int32 = 25
    ''' <summary>
    ''' Length of the moving average; SetGraphData wraps temp_filter_id at this value and divides
    ''' each sum by it.
    ''' </summary>
    Private Const TEMP_FILTER_COUNT As Int32 = 16

    Private WithEvents vFooter As Grafik_Footer
    Private chartTemperature As Service_Graph_Temp
    Private chartCurrent As Service_Graph_Current
    Private pause As Boolean
    ''' <summary>
    ''' Filled in the constructor, ordered by rising temperature and falling resistance in 5 degree
    ''' steps; GetTemperature depends on that order.
    ''' </summary>
    Private NTCArray(COUNT_OF_NTC_POINT) As NTCPoint
    ''' <summary>
    ''' Circular sample buffers for the two temperatures; they start at zero and are not cleared on
    ''' restart.
    ''' </summary>
    Private I_Filter(TEMP_FILTER_COUNT) As Double
    Private FB_Filter(TEMP_FILTER_COUNT) As Double

    Private WithEvents vTelnet As Telnet

    ''' <summary>
    ''' Next buffer slot to overwrite; always 0 to 15 after each update.
    ''' </summary>
    Private temp_filter_id As Int32 = 0
    ''' <summary>
    ''' Offsets read from parameter 116 (I) and 117 (FB), reread in the constructor and in Init.
    ''' </summary>
    Private TempCompI As Double
    Private TempCompFB As Double

    ' Poll Dispatcher Timer
    Dim myDispatcherTimer As New DispatcherTimer()

    Public Sub New(ByRef Footer As Grafik_Footer)

        ' This call is required by the designer.
        InitializeComponent()
        vFooter = Footer

        pause = False

        chartTemperature = New Service_Graph_Temp(283, 182, 181, COUNT_OF_NTC_POINT)
        chartCurrent = New Service_Graph_Current(285, 284, 149, 288, 287, COUNT_OF_NTC_POINT)

        ' Read after the charts are created but before the first tick, since SetGraphData
        ' subtracts these on every sample.
        TempCompFB = fGetParValue(117)
        TempCompI = fGetParValue(116)

        ' Add any initialization after the InitializeComponent() call.
        chartTemperature.Init()
        chartCurrent.Init()

        ' LAYOUT 2
        Panel_Diagnose.Children.Add(chartTemperature)
        Panel_Diagnose.Children.Add(chartCurrent)

        NTCArray(0) = New NTCPoint(5, 25011)
        NTCArray(1) = New NTCPoint(10, 19691)
        NTCArray(2) = New NTCPoint(15, 15618)
        NTCArray(3) = New NTCPoint(20, 12474)
        NTCArray(4) = New NTCPoint(25, 10000)
        NTCArray(5) = New NTCPoint(30, 8080)
        NTCArray(6) = New NTCPoint(35, 6569)
        NTCArray(7) = New NTCPoint(40, 5372)
        NTCArray(8) = New NTCPoint(45, 4424)
        NTCArray(9) = New NTCPoint(50, 3661)
        NTCArray(10) = New NTCPoint(55, 3039)
        NTCArray(11) = New NTCPoint(60, 2536)
        NTCArray(12) = New NTCPoint(65, 2128)
        NTCArray(13) = New NTCPoint(70, 1794)
        NTCArray(14) = New NTCPoint(75, 1518)
        NTCArray(15) = New NTCPoint(80, 1290)
        NTCArray(16) = New NTCPoint(85, 1100)
        NTCArray(17) = New NTCPoint(90, 942)
        NTCArray(18) = New NTCPoint(95, 809)
        NTCArray(19) = New NTCPoint(100, 697)
        NTCArray(20) = New NTCPoint(105, 604)
        NTCArray(21) = New NTCPoint(110, 525)
        NTCArray(22) = New NTCPoint(115, 457)
        NTCArray(23) = New NTCPoint(120, 399)
        NTCArray(24) = New NTCPoint(125, 351)

        ' Add a tick event handler.
        myDispatcherTimer.Interval = New TimeSpan(0, 0, 0, 0, 100)
        ' The timer is only configured here; nothing polls until StartDiagramms starts it.
        AddHandler myDispatcherTimer.Tick, AddressOf Me.PollDiagramm

    End Sub

    ''' <summary>
    ''' Must be called before StartDiagramms, because every tick reads vTelnet's fields.
    ''' </summary>
    Public Sub LinkTelnet(ByRef telnet As Telnet)
        vTelnet = telnet
    End Sub

    Public Sub Init()
        Label_Produkt1.Content = ""
        Label_Text1.Content = ""
        Label_Text2.Content = ""

        Label_HeizEnergie_Value.Content = ""
        Label_HeizGrund_Value.Content = ""
        Label_HeizState_Value.Content = ""
        Label_Totzeit_Value.Content = ""
        Label_KolbenState_Value.Content = ""

        ReloadTexte()

        TempCompFB = fGetParValue(117)
        TempCompI = fGetParValue(116)

        ' Leaves the page idle until StartDiagramms is called again.
        Call Me.StopDiagrams()

    End Sub

    Public Sub StartDiagramms()
        ' Guards against a second start, which would otherwise clear the labels and reset both
        ' charts while running.
        If myDispatcherTimer.IsEnabled = False Then
            Label_Produkt1.Content = ""
            Label_Text1.Content = ""
            Label_Text2.Content = ""

            Label_HeizEnergie_Value.Content = ""
            Label_HeizGrund_Value.Content = ""
            Label_HeizState_Value.Content = ""
            Label_Totzeit_Value.Content = ""
            Label_KolbenState_Value.Content = ""

            ' A restart always begins unpaused, so the pause label is set back to white to match.
            pause = False
            Label_Pause.Foreground = New System.Windows.Media.SolidColorBrush(Windows.Media.Colors.White)

            Call Me.myDispatcherTimer.Start()
            Call chartTemperature.Init()
            Call chartCurrent.Init()
        End If
    End Sub

    Public Sub StopDiagrams()
        Call myDispatcherTimer.Stop()
    End Sub

    Public Sub ReloadTexte()
        Label_Pause.Content = fGetKonfText(286)
        Label_HeizEnergie.Content = fGetKonfText(294) + ":"
        Label_Totzeit.Content = fGetKonfText(295) + ":"
        Label_HeizGrund.Content = fGetKonfText(296) + ":"
        Label_KolbenState.Content = fGetKonfText(284) + ":"
        Label_HeizState.Content = fGetKonfText(172) + ":"

        Call chartTemperature.ReloadTexte()
        Call chartCurrent.ReloadTexte()
    End Sub

    ''' <summary>
    ''' Tick handler; the timer stays enabled while paused, only the update is skipped.
    ''' </summary>
    Private Sub PollDiagramm()
        If pause = False Then
            SetGraphData(vTelnet.RXTempFB, vTelnet.RXTempI, vTelnet.RXIKolben, vTelnet.RXIMuehle, vTelnet.RXKolbenSchwelle, vTelnet.RXImax)
            SetHeizData(vTelnet.RXKolbenState, vTelnet.RXHeatState, vTelnet.RXHeatReason, vTelnet.RXHeatEnergy, vTelnet.RXHeatDeath)
        End If
    End Sub

    Public Sub SetGraphData(TempFB As Int32, TempI As Int32, IKolben As Int32, IMuehle As Int32, KolbenSchwelle As Int32, Imax As Int32)
        Dim _i As Double, _fb As Double

        ' CurrentTemp
        Dim ImaxplusK As Double
        Dim ImaxminusK As Double

        Dim compI As Double
        Dim compFB As Double
        Dim avgI As Double
        Dim avgFB As Double
        Dim sumI As Double
        Dim sumFB As Double

        compI = GetTemperature(TempI)
        compFB = GetTemperature(TempFB)

        ' Temp. Offset subtrahieren
        If compI >= TempCompI Then
            ' The offset is subtracted only when the value reaches it, so a reading below the
            ' offset passes through unchanged instead of going negative.
            compI = compI - TempCompI
        End If

        If compFB >= TempCompFB Then
            compFB = compFB - TempCompFB
        End If

        ' Puffer aufbauen
        I_Filter(temp_filter_id) = compI
        ' Overwrites the oldest sample; the buffer holds the last 16 readings.
        FB_Filter(temp_filter_id) = compFB

        temp_filter_id += 1
        If temp_filter_id >= TEMP_FILTER_COUNT Then temp_filter_id = 0

        ' Durchschnitt bilden
        sumFB = 0.0
        sumI = 0.0
        ' Sums slots 0 to 15 even before 16 samples exist, so the average ramps up from zero: one
        ' first sample of 40 degrees shows as 40 / 16 = 2.5.
        For s As Int32 = 0 To 15
            sumI += I_Filter(s)
            sumFB += FB_Filter(s)
        Next

        compI = sumI / TEMP_FILTER_COUNT
        compFB = sumFB / TEMP_FILTER_COUNT

        ' Set Temperatur
        chartTemperature.SetDiagnoseData(compFB, compI)


        ' IKolben berechnen
        _i = IKolben * 0.0196 / 0.5         'I-Kolben
        ' Both counts are scaled by 0.0196, the piston by 1 / 0.5 and the grinder by 1 / 0.85; for
        ' example a count of 100 gives 3.92 for the piston and about 2.31 for the grinder.
        _fb = IMuehle * 0.0196 / 0.85       'I-Mühle

        ' Threshold and maximum use the piston's scale, so they compare directly with _i on the
        ' chart.
        ImaxplusK = KolbenSchwelle * 0.0196 / 0.5       'KolbenSchwelle
        ImaxminusK = Imax * 0.0196 / 0.5                'Imax

        ' set diagramm I
        chartCurrent.SetDiagnoseData(_i, _fb, ImaxplusK, ImaxminusK)
    End Sub

    Public Sub SetHeizData(KolbenState As Telnet.eKolbenState, HeatState As Telnet.eHeatState, HeatReason As Telnet.eHeatReason, HeatEnergy As Int32, DeathTime As Int32)

        If KolbenState = Telnet.eKolbenState.Off Then
            Label_KolbenState_Value.Content = "Off"
        ElseIf KolbenState = Telnet.eKolbenState.Up Then
            Label_KolbenState_Value.Content = "Up"
        Else
            Label_KolbenState_Value.Content = "Down"
        End If

        ' If no listed reason matches, the label keeps its previous text.
        If HeatReason = Telnet.eHeatReason.Comp120s Then
            Label_HeizGrund_Value.Content = "Comp. 120s (Par 44)"
        ElseIf HeatReason = Telnet.eHeatReason.Comp30s Then
            Label_HeizGrund_Value.Content = "Comp. 30s (Par 43)"
        ElseIf HeatReason = Telnet.eHeatReason.Comp60s Then
            Label_HeizGrund_Value.Content = "Comp. 60s (Par 42)"
        ElseIf HeatReason = Telnet.eHeatReason.FlowControl Then
            Label_HeizGrund_Value.Content = "Flow Control (Par 45)"
        ElseIf HeatReason = Telnet.eHeatReason.Preheat Then
            Label_HeizGrund_Value.Content = "Preheat"
        ElseIf HeatReason = Telnet.eHeatReason.TempComp Then
            Label_HeizGrund_Value.Content = "Temp. Comp. (Par 46)"
        End If

        ' Checked after the reason, so an idle state overrides whatever reason was just written
        ' with "-"; any state other than Idle or Heizen is shown as dead time.
        If HeatState = Telnet.eHeatState.Idle Then
            Label_HeizState_Value.Content = "Off"
            Label_HeizGrund_Value.Content = "-"
        ElseIf HeatState = Telnet.eHeatState.Heizen Then
            Label_HeizState_Value.Content = "Heat"
        Else
            Label_HeizState_Value.Content = "Deathtime"
        End If

        ' Energy and dead time are shown as raw integers without scaling.
        Label_HeizEnergie_Value.Content = HeatEnergy.ToString
        Label_Totzeit_Value.Content = DeathTime.ToString
    End Sub

    Public Sub SetText1(Text As String)
        Label_Text1.Content = Text
    End Sub

    Public Sub SetText2(Text As String)
        Label_Text2.Content = Text
    End Sub

    Public Sub SetProduktText(Text As String)
        Label_Produkt1.Content = Text
    End Sub

    Private Sub Label_Pause_PreviewTouchDown(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles Label_Pause.PreviewTouchDown
        ' hier das Diagramm pausieren
        pause = Not pause
        ' Red marks paused, white running, matching the colour StartDiagramms restores.
        If pause = True Then
            Label_Pause.Foreground = New System.Windows.Media.SolidColorBrush(Windows.Media.Colors.Red)
        Else
            Label_Pause.Foreground = New System.Windows.Media.SolidColorBrush(Windows.Media.Colors.White)
        End If
    End Sub

    Private Function GetTemperature(Bitvalue As Int32) As Double
        Dim T As Double
        Dim R As Double

        Dim R1 As Double
        Dim R2 As Double
        Dim Diff As Double

        ' Default used when no table row lies below R, meaning the hottest row, 125 degrees.
        T = NTCArray(COUNT_OF_NTC_POINT - 1).Temperature

        '----------------------------------------------------------------------------
        ' Ohne die Schaltung zu kennen, Version bei der mir die Stromstärke nach dem Mittel am kleinsten war.
        '
        R = ((Bitvalue * 4800) / 4700)

        ' Divider conversion on a 256 scale, with R1 referenced to 10000. Example: Bitvalue 128
        ' gives R = 130.7, then 10000 * 130.7 / 125.3 = 10435, about 24.1 degrees. From R = 256 on
        ' (Bitvalue 251 and above) it is taken as the highest resistance, which falls to the coldest row.
        If R < 256 Then
            R = 10000 * R / (256 - R)
        Else
            R = Double.MaxValue
        End If

        ' Finds the first row whose resistance is below R, which lies just above the matching
        ' temperature span.
        For n = 0 To COUNT_OF_NTC_POINT - 1
            If NTCArray(n).Rnominal < R Then
                ' R above the coldest row's resistance, including the Double.MaxValue case, clamps
                ' to 5 degrees.
                If n = 0 Then
                    T = NTCArray(0).Temperature
                Else
                    R1 = NTCArray(n).Rnominal
                    R2 = NTCArray(n - 1).Rnominal

                    ' Resistance drop per degree across the 5 degree step between rows n-1 and n.
                    Diff = (R2 - R1) / 5

                    ' Linear interpolation from the cooler row. Example: R = 5000 stops at row 8
                    ' (4424), so Diff = (5372 - 4424) / 5 = 189.6 and T = 40 + (5372 - 5000) /
                    ' 189.6, about 41.96 degrees.
                    T = NTCArray(n - 1).Temperature + (R2 - R) / Diff
                End If

                ' Pushes the loop counter past its end, so the first matching row ends the search.
                n = COUNT_OF_NTC_POINT
            End If
        Next


        GetTemperature = T
    End Function

End Class
