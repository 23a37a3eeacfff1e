''' <summary>
''' Collects the program's fixed values in one module: screen and keyboard layout numbers, folder
''' and file names, rights-group logins, FTP and Telnet connection settings, numbered text and
''' parameter identifiers, shared colors, and enumerations for configuration values. A VB module's
''' Public members can be used anywhere in the project without qualification, so every value here is
''' shared by all code that refers to it. Folder constants are relative fragments that callers join
''' by concatenation to a root, so the order root, sub-path, file name matters. The color entries
''' are Public variables, not constants, so they are the only members whose values can change at run
''' time.
''' </summary>
Module Defines
#Region "Konstanten-Deklaration"
    ' Defines für die Hauptform
    Public Const cHAUPTFORM_HEIGHT As Integer = 768    ' Standard Auflösung
    ''' <summary>
    ''' Together with the height above, this gives a default size of 1024 × 768. Height is declared
    ''' before width, so keep the argument order in mind when passing both to a size constructor
    ''' that expects width first.
    ''' </summary>
    Public Const cHAUPTFORM_WIDTH As Integer = 1024     ' Standard Auflösung

    ' Defines für alphanumerisches Popup-Fenster
    Public Const cANZ_SIGNS_PRODUKT_NAME As Integer = 20           ' Maximale Anzahl Zeichen für Produkt-Namen
    Public Const cANZ_SIGNS_PRODUKT_DOS_BESCHR As Integer = 100    ' Maximale Anzahl Zeichen für Dosier-Beschriftung im Archiv
    Public Const cANZ_SIGNS_CAL_NAME As Integer = 16               ' Maximale Anzahl Zeichen für Kalibration-Namen
    Public Const cANZ_SIGNS_CAL_DOS_BESCHR As Integer = 4          ' Maximale Anzahl Zeichen für Kalibration-Dosier-Beschriftung
    ''' <summary>
    ''' The keyboard offsets form blocks of cTAST_ANZ_ROWS (24) rows each: 90, 114, 138, 162 and 186
    ''' are each 24 apart. The second-assignment offset is therefore the first-assignment offset
    ''' plus one block, 90 + 24 = 114.
    ''' </summary>
    Public Const cTAST_DIR_ERST_OFFSET As Integer = 90             ' Offset Tastaturdirektwahlnummer zu Tastenanzeige        Erstbelegung
    ''' <summary>
    ''' Second-assignment key number offset: 114 = cTAST_DIR_ERST_OFFSET + cTAST_ANZ_ROWS, so this
    ''' block follows the first-assignment block directly.
    ''' </summary>
    Public Const cTAST_DIR_ZWEIT_OFFSET As Integer = 114
    ''' <summary>
    ''' The option blocks continue the same 24-row spacing: 138 = 114 + 24, and the
    ''' second-assignment option offset below is 138 + 24 = 162.
    ''' </summary>
    Public Const cTAST_DIR_ERST_OPTION_OFFSET As Integer = 138     ' Offset Tastaturdirektwahloption aus DB.DirektTastatur   Erstbelegung
    Public Const cTAST_DIR_ZWEIT_OPTION_OFFSET As Integer = 162
    ''' <summary>
    ''' Touch offset 186 = 162 + 24 starts right after the last option block, so the five blocks do
    ''' not overlap.
    ''' </summary>
    Public Const cTAST_TOUCH_OFFSET As Integer = 186
    ''' <summary>
    ''' Block size shared by all offsets above. The offsets are literals, not computed from this
    ''' value. If it changed to 25 without moving them, the first block would run from 90 to 114 and
    ''' overlap the second block, which starts at 114.
    ''' </summary>
    Public Const cTAST_ANZ_ROWS As Integer = 24
    ''' <summary>
    ''' Holds the same number as cTAST_TOUCH_OFFSET (186), but as a separate literal. Adding or
    ''' moving a block means updating both values by hand.
    ''' </summary>
    Public Const cTAST_MAX_ROWS As Integer = 186

    ''' <summary>
    ''' Together with cTAB_POS_Y, this gives the pixel corner (198, 24) of the first tab page.
    ''' </summary>
    Public Const cTAB_POS_X As Integer = 198    ' Position X erste Tabulator Seite
    Public Const cTAB_POS_Y As Integer = 24     ' Position Y erste Tabulator Seite

    ' Defines für Datenbank
    Public Const cMAX_DB_LENGTH As Integer = 800000

    ' Defines für Automatentypen
    Public Const cMAX_PROD_NB As Integer = 255
    ''' <summary>
    ''' Has the same value (100) as cDIREKT_NB_OFFSET_DREISTELLIG and cTOUCH_START_KEYCODE, but each
    ''' is its own constant, so changing one leaves the others at 100.
    ''' </summary>
    Public Const cDIREKT_NB_OFFSET As Integer = 100
    ''' <summary>
    ''' With cMAX_SEITEN (4) pages, 20 products per page multiply to 80 slots.
    ''' </summary>
    Public Const cMAX_PRODS_PER_SITE As Integer = 20
    Public Const cMAX_DIREKTWAHLEN As Integer = 5
    Public Const cMAX_SEITEN As Integer = 4
    Public Const cDIREKT_NB_OFFSET_DREISTELLIG As Integer = 100
    ''' <summary>
    ''' 100 and 1000 are the smallest three- and four-digit numbers. Adding 1000 to any value from 0
    ''' to 8999 yields four digits, e.g. 1000 + 42 = 1042, while 100 + 42 = 142 stays three digits.
    ''' </summary>
    Public Const cDIREKT_NB_OFFSET_VIERSTELLIG As Integer = 1000
    Public Const cANZ_DIREKTWAHL_PER_BECHERGROESSE As Integer = 400
    ''' <summary>
    ''' Key code from which touch entries start, numerically equal to the three-digit offset (100)
    ''' but declared independently.
    ''' </summary>
    Public Const cTOUCH_START_KEYCODE As Integer = 100

    ' Defines für Pfadnamen
    Public Const cPATH_DATA_ROOT As String = "\Valrivan\Konfigurator\"
    ''' <summary>
    ''' Sub-paths end in a backslash and have none at the front, so they join by plain
    ''' concatenation: cPATH_DATA_ROOT &amp; cPATH_DATENBANKEN gives
    ''' \Valrivan\Konfigurator\Datenbanken\. cPATH_DATA_ROOT itself starts with a backslash, which
    ''' Windows resolves from the root of the current drive.
    ''' </summary>
    Public Const cPATH_SW As String = "Software\"
    ''' <summary>
    ''' Each sub-path spells out its full folder chain as one literal rather than being built from
    ''' its parent constant. Renaming a parent folder therefore means editing every literal that
    ''' contains it.
    ''' </summary>
    Public Const cPATH_DATENBANKEN As String = "Datenbanken\"         ' Standard Pfad für die Datenbanken
    Public Const cPATH_DOKUMENTATION As String = "Dokumentation\"
    ''' <summary>
    ''' Textually equals cPATH_DOKUMENTATION &amp; "Bilder\", and the functions path below follows
    ''' the same pattern with "Funktionen\".
    ''' </summary>
    Public Const cPATH_BILDER As String = "Dokumentation\Bilder\"     ' Standard Pfad für die Bilder der Dokumentation
    Public Const cPATH_FUNKTIONEN As String = "Dokumentation\Funktionen\"     ' Standard Pfad für die Funktionen der Dokumentation

    ' FTP 
    Public Const cPATH_FTP As String = "FTP\"                          ' Standard Pfad für FTP Transfer
    ''' <summary>
    ''' The send, receive and backup folders all repeat the cPATH_FTP prefix "FTP\" literally, so
    ''' they sit one level below it.
    ''' </summary>
    Public Const cPATH_KONFIGURATION_SEND As String = "FTP\Konf_Send\"    ' Hier darf man vom user nicht lesen/schreiben.
    Public Const cPATH_KONFIGURATION_RECEIVE As String = "FTP\Konf_Receive\"    ' Hier darf man vom user nicht lesen/schreiben.
    Public Const cPATH_KONFIGURATION_BACKUP As String = "FTP\Konf_Backup\"    ' Hier darf man vom user nicht lesen/schreiben.

    ' Archiv
    Public Const cPATH_ARCHIV_KONFIGURATION As String = "Archive\Konfiguration\"
    ''' <summary>
    ''' All archive paths share the literal prefix "Archive\", and each ends in a backslash so a
    ''' file name can be appended directly.
    ''' </summary>
    Public Const cPATH_ARCHIV_BACKUP As String = "Archive\Backups\"        ' Backups von originalen oder geänderten Konfigurationen
    Public Const cPATH_ARCHIV_PRODUKTE As String = "Archive\Produkte\"
    Public Const cPATH_ARCHIV_TEXTE As String = "Archive\Texte\"           ' Navigationstexte, Systemtexte, Symboltexte, Produktnamen aus der Tabelle (Texte)
    ''' <summary>
    ''' Update paths mirror other folders under "Update\". For example, cPATH_UPDATE_BILDER equals
    ''' "Update\" &amp; cPATH_BILDER, giving "Update\Dokumentation\Bilder\".
    ''' </summary>
    Public Const cPATH_UPDATE_DATENBANKEN As String = "Update\Datenbanken\"
    Public Const cPATH_UPDATE_PRODUKTE As String = "Update\Produkte\"
    Public Const cPATH_UPDATE_KONFIGURATION As String = "Update\Konfigurationen\"
    Public Const cPATH_UPDATE_TEXTE As String = "Update\Texte\"
    Public Const cPATH_UPDATE_BILDER As String = "Update\Dokumentation\Bilder\"
    Public Const cPATH_UPDATE_FUNKTIONEN As String = "Update\Dokumentation\Funktionen\"

    ' Touchscreen
    Public Const cPATH_TOUCH_BILDER As String = "Touchscreen\Bilder\"
    ''' <summary>
    ''' The picture sub-folders below all begin with cPATH_TOUCH_BILDER ("Touchscreen\Bilder\"), so
    ''' a file in one of them lies two levels below the touchscreen folder.
    ''' </summary>
    Public Const cPATH_TOUCH_VIDEO As String = "Touchscreen\Video\"

    Public Const cPATH_TOUCH_BILDER_DIREKTWAHLEN As String = "Touchscreen\Bilder\Direktwahlen\"
    Public Const cPATH_TOUCH_BILDER_LAYOUT As String = "Touchscreen\Bilder\Layout\"
    Public Const cPATH_TOUCH_BILDER_PRODUKTE As String = "Touchscreen\Bilder\Produkte\"
    Public Const cPATH_TOUCH_BILDER_LOGO As String = "Touchscreen\Bilder\Logo\"
    Public Const cPATH_TOUCH_BILDER_HINTERGRUND As String = "Touchscreen\Bilder\Hintergrund\"
    Public Const cPATH_TOUCH_BILDER_DIASHOW As String = "Touchscreen\Bilder\Diashow\"
    Public Const cPATH_TOUCH_BILDER_MENU As String = "Touchscreen\Bilder\Menu\"

    ''' <summary>
    ''' A single folder name with no parent prefix, unlike the nested paths around it, so it joins
    ''' to whatever base path a caller puts in front of it.
    ''' </summary>
    Public Const cPATH_STANDARD As String = "Standard\"
    ''' <summary>
    ''' Each touch update path equals "Update\" &amp; the matching touch path, e.g. "Update\" &amp;
    ''' cPATH_TOUCH_BILDER_LOGO. Among these constants, only Direktwahlen, Layout, Produkte, Logo
    ''' and Hintergrund have such an update counterpart.
    ''' </summary>
    Public Const cPATH_UPDATE_TOUCH_BILDER_DIREKTWAHLEN As String = "Update\Touchscreen\Bilder\Direktwahlen\"
    Public Const cPATH_UPDATE_TOUCH_BILDER_LAYOUT As String = "Update\Touchscreen\Bilder\Layout\"
    Public Const cPATH_UPDATE_TOUCH_BILDER_PRODUKTE As String = "Update\Touchscreen\Bilder\Produkte\"
    Public Const cPATH_UPDATE_TOUCH_BILDER_LOGO As String = "Update\Touchscreen\Bilder\Logo\"
    Public Const cPATH_UPDATE_TOUCH_BILDER_HINTERGRUND As String = "Update\Touchscreen\Bilder\Hintergrund\"

    ' Touchscreen USB Update-Pakete
    Public Const cPATH_TOUCH_USB_UPDATE As String = "Touchscreen_Update\"
    ''' <summary>
    ''' The USB update tree has two branches under "Touchscreen_Update\": DATA for content and PROG.
    ''' DATA repeats the touchscreen picture folder names and also holds Seiten, Video, Datenbanken
    ''' and FTP folders.
    ''' </summary>
    Public Const cPATH_TOUCH_USB_UPDATE_DATA As String = "Touchscreen_Update\DATA\"
    Public Const cPATH_TOUCH_USB_UPDATE_DATA_BILDER As String = "Touchscreen_Update\DATA\Bilder\"
    Public Const cPATH_TOUCH_USB_UPDATE_DATA_BILDER_LOGO As String = "Touchscreen_Update\DATA\Bilder\Logo\"
    Public Const cPATH_TOUCH_USB_UPDATE_DATA_BILDER_DIREKTWAHLEN As String = "Touchscreen_Update\DATA\Bilder\Direktwahlen\"
    Public Const cPATH_TOUCH_USB_UPDATE_DATA_BILDER_PRODUKTE As String = "Touchscreen_Update\DATA\Bilder\Produkte\"
    Public Const cPATH_TOUCH_USB_UPDATE_DATA_BILDER_DIASHOW As String = "Touchscreen_Update\DATA\Bilder\Diashow\"
    Public Const cPATH_TOUCH_USB_UPDATE_DATA_BILDER_HINTERGRUND As String = "Touchscreen_Update\DATA\Bilder\Hintergrund\"
    Public Const cPATH_TOUCH_USB_UPDATE_DATA_BILDER_LAYOUT As String = "Touchscreen_Update\DATA\Bilder\Layout\"
    ''' <summary>
    ''' Seiten appears only in the USB update tree. No matching touchscreen or update path for it is
    ''' declared in this module.
    ''' </summary>
    Public Const cPATH_TOUCH_USB_UPDATE_DATA_BILDER_SEITEN As String = "Touchscreen_Update\DATA\Bilder\Seiten\"
    Public Const cPATH_TOUCH_USB_UPDATE_DATA_VIDEO As String = "Touchscreen_Update\DATA\Video\"
    Public Const cPATH_TOUCH_USB_UPDATE_DATA_DATENBANKEN As String = "Touchscreen_Update\DATA\Datenbanken\"
    Public Const cPATH_TOUCH_USB_UPDATE_DATA_FTP As String = "Touchscreen_Update\DATA\FTP\"
    Public Const cPATH_TOUCH_USB_UPDATE_PROG As String = "Touchscreen_Update\PROG\"

    ' Libray 
    Public Const cPATH_VLC_LIBRARY As String = "libvlc\"                       ' Path of VLC Library

    ' Defines für Dateinamen
    Public Const cNAME_PRODG3_DB As String = "ProdG3.db"                       ' Name Datenbank mit den Produkten
    ''' <summary>
    ''' File names carry no folder. A full path is formed as root &amp; sub-path &amp; name, e.g.
    ''' cPATH_DATA_ROOT &amp; cPATH_DATENBANKEN &amp; cNAME_BRAUG3_DB.
    ''' </summary>
    Public Const cNAME_BRAUG3_DB As String = "BrauG3.db"                       ' Name Datenbank mit den Konfigurationen
    Public Const cNAME_TEXTG3_DB As String = "TextG3.db"                       ' Name Datenbank mit den Systemtexten
    Public Const cNAME_KONFIGURATOR_DB As String = "Konfigurator.db"           ' Name Datenbank des Konfigurators
    ''' <summary>
    ''' A binary file name declared among the database names, written with a bare name and extension
    ''' like the others.
    ''' </summary>
    Public Const cNAME_INFO_BIN As String = "Info.bin"

    ' Archive 
    Public Const cNAME_KONFIGURATOR_ALT_DB As String = "Konfigurator_alt.db"   ' Name des alten Konfigurators
    Public Const cNAME_PRODUKTE_ARCHIV As String = "Produkte_Archiv.db"         ' Name der Produkte-Archiv-Datenbank
    Public Const cNAME_TEXTE_ARCHIV As String = "Texte_Archiv.db"               ' Name der Texte-Archiv-Datenbank

    ' Update
    Public Const cNAME_BRAUG3_BACKUP As String = "BrauG3_Backup.db"            ' Backup-Datenbanken BrauG3, ProdG3 und TextG3
    ''' <summary>
    ''' Backup names follow the rule base name without ".db" plus "_Backup.db": ProdG3.db becomes
    ''' ProdG3_Backup.db, and the same holds for BrauG3 and TextG3.
    ''' </summary>
    Public Const cNAME_PRODG3_BACKUP As String = "ProdG3_Backup.db"
    Public Const cNAME_TEXTG3_BACKUP As String = "TextG3_Backup.db"
    ''' <summary>
    ''' The update information file and batch file are plain names with no folder, so they resolve
    ''' against whatever directory a caller combines them with.
    ''' </summary>
    Public Const cNAME_UPDATE_INFO As String = "INFO.txt"                      ' Name der Informationsdatei für Update
    Public Const cNAME_UPDATE_BAT As String = "update.bat"                     ' Name der Batchdatei für Update

    ' Touchscreen Application Name
    Public Const cNAME_TOUCHSCREEN_EXE As String = "MelreTro.exe"

    ' Application Name
    Public Const cNAME_DEVART_DATA_DLL As String = "Devart.Data.dll"
    Public Const cNAME_DEVART_DATA_SQLITE_DLL As String = "Devart.Data.SQLite.dll"
    Public Const cNAME_SQLITE3_DLL As String = "sqlite3.dll"
    Public Const cNAME_DYNAMIC_DATA_DISPLAY_DLL As String = "DynamicDataDisplay.dll"
    Public Const cNAME_FBWFMGR_DISABLE_BAT As String = "fbwfmgr_disable.bat"
    Public Const cNAME_FBWFMGR_ENABLE_BAT As String = "fbwfmgr_enable.bat"
    Public Const cNAME_FASTWPFGRID_DLL As String = "FastWpfGrid.dll"
    Public Const cNAME_WRITEABLEBITMAPEX_WPF_DLL As String = "WriteableBitmapEx.Wpf.dll"
    Public Const cNAME_USB_UPDATE_DESCRIPTON_PDF As String = "Valrivan_USB_Update_Description.pdf"

    Public Const cNAME_VLC_DOTNET_CORE_DLL As String = "Vlc.DotNet.Core.dll" ' Name of vlc library 
    Public Const cNAME_VLC_DOTNET_CORE_INTEROPS_DLL As String = "Vlc.DotNet.Core.Interops.dll" ' Name of vlc library 
    Public Const cNAME_VLC_DOTNET_WPF_DLL As String = "Vlc.DotNet.Wpf.dll"    ' Name of vlc library 

    Public Const cNAME_CRC32_DLL As String = "Crc32.NET.dll"                   ' Name of library that is used to calculate CRC32 

    ' Username und Passwort der verschiedenen Rechte-Gruppen
    Public Const cADMIN_BN As String = "Administrator"
    Public Const cADMIN_PW As String = "<ADMIN_PASSWORD>"
    Public Const cFABRIKATION_BN As String = "Fabrikation"
    Public Const cFABRIKATION_PW As String = "<FABRIKATION_PASSWORD>"
    ''' <summary>
    ''' Each rights group has a _BN user-name constant next to a _PW password constant. Techniker
    ''' has one user name but two password constants, matching the two Techniker members of eLogin
    ''' by name.
    ''' </summary>
    Public Const cTECHNIKER_BN As String = "Techniker"
    Public Const cTECHNIKER_PW As String = "<TECHNIKER_PASSWORD>"
    Public Const cTECHNIKER_MIDANOR_PW As String = "<TECHNIKER_MIDANOR_PASSWORD>"
    Public Const cOPERATOR_BN As String = "Operator"
    Public Const cOPERATOR_PW As String = "<OPERATOR_PASSWORD>"
    Public Const cKUNDE_BN As String = "Kunde"
    Public Const cKUNDE_PW As String = "<KUNDE_PASSWORD>"

    ' FTP-Daten 
    Public Const cFTP_POLL_TIME As Integer = 200       ' Zeit für Timer in ms
    Public Const cFTP_CONNECTION As String = "ftp://brau:@192.168.100.200:21/"
    ''' <summary>
    ''' Remote file names are written in upper case, unlike the mixed-case local names above.
    ''' </summary>
    Public Const cFTP_VERSION_TXT As String = "VERSION.TXT"
    Public Const cFTP_APPL_BIN As String = "APPL.BIN"

    ' Funktionen-Defines
    Public Const cTEXT_DOSTYP_INST_BOHNE As String = "BR1,BR3"
    ''' <summary>
    ''' cTEXT_DOSTYP_INST_BOHNE holds two comma-separated codes with no space after the comma.
    ''' Splitting it on "," yields exactly two entries without trimming.
    ''' </summary>
    Public Const cTEXT_DOSTYP_BOHNE As String = "Tropicana"
    Public Const cTEXT_DOSTYP_INST_FLOW_BOHNE As String = "Ecuador"
    ''' <summary>
    ''' Starts with a space so it can be appended directly to a name, e.g. "X" &amp;
    ''' cTEXT_DOSTYP_DISP gives "X Disp.".
    ''' </summary>
    Public Const cTEXT_DOSTYP_DISP As String = " Disp."
    ''' <summary>
    ''' Separator with a space on each side, so "A" &amp; cTEXT_VERBINDER &amp; "B" gives "A - B"
    ''' without extra spacing.
    ''' </summary>
    Public Const cTEXT_VERBINDER As String = " - "

    ' Telnet-Daten 
    Public Const cTELNET_ADRESSE As String = "192.168.100.200"         ' IP-Adresse des Automaten
    ''' <summary>
    ''' Port 23 is the standard Telnet port.
    ''' </summary>
    Public Const cTELNET_PORT As Integer = 23                         ' Port des Automaten
    Public Const cTELNET_POLL_TIME As Integer = 100                  ' Zeit für Timer in ms
    ''' <summary>
    ''' This factor only gives the intended timeout together with cTELNET_POLL_TIME. If the poll
    ''' time became 200 ms, keeping 3 s would need a factor of 15; left at 30, it would wait 6 s.
    ''' </summary>
    Public Const cTELNET_POLL_TIMEOUT As Integer = 30 ' TIMEOUT Faktor für Empfangstimer: TIMEOUT in s / cTELNET_POLL_TIME, Beispiel: 3s / 100ms = 30
    Public Const cTELNET_PROTOKOLL_VERSION As Integer = 460           ' Version des Kommunikationprotokolls
    Public Const cTELNET_ANZ_BYTES_RX As Integer = 20                ' Anzahl Bytes in Telegramm vom Automat
    Public Const cTELNET_ANZ_BYTES_TX As Integer = 10                  ' Anzahl Bytes im Gesamtpaket vom Konfigurator

    ' Text-Defines
    Public Const cTEXT_TASTENBELEGUNG As Integer = 0
    ''' <summary>
    ''' The text numbers run without gaps from 0 to 331, so each name maps to one distinct number,
    ''' and numbering order follows declaration order.
    ''' </summary>
    Public Const cTEXT_KONFIGURATION As Integer = 1
    Public Const cTEXT_ARCHIVE As Integer = 2
    Public Const cTEXT_DIAGNOSE As Integer = 3
    Public Const cTEXT_AUTOMAT_NEU_STARTEN As Integer = 4
    Public Const cTEXT_REZEPTUR As Integer = 5
    Public Const cTEXT_TASTATUR As Integer = 6
    Public Const cTEXT_TEXTE_ARCHIV As Integer = 7
    Public Const cTEXT_ZAHLSYSTEME As Integer = 8
    Public Const cTEXT_ZEITSTEUERUNG As Integer = 9
    Public Const cTEXT_UEBERTRAGUNG As Integer = 10
    Public Const cTEXT_EINSTELLUNGEN As Integer = 11
    Public Const cTEXT_KONFIGURATIONS_ARCHIV As Integer = 12
    Public Const cTEXT_IN_PRODUKTE_ARCHIV_SPEICHERN As Integer = 13
    Public Const cTEXT_PRODUKTE_ARCHIV As Integer = 14
    Public Const cTEXT_STATISTIK As Integer = 15
    Public Const cTEXT_ANALYSE As Integer = 16
    Public Const cTEXT_SPRACHE As Integer = 17
    Public Const cTEXT_KONFIGURATION_SPEICHERN As Integer = 18
    Public Const cTEXT_ARCHIV As Integer = 19
    Public Const cTEXT_UND As Integer = 20
    Public Const cTEXT_NR As Integer = 21
    Public Const cTEXT_NAME As Integer = 22
    Public Const cTEXT_BESCHREIBUNG As Integer = 23
    Public Const cTEXT_DATUM As Integer = 24
    Public Const cTEXT_ZEIT As Integer = 25
    Public Const cTEXT_VERSION As Integer = 26
    Public Const cTEXT_STANDORT As Integer = 27
    Public Const cTEXT_LADEN As Integer = 28
    Public Const cTEXT_AUTOMATENTYP As Integer = 29
    Public Const cTEXT_UPDATE_BEENDET As Integer = 30
    Public Const cTEXT_KOPIEREN As Integer = 31
    Public Const cTEXT_SPEICHERN As Integer = 32
    Public Const cTEXT_DOSIEREN As Integer = 33
    Public Const cTEXT_PRODUKTE As Integer = 34
    Public Const cTEXT_HINZUFUEGEN As Integer = 35
    Public Const cTEXT_BEARBEITEN As Integer = 36
    Public Const cTEXT_BECHER As Integer = 37
    Public Const cTEXT_KONFIGURATIONEN_UPDATE As Integer = 38
    Public Const cTEXT_TYP As Integer = 39
    Public Const cTEXT_KLASSE As Integer = 40
    Public Const cTEXT_DOSIERUNG As Integer = 41
    Public Const cTEXT_DEZIMALTASTATUR As Integer = 42
    Public Const cTEXT_TEXTE_BEARBEITEN As Integer = 43
    Public Const cTEXT_VORWAHL As Integer = 44
    Public Const cTEXT_ZUCKER As Integer = 45
    Public Const cTEXT_MILCH As Integer = 46
    Public Const cTEXT_KAFFEE As Integer = 47
    Public Const cTEXT_PRODUKT As Integer = 48
    Public Const cTEXT_MONTAG As Integer = 49
    Public Const cTEXT_DIENSTAG As Integer = 50
    Public Const cTEXT_MITTWOCH As Integer = 51
    Public Const cTEXT_DONNERSTAG As Integer = 52
    Public Const cTEXT_FREITAG As Integer = 53
    Public Const cTEXT_SAMSTAG As Integer = 54
    Public Const cTEXT_SONNTAG As Integer = 55
    Public Const cTEXT_TAG As Integer = 56
    Public Const cTEXT_AKTIVIERT As Integer = 57
    Public Const cTEXT_FREIVERKAUF_NACHTABSENKUNG As Integer = 58
    Public Const cTEXT_NACHTABSENKUNG As Integer = 59
    Public Const cTEXT_ZEITSTEUERUNG_VON As Integer = 60
    Public Const cTEXT_EIN As Integer = 61
    Public Const cTEXT_AUS As Integer = 62
    Public Const cTEXT_SPUELUNG As Integer = 63
    Public Const cTEXT_FREIVERKAUF As Integer = 64
    Public Const cTEXT_DIREKTTASTATUR As Integer = 65
    Public Const cTEXT_UPDATE_REZEPTUREN_CHECKBOX As Integer = 66
    Public Const cTEXT_B_KAFFEEMENGE As Integer = 67
    Public Const cTEXT_UPDATE_TEXTE_CHECKBOX As Integer = 68
    Public Const cTEXT_TASTE As Integer = 69
    Public Const cTEXT_OPTION As Integer = 70
    Public Const cTEXT_ERSTBELEGUNG As Integer = 71
    Public Const cTEXT_ZWEITBELEGUNG As Integer = 72
    Public Const cTEXT_PRODUKTE_AUS_PRODUKTE_ARCHIV As Integer = 73
    Public Const cTEXT_SPEZIALCHARAKTER As Integer = 74
    Public Const cTEXT_TEXTE As Integer = 75
    Public Const cTEXT_LAENGE As Integer = 76
    Public Const cTEXT_AUSWAEHLEN As Integer = 77
    Public Const cTEXT_DOSIERUNGEN As Integer = 78
    Public Const cTEXT_AUTOMATENSPRACHE_WAEHLEN As Integer = 79
    Public Const cTEXT_DEFINIEREN As Integer = 80
    Public Const cTEXT_GENUG_WECHSELGELD As Integer = 81
    Public Const cTEXT_KEIN_WECHSELGELD As Integer = 82
    Public Const cTEXT_SYSTEMPARAMETER As Integer = 83
    Public Const cTEXT_PREISE As Integer = 84
    Public Const cTEXT_PREIS_PRODUKT As Integer = 85
    Public Const cTEXT_MUENZPRUEFER_PARALLEL As Integer = 86
    Public Const cTEXT_MUENZE_SPERREN_WENN As Integer = 87
    Public Const cTEXT_WERT As Integer = 88
    Public Const cTEXT_BAR As Integer = 89
    Public Const cTEXT_CASHLESS1 As Integer = 90
    Public Const cTEXT_CASHLESS2 As Integer = 91
    Public Const cTEXT_GELDWECHSEL As Integer = 92
    Public Const cTEXT_MAX_BAR_KREDIT As Integer = 93
    Public Const cTEXT_MAX_RUECKGABE As Integer = 94
    Public Const cTEXT_MUENZFORMEL As Integer = 95
    Public Const cTEXT_MUENZOFFSET As Integer = 96
    Public Const cTEXT_MUENZSPERRE As Integer = 97
    Public Const cTEXT_MULTIVEND As Integer = 98
    Public Const cTEXT_NACHKOMMASTELLEN As Integer = 99
    Public Const cTEXT_RABATT_BECHERSTORNO As Integer = 100
    Public Const cTEXT_WAEHRUNG As Integer = 101
    Public Const cTEXT_MUENZPRUEFER_MUENZWECHSLER As Integer = 102
    Public Const cTEXT_MUENZWERTIGKEITEN As Integer = 103
    Public Const cTEXT_AUTOMATENTYP_BEARBEITEN As Integer = 104
    Public Const cTEXT_ZUORDNUNG_MOTOREN As Integer = 105
    Public Const cTEXT_MOTOR As Integer = 106
    Public Const cTEXT_ZUTAT As Integer = 107
    Public Const cTEXT_ZUORDNUNG_MIXER_UND_VENTILE As Integer = 108
    Public Const cTEXT_MIXER As Integer = 109
    Public Const cTEXT_VENTIL_HEISS As Integer = 110
    Public Const cTEXT_VENTIL_KALT As Integer = 111
    Public Const cTEXT_ABBRECHEN As Integer = 112
    Public Const cTEXT_BILDAUSWAHL As Integer = 113
    Public Const cTEXT_PRODUKT_NICHT_VORHANDEN As Integer = 114
    Public Const cTEXT_R_TASTE_AKTIV As Integer = 115
    Public Const cTEXT_VALRIVAN_KONFIGURATOR As Integer = 116
    Public Const cTEXT_STATUS As Integer = 117
    Public Const cTEXT_SOFTWARE_UPDATE As Integer = 118
    Public Const cTEXT_VERBINDUNG As Integer = 119
    Public Const cTEXT_ERROR_SONDERZEICHEN As Integer = 120
    Public Const cTEXT_USB_UPDATE_PAKET_ERSTELLEN As Integer = 121
    Public Const cTEXT_SOFTWARE As Integer = 122
    Public Const cTEXT_EMPFANGEN As Integer = 123
    Public Const cTEXT_SENDEN As Integer = 124
    Public Const cTEXT_UPDATE As Integer = 125
    Public Const cTEXT_UPDATE_PAKET_ERSTELLT As Integer = 126
    Public Const cTEXT_ALTE_VERSION As Integer = 127
    Public Const cTEXT_UPDATE_GESTARTET As Integer = 128
    Public Const cTEXT_AUTOMAT_NICHT_AUSSCHALTEN As Integer = 129
    Public Const cTEXT_AUSLESEN_GESTARTET As Integer = 130
    Public Const cTEXT_UPDATE_ERFOLGREICH As Integer = 131
    Public Const cTEXT_AUTOMAT_STARTET_NEU As Integer = 132
    Public Const cTEXT_AUSLESEN_ERFOLGREICH As Integer = 133
    Public Const cTEXT_AUSLESEN_NICHT_ERFOLGREICH As Integer = 134
    Public Const cTEXT_UPDATE_NICHT_ERFOLGREICH As Integer = 135
    Public Const cTEXT_KONFIGURATION_GELADEN As Integer = 136
    Public Const cTEXT_LOESCHEN As Integer = 137
    Public Const cTEXT_NEUE_ZEILE As Integer = 138
    Public Const cTEXT_ZEILE_LOESCHEN As Integer = 139
    Public Const cTEXT_NACH As Integer = 140
    Public Const cTEXT_VERZUG As Integer = 141
    Public Const cTEXT_DAUER As Integer = 142
    Public Const cTEXT_FUNKTION As Integer = 143
    Public Const cTEXT_PARAMETER As Integer = 144
    Public Const cTEXT_PORTIONEN As Integer = 145
    Public Const cTEXT_WASSERMENGE As Integer = 146
    Public Const cTEXT_TEXT As Integer = 147
    Public Const cTEXT_PREIS_NR As Integer = 148
    Public Const cTEXT_MUEHLE As Integer = 149
    Public Const cTEXT_DOSIERUNG_AUS As Integer = 150
    Public Const cTEXT_TEXTE_AUS_TEXTE_ARCHIV As Integer = 151
    Public Const cTEXT_INFORMATION As Integer = 152
    Public Const cTEXT_FRAGE As Integer = 153
    Public Const cTEXT_KONFIGURATION_UEBERSCHREIBEN As Integer = 154
    Public Const cTEXT_KONFIGURATION_SENDEN As Integer = 155
    Public Const cTEXT_KONFIGURATION_EMPFANGEN As Integer = 156
    Public Const cTEXT_EMPFANGENE_KONF_LADEN As Integer = 157
    Public Const cTEXT_ERROR As Integer = 158
    Public Const cTEXT_ERROR_NAMENSLAENGE As Integer = 159
    Public Const cTEXT_ARCHIV_BEARBEITEN As Integer = 160
    Public Const cTEXT_PRODUKTE_UPDATE As Integer = 161
    Public Const cTEXT_MARKIERTES_PRODUKT As Integer = 162
    Public Const cTEXT_ERROR_EINGABE As Integer = 163
    Public Const cTEXT_PFADE As Integer = 164
    Public Const cTEXT_APPLIKATION As Integer = 165
    Public Const cTEXT_DATEN As Integer = 166
    Public Const cTEXT_ZUTATEN_ARCHIV As Integer = 167
    Public Const cTEXT_ZUTATEN_BEARBEITEN As Integer = 168
    Public Const cTEXT_UPDATE_ALLE_PRODUKTE As Integer = 169
    Public Const cTEXT_UPDATE_MARKIERTES_PRODUKT As Integer = 170
    Public Const cTEXT_TEXTE_UPDATE As Integer = 171
    Public Const cTEXT_HEIZUNG As Integer = 172
    Public Const cTEXT_KONFIGURATION_IST_SCHREIBGESCHUETZT As Integer = 173
    Public Const cTEXT_DOSIERUNG_IST_SCHREIBGESCHUETZT As Integer = 174
    Public Const cTEXT_PARAMETER_EINGABE As Integer = 175
    Public Const cTEXT_ALLE_PRODUKTE As Integer = 176
    Public Const cTEXT_PRODUKT_NICHT_GEFUNDEN As Integer = 177
    Public Const cTEXT_KONFIGURATIONEN As Integer = 178
    Public Const cTEXT_ZAEHLER As Integer = 179
    Public Const cTEXT_MENGEN As Integer = 180
    Public Const cTEXT_INSTANT As Integer = 181
    Public Const cTEXT_BOHNEN As Integer = 182
    Public Const cTEXT_SCHIEBER_FOTOZELLE As Integer = 183
    Public Const cTEXT_PRODUKTIONSUNTERLAGEN As Integer = 184
    Public Const cTEXT_DRUCKDATUM As Integer = 185
    Public Const cTEXT_EINHEIT As Integer = 186
    Public Const cTEXT_ANMELDUNGS_TEXT As Integer = 187
    Public Const cTEXT_BENUTZER As Integer = 188
    Public Const cTEXT_PASSWORT As Integer = 189
    Public Const cTEXT_ANMELDUNG As Integer = 190
    Public Const cTEXT_ANMELDEN As Integer = 191
    Public Const cTEXT_ANMELDUNG_NICHT_ERFOLGREICH As Integer = 192
    Public Const cTEXT_ADMINISTRATOR As Integer = 193
    Public Const cTEXT_OPERATOR As Integer = 194
    Public Const cTEXT_BEENDEN As Integer = 195
    Public Const cTEXT_DRUCKEN As Integer = 196
    Public Const cTEXT_BENUTZERWECHSEL As Integer = 197
    Public Const cTEXT_TECHNIKER As Integer = 198
    Public Const cTEXT_ANGEMELDET_ALS As Integer = 199
    Public Const cTEXT_STOP As Integer = 200
    Public Const cTEXT_DATEI As Integer = 201
    Public Const cTEXT_NUR_SOFTWARE_UPDATE_MOEGLICH As Integer = 202
    Public Const cTEXT_MARKIERTE_TEXTE As Integer = 203
    Public Const cTEXT_ALLE_TEXTE As Integer = 204
    Public Const cTEXT_UPDATE_MARKIERTE_TEXTE As Integer = 205
    Public Const cTEXT_UPDATE_ALLE_TEXTE As Integer = 206
    Public Const cTEXT_REZEPTUREN As Integer = 207
    Public Const cTEXT_MARKIERTE_REZEPTUR As Integer = 208
    Public Const cTEXT_ALLE_REZEPTUREN As Integer = 209
    Public Const cTEXT_UPDATE_MARKIERTE_REZEPTUR As Integer = 210
    Public Const cTEXT_UPDATE_ALLE_REZEPTUREN As Integer = 211
    Public Const cTEXT_LEGENDE As Integer = 212
    Public Const cTEXT_OPTION_ERSTBELEGUNG As Integer = 213
    Public Const cTEXT_OPTION_ZWEITBELEGUNG As Integer = 214
    Public Const cTEXT_OPTION_NICHT_LOESCHBAR As Integer = 215
    Public Const cTEXT_PREISLEITUNG As Integer = 216
    Public Const cTEXT_PRL As Integer = 217
    Public Const cTEXT_OVERWRITE_ACT_KONF As Integer = 218
    Public Const cTEXT_SEITE As Integer = 219
    Public Const cTEXT_OPTION_EIN As Integer = 220
    Public Const cTEXT_SYSTEMTEXTE As Integer = 221
    Public Const cTEXT_PRODUKTNAME As Integer = 222
    Public Const cTEXT_NAME_BEARBEITEN As Integer = 223
    Public Const cTEXT_PRODUKTMOTOR As Integer = 224
    Public Const cTEXT_VORSCHAU As Integer = 225
    Public Const cTEXT_ERROR_BERECHTIGUNG As Integer = 226
    Public Const cTEXT_REZEPTUREN_LISTE As Integer = 227
    Public Const cTEXT_ERROR_ABHAENGIGKEIT As Integer = 228
    Public Const cTEXT_DOSIERUNG_NICHT_VORHANDEN As Integer = 229
    Public Const cTEXT_ANZEIGE_BEI_DER_ZUBEREITUNG As Integer = 230
    Public Const cTEXT_PRODUKTE_ARCHIV_HILFE As Integer = 231
    Public Const cTEXT_DOSIERUNG_HILFE As Integer = 232
    Public Const cTEXT_TOUCHSCREEN As Integer = 233
    Public Const cTEXT_LAYOUT As Integer = 234
    Public Const cTEXT_ANZAHL_SEITEN As Integer = 235
    Public Const cTEXT_DIREKTWAHLEN As Integer = 236
    Public Const cTEXT_BILDER As Integer = 237
    Public Const cTEXT_VIDEO As Integer = 238
    Public Const cTEXT_BILD As Integer = 239
    Public Const cTEXT_MENUTEXTE As Integer = 240
    Public Const cTEXT_FARBE As Integer = 241
    Public Const cTEXT_PORTIONIERBAR As Integer = 242
    Public Const cTEXT_DIREKTWAHL As Integer = 243
    Public Const cTEXT_ORIGINALREZEPTUREN_LADEN As Integer = 244
    Public Const cTEXT_AKTUELL_GELADENE_KONFIGURATION As Integer = 245
    Public Const cTEXT_REZEPTUREN_UPDATE As Integer = 246
    Public Const cTEXT_SPUELZEIT As Integer = 247
    Public Const cTEXT_TOUCHSCREEN_KALIBRATION As Integer = 248
    Public Const cTEXT_LOGO As Integer = 249
    Public Const cTEXT_HINTERGRUND As Integer = 250
    Public Const cTEXT_DIASHOW As Integer = 251
    Public Const cTEXT_ANZAHL As Integer = 252
    Public Const cTEXT_USB_UPDATE As Integer = 253
    Public Const cTEXT_KUNDE As Integer = 254
    Public Const cTEXT_MENU As Integer = 255
    Public Const cTEXT_BECHERGROESSE As Integer = 256
    Public Const cTEXT_XL_BECHER As Integer = 257
    Public Const cTEXT_OPTIONEN As Integer = 258
    Public Const cTEXT_LITER As Integer = 259
    Public Const cTEXT_RUEHRSTAB_ENTNEHMEN As Integer = 260
    Public Const cTEXT_FEINEINSTELLUNG As Integer = 261
    Public Const cTEXT_OHNE As Integer = 262
    Public Const cTEXT_STARK As Integer = 263
    Public Const cTEXT_SOFTWARE_NICHT_GEFUNDEN As Integer = 264
    Public Const cTEXT_LADEN_NICHT_MOEGLICH As Integer = 265
    Public Const cTEXT_AKTUALISIERUNG_NOETIG As Integer = 266
    Public Const cTEXT_VORSCHAU_NICHT_MOEGLICH As Integer = 267
    Public Const cTEXT_AKTUELL As Integer = 268
    Public Const cTEXT_KONFIGURATION_NICHT_GELADEN As Integer = 269
    Public Const cTEXT_KLEINE_PORTION As Integer = 270
    Public Const cTEXT_GROSSE_PORTION As Integer = 271
    Public Const cTEXT_KLEIN As Integer = 272
    Public Const cTEXT_NORMAL As Integer = 273
    Public Const cTEXT_GROSS As Integer = 274
    Public Const cTEXT_TOUCH_AKTUALISIEREN As Integer = 275
    Public Const cTEXT_AUTOMAT_AKTUALISIEREN As Integer = 276
    Public Const cTEXT_CONTROLLING As Integer = 277
    Public Const cTEXT_UMSATZ_PERIODE As Integer = 278
    Public Const cTEXT_UMSATZ_TOTAL As Integer = 279
    Public Const cTEXT_RESET As Integer = 280
    Public Const cTEXT_ERLEDIGT As Integer = 281
    Public Const cTEXT_BITTE_WARTEN As Integer = 282
    Public Const cTEXT_TEMPERATUR As Integer = 283
    Public Const cTEXT_KOLBEN As Integer = 284
    Public Const cTEXT_STROM As Integer = 285
    Public Const cTEXT_PAUSE As Integer = 286
    Public Const cTEXT_KOLBEN_MAX As Integer = 287
    Public Const cTEXT_KOLBEN_LIMIT As Integer = 288
    Public Const cTEXT_SOFTWARE_DOWNGRADE As Integer = 289
    Public Const cTEXT_ACHTUNG_DOWNGRADE As Integer = 290
    Public Const cTEXT_WARNUNG As Integer = 291
    Public Const cTEXT_HEIZPARAMETER As Integer = 292
    Public Const cTEXT_VORSICHT_HEISS As Integer = 293
    Public Const cTEXT_ENERGIE As Integer = 294
    Public Const cTEXT_TOTZEIT As Integer = 295
    Public Const cTEXT_GRUND As Integer = 296          ' Tot- / Spuelzeit Zuweisung
    Public Const cTEXT_BECHERWERK As Integer = 297     ' Tot- / Spuelzeit Zuweisung
    Public Const cTEXT_BECHERSCHIEBER As Integer = 298 ' Tot- / Spuelzeit Zuweisung
    Public Const cTEXT_MAHLWERK As Integer = 299       ' Tot- / Spuelzeit Zuweisung
    Public Const cTEXT_STANDARD As Integer = 300       ' Klassierung Zucker-Milch
    Public Const cTEXT_ANZ As Integer = 301
    Public Const cTEXT_GRATIS As Integer = 302
    Public Const cTEXT_START As Integer = 303
    Public Const cTEXT_KEIN_ZUSCHLAG_WASSER As Integer = 304
    Public Const cTEXT_DATENBANK_DEFEKT As Integer = 305
    Public Const cTEXT_KONFIGURATION_NEU_UEBERTRAGEN As Integer = 306
    Public Const cTEXT_VERDRAHTUNG As Integer = 307
    Public Const cTEXT_LIDDISPENSER As Integer = 308
    Public Const cTEXT_EXTERNE_SPI As Integer = 309
    Public Const cTEXT_CASHLESS As Integer = 310
    Public Const cTEXT_KEIN_DATENSTREAM_AM_EINGANG As Integer = 311
    Public Const cTEXT_KEINE_VERBINDUNG_ZUR_DATENQUELLE As Integer = 312
    Public Const cTEXT_TESTKAFFEE As Integer = 313
    Public Const cTEXT_KAFFEE_INSTANT As Integer = 314
    Public Const cTEXT_STERNCHEN_KAFFEE_INSTANT As Integer = 315
    Public Const cTEXT_NEUE_REZEPTUREN As Integer = 316
    Public Const cTEXT_UPDATE_NEUE_REZEPTUR As Integer = 317
    Public Const cTEXT_REZEPTUREN_IMPORTIEREN As Integer = 318
    Public Const cTEXT_REZEPTUREN_EXPORTIEREN As Integer = 319
    Public Const cTEXT_FUER_IMPORT_AUSWAEHLEN As Integer = 320
    Public Const cTEXT_FUER_EXPORT_AUSWAEHLEN As Integer = 321
    Public Const cTEXT_ZU_IMPORTIERENDE_DB_AUSWAEHLEN As Integer = 322
    Public Const cTEXT_KEINE_REZEPTUREN_FUER_EXPORT_MARKIERT As Integer = 323
    Public Const cTEXT_KEINE_REZEPTUREN_FUER_IMPORT_MARKIERT As Integer = 324
    Public Const cTEXT_EXPORT As Integer = 325
    Public Const cTEXT_IMPORT As Integer = 326
    Public Const cTEXT_DATENBANK_FEHLER_BEIM_LESEN As Integer = 327
    Public Const cTEXT_FABRIKATION As Integer = 328
    Public Const cTEXT_VON_PC_UEBERNEHMEN As Integer = 329
    Public Const cTEXT_DATUM_UND_UHRZEIT As Integer = 330      ' Element Anmeldungsseite
    ''' <summary>
    ''' 331 is the highest text number in use, so a further entry would continue at 332 to keep the
    ''' sequence free of gaps and duplicates.
    ''' </summary>
    Public Const cTEXT_ZEITEINSTELLUNG As Integer = 331        ' Element Anmeldungsseite
    ' ParNr
    Public Const cPAR_Temp_Inst As Integer = 1
    ''' <summary>
    ''' Unlike the text numbers, the parameter numbers have gaps: 18, 30, 31, 47, 51, 57, 58, 62,
    ''' 63, 83, 84, 114, 115, 134 and 145 have no name here. Code must not assume every number
    ''' between 1 and 153 is a declared parameter.
    ''' </summary>
    Public Const cPAR_Becher_Storno_En As Integer = 2
    Public Const cPAR_Becher_Storno_Inv As Integer = 3
    Public Const cPAR_T_Becher_Klemmt As Integer = 4
    Public Const cPAR_T_Warte_Becher As Integer = 5
    Public Const cPAR_T_Alarm_On As Integer = 6
    Public Const cPAR_T_Entnahme As Integer = 7
    Public Const cPAR_T_Becherturm_Err As Integer = 8
    Public Const cPAR_Entnahme_Piep As Integer = 9
    Public Const cPAR_T_Textwechsel As Integer = 10
    Public Const cPAR_T_Auswahl As Integer = 11
    Public Const cPAR_T_Schieber_Err As Integer = 12
    Public Const cPAR_T_MP_Timeout As Integer = 13
    Public Const cPAR_T_Spuelen As Integer = 14
    Public Const cPAR_T_Stop_Zucker As Integer = 15
    Public Const cPAR_T_Schieber_Klemmt As Integer = 16
    Public Const cPAR_T_Dispenser As Integer = 17
    Public Const cPAR_DosBereich_ZM As Integer = 19   ' hat ein Ausrufezeichen
    Public Const cPAR_Waehrung As Integer = 20
    Public Const cPAR_NachKommaStellen As Integer = 21
    Public Const cPAR_ZS_Typ As Integer = 22
    Public Const cPAR_ZS_Max_Kredit As Integer = 23
    Public Const cPAR_ZS_Max_Rueckgabe As Integer = 24
    Public Const cPAR_ZS_Muenz_Offset As Integer = 25
    Public Const cPAR_ZS_Gleichung As Integer = 26
    Public Const cPAR_ZS_SperreNormal As Integer = 27
    Public Const cPAR_ZS_Geldwechsel As Integer = 28
    Public Const cPAR_ZS_Multivend As Integer = 29
    ''' <summary>
    ''' Numbering jumps from 29 to 32 here, so 30 and 31 are not assigned to any name in this
    ''' module.
    ''' </summary>
    Public Const cPAR_Temp_FB As Integer = 32
    Public Const cPAR_Durchfluss_En As Integer = 33
    Public Const cPAR_Portionen_En As Integer = 34
    Public Const cPAR_DurchflussLimit As Integer = 35
    Public Const cPAR_PortionenLimit As Integer = 36
    Public Const cPAR_T_Kolben_Up As Integer = 37
    Public Const cPAR_T_Pressen As Integer = 38
    Public Const cPAR_Keine_Bohnen As Integer = 39
    Public Const cPAR_Boiler_1 As Integer = 40
    Public Const cPAR_Boiler_2 As Integer = 41
    Public Const cPAR_Boiler_3 As Integer = 42
    Public Const cPAR_Boiler_4 As Integer = 43
    Public Const cPAR_Boiler_5 As Integer = 44
    ''' <summary>
    ''' Boiler_1 to Boiler_5 follow 39 + n (40 to 44), but Boiler_8 and Boiler_9 take the next free
    ''' numbers 45 and 46. The suffix therefore cannot be used to compute the parameter number.
    ''' </summary>
    Public Const cPAR_Boiler_8 As Integer = 45  ' hat ein Ausrufezeichen
    Public Const cPAR_Boiler_9 As Integer = 46  ' hat ein Ausrufezeichen
    Public Const cPAR_Schieber_oeffnen As Integer = 48
    Public Const cPAR_Kaffe_Dos_En As Integer = 49
    Public Const cPAR_DosBereich_K As Integer = 50
    Public Const cPAR_T_Preis As Integer = 52
    Public Const cPAR_T_Verz_Pumpe As Integer = 53
    Public Const cPAR_ZS_SperreKeinWe As Integer = 54
    Public Const cPAR_Language As Integer = 55
    Public Const cPAR_Zweitbel_Invers As Integer = 56
    Public Const cPAR_Zeitband_Mod As Integer = 59
    Public Const cPAR_I_Ueberhitzt As Integer = 60
    Public Const cPAR_Retour_En As Integer = 61
    Public Const cPAR_Mu_Umschalt_En As Integer = 64
    Public Const cPAR_Tastaturtyp As Integer = 65
    Public Const cPAR_MDB_CommGateway As Integer = 66
    Public Const cPAR_T_Flow_Timeout As Integer = 67
    Public Const cPAR_Zuckermenge As Integer = 68
    Public Const cPAR_Milchmenge As Integer = 69
    Public Const cPAR_IKaffeemenge As Integer = 70
    Public Const cPAR_Boiler As Integer = 71
    Public Const cPAR_Zuckerausgabe As Integer = 72
    ''' <summary>
    ''' The two cup sizes are not adjacent: Bechergroesse1 is 73, while Bechergroesse2 is 102, so
    ''' the second cannot be reached by adding one to the first.
    ''' </summary>
    Public Const cPAR_Bechergroesse1 As Integer = 73
    ''' <summary>
    ''' The two M-suffixed bean coffee quantities sit on consecutive numbers 74 and 75, so M1 + 1
    ''' gives M2.
    ''' </summary>
    Public Const cPAR_BKaffeemengeM1 As Integer = 74
    Public Const cPAR_BKaffeemengeM2 As Integer = 75
    Public Const cPAR_AnfahrtZuckerstop As Integer = 76
    Public Const cPAR_Decoder_Kabel As Integer = 77
    Public Const cPAR_Switch_Zweitbel As Integer = 78
    Public Const cPAR_Spuelzeit As Integer = 79
    Public Const cPAR_Schieber As Integer = 80
    Public Const cPAR_Fotozelle As Integer = 81
    Public Const cPAR_Tastenentprellung As Integer = 82
    Public Const cPAR_Vorspuelen_Zulassen As Integer = 85
    ''' <summary>
    ''' Rinse key 1 and 2 are consecutive (86, 87), directly after Vorspuelen_Zulassen at 85,
    ''' following the 83 and 84 gap.
    ''' </summary>
    Public Const cPAR_Spueltaste_1 As Integer = 86
    Public Const cPAR_Spueltaste_2 As Integer = 87
    Public Const cPAR_Mixer_Vorspuelen As Integer = 88
    Public Const cPAR_Anzeige_DezTast As Integer = 89
    Public Const cPAR_Zehnertast_Einblenden As Integer = 90
    Public Const cPAR_Video_einblenden As Integer = 91
    Public Const cPAR_Video_Timeout As Integer = 92
    Public Const cPAR_Keypad_Timeout As Integer = 93
    Public Const cPAR_Aufbuchen_Timeout As Integer = 94
    Public Const cPAR_Bildwechsel_Time As Integer = 95
    Public Const cPAR_Schwelle_Heizt_auf As Integer = 96
    ''' <summary>
    ''' The three slider scales occupy 97, 98 and 99 in the order Zu, Mi, Ka, ending just before
    ''' Becher2_Einfuell at 100.
    ''' </summary>
    Public Const cPAR_Skala_Slider_Zu As Integer = 97
    Public Const cPAR_Skala_Slider_Mi As Integer = 98
    Public Const cPAR_Skala_Slider_Ka As Integer = 99
    Public Const cPAR_Becher2_Einfuell As Integer = 100
    Public Const cPAR_Becher2_Zuckerstop As Integer = 101
    Public Const cPAR_Bechergroesse2 As Integer = 102
    Public Const cPAR_Zuschlag_Grosse_Portion As Integer = 103
    Public Const cPAR_Ruehrstab_Symbol As Integer = 104
    Public Const cPAR_Feineinstellung_ein As Integer = 105
    Public Const cPAR_Timeout_Becher2_leer As Integer = 106
    Public Const cPAR_Service2_Spueltasten As Integer = 107
    Public Const cPAR_Kleine_Portion_En As Integer = 108
    Public Const cPAR_Kleine_Portion As Integer = 109
    Public Const cPAR_Rabatt_Kleine_Port As Integer = 110
    Public Const cPAR_Zuschlag_Zucker As Integer = 111
    ''' <summary>
    ''' Mass flow parameters for the two grinders are 112 and 113. The next named parameter is 116,
    ''' leaving 114 and 115 unused.
    ''' </summary>
    Public Const cPAR_Massenstrom_Muehle1 As Integer = 112
    Public Const cPAR_Massenstrom_Muehle2 As Integer = 113
    Public Const cPAR_Tempdiff_I_Auslauf As Integer = 116
    Public Const cPAR_Tempdiff_E_Auslauf As Integer = 117
    Public Const cPAR_Kein_Getraenk_wenn_heizt As Integer = 118
    Public Const cPAR_Becher2_Holpos As Integer = 119
    Public Const cPAR_Logos_aus As Integer = 120
    Public Const cPAR_Haltezeit_Wischer As Integer = 121
    Public Const cPAR_Pressdruck_Wischer As Integer = 122
    Public Const cPAR_T_Kolben_Imax As Integer = 123
    Public Const cPAR_MDB_Erw_Produktnr As Integer = 124
    Public Const cPAR_Anzahl_SPI_HW_Treiber As Integer = 125
    Public Const cPAR_Tor_SPI_Nummer As Integer = 126
    Public Const cPAR_Tor_Position_offen As Integer = 127
    Public Const cPAR_Tor_Geschwindigkeit As Integer = 128
    Public Const cPAR_Tor_Beschleunigung As Integer = 129
    Public Const cPAR_Tor_Abbremsung As Integer = 130
    Public Const cPAR_Tor_Kraft As Integer = 131
    Public Const cPAR_Tor_Timeout As Integer = 132
    Public Const cPAR_Delay_Schieber As Integer = 133
    ''' <summary>
    ''' The three SPI numbers are 135 to 137, following the unused 134. Tor_SPI_Nummer at 126 is a
    ''' separate parameter outside this run.
    ''' </summary>
    Public Const cPAR_SPI_Nr_1 As Integer = 135
    Public Const cPAR_SPI_Nr_2 As Integer = 136
    Public Const cPAR_SPI_Nr_3 As Integer = 137
    Public Const cPAR_Schiebetor As Integer = 138
    Public Const cPAR_Schiebetor_LED As Integer = 139
    ''' <summary>
    ''' The two lid dispenser parameters are consecutive, 140 and 141, with the motor timeout right
    ''' after at 142.
    ''' </summary>
    Public Const cPAR_Liddispenser1 As Integer = 140
    Public Const cPAR_Liddispenser2 As Integer = 141
    Public Const cPAR_Timeout_Liddisp_Mot As Integer = 142
    Public Const cPAR_O_Becher_Kein_Schieber As Integer = 143
    Public Const cPAR_Kreditlimite_Jeton As Integer = 144
    Public Const cPAR_Ohne_Becher_Verkauf_En As Integer = 146
    Public Const cPAR_Standardportion As Integer = 147
    Public Const cPAR_Erlaube_Always_Idle As Integer = 148
    Public Const cPAR_Vorwaermen As Integer = 149           ' Vorwärmtemperaturen
    Public Const cPAR_Vorwaermen_Nur_Heizung As Integer = 150  ' Vorwärmzeit
    Public Const cPAR_DataStream As Integer = 151     ' Beim Modbus aktiviertes Datenstream Bit.
    Public Const cPAR_Spuelen_Mit_Blindkaffee As Integer = 152
    ''' <summary>
    ''' 153 is the highest parameter number in use. Kaffeemenge variants sit at 70 (IKaffeemenge),
    ''' 74/75 and 153, not in one run.
    ''' </summary>
    Public Const cPAR_ISternKaffeemenge As Integer = 153

#End Region

#Region "Farb-Deklarationen"
    ' Farben für Menü, Tabellen und Felder
    Public Color_MenuButtonInaktiv As Color = Color.FromArgb(156, 170, 193)
    ''' <summary>
    ''' The colors are Public variables, not constants, so any code can reassign them at run time
    ''' and every later reader sees the new value. The three-argument FromArgb of
    ''' System.Drawing.Color takes red, green and blue and sets alpha to 255, so all of them are
    ''' fully opaque.
    ''' </summary>
    Public Color_MenuBackground As Color = Color.FromArgb(214, 221, 229)
    Public Color_MenuHover As Color = Color.FromArgb(55, 114, 191)
    Public Color_MenuLabel As Color = Color.FromArgb(80, 93, 103)
    Public Color_Table_OddRow As Color = Color.FromArgb(241, 245, 250)
    Public Color_Table_MarkedRow As Color = Color.FromArgb(90, 147, 228)
    Public Color_Table_Header As Color = Color.FromArgb(204, 204, 204)
    ''' <summary>
    ''' Same RGB (214, 221, 229) as Color_MenuBackground, but a separate field, so reassigning one
    ''' does not change the other.
    ''' </summary>
    Public Color_Table_Background As Color = Color.FromArgb(214, 221, 229)
    Public Color_Field_Disabled As Color = Color.FromArgb(212, 208, 200)
    Public Color_Field_Enabled As Color = Color.FromArgb(255, 255, 255)
    Public Color_Marked_Infoboard As Color = Color.FromArgb(19, 142, 19)
    ''' <summary>
    ''' Unlike the other colors, this is a String in "#rrggbb" hex form, so it has to be converted
    ''' before use where a Color value is expected.
    ''' </summary>
    Public Color_Touch_Default As String = "#6e341e"

#End Region

#Region "Enum-Deklarationen"
    ' Enumerations für die Konfiguration
    Public Enum eParClass
        ''' <summary>
        ''' Members count up from 0 without gaps: Zeitsteuerung 0 through Touchscreen 6.
        ''' </summary>
        Zeitsteuerung = 0
        Zahlsystem
        Anzeige
        Bedienung
        Bohnen
        System
        Touchscreen
    End Enum
    ' Enumerations für den Konfigurationstyp
    Public Enum eKonfTyp
        ''' <summary>
        ''' Basis is 0, so a newly declared eKonfTyp variable without an assigned value holds Basis.
        ''' </summary>
        Basis = 0
        Kunde
    End Enum
    ' Enumerations für Login-Level
    Public Enum eLogin
        ''' <summary>
        ''' Values are explicit and do not follow declaration order numerically: Administrator 14789
        ''' is smaller than Techniker 29136, which is smaller than Fabrikation 51479. No member
        ''' equals 0, so a default-initialized eLogin variable holds a value that is none of these
        ''' members.
        ''' </summary>
        Administrator = 14789
        Fabrikation = 51479
        Techniker = 29136
        Techniker_Midanor = 76532
        Operateur = 87536
        Kunde = 24739
    End Enum
    ' Enumerations für die Sprache
    Public Enum eLanguage
        ''' <summary>
        ''' German 0, French 1, English 2, assigned implicitly in declaration order.
        ''' </summary>
        German = 0
        French
        English
    End Enum
    ' Enumerations für CheckBox (Parameter-GUI) 
    Public Enum eEinAus
        ''' <summary>
        ''' Aus 0 and Ein 1. In VB, CInt(True) is -1, not 1, so a Boolean cannot be converted to Ein
        ''' by a plain numeric cast.
        ''' </summary>
        Aus = 0
        Ein
    End Enum
    ' Enumerations für Popups (Standard- und Textbearbeitung)
    Public Enum eTextPopup
        ''' <summary>
        ''' TastNumerisch 0, TastDirekt 1, TouchProdukt 2, in declaration order.
        ''' </summary>
        TastNumerisch = 0
        TastDirekt
        TouchProdukt
    End Enum

    ' Enumerations für Schnelleinstellung
    Public Enum eCupSize
        ''' <summary>
        ''' eCupSize and eBecherTyp have identical member names and values (Small 0, Medium 1, Large
        ''' 2), but VB treats them as distinct types, so moving a value between them needs a
        ''' conversion.
        ''' </summary>
        Small = 0
        Medium
        Large
    End Enum

    ' Enumerations für den Bechertyp
    Public Enum eBecherTyp
        Small = 0
        Medium
        Large
    End Enum

    ' Enumerations für die Art der Datenbankverbindung
    Public Enum eConnTyp
        ''' <summary>
        ''' Archiv 0, Konfiguration 1. A variable left uninitialized selects Archiv.
        ''' </summary>
        Archiv = 0
        Konfiguration
    End Enum

    ' Enumerations für das Hauptmenü
    Public Enum eHM
        ''' <summary>
        ''' Numbering starts at 1, so 0, the default of an eHM variable, names no menu entry.
        ''' </summary>
        eHM_Konfiguration = 1
        eHM_Archive = 2
        eHM_Diagnose = 3
    End Enum

#End Region

#Region "Enum-Deklarationen für globale Konfiguration"
    ' Enumerations für Automatentypen
    ' Parameter Automatentyp wird (noch) nicht in der Datenbank abgelegt
    Public Enum eAutomatentyp
        ''' <summary>
        ''' eAutomatentyp and eDosTypen share member names, but values are shifted by one:
        ''' EBoilerFlowGrinderNoCups is 1 here and 0 in eDosTypen. Converting by number maps
        ''' eAutomatentyp.EBoilerFlowGrinderNoCups (1) onto
        ''' eDosTypen.IBoilerTimeEBoilerFlowAndGrinder instead.
        ''' </summary>
        IBoilerTime = 0                             ' Kaffeeautomaten mit Instant-Boiler und Bohnenprodukten gesteuert nach Zeit
        EBoilerFlowGrinderNoCups                    ' Kaffeeautomaten mit durchfluss- und mengengesteuertem Dauerheizkessel und Bohnenproduktion für Coldcups (Zutatendosierung, ohne Getränkedosierung)
        IBoilerTimeEBoilerFlowAndGrinder            ' Tastautomaten mit Instant-Boiler und Bohnenproduktion wo Zutatendosierung und Getränkedosierung zusammen ist
        ''' <summary>
        ''' Reserve is 3 here and 2 in eDosTypen. IBoilerTime (0) and EBoilerFlow (5) have no
        ''' counterpart in eDosTypen.
        ''' </summary>
        Reserve                                     ' Reserve
        EBoilerFlowAndGrinder                       ' Tastautomat ohne Produktion
        EBoilerFlow                                 ' Tastautomat mit Durchlaufkocher
    End Enum

#End Region

#Region "Enum-Deklarationen für betriebene Konfiguration"

    ' Enumerations für Dosiertypen
    Public Enum eDosTypen
        ''' <summary>
        ''' Four members, 0 to 3. The trailing blank line before End Enum adds no member.
        ''' </summary>
        EBoilerFlowGrinderNoCups = 0           ' durchfluss- und mengengesteuerter Dauerheizkessel und Bohnenproduktion für Coldcups (Zutatendosierung, ohne Getränkedosierung)
        IBoilerTimeEBoilerFlowAndGrinder        ' Tastautomaten mit Instant-Boiler und Bohnenproduktion wo Zutatendosierung und Getränkedosierung zusammen ist
        Reserve                                 ' Reserve
        EBoilerFlowAndGrinder                  ' Tastautomat ohne Produktion

    End Enum

    ' Enumerations für die Produktklasse
    Public Enum eProdClass
        ''' <summary>
        ''' Instant 0 and Bohnen 1.
        ''' </summary>
        Instant = 0
        Bohnen
    End Enum
    ' Enumerations für die Produkttypen
    Public Enum eProdType
        ''' <summary>
        ''' Seven members, 0 to 6, in declaration order. The "MitRahm" variants come last (5 and 6),
        ''' not next to their base types Normal (0) and Espresso (2).
        ''' </summary>
        Normal = 0
        Cold
        Espresso
        Raehmchen
        Kalibration
        NormalMitRahm
        EspressoMitRahm

    End Enum
    ' Enumerations für die Art des Zuckerstops
    Public Enum eZuckerausgabe
        ''' <summary>
        ''' Keine 0 means no sugar stop, and the two fill positions are 2 and 3.
        ''' </summary>
        Keine = 0
        Zuckerstop
        EinfuellposUeberTrichter
        EinfuellposUeberMixer
    End Enum
    ' Enumerations für das Ansteuern des Zählers
    Public Enum eZaehler
        ''' <summary>
        ''' NichtZaehlen is 0, so for Zaehler1 and Zaehler2 the value equals the counter number.
        ''' Zaehler230V is 3.
        ''' </summary>
        NichtZaehlen = 0
        Zaehler1
        Zaehler2
        Zaehler230V
    End Enum
    ' Enumerations für die Becherpositionen
    Public Enum eBecherPos
        ''' <summary>
        ''' No explicit values, so VB numbers from 0: Zuckerstop 0, Einfuellpos 1, Zurueck 2.
        ''' </summary>
        Zuckerstop
        Einfuellpos
        Zurueck
    End Enum
    ' Enumerations für die Becherschieber
    Public Enum eSchieber
        ''' <summary>
        ''' Implicit values 0, 1, 2 coincide with the slider count the names spell out (Nein, Einer,
        ''' Zwei).
        ''' </summary>
        Nein
        Einer
        Zwei
    End Enum
    ' Enumerations für die Becherfunktionen 
    Public Enum eBechergroesse
        ''' <summary>
        ''' The value is the position in this list (0 to 4), not a quantity taken from the member
        ''' name. Becher_3_0dl is 4.
        ''' </summary>
        Becher_1_3dl = 0
        Becher_1_5dl
        Becher_1_8dl
        Becher_2_0dl
        Becher_3_0dl
    End Enum
    ' Enumerations für Options (Direktwahltasten)
    Public Enum eOptions
        ''' <summary>
        ''' NoOption 0 through Portionieren 10, in declaration order. Code that tests "has an
        ''' option" can compare against 0.
        ''' </summary>
        NoOption = 0
        OhneBecher
        Espresso                    ' Nur bei Instant
        Switch
        Cold                        ' Nur bei Instant
        Milk
        Sugar
        Coffee
        DoppelteMenge
        SugarSwitch
        Portionieren
    End Enum
    ' Enumerations für Mixer
    Public Enum eMixer
        ''' <summary>
        ''' KeinMixer 0 and EinMixer 1. The three two-mixer variants take 2, 3 and 4, so the value
        ''' alone does not give the mixer count.
        ''' </summary>
        KeinMixer = 0
        EinMixer
        ZweiMixer_1
        ZweiMixer_2
        ZweiMixer_3
    End Enum
    ' Enumerations für Art der Mühle
    Public Enum eMuehle
        ''' <summary>
        ''' The value equals the grinder number for Muehle1 (1) and Muehle2 (2), with Keine at 0.
        ''' </summary>
        Keine = 0
        Muehle1
        Muehle2
    End Enum
    ' Enumerations für die Tastaturtypen
    Public Enum eTastaturTyp
        ''' <summary>
        ''' ZehnerWurlitzer 0 through ZehnerGETT 5. Touch is 4, and the three Direkt variants are 1
        ''' to 3.
        ''' </summary>
        ZehnerWurlitzer = 0
        Direkt_14
        Direkt_16
        Direkt_24
        Touch
        ZehnerGETT
    End Enum
    ' Enumerations für Automatentyp, Direktwahl, Dosierung und Tasten
    Public Enum eAuswahl
        ''' <summary>
        ''' Options 0 through Becher 9, in declaration order.
        ''' </summary>
        Options = 0
        ProdClass
        ProdTyp
        Muehle
        Mixer
        KonfTyp
        Zaehler
        Portionen
        DosTyp
        Becher
    End Enum
    ' Enumerations für die Portionenzahl
    Public Enum ePortionen
        ''' <summary>
        ''' PerVorwahl is 0, so for Portion1 to Portion7 the numeric value equals the portion count,
        ''' e.g. Portion3 is 3.
        ''' </summary>
        PerVorwahl = 0
        Portion1
        Portion2
        Portion3
        Portion4
        Portion5
        Portion6
        Portion7
    End Enum

    ' Enumerations für die Dosierfunktionen
    Public Enum eFunctions
        ''' <summary>
        ''' Values are explicit and 5 is unused (Hole_Becher 4, then Ventil_Heiss 6), so a stored 5
        ''' converts to an eFunctions value that has no name. The highest member is
        ''' Cal_Flow_Ventil_Kalt at 38.
        ''' </summary>
        Mixer = 0
        Motor = 1
        Muehle = 2
        Becherschieben = 3
        Hole_Becher = 4
        Ventil_Heiss = 6
        Ventil_Kalt = 7
        Ventil_Einlass = 8
        Ventil_Auslass_FB = 9
        FlowControl_Ventil_FB = 10
        FlowControl_Ventil_Heiss = 11
        Kuchen_Pressen = 12
        Kolben_Nullen = 13
        Kuchen_Nachtrocknen = 14
        Dispenser = 15
        Pumpe = 16
        Zuckermagnet = 17
        Zaehler = 18
        Wartezeit = 19
        Vorwaermen = 20
        Getraenkentnahme = 21
        Mixer_Kalibration = 22
        Motor_Kalibration = 23
        Ventil_Heiss_Kalibration = 24
        Ventil_Kalt_Kalibration = 25
        FLowControl_Ventil_Heiss_Kalibration = 26
        Vorspuelen_Ventil_Heiss = 27
        Vorspuelen_Flow_Ventil_Heiss = 28
        Vorspuelen_Ventil_Kalt = 29
        Direkt_Ventil_Heiss = 30
        Direkt_Ventil_Kalt = 31
        Direkt_Mixer = 32
        Direkt_Flow_Ventil_Heiss = 33
        Vorspuelen_VentilHeissAlle = 34
        Direkt_Flow_Ventil_Kalt = 35
        FlowControl_Ventil_Kalt = 36
        Vorspuelen_Flow_Ventil_Kalt = 37
        Cal_Flow_Ventil_Kalt = 38
    End Enum

    ' Enumerations für Zutaten
    Public Enum eZutaten                                      ' (neu ab V 5.71)
        ''' <summary>
        ''' Values are explicit and contiguous from Keine 0 to ChaiLatte 20. Because each is fixed
        ''' by number, reordering lines does not change them, and a new ingredient would take 21.
        ''' </summary>
        Keine = 0
        KaffeInst = 1
        Milch = 2
        Zucker = 3
        Ovomaltine = 4
        Schokolade = 5
        Tee = 6
        SuppeBouillon = 7
        Suppe = 8
        TeeSchwarz = 9
        TeeZitrone = 10
        Vanille = 11
        Wasser = 12
        CappucinoFertigmix = 13
        SuppePilzcreme = 14
        SuppeTomaten = 15
        SuppeSpargeln = 16
        Tee1 = 17
        Topping = 18
        SternKaffeeInstant = 19                     ' Eingefügt am 30.01.2017   
        ChaiLatte = 20                              ' Eingefügt am 04.08.2021
    End Enum


#End Region

End Module
