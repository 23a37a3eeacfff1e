' Presents the rows of Produkte1_Table to a FastWpfGrid view, which asks for the row and column
' counts and then fetches each cell's text and each column's header by index. A column index maps
' to the table column named "Col_" plus that index, so the table needs columns Col_0 through
' Col_{n-1} for every index below ColumnCount. Headers are built from text lookups with trailing
' spaces trimmed, and are shown in bold.
Imports FastWpfGrid

Public Class Produkte1_Grid
    Inherits FastGridModelBase

    Public Overrides ReadOnly Property ColumnCount() As Integer
        Get
            Return Produkte1_Table.Columns.Count
        End Get
    End Property

    Public Overrides ReadOnly Property RowCount() As Integer
        Get
            Return Produkte1_Table.Rows.Count
        End Get
    End Property

    Public Overrides Function GetCellText(ByVal row As Integer, ByVal column As Integer) As String


            Dim strBlank As String = ""
            ' For example, row 5, column 3 reads Rows(5).Item("Col_3"); appending the empty
            ' strBlank leaves that text unchanged.
            Return Produkte1_Table.Rows(row).Item("Col_" + column.ToString).ToString & strBlank

    End Function

    Public Overrides Function GetColumnHeader(ByVal view As IFastGridView, ByVal column As Integer) As IFastGridCell
        Dim cell As New FastGridCellImpl()

        Dim s As String = ""

        ' Columns 2–4 share the first header line fGetText(24), and columns 5–11 share
        ' fGetKonfText(301) followed by a colon; vbCrLf starts the second line. Any column above
        ' 11 keeps the empty header.
        Select Case column
            Case 0
                s = RTrim(fGetKonfText(217))
            Case 1
                s = RTrim(fGetKonfText(48))
            Case 2
                s = RTrim(fGetText(24)) + vbCrLf + RTrim(fGetKonfText(89))
            Case 3
                s = RTrim(fGetText(24)) + vbCrLf + "CLS1"
            Case 4
                s = RTrim(fGetText(24)) + vbCrLf + "CLS2"
            Case 5
                s = RTrim(fGetKonfText(301)) + ":" + vbCrLf + RTrim(fGetKonfText(89))
            Case 6
                s = RTrim(fGetKonfText(301)) + ":" + vbCrLf + "CLS1"
            Case 7
                s = RTrim(fGetKonfText(301)) + ":" + vbCrLf + "CLS2"
            Case 8
                s = RTrim(fGetKonfText(301)) + ":" + vbCrLf + RTrim(fGetKonfText(302))
            Case 9
                s = RTrim(fGetKonfText(301)) + ":" + vbCrLf + RTrim(fGetText(49))
            Case 10
                s = RTrim(fGetKonfText(301)) + ":" + vbCrLf + RTrim(fGetText(248))
            Case 11
                ' The second line here is the text for the current value of parameter 109, read
                ' with fGetParValue and passed to fGetParValText.
                s = RTrim(fGetKonfText(301)) + ":" + vbCrLf + RTrim(fGetParValText(109, fGetParValue(109)))
        End Select

        cell.Blocks.Add(New FastGridBlockImpl() With {.IsBold = True, .TextData = s})
        Return cell
    End Function


End Class
