' A service page for calibration that stacks parameter editors in Panel_1 and builds one
' calibration button per product in Panel_2. It also runs a timed boiler-filling wait screen.
' Products come from the product database and are filtered by valve usage in the brewing database.
' Their labels are extended with dosage descriptions that match the current sugar output, cup size
' and machine type. Button clicks are forwarded to the owner through a callback, and boiler
' filling is reported to the owner through the BoilerFuellungStarted and BoilerFuellungStopped
' events, around a countdown driven by a one-second DispatcherTimer.
Partial Public Class Service_Kalibrierung
    Inherits System.Windows.Controls.UserControl
    ''' <summary>
    ''' Number of filled entries in vPars; ReloadTexte loops over exactly this many, so it must
    ''' match the editors created in New.
    ''' </summary>
    Const cANZ_PARS = 7

#Region " Eventhandler "
    Public Event BoilerFuellungStarted()
    Public Event BoilerFuellungStopped()
    ''' <summary>
    ''' Signature the owner supplies; KalibrierungKlick always passes tab index 0, a medium cup and
    ''' no grinder.
    ''' </summary>
    Public Delegate Sub CallbackKalibrierungClick(ByVal ProdNb As Integer, ByVal TastIndex As Integer, ByVal Text As String, ByVal BecherTyp As Produktwahl_Daten.eBecherTyp, ByVal Muehle As Telnet.eMuehle)

#End Region

#Region " Member "
    Private WithEvents vFooter As Grafik_Footer
    Private WithEvents vPar_Bechergroesse As Service_Parameter
    Private vPars(7) As Service_Parameter
    Private vCallbackKalibrierungsClick As CallbackKalibrierungClick
    Private vCallbackDataCmd As Telnet.CallbackDataCmd
    Private BoilerTimer As New System.Windows.Threading.DispatcherTimer
    ''' <summary>
    ''' Seconds left on the wait screen; reset to 44 on every start of boiler filling, not on stop.
    ''' </summary>
    Private vBoiler_Time As Integer
#End Region

#Region " Sub New "
    Public Sub New(ByVal callbackDataCmd As Telnet.CallbackDataCmd, ByRef Footer As Grafik_Footer, ByVal KalibrierungClick As CallbackKalibrierungClick)
        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        vFooter = Footer
        vCallbackKalibrierungsClick = KalibrierungClick
        vCallbackDataCmd = callbackDataCmd

        ' The cup-size editor is kept in its own WithEvents field so its BechergroesseChanged
        ' event can trigger a full reload.
        vPar_Bechergroesse = New Service_Parameter(73, False, callbackDataCmd, Footer, -1)
        Panel_1.Children.Add(vPar_Bechergroesse)

        ' Editors are added to Panel_1 in this order, which is the order they appear on screen.
        vPars(0) = New Service_Parameter(68, True, callbackDataCmd, Footer, -1)
        Panel_1.Children.Add(vPars(0))
        vPars(1) = New Service_Parameter(69, True, callbackDataCmd, Footer, -1)
        Panel_1.Children.Add(vPars(1))
        vPars(2) = New Service_Parameter(70, True, callbackDataCmd, Footer, -1)
        Panel_1.Children.Add(vPars(2))
        vPars(3) = New Service_Parameter(153, True, callbackDataCmd, Footer, -1)
        Panel_1.Children.Add(vPars(3))
        vPars(4) = New Service_Parameter(74, True, callbackDataCmd, Footer, -1)
        Panel_1.Children.Add(vPars(4))
        vPars(5) = New Service_Parameter(75, True, callbackDataCmd, Footer, -1)
        Panel_1.Children.Add(vPars(5))
        vPars(6) = New Service_Parameter(15, False, callbackDataCmd, Footer, -1)
        Panel_1.Children.Add(vPars(6))

        Grid_Warten.Visibility = System.Windows.Visibility.Hidden

        If fGetParValue(71) = 0 Then
            Grid_Boiler_Fuellung.Visibility = Windows.Visibility.Hidden
        End If

        ' One tick per second; each tick lowers the countdown by one.
        BoilerTimer.Interval = New TimeSpan(0, 0, 0, 0, 1000)
        AddHandler BoilerTimer.Tick, AddressOf BoilerFuellen_Tick
        vBoiler_Time = 44
    End Sub
#End Region

#Region " Functions "
    Public Sub Init()
        ReloadTexte()
    End Sub

    Public Sub ReloadTexte()
        vPar_Bechergroesse.ReloadTexte()
        ' Only indices 0 to cANZ_PARS - 1 are visited, so the last array slot is skipped.
        For i = 0 To cANZ_PARS - 1
            vPars(i).ReloadTexte()
        Next
        ' Cleared first because LoadKalibrierungen only adds buttons; without this each reload
        ' would duplicate them.
        Panel_2.Children.Clear()
        LoadKalibrierungen()
        Label_Boiler_fuellen.Content = fGetText(45)
        Label_Button_Boiler.Content = fGetKonfText(303)
        Textblock_Boilerfuellung.Text = fGetText(45) & ":"
        Label_Bitte_warten.Content = fGetKonfText(282) & " " & vBoiler_Time.ToString & "s"
    End Sub

    Public Sub LoadKalibrierungen()
        Dim tabProdukt As New DataSet_Produkte.T_ProductDataTable
        Dim adpProdukt As New DataSet_ProdukteTableAdapters.T_ProductTableAdapter
        Dim tabDosage As New DataSet_Produkte.T_DosageDataTable
        Dim adpDosage As New DataSet_ProdukteTableAdapters.T_DosageTableAdapter
        Dim strProdName As String
        Dim ProdNb As Integer
        Dim Zuckerausgabe As Integer = fGetParValue(72)
        Dim BechergroesseSoftware As Integer
        Dim ProductCounter As Integer
        Dim dosTyp As Defines.eDosTypen
        Dim VentilUsed As Boolean


        BechergroesseSoftware = fGetParValue(73)
        ' Machine type from parameter 71 selects which dosage type a dosage row must have for its
        ' description to be appended.
        Select Case CType(fGetParValue(71), Defines.eAutomatentyp)
            Case Defines.eAutomatentyp.IBoilerTime, Defines.eAutomatentyp.IBoilerTimeEBoilerFlowAndGrinder
                dosTyp = Defines.eDosTypen.IBoilerTimeEBoilerFlowAndGrinder
            Case Defines.eAutomatentyp.EBoilerFlowGrinderNoCups
                dosTyp = Defines.eDosTypen.EBoilerFlowGrinderNoCups
            Case Defines.eAutomatentyp.EBoilerFlow, Defines.eAutomatentyp.EBoilerFlowAndGrinder
                dosTyp = Defines.eDosTypen.EBoilerFlowAndGrinder
            Case Else ' Reserve
                dosTyp = Defines.eDosTypen.Reserve
        End Select


        Try
            ' If this query fails, tabProdukt stays the empty table created above and no buttons
            ' are built.
            tabProdukt = adpProdukt.GetRowsByTyp(4)
        Catch ex As Exception
            ErrorHandler("ProdG3.db", "T_Product", "LoadKalibrierungen")
        End Try

        ' The counter advances for every row, shown or not, so it always equals i.
        ProductCounter = 0
        For i As Integer = 0 To tabProdukt.Rows.Count - 1
            VentilUsed = False
            ' Rows 0 to 3 are checked against hot valves 1 to 4, and rows 4 to 7 against cold
            ' valves 1 to 4. Every later row is shown unconditionally. For example, row 5 gives (5
            ' Mod 4) + 1 = 2, so it checks cold valve 2.
            If ProductCounter < 4 Then
                VentilUsed = IsVentilUsed((ProductCounter Mod 4) + 1, Defines.eVentil.Heiss)
            ElseIf ProductCounter < 8 Then
                VentilUsed = IsVentilUsed((ProductCounter Mod 4) + 1, Defines.eVentil.Kalt)
            Else
                VentilUsed = True
            End If

            If VentilUsed = True Then
                ProdNb = tabProdukt.Rows(i).Item("ProdNb")

                If Not IsDBNull(tabProdukt.Rows(i).Item(gLangString)) Then
                    ' The language column holds raw bytes, which are decoded with the system
                    ' default encoding.
                    strProdName = System.Text.Encoding.Default.GetString(CType(tabProdukt.Rows(i).Item(gLangString), Byte()))
                Else
                    strProdName = ""
                End If

                Try
                    tabDosage = adpDosage.GetRowsByProdNb(ProdNb)
                Catch ex As Exception
                    ErrorHandler("ProdG3.db", "T_Dosage", "LoadKalibrierungen")
                    ' On failure an empty table is used, so the button still appears with just the
                    ' bare product name.
                    tabDosage = New DataSet_Produkte.T_DosageDataTable
                End Try

                For j As Integer = 0 To tabDosage.Rows.Count - 1
                    ' A dosage row matches when its sugar output equals the current one or is
                    ' Keine, and its cup size and dosage type also match. Every matching row
                    ' appends its description; two matches give "Name Desc1 Desc2".
                    If ((tabDosage.Rows(j).Item("Zuckerausgabe") = Zuckerausgabe) Or (tabDosage.Rows(j).Item("Zuckerausgabe") = Defines.eZuckerausgabe.Keine)) And _
                    (tabDosage.Rows(j).Item("Bechergroesse") = BechergroesseSoftware) And _
                    (tabDosage.Rows(j).Item("DosTyp") = dosTyp) Then
                        strProdName = strProdName & " " & tabDosage.Rows(j).Item("Beschreibung")
                    End If
                Next
                Panel_2.Children.Add(New Service_Kalibrierungs_Button(ProdNb, strProdName, AddressOf KalibrierungKlick))
            End If
            ProductCounter = ProductCounter + 1
        Next

        ' Repeats the constructor check so that the boiler section follows parameter 71 after each
        ' reload.
        If fGetParValue(71) = 0 Then
            Grid_Boiler_Fuellung.Visibility = System.Windows.Visibility.Hidden
        Else
            Grid_Boiler_Fuellung.Visibility = System.Windows.Visibility.Visible
        End If

        adpProdukt.Dispose()
        tabProdukt.Dispose()
        adpDosage.Dispose()
        tabDosage.Dispose()
    End Sub

    Private Function IsVentilUsed(ByVal HwNb As Integer, ByVal ventil As Defines.eVentil) As Boolean
        Dim adpMixerVentile As New DataSet_BrauG3TableAdapters.T_MixerVentileTableAdapter
        Dim count As Long?
        Dim enabled As Boolean?
        IsVentilUsed = False

        Try
            If ventil = Defines.eVentil.Heiss Then
                count = adpMixerVentile.GetCountByVentilHeiss(HwNb)
                ' A null count makes enabled Nothing, which If treats as False, so the valve
                ' counts as unused.
                enabled = (count > 0)
                If enabled Then
                    IsVentilUsed = True
                End If
            Else
                count = adpMixerVentile.GetCountByVentilKalt(HwNb)
                enabled = (count > 0)
                If enabled Then
                    IsVentilUsed = True
                End If
            End If
        Catch ex As Exception
            ' On a query error the result stays False, which hides the product.
            ErrorHandler("BrauG3.db", "T_MixerVentile", "IsVentilUsed")
        End Try

        adpMixerVentile.Dispose()
        Return IsVentilUsed
    End Function
#End Region

#Region " Eventhandler "
    Private Sub KalibrierungKlick(ByVal ProdNb As Integer, ByVal Text As String)
        Me.vCallbackKalibrierungsClick(ProdNb, 0, Text, Produktwahl_Daten.eBecherTyp.Medium, Telnet.eMuehle.Keine)
    End Sub

    ''' <summary>
    ''' A cup-size change alters which dosage rows match, so texts and buttons are rebuilt.
    ''' </summary>
    Private Sub vPar_Bechergroesse_BechergroesseChanged() Handles vPar_Bechergroesse.BechergroesseChanged
        ReloadTexte()
    End Sub


    ''' <summary>
    ''' Preview touch-down starts filling immediately. All other grids are hidden so nothing else
    ''' can be operated during the countdown.
    ''' </summary>
    Private Sub Grid_Button_Boiler_PreviewTouchDown(ByVal sender As Object, ByVal e As System.Windows.Input.TouchEventArgs) Handles Grid_Button_Boiler.PreviewTouchDown
        Grid_Warten.Visibility = Windows.Visibility.Visible
        Grid_Parameter.Visibility = Windows.Visibility.Hidden
        Grid_Ventil.Visibility = Windows.Visibility.Hidden
        Grid_Boiler_Fuellung.Visibility = Windows.Visibility.Hidden

        vBoiler_Time = 44
        Label_Bitte_warten.Content = fGetKonfText(282) & " " & vBoiler_Time.ToString & "s"

        BoilerTimer.Start()

        vFooter.HideLanguageIcon()
        RaiseEvent BoilerFuellungStarted()
    End Sub

    ''' <summary>
    ''' Raised by BoilerTimer once per second. Starting from 44, the label counts 43 down to 1, and
    ''' the tick after reaching 1 restores the page, so the wait lasts about 44 seconds.
    ''' </summary>
    Public Sub BoilerFuellen_Tick()

        ' The check for 1 or less comes before decrementing, so the label never shows 0.
        If vBoiler_Time <= 1 Then
            Grid_Warten.Visibility = Windows.Visibility.Hidden
            Grid_Parameter.Visibility = Windows.Visibility.Visible
            Grid_Ventil.Visibility = Windows.Visibility.Visible
            Grid_Boiler_Fuellung.Visibility = Windows.Visibility.Visible
            ' The timer is stopped here only, so each touch on the boiler button must be followed
            ' by this tick to end the wait.
            BoilerTimer.Stop()
            vFooter.ShowLanguageIcon()
            RaiseEvent BoilerFuellungStopped()
        Else
            vBoiler_Time -= 1
            Label_Bitte_warten.Content = fGetKonfText(282) & " " & vBoiler_Time.ToString & "s"
        End If
    End Sub

#End Region

End Class
