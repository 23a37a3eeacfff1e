Imports System.IO
Imports System.Configuration.Install
Imports System.ComponentModel
Imports System.Reflection


''' <summary>
''' RunInstaller(True) lets the installation tools find and run this class.
''' </summary>
<RunInstaller(True)> _
Public Class Installer
    Inherits System.Configuration.Install.Installer

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Starts and ends with a backslash because it is appended to a special folder path. All
    ''' relative paths end in a backslash and are concatenated without a separator.
    ''' </summary>
    Public Const cPATH_DATA_ROOT As String = "\Valrivan\Konfigurator\"

    ' Pfade relativ zu Applikationsverzeichnis
    '------------------------------------------
    Public Const cPATH_SW As String = "Software\"
    Public Const cPATH_DATENBANKEN As String = "Datenbanken\"
    '
    Public Const cPATH_DOKUMENTATION As String = "Dokumentation\"
    Public Const cPATH_BILDER As String = "Dokumentation\Bilder\"
    Public Const cPATH_FUNKTIONEN As String = "Dokumentation\Funktionen\"
    '
    Public Const cPATH_KONFIGURATION_SEND As String = "FTP\Konf_Send\"
    Public Const cPATH_KONFIGURATION_RECEIVE As String = "FTP\Konf_Receive\"
    Public Const cPATH_KONFIGURATION_BACKUP As String = "FTP\Konf_Backup\"
    '
    Public Const cPATH_ARCHIV_KONFIGURATION As String = "Archive\Konfiguration\"
    Public Const cPATH_ARCHIV_BACKUP As String = "Archive\Backups\"
    Public Const cPATH_ARCHIV_PRODUKTE As String = "Archive\Produkte\"
    Public Const cPATH_ARCHIV_TEXTE As String = "Archive\Texte\"
    '
    Public Const cPATH_UPDATE As String = "Update\"
    Public Const cPATH_UPDATE_DATENBANKEN As String = "Update\Datenbanken\"
    Public Const cPATH_UPDATE_PRODUKTE As String = "Update\Produkte\"
    Public Const cPATH_UPDATE_KONFIGURATION As String = "Update\Konfigurationen\"
    Public Const cPATH_UPDATE_TEXTE As String = "Update\Texte\"
    Public Const cPATH_UPDATE_BILDER As String = "Update\Dokumentation\Bilder\"
    Public Const cPATH_UPDATE_FUNKTIONEN As String = "Update\Dokumentation\Funktionen\"
    '
    Public Const cPATH_TOUCH_BILDER As String = "Touchscreen\Bilder\"
    Public Const cPATH_TOUCH_VIDEO As String = "Touchscreen\Video\"
    Public Const cPATH_TOUCH_BILDER_DIREKTWAHLEN As String = "Touchscreen\Bilder\Direktwahlen\"
    Public Const cPATH_TOUCH_BILDER_LAYOUT As String = "Touchscreen\Bilder\Layout\"
    Public Const cPATH_TOUCH_BILDER_PRODUKTE As String = "Touchscreen\Bilder\Produkte\"
    Public Const cPATH_TOUCH_BILDER_LOGO As String = "Touchscreen\Bilder\Logo\"
    Public Const cPATH_TOUCH_BILDER_HINTERGRUND As String = "Touchscreen\Bilder\Hintergrund\"
    Public Const cPATH_TOUCH_BILDER_DIASHOW As String = "Touchscreen\Bilder\Diashow\"
    Public Const cPATH_TOUCH_BILDER_SEITEN As String = "Touchscreen\Bilder\Seiten\"
    Public Const cPATH_TOUCH_BILDER_MENU As String = "Touchscreen\Bilder\Menu\"
    '
    Public Const cPATH_STANDARD As String = "Standard\"
    Public Const cPATH_VARIANT1 As String = "Variant1\" ' Aktuell nur für Layout

    '----------------------------------------
    Public Const cPATH_UPDATE_TOUCH_BILDER_DIREKTWAHLEN As String = "Update\Touchscreen\Bilder\Direktwahlen\"
    Public Const cPATH_UPDATE_TOUCH_BILDER_LAYOUT As String = "Update\Touchscreen\Bilder\Layout\"
    Public Const cPATH_UPDATE_TOUCH_BILDER_PRODUKTE As String = "Update\Touchscreen\Bilder\Produkte\"
    Public Const cPATH_UPDATE_TOUCH_BILDER_LOGO As String = "Update\Touchscreen\Bilder\Logo\"
    Public Const cPATH_UPDATE_TOUCH_BILDER_HINTERGRUND As String = "Update\Touchscreen\Bilder\Hintergrund\"
    Public Const cPATH_UPDATE_TOUCH_BILDER_MENU As String = "Update\Touchscreen\Bilder\Menu\"

    ' Pfade und Konstanten
    '---------------------------
    Public Const cNAME_PRODG3_DB As String = "ProdG3.db"
    Public Const cNAME_BRAUG3_DB As String = "BrauG3.db"
    Public Const cNAME_TEXTG3_DB As String = "TextG3.db"
    Public Const cNAME_KONFIGURATOR_DB As String = "Konfigurator.db"
    Public Const cNAME_KONFIGURATOR_ALT_DB As String = "Konfigurator_alt.db"
    Public Const cNAME_PRODUKTE_ARCHIV As String = "Produkte_Archiv.db"    ' Wird wahrscheinlich nicht gebraucht
    Public Const cNAME_TEXTE_ARCHIV As String = "Texte_Archiv.db"      ' Wird wahrscheinlich nicht gebraucht
    Public Const cNAME_BRAUG3_BACKUP As String = "BrauG3_Backup.db"      ' Wird wahrscheinlich nicht gebraucht
    Public Const cNAME_PRODG3_BACKUP As String = "ProdG3_Backup.db"     ' Wird wahrscheinlich nicht gebraucht
    '
    Public Const cNAME_UPDATE_INFO As String = "Update_Info.txt"

    ''' <summary>
    ''' Basis is 0 and Kunde is 1, and they are compared with the Typ column of T_Database.
    ''' </summary>
    Public Enum eKonfTyp As Integer
        Basis
        Kunde
    End Enum

    Private gDataPath As String
    Private gWorkPath As String

    Public Sub New()
        MyBase.New()

        'Dieser Aufruf ist für den Komponenten-Designer erforderlich.
        InitializeComponent()
    End Sub

    'Installer überschreibt den Löschvorgang zum Bereinigen der Komponentenliste.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
    End Sub

    Public Overrides Sub Install(ByVal stateSaver As System.Collections.IDictionary)
        MyBase.Install(stateSaver)
        ' Get current executeable directory
        gWorkPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location) & "\"
        ' This must run first because it sets gDataPath, which every step below uses.
        handleDataFilesDirectory()

        ' The current database is kept as Konfigurator_alt.db, overwriting an earlier copy. Then
        ' it is removed, so when the update folder has no Konfigurator.db, only the _alt copy
        ' remains.
        If File.Exists(gDataPath & cPATH_DATENBANKEN & cNAME_KONFIGURATOR_DB) Then
            File.Copy(gDataPath & cPATH_DATENBANKEN & cNAME_KONFIGURATOR_DB, gDataPath & cPATH_DATENBANKEN & cNAME_KONFIGURATOR_ALT_DB, True)
            File.Delete(gDataPath & cPATH_DATENBANKEN & cNAME_KONFIGURATOR_DB)
        End If

        ' Konfigurator.db in the update folder is the signal to refresh databases, archives,
        ' manuals and touchscreen pictures.
        If File.Exists(gWorkPath & cPATH_UPDATE_DATENBANKEN & cNAME_KONFIGURATOR_DB) Then
            UpdateRest()
        End If

    End Sub


    Public Overrides Sub Commit(ByVal stateSaver As IDictionary)

        MyBase.Commit(stateSaver)

        ' Get Path data files (after installation) : C:\Dokumente und Einstellungen\All Users\Dokumente\Valrivan\Konfigurator
        gDataPath = Environment.GetFolderPath(Environment.SpecialFolder.CommonDocuments) & cPATH_DATA_ROOT
        gWorkPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location) & "\"

        ' Während der Installation werden die Files nach c:\Users\All Users\Dokumente\Valrivan\Konfigurator kopiert
        '   Update Files abfragen in beide Verzeichnisse also doppelt: c:\Users\All Users\Dokumente\Valrivan\Konfigurator\Archive\ ..
        '                                                         und: c:\Users\...\AppData\Roaming\Valrivan\Konfigurator\archive\..


        '   Konfigurationen in Update nach Updatebare Daten durchsuchen, und nach Update- und Archive anpassen

        UpdateConfigsAndPictures()

    End Sub

    '-------------------------------------------------------------------------------------------------------------------------

    ' Geht bis jetzt nur zum c:\tmp nicht nach c:\Dokumente und Einstellungen
    ' Hier Alles was nach einer Installation noch kopiert werden muss
    '----------------
    Public Function UpdateRest() As Integer

        Dim tblDatabase As New DataSet_BrauG3TableAdapters.T_DatabaseTableAdapter
        Dim tblConnection As New Devart.Data.SQLite.SQLiteConnection

        Dim sFile, sFolder As String

        ' Databases in Datenbanken kopieren
        '----------------------------------------------------------------
        sFile = Dir(gWorkPath & cPATH_UPDATE_DATENBANKEN & "*.db")
        ' Dir returns an empty string when nothing matches, so the loop then runs zero times.
        If sFile.Count > 0 Then
            While sFile <> ""
                ' The target is deleted first because File.Copy without overwrite throws if the
                ' file exists.
                If File.Exists(gDataPath & cPATH_DATENBANKEN & sFile) Then
                    File.Delete(gDataPath & cPATH_DATENBANKEN & sFile)
                End If
                File.Copy(gWorkPath & cPATH_UPDATE_DATENBANKEN & sFile, gDataPath & cPATH_DATENBANKEN & sFile)
                sFile = Dir()
            End While
        End If


        ' Alte Archivfiles in Update-Konfiguration löschen
        '--------------------------------------------------
        ' Alle Produkte_Archiv.db löschen
        sFile = Dir(gDataPath & cPATH_ARCHIV_PRODUKTE & "*.db")
        While sFile <> ""
            File.Delete(gDataPath & cPATH_ARCHIV_PRODUKTE & sFile)
            sFile = Dir()
        End While


        sFile = Dir(gWorkPath & cPATH_UPDATE_PRODUKTE & "*.db")
        If sFile.Count > 0 Then
            While sFile <> ""
                File.Copy(gWorkPath & cPATH_UPDATE_PRODUKTE & sFile, gDataPath & cPATH_ARCHIV_PRODUKTE & sFile)
                sFile = Dir()
            End While
        End If

        ' Alle Texte_Archiv.db löschen
        sFile = Dir(gDataPath & cPATH_ARCHIV_TEXTE & "*.db")
        While sFile <> ""
            File.Delete(gDataPath & cPATH_ARCHIV_TEXTE & sFile)
            sFile = Dir()
        End While

        sFile = Dir(gWorkPath & cPATH_UPDATE_TEXTE & "*.db")
        If sFile.Count > 0 Then
            While sFile <> ""
                File.Copy(gWorkPath & cPATH_UPDATE_TEXTE & sFile, gDataPath & cPATH_ARCHIV_TEXTE & sFile)
                sFile = Dir()
            End While
        End If

        ' Update Operation instructions in \Valrivan\Konfigurator\Archive\Konfiguration
        '-------------------------------------------------------------------------------
        sFile = Dir(gWorkPath & cPATH_UPDATE_FUNKTIONEN & "*.*")
        ' Manuals are replaced only when the update folder holds at least one file; otherwise the
        ' installed ones stay.
        If sFile.Count > 0 Then
            sFolder = Dir(gDataPath & cPATH_FUNKTIONEN & "*.*")
            While sFolder <> ""
                File.Delete(gDataPath & cPATH_FUNKTIONEN & sFolder)
                sFolder = Dir()
            End While
            sFolder = Dir(gWorkPath & cPATH_UPDATE_FUNKTIONEN & "*.*")
            While sFolder <> ""
                File.Copy(gWorkPath & cPATH_UPDATE_FUNKTIONEN & sFolder, gDataPath & cPATH_FUNKTIONEN & sFolder)
                sFolder = Dir()
            End While
        End If


        ' Update TouchScreen pictures
        '------------------------------
        ' TouchScreen --> Seiten löschen -> wird von Konfig neu erstellt
        If Directory.Exists(gDataPath & cPATH_TOUCH_BILDER_SEITEN) Then
            ' The whole Seiten tree is removed; per the comment above, the configurator builds it
            ' again.
            Directory.Delete(gDataPath & cPATH_TOUCH_BILDER_SEITEN, True)
        End If

        ' Menü-Bilder
        sFile = Dir(gDataPath & cPATH_TOUCH_BILDER_MENU & cPATH_STANDARD & "*.png")
        While sFile <> ""
            File.Delete(gDataPath & cPATH_TOUCH_BILDER_MENU & cPATH_STANDARD & sFile)
            sFile = Dir()
        End While
        '

        sFile = Dir(gWorkPath & cPATH_UPDATE_TOUCH_BILDER_MENU & "*.png")
        While sFile <> ""
            ' Menu pictures come from the update root but go into Menu\Standard.
            File.Copy(gWorkPath & cPATH_UPDATE_TOUCH_BILDER_MENU & sFile, gDataPath & cPATH_TOUCH_BILDER_MENU & cPATH_STANDARD & sFile)
            sFile = Dir()
        End While
        ' Direktwahl-Bilder nach Direktwahlen\Standard
        '--------------------------------------------
        sFile = Dir(gDataPath & cPATH_TOUCH_BILDER_DIREKTWAHLEN & "*.jpg")
        ' Old jpg files at the Direktwahlen root are removed too, since new ones now go to
        ' Direktwahlen\Standard.
        While sFile <> ""
            File.Delete(gDataPath & cPATH_TOUCH_BILDER_DIREKTWAHLEN & sFile)
            sFile = Dir()
        End While

        sFile = Dir(gDataPath & cPATH_TOUCH_BILDER_DIREKTWAHLEN & cPATH_STANDARD & "*.jpg")
        While sFile <> ""
            File.Delete(gDataPath & cPATH_TOUCH_BILDER_DIREKTWAHLEN & cPATH_STANDARD & sFile)
            sFile = Dir()
        End While

        sFile = Dir(gWorkPath & cPATH_UPDATE_TOUCH_BILDER_DIREKTWAHLEN & "*.jpg")
        While sFile <> ""
            File.Copy(gWorkPath & cPATH_UPDATE_TOUCH_BILDER_DIREKTWAHLEN & sFile, gDataPath & cPATH_TOUCH_BILDER_DIREKTWAHLEN & cPATH_STANDARD & sFile)
            sFile = Dir()
        End While

        ' Alle Layout-Bilder in Layout\Standard
        '------------------------------------------
        sFile = Dir(gDataPath & cPATH_TOUCH_BILDER_LAYOUT & "*.png")
        While sFile <> ""
            File.Delete(gDataPath & cPATH_TOUCH_BILDER_LAYOUT & sFile)
            sFile = Dir()
        End While

        sFile = Dir(gDataPath & cPATH_TOUCH_BILDER_LAYOUT & cPATH_STANDARD & "*.png")
        While sFile <> ""
            File.Delete(gDataPath & cPATH_TOUCH_BILDER_LAYOUT & cPATH_STANDARD & sFile)
            sFile = Dir()
        End While

        ' Unlike the other picture groups, the update source for layouts already has Standard and
        ' Variant1 subfolders.
        sFile = Dir(gWorkPath & cPATH_UPDATE_TOUCH_BILDER_LAYOUT & cPATH_STANDARD & "*.png")
        While sFile <> ""
            File.Copy(gWorkPath & cPATH_UPDATE_TOUCH_BILDER_LAYOUT & cPATH_STANDARD & sFile, gDataPath & cPATH_TOUCH_BILDER_LAYOUT & cPATH_STANDARD & sFile)
            sFile = Dir()
        End While

        ' Alle Layout-Bilder in Layout\Variant1
        '-------------------------------------------
        sFile = Dir(gDataPath & cPATH_TOUCH_BILDER_LAYOUT & cPATH_VARIANT1 & "*.png")
        While sFile <> ""
            File.Delete(gDataPath & cPATH_TOUCH_BILDER_LAYOUT & cPATH_VARIANT1 & sFile)
            sFile = Dir()
        End While

        sFile = Dir(gWorkPath & cPATH_UPDATE_TOUCH_BILDER_LAYOUT & cPATH_VARIANT1 & "*.png")
        While sFile <> ""
            File.Copy(gWorkPath & cPATH_UPDATE_TOUCH_BILDER_LAYOUT & cPATH_VARIANT1 & sFile, gDataPath & cPATH_TOUCH_BILDER_LAYOUT & cPATH_VARIANT1 & sFile)
            sFile = Dir()
        End While

        ' Alle Produkt-Bilder
        '----------------------
        sFile = Dir(gDataPath & cPATH_TOUCH_BILDER_PRODUKTE & "*.jpg")
        While sFile <> ""
            File.Delete(gDataPath & cPATH_TOUCH_BILDER_PRODUKTE & sFile)
            sFile = Dir()
        End While

        sFile = Dir(gDataPath & cPATH_TOUCH_BILDER_PRODUKTE & cPATH_STANDARD & "*.jpg")
        While sFile <> ""
            File.Delete(gDataPath & cPATH_TOUCH_BILDER_PRODUKTE & cPATH_STANDARD & sFile)
            sFile = Dir()
        End While

        sFile = Dir(gWorkPath & cPATH_UPDATE_TOUCH_BILDER_PRODUKTE & "*.jpg")
        While sFile <> ""
            File.Copy(gWorkPath & cPATH_UPDATE_TOUCH_BILDER_PRODUKTE & sFile, gDataPath & cPATH_TOUCH_BILDER_PRODUKTE & cPATH_STANDARD & sFile)
            sFile = Dir()
        End While

        ' Alle Logo-Bilder
        '--------------------
        sFile = Dir(gWorkPath & cPATH_UPDATE_TOUCH_BILDER_LOGO & "*.png")
        While sFile <> ""
            ' Logos are copied only when missing and never deleted, so an existing logo with the
            ' same name is kept.
            If Not File.Exists(gDataPath & cPATH_TOUCH_BILDER_LOGO & sFile) Then
                File.Copy(gWorkPath & cPATH_UPDATE_TOUCH_BILDER_LOGO & sFile, gDataPath & cPATH_TOUCH_BILDER_LOGO & sFile)
            End If
            sFile = Dir()
        End While

        ' Alle Hintergrund-Bilder
        '--------------------------
        sFile = Dir(gWorkPath & cPATH_UPDATE_TOUCH_BILDER_HINTERGRUND & "*.png")
        While sFile <> ""
            ' Backgrounds follow the same rule as logos: existing files with the same name are
            ' kept.
            If Not File.Exists(gDataPath & cPATH_TOUCH_BILDER_HINTERGRUND & sFile) Then
                File.Copy(gWorkPath & cPATH_UPDATE_TOUCH_BILDER_HINTERGRUND & sFile, gDataPath & cPATH_TOUCH_BILDER_HINTERGRUND & sFile)
            End If
            sFile = Dir()
        End While

        ' Always 1; any failure above ends as an exception instead.
        UpdateRest = 1

    End Function

    ''' <summary>
    ''' Removes archived Basis configurations and clears png manual pictures. Then, from the
    ''' installer's component records, it copies base configurations and manual pictures that exist
    ''' in this install's update folder.
    ''' </summary>
    Public Sub UpdateConfigsAndPictures()

        Dim sFile As String

        Dim tblDatabase As New DataSet_BrauG3TableAdapters.T_DatabaseTableAdapter
        Dim tblConnection As New Devart.Data.SQLite.SQLiteConnection
        Dim sFilename As String
        Dim RegistryKey As Microsoft.Win32.RegistryKey = Nothing
        Dim regSubKey As Microsoft.Win32.RegistryKey
        Dim regComponentPathFilenames() As String
        Dim sComponentPathFilename As String
        Dim regComponentSubKey As Microsoft.Win32.RegistryKey


        Try
            ' The 64-bit view is tried first. Only an exception leads to the 32-bit view; a
            ' missing key gives Nothing and goes straight to the check below.
            RegistryKey = Microsoft.Win32.RegistryKey.OpenBaseKey(Microsoft.Win32.RegistryHive.LocalMachine, Microsoft.Win32.RegistryView.Registry64).OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Installer\UserData")
        Catch ex As Exception
            Try
                RegistryKey = Microsoft.Win32.RegistryKey.OpenBaseKey(Microsoft.Win32.RegistryHive.LocalMachine, Microsoft.Win32.RegistryView.Registry32).OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Installer\UserData")
            Catch
            End Try
        End Try

        If RegistryKey Is Nothing Then
            ' Without the installer records, no base configuration or picture can be found, so the
            ' Commit phase is aborted.
            Throw New System.Configuration.Install.InstallException( _
                "Registry key 'Installer\UserData' not found. Cannot continue Commit phase.")
        End If


        ' Konfigurationen übertragen, wenn nicht vorhanden im Archive
        ' -> übertragen und alle Produktbilder eines gültigen Konfig. aus Konfigurator\Archive\Konfiguration\ sichern
        ' -> Konfig wird dann in '' mit neuen Produktdaten und Bildern generiert und im Konfigurator geladen
        ' -> macht die Pictures iO...
        ' Achtung!!!, wenn Konfig im tmp files angelegt wird:  c:\Users\...\AppData\Roaming\valrivan\konfigurator
        '       Die Produktbilder aus Konfigurator\archive in FTP\Konf_Receive\
        '       ABER Layoutbilder müssen in den tmp-Pfad kopiert werden !!! Sonst löst man die Conversion fehlerträchtig auf
        sFile = Dir(gDataPath & cPATH_ARCHIV_KONFIGURATION & "*" & cNAME_BRAUG3_DB)
        If sFile.Count > 0 Then
            ' Dir() continues the last Dir pattern, so no other Dir call with a pattern may run
            ' inside this loop.
            While sFile <> ""
                ' Cuts the trailing "BrauG3.db" (9 characters) to get the configuration prefix;
                ' for example, "Kunde1BrauG3.db" gives "Kunde1". This only holds while
                ' cNAME_BRAUG3_DB stays 9 characters long.
                sFilename = Mid(sFile, 1, sFile.Length - 9)      ' 9=Länge "BrauG3.db"
                tblConnection.ConnectionString = "DataSource=" & gDataPath & cPATH_ARCHIV_KONFIGURATION & sFilename & cNAME_BRAUG3_DB
                tblDatabase.Connection = tblConnection
                ' The configuration type is read from the first row of T_Database. An empty table
                ' throws here and aborts the Commit phase.
                Dim nType As Integer = CInt(tblDatabase.GetData().Rows(0)("Typ"))
                ' Pooled connections keep the SQLite file open, so the pools are cleared before
                ' the file may be deleted below.
                Devart.Data.SQLite.SQLiteConnection.ClearAllPools(True)

                ' Only Basis configurations are removed from the archive; Kunde configurations
                ' stay. Basis configurations come back from the update folder in the registry loop
                ' below.
                If nType = eKonfTyp.Basis Then
                    ' Archivierte Basis-Konfiguration löschen
                    '-------------------------------------------------------------------------------------------
                    File.Delete(gDataPath & cPATH_ARCHIV_KONFIGURATION & sFilename & cNAME_BRAUG3_DB)
                    File.Delete(gDataPath & cPATH_ARCHIV_KONFIGURATION & sFilename & cNAME_PRODG3_DB)
                    File.Delete(gDataPath & cPATH_ARCHIV_KONFIGURATION & sFilename & cNAME_TEXTG3_DB)
                End If
                sFile = Dir()
            End While
        End If


        ' Alle Bilder von Dokumentation\Bilder löschen
        '------------------------------------------------
        sFile = Dir(gDataPath & cPATH_BILDER & "*.png")

        While sFile <> ""
            File.Delete(gDataPath & cPATH_BILDER & sFile)
            sFile = Dir()
        End While


        ' Installation Registry-Path erforschen
        Dim regSubKeys() = RegistryKey.GetSubKeyNames()
        ' Each component key holds one value per product, and its data is the installed path. Only
        ' the first value is read.
        For Each regSubKeyName As String In regSubKeys

            regSubKey = RegistryKey.OpenSubKey(regSubKeyName & "\Components")
            If regSubKey IsNot Nothing Then

                Dim regComponentSubKeys() As String = regSubKey.GetSubKeyNames()
                For Each regComponentSubKeyName As String In regComponentSubKeys
                    regComponentSubKey = regSubKey.OpenSubKey(regComponentSubKeyName)

                    If regComponentSubKey IsNot Nothing Then
                        regComponentPathFilenames = regComponentSubKey.GetValueNames()

                        If regComponentPathFilenames IsNot Nothing AndAlso regComponentPathFilenames.Length <> 0 Then
                            sComponentPathFilename = regComponentSubKey.GetValue(regComponentPathFilenames(0)).ToString()
                            ' Only the BrauG3 file starts a configuration copy; its ProdG3 and
                            ' TextG3 files come along in copyKonfigFile.
                            If sComponentPathFilename.Contains("\Update\Konfigurationen\") And sComponentPathFilename.Contains(cNAME_BRAUG3_DB) Then
                                ' Configurationen übernehmen
                                sFilename = IO.Path.GetFileName(sComponentPathFilename)

                                ' The registry can list paths from other or earlier installs, so
                                ' only files present in this install's update folder are copied.
                                If File.Exists(gWorkPath & cPATH_UPDATE_KONFIGURATION & sFilename) Then
                                    copyKonfigFile(sFilename)
                                End If
                            End If

                            ' Alle Bilder nach Dokumentation\Bilder kopieren
                            '------------------------------------------------
                            If sComponentPathFilename.Contains("\Update\Dokumentation\Bilder\") Then
                                sFilename = IO.Path.GetFileName(sComponentPathFilename)
                                If File.Exists(gWorkPath & cPATH_UPDATE_BILDER & sFilename) Then
                                    ' Existing pictures are deleted first because File.Copy
                                    ' without overwrite throws on an existing target.
                                    If File.Exists(gDataPath & cPATH_BILDER & sFilename) Then
                                        File.Delete(gDataPath & cPATH_BILDER & sFilename)
                                    End If
                                    File.Copy(gWorkPath & cPATH_UPDATE_BILDER & sFilename, gDataPath & cPATH_BILDER & sFilename)
                                End If
                            End If 'sFilename.Contains("\Update\Dokumentation\Bilder\") Then

                        End If 'regComponentPathFilenames IsNot Nothing AndAlso regComponentPathFilenames.Length <> 0 Then
                        regComponentSubKey.Close()
                    End If 'If regComponentSubKey IsNot Nothing Then
                Next

                regSubKey.Close()
            End If 'If regSubKey IsNot Nothing Then

        Next
        RegistryKey.Close()

    End Sub


    ''' <summary>
    ''' Replaces the three archived database files of one configuration with the update copies, but
    ''' only when the update copy is of type Basis.
    ''' </summary>
    Public Sub copyKonfigFile(ByVal sFile As String)

        Dim tblDatabase As New DataSet_BrauG3TableAdapters.T_DatabaseTableAdapter
        Dim tblConnection As New Devart.Data.SQLite.SQLiteConnection
        Dim sFilename As String
        Dim nType As Integer

        ' Same 9-character cut as in UpdateConfigsAndPictures; for example, "Basis2BrauG3.db"
        ' gives "Basis2". The caller passes a name ending in BrauG3.db.
        sFilename = Mid(sFile, 1, sFile.Length - 9)      ' 9=Länge "BrauG3.db"
        tblConnection.ConnectionString = "DataSource=" & gWorkPath & cPATH_UPDATE_KONFIGURATION & sFilename & cNAME_BRAUG3_DB
        tblDatabase.Connection = tblConnection
        ' The type is taken from the update copy. Only Basis configurations are copied, and Kunde
        ' configurations in the update folder are ignored.
        nType = CInt(tblDatabase.GetData().Rows(0)("Typ"))
        ' Pools are cleared so the update file and archive files are not held open while they are
        ' deleted and copied.
        Devart.Data.SQLite.SQLiteConnection.ClearAllPools(True)
        If nType = eKonfTyp.Basis Then
            ' copy all .db files uf this Konfiguration -> Update*.* files werden dann später gelöscht
            '--------------------------------------------------------
            If File.Exists(gDataPath & cPATH_ARCHIV_KONFIGURATION & sFilename & cNAME_BRAUG3_DB) Then
                File.Delete(gDataPath & cPATH_ARCHIV_KONFIGURATION & sFilename & cNAME_BRAUG3_DB)
            End If
            If File.Exists(gDataPath & cPATH_ARCHIV_KONFIGURATION & sFilename & cNAME_PRODG3_DB) Then
                File.Delete(gDataPath & cPATH_ARCHIV_KONFIGURATION & sFilename & cNAME_PRODG3_DB)
            End If
            If File.Exists(gDataPath & cPATH_ARCHIV_KONFIGURATION & sFilename & cNAME_TEXTG3_DB) Then
                File.Delete(gDataPath & cPATH_ARCHIV_KONFIGURATION & sFilename & cNAME_TEXTG3_DB)
            End If

            ' The ProdG3 and TextG3 siblings must exist next to the BrauG3 file in the update
            ' folder, or File.Copy throws partway through.
            File.Copy(gWorkPath & cPATH_UPDATE_KONFIGURATION & sFilename & cNAME_BRAUG3_DB, gDataPath & cPATH_ARCHIV_KONFIGURATION & sFilename & cNAME_BRAUG3_DB)
            File.Copy(gWorkPath & cPATH_UPDATE_KONFIGURATION & sFilename & cNAME_PRODG3_DB, gDataPath & cPATH_ARCHIV_KONFIGURATION & sFilename & cNAME_PRODG3_DB)
            File.Copy(gWorkPath & cPATH_UPDATE_KONFIGURATION & sFilename & cNAME_TEXTG3_DB, gDataPath & cPATH_ARCHIV_KONFIGURATION & sFilename & cNAME_TEXTG3_DB)
        End If 'nType = eKonfTyp.Basis Then

    End Sub

    ''' <summary>
    ''' Deletes a folder tree depth-first and returns False if any step failed. A subfolder that
    ''' cannot be removed ends the walk.
    ''' </summary>
    Public Function DelTreeVB(ByVal Path As String) As Boolean

        ' Delete one subtree of directories and all files in each 
        ' Uses recursive call to DelTreeVB() to implement a depth-first
        ' traversal of the subdir tree.

        Dim CurrentFile As String
        Dim RetCode As Boolean

        ' Add trailing backslash if the caller left it off.
        If Right(Path, 1) <> "\" Then
            Path = Path & "\"
        End If

        ' Default return code:
        RetCode = True

        ' Enable error trapping.
        On Error GoTo MyError

        ' This Dir gets just the first file for the current subtree. It
        ' is recursively called. If CurrentFile is a file, it just gets
        ' deleted.  If it's a directory, the current subtree is processed
        ' recursively.
        CurrentFile = Dir(Path & "*.*", vbDirectory Or vbHidden)

        Do While Len(CurrentFile)

            ' Proceed if the item is something other than the current
            ' directory or the parent directory. If dot-files or dirs
            ' are allowed, you may want to modify these tests here. For
            ' example, Dir allows dot-files unless the filename matches
            ' exactly ".". Also, remove the Dir attributes mask if you
            ' don't want to allow hidden subdirs.
            If CurrentFile <> "." And CurrentFile <> ".." Then

                'Is it a file or a folder?
                If (GetAttr(Path & CurrentFile) And _
                    vbDirectory) = vbDirectory Then

                    'Yes, Call yourself recursively and specify the current
                    'file as the subtree path.
                    If Not DelTreeVB(Path & CurrentFile & "\") Then
                        RetCode = False
                        ' A subfolder that cannot be removed would be listed again, so stop here.
                        Exit Do
                    End If

                    'Now, go back for the next file at the current level.
                    CurrentFile = Dir(Path & "*.*", vbDirectory Or vbHidden)
                Else
                    'No, it's a file, get rid of the darn thing.
                    SetAttr(Path & CurrentFile, vbNormal)
                    ' The read-only attribute is cleared first so Kill can delete the file.
                    Kill(Path & CurrentFile)

                    'Go back for another file at the current level.
                    CurrentFile = Dir()
                End If    'Is the item a file or directory?

            Else

                'It was dot-something, ignore it.
                CurrentFile = Dir()
            End If    'Proceed for non dot-items.
        Loop    'Process another file or another subtree.

        'Finally, remove the directory passed in.
        RmDir(Path)

        GoTo OverAndOut

' Any error marks the result as failed and continues with the next statement, so a file that cannot
' be deleted does not stop the walk.
MyError:
        RetCode = False
        Resume Next

OverAndOut:
        DelTreeVB = RetCode

    End Function

    Private Sub handleDataFilesDirectory()

        ' Verzeichnis zum bereinigen Valrivan\Konfigurator\ <- ...\AppData\Roaming\valrivan\konfigurator\
        ' kopiere nach All User \Dokumente\Valrivan\Konfigurator und lösche dann alle Files und Verzeichnisse in
        ' ...\AppData\Roaming\valrivan\konfigurator

        ' Get Installation code path
        Dim sourceFilePath As String = System.IO.Path.GetDirectoryName(Environment.GetFolderPath(Environment.SpecialFolder.Personal) & cPATH_DATA_ROOT)

        ' Get Path data files (after installation) : C:\Dokumente und Einstellungen\All Users\Dokumente\Valrivan\Konfigurator
        gDataPath = Environment.GetFolderPath(Environment.SpecialFolder.CommonDocuments) & cPATH_DATA_ROOT

        If Directory.Exists(sourceFilePath) Then
            Try
                ' Prüfen ob Ziel vorhanden, wenn nötig folder anlegen
                If Directory.Exists(gDataPath) = False Then
                    Directory.CreateDirectory(gDataPath)
                End If

                ' Files already in the shared folder are not overwritten, so existing shared data
                ' wins over the old user copy.
                DirectoryCopy(sourceFilePath, gDataPath, True)

                ' Delete Directory
                If Directory.Exists(sourceFilePath) Then
                    ' The old folder is removed only after the copy did not throw. Errors are
                    ' swallowed, so the install goes on and the old folder may remain.
                    Directory.Delete(sourceFilePath, True)
                End If
            Catch ex As Exception
                ' Wird offensichtlich noch nach c:\dokumente und einstellungen\All Users\Dokumente und einstellungen\..
                ' geschrieben und nicht nach c:\users\all Users\..
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Copies a folder tree and never overwrites existing files in the target.
    ''' </summary>
    Private Sub DirectoryCopy( _
    ByVal sourceDirName As String, _
    ByVal destDirName As String, _
    ByVal copySubDirs As Boolean)

        ' Get Source subdirectories
        Dim subdirs As String() = System.IO.Directory.GetDirectories(sourceDirName)

        ' If the destination directory doesn't exist, create it.
        If Not IO.Directory.Exists(destDirName) Then
            IO.Directory.CreateDirectory(destDirName)
        End If

        ' Get the files in the directory and copy them to the new location.
        Dim files As String() = IO.Directory.GetFiles(sourceDirName)
        Dim file As String
        Dim temppath As String
        For Each file In files
            temppath = System.IO.Path.Combine(destDirName, System.IO.Path.GetFileName(file))
            ' Skipped rather than overwritten, because File.Copy with False throws on an existing
            ' target.
            If Not System.IO.File.Exists(temppath) Then
                System.IO.File.Copy(file, temppath, False)
            End If
        Next file

        ' If copying subdirectories, copy them and their contents to new location.
        If copySubDirs Then
            For Each subdir As String In subdirs
                Dim subdirTemppath As String = System.IO.Path.Combine(destDirName, System.IO.Path.GetFileName(subdir))

                DirectoryCopy(subdir, subdirTemppath, copySubDirs)
            Next subdir
        End If
    End Sub

End Class
