' Shows Zaehler_Table in a FastWpfGrid view, reading each cell from the table column named "Col_"
' plus the column index. Only the top-left cell gets trailing spaces, sized from
' Zaehler_Col0_Width; all other cells return their text as stored. Headers are bold, single-line,
' and end in a colon except for column 5.
Imports FastWpfGrid

Public Class Zaehler_Grid
    Inherits FastGridModelBase

    Public Overrides ReadOnly Property ColumnCount() As Integer
        Get
            Return Zaehler_Table.Columns.Count
        End Get
    End Property

    Public Overrides ReadOnly Property RowCount() As Integer
        Get
            Return Zaehler_Table.Rows.Count
        End Get
    End Property

    Public Overrides Function GetCellText(ByVal row As Integer, ByVal column As Integer) As String

        Dim strBlank As String = Space(52)
        Dim strEinheit As String = ""

        ' The padding length is twice the gap between Zaehler_Col0_Width and the text length. LSet
        ' returns strBlank cut or space-filled to that length, so with a width of 20 and an
        ' 8-character value, (20-8)*2 = 24 spaces are appended.
        If column = 0 And row = 0 Then
            strEinheit = LSet(strBlank, (Zaehler_Col0_Width - Zaehler_Table.Rows(row).Item("Col_" + column.ToString).ToString().Length) * 2)
        End If

        ' In every other cell, strEinheit is still empty, so only the table text comes back.
        Return Zaehler_Table.Rows(row).Item("Col_" + column.ToString).ToString() & strEinheit

    End Function

    Public Overrides Function GetColumnHeader(ByVal view As IFastGridView, ByVal column As Integer) As IFastGridCell
        Dim cell As New FastGridCellImpl()

        Dim s As String = ""

        Select Case column
            Case 0
                s = RTrim(fGetKonfText(179)) & ":"
            Case 1
                s = RTrim(fGetKonfText(278)) & ":"
            Case 2
                s = RTrim(fGetKonfText(252)) & " " & RTrim(fGetText(175)) & ":"
            Case 3
                s = RTrim(fGetKonfText(279)) & ":"
            Case 4
                s = RTrim(fGetKonfText(252)) & " " & RTrim(fGetText(176)) & ":"
            Case 5
                s = RTrim(fGetText(24))
        End Select

        cell.Blocks.Add(New FastGridBlockImpl() With {.IsBold = True, .TextData = s})
        Return cell
    End Function

End Class
