' Runs the transfer tab that moves configuration databases and machine software between this PC
' and a connected machine, and builds a folder export for offline updates. A Telnet object polls
' the machine and raises ConnectionStateChanged. Its handler enables buttons according to the
' machine's compatibility and records whether the machine's software matches the local
' configuration. Each transfer button stops polling, creates the progress popup, starts an Ftp
' transfer and shows the popup modally; the Ftp success and failure handlers update that popup and
' restart polling. A received configuration replaces the local databases only after a version
' check and a user confirmation, and the previous files are kept as backups. Short Telnet commands
' use a wait popup, which the RXStatusChanged handler closes.
Imports BrineTix.Defines
Imports System.IO
Imports Devart.Data.SQLite
Imports System.Text

Public Class Uebertragung

    Enum eTXRXType
        SWSend
        KonfSend
        KonfReceive
    End Enum

    Private bTXRXSuccess As Boolean = False

    Dim gDosageAdapter As New BrineTix.DataSet_ProdukteTableAdapters.T_DosageTableAdapter
    Dim gProdseqAdapter As New BrineTix.DataSet_ProdukteTableAdapters.T_ProdSequenceTableAdapter

    ''' <summary>
    ''' The constructor points these three connections at the local BrauG3, ProdG3 and TextG3
    ''' databases, and they are passed together to fGetKonfigurationsVersion. Receiving a
    ''' configuration repoints all three to the received copies, and they are not set back
    ''' afterwards.
    ''' </summary>
    Private BrauConn As New SQLiteConnection
    Private ProdConn As New SQLiteConnection
    Private TextConn As New SQLiteConnection

    ''' <summary>
    ''' Name of the software file that matches the local configuration version. The constructor
    ''' builds it from fGetKonfVersion by turning separators into underscores and "C" into "B", then
    ''' appending ".bin". Restricted users send this file, and the folder export requires it.
    ''' </summary>
    Private actAutomatSW As String

    ''' <summary>
    ''' Set on each connection change while Ftp is idle. It is True when characters two to five of
    ''' the local configuration version equal those of the machine's reported software.
    ''' Button_SWUpdate_Click reads it to choose between sending configuration only and sending
    ''' configuration plus software.
    ''' </summary>
    Private bAutomatSWActual As Boolean = False

    ''' <summary>
    ''' Declared WithEvents so its connection and receive-status events reach the handlers below; it
    ''' is stopped around every Ftp transfer.
    ''' </summary>
    Private WithEvents telnetCom As Telnet

    Private WithEvents ftpCom As Ftp

    ''' <summary>
    ''' Each transfer or Telnet command replaces these popups with a new instance, and the Ftp and
    ''' Telnet event handlers update the instance created last.
    ''' </summary>
    Dim vPopup_Uebertragung As Popup_Uebertragung
    Dim vPopup_Warten As Popup_Warten

    Public Sub New()

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.

        BrauConn.ConnectionString = "DataSource=" & gDataPath & "Datenbanken\BrauG3.db"
        ProdConn.ConnectionString = "DataSource=" & gDataPath & "Datenbanken\ProdG3.db"
        TextConn.ConnectionString = "DataSource=" & gDataPath & "Datenbanken\TextG3.db"

        Label_SwUSBUpdate.Text = ""

        ' This name is computed once, when the tab is built, while fGetKonfVersion is read again
        ' on every connection change and in the receive handler.
        actAutomatSW = ReplaceEx(fGetKonfVersion, ".", ",", "_")
        actAutomatSW = ReplaceEx(actAutomatSW, "C", "B") + ".bin"


        Dim Datei As String
        ' Dir$ with a pattern starts the listing, and each Dir$() without arguments returns the
        ' next match until it returns an empty string. If no file equals actAutomatSW,
        ' Label_SwUSBUpdate stays empty, which blocks the folder export and restricted software
        ' updates.
        Datei = Dir$(gWorkPath & "Software\*.bin")
        Do While Datei <> ""
            ComboBox_SWUpdate.Items.Add(Datei)
            If actAutomatSW = Datei Then
                Label_SwUSBUpdate.Text = Datei
            End If
            Datei = Dir$()
        Loop
        ' Preselects the last entry in the order Dir$ returned the files; with no files the combo
        ' box stays without a selection.
        If ComboBox_SWUpdate.Items.Count > 0 Then
            ComboBox_SWUpdate.SelectedIndex = ComboBox_SWUpdate.Items.Count - 1
        End If


        ' Fixed file name sent by the downgrade button; Button_SWDowngrade_Click checks that the
        ' file exists in the Software folder before sending it.
        Label_sw_downgrade.Text = "B3_08.bin"
        Label_SWString.Text = "-"
        Label_KonfString.Text = "-"
        Label_StandortString.Text = "-"


        Dim location As String
        ' Row 0 of T_Database must exist. Standort is stored as bytes and decoded with the system
        ' default code page, and a null value becomes an empty string so the joined label keeps
        ' all its separators.
        If Not IsDBNull(Me.T_DatabaseTableAdapter.GetData().Rows(0)("Standort")) Then
            location = Encoding.Default.GetString(Me.T_DatabaseTableAdapter.GetData().Rows(0)("Standort"))
        Else
            location = ""
        End If
        Label_KonfSenden.Text = Me.T_DatabaseTableAdapter.GetData().Rows(0)("Name") & " \ " &
                                location & " \ " &
                                Me.T_DatabaseTableAdapter.GetData().Rows(0)("Beschreibung") & " \ " &
                                Me.T_DatabaseTableAdapter.GetData().Rows(0)("Datum") & " \ " &
                                Me.T_DatabaseTableAdapter.GetData().Rows(0)("Zeit") & " \ " &
                                fGetKonfigurationsVersion(BrauConn, ProdConn, TextConn)
        ' The folder export writes this text into INFO.txt, so both labels describe the local
        ' configuration.
        Label_KonfUSBUpdate.Text = Label_KonfSenden.Text

        Label_KonfEmpfangen.Text = "-"

        PictureBox_Connect.Image = My.Resources.Connect_rot

        ' Machine actions stay disabled until telnetCom reports a connection. Button_Speichern is
        ' not in this list, so the export can be used before connecting.
        Button_Empfangen.Enabled = False
        Button_SWUpdate.Enabled = False
        Button_SWDowngrade.Enabled = False
        Button_KonfUpdate.Enabled = False
        Button_Reset_Umsatz_Periode.Enabled = False
        Button_Reset_Umsatz_Total.Enabled = False
        ButtonSetPcTime.Enabled = False
        ButtonSetDateAndTime.Enabled = False
        DateTimePickerAutomat.Enabled = False

        'progressbar auf 0 setzen
        ProgressBar_USBUpdate.Value = 0

        ' Texte entsprechen aktueller Sprachauswahl setzen
        fLoadTextsUebertragung()
        ' Polling starts when the tab is built and stops when the control is disposed or a
        ' transfer begins.
        telnetCom = New Telnet
        telnetCom.fStartCommunication()

        ftpCom = New Ftp

        ' Users other than Administrator and Fabrikation lose the file choice, configuration-only
        ' sending and the machine controls. Privileged users instead lose the label that shows the
        ' expected software for LAN updates.
        If gLogin <> eLogin.Administrator And gLogin <> eLogin.Fabrikation Then
            ComboBox_SWUpdate.Visible = False
            Button_KonfUpdate.Visible = False
            GroupBox_Control.Visible = False


        Else
            Label_swLANUpdate.Visible = False
        End If

    End Sub

    Private Sub Button_SWUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_SWUpdate.Click

        ' Stops a restricted user only when the matching software file is missing and software
        ' would actually be sent, that is, when the machine is NichtG3 or its software differs. A
        ' G3 machine with current software still gets a configuration-only send without that file.
        If Label_SwUSBUpdate.Text = "" AndAlso gLogin <> eLogin.Administrator AndAlso gLogin <> eLogin.Fabrikation AndAlso
           (telnetCom.Compatibility = Telnet.eCompatibility.NichtG3 OrElse bAutomatSWActual = False) Then
            MsgBox(String.Format(gKonfTexteTable.Rows(264).Item(gLangString).ToString, actAutomatSW), vbCritical, gKonfTexteTable.Rows(158).Item(gLangString).ToString)
            Exit Sub
        End If

        ' Disabling everything prevents a second action from starting during the transfer; the
        ' buttons come back through telnetCom_ConnectionStateChanged after polling restarts.
        Button_Empfangen.Enabled = False
        Button_SWUpdate.Enabled = False
        Button_SWDowngrade.Enabled = False
        Button_Speichern.Enabled = False
        Button_KonfUpdate.Enabled = False
        Button_Reset_Umsatz_Periode.Enabled = False
        Button_Reset_Umsatz_Total.Enabled = False
        ButtonSetPcTime.Enabled = False
        ButtonSetDateAndTime.Enabled = False
        DateTimePickerAutomat.Enabled = False

        ' Polling stays stopped during the transfer and is restarted by ftpCom_FTP_Successed or
        ' ftpCom_FTP_Failed.
        telnetCom.fStopCommunication()

        ' Non-admins send only software to machines that are not G3. G3 machines get configuration
        ' and software when the machine's software differs, otherwise the configuration only.
        ' Administrators and Fabrikation users always send the file chosen in the combo box.
        If gLogin <> eLogin.Administrator And gLogin <> eLogin.Fabrikation Then
            If telnetCom.Compatibility = Telnet.eCompatibility.NichtG3 Then
                ' The popup is created before fStartTransfer because the Ftp event handlers write
                ' to vPopup_Uebertragung as soon as the transfer reports status.
                vPopup_Uebertragung = New Popup_Uebertragung(Ftp.eFTPTransfer.ftpSendSw)
                ftpCom.fStartTransfer(Ftp.eFTPTransfer.ftpSendSw, actAutomatSW, False)
            ElseIf bAutomatSWActual = False Then
                vPopup_Uebertragung = New Popup_Uebertragung(Ftp.eFTPTransfer.ftpSendKonfAndSw)
                ftpCom.fStartTransfer(Ftp.eFTPTransfer.ftpSendKonfAndSw, actAutomatSW, True)
            Else
                vPopup_Uebertragung = New Popup_Uebertragung(Ftp.eFTPTransfer.ftpSendKonf)
                ftpCom.fStartTransfer(Ftp.eFTPTransfer.ftpSendKonf, "", True)
            End If
        Else
            ' Privileged users always get a software transfer with the file chosen in the combo
            ' box. As in the restricted branch, the third argument is False only for NichtG3
            ' machines.
            vPopup_Uebertragung = New Popup_Uebertragung(Ftp.eFTPTransfer.ftpSendSw)
            If telnetCom.Compatibility = Telnet.eCompatibility.NichtG3 Then
                ftpCom.fStartTransfer(Ftp.eFTPTransfer.ftpSendSw, CStr(ComboBox_SWUpdate.SelectedItem), False)
            Else
                ftpCom.fStartTransfer(Ftp.eFTPTransfer.ftpSendSw, CStr(ComboBox_SWUpdate.SelectedItem), True)
            End If
        End If

        ' ShowDialog blocks here until the popup closes, while the Ftp event handlers keep
        ' updating it.
        vPopup_Uebertragung.SetStatusText(gKonfTexteTable.Rows(128).Item(gLangString).ToString, gKonfTexteTable.Rows(129).Item(gLangString).ToString)
        vPopup_Uebertragung.ShowDialog()

    End Sub

    Private Sub Button_Empfangen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Empfangen.Click
        Button_Empfangen.Enabled = False
        Button_SWUpdate.Enabled = False
        Button_SWDowngrade.Enabled = False
        Button_Speichern.Enabled = False
        Button_KonfUpdate.Enabled = False
        Button_Reset_Umsatz_Periode.Enabled = False
        Button_Reset_Umsatz_Total.Enabled = False
        ButtonSetPcTime.Enabled = False
        ButtonSetDateAndTime.Enabled = False
        DateTimePickerAutomat.Enabled = False

        telnetCom.fStopCommunication()

        ' The received databases are checked and possibly installed in ftpCom_FTP_Successed.
        vPopup_Uebertragung = New Popup_Uebertragung(Ftp.eFTPTransfer.ftpReceiveKonf)
        ftpCom.fStartTransfer(Ftp.eFTPTransfer.ftpReceiveKonf, "", True)

        vPopup_Uebertragung.SetStatusText(gKonfTexteTable.Rows(130).Item(gLangString).ToString, gKonfTexteTable.Rows(129).Item(gLangString).ToString)
        vPopup_Uebertragung.ShowDialog()

    End Sub

    ''' <summary>
    ''' Sets every caption from gKonfTexteTable, taking the row for the text and the gLangString
    ''' column for the current language; several controls share a row. Always returns 1.
    ''' </summary>
    Public Function fLoadTextsUebertragung() As Integer

        Tab_Uebertragung.Text = gKonfTexteTable.Rows(10).Item(gLangString).ToString

        GroupBox_KonfigurationEmpfangen.Text = gKonfTexteTable.Rows(156).Item(gLangString).ToString
        GroupBox_SWUpdate.Text = gKonfTexteTable.Rows(118).Item(gLangString).ToString
        GroupBox_Verbindung.Text = gKonfTexteTable.Rows(119).Item(gLangString).ToString
        GroupBox_USBUpdate.Text = gKonfTexteTable.Rows(121).Item(gLangString).ToString
        GroupBox_Control.Text = gKonfTexteTable.Rows(277).Item(gLangString).ToString
        GroupBox_sw_downgrade.Text = gKonfTexteTable.Rows(289).Item(gLangString).ToString
        GroupBoxDateTime.Text = gKonfTexteTable.Rows(331).Item(gLangString).ToString

        Label_Standort.Text = gKonfTexteTable.Rows(27).Item(gLangString).ToString & ":"
        Label_Konfiguration.Text = gKonfTexteTable.Rows(1).Item(gLangString).ToString & ":"
        Label_Konfiguration2.Text = gKonfTexteTable.Rows(1).Item(gLangString).ToString & ":"
        Label_Konfiguration3.Text = gKonfTexteTable.Rows(1).Item(gLangString).ToString & ":"
        Label_Konfiguration4.Text = gKonfTexteTable.Rows(1).Item(gLangString).ToString & ":"
        Label_Software.Text = gKonfTexteTable.Rows(122).Item(gLangString).ToString & ":"
        Label_Software2.Text = gKonfTexteTable.Rows(122).Item(gLangString).ToString & ":"
        Label_Software3.Text = gKonfTexteTable.Rows(122).Item(gLangString).ToString & ":"

        Label_Umsatz_Periode.Text = gKonfTexteTable.Rows(278).Item(gLangString).ToString & ":"
        Label_Umsatz_Total.Text = gKonfTexteTable.Rows(279).Item(gLangString).ToString & ":"

        LabelDate.Text = gKonfTexteTable.Rows(330).Item(gLangString).ToString & ":"


        Button_Empfangen.Text = gKonfTexteTable.Rows(123).Item(gLangString).ToString
        Button_SWUpdate.Text = gKonfTexteTable.Rows(124).Item(gLangString).ToString
        Button_KonfUpdate.Text = gKonfTexteTable.Rows(124).Item(gLangString).ToString
        Button_Speichern.Text = gKonfTexteTable.Rows(32).Item(gLangString).ToString
        Button_Reset_Umsatz_Periode.Text = gKonfTexteTable.Rows(280).Item(gLangString).ToString
        Button_Reset_Umsatz_Total.Text = gKonfTexteTable.Rows(280).Item(gLangString).ToString
        Button_SWDowngrade.Text = gKonfTexteTable.Rows(124).Item(gLangString).ToString
        ButtonSetPcTime.Text = gKonfTexteTable.Rows(329).Item(gLangString).ToString
        ButtonSetDateAndTime.Text = gKonfTexteTable.Rows(124).Item(gLangString).ToString

        Return 1

    End Function

    ''' <summary>
    ''' Builds an offline update in a chosen folder: the three databases, APPL.BIN and INFO.txt go
    ''' at its root, and program files, databases and a checksummed update.bat go in
    ''' Touchscreen_Update. No errors are caught, so a failed copy stops the export where it is and
    ''' leaves the progress bar at its last value.
    ''' </summary>
    Private Sub ButtonSpeichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Speichern.Click

        Dim Zielpfad As String
        Dim MyFileString As String
        Dim ContentString As String
        Dim FilePathDestination As String

        MyFileString = ""

        ' Without the software file matching the local configuration, no export is made. The bar
        ' is shown full only while the error message is open.
        If Label_SwUSBUpdate.Text = "" Then
            ContentString = String.Format(gKonfTexteTable.Rows(264).Item(gLangString).ToString, actAutomatSW)
            ProgressBar_USBUpdate.Value = 100
            MsgBox(ContentString, vbCritical, gKonfTexteTable.Rows(158).Item(gLangString).ToString)
            ProgressBar_USBUpdate.Value = 0
            Exit Sub
        End If


        If FolderBrowserDialog_USBSWUpdate.ShowDialog() = Windows.Forms.DialogResult.OK Then


            ' Zielpfad ist der Ordner mit dem Update
            Zielpfad = FolderBrowserDialog_USBSWUpdate.SelectedPath
            ' Every path below is built by appending file names, so the folder path must end in a
            ' backslash.
            If Not Zielpfad.EndsWith("\") Then
                Zielpfad = Zielpfad & "\"
            End If
            ContentString = Hauptform.Text & vbNewLine

            ProgressBar_USBUpdate.Value += 10

            ' File.Copy without the overwrite flag throws when the target exists, so each existing
            ' root file is deleted first.
            If IO.File.Exists(Zielpfad & "TextG3.db") Then
                IO.File.Delete(Zielpfad & "TextG3.db")
            End If

            IO.File.Copy(gDataPath & "Datenbanken\TextG3.db", Zielpfad & "TextG3.db")

            If IO.File.Exists(Zielpfad & "BrauG3.db") Then
                IO.File.Delete(Zielpfad & "BrauG3.db")
            End If

            IO.File.Copy(gDataPath & "Datenbanken\BrauG3.db", Zielpfad & "BrauG3.db")


            If IO.File.Exists(Zielpfad & "ProdG3.db") Then
                IO.File.Delete(Zielpfad & "ProdG3.db")
            End If

            IO.File.Copy(gDataPath & "Datenbanken\ProdG3.db", Zielpfad & "ProdG3.db")


            ContentString = ContentString & Label_Konfiguration2.Text & " " & Label_KonfUSBUpdate.Text & vbNewLine

            ProgressBar_USBUpdate.Value += 10

            ' The selected software is always stored under the fixed name APPL.BIN, whatever its
            ' name in the Software folder.
            If IO.File.Exists(Zielpfad & "APPL.BIN") Then
                IO.File.Delete(Zielpfad & "APPL.BIN")
            End If
            IO.File.Copy(gWorkPath & "Software\" & Label_SwUSBUpdate.Text, Zielpfad & "APPL.BIN")

            ContentString = ContentString & Label_Software2.Text & " " & Label_SwUSBUpdate.Text & vbNewLine

            ProgressBar_USBUpdate.Value += 10

            IO.File.WriteAllText(Zielpfad & "INFO.txt", ContentString)

            'Touchscreenupdate
            MyFileString = "@echo off" & vbNewLine

            ContentString = Hauptform.Text & vbNewLine
            'einen ordner für den USBTouchscreenupdate erstellen

            If IO.Directory.Exists(Zielpfad & "Touchscreen_Update\") Then
                ' The touchscreen folder is removed with all its contents and recreated. The later
                ' File.Copy calls do not overwrite, so they start from an empty folder and no old
                ' files remain.
                IO.Directory.Delete(Zielpfad & "Touchscreen_Update\", True)
            End If
            IO.Directory.CreateDirectory(Zielpfad & "Touchscreen_Update\")

            ProgressBar_USBUpdate.Value += 10

            IO.Directory.CreateDirectory(Zielpfad & "Touchscreen_Update\DATA\Datenbanken\")
            IO.File.Copy(gDataPath & "Datenbanken\Konfigurator.db", Zielpfad & "Touchscreen_Update\DATA\Datenbanken\Konfigurator.db")

            ProgressBar_USBUpdate.Value += 10

            IO.Directory.CreateDirectory(Zielpfad & "Touchscreen_Update\PROG\")

            ' Finds the touchscreen program from the software name by turning ".bin" into ".exe"
            ' and then every "B" into "D", so B3_12.bin becomes D3_12.exe. The file is copied
            ' under the fixed executable name that the batch script copies by name.
            FilePathDestination = ReplaceEx(Label_SwUSBUpdate.Text, ".bin", ".exe")
            FilePathDestination = ReplaceEx(FilePathDestination, "B", "D")
            IO.File.Copy(gWorkPath & "Software\" & FilePathDestination, Zielpfad & "Touchscreen_Update\PROG\MelreTro.exe")
            IO.File.Copy(gWorkPath & "DynamicDataDisplay.dll", Zielpfad & "Touchscreen_Update\PROG\DynamicDataDisplay.dll")
            IO.File.Copy(gWorkPath & "FastWpfGrid.dll", Zielpfad & "Touchscreen_Update\PROG\FastWpfGrid.dll")
            IO.File.Copy(gWorkPath & "WriteableBitmapEx.Wpf.dll", Zielpfad & "Touchscreen_Update\PROG\WriteableBitmapEx.Wpf.dll")
            IO.File.Copy(gWorkPath & "Devart.Data.dll", Zielpfad & "Touchscreen_Update\PROG\Devart.Data.dll")
            IO.File.Copy(gWorkPath & "Devart.Data.SQLite.dll", Zielpfad & "Touchscreen_Update\PROG\Devart.Data.SQLite.dll")
            IO.File.Copy(gWorkPath & "sqlite3.dll", Zielpfad & "Touchscreen_Update\PROG\sqlite3.dll")
            IO.File.Copy(gWorkPath & "Vlc.DotNet.Core.dll", Zielpfad & "Touchscreen_Update\PROG\Vlc.DotNet.Core.dll")
            IO.File.Copy(gWorkPath & "Vlc.DotNet.Core.Interops.dll", Zielpfad & "Touchscreen_Update\PROG\Vlc.DotNet.Core.Interops.dll")
            IO.File.Copy(gWorkPath & "Vlc.DotNet.Wpf.dll", Zielpfad & "Touchscreen_Update\PROG\Vlc.DotNet.Wpf.dll")
            IO.File.Copy(gWorkPath & "Crc32.NET.dll", Zielpfad & "Touchscreen_Update\PROG\Crc32.NET.dll")

            ProgressBar_USBUpdate.Value += 10

            ' Copies the libvlc folder with all its subfolders in one call.
            My.Computer.FileSystem.CopyDirectory(gWorkPath & "libvlc\", Zielpfad & "Touchscreen_Update\PROG\libvlc\")

            ProgressBar_USBUpdate.Value += 10

            IO.Directory.CreateDirectory(Zielpfad & "Touchscreen_Update\DATA\Datenbanken\")

            IO.File.Copy(gDataPath & "Datenbanken\BrauG3.db", Zielpfad & "Touchscreen_Update\DATA\Datenbanken\BrauG3.db")
            IO.File.Copy(gDataPath & "Datenbanken\ProdG3.db", Zielpfad & "Touchscreen_Update\DATA\Datenbanken\ProdG3.db")

            IO.File.Copy(gDataPath & "Datenbanken\TextG3.db", Zielpfad & "Touchscreen_Update\DATA\Datenbanken\TextG3.db")

            ' Nine steps of 10 bring the bar to 90, and it is set to 100 at the end.
            ProgressBar_USBUpdate.Value += 10

            ContentString = ContentString & gKonfTexteTable.Rows(122).Item(gLangString).ToString & " " & FilePathDestination & vbNewLine

            ' The script takes the program target as %1, the data target as %2 and the update
            ' folder as %3. After a five-second wait it copies the executable, then the rest of
            ' PROG, then the DATA tree. The /is and /it switches make robocopy copy files it
            ' considers the same or changed only in attributes.
            MyFileString = MyFileString & "timeout 5" & vbNewLine
            MyFileString = MyFileString & "robocopy %3\PROG\ %1\ MelreTro.exe /is /it" & vbNewLine
            IO.File.WriteAllText(Zielpfad & "Touchscreen_Update\INFO.txt", ContentString)
            MyFileString = MyFileString & "robocopy %3\PROG\ %1\ /E /XF /XD" & vbNewLine

            ProgressBar_USBUpdate.Value += 10

            MyFileString = MyFileString & "robocopy %3\DATA\ %2\ *.* /E /is /it" & vbNewLine
            MyFileString = MyFileString & "exit" & vbNewLine
            ' The checksum covers every line up to and including "exit" and is appended as a REM
            ' line with no trailing newline, so any change to the script text must come before
            ' this call.
            MyFileString = MyFileString & "REM " & CalcChecksum(MyFileString).ToString
            IO.File.WriteAllText(Zielpfad & "Touchscreen_Update\update.bat", MyFileString)

            ProgressBar_USBUpdate.Value = 100

            MsgBox(gKonfTexteTable.Rows(126).Item(gLangString).ToString, vbInformation, gKonfTexteTable.Rows(152).Item(gLangString).ToString)

            ProgressBar_USBUpdate.Value = 0
        End If


    End Sub

    ''' <summary>
    ''' Runs on every Telnet connection change. While connected and with no Ftp transfer busy, it
    ''' enables the buttons that fit the machine's compatibility and refreshes the version labels.
    ''' During a transfer only the icon changes, and the buttons return on the next change after
    ''' polling restarts.
    ''' </summary>
    Private Sub telnetCom_ConnectionStateChanged() Handles telnetCom.ConnectionStateChanged


        If telnetCom.Connected Then
            ' telnetCom verbunden
            PictureBox_Connect.Image = My.Resources.Connect_gruen

            If ftpCom.Busy = False Then
                Button_SWUpdate.Enabled = True

                Button_SWDowngrade.Enabled = True
                Button_Speichern.Enabled = True
                ' OhneTelnetProtoll machines can send and receive configuration but get no revenue
                ' resets or clock commands. MitTelnetProtokoll machines get everything, and any
                ' other value, including NichtG3, allows only software sending and the export.
                If telnetCom.Compatibility = Telnet.eCompatibility.OhneTelnetProtoll Then
                    Button_Empfangen.Enabled = True
                    Button_KonfUpdate.Enabled = True
                    Button_Reset_Umsatz_Periode.Enabled = False
                    Button_Reset_Umsatz_Total.Enabled = False
                    ButtonSetPcTime.Enabled = False
                    ButtonSetDateAndTime.Enabled = False
                    DateTimePickerAutomat.Enabled = False
                ElseIf telnetCom.Compatibility = Telnet.eCompatibility.MitTelnetProtokoll Then
                    Button_Empfangen.Enabled = True
                    Button_KonfUpdate.Enabled = True
                    Button_Reset_Umsatz_Periode.Enabled = True
                    Button_Reset_Umsatz_Total.Enabled = True
                    ButtonSetPcTime.Enabled = True
                    ButtonSetDateAndTime.Enabled = True
                    DateTimePickerAutomat.Enabled = True
                Else
                    Button_Empfangen.Enabled = False
                    Button_KonfUpdate.Enabled = False
                    Button_Reset_Umsatz_Periode.Enabled = False
                    Button_Reset_Umsatz_Total.Enabled = False
                    ButtonSetPcTime.Enabled = False
                    ButtonSetDateAndTime.Enabled = False
                    DateTimePickerAutomat.Enabled = False
                End If

                ' NichtG3 machines report no usable versions, so fixed texts are shown instead of
                ' the Telnet values.
                If telnetCom.Compatibility = Telnet.eCompatibility.NichtG3 Then
                    Label_SWString.Text = gKonfTexteTable.Rows(127).Item(gLangString).ToString
                    Label_KonfString.Text = gKonfTexteTable.Rows(202).Item(gLangString).ToString

                Else
                    Label_SWString.Text = telnetCom.RXAutomatenSW & "/" & telnetCom.RXKonfigVers
                    Label_KonfString.Text = telnetCom.RXWelcomeKonf
                End If

                Label_StandortString.Text = telnetCom.RXWelcomeStandort

                ' Mid is one-based, so this compares characters two to five and ignores the first
                ' character: "C3.12" and "B3.12x" both give "3.12" and count as current. An empty
                ' machine string gives "" and counts as different.
                If Mid(fGetKonfVersion(), 2, 4) = Mid(telnetCom.RXAutomatenSW, 2, 4) Then
                    Label_swLANUpdate.Text = gKonfTexteTable.Rows(268).Item(gLangString).ToString
                    bAutomatSWActual = True
                Else

                    ' When the versions differ, the label names the file a LAN update would send,
                    ' and Button_SWUpdate_Click sends configuration plus software for restricted
                    ' users.
                    Label_swLANUpdate.Text = actAutomatSW
                    bAutomatSWActual = False

                End If

            End If
        Else
            ' telnetCom nicht verbunden
            Label_SWString.Text = "-"
            Label_KonfString.Text = "-"
            Label_StandortString.Text = "-"
            Label_swLANUpdate.Text = "-"
            PictureBox_Connect.Image = My.Resources.Connect_rot
            Button_SWUpdate.Enabled = False
            Button_SWDowngrade.Enabled = False
            Button_Empfangen.Enabled = False
            Button_KonfUpdate.Enabled = False
            Button_Reset_Umsatz_Periode.Enabled = False
            Button_Reset_Umsatz_Total.Enabled = False
            ButtonSetPcTime.Enabled = False
            ButtonSetDateAndTime.Enabled = False
            DateTimePickerAutomat.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Runs when a transfer finishes. Send transfers only update the popup text. A received
    ''' configuration is read from the receive folder, compared by version and, after confirmation,
    ''' installed with the old databases kept as backups. Polling restarts at the end unless an
    ''' exception other than IOException escapes.
    ''' </summary>
    Private Sub ftpCom_FTP_Successed() Handles ftpCom.FTP_Successed

        Dim T_Database_Kopie As New DataSet_BrauG3TableAdapters.T_DatabaseTableAdapter
        Dim location As String
        Dim KonfCurrent As Integer
        Dim KonfNew As Integer
        Dim sDate As String
        Dim sTime As String

        Dim tVersion As Date

        ' Taken once so the date and time written after an upgrade come from the same moment.
        tVersion = DateTime.Now()

        vPopup_Uebertragung.SetTransferSuccess()

        If ftpCom.TransferType = Ftp.eFTPTransfer.ftpSendKonf Then
            vPopup_Uebertragung.SetStatusText(gKonfTexteTable.Rows(131).Item(gLangString).ToString, gKonfTexteTable.Rows(132).Item(gLangString).ToString)

        ElseIf ftpCom.TransferType = Ftp.eFTPTransfer.ftpSendSw Then
            'Neustart des Automaten auf diesen Zustand umstellen!

            If telnetCom.Compatibility = Telnet.eCompatibility.OhneTelnetProtoll Or telnetCom.Compatibility = Telnet.eCompatibility.MitTelnetProtokoll Then
                ' Software sent to a machine with either Telnet variant shows the same second
                ' status line as a configuration send; other machines get a different line.
                vPopup_Uebertragung.SetStatusText(gKonfTexteTable.Rows(131).Item(gLangString).ToString, gKonfTexteTable.Rows(132).Item(gLangString).ToString)
            Else
                vPopup_Uebertragung.SetStatusText(gKonfTexteTable.Rows(131).Item(gLangString).ToString, gKonfTexteTable.Rows(4).Item(gLangString).ToString)
            End If

        ElseIf ftpCom.TransferType = Ftp.eFTPTransfer.ftpSendKonfAndSw Then
            vPopup_Uebertragung.SetStatusText(gKonfTexteTable.Rows(131).Item(gLangString).ToString, gKonfTexteTable.Rows(132).Item(gLangString).ToString)

        ElseIf ftpCom.TransferType = Ftp.eFTPTransfer.ftpReceiveKonf Then

            ' The shared connections are repointed so fGetKonfigurationsVersion and the table
            ' adapter read the received copies.
            BrauConn.ConnectionString = "DataSource=" & gDataPath & "FTP\Konf_Receive\BrauG3.db"
            ProdConn.ConnectionString = "DataSource=" & gDataPath & "FTP\Konf_Receive\ProdG3.db"
            TextConn.ConnectionString = "DataSource=" & gDataPath & "FTP\Konf_Receive\TextG3.db"

            T_Database_Kopie.Connection = BrauConn

            If Not IsDBNull(T_Database_Kopie.GetData().Rows(0)("Standort")) Then
                location = Encoding.Default.GetString(T_Database_Kopie.GetData().Rows(0)("Standort"))
            Else
                location = ""
            End If

            Label_KonfEmpfangen.Text = T_Database_Kopie.GetData().Rows(0)("Name") & " \ " &
                                       location & " \ " &
                                       T_Database_Kopie.GetData().Rows(0)("Beschreibung") & " \ " &
                                       T_Database_Kopie.GetData().Rows(0)("Datum") & " \ " &
                                       T_Database_Kopie.GetData().Rows(0)("Zeit") & " \ " &
                                       fGetKonfigurationsVersion(BrauConn, ProdConn, TextConn)

            ' Pooled SQLite connections keep database files open; clearing them releases the
            ' received and local files before they are moved, deleted or replaced.
            SQLiteConnection.ClearAllPools(True)


            ' Both versions become integers once "C" and the separators are removed, so "C3.12"
            ' compares as 312.
            KonfCurrent = CInt(ReplaceEx(fGetKonfVersion, "C", ".", ",", ""))
            KonfNew = CInt(ReplaceEx(CStr(T_Database_Kopie.GetData().Rows(0)("Version")), "C", ".", ",", ""))

            ' A configuration newer than the PC's is refused without asking, and the message shows
            ' the local version from T_Database.
            If KonfNew > KonfCurrent Then
                ' Konfigversion des empfangenen Automaten ist höher als die im PC


                MsgBox(gKonfTexteTable.Rows(265).Item(gLangString).ToString & vbNewLine &
                       String.Format(gKonfTexteTable.Rows(266).Item(gLangString).ToString, Me.T_DatabaseTableAdapter.GetData().Rows(0)("Version")), vbCritical, gKonfTexteTable.Rows(158).Item(gLangString).ToString)

                vPopup_Uebertragung.SetStatusText(gKonfTexteTable.Rows(269).Item(gLangString).ToString, "")
                vPopup_Uebertragung.SetStatus1Color(Color.IndianRed)

            ElseIf MsgBox(gKonfTexteTable.Rows(157).Item(gLangString).ToString, vbOKCancel + vbQuestion, gKonfTexteTable.Rows(153).Item(gLangString).ToString) = MsgBoxResult.Ok Then
                'Abfragedialog, ob die Konfig wirklich empfangen werden soll
                Try
                    ' Reached only when the user confirms; Cancel goes to the last branch. Equal
                    ' and older configurations both arrive here. The pools are cleared again so
                    ' none of the six files is held open.
                    SQLiteConnection.ClearAllPools(True)
                    'Alte Backup löschen
                    File.Delete(gDataPath & "FTP\Konf_Backup\BrauG3_Backup.db")
                    ' File.Delete does not throw for a missing file, so these deletes pass when no
                    ' backup exists yet. The moves below then turn the current databases into the
                    ' new backups.
                    File.Delete(gDataPath & "FTP\Konf_Backup\ProdG3_Backup.db")

                    File.Delete(gDataPath & "FTP\Konf_Backup\TextG3_Backup.db")
                    'Alte sichern
                    File.Move(gDataPath & "Datenbanken\BrauG3.db", gDataPath & "FTP\Konf_Backup\BrauG3_Backup.db")
                    File.Move(gDataPath & "Datenbanken\ProdG3.db", gDataPath & "FTP\Konf_Backup\ProdG3_Backup.db")

                    File.Move(gDataPath & "Datenbanken\TextG3.db", gDataPath & "FTP\Konf_Backup\TextG3_Backup.db")

                    'Neue Kopieren:                                    
                    File.Copy(gDataPath & "FTP\Konf_Receive\BrauG3.db", gDataPath & "Datenbanken\BrauG3.db")
                    ' Copy rather than Move leaves the received files in the receive folder.
                    File.Copy(gDataPath & "FTP\Konf_Receive\ProdG3.db", gDataPath & "Datenbanken\ProdG3.db")
                    File.Copy(gDataPath & "FTP\Konf_Receive\TextG3.db", gDataPath & "Datenbanken\TextG3.db")

                    ' An older configuration is upgraded in place from KonfNew to KonfCurrent,
                    ' then given the PC's version with the current date and time.
                    If KonfNew < KonfCurrent Then

                        ' Empfangene Konfiguration ist älter -> auf aktuelle Version bringen

                        fDoKonfUpdate(KonfNew, KonfCurrent, "", "", gDataPath & "Datenbanken\", True)

                        sDate = tVersion.ToString("dd.MM.yy")

                        ' Uhrzeit formatieren
                        sTime = tVersion.ToString("HH:mm:ss")

                        ' Rebuilds the version text from the integer: KonfCurrent 312 gives "C"
                        ' plus 3.12 with two decimals and the culture's decimal separator. The row
                        ' with key 1 is updated.
                        Me.T_DatabaseTableAdapter.UpdateDatumZeitVersionByKey(
                            "C" & Format(KonfCurrent / 100, "0.00"),
                            sDate,
                            sTime,
                            1)

                    End If
                    ' Infoboard updaten
                    fLoadInfoboard()
                    ' The infoboard mark is switched on while the success message is open and off
                    ' once the popup text is set.
                    fMarkInfoboard(True)

                    MsgBox(gKonfTexteTable.Rows(136).Item(gLangString).ToString, vbInformation, gKonfTexteTable.Rows(152).Item(gLangString).ToString)
                    ' Konfig übernommen
                    vPopup_Uebertragung.SetStatusText(gKonfTexteTable.Rows(136).Item(gLangString).ToString, "")

                    fMarkInfoboard(False)

                Catch ex As IOException
                    ' Only IOException is caught. Its message is shown, any files already moved or
                    ' copied stay where they are, and the handler goes on to restart polling.
                    MsgBox(ex.Message, vbCritical, gKonfTexteTable.Rows(158).Item(gLangString).ToString)
                End Try


            Else
                ' Pools are cleared here too so the received files are released when the user
                ' cancels.
                SQLiteConnection.ClearAllPools(True)
                ' Konfig nicht übernommen
                vPopup_Uebertragung.SetStatusText(gKonfTexteTable.Rows(269).Item(gLangString).ToString, "")
                vPopup_Uebertragung.SetStatus1Color(Color.IndianRed)

            End If

        End If
        ' Matches the fStopCommunication call made before each transfer.
        telnetCom.fStartCommunication()
    End Sub

    ''' <summary>
    ''' All send types show the same failure text, and a receive shows another one. Polling restarts
    ''' just as after a success.
    ''' </summary>
    Private Sub ftpCom_FTP_Failed() Handles ftpCom.FTP_Failed

        vPopup_Uebertragung.SetTransferFailed()

        If ftpCom.TransferType = Ftp.eFTPTransfer.ftpSendSw Then
            vPopup_Uebertragung.SetStatusText(gKonfTexteTable.Rows(135).Item(gLangString).ToString, "")
        ElseIf ftpCom.TransferType = Ftp.eFTPTransfer.ftpSendKonf Then
            vPopup_Uebertragung.SetStatusText(gKonfTexteTable.Rows(135).Item(gLangString).ToString, "")
        ElseIf ftpCom.TransferType = Ftp.eFTPTransfer.ftpSendKonfAndSw Then
            vPopup_Uebertragung.SetStatusText(gKonfTexteTable.Rows(135).Item(gLangString).ToString, "")
        Else
            vPopup_Uebertragung.SetStatusText(gKonfTexteTable.Rows(134).Item(gLangString).ToString, "")
        End If

        telnetCom.fStartCommunication()

    End Sub

    ''' <summary>
    ''' Forwards each progress step to the popup of the current transfer.
    ''' </summary>
    Private Sub ftpCom_FTP_TransferStatusChanged(ByVal status As Ftp.eFTPTransferStatus) Handles ftpCom.FTP_TransferStatusChanged
        vPopup_Uebertragung.SetTransferStatus(status)
    End Sub

    ''' <summary>
    ''' Stops polling when the tab is disposed so no further Telnet traffic goes to the machine.
    ''' </summary>
    Private Sub Uebertragung_Disposed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Disposed

        telnetCom.fStopCommunication()

    End Sub

    ''' <summary>
    ''' Sends the local configuration only. Unlike the other transfer buttons it leaves the control
    ''' states unchanged while the modal popup covers the transfer.
    ''' </summary>
    Private Sub Button_KonfUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_KonfUpdate.Click
        telnetCom.fStopCommunication()
        vPopup_Uebertragung = New Popup_Uebertragung(Ftp.eFTPTransfer.ftpSendKonf)
        ftpCom.fStartTransfer(Ftp.eFTPTransfer.ftpSendKonf, "", True)
        vPopup_Uebertragung.SetStatusText(gKonfTexteTable.Rows(128).Item(gLangString).ToString, gKonfTexteTable.Rows(129).Item(gLangString).ToString)

        vPopup_Uebertragung.ShowDialog()
    End Sub

    ''' <summary>
    ''' A Telnet command is queued by setting TXCommand and TXData; resets carry no data. The wait
    ''' popup blocks until telnetCom_RXStatusChanged sees Done and closes it.
    ''' </summary>
    Private Sub Button_Reset_Umsatz_Periode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Reset_Umsatz_Periode.Click
        telnetCom.TXCommand = Telnet.eCommand.UmsatzPeriodeReset
        telnetCom.TXData = Nothing

        vPopup_Warten = New Popup_Warten()
        vPopup_Warten.ShowDialog()

    End Sub

    Private Sub Button_Reset_Umsatz_Total_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Reset_Umsatz_Total.Click
        telnetCom.TXCommand = Telnet.eCommand.UmsatzAbsolutReset
        telnetCom.TXData = Nothing
        vPopup_Warten = New Popup_Warten()
        vPopup_Warten.ShowDialog()


    End Sub

    ''' <summary>
    ''' The picker value is sent as packed decimal bytes built by EncodeDateTimePayload.
    ''' </summary>
    Private Sub ButtonSetDateAndTime_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSetDateAndTime.Click

        telnetCom.TXCommand = Telnet.eCommand.DateAndTimeSet
        Dim dtAutomat As DateTime = DateTimePickerAutomat.Value

        telnetCom.TXData = EncodeDateTimePayload(dtAutomat)

        vPopup_Warten = New Popup_Warten()
        vPopup_Warten.ShowDialog()

    End Sub

    ''' <summary>
    ''' On Done, closes the wait popup and clears the command and data so no command stays queued.
    ''' </summary>
    Private Sub telnetCom_RXStatusChanged() Handles telnetCom.RXStatusChanged
        If telnetCom.RXStatus = Telnet.eStatus.Done Then
            vPopup_Warten.FinishWaiting()
            telnetCom.TXCommand = Telnet.eCommand.No
            telnetCom.TXData = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Only fills the picker with the PC clock; the machine is set when ButtonSetDateAndTime is
    ''' pressed.
    ''' </summary>
    Private Sub ButtonSetPcTime_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSetPcTime.Click

        DateTimePickerAutomat.Value = Now

    End Sub

    ''' <summary>
    ''' Packs a date and time into eight binary-coded decimal bytes, two digits per byte with the
    ''' higher digit in the upper four bits. The order is year thousands and hundreds, year tens and
    ''' units, month, day, hour, minute, second, then a zero byte. For 2024-03-07 14:05:09 the bytes
    ''' are 20 24 03 07 14 05 09 00 in hex, since (2024 \ 1000) * 16 = 32 = &amp;H20 and 4 + 2 * 16
    ''' = 36 = &amp;H24. No sum exceeds 153, so each fits a Byte.
    ''' </summary>
    Private Shared Function EncodeDateTimePayload(ByVal dt As DateTime) As Byte()
        Return New Byte() _
            {
                CByte((dt.Year Mod 1000) \ 100) + CByte((dt.Year \ 1000) * 16.0),
                CByte(dt.Year Mod 10) + CByte(((dt.Year Mod 100) \ 10) * 16.0),
                CByte(dt.Month Mod 10) + CByte((dt.Month \ 10) * 16.0),
                CByte(dt.Day Mod 10) + CByte((dt.Day \ 10) * 16.0),
                CByte(dt.Hour Mod 10) + CByte((dt.Hour \ 10) * 16.0),
                CByte(dt.Minute Mod 10) + CByte((dt.Minute \ 10) * 16.0),
                CByte(dt.Second Mod 10) + CByte((dt.Second \ 10) * 16.0),
                0
            }
    End Function

    ''' <summary>
    ''' Asks for confirmation first, then refuses if the fixed downgrade file is missing from the
    ''' Software folder. Otherwise it follows the same disable, stop-polling and send sequence as
    ''' the software update.
    ''' </summary>
    Private Sub Button_SWDowngrade_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_SWDowngrade.Click

        If MsgBox(gKonfTexteTable.Rows(290).Item(gLangString).ToString, vbOKCancel + vbCritical, gKonfTexteTable.Rows(291).Item(gLangString).ToString) = MsgBoxResult.Ok Then

            If Not IO.File.Exists(gWorkPath & "Software\" & Label_sw_downgrade.Text) Then
                MsgBox(String.Format(gKonfTexteTable.Rows(264).Item(gLangString).ToString, Label_sw_downgrade.Text), vbCritical, gKonfTexteTable.Rows(158).Item(gLangString).ToString)
                Exit Sub
            End If

            Button_Empfangen.Enabled = False
            Button_SWUpdate.Enabled = False
            Button_SWDowngrade.Enabled = False
            Button_Speichern.Enabled = False
            Button_KonfUpdate.Enabled = False
            Button_Reset_Umsatz_Periode.Enabled = False
            Button_Reset_Umsatz_Total.Enabled = False
            ButtonSetPcTime.Enabled = False
            ButtonSetDateAndTime.Enabled = False
            DateTimePickerAutomat.Enabled = False

            telnetCom.fStopCommunication()

            vPopup_Uebertragung = New Popup_Uebertragung(Ftp.eFTPTransfer.ftpSendSw)
            ftpCom.fStartTransfer(Ftp.eFTPTransfer.ftpSendSw, Label_sw_downgrade.Text, True)

            vPopup_Uebertragung.SetStatusText(gKonfTexteTable.Rows(128).Item(gLangString).ToString, gKonfTexteTable.Rows(129).Item(gLangString).ToString)
            vPopup_Uebertragung.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Opens the help PDF from the documentation folder with the program Windows associates with
    ''' PDF files.
    ''' </summary>
    Private Sub Picture_Help_Click(sender As System.Object, e As System.EventArgs) Handles Picture_Help.Click
        System.Diagnostics.Process.Start(gDataPath & "Dokumentation\Funktionen\Valrivan_USB_Update_Description.pdf")
    End Sub

End Class
