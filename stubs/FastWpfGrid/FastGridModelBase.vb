' Stand-in for FastWpfGrid's model classes: the base class a grid model derives from and the
' cell/block classes its column headers are built of. Uses no WPF type, so models run without
' WPF. Written from MelreTro's grid models (Zaehler_Grid, Produkte1_Grid, Produkte2_Grid,
' Zutaten_Grid).

Namespace FastWpfGrid

    ''' <summary>What a grid shows: the counts, the cell texts and the column headers.</summary>
    Public MustInherit Class FastGridModelBase

        Public MustOverride ReadOnly Property ColumnCount As Integer

        Public MustOverride ReadOnly Property RowCount As Integer

        Public MustOverride Function GetCellText(row As Integer, column As Integer) As String

        Public MustOverride Function GetColumnHeader(view As IFastGridView, column As Integer) As IFastGridCell

    End Class

    ''' <summary>A cell made of text blocks.</summary>
    Public Interface IFastGridCell
        ReadOnly Property Blocks As List(Of FastGridBlockImpl)
    End Interface

    Public Class FastGridCellImpl
        Implements IFastGridCell

        Private ReadOnly vBlocks As New List(Of FastGridBlockImpl)

        Public ReadOnly Property Blocks As List(Of FastGridBlockImpl) Implements IFastGridCell.Blocks
            Get
                Return vBlocks
            End Get
        End Property

    End Class

    ''' <summary>One piece of text in a cell.</summary>
    Public Class FastGridBlockImpl
        Public Property IsBold As Boolean
        Public Property TextData As String
    End Class

End Namespace
