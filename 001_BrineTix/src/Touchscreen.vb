' Edits the touchscreen configuration held in SQLite databases and exports it with the controller
' software to a folder for a USB update. Each page of the touchscreen gets one tab that hosts a
' Touchscreen_Seite control. A database page number is always its tab index plus one, and adding,
' removing and swapping pages keep the pages, layout, direct-selection and preselection tables
' aligned by that number. A grid lists the parameters of one class, and a list box or text box
' writes the chosen value straight to the database and into the grid's current row. The
' constructor must finish before page-count changes are acted on, which bInitDone enforces.
Imports System.IO
Imports System.ComponentModel
Imports System.Math
Imports System.Text
Imports Devart.Data.SQLite

Public Class Touchscreen

    ''' <summary>
    ''' Set True only as the last step of New. Num_AnzSeiten_ValueChanged checks it, so assigning
    ''' Num_AnzSeiten.Value during construction neither inserts nor deletes pages.
    ''' </summary>
    Dim bInitDone As Boolean
    Private gDosageAdapter As New DataSet_ProdukteTableAdapters.T_DosageTableAdapter
    Private gProdseqAdapter As New DataSet_ProdukteTableAdapters.T_ProdSequenceTableAdapter
    Private gProductAdapter As New DataSet_ProdukteTableAdapters.T_ProductTableAdapter
    ''' <summary>
    ''' These three connections only get connection strings here. fLoadTexte passes all three to
    ''' fGetKonfigurationsVersion, so the strings must be set before it runs.
    ''' </summary>
    Dim BrauConn As New SQLiteConnection
    Dim ProdConn As New SQLiteConnection
    Dim TextConn As New SQLiteConnection
    ''' <summary>
    ''' Together with T_Touch_SeitenTableAdapter, these adapters hold per-page rows keyed by page
    ''' number. Page moves and removals update all of them in step.
    ''' </summary>
    Dim T_Touch_LayoutAdapter As New DataSet_BrauG3TableAdapters.T_Touch_LayoutTableAdapter
    Dim T_Touch_DirektwahlAdapter As New DataSet_BrauG3TableAdapters.T_Touch_DirektwahlTableAdapter
    Dim T_Touch_VorwahlAdapter As New DataSet_BrauG3TableAdapters.T_Touch_VorwahlTableAdapter


    ''' <summary>
    ''' Built in fLoadTexte from the configuration version. The export only proceeds when a .bin
    ''' with exactly this name exists in the Software folder, and the error message names it.
    ''' </summary>
    Private actAutomatSW As String  'Soll-Name der Software

    Public Sub New()

        Dim DataGridViewComboBoxColumn1 As New DataGridViewComboBoxColumn

        InitializeComponent()

        'Connections setzen
        BrauConn.ConnectionString = "DataSource=" & gDataPath & "Datenbanken\BrauG3.db"
        ' These assignments come before fLoadTexte on purpose, because fLoadTexte uses the
        ' connections to read the configuration version.
        ProdConn.ConnectionString = "DataSource=" & gDataPath & "Datenbanken\ProdG3.db"
        TextConn.ConnectionString = "DataSource=" & gDataPath & "Datenbanken\TextG3.db"

        'Adapter initialisieren
        gProductAdapter.Connection = ProdConn
        gProdseqAdapter.Connection = ProdConn
        gDosageAdapter.Connection = ProdConn

        ' Besides setting captions, this fills Label_SwUSBUpdate, whose emptiness later blocks the
        ' export.
        fLoadTexte()
        ' The designer tab pages are removed so that tab index i-1 lines up with page number i.
        ' LoadTabpage and ReloadTouchPage both index tabs this way.
        TabControl_Seiten.TabPages.Clear()

        'Maximale Anzahl Tabpages ermitteln
        Dim iSeiten As Integer = T_Touch_SeitenTableAdapter.GetCountOfRows
        'Alle Seiten laden
        For i As Integer = 1 To iSeiten
            ' Pages load in ascending order because LoadTabpage adds a tab and then addresses it
            ' as TabPages(SiteNb - 1), so each call must create exactly the next tab.
            LoadTabpage(i)
        Next

        ' The grid is bound to a freshly built DataView. The first row's values are loaded so the
        ' editor matches the initial selection. With no rows, the value editors keep their
        ' designer state.
        DataGrid_Parameter.DataSource = fLoad_ParameterTabelle()
        If DataGrid_Parameter.Rows.Count > 0 Then
            fLade_ParameterWerte(DataGrid_Parameter.Rows(0).Cells("PAR_Nb").Value)
        End If

        ' Minimum and Maximum are set before Value. The stored page count must lie within 1 to 4,
        ' because a NumericUpDown throws when Value falls outside that range. The ValueChanged
        ' this raises is ignored while bInitDone is False.
        Num_AnzSeiten.Minimum = 1
        Num_AnzSeiten.Maximum = 4
        Num_AnzSeiten.Value = T_Touch_SeitenTableAdapter.GetCountOfRows

        'Panel
        Panel_Auswahl.Controls.Add(New Touch_Dateiauswahl(gWorkPath & "Software\", "*.exe", gKonfTexteTable.Rows(122)(gLangString).ToString & ":", Touch_Dateiauswahl.AuswahlType.Dateien))
        ' Each selector's caption is a text row plus ":". Button_Speichern_Click identifies a
        ' selector by comparing TypText with exactly that string, so captions and comparisons must
        ' use the same rows. "Dateien" selectors yield one file. "Ordner" selectors yield a
        ' subfolder or the whole base folder, depending on DiashowSubDir.
        Panel_Auswahl.Controls.Add(New Touch_Dateiauswahl(gDataPath & "Touchscreen\Bilder\Logo\", "*", gKonfTexteTable.Rows(249)(gLangString).ToString & ":", Touch_Dateiauswahl.AuswahlType.Dateien))
        Panel_Auswahl.Controls.Add(New Touch_Dateiauswahl(gDataPath & "Touchscreen\Bilder\Hintergrund\", "*", gKonfTexteTable.Rows(250)(gLangString).ToString & ":", Touch_Dateiauswahl.AuswahlType.Dateien))
        Panel_Auswahl.Controls.Add(New Touch_Dateiauswahl(gDataPath & "Touchscreen\Video\", "*", gKonfTexteTable.Rows(238)(gLangString).ToString & ":", Touch_Dateiauswahl.AuswahlType.Dateien))
        Panel_Auswahl.Controls.Add(New Touch_Dateiauswahl(gDataPath & "Touchscreen\Bilder\Diashow\", "*", gKonfTexteTable.Rows(251)(gLangString).ToString & ":", Touch_Dateiauswahl.AuswahlType.Ordner))
        Panel_Auswahl.Controls.Add(New Touch_Dateiauswahl(gDataPath & "Touchscreen\Bilder\Produkte\", "*", gKonfTexteTable.Rows(34)(gLangString).ToString & ":", Touch_Dateiauswahl.AuswahlType.Ordner))
        Panel_Auswahl.Controls.Add(New Touch_Dateiauswahl(gDataPath & "Touchscreen\Bilder\Direktwahlen\", "*", gKonfTexteTable.Rows(236)(gLangString).ToString & ":", Touch_Dateiauswahl.AuswahlType.Ordner))
        Panel_Auswahl.Controls.Add(New Touch_Dateiauswahl(gDataPath & "Touchscreen\Bilder\Layout\", "*", gKonfTexteTable.Rows(234)(gLangString).ToString & ":", Touch_Dateiauswahl.AuswahlType.Ordner))
        Panel_Auswahl.Controls.Add(New Touch_Dateiauswahl(gDataPath & "Touchscreen\Bilder\Menu\", "*", gKonfTexteTable.Rows(255)(gLangString).ToString & ":", Touch_Dateiauswahl.AuswahlType.Ordner))

        ' Stacks the nine selectors vertically. The step always uses the first control's height,
        ' so all are assumed to be equally tall. Example: with a height of 40 the selectors sit at
        ' y = 0, 40, 80, …, 320.
        Dim offset As Integer = 0
        For i As Integer = 0 To Panel_Auswahl.Controls.Count - 1
            Panel_Auswahl.Controls(i).Location = New Point(0, offset)
            offset += Panel_Auswahl.Controls(0).Height
        Next

        'Direktzugriff verwehren für Kunden, insbesondere weil Kunden die Produktbilder nicht verändern dürfen
        If gLogin = eLogin.Kunde Then
            TabControl_Touchscreen.TabPages.RemoveAt(0)
        End If

        Button_Seite_Links.Text = "◄"
        Button_Seite_Rechts.Text = "►"

        ' Set last, so nothing done by the constructor triggers a database change in the
        ' page-count handler.
        bInitDone = True

    End Sub

    ''' <summary>
    ''' Only pages at the end are added or removed. Example: going from 2 to 4 inserts and loads
    ''' pages 3 and 4. Going from 4 to 2 removes pages 4 and then 3.
    ''' </summary>
    Private Sub Num_AnzSeiten_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Num_AnzSeiten.ValueChanged

        If bInitDone = True Then
            ' The new value is compared with the number of tabs, not with the database row count.
            ' Tabs and rows are kept equal by this handler and the constructor.
            Dim iSeiten As Integer = Convert.ToInt32(Num_AnzSeiten.Value)
            Dim iTabs As Integer = TabControl_Seiten.TabPages.Count

            ' Seite(n) hinzufügen
            If iSeiten > iTabs Then
                For i As Integer = iTabs + 1 To iSeiten
                    ' A new page is titled from the "Text_1" column of text row 219, with the
                    ' number appended without a space, and gets the default touch colour.
                    ' LoadTabpage then builds its tab as index i-1.
                    T_Touch_SeitenTableAdapter.InsertRow(i, gKonfTexteTable.Rows(219)("Text_1") & i.ToString, "", "", "", "", "", Defines.Color_Touch_Default)
                    LoadTabpage(i)
                Next
                Exit Sub
            End If

            ' Seite(n) abziehen
            If iSeiten < iTabs Then
                ' Runs from the highest page down, so TabPages(i - 1) is always the current last
                ' tab. An ascending loop would shift the indexes after the first removal.
                For i As Integer = iTabs To iSeiten + 1 Step -1
                    TabControl_Seiten.TabPages.Remove(TabControl_Seiten.TabPages(i - 1))
                    T_Touch_SeitenTableAdapter.DeleteRowBySiteNb(i)
                    ' The page row is deleted, but the layout, direct-selection and preselection
                    ' rows for page i are overwritten with fixed values rather than deleted.
                    T_Touch_LayoutAdapter.UpdateRowsBySiteNb("", 1, 0, Encoding.Default.GetBytes(""), Encoding.Default.GetBytes(""), Encoding.Default.GetBytes(""), Encoding.Default.GetBytes(""), Encoding.Default.GetBytes(""), Encoding.Default.GetBytes(""), i)
                    T_Touch_DirektwahlAdapter.UpdateRowsBySiteNb(0, 1, 1, 1, 100, 100, 100, 0, 0, i)
                    T_Touch_VorwahlAdapter.UpdateRowsBySiteNb(1, 1, 0, 0, 0, 0, i)
                Next
                Exit Sub
            End If

        End If

    End Sub

    ''' <summary>
    ''' Takes the title from row SiteNb - 1 of the page table in the current language column. If
    ''' that is empty, it falls back to text row 219 plus a space and the number. It passes
    ''' ReloadDirektwahlen as a callback so that a page can make every page refresh its direct
    ''' selections.
    ''' </summary>
    Private Sub LoadTabpage(ByVal SiteNb As Integer)
        Dim sTitel As String = T_Touch_SeitenTableAdapter.GetData().Rows(SiteNb - 1)(gLangString).ToString
        If sTitel = "" Then
            sTitel = gKonfTexteTable.Rows(219)(gLangString).ToString & " " & SiteNb.ToString
        End If

        TabControl_Seiten.TabPages.Add(sTitel)
        ' Example: with two tabs present, LoadTabpage(3) adds a third tab and addresses it at
        ' index 2. Calling it out of order would put the control on the wrong tab or fail.
        TabControl_Seiten.TabPages(SiteNb - 1).Controls.Add(New Touchscreen_Seite(SiteNb, AddressOf ReloadDirektwahlen) With {.Dock = DockStyle.Fill})

    End Sub

    ''' <summary>
    ''' Used after a swap. The tab keeps its control but takes the title now stored for that page
    ''' number, and the page control re-reads its data.
    ''' </summary>
    Private Sub ReloadTouchPage(ByVal SiteNb As Integer)
        Dim sTitel As String = T_Touch_SeitenTableAdapter.GetData().Rows(SiteNb - 1)(gLangString).ToString

        TabControl_Seiten.TabPages(SiteNb - 1).Text = sTitel
        ' Assumes the first control on the tab is the Touchscreen_Seite added by LoadTabpage.
        CType(TabControl_Seiten.TabPages(SiteNb - 1).Controls(0), Touchscreen_Seite).ReloadSeite()

    End Sub

    ''' <summary>
    ''' Writes the three databases, the software as APPL.BIN and an INFO.txt to the chosen folder
    ''' root. It then rebuilds a Touchscreen_Update folder with PROG and DATA subfolders for the
    ''' checked selectors, plus an update.bat. Judging by its lines, the batch expects %1 as the
    ''' program folder, %2 as the data folder and %3 as the folder holding PROG and DATA.
    ''' </summary>
    Private Sub Button_Speichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Speichern.Click

        Dim sTargetPath As String
        Dim sConfig As String
        Dim Auswahl As Touch_Dateiauswahl
        ' Set True before the selector loop, so the final DATA robocopy line is always added.
        Dim bTouchScreenModified As Boolean = False
        Dim sCallbatch As String = ""


        'Update nur erlauben, wenn die Software vorhanden ist
        If Label_SwUSBUpdate.Text = "" Then
            ' Reached when fLoadTexte found no .bin named actAutomatSW. The expected name is
            ' filled into the text's placeholder.
            Dim message As String = String.Format(gKonfTexteTable.Rows(264)(gLangString).ToString, actAutomatSW) 'Fehler beim USB Update

            ' The bar is shown full only while the modal message box is open, then reset.
            ProgressBar_USBUpdate.Value = 100
            MsgBox(message, MsgBoxStyle.Critical, gKonfTexteTable.Rows(158)(gLangString).ToString)
            ProgressBar_USBUpdate.Value = 0
            Exit Sub
        End If

        ' Nothing is written unless the folder dialog is confirmed.
        If FolderBrowserDialog_USBSWUpdate.ShowDialog = Windows.Forms.DialogResult.OK Then

            'Pfad zum Kopieren der Daten auf USB Stick
            ProgressBar_USBUpdate.Value = 0
            ' File names are appended directly, so the path must end in a separator. A drive root
            ' such as E:\ already ends in a backslash.
            sTargetPath = FolderBrowserDialog_USBSWUpdate.SelectedPath
            ' Any folder but a drive root (under Linux: any folder) comes without the separator at its end.
            If Not sTargetPath.EndsWith("\") Then sTargetPath &= "\"
            ' sConfig gathers the lines of the root INFO.txt, starting with the main form's title.
            sConfig = My.Forms.Hauptform.Text & vbNewLine

            'Datenbanken in root-Verzeichnis kopieren
            ProgressBar_USBUpdate.Value = 10

            ' File.Copy without the overwrite flag throws if the target exists, so each database
            ' is deleted first. The same pattern is used for APPL.BIN.
            If File.Exists(sTargetPath & "TextG3.db") Then
                File.Delete(sTargetPath & "TextG3.db")
            End If
            File.Copy(gDataPath & "Datenbanken\TextG3.db", sTargetPath & "TextG3.db")

            If File.Exists(sTargetPath & "BrauG3.db") Then
                File.Delete(sTargetPath & "BrauG3.db")
            End If
            File.Copy(gDataPath & "Datenbanken\BrauG3.db", sTargetPath & "BrauG3.db")

            If File.Exists(sTargetPath & "ProdG3.db") Then
                File.Delete(sTargetPath & "ProdG3.db")
            End If
            File.Copy(gDataPath & "Datenbanken\ProdG3.db", sTargetPath & "ProdG3.db")

            sConfig &= Label_Konfiguration.Text & " " & Label_KonfUSBUpdate.Text & vbNewLine

            'Software als APPL.BIN kopieren
            ProgressBar_USBUpdate.Value = 20

            If File.Exists(sTargetPath & "APPL.BIN") Then
                File.Delete(sTargetPath & "APPL.BIN")
            End If
            ' The matching .bin is always stored under the fixed name APPL.BIN, whatever its own
            ' name.
            File.Copy(gWorkPath & "Software\" & Label_SwUSBUpdate.Text, sTargetPath & "APPL.BIN")
            sConfig &= Label_Software.Text & " " & Label_SwUSBUpdate.Text & vbNewLine

            'Infos anhängen
            ProgressBar_USBUpdate.Value = 30
            ' The root INFO.txt holds the form title, the configuration line and the software
            ' line.
            File.WriteAllText(sTargetPath & "INFO.txt", sConfig)

            ' The batch is assembled as text line by line and only written to disk at the end.
            sCallbatch = "@echo off" & vbNewLine

            'Pfad zum Kopieren der Daten auf USB Stick
            ProgressBar_USBUpdate.Value = 40
            ' The path is derived again in the same way. sConfig restarts, so the
            ' Touchscreen_Update INFO.txt only lists what belongs to the touchscreen update.
            sTargetPath = FolderBrowserDialog_USBSWUpdate.SelectedPath
            If Not sTargetPath.EndsWith("\") Then sTargetPath &= "\"
            sConfig = My.Forms.Hauptform.Text & vbNewLine

            ' Deleting and recreating the folder recursively guarantees an empty target. The
            ' File.Copy calls below, which do not overwrite, depend on that.
            If Directory.Exists(sTargetPath & "Touchscreen_Update\") = True Then
                Directory.Delete(sTargetPath & "Touchscreen_Update\", True)
            End If

            ' The progress value of 50 set below is the base for the selector loop.
            Directory.CreateDirectory(sTargetPath & "Touchscreen_Update\")

            'Touchscreen Update
            ProgressBar_USBUpdate.Value = 50

            bTouchScreenModified = True

            Directory.CreateDirectory(sTargetPath & "Touchscreen_Update\DATA\Datenbanken\")
            ' Konfigurator.db is copied on every export, even when no selector is checked.
            File.Copy(gDataPath & "Datenbanken\Konfigurator.db", sTargetPath & "Touchscreen_Update\DATA\Datenbanken\Konfigurator.db")

            ' Each of the nine selectors adds 5 to the progress bar, so it reaches 50 + 45 = 95
            ' before being set to 100.
            For i As Integer = 0 To Panel_Auswahl.Controls.Count - 1
                Auswahl = CType(Panel_Auswahl.Controls(i), Touch_Dateiauswahl)
                ProgressBar_USBUpdate.Value += 5
                ' Unchecked selectors add neither files nor batch lines.
                If Auswahl.Checked = True Then
                    'Touchscreen Programm
                    If Auswahl.TypText = gKonfTexteTable.Rows(122)(gLangString).ToString & ":" And Auswahl.SelectedItem <> "" Then
                        bTouchScreenModified = True
                        ' The program branch also copies the libraries and the libvlc folder from
                        ' gWorkPath next to the exe, and the three databases into DATA.
                        Directory.CreateDirectory(sTargetPath & "Touchscreen_Update\PROG\")
                        ' The chosen program is always renamed to MelreTro.exe, the name the
                        ' batch copies first.
                        File.Copy(gWorkPath & "Software\" & Auswahl.SelectedItem, sTargetPath & "Touchscreen_Update\PROG\MelreTro.exe")
                        File.Copy(gWorkPath & "DynamicDataDisplay.dll", sTargetPath & "Touchscreen_Update\PROG\DynamicDataDisplay.dll")
                        File.Copy(gWorkPath & "FastWpfGrid.dll", sTargetPath & "Touchscreen_Update\PROG\FastWpfGrid.dll")
                        File.Copy(gWorkPath & "WriteableBitmapEx.Wpf.dll", sTargetPath & "Touchscreen_Update\PROG\WriteableBitmapEx.Wpf.dll")
                        File.Copy(gWorkPath & "Devart.Data.dll", sTargetPath & "Touchscreen_Update\PROG\Devart.Data.dll")
                        File.Copy(gWorkPath & "Devart.Data.SQLite.dll", sTargetPath & "Touchscreen_Update\PROG\Devart.Data.SQLite.dll")
                        File.Copy(gWorkPath & "sqlite3.dll", sTargetPath & "Touchscreen_Update\PROG\sqlite3.dll")
                        File.Copy(gWorkPath & "Vlc.DotNet.Core.dll", sTargetPath & "Touchscreen_Update\PROG\Vlc.DotNet.Core.dll")
                        File.Copy(gWorkPath & "Vlc.DotNet.Core.Interops.dll", sTargetPath & "Touchscreen_Update\PROG\Vlc.DotNet.Core.Interops.dll")
                        File.Copy(gWorkPath & "Vlc.DotNet.Wpf.dll", sTargetPath & "Touchscreen_Update\PROG\Vlc.DotNet.Wpf.dll")
                        File.Copy(gWorkPath & "Crc32.NET.dll", sTargetPath & "Touchscreen_Update\PROG\Crc32.NET.dll")
                        My.Computer.FileSystem.CopyDirectory(gWorkPath & "libvlc\", sTargetPath & "Touchscreen_Update\PROG\libvlc\")
                        ' Creating a directory that already exists does nothing, so this is
                        ' harmless after the earlier creation of the same folder.
                        Directory.CreateDirectory(sTargetPath & "Touchscreen_Update\DATA\Datenbanken\")
                        File.Copy(gDataPath & "Datenbanken\BrauG3.db", sTargetPath & "Touchscreen_Update\DATA\Datenbanken\BrauG3.db")
                        File.Copy(gDataPath & "Datenbanken\ProdG3.db", sTargetPath & "Touchscreen_Update\DATA\Datenbanken\ProdG3.db")
                        File.Copy(gDataPath & "Datenbanken\TextG3.db", sTargetPath & "Touchscreen_Update\DATA\Datenbanken\TextG3.db")
                        ' Only the program branch adds a line to the touchscreen INFO.txt.
                        sConfig &= Auswahl.TypText & " " & Auswahl.SelectedItem & vbNewLine

                        ' The batch waits 5 seconds, copies MelreTro.exe on its own first, then
                        ' the rest of PROG with its subfolders. The /is and /it switches make
                        ' robocopy overwrite files even when they look the same.
                        sCallbatch &= "timeout 5" & vbNewLine
                        sCallbatch &= "robocopy %3\PROG\ %1\ MelreTro.exe /is /it" & vbNewLine
                        sCallbatch &= "robocopy %3\PROG\ %1\ /E /XF /XD" & vbNewLine
                    ElseIf Auswahl.TypText = gKonfTexteTable.Rows(249)(gLangString).ToString & ":" And Auswahl.SelectedItem <> "" Then
                        'Logo
                        bTouchScreenModified = True
                        ' The logo is a single file. Its DEL line clears the device's logo folder
                        ' first, and the DATA robocopy at the end copies the new file in.
                        Directory.CreateDirectory(sTargetPath & "Touchscreen_Update\DATA\Bilder\Logo\")
                        File.Copy(gDataPath & "Touchscreen\Bilder\Logo\" & Auswahl.SelectedItem, sTargetPath & "Touchscreen_Update\DATA\Bilder\Logo\" & Auswahl.SelectedItem)
                        sCallbatch &= "DEL %2\Bilder\Logo\*.* /Q" & vbNewLine
                    ElseIf Auswahl.TypText = gKonfTexteTable.Rows(250)(gLangString).ToString & ":" And Auswahl.SelectedItem <> "" Then
                        'Hintergrund
                        bTouchScreenModified = True
                        ' Same pattern as the logo, for the background picture.
                        Directory.CreateDirectory(sTargetPath & "Touchscreen_Update\DATA\Bilder\Hintergrund\")
                        File.Copy(gDataPath & "Touchscreen\Bilder\Hintergrund\" & Auswahl.SelectedItem, sTargetPath & "Touchscreen_Update\DATA\Bilder\Hintergrund\" & Auswahl.SelectedItem)
                        sCallbatch &= "DEL %2\Bilder\Hintergrund\*.* /Q" & vbNewLine
                    ElseIf Auswahl.TypText = gKonfTexteTable.Rows(251)(gLangString).ToString & ":" Then
                        'Diashow
                        bTouchScreenModified = True
                        ' Unlike the file selectors, this branch does not require a selected item.
                        ' With DiashowSubDir True, only the chosen subfolder's content goes into
                        ' Bilder\Diashow. Otherwise the whole Diashow folder is copied.
                        Directory.CreateDirectory(sTargetPath & "Touchscreen_Update\DATA\")

                        If Auswahl.DiashowSubDir = True Then
                            Functions.DirectoryCopy(gDataPath & "Touchscreen\Bilder\Diashow\" & Auswahl.SelectedItem, sTargetPath & "Touchscreen_Update\DATA\Bilder\Diashow\", True)
                        Else
                            Functions.DirectoryCopy(gDataPath & "Touchscreen\Bilder\Diashow\", sTargetPath & "Touchscreen_Update\DATA\Bilder\Diashow\", True)
                        End If

                        ' DEL with /Q deletes the files in that one folder without asking. The DEL
                        ' lines all come before the robocopy added after the loop, so old files
                        ' are cleared before new ones arrive.
                        sCallbatch &= "DEL %2\Bilder\Diashow\*.* /Q" & vbNewLine
                    ElseIf Auswahl.TypText = gKonfTexteTable.Rows(34)(gLangString).ToString & ":" Then
                        bTouchScreenModified = True
                        Directory.CreateDirectory(sTargetPath & "Touchscreen_Update\DATA\")

                        'Produkte
                        If Auswahl.DiashowSubDir = True Then
                            ' Same subfolder-or-whole-folder choice as the slide show, for product
                            ' pictures.
                            Functions.DirectoryCopy(gDataPath & "Touchscreen\Bilder\Produkte\" & Auswahl.SelectedItem, sTargetPath & "Touchscreen_Update\DATA\Bilder\Produkte\", True)
                        Else
                            Functions.DirectoryCopy(gDataPath & "Touchscreen\Bilder\Produkte\", sTargetPath & "Touchscreen_Update\DATA\Bilder\Produkte\", True)
                        End If

                        sCallbatch &= "DEL %2\Bilder\Produkte\*.* /Q" & vbNewLine
                    ElseIf Auswahl.TypText = gKonfTexteTable.Rows(236)(gLangString).ToString & ":" Then
                        bTouchScreenModified = True
                        Directory.CreateDirectory(sTargetPath & "Touchscreen_Update\DATA\")

                        'Direktwahlen
                        If Auswahl.DiashowSubDir = True Then
                            ' Same choice for the direct-selection pictures.
                            Functions.DirectoryCopy(gDataPath & "Touchscreen\Bilder\Direktwahlen\" & Auswahl.SelectedItem, sTargetPath & "Touchscreen_Update\DATA\Bilder\Direktwahlen\", True)
                        Else
                            Functions.DirectoryCopy(gDataPath & "Touchscreen\Bilder\Direktwahlen\", sTargetPath & "Touchscreen_Update\DATA\Bilder\Direktwahlen\", True)
                        End If

                        sCallbatch &= "DEL %2\Bilder\Direktwahlen\*.* /Q" & vbNewLine
                    ElseIf Auswahl.TypText = gKonfTexteTable.Rows(238)(gLangString).ToString & ":" And Auswahl.SelectedItem <> "" Then
                        'Video
                        bTouchScreenModified = True
                        ' A single video file is copied, and its DEL line clears the device's
                        ' video folder.
                        Directory.CreateDirectory(sTargetPath & "Touchscreen_Update\DATA\Video\")
                        File.Copy(gDataPath & "Touchscreen\Video\" & Auswahl.SelectedItem, sTargetPath & "Touchscreen_Update\DATA\Video\" & Auswahl.SelectedItem)
                        sCallbatch &= "DEL %2\Video\*.* /Q" & vbNewLine
                    ElseIf Auswahl.TypText = gKonfTexteTable.Rows(234)(gLangString).ToString & ":" Then
                        bTouchScreenModified = True
                        Directory.CreateDirectory(sTargetPath & "Touchscreen_Update\DATA\")

                        'Layout
                        If Auswahl.DiashowSubDir = True Then
                            ' Same choice for the layout pictures.
                            Functions.DirectoryCopy(gDataPath & "Touchscreen\Bilder\Layout\" & Auswahl.SelectedItem, sTargetPath & "Touchscreen_Update\DATA\Bilder\Layout\", True)
                        Else
                            Functions.DirectoryCopy(gDataPath & "Touchscreen\Bilder\Layout\", sTargetPath & "Touchscreen_Update\DATA\Bilder\Layout\", True)
                        End If
                        sCallbatch &= "DEL %2\Bilder\Layout\*.* /Q" & vbNewLine
                    ElseIf Auswahl.TypText = gKonfTexteTable.Rows(255)(gLangString).ToString & ":" Then
                        bTouchScreenModified = True
                        Directory.CreateDirectory(sTargetPath & "Touchscreen_Update\DATA\")

                        'Menu
                        If Auswahl.DiashowSubDir = True Then
                            ' The menu pictures are copied into Bilder\Seiten, not Bilder\Menu,
                            ' and the DEL line below clears that same Seiten folder.
                            Functions.DirectoryCopy(gDataPath & "Touchscreen\Bilder\Menu\" & Auswahl.SelectedItem, sTargetPath & "Touchscreen_Update\DATA\Bilder\Seiten\", True)
                        Else
                            Functions.DirectoryCopy(gDataPath & "Touchscreen\Bilder\Menu\", sTargetPath & "Touchscreen_Update\DATA\Bilder\Seiten\", True)
                        End If

                        sCallbatch &= "DEL %2\Bilder\Seiten\*.* /Q" & vbNewLine

                    End If
                End If
            Next

            'Infos anhängen
            File.WriteAllText(sTargetPath & "Touchscreen_Update\INFO.txt", sConfig)

            If bTouchScreenModified = True Then
                ' Copies the whole DATA tree into %2 after all DEL lines have run.
                sCallbatch &= "robocopy %3\DATA\ %2\ *.* /E /is /it" & vbNewLine
            End If

            sCallbatch &= "exit" & vbNewLine
            ' The checksum is computed over the batch text up to and including the "exit" line,
            ' then appended as a REM line. The REM line itself is not covered, so any check must
            ' recompute over the text that precedes it.
            sCallbatch &= "REM " & Functions.CalcChecksum(sCallbatch).ToString
            File.WriteAllText(sTargetPath & "Touchscreen_Update\update.bat", sCallbatch)

            ' The progress bar is again held full only while the success message is open.
            ProgressBar_USBUpdate.Value = 100
            MsgBox(gKonfTexteTable.Rows(126)(gLangString).ToString, MsgBoxStyle.OkOnly + MsgBoxStyle.Information, gKonfTexteTable.Rows(152)(gLangString).ToString)
            ProgressBar_USBUpdate.Value = 0

        End If

    End Sub

    ''' <summary>
    ''' Given to every page as a callback. It tells each tab's Touchscreen_Seite, always the tab's
    ''' first control, to reload its direct selections.
    ''' </summary>
    Public Sub ReloadDirektwahlen()
        For i As Integer = 0 To TabControl_Seiten.TabCount - 1
            CType(TabControl_Seiten.TabPages(i).Controls(0), Touchscreen_Seite).fReloadDirektwahlen()
        Next
    End Sub

    ''' <summary>
    ''' Sets every caption from gKonfTexteTable in the gLangString column. It also derives the
    ''' expected software name, searches for it, and builds the configuration line shown for the
    ''' export.
    ''' </summary>
    Public Sub fLoadTexte()

        'Tabpages
        Tab_USB_Update.Text = gKonfTexteTable.Rows(253)(gLangString).ToString
        Tab_Konfiguration.Text = gKonfTexteTable.Rows(1)(gLangString).ToString
        Tab_Einstellungen.Text = gKonfTexteTable.Rows(11)(gLangString).ToString

        'Tab_Konfiguration
        Label_Anzahl_Seiten.Text = gKonfTexteTable.Rows(235)(gLangString).ToString & ":"

        'Tab_Einstellungen
        Label_Werteingabe.Text = gKonfTexteTable.Rows(88)(gLangString).ToString & ":"

        'Tab_USB_Update
        Label_Konfiguration.Text = gKonfTexteTable.Rows(1)(gLangString).ToString & ":"
        Label_Software.Text = gKonfTexteTable.Rows(122)(gLangString).ToString & ":"

        'Software
        'Valrivan-Soll-SW
        actAutomatSW = ReplaceEx(fGetKonfVersion(), ".", ",", "_")
        ' The expected file name comes from fGetKonfVersion through two ReplaceEx calls and ends
        ' in ".bin". It must equal a file name returned by Dir for the export to be allowed.
        actAutomatSW = ReplaceEx(actAutomatSW, "C", "B") & ".bin"

        'Valrivan-Soll-SW suchen
        Label_SwUSBUpdate.Text = ""
        ' Dir with a pattern starts the search, and Dir() with no argument returns the next match.
        ' Both return bare file names, and "" when done. If nothing matches, the label stays "".
        Dim sFilname As String = Dir(gWorkPath & "Software\*.bin")
        Do While sFilname <> ""
            If actAutomatSW = sFilname Then
                Label_SwUSBUpdate.Text = sFilname
            End If
            sFilname = Dir()
        Loop

        'Soll-Valrivan-Konfiguration
        Dim location As String
        ' Standort is stored as bytes and decoded with Encoding.Default. A DBNull becomes an empty
        ' text.
        If Not IsDBNull(T_DatabaseTableAdapter.GetData.Rows(0).Item("Standort")) Then
            location = Encoding.Default.GetString(T_DatabaseTableAdapter.GetData.Rows(0).Item("Standort"))
        Else
            location = ""
        End If

        ' Joins name, location, description, date, time and the version over all three databases
        ' with " \ ". This string goes into the root INFO.txt.
        Label_KonfUSBUpdate.Text = T_DatabaseTableAdapter.GetData.Rows(0).Item("Name") & " \ " & location & " \ " & T_DatabaseTableAdapter.GetData.Rows(0).Item("Beschreibung") & " \ " & T_DatabaseTableAdapter.GetData.Rows(0).Item("Datum") & " \ " & T_DatabaseTableAdapter.GetData.Rows(0).Item("Zeit") & " \ " & fGetKonfigurationsVersion(BrauConn, ProdConn, TextConn)

        GroupBox_USBUpdate.Text = gKonfTexteTable.Rows(121)(gLangString).ToString

        'Systemparameter
        'DataGrid_Parameter
        GroupBox_Systemparameter.Text = gKonfTexteTable.Rows(233)(gLangString).ToString & " " & gKonfTexteTable.Rows(83)(gLangString).ToString
        ' The grid columns are addressed by the names that fLoad_ParameterTabelle gives its
        ' DataTable.
        DataGrid_Parameter.Columns("PAR_Nb").HeaderText = gKonfTexteTable.Rows(21)(gLangString).ToString
        DataGrid_Parameter.Columns("PAR_Beschreibung").HeaderText = gKonfTexteTable.Rows(23)(gLangString).ToString
        DataGrid_Parameter.Columns("PAR_Klasse").HeaderText = gKonfTexteTable.Rows(40)(gLangString).ToString
        DataGrid_Parameter.Columns("PAR_Wert").HeaderText = gKonfTexteTable.Rows(88)(gLangString).ToString
        DataGrid_Parameter.Columns("PAR_Default").HeaderText = gKonfTexteTable.Rows(300)(gLangString).ToString
        DataGrid_Parameter.Columns("PAR_Einheit").HeaderText = gKonfTexteTable.Rows(186)(gLangString).ToString

        'Buttons
        Button_Speichern.Text = gKonfTexteTable.Rows(32)(gLangString).ToString

        Label_Seite.Text = gKonfTexteTable.Rows(219)(gLangString).ToString & ":"

    End Sub

    ''' <summary>
    ''' Builds a display table of the class-6 parameters. For parameters flagged Auswahl, value and
    ''' default are shown as texts from T_ParVals looked up by number and value. Other parameters
    ''' show the plain numbers. Parameter 120 is listed only for an Administrator login.
    ''' </summary>
    Public Function fLoad_ParameterTabelle() As DataView

        Dim dtTable As New DataTable
        Dim dtTexte As New DataSet_Konfigurator.T_ParTextsDataTable
        Dim dtPar As New DataSet_BrauG3.T_ParDataTable
        Dim iCount As Integer
        Dim iRow As Integer
        Dim dvPar As New DataView
        Dim iIndex As Integer


        'Paramter auswählen (ParClass ist Touchscreen Parameter)
        dtPar = T_ParTableAdapter.GetRowsByParClass(6)

        'Table definieren
        dtTable.Columns.Add("PAR_Nb", GetType(Integer))
        dtTable.Columns.Add("PAR_Beschreibung", Type.GetType("System.String"))
        dtTable.Columns.Add("PAR_Klasse", Type.GetType("System.String"))
        dtTable.Columns.Add("PAR_Wert", Type.GetType("System.String"))
        dtTable.Columns.Add("PAR_Default", Type.GetType("System.String"))
        dtTable.Columns.Add("PAR_Einheit", Type.GetType("System.String"))

        'Parametertabelle Auswahl
        iIndex = 0

        For iCount = 0 To dtPar.Rows.Count - 1
            ' Keeps a row unless its ParNb is 120 and the login is not Administrator. Example:
            ' with a Kunde login, parameter 120 is skipped and every other parameter is kept.
            If (gLogin = eLogin.Administrator And dtPar.Rows(iCount).Item("ParNb") = 120) _
                Or dtPar.Rows(iCount).Item("ParNb") <> 120 Then

                'Eine Zeile dazu hängen
                dtTable.Rows.Add()
                'Parameter Nummer
                dtTable.Rows(iIndex).Item("PAR_Nb") = dtPar.Rows(iCount).Item("ParNb")

                'Table mit Texten, Einheit und Flag Auswahl lesen
                dtTexte = T_ParTextsTableAdapter.GetRowByParNb(dtPar.Rows(iCount).Item("ParNb"))
                'Parameter Beschreibung
                dtTable.Rows(iIndex).Item("PAR_Beschreibung") = dtTexte.Rows(0)(gLangString).ToString
                'Parameter Class
                dtTable.Rows(iIndex).Item("PAR_Klasse") = T_ParClassesTableAdapter.GetRowByNb(dtPar.Rows(iCount).Item("ParClass")).Rows(0)(gLangString).ToString
                'Parameter Einheit
                dtTable.Rows(iIndex).Item("PAR_Einheit") = dtTexte.Rows(0)("Einheit")

                'Parameterwert auflisten
                iRow = dtPar.Rows(iCount).Item("ParVal")
                ' For selection parameters the stored value is a key into T_ParVals, not a number
                ' to show.
                If dtTexte.Rows(0)("Auswahl") = True Then
                    dtTable.Rows(iIndex).Item("PAR_Wert") = T_ParValsTableAdapter.GetRowByParNbAndParVal(dtPar.Rows(iCount).Item("ParNb"), iRow).Rows(0)(gLangString).ToString
                Else
                    dtTable.Rows(iIndex).Item("PAR_Wert") = dtPar.Rows(iCount).Item("ParVal")
                End If

                'Parameter Default
                If dtTexte.Rows(0)("Auswahl") = True Then
                    ' The default is resolved in the same way, using the Default column as the
                    ' value.
                    dtTable.Rows(iIndex).Item("PAR_Default") = T_ParValsTableAdapter.GetRowByParNbAndParVal(dtPar.Rows(iCount).Item("ParNb"), dtTexte.Rows(0)("Default")).Rows(0)(gLangString).ToString
                Else
                    dtTable.Rows(iIndex).Item("PAR_Default") = dtTexte.Rows(0)("Default").ToString
                End If

                ' iIndex counts only the rows added, so it lags iCount after a skipped parameter.
                ' Example: if the second of three rows is skipped, the third is written to index
                ' 1.
                iIndex = iIndex + 1
            End If
        Next

        dtTable.TableName = "PAR_Table"
        ' The view has no sort or filter, so its rows keep the order of the table.
        dvPar.Table = dtTable

        Return dvPar

    End Function

    ''' <summary>
    ''' Reads the parameter number from CurrentRow rather than from e.RowIndex.
    ''' </summary>
    Private Sub DataGrid_Parameter_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGrid_Parameter.CellClick

        Dim ParNb As Integer = DataGrid_Parameter.CurrentRow.Cells("PAR_Nb").Value
        fLade_ParameterWerte(ParNb)

    End Sub

    ''' <summary>
    ''' The list box is owner-drawn, and fDrawListbox paints each entry.
    ''' </summary>
    Private Sub ListBox_Auswahl_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles ListBox_Auswahl.DrawItem

        fDrawListbox(ListBox_Auswahl, e)

    End Sub

    ''' <summary>
    ''' For selection parameters it lists all option texts and selects the entry at the stored
    ''' value. That requires entry n to be the text for value n. Otherwise the number is shown in
    ''' the text box. It always returns 1.
    ''' </summary>
    Public Function fLade_ParameterWerte(ByVal ParNb As Integer) As Integer

        Dim iParVal As Integer
        Dim ParValText As String
        Dim iParValCount As Integer

        iParVal = T_ParTableAdapter.GetRowByParNb(ParNb).Rows(0).Item("ParVal")

        ListBox_Auswahl.Items.Clear()

        'Flag Auswahl?
        If T_ParTextsTableAdapter.GetRowByParNb(ParNb).Rows(0)("Auswahl") = True Then
            ListBox_Auswahl.BackColor = Color_Field_Enabled
            ListBox_Auswahl.Enabled = True
            'Aktuelle Bezeichnungen in Listbox laden
            For iParValCount = 0 To T_ParValsTableAdapter.GetCountOfRowsByParNb(ParNb) - 1
                ParValText = fGetParValText(ParNb, iParValCount)
                ListBox_Auswahl.Items.Add(ParValText)
            Next

            fSetHorizontalScrollbar(ListBox_Auswahl)
            ' The stored value must be below the option count, because a ListBox throws for a
            ' SelectedIndex past its last entry.
            ListBox_Auswahl.SelectedIndex = iParVal

            TextBox_Wert.Text = ""
            ' While the list is active, the text box is cleared and disabled, so only
            ' ListBox_Auswahl_Click writes a value.
            TextBox_Wert.Enabled = False
        Else
            TextBox_Wert.Enabled = True
            TextBox_Wert.Text = iParVal.ToString

            ListBox_Auswahl.Enabled = False
            ListBox_Auswahl.BackColor = Color_Field_Disabled
            ' The disabled list box also loses its horizontal scrollbar, which
            ' fSetHorizontalScrollbar may have switched on.
            ListBox_Auswahl.HorizontalScrollbar = False

        End If

        Return 1

    End Function

    ''' <summary>
    ''' After sorting, the current row may point to another parameter, so its values are reloaded.
    ''' </summary>
    Private Sub DataGrid_Parameter_Sorted(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGrid_Parameter.Sorted

        Dim ParNb As Integer = DataGrid_Parameter.CurrentRow.Cells("PAR_Nb").Value
        fLade_ParameterWerte(ParNb)

    End Sub

    Private Sub TextBox_Wert_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox_Wert.KeyDown

        If e.KeyCode = Keys.Enter Then
            Dim ParNb As Integer = DataGrid_Parameter.CurrentRow.Cells("PAR_Nb").Value
            Dim ParVal As Integer = If(IsNumeric(TextBox_Wert.Text), CInt(TextBox_Wert.Text), 0)
            ' fValidateParValue returns True for a rejected value. So False means "save" here, and
            ' in Validating the result goes straight into e.Cancel. Text that is not a number saves
            ' nothing.
            If IsNumeric(TextBox_Wert.Text) AndAlso fValidateParValue(ParNb, ParVal) = False Then
                ' The database is written first, then the grid cell is updated with the typed
                ' text, so the grid does not need rebuilding.
                T_ParTableAdapter.UpdateParValByParNb(ParVal, ParNb)
                DataGrid_Parameter.CurrentRow.Cells("PAR_Wert").Value = TextBox_Wert.Text
            End If
        End If

    End Sub

    ''' <summary>
    ''' Stores the list index as the parameter value, matching the index-equals-value rule in
    ''' fLade_ParameterWerte. Example: clicking the third entry stores 2.
    ''' </summary>
    Private Sub ListBox_Auswahl_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox_Auswahl.Click

        Dim ParNb As Integer = DataGrid_Parameter.CurrentRow.Cells("PAR_Nb").Value
        T_ParTableAdapter.UpdateParValByParNb(ListBox_Auswahl.SelectedIndex, ParNb)
        DataGrid_Parameter.CurrentRow.Cells("PAR_Wert").Value = ListBox_Auswahl.SelectedItem

    End Sub

    ''' <summary>
    ''' Uses the same parsing and fValidateParValue check as the Enter handler, so leaving the box
    ''' and pressing Enter agree on what is valid.
    ''' </summary>
    Private Sub TextBox_Wert_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox_Wert.Validating

        Dim ParNb As Integer = DataGrid_Parameter.CurrentRow.Cells("PAR_Nb").Value
        Dim ParVal As Integer = If(IsNumeric(TextBox_Wert.Text), CInt(TextBox_Wert.Text), 0)

        ' Text that is not a number keeps the focus in the box, without a message.
        e.Cancel = Not IsNumeric(TextBox_Wert.Text) OrElse fValidateParValue(ParNb, ParVal)

    End Sub

    ''' <summary>
    ''' Swaps the selected page with the one to its left in all four tables. Page number 0 serves as
    ''' a temporary number. Example: with tab index 2 selected, page 3 becomes 0, page 2 becomes 3,
    ''' then 0 becomes 2. Without the temporary step, the second update would also catch the rows
    ''' just renumbered. No real page may use number 0.
    ''' </summary>
    Private Sub Button_Seite_Links_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Seite_Links.Click

        Dim iSeiteRechts As Integer
        Dim iSeiteLinks As Integer

        'Nur wenn nicht ganz links
        If TabControl_Seiten.SelectedIndex > 0 Then

            'Seiten tauschen: Gemäss Tabpage selektierten Index tauschen (SiteNbDB = TabIndex +1)
            iSeiteRechts = TabControl_Seiten.SelectedIndex + 1
            iSeiteLinks = iSeiteRechts - 1

            'Tauschen in Tabelle T_Touch_Seiten
            T_Touch_SeitenTableAdapter.UpdateSiteNbBySiteNb(0, iSeiteRechts)
            T_Touch_SeitenTableAdapter.UpdateSiteNbBySiteNb(iSeiteRechts, iSeiteLinks)
            T_Touch_SeitenTableAdapter.UpdateSiteNbBySiteNb(iSeiteLinks, 0)

            'Tauschen im Tabelle T_Touch_Layout
            T_Touch_LayoutAdapter.UpdateSiteNbBySiteNb(0, iSeiteRechts)
            T_Touch_LayoutAdapter.UpdateSiteNbBySiteNb(iSeiteRechts, iSeiteLinks)
            T_Touch_LayoutAdapter.UpdateSiteNbBySiteNb(iSeiteLinks, 0)

            'Tausch im Tabelle T_Touch_Direktwahl 
            T_Touch_DirektwahlAdapter.UpdateSiteNbBySiteNb(0, iSeiteRechts)
            T_Touch_DirektwahlAdapter.UpdateSiteNbBySiteNb(iSeiteRechts, iSeiteLinks)
            T_Touch_DirektwahlAdapter.UpdateSiteNbBySiteNb(iSeiteLinks, 0)

            'Tausch im Tabelle T_Touch_Vorwahl 
            T_Touch_VorwahlAdapter.UpdateSiteNbBySiteNb(0, iSeiteRechts)
            T_Touch_VorwahlAdapter.UpdateSiteNbBySiteNb(iSeiteRechts, iSeiteLinks)
            T_Touch_VorwahlAdapter.UpdateSiteNbBySiteNb(iSeiteLinks, 0)

            'Umladen Tabpage
            ReloadTouchPage(iSeiteLinks)
            ReloadTouchPage(iSeiteRechts)

            'Tabindex tauschen
            TabControl_Seiten.TabPages(iSeiteLinks - 1).Refresh()
            ' Selecting the left tab keeps the moved page selected at its new position.
            TabControl_Seiten.SelectedIndex = iSeiteLinks - 1
        End If

    End Sub

    ''' <summary>
    ''' Mirror of the left move. Here the upper bound is the database row count minus one, not the
    ''' tab count. Example: with 4 pages and tab index 3 selected, 3 &lt; 3 fails and nothing moves.
    ''' </summary>
    Private Sub Button_Seite_Rechts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Seite_Rechts.Click

        Dim iSeiteLinks As Integer
        Dim iSeiteRechts As Integer
        Dim iSelTab As Long = TabControl_Seiten.SelectedIndex
        Dim isMax As Long?

        'Nur wenn nicht ganz rechts
        isMax = T_Touch_SeitenTableAdapter.GetCountOfRows - 1
        If iSelTab < isMax Then
            iSeiteLinks = TabControl_Seiten.SelectedIndex + 1
            iSeiteRechts = iSeiteLinks + 1

            'Tauschen in Tabelle T_Touch_Seiten
            T_Touch_SeitenTableAdapter.UpdateSiteNbBySiteNb(0, iSeiteLinks)
            T_Touch_SeitenTableAdapter.UpdateSiteNbBySiteNb(iSeiteLinks, iSeiteRechts)
            T_Touch_SeitenTableAdapter.UpdateSiteNbBySiteNb(iSeiteRechts, 0)

            'Tauschen im Tabelle T_Touch_Layout
            T_Touch_LayoutAdapter.UpdateSiteNbBySiteNb(0, iSeiteLinks)
            T_Touch_LayoutAdapter.UpdateSiteNbBySiteNb(iSeiteLinks, iSeiteRechts)
            T_Touch_LayoutAdapter.UpdateSiteNbBySiteNb(iSeiteRechts, 0)

            'Tausch im Tabelle T_Touch_Direktwahl 
            T_Touch_DirektwahlAdapter.UpdateSiteNbBySiteNb(0, iSeiteLinks)
            T_Touch_DirektwahlAdapter.UpdateSiteNbBySiteNb(iSeiteLinks, iSeiteRechts)
            T_Touch_DirektwahlAdapter.UpdateSiteNbBySiteNb(iSeiteRechts, 0)

            'Tausch im Tabelle T_Touch_Vorwahl 
            T_Touch_VorwahlAdapter.UpdateSiteNbBySiteNb(0, iSeiteLinks)
            T_Touch_VorwahlAdapter.UpdateSiteNbBySiteNb(iSeiteLinks, iSeiteRechts)
            T_Touch_VorwahlAdapter.UpdateSiteNbBySiteNb(iSeiteRechts, 0)

            'Umladen Tabpage
            ReloadTouchPage(iSeiteRechts)
            ReloadTouchPage(iSeiteLinks)

            'Tabindex tauschen
            TabControl_Seiten.SelectedIndex = iSeiteRechts - 1
        End If


    End Sub

    Private Sub Picture_Help_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Picture_Help.Click

        ' Process.Start with a file path opens the PDF in the program associated with that file
        ' type.
        System.Diagnostics.Process.Start(gDataPath & "Dokumentation\Funktionen\Valrivan_USB_Update_Description.pdf")
    End Sub

End Class
