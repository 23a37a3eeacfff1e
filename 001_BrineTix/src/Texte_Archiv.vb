''' <summary>
''' Shows and edits two kinds of stored data: texts kept per text number in up to six language
''' variants, and each language's special characters, where each character has a reference string
''' and five bytes shown as an 8×5 grid of bit checkboxes. The constructor fills the
''' special-character grid first, then the bit matrix and text box for the selected language and
''' sign (ActLanguage, ActSign), then the text grid, and finally the captions. A click in the
''' special-character grid changes that selection and reloads the matrix. Edits to the text box and
''' matrix are written back to the selected character at place ActSign + 128. Edits to a text row
''' are written back by text number.
''' </summary>
Public Class Texte_Archiv
    ''' <summary>
    ''' Stays False while the constructor loads, so the text set by fLoadSpechCharMatrix during
    ''' construction is not written back by TextBox_SpecChar_TextChanged.
    ''' </summary>
    Dim bInitDone As Boolean = False
    ''' <summary>
    ''' Row index in DataGrid_SpecChar, used directly as the language number passed to
    ''' GetRowsByLanguage.
    ''' </summary>
    Dim ActLanguage As Integer
    ''' <summary>
    ''' Zero-based position of the character among its language's rows, 0 to 7 for the eight grid
    ''' columns; the database place is ActSign + 128.
    ''' </summary>
    Dim ActSign As Integer


    Public Sub New()

        InitializeComponent()
        ' Initialisierungen
        ActLanguage = 0
        ' Selects the first character of language 0; the matrix load below indexes
        ' GetRowsByLanguage(0)(0), so that row must exist.
        ActSign = 0


        Call fLoadSpechCharTabelle()
        ' Runs before bInitDone is set, so the TextChanged event raised when the reference is put
        ' into the text box writes nothing.
        Call fLoadSpechCharMatrix()

        Call fLoadTextTabelle()

        ' Texte anzeigen
        Call fLoadTextsAnzeige()

        ' From here on, every text box change is saved, including the one raised when a cell click
        ' reloads the matrix; that save writes back the reference that was just loaded.
        bInitDone = True

        ' Fabrikation logins can only view: grids and text box become read-only after they are
        ' filled.
        If (gLogin = eLogin.Fabrikation) Then
            DataGrid_Texte.ReadOnly = True
            DataGrid_SpecChar.ReadOnly = True
            DataGrid_SpecCharMatrix.ReadOnly = True
            TextBox_SpecChar.ReadOnly = True
        End If
    End Sub


    ''' <summary>
    ''' Saves the whole current row, not just the edited cell. The six texts are encoded with the
    ''' system default ANSI code page, and the row is updated by its text number.
    ''' </summary>
    Private Sub DataGrid_Texte_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGrid_Texte.CellEndEdit

        ' The 41-byte arrays are replaced by the GetBytes results, so the byte length follows the
        ' text; an empty (DBNull) cell gives an empty array.
        Dim Text_1(40) As Byte
        Dim Text_2(40) As Byte
        Dim Text_3(40) As Byte
        Dim Text_4(40) As Byte
        Dim Text_5(40) As Byte
        Dim Text_6(40) As Byte

        Dim Value As Integer
        Dim Length As Integer


        Value = CInt(DataGrid_Texte.CurrentRow.Cells("TX_TextNb").Value)
        ' A length such as "12" gives 12; an empty or non-numeric length saves nothing. The length
        ' is passed as typed and not compared with the text byte counts.
        If Not Integer.TryParse(Convert.ToString(DataGrid_Texte.CurrentRow.Cells("TX_Length").Value), Length) Then Exit Sub


        Text_1 = System.Text.Encoding.Default.GetBytes(DataGrid_Texte.CurrentRow.Cells("TX_Text_1").Value.ToString)
        Text_2 = System.Text.Encoding.Default.GetBytes(DataGrid_Texte.CurrentRow.Cells("TX_Text_2").Value.ToString)
        Text_3 = System.Text.Encoding.Default.GetBytes(DataGrid_Texte.CurrentRow.Cells("TX_Text_3").Value.ToString)
        Text_4 = System.Text.Encoding.Default.GetBytes(DataGrid_Texte.CurrentRow.Cells("TX_Text_4").Value.ToString)
        Text_5 = System.Text.Encoding.Default.GetBytes(DataGrid_Texte.CurrentRow.Cells("TX_Text_5").Value.ToString)
        Text_6 = System.Text.Encoding.Default.GetBytes(DataGrid_Texte.CurrentRow.Cells("TX_Text_6").Value.ToString)

        T_TextTableAdapter.UpdateByTextNb(Length, Text_1, Text_2, Text_3, Text_4, Text_5, Text_6, Value)

    End Sub

    ''' <summary>
    ''' Builds one display row per language, with as many languages as parameter 55 has values. The
    ''' first column holds the language name, and eight columns hold the decoded reference strings
    ''' of that language's first eight character rows. Each language therefore needs at least eight
    ''' rows, because index 7 is read. Always returns 1.
    ''' </summary>
    Function fLoadSpechCharTabelle() As Integer
        Dim DT As New DataTable
        Dim SpecCharRow As DataSet_Texte.T_SpecCharsRow
        Dim Loop1 As Integer
        Dim DV As New DataView

        Dim SpecCharRef(20) As Byte

        DT.TableName = "SpecCharTable"
        DT.Columns.Add("SC_Sprache", Type.GetType("System.String"))
        DT.Columns.Add("SC_Char1", Type.GetType("System.String"))
        DT.Columns.Add("SC_Char2", Type.GetType("System.String"))
        DT.Columns.Add("SC_Char3", Type.GetType("System.String"))
        DT.Columns.Add("SC_Char4", Type.GetType("System.String"))
        DT.Columns.Add("SC_Char5", Type.GetType("System.String"))
        DT.Columns.Add("SC_Char6", Type.GetType("System.String"))
        DT.Columns.Add("SC_Char7", Type.GetType("System.String"))
        DT.Columns.Add("SC_Char8", Type.GetType("System.String"))


        Dim SpecCharTable As New DataSet_Texte.T_SpecCharsDataTable
        ' The loop index is both the grid row and the language number; DataGrid_SpecChar_CellClick
        ' relies on this to map a clicked row back to a language.
        For Loop1 = 0 To T_ParValsTableAdapter.GetCountOfRowsByParNb(55) - 1
            ' Adding Loop1 fills only the first column, which the next assignment overwrites with
            ' the language name.
            DT.Rows.Add(Loop1)

            ' Sprache bestimmen
            DT.Rows(Loop1)("SC_Sprache") = fGetParValText(55, Loop1)

            ' Position n in this result is shown in column SC_Char(n+1), while the update handlers
            ' address it as place n + 128; the returned order must match that numbering.
            SpecCharTable = T_SpecCharsTableAdapter.GetRowsByLanguage(Loop1)

            ' Char 1
            If Not IsDBNull(SpecCharTable(0).Reference) Then
                ' Byteliste generieren und Spezialzeichen in Referenz suchen
                DT.Rows(Loop1)("SC_Char1") = System.Text.Encoding.Default.GetString(SpecCharTable(0).Reference)
            End If

            ' Char 2
            If Not IsDBNull(SpecCharTable(1).Reference) Then
                ' Byteliste generieren und Spezialzeichen in Referenz suchen
                DT.Rows(Loop1)("SC_Char2") = System.Text.Encoding.Default.GetString(SpecCharTable(1).Reference)
            End If

            ' Char 3
            If Not IsDBNull(SpecCharTable(2).Reference) Then
                ' Byteliste generieren und Spezialzeichen in Referenz suchen
                DT.Rows(Loop1)("SC_Char3") = System.Text.Encoding.Default.GetString(SpecCharTable(2).Reference)
            End If

            ' Char 4
            If Not IsDBNull(SpecCharTable(3).Reference) Then
                ' Byteliste generieren und Spezialzeichen in Referenz suchen
                DT.Rows(Loop1)("SC_Char4") = System.Text.Encoding.Default.GetString(SpecCharTable(3).Reference)
            End If

            ' Char 5
            If Not IsDBNull(SpecCharTable(4).Reference) Then
                ' Byteliste generieren und Spezialzeichen in Referenz suchen
                DT.Rows(Loop1)("SC_Char5") = System.Text.Encoding.Default.GetString(SpecCharTable(4).Reference)
            End If

            ' Char 6
            If Not IsDBNull(SpecCharTable(5).Reference) Then
                ' Byteliste generieren und Spezialzeichen in Referenz suchen
                DT.Rows(Loop1)("SC_Char6") = System.Text.Encoding.Default.GetString(SpecCharTable(5).Reference)
            End If

            ' Char 7
            If Not IsDBNull(SpecCharTable(6).Reference) Then
                ' Byteliste generieren und Spezialzeichen in Referenz suchen
                DT.Rows(Loop1)("SC_Char7") = System.Text.Encoding.Default.GetString(SpecCharTable(6).Reference)
            End If

            ' Char 8
            If Not IsDBNull(SpecCharTable(7).Reference) Then
                ' Byteliste generieren und Spezialzeichen in Referenz suchen
                DT.Rows(Loop1)("SC_Char8") = System.Text.Encoding.Default.GetString(SpecCharTable(7).Reference)
            End If

        Next

        ' Tabelle eintragen
        DV.Table = DT
        DataGrid_SpecChar.DataSource = DV

        Return (1)

    End Function

    ''' <summary>
    ''' Copies every stored text into a string table for the grid, decoding the six byte columns
    ''' with the default code page; DBNull texts stay empty cells. Always returns 1.
    ''' </summary>
    Function fLoadTextTabelle() As Integer
        Dim DT As New DataTable
        Dim TextTable As New DataSet_Texte.T_TextDataTable
        Dim TextRow As DataSet_Texte.T_TextRow
        Dim LoopByte As Byte
        Dim Loop1 As Integer
        Dim DV As New DataView

        DT.TableName = "TextTable"
        DT.Columns.Add("TX_TextNb", Type.GetType("System.String"))
        DT.Columns.Add("TX_Length", Type.GetType("System.String"))
        DT.Columns.Add("TX_Text_1", Type.GetType("System.String"))
        DT.Columns.Add("TX_Text_2", Type.GetType("System.String"))
        DT.Columns.Add("TX_Text_3", Type.GetType("System.String"))
        DT.Columns.Add("TX_Text_4", Type.GetType("System.String"))
        DT.Columns.Add("TX_Text_5", Type.GetType("System.String"))
        DT.Columns.Add("TX_Text_6", Type.GetType("System.String"))

        TextTable = T_TextTableAdapter.GetData()

        ' The count comes from a separate query and must equal the number of rows returned by
        ' GetData; otherwise rows are skipped or indexing past the end throws.
        For Loop1 = 0 To T_TextTableAdapter.GetCountOfRows() - 1
            ' Zeile einfügen
            DT.Rows.Add(Loop1)

            DT.Rows(Loop1)("TX_TextNb") = TextTable.Rows(Loop1)("TextNb")
            DT.Rows(Loop1)("TX_Length") = TextTable.Rows(Loop1)("Length")

            If Not IsDBNull(TextTable.Rows(Loop1)("Text_1")) Then
                DT.Rows(Loop1)("TX_Text_1") = System.Text.Encoding.Default.GetString(TextTable.Rows(Loop1)("Text_1"))
            End If

            If Not IsDBNull(TextTable.Rows(Loop1)("Text_2")) Then
                DT.Rows(Loop1)("TX_Text_2") = System.Text.Encoding.Default.GetString(TextTable.Rows(Loop1)("Text_2"))
            End If

            If Not IsDBNull(TextTable.Rows(Loop1)("Text_3")) Then
                DT.Rows(Loop1)("TX_Text_3") = System.Text.Encoding.Default.GetString(TextTable.Rows(Loop1)("Text_3"))
            End If


            If Not IsDBNull(TextTable.Rows(Loop1)("Text_4")) Then
                DT.Rows(Loop1)("TX_Text_4") = System.Text.Encoding.Default.GetString(TextTable.Rows(Loop1)("Text_4"))
            End If

            If Not IsDBNull(TextTable.Rows(Loop1)("Text_5")) Then
                DT.Rows(Loop1)("TX_Text_5") = System.Text.Encoding.Default.GetString(TextTable.Rows(Loop1)("Text_5"))
            End If

            If Not IsDBNull(TextTable.Rows(Loop1)("Text_6")) Then
                DT.Rows(Loop1)("TX_Text_6") = System.Text.Encoding.Default.GetString(TextTable.Rows(Loop1)("Text_6"))
            End If

        Next

        ' Tabelle eintragen
        DV.Table = DT
        DataGrid_Texte.DataSource = DV

        Return (1)

    End Function

    ''' <summary>
    ''' Shows the five bytes of the selected character as columns of eight booleans, where row k is
    ''' bit k. Columns are added Byte4 first, so Byte4 is leftmost. Each value re-runs
    ''' GetRowsByLanguage. Always returns 1.
    ''' </summary>
    Function fLoadSpechCharMatrix() As Integer
        Dim DT As New DataTable
        Dim Loop1 As Integer
        Dim Value0 As Integer
        Dim Value1 As Integer
        Dim Value2 As Integer
        Dim Value3 As Integer
        Dim Value4 As Integer

        Dim DV As New DataView


        DT.TableName = "SpecCharMatrix"
        DT.Columns.Add("SC_Byte4", Type.GetType("System.Boolean"))
        DT.Columns.Add("SC_Byte3", Type.GetType("System.Boolean"))
        DT.Columns.Add("SC_Byte2", Type.GetType("System.Boolean"))
        DT.Columns.Add("SC_Byte1", Type.GetType("System.Boolean"))
        DT.Columns.Add("SC_Byte0", Type.GetType("System.Boolean"))

        Value0 = CInt(T_SpecCharsTableAdapter.GetRowsByLanguage(ActLanguage)(ActSign).Byte0)
        Value1 = CInt(T_SpecCharsTableAdapter.GetRowsByLanguage(ActLanguage)(ActSign).Byte1)
        Value2 = CInt(T_SpecCharsTableAdapter.GetRowsByLanguage(ActLanguage)(ActSign).Byte2)
        Value3 = CInt(T_SpecCharsTableAdapter.GetRowsByLanguage(ActLanguage)(ActSign).Byte3)
        Value4 = CInt(T_SpecCharsTableAdapter.GetRowsByLanguage(ActLanguage)(ActSign).Byte4)

        For Loop1 = 0 To 7
            DT.Rows.Add(Loop1)
            ' 2 ^ Loop1 is a Double, and And converts both operands to integers; any nonzero
            ' result counts as True. Example: Value0 = 5 gives row 0 (5 And 1 = 1) and row 2 (5
            ' And 4 = 4) checked, and row 1 (5 And 2 = 0) unchecked. Bits above 7 are not shown.
            If (Value0 And (2 ^ Loop1)) Then
                DT.Rows(Loop1)("SC_Byte0") = True
            Else
                DT.Rows(Loop1)("SC_Byte0") = False
            End If

            If (Value1 And (2 ^ Loop1)) Then
                DT.Rows(Loop1)("SC_Byte1") = True
            Else
                DT.Rows(Loop1)("SC_Byte1") = False
            End If

            If (Value2 And (2 ^ Loop1)) Then
                DT.Rows(Loop1)("SC_Byte2") = True
            Else
                DT.Rows(Loop1)("SC_Byte2") = False
            End If

            If (Value3 And (2 ^ Loop1)) Then
                DT.Rows(Loop1)("SC_Byte3") = True
            Else
                DT.Rows(Loop1)("SC_Byte3") = False
            End If

            If (Value4 And (2 ^ Loop1)) Then
                DT.Rows(Loop1)("SC_Byte4") = True
            Else
                DT.Rows(Loop1)("SC_Byte4") = False
            End If

        Next


        DV.Table = DT

        DataGrid_SpecCharMatrix.DataSource = DV

        ' Text des Spezialzeichen darstellen
        If Not IsDBNull(T_SpecCharsTableAdapter.GetRowsByLanguage(ActLanguage)(ActSign).Reference) Then
            ' Byteliste generieren und Spezialzeichen in Referenz suchen
            TextBox_SpecChar.Text = System.Text.Encoding.Default.GetString(T_SpecCharsTableAdapter.GetRowsByLanguage(ActLanguage)(ActSign).Reference)
        Else
            ' Clearing or setting Text raises TextChanged, which saves after initialisation.
            TextBox_SpecChar.Text = ""
        End If
        Return (1)
    End Function


    ''' <summary>
    ''' Column 0 holds the language name and row −1 is the header, so clicks there are ignored.
    ''' Example: row 2, column 3 selects language 2, sign 2, place 130.
    ''' </summary>
    Private Sub DataGrid_SpecChar_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGrid_SpecChar.CellClick

        If (e.ColumnIndex > 0) And (e.RowIndex >= 0) Then
            ActLanguage = e.RowIndex
            ActSign = e.ColumnIndex - 1
            Call fLoadSpechCharMatrix()
        End If
    End Sub

    ''' <summary>
    ''' Saves on every keystroke: the text is encoded with the default code page and stored as the
    ''' reference at place ActSign + 128. The same text is mirrored into the grid's current cell.
    ''' </summary>
    Private Sub TextBox_SpecChar_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_SpecChar.TextChanged

        If (bInitDone) Then
            T_SpecCharsTableAdapter.UpdateRefByLangAndPlace(System.Text.Encoding.Default.GetBytes(TextBox_SpecChar.Text), ActLanguage, ActSign + 128)
            DataGrid_SpecChar.CurrentCell.Value = TextBox_SpecChar.Text

        End If

    End Sub

    Private Sub DataGrid_SpecChar_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGrid_SpecChar.SelectionChanged
        ' Keeps the current cell off the language column by moving it back to the selected
        ' character's cell, so TextChanged writes the mirrored text into a character cell.
        If DataGrid_SpecChar.CurrentCell.ColumnIndex = 0 Then
            ' Akteuelle Zelle soll nicht selected werden
            DataGrid_SpecChar.CurrentCell = DataGrid_SpecChar.Rows(ActLanguage).Cells(ActSign + 1)
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the five bytes from the checkboxes, adding 2^k for each checked row k. Example:
    ''' rows 0 and 2 checked under SC_Byte0 give 1 + 4 = 5. All five bytes are written for the
    ''' selected character at place ActSign + 128, so each value stays within 0 to 255.
    ''' </summary>
    Private Sub DataGrid_SpecCharMatrix_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGrid_SpecCharMatrix.CellEndEdit
        Dim Loop1 As Integer
        Dim Value0 As Integer
        Dim Value1 As Integer
        Dim Value2 As Integer
        Dim Value3 As Integer
        Dim Value4 As Integer


        For Loop1 = 0 To 7
            If (DataGrid_SpecCharMatrix.Rows(Loop1).Cells("SC_Byte0").Value = True) Then
                Value0 = Value0 + 2 ^ Loop1
            End If

            If (DataGrid_SpecCharMatrix.Rows(Loop1).Cells("SC_Byte1").Value = True) Then
                Value1 = Value1 + 2 ^ Loop1
            End If

            If (DataGrid_SpecCharMatrix.Rows(Loop1).Cells("SC_Byte2").Value = True) Then
                Value2 = Value2 + 2 ^ Loop1
            End If

            If (DataGrid_SpecCharMatrix.Rows(Loop1).Cells("SC_Byte3").Value = True) Then
                Value3 = Value3 + 2 ^ Loop1
            End If

            If (DataGrid_SpecCharMatrix.Rows(Loop1).Cells("SC_Byte4").Value = True) Then
                Value4 = Value4 + 2 ^ Loop1
            End If

        Next
        T_SpecCharsTableAdapter.UpdateBytesByLangAndPlace(Value0, Value1, Value2, Value3, Value4, ActLanguage, ActSign + 128)
    End Sub

    ''' <summary>
    ''' Sets captions from fixed row indices of gKonfTexteTable in the gLangString column. The text
    ''' column headers reuse the language names from parameter 55. Always returns 1.
    ''' </summary>
    Function fLoadTextsAnzeige() As Integer
        Dim Loop1 As Integer

        Tab_TexteArchiv.Text = gKonfTexteTable.Rows(7).Item(gLangString).ToString
        GroupBox_SpezChar.Text = gKonfTexteTable.Rows(74).Item(gLangString).ToString
        GroupBox_Texte.Text = gKonfTexteTable.Rows(75).Item(gLangString).ToString

        DataGrid_Texte.Columns("TX_TextNb").HeaderText = gKonfTexteTable.Rows(21).Item(gLangString).ToString
        DataGrid_Texte.Columns("TX_Length").HeaderText = gKonfTexteTable.Rows(76).Item(gLangString).ToString

        ' Texte
        For Loop1 = 0 To T_ParValsTableAdapter.GetCountOfRowsByParNb(55) - 1
            DataGrid_Texte.Columns("TX_Text_" & CStr(Loop1 + 1)).HeaderText = fGetParValText(55, Loop1)
        Next

        DataGrid_SpecChar.Columns("SC_Sprache").HeaderText = gKonfTexteTable.Rows(17).Item(gLangString).ToString

        Label_Auswaehlen.Text = gKonfTexteTable.Rows(77).Item(gLangString).ToString & ":"
        Label_Definieren.Text = gKonfTexteTable.Rows(80).Item(gLangString).ToString & ":"


        Label_Version.Text = gKonfTexteTable.Rows(26).Item(gLangString).ToString & ":"
        ' The version comes from the T_Info row with key 1.
        Label_VersionWert.Text = T_InfoTableAdapter.GetRowByKey(1).Rows(0).Item("Version")

        Return (1)

    End Function

End Class
