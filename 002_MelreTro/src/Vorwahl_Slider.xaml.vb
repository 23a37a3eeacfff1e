' A user control that lets the user preselect sugar, milk, coffee strength or the number of
' portions on a single snapping slider. The constructor chooses the labels and the range by type:
' the three percentage types go up from a minimum to 100 plus a parameter-driven spread, and
' portions run from 1 to 7. Each value change updates the shown number and reports the
' whole-number value, with its type, through the callback passed in at construction.
Imports System.ComponentModel

Public Class Vorwahl_Slider
    Public Delegate Sub CallbackTyp(ByVal Typ As eVorwahl_Slider, ByVal Value As Integer)
    Private vCallback As CallbackTyp

    Public Enum eVorwahl_Slider
      Zucker
      Milch
      Kaffee
      Portionen
    End Enum
    Private vTyp As eVorwahl_Slider

    Public Sub New(ByVal Typ As eVorwahl_Slider, ByVal ValStart As Integer, ByVal Callback As CallbackTyp)
        InitializeComponent()
        vTyp = Typ
        ' The callback must be stored before the slider properties are set, because setting Value
        ' below raises ValueChanged, and that handler invokes the callback.
        vCallback = Callback

        ' Ausrichtung Prozent
        If vTyp = eVorwahl_Slider.Zucker Then
            Label_Titel.Content = fGetText(186) & ": "
            Label_Prozent.Visibility = Windows.Visibility.Visible
            Label_Min.Content = fGetKonfText(262) '"wenig"
            Label_Mid.Content = fGetText(214) ' "normal"
            Label_Max.Content = fGetText(215) '"mehr"
            Slider.Minimum = 100 - fGetParValue(19)
            Slider.Value = ValStart
            Slider.Maximum = 100 + fGetParValue(19)
            ' The parameter gives the number of snap positions, counting both ends. For example, a
            ' spread of 30 and 7 positions gives Minimum 70 and Maximum 130, so the tick is 60 / 6
            ' = 10 and the slider snaps to 70, 80, and so on up to 130.
            Slider.TickFrequency = (Slider.Maximum - Slider.Minimum) / (fGetParValue(97) - 1)
            Slider.IsSnapToTickEnabled = True
        ElseIf vTyp = eVorwahl_Slider.Milch Then
            Label_Titel.Content = fGetText(187) & ": "
            Label_Prozent.Visibility = Windows.Visibility.Visible
            Label_Min.Content = fGetText(214) '"normal"
            Label_Mid.Content = fGetText(232) '"Lieblingsrezept"
            Label_Max.Content = fGetText(215) ' "mehr"
            Slider.Minimum = 100 ' normal anstatt wenig, wenn zu wenig Milchmenge eingestellt
            Slider.Value = ValStart
            Slider.Maximum = 100 + fGetParValue(19)
            Slider.TickFrequency = (Slider.Maximum - Slider.Minimum) / (fGetParValue(98) - 1)
            Slider.IsSnapToTickEnabled = True
        ElseIf vTyp = eVorwahl_Slider.Kaffee Then
            Label_Titel.Content = fGetText(216) & ": "
            Label_Prozent.Visibility = Windows.Visibility.Visible
            Label_Min.Content = fGetText(214) '"normal"
            Label_Mid.Content = fGetText(232) '"Lieblingsrezept"
            Label_Max.Content = fGetKonfText(263) '"stark"
            Slider.Minimum = 100 ' normal anstatt schwach, wenn zu wenig Kaffeemenge eingestellt
            Slider.Value = ValStart
            Slider.Maximum = 100 + fGetParValue(50)
            Slider.TickFrequency = (Slider.Maximum - Slider.Minimum) / (fGetParValue(99) - 1)
            Slider.IsSnapToTickEnabled = True
            ' Ausrichtung Anzahl
        ElseIf vTyp = eVorwahl_Slider.Portionen Then
            Label_Titel.Content = fGetText(143) & ": "
            ' Portions are a count, not a percentage, so the percent sign is removed from the
            ' layout.
            Label_Prozent.Visibility = Windows.Visibility.Collapsed
            Label_Min.Content = "1"
            Label_Mid.Content = "4"
            Label_Max.Content = "7"
            Slider.Minimum = 1
            Slider.Value = ValStart
            Slider.Maximum = 7
            Slider.TickFrequency = 1
            Slider.IsSnapToTickEnabled = True
        End If
    End Sub

    Public ReadOnly Property Wert As Integer
        Get
            ' Subtracting Value Mod 1 drops the fractional part, so 112.5 becomes 112. CInt then
            ' converts a value that is already whole.
            Return CInt(Slider.Value - Slider.Value Mod 1)
        End Get
    End Property

    Public ReadOnly Property Typ As eVorwahl_Slider
        Get
            Return vTyp
        End Get
    End Property

    ''' <summary>
    ''' Gives 100 for milk and coffee, 100 minus the spread parameter for sugar, and 1 for portions.
    ''' </summary>
    Public ReadOnly Property Minimum As Integer
        Get
            Return CInt(Slider.Minimum)
        End Get
    End Property

    Private Sub Slider_ValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.RoutedPropertyChangedEventArgs(Of Double)) Handles Slider.ValueChanged
        ' Anzeige auf 0 erzwingen bei Min wg. Rundung
        If (vTyp = eVorwahl_Slider.Zucker) And (Slider.Value = Slider.Minimum) Then
            Label_Value.Content = "0"
        Else
            Label_Value.Content = (Slider.Value - Slider.Value Mod 1).ToString
        End If
        vCallback.Invoke(vTyp, CInt(Slider.Value - Slider.Value Mod 1))
    End Sub

End Class
