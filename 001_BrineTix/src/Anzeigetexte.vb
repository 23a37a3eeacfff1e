Imports Devart.Data.SQLite
Imports System.IO

Public Class Anzeigetexte

    Dim gTextAdapter As New DataSet_TexteTableAdapters.T_TextTableAdapter
    ''' <summary>
    ''' Same adapter type as gTextAdapter but bound to the archive database, so its queries read the
    ''' archive copy.
    ''' </summary>
    Dim gArchivAdapter As New DataSet_TexteTableAdapters.T_TextTableAdapter
    Dim gInfoAdapter As New DataSet_TexteTableAdapters.T_InfoTableAdapter
    Dim gConnTextG3 As New SQLiteConnection
    Dim gConnArchiv As New SQLiteConnection


#Region "Modul Definition"
    Public Sub New()


        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' gDataPath is concatenated directly, so it must end with a path separator.
        gConnTextG3.ConnectionString = "DataSource=" & gDataPath & "Datenbanken\TextG3.db"
        'Vorhandene Modul spezifische Adapter mit der Modul spezifischen Connection verbinden.
        gTextAdapter.Connection = gConnTextG3
        gInfoAdapter.Connection = gConnTextG3

        ' This is the file copied over TextG3.db when all texts are restored.
        gConnArchiv.ConnectionString = "DataSource=" & gDataPath & "Archive\Texte\Texte_Archiv.db"
        gArchivAdapter.Connection = gConnArchiv

        'Texttabelle erzeugen und mit Inhalten füllen.
        DataGrid_Texte.DataSource = fLoadTextTabelle()

        'Sprachliche Anpassung vornehmen. 
        fLoadTextsAnzeige()

    End Sub
#End Region

    ' Funktion: Erzeuge eine Text-Tabelle für die Anzeige im Datagrid
    ' Rückgabe: DataView mit den Texten
    Function fLoadTextTabelle() As DataView

        'Deklaration der Funktionsvariablen
        Dim mTextTable As New DataTable
        Dim mTextTableDS As New DataSet_Texte.T_TextDataTable
        Dim i As Integer
        Dim mView As New DataView

        'Tabelle, Spalten und Zeilen erzeugen.
        mTextTable.TableName = "TextTable"
        ' All columns are strings. TX_Length is converted back to Integer when a cell edit ends,
        ' so a non-numeric length is not saved there.
        mTextTable.Columns.Add("TX_TextNb", System.Type.GetType("System.String"))
        mTextTable.Columns.Add("TX_Length", System.Type.GetType("System.String"))
        mTextTable.Columns.Add("TX_Text_1", System.Type.GetType("System.String"))
        mTextTable.Columns.Add("TX_Text_2", System.Type.GetType("System.String"))
        mTextTable.Columns.Add("TX_Text_3", System.Type.GetType("System.String"))
        mTextTable.Columns.Add("TX_Text_4", System.Type.GetType("System.String"))
        mTextTable.Columns.Add("TX_Text_5", System.Type.GetType("System.String"))
        mTextTable.Columns.Add("TX_Text_6", System.Type.GetType("System.String"))


        'TextTabelle mit Inhalt füllen.
        mTextTableDS = gTextAdapter.GetData

        ' The row count comes from a separate query and must equal the number of rows GetData
        ' returned, since rows are read by position.
        For i = 0 To gTextAdapter.GetCountOfRows - 1
            ' Rows.Add(i) puts i into TX_TextNb, which the next line overwrites.
            mTextTable.Rows.Add(i)
            mTextTable.Rows(i)("TX_TextNb") = mTextTableDS.Rows(i)("TextNb")
            mTextTable.Rows(i)("TX_Length") = mTextTableDS.Rows(i)("Length")

            'Text Byte Streams in Strings konvertieren und in Tabelle schreiben falls sie nicht null sind.
            If Not (IsDBNull(mTextTableDS.Rows(i)("Text_1"))) Then mTextTable.Rows(i)("TX_Text_1") = System.Text.Encoding.Default.GetString(CType(mTextTableDS.Rows(i)("Text_1"), Byte()))
            ' A NULL column leaves the cell DBNull, which the grid shows as empty.
            If Not (IsDBNull(mTextTableDS.Rows(i)("Text_2"))) Then mTextTable.Rows(i)("TX_Text_2") = System.Text.Encoding.Default.GetString(CType(mTextTableDS.Rows(i)("Text_2"), Byte()))
            If Not (IsDBNull(mTextTableDS.Rows(i)("Text_3"))) Then mTextTable.Rows(i)("TX_Text_3") = System.Text.Encoding.Default.GetString(CType(mTextTableDS.Rows(i)("Text_3"), Byte()))
            If Not (IsDBNull(mTextTableDS.Rows(i)("Text_4"))) Then mTextTable.Rows(i)("TX_Text_4") = System.Text.Encoding.Default.GetString(CType(mTextTableDS.Rows(i)("Text_4"), Byte()))
            If Not (IsDBNull(mTextTableDS.Rows(i)("Text_5"))) Then mTextTable.Rows(i)("TX_Text_5") = System.Text.Encoding.Default.GetString(CType(mTextTableDS.Rows(i)("Text_5"), Byte()))
            If Not (IsDBNull(mTextTableDS.Rows(i)("Text_6"))) Then mTextTable.Rows(i)("TX_Text_6") = System.Text.Encoding.Default.GetString(CType(mTextTableDS.Rows(i)("Text_6"), Byte()))

        Next

        'Tabelle einem Anzeigeobjekt für Tabellen zuweisen.

        mView.Table = mTextTable

        'Texte Version anzeigen
        Label_VersionWert.Text = gInfoAdapter.GetRowByKey(1).Rows(0)("Version")

        'Tabelle zurückgeben.
        Return mView


    End Function

    ' Funktion: lade die Anzeigetexte
    ' Rückgabe: 1 = ok
    Function fLoadTextsAnzeige() As Integer

        'Deklaration der lokalen Variablen
        Dim mPar_ValsTable As New DataSet_KonfiguratorTableAdapters.T_ParValsTableAdapter
        Dim i As Integer 'Schleifenzähler


        'Tab
        TabPage_Anzeigetexte.Text = gKonfTexteTable.Rows(221)(gLangString).ToString

        'Groupboxen
        Groupbox_TexteBearbeiten.Text = gKonfTexteTable.Rows(43)(gLangString).ToString

        'Gliederungsgroupboxen

        GroupBox_TexteUpdate.Text = gKonfTexteTable.Rows(171)(gLangString).ToString

        'Buttons
        Button_Update.Text = gKonfTexteTable.Rows(125)(gLangString).ToString

        'Restliche Texte
        RadioButton_MarkierteTexte.Text = gKonfTexteTable.Rows(203)(gLangString).ToString
        RadioButton_AlleTexte.Text = gKonfTexteTable.Rows(204)(gLangString).ToString
        RichTextBox_MarkierteTexte.Text = gKonfTexteTable.Rows(205)(gLangString).ToString
        RichTextBox_AlleTexte.Text = gKonfTexteTable.Rows(206)(gLangString).ToString

        DataGrid_Texte.Columns("TX_TextNb").HeaderText = gKonfTexteTable.Rows(21)(gLangString).ToString
        DataGrid_Texte.Columns("TX_Length").HeaderText = gKonfTexteTable.Rows(76)(gLangString).ToString

        'Anzahl Sprachen richtig setzen
        For i = 0 To mPar_ValsTable.GetCountOfRowsByParNb(55) - 1
            ' Only as many language columns as parameter 55 has values get new headers, and the
            ' rest keep their designer headers. More than six values would name a column that does
            ' not exist.
            DataGrid_Texte.Columns("TX_Text_" & (i + 1)).HeaderText = BrineTix.Functions.fGetParValText(55, i)
        Next

        'Version
        Label_Version.Text = gKonfTexteTable.Rows(26)(gLangString).ToString & ":"

        'Fertig
        Return 1

    End Function


    ''' <summary>
    ''' Any finished edit rewrites all six texts and the length of the current row, keyed by its
    ''' TextNb. An empty cell holds DBNull, whose ToString is empty, so a NULL text becomes an empty
    ''' byte array here.
    ''' </summary>
    Private Sub DataGrid_Texte_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGrid_Texte.CellEndEdit

        'Deklarationen
        Dim mText1 As Byte() = New Byte(40) {}
        ' New Byte(40) holds 41 bytes. GetBytes replaces these arrays, so the size limits nothing.
        Dim mText2 As Byte() = New Byte(40) {}
        Dim mText3 As Byte() = New Byte(40) {}
        Dim mText4 As Byte() = New Byte(40) {}
        Dim mText5 As Byte() = New Byte(40) {}
        Dim mText6 As Byte() = New Byte(40) {}
        Dim mTextNb As Integer = 0
        Dim mLen As Integer = 0

        'Inhalt des aktuellen Feldes in Tabelle mit Texten schreiben
        'TextNb auslesen
        mTextNb = DataGrid_Texte.CurrentRow.Cells("TX_TextNb").Value

        'Länge auslesen
        If Not Integer.TryParse(Convert.ToString(DataGrid_Texte.CurrentRow.Cells("TX_Length").Value), mLen) Then Exit Sub

        'konvertiere Text zu Bytestream
        mText1 = System.Text.Encoding.Default.GetBytes(DataGrid_Texte.CurrentRow.Cells("TX_Text_1").Value.ToString())
        ' Encoding.Default is the machine's ANSI code page, the same one used when loading, so
        ' texts round-trip only between machines with the same setting.
        mText2 = System.Text.Encoding.Default.GetBytes(DataGrid_Texte.CurrentRow.Cells("TX_Text_2").Value.ToString())
        mText3 = System.Text.Encoding.Default.GetBytes(DataGrid_Texte.CurrentRow.Cells("TX_Text_3").Value.ToString())
        mText4 = System.Text.Encoding.Default.GetBytes(DataGrid_Texte.CurrentRow.Cells("TX_Text_4").Value.ToString())
        mText5 = System.Text.Encoding.Default.GetBytes(DataGrid_Texte.CurrentRow.Cells("TX_Text_5").Value.ToString())
        mText6 = System.Text.Encoding.Default.GetBytes(DataGrid_Texte.CurrentRow.Cells("TX_Text_6").Value.ToString())

        'Schreibe Bytestreams in Datenbank.
        gTextAdapter.UpdateByTextNb(mLen, mText1, mText2, mText3, mText4, mText5, mText6, mTextNb)

    End Sub

    ''' <summary>
    ''' Marked mode copies one archive row over the live row with the same TextNb and changes
    ''' nothing if the archive lacks that number. All mode first clears the pools so no pooled
    ''' connection holds TextG3.db open. It then deletes the old backup, because File.Move fails
    ''' when the target exists, moves the live file aside and copies the archive in. If that copy
    ''' fails, the moved file is put back.
    ''' </summary>
    Private Sub Button_Update_Click(sender As System.Object, e As System.EventArgs) Handles Button_Update.Click


        'Deklaration der lokalen Variablen
        Dim mText1 As Byte() = New Byte(40) {}
        Dim mText2 As Byte() = New Byte(40) {}
        Dim mText3 As Byte() = New Byte(40) {}
        Dim mText4 As Byte() = New Byte(40) {}
        Dim mText5 As Byte() = New Byte(40) {}
        Dim mText6 As Byte() = New Byte(40) {}
        Dim mTextNb As Integer = 0
        Dim mLen As Integer = 0

        'Einzuladende Texte ermitteln.
        If RadioButton_MarkierteTexte.Checked = True Then

            'Parameter Nummer des eingestellten Feldes merken
            mTextNb = DataGrid_Texte.CurrentRow.Cells("TX_TextNb").Value

            'Texte aus der Archiv Kopie auslesen, falls der Text dort vorhanden ist.
            If gArchivAdapter.GetRowByTextNb(mTextNb).Rows.Count > 0 Then

                'Daten aus dem Archiv auslesen
                mText1 = TryCast(gArchivAdapter.GetRowByTextNb(mTextNb).Rows(0)("Text_1"), Byte())
                ' Each of these lines queries the archive again, and a NULL text in the archive
                ' row gives Nothing, which the update writes as NULL.
                mText2 = TryCast(gArchivAdapter.GetRowByTextNb(mTextNb).Rows(0)("Text_2"), Byte())
                mText3 = TryCast(gArchivAdapter.GetRowByTextNb(mTextNb).Rows(0)("Text_3"), Byte())
                mText4 = TryCast(gArchivAdapter.GetRowByTextNb(mTextNb).Rows(0)("Text_4"), Byte())
                mText5 = TryCast(gArchivAdapter.GetRowByTextNb(mTextNb).Rows(0)("Text_5"), Byte())
                mText6 = TryCast(gArchivAdapter.GetRowByTextNb(mTextNb).Rows(0)("Text_6"), Byte())
                mLen = gArchivAdapter.GetRowByTextNb(mTextNb).Rows(0)("Length")

                'Daten in Textedtabelle schreiben
                gTextAdapter.UpdateByTextNb(mLen, mText1, mText2, mText3, mText4, mText5, mText6, mTextNb)

            End If

        Else

            'Connektion des Adapters unterbrechen und Pool löschen.
            Devart.Data.SQLite.SQLiteConnection.ClearAllPools(True)

            'Backup alte Datenbank mit vorhandenem Namen überschreiben.
            System.IO.File.Delete(gDataPath & "FTP\Konf_Backup\TextG3_Backup.db")

            'Zur Sicherheit die vorhandene Datenbank als Backup kopieren.
            System.IO.File.Move(gDataPath & "Datenbanken\TextG3.db", gDataPath & "FTP\Konf_Backup\TextG3_Backup.db")

            'Archivdatenbank kopieren
            Try
                System.IO.File.Copy(gDataPath & "Archive\Texte\Texte_Archiv.db", gDataPath & "Datenbanken\TextG3.db")
            Catch ex As Exception
                If System.IO.File.Exists(gDataPath & "Datenbanken\TextG3.db") Then System.IO.File.Delete(gDataPath & "Datenbanken\TextG3.db")
                System.IO.File.Move(gDataPath & "FTP\Konf_Backup\TextG3_Backup.db", gDataPath & "Datenbanken\TextG3.db")
                MsgBox(ex.Message, MsgBoxStyle.Critical)
                Exit Sub
            End Try

        End If


        'Tabelle neu laden um Update anzuzeigen
        'Aktuell eingestellte Zeile merken und Tabelle neu laden
        Dim cCurrentRow As Integer = DataGrid_Texte.CurrentRow.Index
        ' The saved index is reused after reloading only if the reloaded table still has that row.
        DataGrid_Texte.DataSource = fLoadTextTabelle()

        'zu vor eingestellte Zeile wieder einstellen
        If cCurrentRow < DataGrid_Texte.Rows.Count Then DataGrid_Texte.CurrentCell = DataGrid_Texte.Rows(cCurrentRow).Cells("TX_TextNb")

        'Meldung
        MsgBox(gKonfTexteTable.Rows(30)(gLangString).ToString, MsgBoxStyle.Information, gKonfTexteTable.Rows(152)(gLangString).ToString)

    End Sub
End Class
