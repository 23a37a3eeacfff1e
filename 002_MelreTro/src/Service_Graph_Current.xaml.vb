' Plots four current traces over a scrolling time window in a WPF chart built with
' DynamicDataDisplay. The constructor wraps fixed sample arrays in data sources, builds four line
' graphs sharing one x source, adds a header and locks the vertical range. Init fills the time
' axis and zeroes the traces, ReloadTexte fetches the configured texts through fGetKonfText from
' the stored text ids, and SetDiagnoseData shifts every trace left by one sample, appends new
' values, updates the readout labels and signals the graphs to redraw. Init is expected to run
' before data arrives, since until then every x value is zero.
Imports Microsoft.Research.DynamicDataDisplay
Imports Microsoft.Research.DynamicDataDisplay.DataSources
Imports Microsoft.Research.DynamicDataDisplay.ViewportRestrictions
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Media
Imports MelreTro.Functions

Public Class Service_Graph_Current

    Private Const MAX_X_AXIS As Double = 15.0
    ''' <summary>
    ''' Spacing between consecutive x values, shown on the axis in seconds.
    ''' </summary>
    Private Const UPDATE_RATE As Double = 0.1
    Private Const COUNT_OF_X_VALUES As Integer = 150

    ''' <summary>
    ''' Fixed vertical span in amperes, applied through the viewport restriction built in the
    ''' constructor.
    ''' </summary>
    Private Const CURR_MIN As Double = -0.5
    Private Const CURR_MAX As Double = 6.5

    ''' <summary>
    ''' VB array bounds are inclusive, so each array holds COUNT_OF_X_VALUES + 1 = 151 samples,
    ''' indices 0 to 150.
    ''' </summary>
    Private ReadOnly x_values As Double() = New Double(COUNT_OF_X_VALUES) {}
    Private ReadOnly y1_values As Double() = New Double(COUNT_OF_X_VALUES) {}
    Private ReadOnly y2_values As Double() = New Double(COUNT_OF_X_VALUES) {}
    Private ReadOnly y3_values As Double() = New Double(COUNT_OF_X_VALUES) {}
    Private ReadOnly y4_values As Double() = New Double(COUNT_OF_X_VALUES) {}

    ''' <summary>
    ''' The sources wrap the arrays themselves; values change in place and RaiseDataChanged makes
    ''' the graphs reread them.
    ''' </summary>
    Dim y1_source As EnumerableDataSource(Of Double) = Nothing
    Dim y2_source As EnumerableDataSource(Of Double) = Nothing
    Dim y3_source As EnumerableDataSource(Of Double) = Nothing
    Dim y4_source As EnumerableDataSource(Of Double) = Nothing

    Dim y1_line_graph As LineGraph
    Dim y2_line_graph As LineGraph
    Dim y3_line_graph As LineGraph
    Dim y4_line_graph As LineGraph

    ''' <summary>
    ''' Text ids resolved through fGetKonfText whenever texts are reloaded or labels rebuilt.
    ''' </summary>
    Private vTitle As Integer
    Private vTitle_Line1 As Integer
    Private vTitle_Line2 As Integer
    Private vTitle_Line3 As Integer
    Private vTitle_Line4 As Integer
    Private vTitle_xAxis As Integer

    Private chartHeader As New Header
    Private headerContents As New TextBlock

    Sub New(ByVal Title As Integer, ByVal Title_Line1 As Integer, ByVal Title_Line2 As Integer, ByVal Title_Line3 As Integer, ByVal Title_Line4 As Integer, ByVal Title_xAxis As Integer)

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Variablen belegen
        vTitle = Title
        vTitle_Line1 = Title_Line1
        vTitle_Line2 = Title_Line2
        vTitle_Line3 = Title_Line3
        vTitle_Line4 = Title_Line4
        vTitle_xAxis = Title_xAxis

        ' Diagramm vorbereiten
        Dim x_source As New EnumerableDataSource(Of Double)(x_values)
        ' The single x source is shared by all four composites, so every trace uses the same time
        ' positions.
        x_source.SetXMapping(Function(x) x)

        y1_source = New EnumerableDataSource(Of Double)(y1_values)
        y1_source.SetYMapping(Function(y) y)
        y2_source = New EnumerableDataSource(Of Double)(y2_values)
        y2_source.SetYMapping(Function(y) y)
        y3_source = New EnumerableDataSource(Of Double)(y3_values)
        y3_source.SetYMapping(Function(y) y)
        y4_source = New EnumerableDataSource(Of Double)(y4_values)
        y4_source.SetYMapping(Function(y) y)

        y1_line_graph = New LineGraph(New CompositeDataSource(x_source, y1_source))
        y1_line_graph.LinePen = New Pen(Brushes.Blue, 3)
        y2_line_graph = New LineGraph(New CompositeDataSource(x_source, y2_source))
        y2_line_graph.LinePen = New Pen(Brushes.Green, 3)
        y3_line_graph = New LineGraph(New CompositeDataSource(x_source, y3_source))
        y3_line_graph.LinePen = New Pen(Brushes.Red, 3)
        y4_line_graph = New LineGraph(New CompositeDataSource(x_source, y4_source))
        y4_line_graph.LinePen = New Pen(Brushes.Orange, 3)

        plotter.Children.Add(y1_line_graph)
        plotter.Children.Add(y2_line_graph)
        plotter.Children.Add(y3_line_graph)
        plotter.Children.Add(y4_line_graph)

        plotter.Legend.HorizontalAlignment = Windows.HorizontalAlignment.Left
        plotter.Legend.LegendLeft = 10

        headerContents.FontSize = 20
        headerContents.HorizontalAlignment = Windows.HorizontalAlignment.Center

        chartHeader.Content = headerContents
        plotter.Children.Add(chartHeader)

        ' Only YRange is set, so zooming or panning can change the visible time span but the
        ' vertical range always snaps back to CURR_MIN..CURR_MAX.
        Dim rangeRestriction As New ViewportAxesRangeRestriction
        rangeRestriction.YRange = New DisplayRange(CURR_MIN, CURR_MAX)
        plotter.Viewport.Restrictions.Add(rangeRestriction)

        plotter.FitToView()

    End Sub

    Public Sub Init()
        ' x_values(t) = t * 0.1, so index 150 maps to 15.0 s; the traces start as flat lines at 0
        ' A.
        For t As Integer = 0 To x_values.Length - 1
            x_values(t) = (t) * UPDATE_RATE
            y1_values(t) = 0
            y2_values(t) = 0
            y3_values(t) = 0
            y4_values(t) = 0
        Next
    End Sub

    Public Sub ReloadTexte()
        ' The same title id feeds both the chart header and the y-axis caption.
        headerContents.Text = fGetKonfText(vTitle)
        y1_line_graph.Description = New PenDescription(fGetKonfText(vTitle_Line1))
        y2_line_graph.Description = New PenDescription(fGetKonfText(vTitle_Line2))
        y3_line_graph.Description = New PenDescription(fGetKonfText(vTitle_Line3))
        y4_line_graph.Description = New PenDescription(fGetKonfText(vTitle_Line4))
        Title_X.Content = fGetKonfText(vTitle_xAxis) + " [s]"
        Title_Y.Content = fGetKonfText(vTitle) + " [A]"
    End Sub

    Public Sub SetDiagnoseData(ByVal Y1 As Double, ByVal Y2 As Double, ByVal Y3 As Double, ByVal Y4 As Double)
        ' Stops at Length - 2 so that t + 1 stays in range; the oldest sample at index 0 is
        ' overwritten and dropped.
        For t As Integer = 0 To x_values.Length - 2
            y1_values(t) = y1_values(t + 1)
            y2_values(t) = y2_values(t + 1)
            y3_values(t) = y3_values(t + 1)
            y4_values(t) = y4_values(t + 1)
        Next
        ' The newest value always lands at the last index, whose x is 15.0 s, so the curve scrolls
        ' left while the x values stay fixed.
        y1_values(x_values.Length - 1) = Y1
        y2_values(x_values.Length - 1) = Y2
        y3_values(x_values.Length - 1) = Y3
        y4_values(x_values.Length - 1) = Y4
        ' Formats with one decimal place, e.g. 2.345 becomes "2.3A"; the text ids are looked up
        ' again on every call.
        Label_Y1.Content = fGetKonfText(vTitle_Line1) + ": " + Y1.ToString("0.0") + "A"
        Label_Y2.Content = fGetKonfText(vTitle_Line2) + ": " + Y2.ToString("0.0") + "A"
        Label_Y3.Content = fGetKonfText(vTitle_Line3) + ": " + Y3.ToString("0.0") + "A"
        Label_Y4.Content = fGetKonfText(vTitle_Line4) + ": " + Y4.ToString("0.0") + "A"
        ' Raised only after all four arrays are updated, so each redraw sees one consistent set of
        ' samples.
        y1_source.RaiseDataChanged()
        y2_source.RaiseDataChanged()
        y3_source.RaiseDataChanged()
        y4_source.RaiseDataChanged()
    End Sub


#Region "Calculations"

    ''' <summary>
    ''' Replaces the requested visible rectangle's position and size on each axis that has a range
    ''' set, leaving the other axis as requested.
    ''' </summary>
    Public Class ViewportAxesRangeRestriction
        Implements IViewportRestriction
        Public XRange As DisplayRange = Nothing
        Public YRange As DisplayRange = Nothing

        Function Apply(ByVal oldVisible As Rect, ByVal newVisible As Rect, ByVal viewport As Viewport2D) As Rect Implements ViewportRestrictions.IViewportRestriction.Apply
            Dim result = newVisible

            If Not (XRange Is Nothing) Then
                result.X = XRange.Start
                result.Width = XRange.End - XRange.Start
            End If

            ' For -0.5..6.5 this gives Y = -0.5 and Height = 7.0.
            If Not (YRange Is Nothing) Then
                result.Y = YRange.Start
                result.Height = YRange.End - YRange.Start
            End If

            Return result
        End Function

        Public Event Changed As EventHandler Implements ViewportRestrictions.IViewportRestriction.Changed
    End Class

    ''' <summary>
    ''' Start and End are stored as given; Apply derives the span as End minus Start.
    ''' </summary>
    Public Class DisplayRange
        Public Property Start As Double
        Public Property [End] As Double
        Public Sub New(ByVal start As Double, ByVal [end] As Double)
            Me.Start = start
            Me.[End] = [end]
        End Sub
    End Class


#End Region

End Class
