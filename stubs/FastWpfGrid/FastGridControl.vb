' Stand-in for FastWpfGrid's FastGridControl (a WPF grid that draws the cells of a model). It
' keeps the model but draws nothing. Written from MelreTro's calls (Service_Umsatz).

Imports System.Windows.Controls

Namespace FastWpfGrid

    ''' <summary>The view a model is shown in.</summary>
    Public Interface IFastGridView
    End Interface

    Public Class FastGridControl
        Inherits Control
        Implements IFastGridView

        Public Property Model As FastGridModelBase

        ''' <summary>A real grid redraws its cells from the model here; nothing is drawn.</summary>
        Public Sub NotifyRefresh()
        End Sub

        ''' <summary>Height of one row in pixels: one line of the control's font plus a margin.</summary>
        Public Function GetRowHeight(isHeader As Boolean, isFrozen As Boolean) As Double
            Return Math.Ceiling(FontSize * FontFamily.LineSpacing) + 2
        End Function

    End Class

End Namespace
