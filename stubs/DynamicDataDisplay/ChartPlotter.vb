' Stand-in for DynamicDataDisplay's ChartPlotter and the elements placed in it (axis titles,
' header, line graph). It keeps what the caller sets but draws no chart.
' Written from MelreTro's calls (Service_Graph_Temp and Service_Graph_Current, XAML and code).

Imports System.Collections.ObjectModel
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Markup
Imports System.Windows.Media
Imports Microsoft.Research.DynamicDataDisplay.Charts
Imports Microsoft.Research.DynamicDataDisplay.DataSources
Imports Microsoft.Research.DynamicDataDisplay.ViewportRestrictions

<Assembly: XmlnsDefinition("http://research.microsoft.com/DynamicDataDisplay/1.0", "Microsoft.Research.DynamicDataDisplay")>

Namespace Microsoft.Research.DynamicDataDisplay

    ''' <summary>The chart area. Elements written inside it in XAML go into Children.</summary>
    <ContentProperty("Children")>
    Public Class ChartPlotter
        Inherits Control

        Private ReadOnly vChildren As New Collection(Of Object)
        Private ReadOnly vLegend As New Legend
        Private ReadOnly vViewport As New Viewport2D

        Public ReadOnly Property Children As Collection(Of Object)
            Get
                Return vChildren
            End Get
        End Property

        Public ReadOnly Property Legend As Legend
            Get
                Return vLegend
            End Get
        End Property

        Public ReadOnly Property Viewport As Viewport2D
            Get
                Return vViewport
            End Get
        End Property

        ''' <summary>Nothing is drawn, so there is no visible area to fit.</summary>
        Public Sub FitToView()
        End Sub

    End Class

    ''' <summary>The visible area of a plotter and the restrictions applied to it.</summary>
    Public Class Viewport2D

        Private ReadOnly vRestrictions As New Collection(Of IViewportRestriction)

        Public ReadOnly Property Restrictions As Collection(Of IViewportRestriction)
            Get
                Return vRestrictions
            End Get
        End Property

    End Class

    Public Class HorizontalAxisTitle
        Inherits ContentControl
    End Class

    Public Class VerticalAxisTitle
        Inherits ContentControl
    End Class

    Public Class Header
        Inherits ContentControl
    End Class

    ''' <summary>A line through the points of a data source, drawn with LinePen.</summary>
    Public Class LineGraph

        Private ReadOnly vDataSource As IPointDataSource

        Public Sub New(dataSource As IPointDataSource)
            vDataSource = dataSource
        End Sub

        Public Property LinePen As Pen

        ''' <summary>The entry the legend shows for this line.</summary>
        Public Property Description As PenDescription

    End Class

    Public Class PenDescription

        Private ReadOnly vText As String

        Public Sub New(text As String)
            vText = text
        End Sub

    End Class

End Namespace

Namespace Microsoft.Research.DynamicDataDisplay.Charts

    ''' <summary>The legend box of a plotter.</summary>
    Public Class Legend
        Inherits Control

        Public Property LegendLeft As Double

    End Class

End Namespace
