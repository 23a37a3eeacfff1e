' Draws a scrolling two-line temperature chart with the DynamicDataDisplay plotter, blue for the
' first value and green for the second. The constructor wires three fixed arrays into two line
' graphs that share one X source, and pins the vertical range to the temperature limits. Init
' fills the X positions, and ReloadTexte fills the header and axis captions from configured texts.
' Each SetDiagnoseData call shifts both series left by one slot, puts the new readings at the end,
' and tells the plotter to redraw.
Imports Microsoft.Research.DynamicDataDisplay
Imports Microsoft.Research.DynamicDataDisplay.DataSources
Imports System.ComponentModel
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Media
Imports System.Windows.Threading
Imports Microsoft.Research.DynamicDataDisplay.ViewportRestrictions
Imports Microsoft.Research.DynamicDataDisplay.Charts

Public Class Service_Graph_Temp

    Private Const MAX_X_AXIS As Double = 15
    ''' <summary>
    ''' Seconds between samples; slot i sits at i * 0.1 s, so the last slot, 150, lands at 15 s.
    ''' </summary>
    Private Const UPDATE_RATE As Double = 0.1
    Private Const COUNT_OF_X_VALUES As Integer = 150

    Private Const TEMP_MIN = 59
    Private Const TEMP_MAX = 97

    ''' <summary>
    ''' A VB array bound is the upper index, so each array holds 151 values (0 to 150).
    ''' </summary>
    Private ReadOnly x_values(COUNT_OF_X_VALUES) As Double
    Private ReadOnly y1_values(COUNT_OF_X_VALUES) As Double
    Private ReadOnly y2_values(COUNT_OF_X_VALUES) As Double

    Dim y1_source As EnumerableDataSource(Of Double) = Nothing
    Dim y2_source As EnumerableDataSource(Of Double) = Nothing
    Dim y1_line_graph As LineGraph
    Dim y2_line_graph As LineGraph
    Dim vTitle As Integer
    Dim vTitle_Line1 As Integer
    Dim vTitle_Line2 As Integer
    Dim vTitle_xAxis As Integer
    Dim chartHeader As New Header()
    Dim headerContents As New TextBlock()

    Public Class DisplayRange
        Public Property Start As Double
        Public Property [End] As Double

        Public Sub New(ByVal start__1 As Double, ByVal end__2 As Double)
            Start = start__1
            [End] = end__2
        End Sub
    End Class

    ''' <summary>
    ''' Overwrites the visible rectangle on every viewport change, so zooming or panning cannot move
    ''' a fixed axis; an axis left Nothing stays free.
    ''' </summary>
    Public Class ViewportAxesRangeRestriction
        Implements IViewportRestriction
        Public XRange As DisplayRange = Nothing
        Public YRange As DisplayRange = Nothing

        Public Function Apply(ByVal oldVisible As Rect, ByVal newVisible As Rect, ByVal viewport As Microsoft.Research.DynamicDataDisplay.Viewport2D) As Rect Implements IViewportRestriction.Apply
            If XRange IsNot Nothing Then
                newVisible.X = XRange.Start
                newVisible.Width = XRange.[End] - XRange.Start
            End If
            If YRange IsNot Nothing Then
                newVisible.Y = YRange.Start
                newVisible.Height = YRange.[End] - YRange.Start
            End If
            Return newVisible
        End Function

        Public Event Changed As EventHandler Implements IViewportRestriction.Changed
    End Class

    Public Sub New(Title As Integer, Title_Line1 As Integer, Title_Line2 As Integer, Title_xAxis As Integer)

        InitializeComponent()

        vTitle = Title
        vTitle_Line1 = Title_Line1
        vTitle_Line2 = Title_Line2
        vTitle_xAxis = Title_xAxis

        ' Both composites share this one X source, so both lines use the same time positions while
        ' only their Y arrays change.
        Dim x_source = New EnumerableDataSource(Of Double)(x_values)
        x_source.SetXMapping(Function(x) x)

        y1_source = New EnumerableDataSource(Of Double)(y1_values)
        y1_source.SetYMapping(Function(y) y)

        y2_source = New EnumerableDataSource(Of Double)(y2_values)
        y2_source.SetYMapping(Function(y) y)

        Dim composite1 = New CompositeDataSource(x_source, y1_source)
        y1_line_graph = New LineGraph(composite1)
        y1_line_graph.LinePen = New Pen(Brushes.Blue, 3)

        Dim composite2 = New CompositeDataSource(x_source, y2_source)
        y2_line_graph = New LineGraph(composite2)
        y2_line_graph.LinePen = New Pen(Brushes.Green, 3)

        plotter.Children.Add(y1_line_graph)
        plotter.Children.Add(y2_line_graph)

        plotter.Legend.HorizontalAlignment = HorizontalAlignment.Left
        plotter.Legend.LegendLeft = 10

        headerContents.FontSize = 20
        headerContents.HorizontalAlignment = HorizontalAlignment.Center
        chartHeader.Content = headerContents
        plotter.Children.Add(chartHeader)

        ' Only Y is locked here (59 to 97 °C); X is left to FitToView and user navigation.
        Dim restr = New ViewportAxesRangeRestriction()
        restr.YRange = New DisplayRange(TEMP_MIN, TEMP_MAX)
        plotter.Viewport.Restrictions.Add(restr)
        plotter.FitToView()

    End Sub

    ''' <summary>
    ''' Must run before data arrives; until then every X value is 0 and both lines collapse onto one
    ''' point.
    ''' </summary>
    Public Sub Init()

        For i = 0 To x_values.Length - 1
            x_values(i) = i * UPDATE_RATE
            y1_values(i) = 0
            y2_values(i) = 0
        Next

    End Sub


    Public Sub ReloadTexte()

        ' Both the header and the Y-axis caption use the main title id; the X caption gets a
        ' seconds unit.
        headerContents.Text = fGetKonfText(vTitle)
        Title_X.Content = fGetKonfText(vTitle_xAxis) & " [s]"
        Title_Y.Content = fGetKonfText(vTitle) & " [°C]"

    End Sub

    ''' <summary>
    ''' Keeps a sliding window: after 151 calls the oldest reading has left, and the newest one is
    ''' always drawn at 15 s.
    ''' </summary>
    Public Sub SetDiagnoseData(Y1 As Double, Y2 As Double)

        For i = 0 To x_values.Length - 2
            y1_values(i) = y1_values(i + 1)
            y2_values(i) = y2_values(i + 1)
        Next

        y1_values(x_values.Length - 1) = Y1
        y2_values(x_values.Length - 1) = Y2

        Label_Y1.Content = fGetKonfText(vTitle_Line1) & ": " & Y1.ToString("0.0") & "°C"
        Label_Y2.Content = fGetKonfText(vTitle_Line2) & ": " & Y2.ToString("0.0") & "°C"

        ' The arrays are changed in place, so the graphs redraw only when these notifications are
        ' raised.
        y1_source.RaiseDataChanged()
        y2_source.RaiseDataChanged()

    End Sub

End Class
