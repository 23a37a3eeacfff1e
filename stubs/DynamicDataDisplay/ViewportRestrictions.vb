' Stand-in for DynamicDataDisplay's IViewportRestriction, which MelreTro's diagnosis graphs
' implement to pin the y range. Written from Service_Graph_Temp and Service_Graph_Current.

Imports System.Windows

Namespace Microsoft.Research.DynamicDataDisplay.ViewportRestrictions

    Public Interface IViewportRestriction
        Function Apply(oldVisible As Rect, newVisible As Rect, viewport As Viewport2D) As Rect
        Event Changed As EventHandler
    End Interface

End Namespace
