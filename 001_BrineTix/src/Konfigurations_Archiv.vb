' Manages an archive of configurations: a grid of archived entries, each stored as three SQLite
' files (BrauG3, ProdG3, TextG3) under Archive\Konfiguration and described by one row in the
' archive table. fLoadKonfArchivDataGrid rebuilds the grid from that table after every change,
' while the handlers save the live databases into the archive, load an archived set back into
' Datenbanken, rename, lock, delete, bulk-update or preview entries. Name and Standort together
' identify an entry, both in the table and in the archive file names. Archive keys are kept
' contiguous from 1, and several handlers use Key - 1 as the grid row index, so each delete
' renumbers the later keys. SQLite connection pools are cleared before files are moved or deleted,
' so no pooled handle keeps them open.
Imports Devart.Data.SQLite

Public Class Konfigurations_Archiv

    ''' <summary>
    ''' Name and Standort of the row as they were when a cell edit began; CellEndEdit uses them to
    ''' restore rejected input and to find the archive row and files to rename, and updates them to
    ''' the new values after a rename.
    ''' </summary>
    Dim gsOldName As String
    Dim gsOldStandort As String

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        Dim columnType As New DataGridViewComboBoxColumn
        Dim viAuswahlCount As Integer
        Dim viAuswahlNb As Integer
        Dim vsOldName As String
        Dim vsStandort As String

        ' The grid's type column gets the same list as ComboBox_Typ, in number order, so a type's
        ' position in either list equals its selection number; Button_Update relies on this when
        ' it compares Typ with SelectedIndex.
        columnType = DataGrid_Archiv.Columns("AL_Typ")

        ' Count minus one is the last valid selection number, so the loop covers 0 to count-1;
        ' with four types it adds the texts for 0, 1, 2 and 3.
        viAuswahlCount = fGetAuswahlCount(eAuswahl.KonfTyp) - 1

        For viAuswahlNb = 0 To viAuswahlCount
            columnType.Items.Add(fGetAuswahlText(eAuswahl.KonfTyp, viAuswahlNb))
            ComboBox_Typ.Items.Add(fGetAuswahlText(eAuswahl.KonfTyp, viAuswahlNb))
        Next
        ' Selecting index 0 needs at least one type in the list; an empty list would make this
        ' assignment throw.
        ComboBox_Typ.SelectedIndex = 0

        fLoadKonfArchivDataGrid()

        'Database umbenannt wieder selektieren
        vsOldName = T_DatabaseTableAdapter.GetData.Rows(0)("Name").ToString
        ' Row 0 of the live T_Database names the loaded configuration. Its Standort is stored as a
        ' byte array and decoded with the system default code page, the same encoding used by the
        ' GetBytes calls that write it in this form. A null Standort becomes an empty string so
        ' the lookup below still runs.
        If IsDBNull(T_DatabaseTableAdapter.GetData.Rows(0)("Standort")) = False Then
            'geht, da Objekt kein utf-8 ist
            vsStandort = System.Text.Encoding.Default.GetString(T_DatabaseTableAdapter.GetData.Rows(0)("Standort"))
        Else
            vsStandort = ""
        End If

        ' The live configuration's row is selected only if the archive holds the same
        ' Name/Standort pair. Key - 1 serves as the grid row index, which holds while keys run
        ' 1..N in grid order; key 3, for example, selects index 2.
        If (T_Archiv_KonfigurationTableAdapter.GetCountByNameAndStandort(vsOldName, vsStandort) > 0) Then
            viAuswahlNb = T_Archiv_KonfigurationTableAdapter.GetRowByNameAndStandort(vsOldName, vsStandort).Rows(0)("Key") - 1
            DataGrid_Archiv.CurrentCell = DataGrid_Archiv.Rows(viAuswahlNb).Cells("AL_Name")
        End If

        fLoadText_KonfigurationsArchiv()

        ' An empty archive has no current row, so loading and deleting stay disabled until
        ' Button_Speichern adds an entry.
        If (T_Archiv_KonfigurationTableAdapter.GetCountOfRows() = 0) Then
            Button_Laden.Enabled = False
            Button_Loeschen.Enabled = False
        End If

        ' Non-administrators cannot change an entry's type or name in the grid and cannot run the
        ' bulk update. The edit group box is resized to the tab height minus the save box height
        ' minus a 20-pixel margin.
        If (gLogin <> eLogin.Administrator) Then
            DataGrid_Archiv.Columns("AL_Typ").ReadOnly = True
            CType(DataGrid_Archiv.Columns("AL_Typ"), DataGridViewComboBoxColumn).DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing
            DataGrid_Archiv.Columns("AL_Name").ReadOnly = True
            GroupBox_KonfigUpdate.Visible = False
            GroupBox_ArchivBearbeiten.Size = New Size(GroupBox_ArchivBearbeiten.Size.Width, Tab_KonfigurationsArchiv.Size.Height - GroupBox_KonfigurationSpeichern.Size.Height - 20)
        End If

    End Sub

    ''' <summary>
    ''' Replaces the live databases with the selected archived set. The current live files become
    ''' the single backup set in Archive\Backups, replacing the previous backup.
    ''' </summary>
    Private Sub Button_Laden_Click(sender As Object, e As EventArgs) Handles Button_Laden.Click

        Dim vsName As String
        Dim vsStandort As String
        Dim viKonfigVersion As Integer
        Dim viArchivKonfigVersion As Integer
        Dim vsArchivKonfigVersion As String


        vsName = DataGrid_Archiv.CurrentRow.Cells("AL_Name").Value.ToString
        vsStandort = DataGrid_Archiv.CurrentRow.Cells("AL_Standort").Value.ToString

        ' The live and the archived version strings go through the same ReplaceEx call and are
        ' converted to Integer, so they can be compared as numbers; the archived one is first cut
        ' to its first five characters. A set saved by a newer version than the running one is
        ' refused.
        viKonfigVersion = ReplaceEx(fGetKonfVersion(), "C", ".", ",", "")
        vsArchivKonfigVersion = Mid(DataGrid_Archiv.CurrentRow.Cells("AL_Version").Value.ToString(), 1, 5)
        viArchivKonfigVersion = ReplaceEx(vsArchivKonfigVersion, "C", ".", ",", "")

        If (viArchivKonfigVersion > viKonfigVersion) Then
            MsgBox(gKonfTexteTable.Rows(265).Item(gLangString).ToString() + vbCrLf + _
                   String.Format(gKonfTexteTable.Rows(266).Item(gLangString).ToString(), vsArchivKonfigVersion), _
                   MsgBoxStyle.Critical, _
                   gKonfTexteTable.Rows(158).Item(gLangString).ToString())
            Exit Sub
        End If

        If MsgBox(gKonfTexteTable.Rows(218).Item(gLangString).ToString, MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, gKonfTexteTable.Rows(153).Item(gLangString).ToString) = MsgBoxResult.Ok Then
            ' Pooled connections are released first, otherwise the open live files could not be
            ' moved.
            SQLiteConnection.ClearAllPools(True)
            ' File.Delete does nothing when a file is absent, so this also works when no backup
            ' exists yet. The old backups must go because File.Move fails on an existing
            ' destination. The File.Copy calls below then find free destinations because the live
            ' files have just been moved away.
            IO.File.Delete(gDataPath & "Archive\Backups\BrauG3_Backup.db")
            IO.File.Delete(gDataPath & "Archive\Backups\ProdG3_Backup.db")
            IO.File.Delete(gDataPath & "Archive\Backups\TextG3_Backup.db")

            'vorhandene Konfiguration nach backup verschieben
            IO.File.Move(gDataPath & "Datenbanken\BrauG3.db", gDataPath & "Archive\Backups\BrauG3_Backup.db")
            IO.File.Move(gDataPath & "Datenbanken\ProdG3.db", gDataPath & "Archive\Backups\ProdG3_Backup.db")
            IO.File.Move(gDataPath & "Datenbanken\TextG3.db", gDataPath & "Archive\Backups\TextG3_Backup.db")

            'selektierte Konfiguration kopieren
            IO.File.Copy(gDataPath & "Archive\Konfiguration\" & fGenKonfFileName(vsName, vsStandort, "BrauG3.db"), gDataPath & "Datenbanken\BrauG3.db")
            IO.File.Copy(gDataPath & "Archive\Konfiguration\" & fGenKonfFileName(vsName, vsStandort, "ProdG3.db"), gDataPath & "Datenbanken\ProdG3.db")
            IO.File.Copy(gDataPath & "Archive\Konfiguration\" & fGenKonfFileName(vsName, vsStandort, "TextG3.db"), gDataPath & "Datenbanken\TextG3.db")

            ' The infoboard is reloaded from the new live data and marked while the confirmation
            ' box is open, then unmarked.
            fLoadInfoboard()
            fMarkInfoboard(True)

            MsgBox(gKonfTexteTable.Rows(136).Item(gLangString).ToString(), MsgBoxStyle.Information, gKonfTexteTable.Rows(152).Item(gLangString).ToString())

            fMarkInfoboard(False)

            gProdDef_MarkedRow = 0

        End If

    End Sub


    ''' <summary>
    ''' Runs before a grid cell enters edit mode. The row's Name and Standort are stored in the form
    ''' fields even if the edit is then cancelled. Whether the entry is locked is read from the
    ''' archive table, not from the grid.
    ''' </summary>
    Private Sub DataGrid_Archiv_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles DataGrid_Archiv.CellBeginEdit

        gsOldName = DataGrid_Archiv.CurrentRow.Cells("AL_Name").Value.ToString
        gsOldStandort = DataGrid_Archiv.CurrentRow.Cells("AL_Standort").Value.ToString
        'Editieren nur zulassen, wenn Konfiguration nicht locked ist
        If (T_Archiv_KonfigurationTableAdapter.GetRowByNameAndStandort(gsOldName, gsOldStandort).Rows(0)("Locked") = True) Then
            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' Checks and applies an edited cell. Edits to Name and Standort are checked for forbidden
    ''' characters, an empty name and collisions. Any error restores the old values and skips the
    ''' write-back. Without an error the change is written to the archived BrauG3, to the archive
    ''' table and, for Name or Standort, to the file names.
    ''' </summary>
    Private Sub DataGrid_Archiv_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGrid_Archiv.CellEndEdit

        Dim vsName As String
        Dim vsBeschreibung As String
        Dim vsStandort As String
        Dim vsTyp As String
        Dim viTypNb As Integer
        Dim TEMConf As New DataSet_BrauG3TableAdapters.T_DatabaseTableAdapter
        Dim SQLiteConn As New SQLiteConnection
        Dim viKey_Aux As Integer
        Dim vbError As Boolean = False
        Dim vbAux(40) As Byte
        '1) Name muss eindeutig als Key definier sein
        '   bei einem Update muss die NAme getestet werden, ob er nicht zu kurz ist (mindestens 3 Zeichen in BrauG)
        '   oder euch das Sonderzeichen - sein darf
        vsName = DataGrid_Archiv.CurrentRow.Cells("AL_Name").Value.ToString
        vsBeschreibung = DataGrid_Archiv.CurrentRow.Cells("AL_Beschreibung").Value.ToString
        vsStandort = DataGrid_Archiv.CurrentRow.Cells("AL_Standort").Value.ToString
        vsTyp = DataGrid_Archiv.CurrentRow.Cells("AL_Typ").Value.ToString
        viTypNb = fGetAuswahlNbByText(eAuswahl.KonfTyp, vsTyp)
        ' Only Name and Standort edits are checked; description and type edits go straight to the
        ' write-back below.
        If (e.ColumnIndex = DataGrid_Archiv.Columns("AL_Name").Index) Or (e.ColumnIndex = DataGrid_Archiv.Columns("AL_Standort").Index) Then
            ' Rejects any of \ / : ? * ^ " < > | in either value. Button_Speichern uses the same
            ' class without ^.
            If (System.Text.RegularExpressions.Regex.IsMatch(vsName, "[\\/:?*^""<>|]") = True) Or (System.Text.RegularExpressions.Regex.IsMatch(vsStandort, "[\\/:?*^""<>|]") = True) Then
                MsgBox(gKonfTexteTable.Rows(120).Item(gLangString).ToString, MsgBoxStyle.Critical, gKonfTexteTable.Rows(158).Item(gLangString).ToString())
                DataGrid_Archiv.CurrentRow.Cells("AL_Name").Value = gsOldName
                DataGrid_Archiv.CurrentRow.Cells("AL_Standort").Value = gsOldStandort
                vbError = True
            Else
                ' A rename is detected when the name differs from a stored, non-empty old name, or
                ' when the Standort differs. If neither changed, no further checks run and control
                ' falls through to the write-back.
                If ((gsOldName <> vsName) And (gsOldName <> Nothing)) Or (gsOldStandort <> vsStandort) Then
                    'neuer Name
                    If vsName.Length = 0 Then
                        ' An empty name is refused; only the name cell is reset in this case.
                        MsgBox(gKonfTexteTable.Rows(159).Item(gLangString).ToString, MsgBoxStyle.Critical, gKonfTexteTable.Rows(158).Item(gLangString).ToString())
                        DataGrid_Archiv.CurrentRow.Cells("AL_Name").Value = gsOldName
                        vbError = True
                    ElseIf T_Archiv_KonfigurationTableAdapter.GetCountByNameAndStandort(vsName, vsStandort) > 0 Then
                        If MsgBox(vsName + ": " + gKonfTexteTable.Rows(154).Item(gLangString).ToString, MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, gKonfTexteTable.Rows(153).Item(gLangString).ToString) = MsgBoxResult.Ok Then
                            'dataset Konfiguration überschreiben und neuen Name updaten
                            'dataset und Konfigurationen löschen
                            If T_Archiv_KonfigurationTableAdapter.GetRowByNameAndStandort(vsName, vsStandort).Rows(0)("Locked") = True Then
                                MsgBox(gKonfTexteTable.Rows(173).Item(gLangString).ToString, MsgBoxStyle.Critical, gKonfTexteTable.Rows(158).Item(gLangString).ToString())
                                DataGrid_Archiv.CurrentRow.Cells("AL_Name").Value = gsOldName
                                DataGrid_Archiv.CurrentRow.Cells("AL_Standort").Value = gsOldStandort
                                vbError = True
                            Else
                                ' Overwriting removes the target entry entirely: first its three
                                ' archived files, then its table row.
                                SQLiteConnection.ClearAllPools(True)
                                IO.File.Delete(gDataPath & "Archive\Konfiguration\" & fGenKonfFileName(vsName, vsStandort, "BrauG3.db"))
                                IO.File.Delete(gDataPath & "Archive\Konfiguration\" & fGenKonfFileName(vsName, vsStandort, "ProdG3.db"))
                                IO.File.Delete(gDataPath & "Archive\Konfiguration\" & fGenKonfFileName(vsName, vsStandort, "TextG3.db"))

                                ' The key is read before the delete so that the later keys can be
                                ' shifted down.
                                viKey_Aux = T_Archiv_KonfigurationTableAdapter.GetRowByNameAndStandort(vsName, vsStandort).Rows(0)("Key")
                                T_Archiv_KonfigurationTableAdapter.DeleteByNameAndStandort(vsName, vsStandort)

                                ' Moves every later key down by one to keep keys contiguous.
                                ' Example: with five rows, deleting key 3 leaves a count of 4, so
                                ' the loop runs from 4 to 5 and changes key 4 to 3 and key 5 to 4.
                                For viKey_Aux2 = (viKey_Aux + 1) To (T_Archiv_KonfigurationTableAdapter.GetCountOfRows() + 1)
                                    T_Archiv_KonfigurationTableAdapter.UpdateKeyByKey((viKey_Aux2 - 1), viKey_Aux2)
                                Next
                                ' The grid still holds the deleted row and the old keys; it is
                                ' rebuilt once this edit has finished.
                                Me.BeginInvoke(New MethodInvoker(Sub() fLoadKonfArchivDataGrid()))

                            End If
                        Else
                            ' Declining the overwrite restores both old values.
                            DataGrid_Archiv.CurrentRow.Cells("AL_Name").Value = gsOldName
                            DataGrid_Archiv.CurrentRow.Cells("AL_Standort").Value = gsOldStandort
                            vbError = True
                        End If
                    End If

                End If

            End If
        End If

        ' On success the change is written to three places in this order. First, T_Database row 1
        ' inside the archived BrauG3, which is found by the old pair because the file has not been
        ' renamed yet. Second, the archive row, matched by the old pair. Third, for Name or
        ' Standort only, the three archived file names.
        If (vbError = False) Then
            '2) -> vorhandene Dataset umbenennen	
            SQLiteConn.ConnectionString = "DataSource=" + gDataPath + "Archive\Konfiguration\" + fGenKonfFileName(gsOldName, gsOldStandort, "BrauG3.db")
            TEMConf.Connection = SQLiteConn

            ' Standort is stored as bytes in the default code page, which the constructor decodes
            ' the same way; GetBytes returns a new array sized to the text.
            vbAux = System.Text.Encoding.Default.GetBytes(vsStandort)
            Call TEMConf.UpdateNameBeschStandortTypByKey(vsBeschreibung, vsName, vbAux, viTypNb, 1) 'in Dat_Anlage wird ein key geführt!

            TEMConf.Dispose()

            ' -> Dataset namen in Datenbanken ändern, Logindaten...
            Call T_Archiv_KonfigurationTableAdapter.UpdateNameBeschrStandortTypByNameANDStandort(vsName, vsStandort, vsBeschreibung, viTypNb, gsOldName, gsOldStandort)

            '-> Konfigurationen datenbanken ebenfalls umbenennen
            If (e.ColumnIndex = DataGrid_Archiv.Columns("AL_Name").Index) Or (e.ColumnIndex = DataGrid_Archiv.Columns("AL_Standort").Index) Then
                ' Pools are cleared because TEMConf has just used a connection to the BrauG3 file
                ' that is about to be moved.
                SQLiteConnection.ClearAllPools(True)
                IO.File.Move(gDataPath & "Archive\Konfiguration\" & fGenKonfFileName(gsOldName, gsOldStandort, "BrauG3.db"), gDataPath & "Archive\Konfiguration\" & fGenKonfFileName(vsName, vsStandort, "BrauG3.db"))
                IO.File.Move(gDataPath & "Archive\Konfiguration\" & fGenKonfFileName(gsOldName, gsOldStandort, "ProdG3.db"), gDataPath & "Archive\Konfiguration\" & fGenKonfFileName(vsName, vsStandort, "ProdG3.db"))
                IO.File.Move(gDataPath & "Archive\Konfiguration\" & fGenKonfFileName(gsOldName, gsOldStandort, "TextG3.db"), gDataPath & "Archive\Konfiguration\" & fGenKonfFileName(vsName, vsStandort, "TextG3.db"))
                ' The stored old values follow the rename, so a further edit of the same row
                ' starts from the new names and files.
                gsOldName = vsName
                gsOldStandort = vsStandort
            End If
        End If

    End Sub

    ''' <summary>
    ''' Deletes the selected entry unless it is locked; for a locked entry only a message is shown.
    ''' </summary>
    Private Sub Button_Loeschen_Click(sender As Object, e As EventArgs) Handles Button_Loeschen.Click

        Dim viKey As Integer
        Dim viAuswahlNb As Integer
        Dim vsName As String
        Dim vsStandort As String

        ' CStr turns the Boolean cell into text, which Visual Basic then compares with True, so
        ' the delete runs only when the cell does not read as True.
        If CStr(DataGrid_Archiv.CurrentRow.Cells("AL_Locked").Value) <> True Then

            vsName = DataGrid_Archiv.CurrentRow.Cells("AL_Name").Value.ToString
            vsStandort = DataGrid_Archiv.CurrentRow.Cells("AL_Standort").Value.ToString
            ' The key, not the grid index, drives both the renumbering and the reselection below.
            viKey = DataGrid_Archiv.CurrentRow.Cells("AL_Key").Value

            ' The row is deleted and later keys are shifted down as in CellEndEdit: deleting key 2
            ' of 4 leaves a count of 3, so keys 3 and 4 become 2 and 3.
            T_Archiv_KonfigurationTableAdapter.DeleteByNameAndStandort(vsName, vsStandort)
            For viAuswahlNb = viKey + 1 To (T_Archiv_KonfigurationTableAdapter.GetCountOfRows() + 1)
                T_Archiv_KonfigurationTableAdapter.UpdateKeyByKey((viAuswahlNb - 1), viAuswahlNb)
            Next
            'Daten in die Backupverzeichnis verschieben und Loeschen
            SQLiteConnection.ClearAllPools(True)
            ' The deleted entry's files replace the single backup set, so the most recently
            ' deleted entry stays in Archive\Backups until the next backup. The older backup files
            ' are deleted first because File.Move does not overwrite.
            IO.File.Delete(gDataPath & "Archive\Backups\BrauG3_Backup.db")
            IO.File.Delete(gDataPath & "Archive\Backups\ProdG3_Backup.db")
            IO.File.Delete(gDataPath & "Archive\Backups\TextG3_Backup.db")
            IO.File.Move(gDataPath & "Archive\Konfiguration\" & fGenKonfFileName(vsName, vsStandort, "BrauG3.db"), gDataPath & "Archive\Backups\BrauG3_Backup.db")
            IO.File.Move(gDataPath & "Archive\Konfiguration\" & fGenKonfFileName(vsName, vsStandort, "ProdG3.db"), gDataPath & "Archive\Backups\ProdG3_Backup.db")
            IO.File.Move(gDataPath & "Archive\Konfiguration\" & fGenKonfFileName(vsName, vsStandort, "TextG3.db"), gDataPath & "Archive\Backups\TextG3_Backup.db")
            IO.File.Delete(gDataPath & "Archive\Konfiguration\" & fGenKonfFileName(vsName, vsStandort, "BrauG3.db"))
            IO.File.Delete(gDataPath & "Archive\Konfiguration\" & fGenKonfFileName(vsName, vsStandort, "ProdG3.db"))
            IO.File.Delete(gDataPath & "Archive\Konfiguration\" & fGenKonfFileName(vsName, vsStandort, "TextG3.db"))

            'Update aktuellen listing, print new Selection
            fLoadKonfArchivDataGrid()
            ' With no rows left, loading and deleting are disabled.
            If (T_Archiv_KonfigurationTableAdapter.GetCountOfRows() = 0) Then
                Button_Laden.Enabled = False
                Button_Loeschen.Enabled = False
            Else
                ' After renumbering, grid index viKey - 1 holds the entry that followed the
                ' deleted one. If the deleted entry was the last, that index no longer exists and
                ' the new last row is chosen instead: deleting key 5 of 5 leaves 4 rows and
                ' selects index 3.
                If (viKey > T_Archiv_KonfigurationTableAdapter.GetCountOfRows()) Then
                    DataGrid_Archiv.CurrentCell = DataGrid_Archiv.Rows(viKey - 2).Cells("AL_Key")
                Else
                    DataGrid_Archiv.CurrentCell = DataGrid_Archiv.Rows(viKey - 1).Cells("AL_Key")
                End If
                TextBox_Name.Text = DataGrid_Archiv.CurrentRow.Cells("AL_Name").Value.ToString
                TextBox_Standort.Text = DataGrid_Archiv.CurrentRow.Cells("AL_Standort").Value.ToString
                TextBox_Beschreibung.Text = DataGrid_Archiv.CurrentRow.Cells("AL_Beschreibung").Value.ToString
            End If

        Else
            MsgBox(gKonfTexteTable.Rows(173).Item(gLangString).ToString, MsgBoxStyle.Critical, gKonfTexteTable.Rows(158).Item(gLangString).ToString())

        End If

    End Sub


    ''' <summary>
    ''' Sets the tab's captions, column headers, buttons and labels from gKonfTexteTable, using
    ''' fixed row positions and the column named by gLangString. Always returns 1.
    ''' </summary>
    Function fLoadText_KonfigurationsArchiv() As Integer

        'TabPage Konfigurationsarchiv
        Tab_KonfigurationsArchiv.Text = gKonfTexteTable.Rows(12).Item(gLangString).ToString
        GroupBox_ArchivBearbeiten.Text = gKonfTexteTable.Rows(160).Item(gLangString).ToString
        GroupBox_KonfigurationSpeichern.Text = gKonfTexteTable.Rows(18).Item(gLangString).ToString
        GroupBox_KonfigUpdate.Text = gKonfTexteTable.Rows(38).Item(gLangString).ToString
        'DataGrite
        DataGrid_Archiv.Columns("AL_Key").HeaderText = gKonfTexteTable.Rows(21).Item(gLangString).ToString
        DataGrid_Archiv.Columns("AL_Name").HeaderText = gKonfTexteTable.Rows(22).Item(gLangString).ToString
        DataGrid_Archiv.Columns("AL_Standort").HeaderText = gKonfTexteTable.Rows(27).Item(gLangString).ToString
        DataGrid_Archiv.Columns("AL_Beschreibung").HeaderText = gKonfTexteTable.Rows(23).Item(gLangString).ToString
        DataGrid_Archiv.Columns("AL_Datum").HeaderText = gKonfTexteTable.Rows(24).Item(gLangString).ToString
        DataGrid_Archiv.Columns("AL_Zeit").HeaderText = gKonfTexteTable.Rows(25).Item(gLangString).ToString
        DataGrid_Archiv.Columns("AL_Version").HeaderText = gKonfTexteTable.Rows(26).Item(gLangString).ToString
        ' The lock picture column has no header text.
        DataGrid_Archiv.Columns("AL_LockPic").HeaderText = ""
        DataGrid_Archiv.Columns("AL_Typ").HeaderText = gKonfTexteTable.Rows(39).Item(gLangString).ToString
        'Panel1_Button

        Button_Laden.Text = gKonfTexteTable.Rows(28).Item(gLangString).ToString
        Button_Loeschen.Text = gKonfTexteTable.Rows(137).Item(gLangString).ToString
        Button_Speichern.Text = gKonfTexteTable.Rows(32).Item(gLangString).ToString
        Button_Update.Text = gKonfTexteTable.Rows(125).Item(gLangString).ToString
        Button_Vorschau.Text = gKonfTexteTable.Rows(225).Item(gLangString).ToString
        'Panel1_Label
        Label_Name.Text = gKonfTexteTable.Rows(22).Item(gLangString).ToString + ":"
        ' The Name, Beschreibung and Standort labels reuse the texts of the matching grid headers,
        ' with a colon appended.
        Label_Beschreibung.Text = gKonfTexteTable.Rows(23).Item(gLangString).ToString + ":"
        Label_Konfigurationen.Text = gKonfTexteTable.Rows(178).Item(gLangString).ToString + ":"
        Label_Standort.Text = gKonfTexteTable.Rows(27).Item(gLangString).ToString + ":"
        CheckBox_Rezepturen.Text = gKonfTexteTable.Rows(66).Item(gLangString).ToString + ":"
        CheckBox_Texte.Text = gKonfTexteTable.Rows(68).Item(gLangString).ToString + ":"

        Return (1)

    End Function

    ''' <summary>
    ''' Rebuilds the grid from the archive table. A new DataTable with columns named like the grid
    ''' columns is filled and bound through a DataView, so each call replaces the grid's data
    ''' source. Row order follows GetData, which the Key - 1 row lookups elsewhere rely on. Always
    ''' returns 1.
    ''' </summary>
    Function fLoadKonfArchivDataGrid() As Integer

        Dim vKonfig_Archiv_DataTable As New DataTable
        Dim vKonfig_Archiv_Daten As New DataSet_Konfigurator.T_Archiv_KonfigurationDataTable
        Dim vkonfig_Archiv_View As New DataView
        Dim rowIndex As Integer

        'Create DataTable KonfArchivDataTable
        vKonfig_Archiv_DataTable.Columns.Add("AL_Key", GetType(Integer))
        vKonfig_Archiv_DataTable.Columns.Add("AL_Name", System.Type.GetType("System.String"))
        vKonfig_Archiv_DataTable.Columns.Add("AL_Standort", System.Type.GetType("System.String"))
        vKonfig_Archiv_DataTable.Columns.Add("AL_Beschreibung", System.Type.GetType("System.String"))
        vKonfig_Archiv_DataTable.Columns.Add("AL_Typ", System.Type.GetType("System.String"))
        vKonfig_Archiv_DataTable.Columns.Add("AL_Datum", System.Type.GetType("System.String"))
        vKonfig_Archiv_DataTable.Columns.Add("AL_Zeit", System.Type.GetType("System.String"))
        vKonfig_Archiv_DataTable.Columns.Add("AL_Version", System.Type.GetType("System.String"))
        ' AL_Locked holds the Boolean that the click, edit and delete handlers test; AL_LockPic
        ' holds the matching image.
        vKonfig_Archiv_DataTable.Columns.Add("AL_Locked", GetType(Boolean))
        vKonfig_Archiv_DataTable.Columns.Add("AL_LockPic", GetType(System.Drawing.Bitmap))


        vKonfig_Archiv_Daten = T_Archiv_KonfigurationTableAdapter.GetData

        ' Each target row is added at the same index as its source row, so rowIndex addresses both
        ' tables.
        For rowIndex = 0 To (vKonfig_Archiv_Daten.Rows.Count - 1)
            vKonfig_Archiv_DataTable.Rows.Add()
            vKonfig_Archiv_DataTable.Rows(rowIndex).BeginEdit()

            vKonfig_Archiv_DataTable.Rows(rowIndex)("AL_Key") = vKonfig_Archiv_Daten.Rows(rowIndex)("Key")
            vKonfig_Archiv_DataTable.Rows(rowIndex)("AL_Name") = vKonfig_Archiv_Daten.Rows(rowIndex)("Name")
            vKonfig_Archiv_DataTable.Rows(rowIndex)("AL_Standort") = vKonfig_Archiv_Daten.Rows(rowIndex)("Standort")
            vKonfig_Archiv_DataTable.Rows(rowIndex)("AL_Beschreibung") = vKonfig_Archiv_Daten.Rows(rowIndex)("Beschreibung").ToString
            ' The stored type number is shown as its selection text; CellEndEdit maps it back with
            ' fGetAuswahlNbByText.
            vKonfig_Archiv_DataTable.Rows(rowIndex)("AL_Typ") = fGetAuswahlText(eAuswahl.KonfTyp, vKonfig_Archiv_Daten.Rows(rowIndex)("Typ"))
            vKonfig_Archiv_DataTable.Rows(rowIndex)("AL_Datum") = vKonfig_Archiv_Daten.Rows(rowIndex)("Datum")
            vKonfig_Archiv_DataTable.Rows(rowIndex)("AL_Zeit") = vKonfig_Archiv_Daten.Rows(rowIndex)("Zeit")
            vKonfig_Archiv_DataTable.Rows(rowIndex)("AL_Version") = vKonfig_Archiv_Daten.Rows(rowIndex)("Version")
            vKonfig_Archiv_DataTable.Rows(rowIndex)("AL_Locked") = vKonfig_Archiv_Daten.Rows(rowIndex)("Locked")
            If vKonfig_Archiv_Daten.Rows(rowIndex)("Locked") = True Then
                vKonfig_Archiv_DataTable.Rows(rowIndex)("AL_LockPic") = My.Resources.Locked
            Else
                vKonfig_Archiv_DataTable.Rows(rowIndex)("AL_LockPic") = My.Resources.Unlocked
            End If

            vKonfig_Archiv_DataTable.Rows(rowIndex).EndEdit()
        Next

        vKonfig_Archiv_DataTable.TableName = "KonfArchiv"
        vkonfig_Archiv_View.Table = vKonfig_Archiv_DataTable
        DataGrid_Archiv.DataSource = vkonfig_Archiv_View

        Return 1

    End Function

    ''' <summary>
    ''' Saves the live databases as an archive entry under the name and Standort from the text
    ''' boxes. It either creates a new entry or, after confirmation, overwrites an unlocked entry
    ''' with the same pair.
    ''' </summary>
    Private Sub Button_Speichern_Click(sender As Object, e As EventArgs) Handles Button_Speichern.Click

        Dim vsName As String
        Dim vsBeschreibung As String
        Dim viKey As Integer
        Dim vsVersion As String
        Dim vsTime As String
        Dim vsDatum As String
        Dim viNbRows As Integer
        Dim vsInfoFile As String
        Dim vsStandort As String
        Dim Action As MsgBoxResult
        Dim viAuswahlNb As Integer
        Dim vbUpdate = False
        Dim vbAux(40) As Byte
        Dim TBrauG As New SQLiteConnection
        Dim TProdG3 As New SQLiteConnection
        Dim TTextG3 As New SQLiteConnection
        Dim vdActDate As DateTime = DateTime.Now()


        vsName = TextBox_Name.Text
        ' Operateur logins are not allowed to save.
        If gLogin = eLogin.Operateur Then
            MsgBox(gKonfTexteTable.Rows(226).Item(gLangString).ToString, MsgBoxStyle.Critical, gKonfTexteTable.Rows(158).Item(gLangString).ToString())
            Exit Sub
        End If

        ' Same forbidden-character check as in CellEndEdit, except that ^ is allowed here.
        If (System.Text.RegularExpressions.Regex.IsMatch(vsName, "[\\/:?*""<>|]") = True) Or (System.Text.RegularExpressions.Regex.IsMatch(TextBox_Standort.Text, "[\\/:?*""<>|]") = True) Then
            MsgBox(gKonfTexteTable.Rows(120).Item(gLangString).ToString, MsgBoxStyle.Critical, gKonfTexteTable.Rows(158).Item(gLangString).ToString())
            Exit Sub
        End If

        ' Names must have 1 to 8 characters; any other length shows the message at the end.
        If (vsName.Length <= 8 And vsName.Length > 0) Then
            vsBeschreibung = TextBox_Beschreibung.Text
            vsStandort = TextBox_Standort.Text
            vsDatum = vdActDate.ToString("dd.MM.yy")
            vsTime = vdActDate.ToString("HH:mm:ss")
            ' InfoFile is read from the live T_Database so it can be written back unchanged below.
            vsInfoFile = T_DatabaseTableAdapter.GetData.Rows(0)("InfoFile").ToString

            'Test bei jeden Save call , ob es ein Update ist
            If (T_Archiv_KonfigurationTableAdapter.GetCountByNameAndStandort(vsName, vsStandort) > 0) Then
                ' An existing pair needs confirmation. If the user declines, Action stays Cancel
                ' and nothing is saved; a locked target forces Cancel as well.
                Action = MsgBox(gKonfTexteTable.Rows(154).Item(gLangString).ToString, MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, gKonfTexteTable.Rows(153).Item(gLangString).ToString)
                If (Action = MsgBoxResult.Ok) Then
                    'dataset überschreiben
                    'Check if Konfig locked is, if yes -> Updateabbruch

                    If T_Archiv_KonfigurationTableAdapter.GetRowByNameAndStandort(vsName, vsStandort).Rows(0)("Locked") = True Then
                        MsgBox(gKonfTexteTable.Rows(173).Item(gLangString).ToString, MsgBoxStyle.Critical, gKonfTexteTable.Rows(158).Item(gLangString).ToString())
                        Action = MsgBoxResult.Cancel
                    Else
                        ' For an overwrite the old archived files are deleted now, so the copies
                        ' below find free destinations.
                        SQLiteConnection.ClearAllPools(True)
                        IO.File.Delete(gDataPath & "Archive\Konfiguration\" & fGenKonfFileName(vsName, vsStandort, "BrauG3.db"))
                        IO.File.Delete(gDataPath & "Archive\Konfiguration\" & fGenKonfFileName(vsName, vsStandort, "ProdG3.db"))
                        IO.File.Delete(gDataPath & "Archive\Konfiguration\" & fGenKonfFileName(vsName, vsStandort, "TextG3.db"))
                        vbUpdate = True
                    End If
                End If
            Else
                Action = MsgBoxResult.Ok
            End If

            If Action = MsgBoxResult.Ok Then

                ' viKey is the highest key, or 0 for an empty archive, and a new entry gets viKey
                ' + 1. Example: keys 1..4 give viKey 4, so the new entry gets key 5 at grid index
                ' 4.
                If (T_Archiv_KonfigurationTableAdapter.GetCountOfRows() > 0) Then
                    viKey = T_Archiv_KonfigurationTableAdapter.GetMaxKey()
                Else
                    viKey = 0
                End If

                TBrauG.ConnectionString = "DataSource=" + gDataPath + "Datenbanken\BrauG3.db"
                TProdG3.ConnectionString = "DataSource=" + gDataPath + "Datenbanken\ProdG3.db"
                TTextG3.ConnectionString = "DataSource=" + gDataPath + "Datenbanken\TextG3.db"
                ' The archive version is computed from the three live databases just before they
                ' are copied.
                vsVersion = fGetKonfigurationsVersion(TBrauG, TProdG3, TTextG3)

                ' An overwrite keeps the entry's key and type and resets Locked to False; a new
                ' entry starts with type 1 and unlocked. viNbRows is the grid index to select
                ' afterwards, which is Key - 1 in both cases.
                If vbUpdate = True Then
                    'alten Archiv Prozess wahlen, sonst neue wenn versionsnr geandert ist.
                    viAuswahlNb = T_Archiv_KonfigurationTableAdapter.GetRowByNameAndStandort(vsName, vsStandort).Rows(0)("Typ")
                    Call T_Archiv_KonfigurationTableAdapter.UpdateRowByNameAndStandort(vsBeschreibung, vsDatum, vsTime, vsVersion, False, viAuswahlNb, vsName, vsStandort)
                    viNbRows = T_Archiv_KonfigurationTableAdapter.GetRowByNameAndStandort(vsName, vsStandort).Rows(0)("Key") - 1
                Else
                    viAuswahlNb = 1
                    Call T_Archiv_KonfigurationTableAdapter.InsertRow((viKey + 1), vsName, vsStandort, vsBeschreibung, vsDatum, vsTime, vsVersion, False, viAuswahlNb)
                    viNbRows = viKey
                End If

                vbAux = System.Text.Encoding.Default.GetBytes(vsStandort)

                'hmmmm, letzen wert noch eine options mitgeben...geht nicht Name OK, sondern nur hier
                vsVersion = T_DatabaseTableAdapter.GetData().Rows(0)("Version")
                ' T_Database row 1 of the live BrauG3 is rewritten with the new name, Standort
                ' bytes, description, date, time and type, keeping its own Version and InfoFile.
                ' This happens before the copy, so the archived BrauG3 carries the same identity
                ' as its archive row. The copies use no overwrite flag, so for a new pair the
                ' archive files must not exist yet.
                Call T_DatabaseTableAdapter.UpdateRowByKey(vsName, vbAux, vsBeschreibung, vsDatum, vsTime, vsVersion, vsInfoFile, viAuswahlNb, 1)

                'Copy Konfiguration-actuell to Archiv
                IO.File.Copy(gDataPath & "Datenbanken\BrauG3.db", gDataPath & "Archive\Konfiguration\" & fGenKonfFileName(vsName, vsStandort, "BrauG3.db"))
                IO.File.Copy(gDataPath & "Datenbanken\ProdG3.db", gDataPath & "Archive\Konfiguration\" & fGenKonfFileName(vsName, vsStandort, "ProdG3.db"))
                IO.File.Copy(gDataPath & "Datenbanken\TextG3.db", gDataPath & "Archive\Konfiguration\" & fGenKonfFileName(vsName, vsStandort, "TextG3.db"))

                ' After the reload the saved entry is selected and shown in the text boxes, and
                ' both buttons are enabled because at least one entry now exists.
                fLoadKonfArchivDataGrid()
                Button_Laden.Enabled = True
                Button_Loeschen.Enabled = True
                DataGrid_Archiv.CurrentCell = DataGrid_Archiv.Rows(viNbRows).Cells("AL_Key")
                TextBox_Name.Text = DataGrid_Archiv.CurrentRow.Cells("AL_Name").Value
                TextBox_Standort.Text = DataGrid_Archiv.CurrentRow.Cells("AL_Standort").Value.ToString
                TextBox_Beschreibung.Text = DataGrid_Archiv.CurrentRow.Cells("AL_Beschreibung").Value.ToString

            End If

            ' The infoboard is refreshed whether or not anything was saved.
            fLoadInfoboard()

        Else
            MsgBox(gKonfTexteTable.Rows(159).Item(gLangString).ToString, MsgBoxStyle.Critical, gKonfTexteTable.Rows(158).Item(gLangString).ToString())
        End If


    End Sub

    ''' <summary>
    ''' Copies the current row into the name, Standort and description boxes. CurrentRow can be
    ''' Nothing, for example in an empty grid, and then nothing changes.
    ''' </summary>
    Private Sub DataGrid_Archiv_SelectionChanged(sender As Object, e As EventArgs) Handles DataGrid_Archiv.SelectionChanged

        Dim vsName As String
        Dim vsStandort As String

        If IsNothing(DataGrid_Archiv.CurrentRow) = False Then
            vsName = DataGrid_Archiv.CurrentRow.Cells("AL_Name").Value.ToString
            vsStandort = DataGrid_Archiv.CurrentRow.Cells("AL_Standort").Value.ToString
            TextBox_Name.Text = vsName
            TextBox_Standort.Text = vsStandort
            TextBox_Beschreibung.Text = DataGrid_Archiv.CurrentRow.Cells("AL_Beschreibung").Value.ToString
        End If

    End Sub

    ''' <summary>
    ''' Clicking the lock picture toggles an entry's lock if the login allows it. Header clicks have
    ''' row index -1 and are ignored.
    ''' </summary>
    Private Sub DataGrid_Archiv_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGrid_Archiv.CellClick

        Dim T_Database As New DataSet_BrauG3TableAdapters.T_DatabaseTableAdapter
        Dim vTBrauGConn As New SQLiteConnection
        Dim vbLocked As Boolean
        Dim vsName As String
        Dim vsStandort As String

        If (e.ColumnIndex = DataGrid_Archiv.Columns("AL_LockPic").Index And e.RowIndex >= 0) Then

            ' In Visual Basic And binds tighter than Or, so this reads: Administrator always, or
            ' Techniker/Techniker_Midanor only for entries whose type number is 1.
            If (gLogin = eLogin.Administrator) Or (gLogin = eLogin.Techniker Or gLogin = eLogin.Techniker_Midanor) And fGetAuswahlNbByText(eAuswahl.KonfTyp, DataGrid_Archiv.Rows(e.RowIndex).Cells("AL_Typ").Value) = 1 Then

                ' The grid cells are flipped first so the icon changes at once; vbLocked carries
                ' the new state to both stores below.
                If DataGrid_Archiv.Rows(e.RowIndex).Cells("AL_Locked").Value = True Then
                    DataGrid_Archiv.Rows(e.RowIndex).Cells("AL_Locked").Value = False
                    DataGrid_Archiv.Rows(e.RowIndex).Cells("AL_LockPic").Value = My.Resources.Unlocked
                    vbLocked = False
                Else
                    DataGrid_Archiv.Rows(e.RowIndex).Cells("AL_Locked").Value = True
                    DataGrid_Archiv.Rows(e.RowIndex).Cells("AL_LockPic").Value = My.Resources.Locked
                    vbLocked = True
                End If

                '-> TKonfigArchivDataset updaten
                vsName = DataGrid_Archiv.Rows(e.RowIndex).Cells("AL_Name").Value
                vsStandort = DataGrid_Archiv.Rows(e.RowIndex).Cells("AL_Standort").Value.ToString

                ' The lock is written to the archive table and to T_Database row 1 inside the
                ' archived BrauG3, so the two agree.
                Call T_Archiv_KonfigurationTableAdapter.UpdateLockedByNameAndStandort(vbLocked, vsName, vsStandort)

                'Konfigurations Datenbank T_Database myconnection oeffnen 'Konfigurationsnummer updaten'
                vTBrauGConn.ConnectionString = "DataSource=" + gDataPath + "Archive\Konfiguration\" + fGenKonfFileName(vsName, vsStandort, "BrauG3.db")
                T_Database.Connection = vTBrauGConn
                Call T_Database.UpdateLockedByKey(vbLocked, 1)

            End If
        End If

    End Sub


    ''' <summary>
    ''' For each archive entry whose type matches ComboBox_Typ, optionally replaces its ProdG3 and
    ''' TextG3 with the product and text archive files. It then writes a new version, date and time
    ''' into the entry's BrauG3 and into the archive table.
    ''' </summary>
    Private Sub Button_Update_Click(sender As Object, e As EventArgs) Handles Button_Update.Click

        Dim viDelta As Integer
        Dim i As Integer
        Dim vsKonfigName As String
        Dim vsKonfigStandort As String
        Dim vbAux(40) As Byte
        Dim vT_ArchivConf As New DataSet_Konfigurator.T_Archiv_KonfigurationDataTable
        Dim TKonfigArchiv As New SQLiteConnection
        Dim TKonfigArchiv_Prod As New SQLiteConnection
        Dim TKonfigArchiv_Text As New SQLiteConnection
        Dim T_Database As New DataSet_BrauG3TableAdapters.T_DatabaseTableAdapter
        Dim T_Tastaturen As New DataSet_BrauG3.T_TastaturenDataTable
        Dim TT_Tastaturen As New DataSet_BrauG3TableAdapters.T_TastaturenTableAdapter
        Dim TProduct As New DataSet_ProdukteTableAdapters.T_ProductTableAdapter
        Dim vsDatum As String
        Dim vsTime As String
        Dim vsVersion As String
        Dim vdActDate As DateTime = DateTime.Now()
        Dim viRowSelected As Integer

        ' An empty archive has no current row to restore and no rows to step through.
        If (T_Archiv_KonfigurationTableAdapter.GetCountOfRows() = 0) Then
            Exit Sub
        End If

        viRowSelected = DataGrid_Archiv.CurrentRow.Index

        vsDatum = vdActDate.ToString("dd.MM.yy")
        vsTime = vdActDate.ToString("HH:mm:ss")

        vT_ArchivConf = T_Archiv_KonfigurationTableAdapter.GetData()
        ' The bar advances by Maximum divided by the row count, rounded to Integer, and is clamped
        ' to Maximum: with Maximum 100 and three entries each step is 33.
        viDelta = ProgressBar_Update.Maximum / vT_ArchivConf.Rows.Count

        For i = 0 To (vT_ArchivConf.Rows.Count - 1)
            If (ProgressBar_Update.Value + viDelta) > ProgressBar_Update.Maximum Then
                ProgressBar_Update.Value = ProgressBar_Update.Maximum
            Else
                ProgressBar_Update.Value = ProgressBar_Update.Value + viDelta
            End If
            ' Typ is compared with the combo index, which equals the selection number because the
            ' constructor added the combo items in number order.
            If vT_ArchivConf.Rows(i)("Typ") = ComboBox_Typ.SelectedIndex Then
                'Database updaten Configuration
                ' - Database version updaten

                vsKonfigName = vT_ArchivConf.Rows(i)("Name")
                vsKonfigStandort = vT_ArchivConf.Rows(i)("Standort").ToString

                TKonfigArchiv.ConnectionString = "DataSource=" + gDataPath + "Archive\Konfiguration\" + fGenKonfFileName(vsKonfigName, vsKonfigStandort, "BrauG3.db")
                TKonfigArchiv_Prod.ConnectionString = "DataSource=" + gDataPath + "Archive\Konfiguration\" + fGenKonfFileName(vsKonfigName, vsKonfigStandort, "ProdG3.db")
                TKonfigArchiv_Text.ConnectionString = "DataSource=" + gDataPath + "Archive\Konfiguration\" + fGenKonfFileName(vsKonfigName, vsKonfigStandort, "TextG3.db")

                '- alle Produktedefinitionen updaten
                If CheckBox_Rezepturen.Checked = True Then
                    'löschen alle Daten Rezepturen, Probleme mit den location of mills ?
                    SQLiteConnection.ClearAllPools(True)
                    ' With Rezepturen checked, the entry's ProdG3 is replaced by the product
                    ' archive file. Keyboard assignments in its BrauG3 that point to products
                    ' missing from the new file are then reset.
                    IO.File.Delete(gDataPath & "Archive\Konfiguration\" & fGenKonfFileName(vsKonfigName, vsKonfigStandort, "ProdG3.db"))
                    IO.File.Copy(gDataPath & "Archive\Produkte\Produkte_Archiv.db", gDataPath & "Archive\Konfiguration\" & fGenKonfFileName(vsKonfigName, vsKonfigStandort, "ProdG3.db"))
                    TT_Tastaturen.Connection = TKonfigArchiv
                    TProduct.Connection = TKonfigArchiv_Prod
                    T_Tastaturen = TT_Tastaturen.GetData()
                    ' Handles keys 1..186 (j from 0 to 185, key j + 1), so T_Tastaturen must hold
                    ' at least 186 rows in key order. An assignment whose product number is 0 or
                    ' less is left alone. One whose number is absent from the new ProdG3 gets
                    ' empty texts, mill 0, the fixed UpdateDirTast values 0, 1, 1, 0, 1, 0, and
                    ' price number 1.
                    For j = 0 To 185
                        Dim vi_ProdNb As Integer
                        vi_ProdNb = T_Tastaturen.Rows(j)("ProdNb")
                        If vi_ProdNb > 0 Then
                            If TProduct.GetCountOfRowsByProdNb(vi_ProdNb) = 0 Then
                                vbAux = System.Text.Encoding.Default.GetBytes("")
                                TT_Tastaturen.UpdateTextByKey(vbAux, vbAux, vbAux, vbAux, vbAux, vbAux, j + 1)
                                TT_Tastaturen.UpdateMuehleByKey(0, j + 1)
                                TT_Tastaturen.UpdateDirTast(0, 1, 1, 0, 1, 0, j + 1)
                                TT_Tastaturen.UpdatePriceNbByKey(1, j + 1)
                            End If
                        End If
                    Next
                End If
                '- alle Texte updaten
                If CheckBox_Texte.Checked = True Then
                    ' With Texte checked, the entry's TextG3 is replaced by the text archive file;
                    ' pools are cleared again because the product pass may have opened
                    ' connections.
                    SQLiteConnection.ClearAllPools(True)
                    IO.File.Delete(gDataPath & "Archive\Konfiguration\" & fGenKonfFileName(vsKonfigName, vsKonfigStandort, "TextG3.db"))
                    IO.File.Copy(gDataPath & "Archive\Texte\Texte_Archiv.db", gDataPath & "Archive\Konfiguration\" & fGenKonfFileName(vsKonfigName, vsKonfigStandort, "TextG3.db"))
                End If

                ' - Database version
                T_Database.Connection = TKonfigArchiv
                ' The entry's BrauG3 receives the running program's configuration version. The
                ' archive row then gets the version computed from the updated archived files.
                vsVersion = fGetKonfVersion()
                T_Database.UpdateDatumZeitVersionByKey(vsVersion, vsDatum, vsTime, 1)
                'ArchivConfig_DB updaten mit neue versionsnummer, datum und zeit
                vsVersion = fGetKonfigurationsVersion(TKonfigArchiv, TKonfigArchiv_Prod, TKonfigArchiv_Text)
                ' The archive row is addressed by key i + 1, which assumes keys 1..N in GetData
                ' order.
                Call T_Archiv_KonfigurationTableAdapter.UpdateDatumZeitVersionByKey(vsDatum, vsTime, vsVersion, (i + 1))
            End If
        Next

        ' After the reload the previously selected row index is restored, and the progress bar is
        ' reset once the message is closed.
        fLoadKonfArchivDataGrid()
        DataGrid_Archiv.CurrentCell = DataGrid_Archiv.Rows(viRowSelected).Cells("AL_Name")
        MsgBox(gKonfTexteTable.Rows(30).Item(gLangString).ToString, MsgBoxStyle.Information, gKonfTexteTable.Rows(152).Item(gLangString).ToString)
        ProgressBar_Update.Value = 0

    End Sub

    ''' <summary>
    ''' Opens a modal preview of the selected entry's archived BrauG3. It refuses entries saved by a
    ''' newer version, using the same comparison as Button_Laden but its own message text.
    ''' </summary>
    Private Sub Button_Vorschau_Click(sender As Object, e As EventArgs) Handles Button_Vorschau.Click

        Dim vSVorschau_Popup As Popup_Vorschau
        Dim vsName As String
        Dim vsStandort As String
        Dim viKonfigVersion As Integer
        Dim viArchivKonfigVersion As Integer
        Dim vsArchivKonfigVersion As String


        If (T_Archiv_KonfigurationTableAdapter.GetCountOfRows() = 0) Then
            Exit Sub
        End If

        vsName = DataGrid_Archiv.CurrentRow.Cells("AL_Name").Value.ToString
        vsStandort = DataGrid_Archiv.CurrentRow.Cells("AL_Standort").Value.ToString

        viKonfigVersion = ReplaceEx(fGetKonfVersion(), "C", ".", ",", "")
        vsArchivKonfigVersion = Mid(DataGrid_Archiv.CurrentRow.Cells("AL_Version").Value.ToString(), 1, 5)
        viArchivKonfigVersion = ReplaceEx(vsArchivKonfigVersion, "C", ".", ",", "")

        If (viArchivKonfigVersion > viKonfigVersion) Then
            MsgBox(gKonfTexteTable.Rows(267).Item(gLangString).ToString + vbCrLf + _
                   String.Format(gKonfTexteTable.Rows(266).Item(gLangString).ToString, vsArchivKonfigVersion), _
                   MsgBoxStyle.Critical, _
                   gKonfTexteTable.Rows(158).Item(gLangString).ToString())
            Exit Sub
        End If

        vSVorschau_Popup = New Popup_Vorschau(gDataPath & "Archive\Konfiguration\" & fGenKonfFileName(vsName, vsStandort, "BrauG3.db"))

        vSVorschau_Popup.ShowDialog()

    End Sub

End Class
