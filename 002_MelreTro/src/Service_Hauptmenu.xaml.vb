' Service main menu whose touch tiles report the chosen section back to the owner. The owner
' passes a callback to the constructor, and each tile's touch handler invokes it with the matching
' menu number. Navigation itself happens outside this control. Init fills the tile labels through
' ReloadTexte, which can be called again to refresh them.
Imports System.Windows.Input

Public Class Service_Hauptmenu

#Region "Variablen"
    ''' <summary>
    ''' Values count up from 0 in declaration order, so for example Zahlsysteme is 2 and
    ''' Zeitsteuerung is 12.
    ''' </summary>
    Public Enum eMenuNb
        WaitRestart = 0
        Hauptmenu
        Zahlsysteme
        Preise
        Kalibrierung
        Einstellungen
        TouchCal
        Rezepturen
        Dosierung
        Optionen
        Diagnose
        Umsatz
        Zeitsteuerung
    End Enum
    Public Delegate Sub CallbackTyp(ByVal MenuNb As eMenuNb)
    ''' <summary>
    ''' Stored once in the constructor. Every tile handler invokes it without a null check, so a
    ''' Nothing callback fails on the first touch.
    ''' </summary>
    Private vCallback As CallbackTyp
#End Region

    Public Sub New(ByVal Callback As CallbackTyp)
        InitializeComponent()
        vCallback = Callback
    End Sub

    Public Sub Init()
        ReloadTexte()
    End Sub

    ''' <summary>
    ''' Most labels come from fGetKonfText, while Kalibrierung and Umsatz use fGetText.
    ''' </summary>
    Public Sub ReloadTexte()
        TB_Zahlsysteme.Text = fGetKonfText(eKonfText.Zahlsysteme)
        TB_Preise.Text = fGetKonfText(eKonfText.Preisfaktoren)
        TB_Kalibrierung.Text = fGetText(eText.Kalibrierung)
        TB_Einstellungen.Text = fGetKonfText(eKonfText.Einstellungen)
        TB_Zeitsteuerung.Text = fGetKonfText(eKonfText.Zeitsteuerung)
        TB_Rezepturen.Text = fGetKonfText(eKonfText.Rezepturen)
        TB_Optionen.Text = fGetKonfText(eKonfText.Optionen)
        TB_Diagnose.Text = fGetKonfText(eKonfText.Diagnose)
        TB_Umsatz.Text = fGetText(eText.Umsatz)
    End Sub

#Region "Menuanwahl"
    ''' <summary>
    ''' PreviewTouchDown tunnels, so the grid sees the touch before its child elements do. Only
    ''' touch input is handled here.
    ''' </summary>
    Private Sub Grid_Zahlsysteme_PreviewTouchDown(sender As Object, e As TouchEventArgs) Handles Grid_Zahlsysteme.PreviewTouchDown
        vCallback.Invoke(eMenuNb.Zahlsysteme)
    End Sub

    Private Sub Grid_Preise_PreviewTouchDown(sender As Object, e As TouchEventArgs) Handles Grid_Preise.PreviewTouchDown
        vCallback.Invoke(eMenuNb.Preise)
    End Sub


    Private Sub Grid_Kalibrierung_PreviewTouchDown(sender As Object, e As TouchEventArgs) Handles Grid_Kalibrierung.PreviewTouchDown
        vCallback.Invoke(eMenuNb.Kalibrierung)
    End Sub

    Private Sub Grid_Einstellungen_PreviewTouchDown(sender As Object, e As TouchEventArgs) Handles Grid_Einstellungen.PreviewTouchDown
        vCallback.Invoke(eMenuNb.Einstellungen)
    End Sub

    Private Sub Grid_Zeitsteuerung_PreviewTouchDown(sender As Object, e As TouchEventArgs) Handles Grid_Zeitsteuerung.PreviewTouchDown
        vCallback.Invoke(eMenuNb.Zeitsteuerung)
    End Sub

    Private Sub Grid_Rezepturen_PreviewTouchDown(sender As Object, e As TouchEventArgs) Handles Grid_Rezepturen.PreviewTouchDown
        vCallback.Invoke(eMenuNb.Rezepturen)
    End Sub

    Private Sub Grid_Optionen_PreviewTouchDown(sender As Object, e As TouchEventArgs) Handles Grid_Optionen.PreviewTouchDown
        vCallback.Invoke(eMenuNb.Optionen)
    End Sub

    Private Sub Grid_Diagnose_PreviewTouchDown(sender As Object, e As TouchEventArgs) Handles Grid_Diagnose.PreviewTouchDown
        vCallback.Invoke(eMenuNb.Diagnose)
    End Sub

    ''' <summary>
    ''' Umsatz passes enum value 11 to the owner.
    ''' </summary>
    Private Sub Grid_Umsatz_PreviewTouchDown(sender As Object, e As TouchEventArgs) Handles Grid_Umsatz.PreviewTouchDown
        vCallback.Invoke(eMenuNb.Umsatz)
    End Sub


#End Region

End Class
