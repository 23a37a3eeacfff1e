''' <summary>
''' Hauptfenster: links die Hauptmenü-Tasten (gMainMenu) und die Menü-Tasten der gewählten Gruppe
''' (gSubMenu), rechts die aktive Seite ab cTAB_POS_X/cTAB_POS_Y, unten das Infoboard.
''' Popup_Login ist das Startformular und bleibt nur versteckt; das Programm endet, wenn dieses
''' Fenster geschlossen wird.
''' </summary>
Public Class Hauptform

    ''' <summary>
    ''' Used only in Button_Sprache_Click, where UpdateLanguage stores the chosen language as its
    ''' eLanguage value.
    ''' </summary>
    Private gProperty As New DataSet_KonfiguratorTableAdapters.T_Konfigurator_PropertyTableAdapter
    ''' <summary>
    ''' Holds the eight menu buttons in screen order, so the button at index i opens page i + 1 in
    ''' fSetMenu and in MenuButton_Click.
    ''' </summary>
    Private MenuButtons() As Button
    ''' <summary>
    ''' The single page now in Controls. fShowSeite removes and disposes it before creating the next
    ''' one, so no more than one page exists at a time.
    ''' </summary>
    Private AktiveSeite As UserControl = Nothing

    ' Textzeilen der Menü-Tasten je Hauptmenü (Index = eHM)
    Private ReadOnly MenuTexte()() As Integer = { _
        New Integer() {}, _
        New Integer() {cTEXT_AUTOMATENTYP, cTEXT_REZEPTUR, cTEXT_TASTATUR, cTEXT_TOUCHSCREEN, cTEXT_ZAHLSYSTEME, cTEXT_ZEITSTEUERUNG, cTEXT_SYSTEMTEXTE, cTEXT_UEBERTRAGUNG}, _
        New Integer() {cTEXT_KONFIGURATIONS_ARCHIV, cTEXT_PRODUKTE_ARCHIV, cTEXT_TEXTE_ARCHIV, cTEXT_ZUTATEN_ARCHIV}, _
        New Integer() {cTEXT_STATISTIK}}

    ''' <summary>
    ''' MenuButtons must be filled before fLoadTexte, because fLoadTexte ends in fSetMenu, which
    ''' loops over it. gMainMenu 0 is replaced by Konfiguration because MenuTexte(0) is empty, and
    ''' that row would hide every menu button.
    ''' </summary>
    Private Sub Hauptform_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Size = New Size(cHAUPTFORM_WIDTH, cHAUPTFORM_HEIGHT)
        MenuButtons = New Button() {MenuButton1, MenuButton2, MenuButton3, MenuButton4, MenuButton5, MenuButton6, MenuButton7, MenuButton8}
        ' NTC-Tabelle für GetTemperature (Automaten_Definition, Drucken)
        InitTemperature()
        fLoadInfoboard()
        If gMainMenu = 0 Then gMainMenu = eHM.eHM_Konfiguration
        fLoadTexte()
        ' Nach Benutzer- oder Sprachwechsel die zuletzt gezeigte Seite neu aufbauen
        fShowSeite(gSubMenu)
    End Sub

    Private Sub Hauptform_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Popup_Login (Startformular) ist nur versteckt
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Returns row Zeile of gKonfTexteTable from the column named by gLangString ("Text_1" to
    ''' "Text_3"), so a language switch changes only the column and never the row numbers.
    ''' </summary>
    Private Function fText(ByVal Zeile As Integer) As String
        Return gKonfTexteTable.Rows(Zeile).Item(gLangString).ToString
    End Function

    ''' <summary>
    ''' Sets every caption in the current language and then calls fSetMenu for the menu buttons. It
    ''' is called on Load and after a language switch, and it always returns 1.
    ''' </summary>
    Public Function fLoadTexte() As Integer
        Me.Text = fText(cTEXT_VALRIVAN_KONFIGURATOR) & " " & fGetKonfVersion()
        Button_Konfiguration.Text = fText(cTEXT_KONFIGURATION)
        Button_Archive.Text = fText(cTEXT_ARCHIVE)
        MenuItem_Datei.Text = fText(cTEXT_DATEI)
        MenuItem_Diagnose.Text = fText(cTEXT_DIAGNOSE)
        MenuItem_Pfade.Text = fText(cTEXT_PFADE)
        MenuItem_Drucken.Text = fText(cTEXT_DRUCKEN)
        MenuItem_Benutzerwechsel.Text = fText(cTEXT_BENUTZERWECHSEL)
        MenuItem_Beenden.Text = fText(cTEXT_BEENDEN)
        ' Titelzeilen der Ausdrucke (Drucken.vb)
        MenuItem_Druck_AutomatenDefinition.Text = fText(cTEXT_AUTOMATENTYP)
        MenuItem_Druck_Direkttastatur.Text = fText(cTEXT_DIREKTTASTATUR)
        MenuItem_Druck_Zehnertastatur.Text = fText(42)
        MenuItem_Druck_Touchscreen.Text = fText(cTEXT_TOUCHSCREEN)
        MenuItem_Druck_Systemparameter.Text = fText(cTEXT_SYSTEMPARAMETER)
        MenuItem_Druck_ProduktionsUnterlagen.Text = fText(cTEXT_PRODUKTIONSUNTERLAGEN)
        MenuItem_Druck_Heizparameter.Text = fText(cTEXT_HEIZPARAMETER)
        MenuItem_Druck_Becherwerk.Text = fText(cTEXT_BECHERWERK)
        MenuItem_Druck_Mahlwerk.Text = fText(cTEXT_MAHLWERK)
        MenuItem_Druck_Dosierungen.Text = fText(cTEXT_DOSIERUNGEN)
        StatusLabel_AktuellGeladeneKonfiguration.Text = fText(cTEXT_AKTUELL_GELADENE_KONFIGURATION) & ":"
        fSetMenu()
        Return 1
    End Function

    ' Menü-Tasten der gewählten Gruppe beschriften, aktive Tasten markieren
    Private Sub fSetMenu()
        ' gMainMenu indexes MenuTexte directly. With Archive chosen, that row holds four texts, so
        ' buttons 1 to 4 are labelled and shown and buttons 5 to 8 are hidden.
        Dim Texte() As Integer = MenuTexte(gMainMenu)
        For i As Integer = 0 To MenuButtons.Length - 1
            MenuButtons(i).Visible = (i < Texte.Length)
            If i < Texte.Length Then MenuButtons(i).Text = fText(Texte(i))
            ' A button is highlighted when its number i + 1 equals gSubMenu, so gSubMenu 0
            ' highlights no button.
            fSetFarbe(MenuButtons(i), i + 1 = gSubMenu)
        Next
        ' Diagnose has no button of its own here, so while Diagnose is active neither main button
        ' is highlighted.
        fSetFarbe(Button_Konfiguration, gMainMenu = eHM.eHM_Konfiguration)
        fSetFarbe(Button_Archive, gMainMenu = eHM.eHM_Archive)
    End Sub

    Private Sub fSetFarbe(ByVal Taste As Button, ByVal bAktiv As Boolean)
        Taste.BackColor = If(bAktiv, Color_MenuHover, Color_MenuButtonInaktiv)
    End Sub

    ''' <summary>
    ''' Builds a new page on every call from gMainMenu and Nr. A combination with no page, such as
    ''' Nr 0 or Nr 5 under Archive, falls through to Nothing, and fShowSeite then shows an empty
    ''' area.
    ''' </summary>
    Private Function fNeueSeite(ByVal Nr As Integer) As UserControl
        Select Case gMainMenu
            Case eHM.eHM_Konfiguration
                Select Case Nr
                    Case 1 : Return New Automaten_Definition
                    Case 2 : Return New Produkte_Definition
                    Case 3 : Return New Tastatur
                    Case 4 : Return New Touchscreen
                    Case 5 : Return New Zahlungssystem
                    Case 6 : Return New Zeitsteuerung
                    Case 7 : Return New Anzeigetexte
                    Case 8 : Return New Uebertragung
                End Select
            Case eHM.eHM_Archive
                Select Case Nr
                    Case 1 : Return New Konfigurations_Archiv
                    Case 2 : Return New Produkte_Archiv
                    Case 3 : Return New Texte_Archiv
                    Case 4 : Return New Zutaten_Archiv
                End Select
            Case eHM.eHM_Diagnose
                If Nr = 1 Then Return New Statistik
        End Select
        Return Nothing
    End Function

    ' Alte Seite verwerfen, neue Seite im Rest des Fensters anlegen (Nr 0 = keine Seite)
    Private Sub fShowSeite(ByVal Nr As Integer)
        ' The old page is disposed before the new one is built, so the two never exist side by
        ' side.
        Me.Cursor = Cursors.WaitCursor
        If AktiveSeite IsNot Nothing Then
            Me.Controls.Remove(AktiveSeite)
            AktiveSeite.Dispose()
            AktiveSeite = Nothing
        End If
        ' gSubMenu is stored even when no page results, so fSetMenu highlights the buttons to
        ' match Nr.
        gSubMenu = Nr
        ' The page fills the client area right of cTAB_POS_X and below cTAB_POS_Y, minus the
        ' status strip. For example, a client width of 1000 with cTAB_POS_X at 200 gives a page
        ' 800 wide. Both globals are set before the page is constructed.
        gTabWidth = Me.ClientSize.Width - cTAB_POS_X
        gTabHeight = Me.ClientSize.Height - cTAB_POS_Y - StatusStrip.Height
        AktiveSeite = fNeueSeite(Nr)
        If AktiveSeite IsNot Nothing Then
            Me.Controls.Add(AktiveSeite)
            AktiveSeite.SetBounds(cTAB_POS_X, cTAB_POS_Y, gTabWidth, gTabHeight)
            ' Anchoring all four sides lets the page follow later window resizes. gTabWidth and
            ' gTabHeight keep the size the page had when it was created.
            AktiveSeite.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        End If
        fSetMenu()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Choosing a main group always opens page 1 of that group.
    ''' </summary>
    Private Sub fHauptmenu(ByVal HM As eHM)
        gMainMenu = HM
        fShowSeite(1)
    End Sub

    Private Sub Button_Konfiguration_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Konfiguration.Click
        fHauptmenu(eHM.eHM_Konfiguration)
    End Sub

    Private Sub Button_Archive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Archive.Click
        fHauptmenu(eHM.eHM_Archive)
    End Sub

    Private Sub MenuItem_Diagnose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem_Diagnose.Click
        fHauptmenu(eHM.eHM_Diagnose)
    End Sub

    Private Sub MenuButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuButton1.Click, MenuButton2.Click, MenuButton3.Click, MenuButton4.Click, MenuButton5.Click, MenuButton6.Click, MenuButton7.Click, MenuButton8.Click
        ' The position of the clicked button in MenuButtons plus one is the page number, so
        ' MenuButton3 opens page 3 of the current group.
        fShowSeite(Array.IndexOf(MenuButtons, sender) + 1)
    End Sub

    ''' <summary>
    ''' gLangString must be set before the reloads, because fLoad_Auswahlen, fLoad_Zutaten and
    ''' fLoadTexte read the text column it names. The current page is then rebuilt so that it is
    ''' created with the new texts.
    ''' </summary>
    Private Sub Button_Sprache_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_German.Click, Button_French.Click, Button_English.Click
        Dim Sprache As eLanguage
        If sender Is Button_German Then
            Sprache = eLanguage.German
            gLangString = "Text_1"
        ElseIf sender Is Button_French Then
            Sprache = eLanguage.French
            gLangString = "Text_2"
        Else
            Sprache = eLanguage.English
            gLangString = "Text_3"
        End If
        gProperty.UpdateLanguage(CInt(Sprache))
        fLoad_Auswahlen()
        fLoad_Zutaten()
        fLoadTexte()
        fShowSeite(gSubMenu)
    End Sub

    Private Sub MenuItem_Pfade_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem_Pfade.Click
        ' Using disposes the path dialog once ShowDialog returns.
        Using Pfade As New Menu_Pfade
            Pfade.ShowDialog(Me)
        End Using
    End Sub

    Private Sub MenuItem_Benutzerwechsel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem_Benutzerwechsel.Click
        ' The flag is set before Show so that Popup_Login knows it was opened for a user change.
        ' This window stays open meanwhile.
        Popup_Login.bBenutzerwechsel = True
        Popup_Login.Show()
        Popup_Login.Activate()
    End Sub

    Private Sub MenuItem_Beenden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem_Beenden.Click
        ' Closing raises FormClosed, which calls Application.Exit, because the hidden start form
        ' would otherwise keep the program running.
        Me.Close()
    End Sub

    Private Sub MenuItem_Druck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem_Druck_AutomatenDefinition.Click, MenuItem_Druck_Direkttastatur.Click, MenuItem_Druck_Zehnertastatur.Click, MenuItem_Druck_Touchscreen.Click, MenuItem_Druck_Systemparameter.Click, MenuItem_Druck_ProduktionsUnterlagen.Click, MenuItem_Druck_Heizparameter.Click, MenuItem_Druck_Becherwerk.Click, MenuItem_Druck_Mahlwerk.Click, MenuItem_Druck_Dosierungen.Click
        ' Both connections are built from gDataPath on every click. Only the Dosierungen entry
        ' reads ProdG3, and all other entries read BrauG3.
        Dim BrauG3_Conn As New Devart.Data.SQLite.SQLiteConnection
        Dim ProdG3_Conn As New Devart.Data.SQLite.SQLiteConnection
        BrauG3_Conn.ConnectionString = "DataSource=" & gDataPath & "Datenbanken\BrauG3.db"
        ProdG3_Conn.ConnectionString = "DataSource=" & gDataPath & "Datenbanken\ProdG3.db"

        ' Select Case True runs the first Case whose identity test with sender is True, which
        ' picks the print function for the clicked item.
        Select Case True
            Case sender Is MenuItem_Druck_AutomatenDefinition : PrintPreviewDialog.Document = fPrintAutomatenDefinition(BrauG3_Conn)
            Case sender Is MenuItem_Druck_Direkttastatur : PrintPreviewDialog.Document = fPrintDirekttastatur(BrauG3_Conn)
            Case sender Is MenuItem_Druck_Zehnertastatur : PrintPreviewDialog.Document = fPrintZehnertastatur(BrauG3_Conn)
            Case sender Is MenuItem_Druck_Touchscreen : PrintPreviewDialog.Document = fPrintTouchscreen(BrauG3_Conn)
            Case sender Is MenuItem_Druck_Systemparameter : PrintPreviewDialog.Document = fPrintSystemparameter(BrauG3_Conn)
            Case sender Is MenuItem_Druck_ProduktionsUnterlagen : PrintPreviewDialog.Document = fPrintProduktionsUnterlagen(BrauG3_Conn)
            Case sender Is MenuItem_Druck_Heizparameter : PrintPreviewDialog.Document = fPrintHeizparameter(BrauG3_Conn)
            Case sender Is MenuItem_Druck_Becherwerk : PrintPreviewDialog.Document = fPrintBecherwerk(BrauG3_Conn)
            Case sender Is MenuItem_Druck_Mahlwerk : PrintPreviewDialog.Document = fPrintMahlwerk(BrauG3_Conn)
            Case sender Is MenuItem_Druck_Dosierungen : PrintPreviewDialog.Document = fPrintUsedDosierungen(ProdG3_Conn)
        End Select
        ' Modal, so the connections below are disposed only after the preview has been closed.
        PrintPreviewDialog.ShowDialog(Me)

        BrauG3_Conn.Dispose()
        ProdG3_Conn.Dispose()
    End Sub

End Class
