''' <summary>
''' Collects the program-wide constants and enumerations: the fixed addresses, ports and poll times
''' of the links to the machine, the folder and file names that are joined into paths, size limits,
''' and three numbering schemes for machine parameters (cPAR_), touchscreen texts (cTXT_) and
''' configurator texts (cTEXT_). Many enums take their values from those numbers rather than from
''' their own order, so eTexte, eTextNb, eKonfTextNb, eParam and the others follow the constants
''' they name, and eVWTouchState follows eVideo_State. Because this is a Module, every member can be
''' used anywhere in the project without qualification. Const values are compiled into each place
''' that uses them, so a changed value takes effect only after every assembly that reads it is
''' rebuilt.
''' </summary>
Public Module Defines

#Region "Constanten"
    ''' <summary>
    ''' Kept as a String with a letter in front of the digits, so it cannot be handed straight to a
    ''' numeric parse or to Version.Parse. Compare or display it as text, or strip the prefix before
    ''' parsing.
    ''' </summary>
    Public Const cAPP_VERSION As String = "D5.84"
    ''' <summary>
    ''' Plain Integer with no unit in its name. 60000 equals 60 * 1000, the same factor that
    ''' cDISP_TOGGLING_TIME writes out explicitly as 2 * 1000.
    ''' </summary>
    Public Const cAPP_VERSION_TIME As Integer = 60000

    ''' <summary>
    ''' The Telnet host is a compile-time constant, not a setting, so a different machine address
    ''' needs a rebuild. The host in cFTP_CONNECTION is the same one but written out separately, so
    ''' both strings must be changed together.
    ''' </summary>
    Public Const cTELNET_ADRESSE As String = "192.168.100.200"
    ''' <summary>
    ''' 23 is the standard Telnet port.
    ''' </summary>
    Public Const cTELNET_PORT As Integer = 23

    ''' <summary>
    ''' Both Telnet times are bare Integers with no unit in their names. The timeout value 60 is
    ''' three times the poll value 20, so if both share one unit, the timeout covers three poll
    ''' periods.
    ''' </summary>
    Public Const cTELNET_POLL_TIME As Integer = 20
    Public Const cTELNET_POLL_TIMEOUT As Integer = 60

    ''' <summary>
    ''' Fixed byte counts for one receive and one send on the Telnet link. The two directions
    ''' differ, so neither can be derived from the other. The send count equals
    ''' cDISP_MESSAGE_REQUEST_RX_STRING_LEN (16 + 5 = 21) only by coincidence: the constants are not
    ''' linked, and changing one leaves the other as it is.
    ''' </summary>
    Public Const cTELNET_ANZ_BYTES_RX As Integer = 77
    Public Const cTELNET_ANZ_BYTES_TX As Integer = 21

    ''' <summary>
    ''' An FTP URI holding scheme, user part, host and port 21, the standard FTP port. The trailing
    ''' slash means a file name can be appended directly. For example, cFTP_CONNECTION &amp;
    ''' cNAME_PRODG3_DB ends in ":21/ProdG3.db".
    ''' </summary>
    Public Const cFTP_CONNECTION As String = "ftp://brau:@192.168.100.200:21/"

    ''' <summary>
    ''' The FTP poll value 200 and the corrupt count 3 are plain Integers. The count is a number of
    ''' occurrences, not a time.
    ''' </summary>
    Public Const cFTP_POLL_TIME As Integer = 200
    Public Const cFTP_CORRUPT_COUNT As Integer = 3

    ''' <summary>
    ''' The data-stream constants are UInteger while the other times are Integer. In VB, UInteger
    ''' mixed with Integer in arithmetic widens to Long, so a result stored back into an Integer
    ''' needs an explicit conversion. A negative difference cannot be held in UInteger and
    ''' overflows.
    ''' </summary>
    Public Const cDATASTREAM_POLL_TIME_MS As UInteger = 10
    ''' <summary>
    ''' The suffix _S, like _MS on the previous constant, carries the unit in the name: here 1
    ''' second between state checks.
    ''' </summary>
    Public Const cDATASTREAM_CHECK_STATE_TIME_S As UInteger = 1 'bei Prüfung nach Verbindung
    Public Const cDATASTREAM_CONNECTION_RETRIES As UInteger = 3 'bei Prüfung nach Verbindung
    Public Const cDATASTREAM_TIME_CHANGE_RETRIES As UInteger = 3 'bei Prüfung nach Verbindung
    ''' <summary>
    ''' Five refreshes 15 seconds apart, if run back to back, span 5 * 15 = 75 seconds.
    ''' </summary>
    Public Const cDATASTREAM_WINDOW_REFRESHES As UInteger = 5
    Public Const cDATASTREAM_WINDOW_REFRESH_TIME_INTERVAL_S As UInteger = 15

    Public Const cDATASTREAM_SOURCE_ADDRESS As String = "192.168.101.202"
    Public Const cDATASTREAM_TARGET_ADDRESS_UDP As String = "udp://@192.168.101.201:1234"

    Public Const cUMSATZ_PASSWORT As String = "4259" 'Passwort, um die Umsatzdatei zu lesen

    Public Const cUSB_POLL_TIME As Integer = 1500 'Ablaufzeit USB nach remove

    Public Const cBOILER_FUELLEN_TIME As Integer = 44

    ''' <summary>
    ''' The root starts with a backslash and no drive letter, so Windows resolves it from the root
    ''' of the current drive. Every sub-folder constant below ends with a backslash and has none in
    ''' front, so plain concatenation works. For example, cPATH_DATA_ROOT &amp; cPATH_DATENBANKEN
    ''' &amp; cNAME_PRODG3_DB gives the root followed by "Datenbanken\ProdG3.db".
    ''' </summary>
    Public Const cPATH_DATA_ROOT As String = "\Valrivan\Touchscreen\"
    ''' <summary>
    ''' Each folder constant is relative to cPATH_DATA_ROOT and ends in a backslash. A new folder
    ''' constant must follow the same form, or the joined path loses a separator or gains a double
    ''' one.
    ''' </summary>
    Public Const cPATH_DATENBANKEN As String = "Datenbanken\"
    Public Const cPATH_BILDER_PRODUKTE As String = "Bilder\Produkte\"
    Public Const cPATH_BILDER_LAYOUT As String = "Bilder\Layout\"


    ''' <summary>
    ''' Each image and media folder sits one or two levels below the root. The "Bilder\" ones share
    ''' that first level, so cPATH_DATA_ROOT &amp; cPATH_BILDER_LOGO &amp; cNAME_LOGO ends in
    ''' "Bilder\Logo\Logo.png".
    ''' </summary>
    Public Const cPATH_BILDER_DIREKTWAHLEN As String = "Bilder\Direktwahlen\"
    Public Const cPATH_VIDEO As String = "Video\"
    Public Const cPATH_BILDER_LOGO As String = "Bilder\Logo\"
    Public Const cPATH_BILDER_HINTERGRUND As String = "Bilder\Hintergrund\"
    Public Const cPATH_BILDER_DIASHOW As String = "Bilder\Diashow\"

    Public Const cPATH_BILDER_SEITEN As String = "Bilder\Seiten\"

    ''' <summary>
    ''' The three configuration folders all sit under "FTP\" and differ only in their last segment:
    ''' send, receive and backup.
    ''' </summary>
    Public Const cPATH_KONFIGURATION_SEND As String = "FTP\Konf_Send\"
    Public Const cPATH_KONFIGURATION_RECEIVE As String = "FTP\Konf_Receive\"
    Public Const cPATH_KONFIGURATION_BACKUP As String = "FTP\Konf_Backup\"

    ''' <summary>
    ''' The update folder sits directly below the root, next to the "FTP\" and "Bilder\" trees
    ''' rather than inside them.
    ''' </summary>
    Public Const cPATH_TOUCHSCREEN_UPDATE As String = "Touchscreen_Update\"

    ''' <summary>
    ''' File names only, with no folder part; they become full paths when joined with one of the
    ''' cPATH_ constants. Names are compared by the file system, which on Windows ignores case.
    ''' </summary>
    Public Const cNAME_DBG3_CRC As String = "DbG3.crc"
    Public Const cNAME_PRODG3_DB As String = "ProdG3.db"
    Public Const cNAME_BRAUG3_DB As String = "BrauG3.db"
    Public Const cNAME_TEXTG3_DB As String = "TextG3.db"
    Public Const cNAME_UMSATZ_CSV As String = "UM.CSV"

    ''' <summary>
    ''' The configurator database has its own name, apart from the three G3 databases above it.
    ''' </summary>
    Public Const cNAME_KONFIGURATOR_DB As String = "Konfigurator.db"

    ''' <summary>
    ''' Each backup name is its live counterpart with "_Backup" inserted before ".db", for example
    ''' "BrauG3.db" becomes "BrauG3_Backup.db". This way a live file and its backup never share a
    ''' name.
    ''' </summary>
    Public Const cNAME_BRAUG3_BACKUP As String = "BrauG3_Backup.db"
    Public Const cNAME_PRODG3_BACKUP As String = "ProdG3_Backup.db"
    Public Const cNAME_TEXTG3_BACKUP As String = "TextG3_Backup.db"

    ''' <summary>
    ''' Names of helper files, one text file, one executable and four batch files. Like the other
    ''' file names they carry no folder part.
    ''' </summary>
    Public Const cNAME_ROLLBACK_TXT As String = "Rollback.txt"
    Public Const cNAME_PRESTART_EXE As String = "Prestart.exe"
    Public Const cNAME_UPDATE_BAT As String = "update.bat"
    Public Const cNAME_HOTFIX_BAT As String = "hotfix.bat"
    Public Const cNAME_DISABLE_FBWF As String = "fbwfmgr_disable.bat"
    Public Const cNAME_ENABLE_FBWF As String = "fbwfmgr_enable.bat"

    ''' <summary>
    ''' Several image names contain spaces, and the cup names below also contain commas. Used in a
    ''' command line or a URI, such a name has to be quoted or escaped, while the file APIs take it
    ''' as it stands.
    ''' </summary>
    Public Const cNAME_BILD_NICHT_GEFUNDEN As String = "Bild nicht gefunden.png"
    Public Const cNAME_DEUTSCH As String = "Deutsch.png"
    Public Const cNAME_ENGLISCH As String = "Englisch.png"
    Public Const cNAME_FRANZOESISCH As String = "Franzoesisch.png"
    Public Const cNAME_ERROR As String = "Error.png"
    Public Const cNAME_HINTERGRUND As String = "Hintergrund.png"


    Public Const cNAME_KEYPAD As String = "Keypad.png"
    Public Const cNAME_LOGO As String = "Logo.png"



    Public Const cNAME_MIT_BECHER_KEYPAD As String = "Mit Becher Keypad.png"
    Public Const cNAME_OHNE_BECHER_KEYPAD As String = "Ohne Becher Keypad.png"

    Public Const cNAME_OHNE_BECHER As String = "Ohne Becher.png"
    Public Const cNAME_MIT_BECHER As String = "Mit Becher.png"
    Public Const cNAME_PFEIL_LINKS As String = "Pfeil Links.png"
    Public Const cNAME_PFEIL_RECHTS As String = "Pfeil Rechts.png"
    ''' <summary>
    ''' The five cup image names run in the same order as eBechergroesse (Becher_1_3dl = 0 up to
    ''' Becher_3_0dl = 4). Because the names are separate constants rather than an array, mapping a
    ''' cup size to its image takes an explicit choice per member.
    ''' </summary>
    Public Const cNAME_BECHER_1_3 As String = "Becher-1,3dl.png"
    Public Const cNAME_BECHER_1_5 As String = "Becher-1,5dl.png"
    Public Const cNAME_BECHER_1_8 As String = "Becher-1,8dl.png"
    Public Const cNAME_BECHER_2_0 As String = "Becher-2,0dl.png"
    Public Const cNAME_BECHER_3_0 As String = "Becher-3,0dl.png"

    Public Const cNAME_START As String = "Start.png"
    Public Const cNAME_PLAY As String = "Play.png"


    Public Const cNAME_RUEHRSTAB As String = "Ruehrstab.png"
    Public Const cNAME_FEINEINSTELLUNG As String = "Feineinstellung.png"

    ''' <summary>
    ''' Upper bounds for the touchscreen layout: 20 products per page, 5 direct choices, 4 pages, 4
    ''' preselection sliders and 2 status texts. Loops and arrays sized from them must use the same
    ''' bound, or items past the limit are dropped or overrun.
    ''' </summary>
    Public Const cMAX_PRODS_PER_SITE As Integer = 20
    Public Const cMAX_DIREKTWAHLEN As Integer = 5
    Public Const cMAX_SEITEN As Integer = 4
    Public Const cMAX_VORWAHL_SLIDER As Integer = 4
    Public Const cMAX_STATUS_TEXTE As Integer = 2

    ''' <summary>
    ''' 100 is the smallest three-digit number and 1000 the smallest four-digit one, which matches
    ''' the names of the two offsets. Adding the offset to a number from 0 to 99 keeps it within the
    ''' three-digit range, for example 100 + 42 = 142.
    ''' </summary>
    Public Const cDIREKT_NB_OFFSET_DREISTELLIG As Integer = 100
    Public Const cDIREKT_NB_OFFSET_VIERSTELLIG As Integer = 1000
    ''' <summary>
    ''' A count of 400 per cup size. Over the five eBechergroesse members this makes 5 * 400 = 2000
    ''' in total.
    ''' </summary>
    Public Const cANZ_DIREKTWAHL_PER_BECHERGROESSE As Integer = 400


    ''' <summary>
    ''' An Integer of 800000. It is well inside the Integer range, so byte counts compared against
    ''' it do not overflow.
    ''' </summary>
    Public Const cMAX_DB_LENGTH As Integer = 800000
    ''' <summary>
    ''' 255 is also the largest value a Byte can hold, so a product number up to this limit fits in
    ''' one byte.
    ''' </summary>
    Public Const cMAX_PROD_NB As Integer = 255

    ''' <summary>
    ''' Written as 2 * 1000. The product is evaluated at compile time, so the constant is simply
    ''' 2000.
    ''' </summary>
    Public Const cDISP_TOGGLING_TIME As Integer = 2 * 1000

    ''' <summary>
    ''' An opacity of 0.96 on the usual 0-to-1 scale, where 1 is fully opaque, leaves the background
    ''' 4 percent transparent.
    ''' </summary>
    Public Const cBACKGROUND_OPACITY As Double = 0.96

    ''' <summary>
    ''' A fixed length of 64 for the calibration data. Data read or written against it must be
    ''' exactly that long.
    ''' </summary>
    Public Const cCAL_DATA_LENGTH As Integer = 64

    ''' <summary>
    ''' Eight wildcard patterns separated by "|" and holding only the patterns, with no description
    ''' text before them. A new image type needs its own "*.ext" entry; for example, "*.jpe",
    ''' "*.jpg" and "*.jpeg" are all listed separately.
    ''' </summary>
    Public Const cDIASHOW_FILTER As String = "*.gif|*.png|*.bmp|*.jpe|*.jpg|*.jpeg|*.tif|*.tiff"
    ''' <summary>
    ''' Four video patterns in the same "|" form as the slide-show filter.
    ''' </summary>
    Public Const cVIDEO_FILTER As String = "*.wmv|*.mpeg|*.avi|*.mp4"


    ''' <summary>
    ''' 8 * 2 = 16. Declared UInteger like the other data-stream constants.
    ''' </summary>
    Public Const cDISP_MESSAGE_REQUEST_LEN As UInteger = 8 * 2
    ''' <summary>
    ''' Derived from the request length: 16 + 5 = 21. Changing cDISP_MESSAGE_REQUEST_LEN moves this
    ''' value along with it, so the extra five stay constant.
    ''' </summary>
    Public Const cDISP_MESSAGE_REQUEST_RX_STRING_LEN As UInteger = cDISP_MESSAGE_REQUEST_LEN + 5
    Public Const cDISP_MESSAGE_REQUEST_RX_TIM As UInteger = 1
#End Region

#Region "Enums"
    ''' <summary>
    ''' Without explicit values the members count from 0: Nein = 0, Einer = 1, Zwei = 2. Each value
    ''' therefore equals the number of pushers the name counts.
    ''' </summary>
    Public Enum eSchieber
        Nein
        Einer
        Zwei
    End Enum

    Public Enum eVentil
        Heiss
        Kalt
    End Enum

    Public Enum eProdClass
        Instant
        Bohnen
    End Enum

    ''' <summary>
    ''' German = 0 up to Schwedisch = 5. The first five members follow the order of cTXT_Deutsch to
    ''' cTXT_Tschechisch (197 to 201), so 197 + value gives their text. Schwedisch's text is
    ''' cTXT_Schwedisch (269), not 202, so that offset holds only for the first five members.
    ''' </summary>
    Public Enum eLanguage
        German
        French
        English
        Hollaendisch
        Tschechisch
        Schwedisch
    End Enum

    ''' <summary>
    ''' CHF = 0 up to Kronen = 4. Their texts are not in one block: cTXT_CHF, cTXT_Euro and
    ''' cTXT_Dollar are 27 to 29, but cTXT_Pfund is 234 and cTXT_Kronen is 270. A member cannot be
    ''' turned into its text by adding an offset.
    ''' </summary>
    Public Enum eWaehrung
        CHF
        Euro
        Dollar
        Pfund
        Kronen
    End Enum

    ''' <summary>
    ''' Shares four names with eAutomatentyp, but every value here is one lower, because
    ''' eAutomatentyp starts with IBoilerTime = 0. For example, EBoilerFlowAndGrinder is 3 here and
    ''' 4 there, so casting from one enum to the other through the number picks the wrong member.
    ''' </summary>
    Public Enum eDosTypen
        EBoilerFlowGrinderNoCups
        IBoilerTimeEBoilerFlowAndGrinder
        Reserve
        EBoilerFlowAndGrinder
    End Enum

    ''' <summary>
    ''' Options = 0 up to DosTyp = 8, one value per kind of choice.
    ''' </summary>
    Public Enum eAuswahl
        Options
        ProdClass
        ProdTyp
        Muehle
        Mixer
        KonfTyp
        Zaehler
        Portionen
        DosTyp
    End Enum

    ''' <summary>
    ''' KeinMixer = 0 and EinMixer = 1, then the three two-mixer variants take 2, 3 and 4. Any value
    ''' of 2 or more therefore means two mixers.
    ''' </summary>
    Public Enum eMixer
        KeinMixer
        EinMixer
        ZweiMixer_1
        ZweiMixer_2
        ZweiMixer_3
    End Enum

    ''' <summary>
    ''' Bar = 0, Cashless1 = 1, Cashless2 = 2 follow the same order as cTXT_Bar to cTXT_Cashless2
    ''' (166 to 168) and cTEXT_BAR to cTEXT_CASHLESS2 (89 to 91). RabattNoCup = 3 has no text in
    ''' either of those runs.
    ''' </summary>
    Public Enum ePriceListe
        Bar
        Cashless1
        Cashless2
        RabattNoCup
    End Enum

    Public Enum eMenuTyp
        Unsichtbar
        Produkte
        Service
    End Enum

    ''' <summary>
    ''' Freiverkauf = 0 up to MDBDiva = 6. The matching texts are scattered (for example
    ''' cTXT_Freiverkauf 13, cTXT_BDV 135, cTXT_MDB_DIVA 134), so each member needs its own mapping.
    ''' </summary>
    Public Enum eZahlsystem
        Freiverkauf
        EXE
        BDV
        Parallel
        BDVDiva
        MDB
        MDBDiva
    End Enum

    ''' <summary>
    ''' Aus = 0 and Ein = 1. In VB, CInt(True) is -1, so a Boolean converted to a number does not
    ''' give Ein. Compare against eEinAus.Ein, or convert with If(flag, Ein, Aus).
    ''' </summary>
    Public Enum eEinAus
        Aus
        Ein
    End Enum

    ''' <summary>
    ''' Keine = 0 marks no ingredient; the others run from KaffeInst = 1 to CappucinoFertigmix = 13.
    ''' A test such as value &gt; 0 therefore means some ingredient is set.
    ''' </summary>
    Public Enum eZutaten
        Keine
        KaffeInst
        Milch
        Zucker
        Ovomaltine
        Schokolade
        Tee
        SuppeBouillon
        Suppe
        TeeSchwarz
        TeeZitrone
        Vanille
        Wasser
        CappucinoFertigmix
    End Enum

    ''' <summary>
    ''' Keine = 0 to EinfuellposMixer = 3.
    ''' </summary>
    Public Enum eZuckerausgabe
        Keine
        Zuckerstop
        EinfuellposTrichter
        EinfuellposMixer
    End Enum

    ''' <summary>
    ''' Normal = 0 up to Kalibration = 4 can be picked on the touchscreen. NormalMitRahm = 5 and
    ''' EspressoMitRahm = 6 come after them, so a selection list built from the first five values
    ''' leaves those two out.
    ''' </summary>
    Public Enum eProdType ' Tab 0: Geben an welche Konfigurationen funktionieren
        Normal
        Cold
        Espresso
        Raehmchen
        Kalibration
        NormalMitRahm ' interne product, kann in touch nicht gewählt werden
        EspressoMitRahm ' interne product, kann in touch nicht gewählt werden
    End Enum

    ''' <summary>
    ''' Numerisch = 0 up to Touch = 4. The text constants cTXT_Dezimal_Wurlitzer to cTXT_Touchscreen
    ''' (258 to 262) sit in the same order, so 258 + value lands on the same position, for example
    ''' Direkt_16 = 2 gives 260, cTXT_Direkttastatur_16.
    ''' </summary>
    Public Enum eTastaturTyp
        Numerisch
        Direkt_14
        Direkt_16
        Direkt_24
        Touch
    End Enum

    ''' <summary>
    ''' Aus = 0 means no timeout action, and Video = 1 and Bilder = 2 pick what is shown.
    ''' </summary>
    Public Enum eTimeout
        Aus
        Video
        Bilder
    End Enum

    ''' <summary>
    ''' Three members, against five in eBechergroesse. A cast from eBechergroesse values 3 or 4
    ''' gives a number with no eCupSize name, because VB enums accept any value of their underlying
    ''' type.
    ''' </summary>
    Public Enum eCupSize
        Small
        Medium
        Large
    End Enum

    ''' <summary>
    ''' IBoilerTime = 0 up to EBoilerFlow = 5, with BREWBOY appended as 6, so the values of the
    ''' earlier members stay as they were. A stored number keeps its meaning only while new members
    ''' go at the end.
    ''' </summary>
    Public Enum eAutomatentyp
        IBoilerTime
        EBoilerFlowGrinderNoCups
        IBoilerTimeEBoilerFlowAndGrinder
        Reserve
        EBoilerFlowAndGrinder
        EBoilerFlow
        ''' <summary>
        ''' Machine without bean products: Service_Optionen hides the bean options for it. Added at
        ''' the end, so it is 6.
        ''' </summary>
        BREWBOY
    End Enum

    ''' <summary>
    ''' Becher_1_3dl = 0 up to Becher_3_0dl = 4. The first four line up with cTXT_Becher_1_3dl to
    ''' cTXT_Becher_2_0dl (190 to 193), but the text for 3 dl is cTXT_3dl_Becher (235), so 190 +
    ''' value holds only up to Becher_2_0dl.
    ''' </summary>
    Public Enum eBechergroesse
        Becher_1_3dl
        Becher_1_5dl
        Becher_1_8dl
        Becher_2_0dl
        Becher_3_0dl
    End Enum

    ''' <summary>
    ''' Bit values meant to be combined with Or and tested with And. There is no Flags attribute, so
    ''' ToString on a combination gives the number rather than the names. For example,
    ''' Stopped_Kredit Or Stopped_Menu is 1 + 4 = 5.
    ''' </summary>
    Public Enum eVideo_State
        ''' <summary>
        ''' Started is 0, so (state And Started) is always 0 and cannot show it. Test for Started
        ''' with state = Started, which means no bit at all is set.
        ''' </summary>
        Started = &H0
        ''' <summary>
        ''' The four Stopped_ bits are 1, 2, 4 and 8 and fill the low four bits, so (state And
        ''' &amp;HF) &lt;&gt; 0 means at least one stop reason is set.
        ''' </summary>
        Stopped_Kredit = 1 << 0
        Stopped_Zubereitung = 1 << 1
        Stopped_Menu = 1 << 2
        Stopped_Uebertragung = 1 << 3

        ''' <summary>
        ''' The four Start_ bits are 16, 32, 64 and 128 and fill the next four bits, mask &amp;HF0,
        ''' so the whole state fits in one byte.
        ''' </summary>
        Start_KeinKredit = 1 << 4
        Start_Ready = 1 << 5
        Start_Restart = 1 << 6
        Start_DatabaseReceived = 1 << 7
    End Enum

    ''' <summary>
    ''' Column indexes 0 to 3 in the order day number, time on, time off, rinse on.
    ''' </summary>
    Public Enum eBrauG3TTimeControlColumn
        DEF_DB_BRAUG3_T_TIMECONTROL_COLUMN_DayNb
        DEF_DB_BRAUG3_T_TIMECONTROL_COLUMN_TimeOn
        DEF_DB_BRAUG3_T_TIMECONTROL_COLUMN_TimeOff
        DEF_DB_BRAUG3_T_TIMECONTROL_COLUMN_SpuelungOn
    End Enum

    ''' <summary>
    ''' Monday = 0 up to Sunday = 6. .NET's DayOfWeek starts with Sunday = 0, so a DayOfWeek cannot
    ''' be cast to this enum directly: Sunday maps to row 6 and Monday to row 0. Each row plus 95
    ''' also gives the cTXT_ weekday (cTXT_Montag 95 to cTXT_Sonntag 101), and plus 49 the cTEXT_
    ''' one (49 to 55).
    ''' </summary>
    Public Enum eBrauG3TTimeControlRow
        DEF_DB_BRAUG3_T_TIMECONTROL_ROW_Monday
        DEF_DB_BRAUG3_T_TIMECONTROL_ROW_Tuesday
        DEF_DB_BRAUG3_T_TIMECONTROL_ROW_Wednesday
        DEF_DB_BRAUG3_T_TIMECONTROL_ROW_Thursday
        DEF_DB_BRAUG3_T_TIMECONTROL_ROW_Friday
        DEF_DB_BRAUG3_T_TIMECONTROL_ROW_Saturday
        DEF_DB_BRAUG3_T_TIMECONTROL_ROW_Sunday
    End Enum

    ''' <summary>
    ''' Only one member, with the value 0.
    ''' </summary>
    Public Enum eDatabaseId
        DEF_DB_ID_BRAUG3_T_TIMECONTROL
    End Enum

    ''' <summary>
    ''' Counts up from Mixer = 0 to Hole_Becher = 4. Because Ventil_Heiss is set to 6, the value 5
    ''' has no member, and the rest continue from 6 up to Direkt_Flow_Ventil_Heiss = 33.
    ''' </summary>
    Public Enum eFunctions
        Mixer
        Motor
        Muehle
        Becherschieben
        Hole_Becher
        ''' <summary>
        ''' The explicit 6 anchors every later member. A member inserted before this one leaves the
        ''' values from here on unchanged, but one inserted after it moves all following values up
        ''' by one.
        ''' </summary>
        Ventil_Heiss = 6
        Ventil_Kalt
        Ventil_Einlass
        Ventil_Auslass_FB
        FlowControl_Ventil_FB
        FlowControl_Ventil_Heiss
        Kuchen_Pressen
        Kolben_Nullen
        Kuchen_Nachtrocknen
        Dispenser
        Pumpe
        Zuckermagnet
        Zaehler
        Wartezeit
        Vorwaermen
        Getraenkentnahme
        ''' <summary>
        ''' Calibration functions take 22 to 26, one per part: mixer, motor, hot valve, cold valve,
        ''' hot flow-control valve.
        ''' </summary>
        Mixer_Kalibration
        Motor_Kalibration
        Ventil_Heiss_Kalibration
        Ventil_Kalt_Kalibration
        FLowControl_Ventil_Heiss_Kalibration
        ''' <summary>
        ''' Pre-rinse functions take 27 to 29, and the direct functions that follow take 30 to 33.
        ''' </summary>
        Vorspuelen_Ventil_Heiss
        Vorspuelen_Flow_Ventil_Heiss
        Vorspuelen_Ventil_Kalt
        Direkt_Ventil_Heiss
        Direkt_Ventil_Kalt
        Direkt_Mixer
        Direkt_Flow_Ventil_Heiss
    End Enum

    ''' <summary>
    ''' The older names of eVideo_State, still used by Grafik_Automat's video events: each member
    ''' has the value of the eVideo_State member that MainWindow tests for it.
    ''' </summary>
    Public Enum eVWTouchState
        ''' <summary>
        ''' Each value comes from eVideo_State, so these numbers (1, 2, 4, 8, 16, 32, 64, 128)
        ''' change with it and the two enums cannot drift apart. An eVWTouchState value compared
        ''' with an eVideo_State value gives the same result as comparing with the member it names.
        ''' </summary>
        OhneKaution = eVideo_State.Stopped_Kredit
        Zubereiten = eVideo_State.Stopped_Zubereitung
        MainMenu = eVideo_State.Stopped_Menu
        FTP = eVideo_State.Stopped_Uebertragung
        MitKaution = eVideo_State.Start_KeinKredit
        Ready = eVideo_State.Start_Ready
        RestartSychro = eVideo_State.Start_Restart
        DatabaseSynchro = eVideo_State.Start_DatabaseReceived
    End Enum

    ''' <summary>
    ''' Cup parameters read for the recipe text: the cup size of the small, medium and large cup.
    ''' The same numbers as Service_Dosierung reads for the three cup types (109, 73, 102).
    ''' </summary>
    Public Enum eParam
        ''' <summary>
        ''' Each member takes the value of a cPAR_ constant, so the parameter number, not the
        ''' member's position, is what a cast to Integer returns.
        ''' </summary>
        Becherdeckel = cPAR_Kleine_Portion
        Kleiner_Becher = cPAR_Bechergroesse1
        Grosser_Becher = cPAR_Bechergroesse2
    End Enum

    ''' <summary>
    ''' Parameters that have no cPAR_ constant; they follow the last one (153).
    ''' </summary>
    Public Enum eParNb
        Uebersicht_Grosse_Bilder = 154
        Wartung2_Status_Anzeigen = 155
    End Enum

    ''' <summary>
    ''' Start of the mixer property parameters. ParamOffset.MixProp + a ParamMix member is a
    ''' parameter number.
    ''' </summary>
    Public Enum ParamOffset
        MixProp = 70
    End Enum

    ''' <summary>
    ''' Mixer properties, counted from ParamOffset.MixProp: 71 machine type (cPAR_Boiler), 72
    ''' sugar output (cPAR_Zuckerausgabe), 73 cup size (cPAR_Bechergroesse1).
    ''' </summary>
    Public Enum ParamMix
        Praegemotor = 1
        Zuckerausgabe = 2
        Portion = 3
    End Enum

    ''' <summary>
    ''' Texts of the touchscreen in T_Text (fGetText). Each has the cTXT_ number of the text with
    ''' the same meaning; a text without one has a number after the last cTXT_ (279), which
    ''' fGetText returns as "" until T_Text holds it.
    ''' </summary>
    Public Enum eTexte
        ''' <summary>
        ''' Two members share the F00 prefix but have different values (264 and 1). The prefix is
        ''' not a unique key; only the value picks the text.
        ''' </summary>
        F00Touch_Tastaturplatine = cTXT_Tastatur
        F00Touch_Taste_We = cTXT_Becher_Unterstellen
        F01Touch_Softwarefehler_OK_drücken = cTXT_Ok_druecken
        F02Touch_Bitte_warten_W = cTXT_Bitte_Warten
        F03Touch_Verbindung_unterbrochen = cTXT_Keine_Verbindung
        F04Touch_Datenaustausch_prüfen = cTXT_mit_dem_Automat
        F05Touch_Maschine_startet = cTXT_Vorwaermen
        F06Touch_Standby1 = cTXT_Nachtabsenkung
        F07Touch_Standby2 = cTXT_Ausser_Betrieb
        F08Touch_Datenabgleich = cTXT_Datenbank_Update_laeuft
        F09Touch_Stickvoll = cTXT_USB_Speicher_voll
        F10Touch_Stickschreibfehler = cTXT_USB_Schreibfehler
        F12Touch_ScanVorspuelen = cTXT_Vorspuelen
        F13Touch_Zubereitung = cTXT_Zubereitung_laeuft
        F14Touch_Getränk_WA = cTXT_Getraenk_entnehmen
        F18Touch_Reinigung = cTXT_Reinigung_laeuft
        F19Touch_Tablettenreinigung = cTXT_Tablette_einlegen
        ''' <summary>
        ''' 280 is the first number after cTXT_Testkaffee (279). eTextNb uses 281 to 284, so the
        ''' numbers 280 to 284 are taken, and a further text without a cTXT_ constant needs 285 or
        ''' more to avoid landing on one of them.
        ''' </summary>
        F22Touch_USB_Stick_entfernen_und_Automat_aus_und_wieder_einschalten = 280
        F69Touch_Nachfuellen = cTXT_Boilerfuellung
    End Enum

    ''' <summary>
    ''' Texts of the status bar in T_Text (fGetText), numbered like eTexte.
    ''' </summary>
    Public Enum eTextNb
        ''' <summary>
        ''' Members are in alphabetical order, not in value order. Values come from the cTXT_
        ''' constants, apart from the four hand-numbered texts 281 to 284.
        ''' </summary>
        Becher_entnehmen = cTXT_Becher_entnehmen
        Beliebige_Taste = 284
        Bereit = cTXT_Automat_bereit
        BohnenLeer = cTXT_Bohenbehaelter_leer
        Bohnen_1_Leer = cTXT_Bohnen_1_leer
        Bohnen_2_Leer = cTXT_Bohnen_2_leer
        Boiler_heizt_auf = cTXT_Boiler_heizt_auf
        Credit = cTXT_Guthaben
        ''' <summary>
        ''' 282, like 281, 283 and 284 in this enum, lies past cTXT_Testkaffee (279) and has no
        ''' cTXT_ constant of its own.
        ''' </summary>
        Credit_SPiele = 282
        Getraenkewahl = cTXT_Produkt_waehlen
        Kalibrierung = cTXT_Kalibrierung
        KeinZahlsystem = 281
        Kein_Impulsfluss = cTXT_keine_Impulse_Flow
        Kolben_bewegt_sich_nicht = cTXT_Kolben_bewegt_nicht
        Nullen = cTXT_Reset
        Passwort_eingeben = cTXT_Passwort_eingeben
        Preis = cTXT_Preis_dp
        Raehmliwerk_leer = cTXT_Keine_Raehmli_mehr
        STOERUNG = cTXT_FEHLER
        Schieber_klemmt = cTXT_Schieber_klemmt
        Testwahl = cTXT_Testwahl
        TopCup_leer1 = cTXT_Becher_1_leer
        TopCup_leer2 = cTXT_Becher_2_leer
        TopLid_defekt1 = cTXT_Lid_1_bewegt_nicht
        TopLid_defekt2 = cTXT_Lid_2_bewegt_nicht
        TopLid_leer1 = cTXT_Lid_1_leer
        TopLid_leer2 = cTXT_Lid_2_leer
        Umsatz_loeschen = cTXT_Umsatz_reset
        Ungueltige_Angaben = cTXT_Ungueltiges_Produkt
        Verkauf_nicht_moeglich = cTXT_Kein_Verkauf_moeglich
        Verkauf_ohne_Becher_nicht_erlaubt = 283
        ''' <summary>
        ''' WartungFaellig_1 uses cTXT_Wartung2 (145), while the three lines after it use the
        ''' _notwendig texts 51 and 52.
        ''' </summary>
        WartungFaellig_1 = cTXT_Wartung2
        ''' <summary>
        ''' WartungFaellig_2 and Wartung_2_faellig are both cTXT_Wartung2_notwendig (52). For
        ''' duplicate values, .NET does not fix which name ToString or Enum.GetName returns, so code
        ''' that needs one of these names must not rely on converting the value back.
        ''' </summary>
        WartungFaellig_2 = cTXT_Wartung2_notwendig
        Wartung_2_faellig = cTXT_Wartung2_notwendig
        Wartung_faellig = cTXT_Wartung1_notwendig
        Zahlsystem_einschieben = cTXT_Geld_einwerfen
        Zubereitung = cTXT_Zubereitung_laeuft
    End Enum

    ''' <summary>
    ''' Captions of the service main menu in T_Text (fGetText).
    ''' </summary>
    Public Enum eText
        ''' <summary>
        ''' Both members reuse cTXT_ numbers: Kalibrierung = 131, Umsatz = 72.
        ''' </summary>
        Kalibrierung = cTXT_Kalibrierung
        Umsatz = cTXT_Umsatz
    End Enum

    ''' <summary>
    ''' Texts in T_KonfTexte (fGetKonfText reads them by row): the K number is the row.
    ''' </summary>
    Public Enum eKonfTexte
        ''' <summary>
        ''' Values are written as literals, not taken from cTEXT_ constants. The number in each
        ''' name, such as K132, is the value, so name and value must be changed together.
        ''' </summary>
        K132Konfig_Konfig_Aktiv_Rezeptur_Waehlen = 132
        K135Konfig_AutomatVersionVonAlteVersionNichtUnterStütztVersionOderNeuer = 135
        K136Konfig_AutomatVersionVonMeisterVersionNichtUnterStütztVersionOderNeuer = 136
        K148Konfig_UpdateCorrupt = 148
        K149Konfig_FromStation = 149
        K153Konfig_Mühle = 153
        K157Konfig_Becherdeckel = 157
        K158Konfig_Kleiner_Becher = 158
        K159Konfig_Grosser_Becher = 159
        K160Konfig_Service_Touch_Calibrierung = 160
    End Enum

    ''' <summary>
    ''' Service page names in the status bar, rows of T_KonfTexte (fGetKonfText): the cTEXT_ row
    ''' with the same meaning.
    ''' </summary>
    Public Enum eKonfTextNb
        ''' <summary>
        ''' Values are cTEXT_ rows, in alphabetical member order: for example Diagnose = 3,
        ''' ZahlsystemManagement = 8, Optionen = 258.
        ''' </summary>
        Diagnose = cTEXT_DIAGNOSE
        Dosierung = cTEXT_DOSIERUNG
        Ingredients_Rezepturen = cTEXT_REZEPTUREN
        Optionen = cTEXT_OPTIONEN
        Preise = cTEXT_PREISE
        ServiceKey = cTEXT_TECHNIKER
        TechnischeEinstellungen = cTEXT_EINSTELLUNGEN
        ZahlsystemManagement = cTEXT_ZAHLSYSTEME
        Zeitsteuerung = cTEXT_ZEITSTEUERUNG
    End Enum

    ''' <summary>
    ''' Captions of the service main menu, rows of T_KonfTexte (fGetKonfText), as eKonfTextNb.
    ''' </summary>
    Public Enum eKonfText
        ''' <summary>
        ''' Uses the same cTEXT_ constants as eKonfTextNb, so members naming the same page, such as
        ''' Preisfaktoren and eKonfTextNb.Preise (both 84), compare equal once cast to Integer.
        ''' </summary>
        Diagnose = cTEXT_DIAGNOSE
        Einstellungen = cTEXT_EINSTELLUNGEN
        Optionen = cTEXT_OPTIONEN
        Preisfaktoren = cTEXT_PREISE
        Rezepturen = cTEXT_REZEPTUREN
        Zahlsysteme = cTEXT_ZAHLSYSTEME
        Zeitsteuerung = cTEXT_ZEITSTEUERUNG
    End Enum

    ''' <summary>
    ''' Texts of the dosing page, rows of T_KonfTexte (fGetKonfText), as eKonfTextNb.
    ''' </summary>
    Public Enum LanguageKonfig
        ''' <summary>
        ''' The four column captions take cTEXT_VERZUG to cTEXT_PARAMETER (141 to 144) in the same
        ''' order as the names: delay, duration, function, parameter. ErrorMSgMixDosNotFound is 229.
        ''' </summary>
        ColDosSeq_No_Delay = cTEXT_VERZUG
        ColDosSeq_No_Duration = cTEXT_DAUER
        ColDosSeq_No_Function = cTEXT_FUNKTION
        ColDosSeq_No_Parameter = cTEXT_PARAMETER
        ErrorMSgMixDosNotFound = cTEXT_DOSIERUNG_NICHT_VORHANDEN
    End Enum

    ''' <summary>
    ''' Texts of the dosing page in T_Text (fGetText), numbered like eTexte.
    ''' </summary>
    Public Enum TextId
        ''' <summary>
        ''' The one member takes cTXT_Zubereiten (217).
        ''' </summary>
        MixIngStart = cTXT_Zubereiten
    End Enum

#End Region

#Region "NNr_Cmds"
    ''' <summary>
    ''' Parameter numbers run from cPAR_None = 0 to cPAR_ISternKaffeemenge = 153 with gaps. A new
    ''' parameter needs a number no other constant here uses, and eParNb already takes 154 and 155.
    ''' </summary>
    Public Const cPAR_None As Integer = 0
    Public Const cPAR_Temp_Inst As Integer = 1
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
    ''' <summary>
    ''' The numbers jump from 17 to 19; no constant here has the value 18.
    ''' </summary>
    Public Const cPAR_DosBereich_ZM As Integer = 19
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
    ''' The numbers jump from 29 to 32, so 30 and 31 have no constant.
    ''' </summary>
    Public Const cPAR_Temp_FB As Integer = 32
    Public Const cPAR_Durchfluss_En As Integer = 33
    Public Const cPAR_Portionen_En As Integer = 34
    Public Const cPAR_DurchflussLimit As Integer = 35
    Public Const cPAR_PortionenLimit As Integer = 36
    Public Const cPAR_T_Kolben_Up As Integer = 37
    Public Const cPAR_T_Pressen As Integer = 38
    Public Const cPAR_Keine_Bohnen As Integer = 39
    ''' <summary>
    ''' The suffix is not the value: cPAR_Boiler_1 to cPAR_Boiler_5 are 40 to 44, then cPAR_Boiler_8
    ''' is 45 and cPAR_Boiler_9 is 46.
    ''' </summary>
    Public Const cPAR_Boiler_1 As Integer = 40
    Public Const cPAR_Boiler_2 As Integer = 41
    Public Const cPAR_Boiler_3 As Integer = 42
    Public Const cPAR_Boiler_4 As Integer = 43
    Public Const cPAR_Boiler_5 As Integer = 44
    Public Const cPAR_Boiler_8 As Integer = 45
    Public Const cPAR_Boiler_9 As Integer = 46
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

    ''' <summary>
    ''' 68 to 74 are quantity and mixer parameters. ParamOffset.MixProp is 70 (cPAR_IKaffeemenge),
    ''' so ParamMix values 1 to 3 reach 71 to 73 here.
    ''' </summary>
    Public Const cPAR_Zuckermenge As Integer = 68
    Public Const cPAR_Milchmenge As Integer = 69
    Public Const cPAR_IKaffeemenge As Integer = 70
    Public Const cPAR_Boiler As Integer = 71
    Public Const cPAR_Zuckerausgabe As Integer = 72
    Public Const cPAR_Bechergroesse1 As Integer = 73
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
    Public Const cPAR_Spueltaste_1 As Integer = 86
    Public Const cPAR_Spueltaste_2 As Integer = 87
    Public Const cPAR_Mixer_Vorspuelen As Integer = 88
    Public Const cPAR_Anzeige_DezTast As Integer = 89
    Public Const cPAR_Zehnertast_einblenden As Integer = 90
    Public Const cPAR_Video_einblenden As Integer = 91
    Public Const cPAR_Video_Timeout As Integer = 92
    Public Const cPAR_Keypad_Timeout As Integer = 93
    Public Const cPAR_Aufbuchen_Timeout As Integer = 94
    Public Const cPAR_Bildwechsel_Time As Integer = 95
    Public Const cPAR_Schwelle_Heizt_auf As Integer = 96

    ''' <summary>
    ''' The three slider scales take 97 to 99 in the order sugar, milk, coffee.
    ''' </summary>
    Public Const cPAR_Skala_Slider_Zu As Integer = 97
    Public Const cPAR_Skala_Slider_Mi As Integer = 98
    Public Const cPAR_Skala_Slider_Ka As Integer = 99

    ''' <summary>
    ''' Second-cup and portion parameters run from 100 to 113 without a gap. 114 and 115 are unused
    ''' before cPAR_Tempdiff_I_Auslauf (116).
    ''' </summary>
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

    Public Const cPAR_Tor_Position_offen As Integer = 127
    Public Const cPAR_Tor_Geschwindigkeit As Integer = 128
    Public Const cPAR_Tor_Beschleunigung As Integer = 129
    Public Const cPAR_Tor_Abbremsung As Integer = 130
    Public Const cPAR_Tor_Kraft As Integer = 131
    Public Const cPAR_Tor_Timeout As Integer = 132
    Public Const cPAR_Delay_Schieber As Integer = 133

    ''' <summary>
    ''' Three SPI numbers at 135 to 137. 134 has no constant here.
    ''' </summary>
    Public Const cPAR_SPI_Nr_1 As Integer = 135
    Public Const cPAR_SPI_Nr_2 As Integer = 136
    Public Const cPAR_SPI_Nr_3 As Integer = 137

    Public Const cPAR_Schiebetor As Integer = 138
    Public Const cPAR_Schiebetor_LED As Integer = 139

    Public Const cPAR_Liddispenser1 As Integer = 140
    Public Const cPAR_Liddispenser2 As Integer = 141
    Public Const cPAR_Timeout_Liddisp_Mot As Integer = 142

    Public Const cPAR_O_Becher_Kein_Schieber As Integer = 143

    Public Const cPAR_Kreditlimite_Jeton As Integer = 144
    Public Const cPAR_Ohne_Becher_Verkauf_En As Integer = 146

    Public Const cPAR_Standardportion As Integer = 147
    Public Const cPAR_Erlaube_Always_Idle As Integer = 148

    Public Const cPAR_Vorwaermen As Integer = 149
    Public Const cPAR_Vorwaermen_Nur_Heizung As Integer = 150

    Public Const cPAR_DataStream As Integer = 151
    Public Const cPAR_Spuelen_Mit_Blindkaffee As Integer = 152

    ''' <summary>
    ''' 153 is the highest cPAR_ value; the numbers 154 and 155 in eParNb follow it.
    ''' </summary>
    Public Const cPAR_ISternKaffeemenge As Integer = 153


#End Region

#Region "Nr_Texte"
    ''' <summary>
    ''' -1 sits outside the 0-based numbering and cannot match any real text number. cTXT_No_Text
    ''' (0) is a text number of its own, so the two must not be mixed up.
    ''' </summary>
    Public Const cTXT_NONE As Integer = -1

    Public Const cTXT_No_Text As Integer = 0
    ''' <summary>
    ''' Text numbers run from 0 to 279 with gaps at 26, 126, 153, 158 to 160 and 163 to 164. eTexte
    ''' and eTextNb use 280 to 284 for texts beyond this range.
    ''' </summary>
    Public Const cTXT_Becher_Unterstellen As Integer = 1
    Public Const cTXT_20_Space As Integer = 2
    Public Const cTXT_Getraenk_entnehmen As Integer = 3
    Public Const cTXT_keine_Impulse_Flow As Integer = 4
    Public Const cTXT_FEHLER As Integer = 5
    Public Const cTXT_Abtropfschale_voll As Integer = 6
    Public Const cTXT_Schieber_klemmt As Integer = 7
    Public Const cTXT_Bohenbehaelter_leer As Integer = 8
    Public Const cTXT_Bechermagazin_leer As Integer = 9
    Public Const cTXT_Becher_entnehmen As Integer = 10
    Public Const cTXT_Boiler_FB_ueberhitzt As Integer = 11
    Public Const cTXT_Automat_bereit As Integer = 12
    Public Const cTXT_Freiverkauf As Integer = 13
    Public Const cTXT_Produkt_waehlen As Integer = 14
    Public Const cTXT_Geld_einwerfen As Integer = 15
    Public Const cTXT_Ungueltiges_Produkt As Integer = 16
    Public Const cTXT_Zubereitung_laeuft As Integer = 17
    Public Const cTXT_Teste_Zahlungssystem As Integer = 18
    Public Const cTXT_Guthaben As Integer = 19
    Public Const cTXT_Kein_Wechselgeld_stern As Integer = 20
    Public Const cTXT_Bitte_Warten As Integer = 21
    Public Const cTXT_Reinigung_laeuft As Integer = 22
    Public Const cTXT_Schieber_blockiert As Integer = 23
    Public Const cTXT_Preis_dp As Integer = 24
    Public Const cTXT_Executive As Integer = 25
    ''' <summary>
    ''' Currency texts 27 to 29 leave 26 unused. The later currencies, cTXT_Pfund (234) and
    ''' cTXT_Kronen (270), are outside this run.
    ''' </summary>
    Public Const cTXT_CHF As Integer = 27
    Public Const cTXT_Euro As Integer = 28
    Public Const cTXT_Dollar As Integer = 29
    Public Const cTXT_MDB_Standard As Integer = 30
    Public Const cTXT_Option As Integer = 31
    Public Const cTXT_Bohnenkaffee As Integer = 32
    Public Const cTXT_Nescafe As Integer = 33
    Public Const cTXT_Ohne_Becher As Integer = 34
    Public Const cTXT_Mit_Becher As Integer = 35
    Public Const cTXT_Kalt As Integer = 36
    Public Const cTXT_Warm As Integer = 37
    Public Const cTXT_Espresso As Integer = 38
    Public Const cTXT_Normale_Menge As Integer = 39
    Public Const cTXT_min_Zucker_max As Integer = 40
    Public Const cTXT_min_Aufheller_max As Integer = 41
    Public Const cTXT_Ausser_Betrieb As Integer = 42
    Public Const cTXT_Nachtabsenkung As Integer = 43
    Public Const cTXT_Moment_bitte_MP As Integer = 44
    Public Const cTXT_Boilerfuellung As Integer = 45
    Public Const cTXT_Keine_Raehmli_mehr As Integer = 46
    Public Const cTXT_Tablette_einlegen As Integer = 47
    Public Const cTXT_Enter_druecken As Integer = 48
    Public Const cTXT_Testwahl As Integer = 49
    Public Const cTXT_Vorwaermen As Integer = 50
    Public Const cTXT_Wartung1_notwendig As Integer = 51
    Public Const cTXT_Wartung2_notwendig As Integer = 52
    Public Const cTXT_Kolben_bewegt_nicht As Integer = 53
    Public Const cTXT_min_Kaffee_max As Integer = 54
    Public Const cTXT_Doppelte_Menge As Integer = 55
    Public Const cTXT_Produkt_Nr As Integer = 56
    Public Const cTXT_Taste_3_druecken As Integer = 57
    Public Const cTXT_Geldrueckgabe As Integer = 58
    Public Const cTXT_Fuehlerbruch_Bohnen As Integer = 59
    Public Const cTXT_Kein_Verkauf_moeglich As Integer = 60
    Public Const cTXT_Boiler_IN_ueberhitzt As Integer = 61
    Public Const cTXT_Bitte_neu_waehlen As Integer = 62
    Public Const cTXT_Fuehlerbruch_Instant As Integer = 63
    Public Const cTXT_Bohnen_1_leer As Integer = 64
    Public Const cTXT_Bohnen_2_leer As Integer = 65
    Public Const cTXT_Dosierung As Integer = 66
    Public Const cTXT_Preistabellen As Integer = 67
    Public Const cTXT_Preis_und_Produkt As Integer = 68
    Public Const cTXT_Verknuepfung As Integer = 69
    Public Const cTXT_Uhr_Kalender As Integer = 70
    Public Const cTXT_Optionen_Allgemein As Integer = 71
    Public Const cTXT_Umsatz As Integer = 72
    Public Const cTXT_Temp As Integer = 73
    Public Const cTXT_Muenzwertigkeit As Integer = 74
    Public Const cTXT_Muenze_Nr As Integer = 75
    Public Const cTXT_MP_Programmierung As Integer = 76
    Public Const cTXT_Max_Bar_Kredit As Integer = 77
    Public Const cTXT_Max_Rueckgabe As Integer = 78
    Public Const cTXT_Muenzoffset As Integer = 79
    Public Const cTXT_Muenzanzahl As Integer = 80
    Public Const cTXT_Muenzformel As Integer = 81
    Public Const cTXT_Genug_Wechselgeld As Integer = 82
    Public Const cTXT_Geldwechsel As Integer = 83
    Public Const cTXT_Multivend As Integer = 84
    Public Const cTXT_Parallel As Integer = 85
    Public Const cTXT_Ausgabe As Integer = 86
    Public Const cTXT_Verzug As Integer = 87
    Public Const cTXT_Preis_Nr As Integer = 88
    Public Const cTXT_Rabatt_o_B As Integer = 89
    Public Const cTXT_10_Space As Integer = 90
    Public Const cTXT_Zeit As Integer = 91
    Public Const cTXT_Tag_Monat As Integer = 92
    Public Const cTXT_Jahr As Integer = 93
    Public Const cTXT_Zeitband As Integer = 94
    ''' <summary>
    ''' Monday to Sunday take 95 to 101 in order, so eBrauG3TTimeControlRow value + 95 gives the
    ''' matching text.
    ''' </summary>
    Public Const cTXT_Montag As Integer = 95
    Public Const cTXT_Dienstag As Integer = 96
    Public Const cTXT_Mittwoch As Integer = 97
    Public Const cTXT_Donnerstag As Integer = 98
    Public Const cTXT_Freitag As Integer = 99
    Public Const cTXT_Samstag As Integer = 100
    Public Const cTXT_Sonntag As Integer = 101
    Public Const cTXT_Ein_Aus As Integer = 102
    Public Const cTXT_Zeitpunkt_Spuelung As Integer = 103
    Public Const cTXT_Spuelung As Integer = 104
    Public Const cTXT_Y As Integer = 105
    Public Const cTXT_Umsatz_reset As Integer = 106
    Public Const cTXT_N As Integer = 107
    Public Const cTXT_Speichere_Parameter As Integer = 108
    Public Const cTXT_Eingabe As Integer = 109
    Public Const cTXT_0_Nachkommastellen As Integer = 110
    Public Const cTXT_2_Nachkommastellen As Integer = 111
    Public Const cTXT_Zuschlag_Espresso As Integer = 112
    Public Const cTXT_Wert_1 As Integer = 113
    Public Const cTXT_Wert_2 As Integer = 114
    Public Const cTXT_Eingabefehler As Integer = 115
    Public Const cTXT_Std_00_23_Min_00_59 As Integer = 116
    Public Const cTXT_Passwort_eingeben As Integer = 117
    Public Const cTXT_Neues_Passwort As Integer = 118
    Public Const cTXT_Tag As Integer = 119
    ''' <summary>
    ''' Day-range prompts for months of 31, 30 and 28 days and for a leap-year February, followed by
    ''' the month prompt 1 to 12.
    ''' </summary>
    Public Const cTXT_1_31 As Integer = 120
    Public Const cTXT_1_30 As Integer = 121
    Public Const cTXT_1_28 As Integer = 122
    Public Const cTXT_Schaltjahr_Tag_1_29 As Integer = 123
    Public Const cTXT_Monat_1_12 As Integer = 124
    Public Const cTXT_Pressdruck As Integer = 125

    Public Const cTXT_Waehrung As Integer = 127
    Public Const cTXT_Waehrung_Werte As Integer = 128
    Public Const cTXT_Nachkommastellen As Integer = 129
    Public Const cTXT_Muenzpruefer As Integer = 130

    Public Const cTXT_Kalibrierung As Integer = 131
    Public Const cTXT_Bohnen As Integer = 132
    Public Const cTXT_Instant As Integer = 133
    Public Const cTXT_MDB_DIVA As Integer = 134
    Public Const cTXT_BDV As Integer = 135
    Public Const cTXT_Automatencode As Integer = 136
    Public Const cTXT_Aufstellungscode As Integer = 137
    Public Const cTXT_Anzahl As Integer = 138
    Public Const cTXT_Optionen_Bohnen As Integer = 139
    Public Const cTXT_Becherstorno As Integer = 140
    Public Const cTXT_Ueberwachung As Integer = 141
    Public Const cTXT_Durchflussmenge As Integer = 142
    Public Const cTXT_Anz_Portionen As Integer = 143
    Public Const cTXT_Wartung1 As Integer = 144
    Public Const cTXT_Wartung2 As Integer = 145
    Public Const cTXT_Reset As Integer = 146
    Public Const cTXT_Vorgabe_Liter As Integer = 147
    Public Const cTXT_Durchfluss As Integer = 148
    Public Const cTXT_Vorgabe_Port As Integer = 149
    Public Const cTXT_Verkauft As Integer = 150
    Public Const cTXT_Storno_invers As Integer = 151
    Public Const cTXT_Umsatz_auslesen As Integer = 152

    Public Const cTXT_Produkt As Integer = 154
    Public Const cTXT_Umschaltung As Integer = 155
    Public Const cTXT_auf_Zweitbelegung As Integer = 156
    Public Const cTXT_Kein_Wechselgeld As Integer = 157

    ''' <summary>
    ''' 158 to 160 are skipped before this constant, and 163 and 164 after the next one.
    ''' </summary>
    Public Const cTXT_Muenze_sperren_Nr As Integer = 161
    Public Const cTXT_Bei_Becherstoerung As Integer = 162

    Public Const cTXT_Schieber_oeffnen As Integer = 165
    Public Const cTXT_Bar As Integer = 166
    Public Const cTXT_Cashless1 As Integer = 167
    Public Const cTXT_Cashless2 As Integer = 168
    Public Const cTXT_Bar_zu_Kasse As Integer = 169
    Public Const cTXT_Manuell_ausbezahlt As Integer = 170

    Public Const cTXT_Automat As Integer = 171
    Public Const cTXT_Typ As Integer = 172
    Public Const cTXT_Auslesedatum As Integer = 173
    Public Const cTXT_Tage_seit As Integer = 174
    Public Const cTXT_Periode As Integer = 175
    Public Const cTXT_Total As Integer = 176

    Public Const cTXT_USB_Speicher_voll As Integer = 177
    Public Const cTXT_USB_Schreibfehler As Integer = 178
    Public Const cTXT_Anzeige_unterdrueckt As Integer = 179
    Public Const cTXT_Event As Integer = 180

    Public Const cTXT_Protokoll_Start As Integer = 181
    Public Const cTXT_Protokoll_Stop As Integer = 182
    Public Const cTXT_Flow As Integer = 183
    Public Const cTXT_BDV_DIVA As Integer = 184

    Public Const cTXT_Menge_percent As Integer = 185
    Public Const cTXT_Zucker As Integer = 186
    Public Const cTXT_Milch As Integer = 187
    Public Const cTXT_I_Kaffee As Integer = 188
    Public Const cTXT_Bechergroesse As Integer = 189
    ''' <summary>
    ''' Four cup-size texts at 190 to 193 in eBechergroesse order. The 3 dl text is cTXT_3dl_Becher
    ''' (235), far from this run.
    ''' </summary>
    Public Const cTXT_Becher_1_3dl As Integer = 190
    Public Const cTXT_Becher_1_5dl As Integer = 191
    Public Const cTXT_Becher_1_8dl As Integer = 192
    Public Const cTXT_Becher_2_0dl As Integer = 193
    Public Const cTXT_B_Kaffee_Muehle1 As Integer = 194
    Public Const cTXT_B_Kaffee_Muehle2 As Integer = 195
    Public Const cTXT_Sprache As Integer = 196
    ''' <summary>
    ''' Five language texts at 197 to 201 in eLanguage order. The sixth, cTXT_Schwedisch, is 269.
    ''' </summary>
    Public Const cTXT_Deutsch As Integer = 197
    Public Const cTXT_Franzoesisch As Integer = 198
    Public Const cTXT_Englisch As Integer = 199
    Public Const cTXT_Hollaendisch As Integer = 200
    Public Const cTXT_Tschechisch As Integer = 201
    Public Const cTXT_Stopposition As Integer = 202
    Public Const cTXT_Zuckerausgabe As Integer = 203
    Public Const cTXT_Bohnen_nicht_waehlbar As Integer = 204
    Public Const cTXT_Preisleitung As Integer = 205

    Public Const cTXT_Softwarestand As Integer = 206

    Public Const cTXT_Konfigurator As Integer = 207
    Public Const cTXT_Rezepturen As Integer = 208
    Public Const cTXT_Texte As Integer = 209
    Public Const cTXT_Konfig_Datum_Zeit As Integer = 210
    Public Const cTXT_Automaten_Software As Integer = 211

    Public Const cTXT_Vorspuelen As Integer = 212
    Public Const cTXT_Wenig As Integer = 213
    Public Const cTXT_Normal As Integer = 214
    Public Const cTXT_Extra As Integer = 215
    Public Const cTXT_Kaffee As Integer = 216
    Public Const cTXT_Zubereiten As Integer = 217
    Public Const cTXT_SD_Karte_nicht_lesbar As Integer = 218
    Public Const cTXT_Direktwahl As Integer = 219
    Public Const cTXT_Vorwahl As Integer = 220
    Public Const cTXT_Datenbank_Update_laeuft As Integer = 221
    Public Const cTXT_Ok_druecken As Integer = 222
    Public Const cTXT_Keine_Verbindung As Integer = 223
    Public Const cTXT_mit_dem_Automat As Integer = 224
    Public Const cTXT_Keine_Touch_Konfiguration As Integer = 225
    Public Const cTXT_Aendern_und_OK_druecken As Integer = 226
    Public Const cTXT_OK As Integer = 227
    Public Const cTXT_Abbrechen As Integer = 228
    Public Const cTXT_Laden_fehlgeschlagen As Integer = 229
    Public Const cTXT_Badge_vorweisen As Integer = 230
    Public Const cTXT_Nr As Integer = 231
    Public Const cTXT_Mehr As Integer = 232
    Public Const cTXT_Boiler_heizt_auf As Integer = 233
    Public Const cTXT_Pfund As Integer = 234
    Public Const cTXT_3dl_Becher As Integer = 235
    Public Const cTXT_Becher_1_leer As Integer = 236
    Public Const cTXT_Becher_2_leer As Integer = 237
    Public Const cTXT_Kein_Touchscreen As Integer = 238
    Public Const cTXT_Zuschlag_Becher_2 As Integer = 239
    Public Const cTXT_Reset_Service2 As Integer = 240
    Public Const cTXT_mit_Spueltasten As Integer = 241
    Public Const cTXT_Spueltaste_1_2_druecken As Integer = 242
    Public Const cTXT_Rabatt_Portion_S As Integer = 243
    Public Const cTXT_Zutat As Integer = 244
    Public Const cTXT_Menge As Integer = 245
    Public Const cTXT_Zuschlag_Zucker As Integer = 246
    Public Const cTXT_Inbetriebsetzung As Integer = 247
    Public Const cTXT_Token As Integer = 248
    Public Const cTXT_Muenze_zu_Kasse As Integer = 249
    Public Const cTXT_Note_zu_Kasse As Integer = 250
    Public Const cTXT_Aufladen As Integer = 251
    Public Const cTXT_Portionen_Bohnen As Integer = 252
    Public Const cTXT_Portionen_Instant As Integer = 253
    Public Const cTXT_Muenze_zu_Tube As Integer = 254
    Public Const cTXT_Muehle As Integer = 255
    Public Const cTXT_Kein_Detail As Integer = 256

    Public Const cTXT_seit_Umsatz_Reset As Integer = 257
    Public Const cTXT_Dezimal_Wurlitzer As Integer = 258
    ''' <summary>
    ''' 258 to 262 follow eTastaturTyp's order (Numerisch = 0 to Touch = 4), so 258 + value gives
    ''' the matching text.
    ''' </summary>
    Public Const cTXT_Direkttastatur_14 As Integer = 259
    Public Const cTXT_Direkttastatur_16 As Integer = 260
    Public Const cTXT_Direkttastatur_24 As Integer = 261
    Public Const cTXT_Touchscreen As Integer = 262
    Public Const cTXT_Dezimal_GETT As Integer = 263
    Public Const cTXT_Tastatur As Integer = 264
    Public Const cTXT_Zahlsysteme As Integer = 265
    Public Const cTXT_Rabatt As Integer = 266
    Public Const cTXT_Zuschlag As Integer = 267
    Public Const cTXT_Zuschlag_Zu As Integer = 268
    Public Const cTXT_Schwedisch As Integer = 269
    Public Const cTXT_Kronen As Integer = 270
    Public Const cTXT_Lid_1_leer As Integer = 271
    Public Const cTXT_Lid_2_leer As Integer = 272
    Public Const cTXT_Lid_1_bewegt_nicht As Integer = 273
    Public Const cTXT_Lid_2_bewegt_nicht As Integer = 274
    Public Const cTXT_Keine_Becherausgabe As Integer = 275
    Public Const cTXT_Erlaube_Always_Idle_Z1 As Integer = 276
    Public Const cTXT_Erlaube_Always_Idle_Z2 As Integer = 277
    Public Const cTXT_Taste_1_druecken As Integer = 278
    ''' <summary>
    ''' 279 is the highest cTXT_ value, and the hand-numbered texts in eTexte and eTextNb start at
    ''' 280.
    ''' </summary>
    Public Const cTXT_Testkaffee As Integer = 279

#End Region

#Region "Nr_TextePC"
    ''' <summary>
    ''' -1 lies outside the configurator rows, which start at cTEXT_TASTENBELEGUNG = 0, so it cannot
    ''' match a real row.
    ''' </summary>
    Public Const cTEXT_NONE As Integer = -1

    ''' <summary>
    ''' Configurator text rows run from 0 to 317 with two gaps, 254 and 300. The eKonf enums and
    ''' LanguageKonfig take their values from these constants.
    ''' </summary>
    Public Const cTEXT_TASTENBELEGUNG As Integer = 0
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
    ''' <summary>
    ''' Monday to Sunday take 49 to 55, so eBrauG3TTimeControlRow value + 49 gives the matching
    ''' configurator text.
    ''' </summary>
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
    ''' <summary>
    ''' 89 to 91 follow ePriceListe's first three members (Bar = 0 to Cashless2 = 2), so 89 + value
    ''' gives the text for those three.
    ''' </summary>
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
    ''' <summary>
    ''' 141 to 144 are the four dosing-column captions read through LanguageKonfig.
    ''' </summary>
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
    Public Const cTEXT_KUNDE As Integer = 194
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
    Public Const cTEXT_DARSTELLUNG As Integer = 234
    Public Const cTEXT_ANZAHL_SEITEN As Integer = 235
    Public Const cTEXT_DIREKTWAHLEN As Integer = 236
    Public Const cTEXT_BILDER As Integer = 237
    Public Const cTEXT_VIDEO As Integer = 238
    Public Const cTEXT_BILD As Integer = 239
    Public Const cTEXT_SEITENTEXTE As Integer = 240
    Public Const cTEXT_FARBE As Integer = 241
    Public Const cTEXT_PORTIONIERBAR As Integer = 242
    Public Const cTEXT_DIREKTWAHL As Integer = 243
    Public Const cTEXT_ORIGINALREZEPTUREN_LADEN As Integer = 244
    Public Const cTEXT_AKTUELL_GELADENE_KONFIGURATION As Integer = 245
    Public Const cTEXT_REZEPTUREN_UPDATE As Integer = 246
    Public Const cTEXT_SPUELZEIT As Integer = 247

    Public Const cTEXT_TOUCHSCREEN_KALIBRATIONS_TEXT As Integer = 248
    Public Const cTEXT_LOGO As Integer = 249
    Public Const cTEXT_HINTERGRUND As Integer = 250
    Public Const cTEXT_DIASHOW As Integer = 251
    Public Const cTEXT_ANZAHL As Integer = 252
    Public Const cTEXT_USB_UPDATE As Integer = 253
    ''' <summary>
    ''' The numbers jump from 253 to 255, so 254 has no constant.
    ''' </summary>
    Public Const cTEXT_SEITENBILDER As Integer = 255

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
    Public Const cTEXT_GRUND As Integer = 296
    Public Const cTEXT_BECHERWERK As Integer = 297
    Public Const cTEXT_BECHERSCHIEBER As Integer = 298
    Public Const cTEXT_MAHLWERK As Integer = 299
    ''' <summary>
    ''' The numbers jump from 299 to 301, so 300 has no constant.
    ''' </summary>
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
    ''' <summary>
    ''' 317 is the highest configurator text row.
    ''' </summary>
    Public Const cTEXT_UPDATE_NEUE_REZEPTUR As Integer = 317

#End Region

#Region "Errors"
    ''' <summary>
    ''' The database names here match the cNAME_ file names character for character ("BrauG3.db" and
    ''' the rest) but are separate constants, so a renamed file needs both changed.
    ''' </summary>
    Public Const cERR_BRAUG3 As String = "BrauG3.db"
    Public Const cERR_PRODG3 As String = "ProdG3.db"
    Public Const cERR_TEXTG3 As String = "TextG3.db"
    Public Const cERR_KONFIGURATOR As String = "Konfigurator.db"
    Public Const cERR_CODE As String = "Code internal"

    ''' <summary>
    ''' Table names as plain strings, grouped by the database in each constant's name. A renamed
    ''' table must change here as well as in the queries that use it.
    ''' </summary>
    Public Const cERR_BRAUG3_T_COINS As String = "T_Coins"
    Public Const cERR_BRAUG3_T_DATABASE As String = "T_Database"
    Public Const cERR_BRAUG3_T_KEYCONV As String = "T_KeyConv"
    Public Const cERR_BRAUG3_T_MIXERVENTILE As String = "T_MixerVentile"
    Public Const cERR_BRAUG3_T_PAR As String = "T_Par"
    Public Const cERR_BRAUG3_T_PRICE As String = "T_Price"
    Public Const cERR_BRAUG3_T_PRODUKTMOTOREN As String = "T_ProduktMotoren"
    Public Const cERR_BRAUG3_T_TASTATUREN As String = "T_Tastaturen"
    Public Const cERR_BRAUG3_T_TIMECONTROL As String = "T_TimeControl"
    Public Const cERR_BRAUG3_T_TOUCH_DIREKTWAHL As String = "T_Touch_Direktwahl"
    Public Const cERR_BRAUG3_T_TOUCH_LAYOUT As String = "T_Touch_Layout"
    Public Const cERR_BRAUG3_T_TOUCH_PRESETS As String = "T_Touch_Presets"
    Public Const cERR_BRAUG3_T_TOUCH_SEITEN As String = "T_Touch_Seiten"
    Public Const cERR_BRAUG3_T_TOUCH_VORWAHL As String = "T_Touch_Vorwahl"
    Public Const cERR_TEXTG3_T_DECODER As String = "T_Decoder"
    ''' <summary>
    ''' TextG3 and ProdG3 both have a table called "T_Info", so the table name alone does not say
    ''' which database is meant; pair it with cERR_TEXTG3 or cERR_PRODG3.
    ''' </summary>
    Public Const cERR_TEXTG3_T_INFO As String = "T_Info"
    Public Const cERR_TEXTG3_T_SPECCHARs As String = "T_SpecChars"
    Public Const cERR_TEXTG3_T_TEXT As String = "T_Text"
    Public Const cERR_PRODG3_T_DOSAGE As String = "T_Dosage"
    Public Const cERR_PRODG3_T_INFO As String = "T_Info"
    Public Const cERR_PRODG3_T_PRODSEQUENCE As String = "T_ProdSequence"
    Public Const cERR_PRODG3_T_PRODUCT As String = "T_Product"
    Public Const cERR_KONFIGURATOR_T_AUSWAHL As String = "T_Auswahl"
    Public Const cERR_KONFIGURATOR_T_COLORS As String = "T_Colors"
    Public Const cERR_KONFIGURATOR_T_FUNCPARTYPE As String = "T_FuncParType"
    Public Const cERR_KONFIGURATOR_T_FUNCPARS As String = "T_FuncPars"
    ''' <summary>
    ''' The constant's name is singular but the string is "T_Functions", so match against the string
    ''' rather than rebuilding it from the constant's name.
    ''' </summary>
    Public Const cERR_KONFIGURATOR_T_FUNCTION As String = "T_Functions"
    Public Const cERR_KONFIGURATOR_T_KONFTEXTE As String = "T_KonfTexte"
    Public Const cERR_KONFIGURATOR_T_KONFIGURATOR_PROPERTY As String = "T_Konfigurator_Property"
    Public Const cERR_KONFIGURATOR_T_PARCLASSES As String = "T_ParClasses"
    Public Const cERR_KONFIGURATOR_T_PARTEXTS As String = "T_ParTexts"
    Public Const cERR_KONFIGURATOR_T_PARVALS As String = "T_ParVals"
    Public Const cERR_KONFIGURATOR_T_PICTURELABELS As String = "T_PictureLabels"
    Public Const cERR_KONFIGURATOR_T_PRODBEHAELTER As String = "T_ProdBehaelter"
    Public Const cERR_KONFIGURATOR_T_TOUCHPAR As String = "T_TouchPar"

#End Region
End Module
