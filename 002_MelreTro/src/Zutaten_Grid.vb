' Shows Zutaten_Table in a FastWpfGrid view, which reads each cell from the table column named
' "Col_" plus its index. It supplies bold headers for three columns.
Imports FastWpfGrid

Public Class Zutaten_Grid
    Inherits FastGridModelBase

    Public Overrides ReadOnly Property ColumnCount() As Integer
        Get
            Return Zutaten_Table.Columns.Count
        End Get
    End Property

    Public Overrides ReadOnly Property RowCount() As Integer
        Get
            Return Zutaten_Table.Rows.Count
        End Get
    End Property

    Public Overrides Function GetCellText(ByVal row As Integer, ByVal column As Integer) As String


        Dim strBlank As String = ""
        ' Column 2 of row 0 reads Rows(0).Item("Col_2"); the empty strBlank leaves that text as it
        ' is.
        Return Zutaten_Table.Rows(row).Item("Col_" + column.ToString).ToString & strBlank

    End Function

    Public Overrides Function GetColumnHeader(ByVal view As IFastGridView, ByVal column As Integer) As IFastGridCell
        Dim cell As New FastGridCellImpl()

        Dim s As String = ""

        ' Column 0 gets an empty header, as does any index above 2. Column 2's label has " (g)"
        ' appended.
        Select Case column
            Case 0
                s = ""
            Case 1
                s = RTrim(fGetText(244))
            Case 2
                s = RTrim(fGetText(245)) & " (g)"
        End Select

        cell.Blocks.Add(New FastGridBlockImpl() With {.IsBold = True, .TextData = s})
        Return cell
    End Function

End Class
