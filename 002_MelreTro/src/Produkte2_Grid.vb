' Feeds Produkte2_Table to a FastWpfGrid view, with the counts, cell texts and headers all taken
' from that table and from text lookups. The grid fetches a cell by position, and that position is
' turned into the table column named "Col_" plus the index, so the table's column names must
' follow that pattern for each index below ColumnCount. Every header is returned as a single bold
' block.
Imports FastWpfGrid

Public Class Produkte2_Grid
    Inherits FastGridModelBase

    Public Overrides ReadOnly Property ColumnCount() As Integer
        Get
            Return Produkte2_Table.Columns.Count
        End Get
    End Property

    Public Overrides ReadOnly Property RowCount() As Integer
        Get
            Return Produkte2_Table.Rows.Count
        End Get
    End Property

    Public Overrides Function GetCellText(ByVal row As Integer, ByVal column As Integer) As String


        Dim strBlank As String = ""
        ' Column 4 resolves to Item("Col_4"); the empty strBlank adds nothing to the returned
        ' text.
        Return Produkte2_Table.Rows(row).Item("Col_" + column.ToString).ToString & strBlank

    End Function

    Public Overrides Function GetColumnHeader(ByVal view As IFastGridView, ByVal column As Integer) As IFastGridCell
        Dim cell As New FastGridCellImpl()

        Dim s As String = ""

        ' Columns 0 and 1 have one-line headers. Later columns have two lines joined by vbCrLf:
        ' the first is fGetKonfText(301) for columns 2–6 and 8, and fGetText(72) for columns 7 and
        ' 9–11. Indexes above 11 get an empty header.
        Select Case column

            Case 0
                s = RTrim(fGetKonfText(217))
            Case 1
                s = RTrim(fGetKonfText(48))
            Case 2
                ' Columns 2 and 3 show the text for the current value of parameters 73 and 102:
                ' fGetParValue reads each value, and fGetParValText turns it into the label.
                s = RTrim(fGetKonfText(301)) + ":" + vbCrLf + RTrim(fGetParValText(73, fGetParValue(73)))
            Case 3
                s = RTrim(fGetKonfText(301)) + ":" + vbCrLf + RTrim(fGetParValText(102, fGetParValue(102)))
            Case 4
                s = RTrim(fGetKonfText(301)) + ":" + vbCrLf + RTrim(fGetText(89))
            Case 5
                s = RTrim(fGetKonfText(301)) + ":" + vbCrLf + RTrim(fGetText(268))
            Case 6
                s = RTrim(fGetKonfText(301)) + ":" + vbCrLf + RTrim(fGetText(266))
            Case 7
                s = RTrim(fGetText(72)) + ":" + vbCrLf + RTrim(fGetText(266))
            Case 8
                s = RTrim(fGetKonfText(301)) + ":" + vbCrLf + RTrim(fGetText(267))
            Case 9
                s = RTrim(fGetText(72)) + ":" + vbCrLf + RTrim(fGetText(267))
            Case 10
                s = RTrim(fGetText(72)) + ":" + vbCrLf + RTrim(fGetText(175))
            Case 11
                s = RTrim(fGetText(72)) + ":" + vbCrLf + RTrim(fGetText(176))
        End Select

        cell.Blocks.Add(New FastGridBlockImpl() With {.IsBold = True, .TextData = s})
        Return cell
    End Function

End Class
