' Stand-in for DynamicDataDisplay's data sources (EnumerableDataSource, CompositeDataSource):
' they keep the values and mappings a chart would read. Written from MelreTro's calls
' (Service_Graph_Temp, Service_Graph_Current).

Namespace Microsoft.Research.DynamicDataDisplay.DataSources

    ''' <summary>A source of chart points.</summary>
    Public Interface IPointDataSource
        Event DataChanged As EventHandler
    End Interface

    ''' <summary>Maps each value of a sequence to an x or a y coordinate.</summary>
    Public Class EnumerableDataSource(Of T)
        Implements IPointDataSource

        Private ReadOnly vData As IEnumerable(Of T)
        Private vXMapping As Func(Of T, Double)
        Private vYMapping As Func(Of T, Double)

        Public Sub New(data As IEnumerable(Of T))
            vData = data
        End Sub

        Public Event DataChanged As EventHandler Implements IPointDataSource.DataChanged

        Public Sub SetXMapping(mapping As Func(Of T, Double))
            vXMapping = mapping
        End Sub

        Public Sub SetYMapping(mapping As Func(Of T, Double))
            vYMapping = mapping
        End Sub

        ''' <summary>Tells the charts that the values changed in place.</summary>
        Public Sub RaiseDataChanged()
            RaiseEvent DataChanged(Me, EventArgs.Empty)
        End Sub

    End Class

    ''' <summary>Joins an x source and a y source into one source of points.</summary>
    Public Class CompositeDataSource
        Implements IPointDataSource

        Private ReadOnly vParts As IPointDataSource()

        Public Sub New(ParamArray parts As IPointDataSource())
            vParts = parts
            For Each part As IPointDataSource In parts
                AddHandler part.DataChanged, Sub(sender, e) RaiseEvent DataChanged(Me, e)
            Next
        End Sub

        Public Event DataChanged As EventHandler Implements IPointDataSource.DataChanged

    End Class

End Namespace
