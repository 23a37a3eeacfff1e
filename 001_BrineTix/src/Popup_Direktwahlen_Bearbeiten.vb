' Lets the user maintain a list of touchscreen direct-selection presets, each with six texts and
' an optional picture, in a grid bound to a copy of the presets table. Preset keys are treated as
' positions: grid row index plus one is the key, so add, edit and delete only line up while keys
' run 1..n in the order the table adapter returns them. Delete closes the gap by shifting the
' higher keys down, and add appends after the current maximum. Every change is written straight to
' the database and then the grid is rebuilt.
Imports BrineTix.Functions
Imports Devart.Data.SQLite

Public Class Popup_Direktwahlen_Bearbeiten

    Dim bInitDone As Boolean

    Dim gDosageAdapter As New BrineTix.DataSet_ProdukteTableAdapters.T_DosageTableAdapter
    Dim gProdseqAdapter As New BrineTix.DataSet_ProdukteTableAdapters.T_ProdSequenceTableAdapter
    Dim gProductAdapter As New BrineTix.DataSet_ProdukteTableAdapters.T_ProductTableAdapter

    Dim gConn As New SQLiteConnection

    Sub New()

        Dim sDateiname As String
        Dim comboCol As New DataGridViewComboBoxColumn

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.

        gConn.ConnectionString = "DataSource=" & gDataPath & "Datenbanken\ProdG3.db"
        gProductAdapter.Connection = gConn
        gProdseqAdapter.Connection = gConn
        gDosageAdapter.Connection = gConn

        fLoad_DirektwahlPresets()

        ' Dir returns the first matching picture file name and an empty string once no more files
        ' match, which ends the loop.
        sDateiname = Dir(gDataPath & "Touchscreen\Bilder\Direktwahlen\Standard\" & "*.jpg")
        comboCol = DataGrid_Dir_Presets.Columns("PR_Bild")
        ' The empty entry comes first so a preset can be saved without a picture.
        comboCol.Items.Add("") ' keine Kaffeebohne einfügen
        Do Until sDateiname = ""
            comboCol.Items.Add(sDateiname)
            sDateiname = Dir()
        Loop

        LoadTexte()

    End Sub

    Private Sub Button_Hinzufuegen_Click(sender As Object, e As EventArgs) Handles Button_Hinzufuegen.Click
        Dim iPresetNb As Int32
        Dim lNextKey As Long?

        ' GetMaxKey yields no value on an empty table, so the first preset gets key 1; with a
        ' maximum of 5 the new preset gets key 6.
        lNextKey = T_Touch_PresetsTableAdapter.GetMaxKey
        If Not lNextKey.HasValue Then lNextKey = 0
        lNextKey += 1
        iPresetNb = lNextKey
        ' The new row starts with empty texts and picture; reloading makes it appear as the last
        ' grid row.
        T_Touch_PresetsTableAdapter.InsertRow(iPresetNb, "", "", "", "", "", "", "")

        fLoad_DirektwahlPresets()

    End Sub

    Private Sub DataGrid_Dir_Presets_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGrid_Dir_Presets.CellEndEdit
        Dim sText1 As String
        Dim sText2 As String
        Dim sText3 As String
        Dim sText4 As String
        Dim sText5 As String
        Dim sText6 As String
        Dim sBild As String
        Dim iKey As Int32

        sText1 = DataGrid_Dir_Presets.CurrentRow.Cells("PR_Text_1").Value.ToString
        sText2 = DataGrid_Dir_Presets.CurrentRow.Cells("PR_Text_2").Value.ToString
        sText3 = DataGrid_Dir_Presets.CurrentRow.Cells("PR_Text_3").Value.ToString
        sText4 = DataGrid_Dir_Presets.CurrentRow.Cells("PR_Text_4").Value.ToString
        sText5 = DataGrid_Dir_Presets.CurrentRow.Cells("PR_Text_5").Value.ToString
        sText6 = DataGrid_Dir_Presets.CurrentRow.Cells("PR_Text_6").Value.ToString
        sBild = DataGrid_Dir_Presets.CurrentRow.Cells("PR_Bild").Value.ToString
        ' The key is derived from the row position, matching the numbering built in
        ' fLoad_DirektwahlPresets, not read from a stored key column.
        iKey = DataGrid_Dir_Presets.CurrentRow.Index + 1
        ' The whole row is written back after any single cell edit, so the other columns are saved
        ' again as they stand.
        T_Touch_PresetsTableAdapter.UpdateRowByKey(sText1, sText2, sText3, sText4, sText5, sText6, sBild, iKey)
    End Sub

    Sub fLoad_DirektwahlPresets()
        Dim tblPresets As DataSet_Konfigurator.T_Touch_PresetsDataTable
        Dim tblProduktListe As DataTable
        Dim tblProduktListeView As DataView
        Dim i As Integer

        ' Presets are copied into a fresh unbound table on each call, so the grid never edits the
        ' typed dataset directly.
        tblProduktListe = New DataTable
        tblProduktListeView = New DataView

        ' Kundenpresets laden
        tblPresets = T_Touch_PresetsTableAdapter.GetData


        ' Produktetabelle erstellen
        tblProduktListe.Columns.Add("PR_PresetNb", GetType(Integer))
        tblProduktListe.Columns.Add("PR_Text_1", Type.GetType("System.String"))
        tblProduktListe.Columns.Add("PR_Text_2", Type.GetType("System.String"))
        tblProduktListe.Columns.Add("PR_Text_3", Type.GetType("System.String"))
        tblProduktListe.Columns.Add("PR_Text_4", Type.GetType("System.String"))
        tblProduktListe.Columns.Add("PR_Text_5", Type.GetType("System.String"))
        tblProduktListe.Columns.Add("PR_Text_6", Type.GetType("System.String"))
        tblProduktListe.Columns.Add("PR_Bild", Type.GetType("System.String"))

        ' temp. Tabelle umkopieren
        For i = 0 To tblPresets.Rows.Count - 1
            tblProduktListe.Rows.Add(i)
            ' The number shown is the position plus one, the same value the edit and delete
            ' handlers use as the key.
            tblProduktListe.Rows(i)("PR_PresetNb") = i + 1
            tblProduktListe.Rows(i)("PR_Text_1") = tblPresets.Rows(i)("Text_1").ToString
            tblProduktListe.Rows(i)("PR_Text_2") = tblPresets.Rows(i)("Text_2").ToString
            tblProduktListe.Rows(i)("PR_Text_3") = tblPresets.Rows(i)("Text_3").ToString
            tblProduktListe.Rows(i)("PR_Text_4") = tblPresets.Rows(i)("Text_4").ToString
            tblProduktListe.Rows(i)("PR_Text_5") = tblPresets.Rows(i)("Text_5").ToString
            tblProduktListe.Rows(i)("PR_Text_6") = tblPresets.Rows(i)("Text_6").ToString
            ' The picture value is copied as stored, without conversion to a string.
            tblProduktListe.Rows(i)("PR_Bild") = tblPresets.Rows(i)("Bild")
        Next
        tblProduktListe.TableName = "Produkte"
        tblProduktListeView.Table = tblProduktListe

        ' Rebinding replaces the grid contents, so the current row is reset after every reload.
        DataGrid_Dir_Presets.DataSource = tblProduktListeView
    End Sub

    Private Sub Button_Loeschen_Click(sender As Object, e As EventArgs) Handles Button_Loeschen.Click
        Dim sblatt As Integer
        If IsNothing(DataGrid_Dir_Presets.CurrentRow) Then

        Else
            sblatt = DataGrid_Dir_Presets.CurrentRow.Index + 1
            T_Touch_PresetsTableAdapter.DeleteRowByKey(sblatt)
            ' Keys above the deleted one move down by one, keeping them contiguous so row position
            ' still equals key minus one.
            T_Touch_PresetsTableAdapter.UpdateDecrKeyBiggerThanKey(sblatt)
            fLoad_DirektwahlPresets()
            'current row nach löschen auf oberes Blatt verschieben
            If DataGrid_Dir_Presets.Rows.Count > 0 Then
                ' Example: with four presets, deleting number 2 leaves three and selects the row
                ' now numbered 2; deleting number 4 exceeds the new count of three, so the last
                ' row is selected instead.
                If sblatt > DataGrid_Dir_Presets.Rows.Count Then
                    DataGrid_Dir_Presets.CurrentCell = DataGrid_Dir_Presets.Rows(DataGrid_Dir_Presets.Rows.Count - 1).Cells("PR_PresetNb")
                Else
                    DataGrid_Dir_Presets.CurrentCell = DataGrid_Dir_Presets.Rows(sblatt - 1).Cells("PR_PresetNb")
                End If
            End If
        End If
    End Sub

    Private Sub LoadTexte()

        ' Captions come from fixed rows of the text table, picking the column for the current
        ' language in gLangString.
        Me.Text = gKonfTexteTable.Rows(236).Item(gLangString).ToString  'Festlegen der Überschrift

        'Buttons
        Button_Hinzufuegen.Text = gKonfTexteTable.Rows(35).Item(gLangString).ToString 'Hinzufügen
        Button_Loeschen.Text = gKonfTexteTable.Rows(137).Item(gLangString).ToString ' Löschen
        Button_Beenden.Text = gKonfTexteTable.Rows(195).Item(gLangString).ToString ' Beenden

        'Spaltenüberschriften
        DataGrid_Dir_Presets.Columns("PR_PresetNb").HeaderText = gKonfTexteTable.Rows(21).Item(gLangString).ToString 'Nr.
        ' The six text column headers come from fGetParValText with the same first argument and an
        ' index running 0 to 5, one per text column.
        DataGrid_Dir_Presets.Columns("PR_Text_1").HeaderText = fGetParValText(55, 0) ' Sprache deutsch
        DataGrid_Dir_Presets.Columns("PR_Text_2").HeaderText = fGetParValText(55, 1)  ' Sprache französisch
        DataGrid_Dir_Presets.Columns("PR_Text_3").HeaderText = fGetParValText(55, 2)   'Sprache englisch
        DataGrid_Dir_Presets.Columns("PR_Text_4").HeaderText = fGetParValText(55, 3)   'Sprache holländisch
        DataGrid_Dir_Presets.Columns("PR_Text_5").HeaderText = fGetParValText(55, 4)   'Sprache tschechisch
        DataGrid_Dir_Presets.Columns("PR_Text_6").HeaderText = fGetParValText(55, 5)   'Sprache schwedisch
        DataGrid_Dir_Presets.Columns("PR_Bild").HeaderText = gKonfTexteTable.Rows(239).Item(gLangString).ToString    'Bild

    End Sub

    Private Sub Button_Beenden_Click(sender As Object, e As EventArgs) Handles Button_Beenden.Click
        ' Closing needs no save step, because each edit, addition and deletion is already written
        ' when it happens.
        Me.Close()
    End Sub

End Class
