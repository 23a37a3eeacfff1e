''' <summary>
''' Serves as the application's login dialog and its start-up setup. The constructor sets the data
''' and work paths and the SQLite connection strings, copies Language and Login from a leftover
''' Konfigurator_alt.db into the current property table and deletes that file, chooses the text
''' column from the stored language, and loads the shared text table and other data. When the form
''' is activated, the stored Login decides whether it hides itself and shows Hauptform straight
''' away; the bChange flag, set through bBenutzerwechsel, turns that check off. A matching user name
''' and password pair sets gLogin, saves it in the property table and shows Hauptform again. Every
''' caption and message is read from gKonfTexteTable by row index, in the column named by
''' gLangString.
''' </summary>
Public Class Popup_Login

    ''' <summary>
    ''' Only row 0 of the property table is read here, for the Language and Login columns, and the
    ''' same values are written back through UpdateLanguage and UpdateLogin.
    ''' </summary>
    Private gProperty As DataSet_KonfiguratorTableAdapters.T_Konfigurator_PropertyTableAdapter = New DataSet_KonfiguratorTableAdapters.T_Konfigurator_PropertyTableAdapter
    Private T_KonfTexteTableAdapter As DataSet_KonfiguratorTableAdapters.T_KonfTexteTableAdapter = New DataSet_KonfiguratorTableAdapters.T_KonfTexteTableAdapter ' Schnittstelle für Textdaten
    ''' <summary>
    ''' While this is True, Activated skips the stored-login check, so the dialog stays open instead
    ''' of jumping to Hauptform.
    ''' </summary>
    Private bChange As Boolean = False


    ''' <summary>
    ''' Initialisierung des Popups
    ''' </summary>
    ''' <remarks>Die Initialisierung setzt benötigte Verzeichnisse
    ''' und initialisiert die Applikationseinstellungen.
    ''' </remarks>
    Public Sub New()
        Dim MyLanguage As Integer
        Dim MyLogin As Integer
        ' This second adapter is pointed at the old database file, so the old values can be read
        ' while gProperty writes them into the current database.
        Dim s As New BrineTix.DataSet_KonfiguratorTableAdapters.T_Konfigurator_PropertyTableAdapter
        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()
        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
        ' Pfadeinsollung Data-Pfad
        gDataPath = System.Environment.GetFolderPath(System.Environment.SpecialFolder.CommonDocuments) & "\Valrivan\Konfigurator\"
        ' Pfadeinstellung Workpfad
        gWorkPath = IO.Path.GetDirectoryName(Application.ExecutablePath) & "\"
        ' Verbindungseinstellung
        My.Settings.Item("Connection_Konfigurator") = "Data Source=" & gDataPath & "Datenbanken\Konfigurator.db"
        ' These strings are set before the data loads below, which depend on them.
        My.Settings.Item("Connection_BrauG3") = "Data Source=" & gDataPath & "Datenbanken\BrauG3.db"
        My.Settings.Item("Connection_TexteArchiv") = "Data Source=" & gDataPath & "Archive\Texte\Texte_Archiv.db"

        ' Alte Datenbank aktualisieren
        If IO.File.Exists(gDataPath & "Datenbanken\Konfigurator_alt.db") Then
            Using sqlConnection1 As New Devart.Data.SQLite.SQLiteConnection
                sqlConnection1.ConnectionString = "DataSource=" & gDataPath & "Datenbanken\Konfigurator_alt.db"
                s.Connection = sqlConnection1
                ' GetData runs twice here, and each call reads only the first row.
                MyLanguage = CInt(s.GetData().Rows(0).Item("Language"))
                MyLogin = CInt(s.GetData().Rows(0).Item("Login"))
                gProperty.UpdateLanguage(CInt(MyLanguage))
                gProperty.UpdateLogin(CInt(MyLogin))
            End Using
            ' Pooled connections are cleared first so that none still holds the old file open when
            ' it is deleted.
            Devart.Data.SQLite.SQLiteConnection.ClearAllPools(True)
            System.IO.File.Delete(gDataPath & "Datenbanken\Konfigurator_alt.db")
        End If

        ' Spracheinstellung aus Konfigurator-Datenbank laden
        MyLanguage = CInt(gProperty.GetData().Rows(0).Item("Language"))
        ' A stored 0 selects Text_1, a 1 selects Text_2, and any other value, for example 5, falls
        ' back to Text_3.
        If MyLanguage = 0 Then
            gLangString = "Text_1"
        ElseIf MyLanguage = 1 Then
            gLangString = "Text_2"
        Else
            gLangString = "Text_3"
        End If

        ' The table is loaded once here, and every later text lookup indexes its rows by number.
        gKonfTexteTable = Me.T_KonfTexteTableAdapter.GetData()


        ' Anzeigetexte laden
        fLoad_Auswahlen()
        fLoad_Zutaten()
        fDatenbanken_Update()
        fKonfigurations_Update()

        'Konf. Archiv laden
        fLoadKonfArchiv()

    End Sub

    ''' <summary>
    ''' Activated fires each time the form becomes active, so the fields are cleared and the texts
    ''' are reloaded on every return to the dialog.
    ''' </summary>
    Private Sub Popup_Login_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Nur anzeigen beim Start
        If Not bChange Then
            ' Wenn sich Benutzer vorher angemeldet hatte soll Popup übersprungen werden
            ' Wenn gelöst soll immer Popup angezeigt werden
            gLogin = CType(gProperty.GetData().Rows(0).Item("Login"), eLogin)
            ' Only these six roles count as logged in. Any other stored value keeps the dialog
            ' visible.
            If (gLogin = eLogin.Administrator) Or (gLogin = eLogin.Fabrikation) Or (gLogin = eLogin.Operateur) Or (gLogin = eLogin.Techniker) Or (gLogin = eLogin.Techniker_Midanor) Or (gLogin = eLogin.Kunde) Then
                Me.Hide()
                Hauptform.Show()
                Hauptform.Focus()
            End If
        End If
        TextBox_Benutzernamen.Text = ""
        TextBox_Passwort.Text = ""
        fLoadLoginTexte()
    End Sub


    Private Sub Button_Anmelden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Anmelden.Click
        Dim sBenutzername As String = TextBox_Benutzernamen.Text
        Dim sPasswort As String = TextBox_Passwort.Text
        ' The pairs are checked in order and the first match wins. For the user name "Techniker",
        ' the Techniker_Midanor branch is reached only when the first Techniker password did not
        ' match.
        If sBenutzername = "Administrator" And sPasswort = "<PASSWORT_ADMINISTRATOR>" Then
            gLogin = eLogin.Administrator
            gProperty.UpdateLogin(CInt(gLogin))
            Me.Hide()
            ' The main form is disposed before Show is called, so it is rebuilt after the login
            ' changes.
            Hauptform.Dispose()
            Hauptform.Show()
            Hauptform.Focus()
        ElseIf sBenutzername = "Fabrikation" And sPasswort = "<PASSWORT_FABRIKATION>" Then
            gLogin = eLogin.Fabrikation
            gProperty.UpdateLogin(CInt(gLogin))
            Me.Hide()
            Hauptform.Dispose()
            Hauptform.Show()
            Hauptform.Focus()
        ElseIf sBenutzername = "Techniker" And sPasswort = "<PASSWORT_TECHNIKER>" Then
            gLogin = eLogin.Techniker
            gProperty.UpdateLogin(CInt(gLogin))
            Me.Hide()
            Hauptform.Dispose()
            Hauptform.Show()
            Hauptform.Focus()
        ElseIf sBenutzername = "Techniker" And sPasswort = "<PASSWORT_TECHNIKER_LEOMAT>" Then
            gLogin = eLogin.Techniker_Midanor
            gProperty.UpdateLogin(CInt(gLogin))
            Me.Hide()
            Hauptform.Dispose()
            Hauptform.Show()
            Hauptform.Focus()
        ElseIf sBenutzername = "Operator" And sPasswort = "<PASSWORT_OPERATOR>" Then
            gLogin = eLogin.Operateur
            gProperty.UpdateLogin(CInt(gLogin))
            Me.Hide()
            Hauptform.Dispose()
            Hauptform.Show()
            Hauptform.Focus()
        ElseIf sBenutzername = "Kunde" And sPasswort = "<PASSWORT_KUNDE>" Then
            gLogin = eLogin.Kunde
            gProperty.UpdateLogin(CInt(gLogin))
            Me.Hide()
            Hauptform.Dispose()
            Hauptform.Show()
            Hauptform.Focus()
        Else
            ' 158:Achtung!; 192:Falsches Passwort oder Benutzername!
            MsgBox(gKonfTexteTable.Rows(192).Item(gLangString).ToString(), MsgBoxStyle.Critical, gKonfTexteTable.Rows(158).Item(gLangString).ToString())
        End If

    End Sub


    Private Sub Button_Abbrechen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Abbrechen.Click
        ' Nach Logout (Breu-Taste) und abbrechen nicht die Hauptform verlassen
        ' Nach Start und abbrechen Programm beenden
        gLogin = CType(gProperty.GetData().Rows(0).Item("Login"), eLogin)
        If (gLogin = eLogin.Administrator) Or (gLogin = eLogin.Fabrikation) Or (gLogin = eLogin.Operateur) Or (gLogin = eLogin.Techniker) Or (gLogin = eLogin.Techniker_Midanor) Or (gLogin = eLogin.Kunde) Then
            Me.Hide()
            Hauptform.Show()
            Hauptform.Focus()
        Else
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Sets every visible text on the dialog from the current language column and always returns 1.
    ''' </summary>
    Public Function fLoadLoginTexte() As Integer

        ' 116:Valrivan Konfigurator; 190:Anmeldung
        Me.Text = gKonfTexteTable.Rows(116).Item(gLangString).ToString() + " - " + gKonfTexteTable.Rows(190).Item(gLangString).ToString()
        ' 188:Benutzername:; 189:Passwort:
        Me.Label_Benutzer.Text = gKonfTexteTable.Rows(188).Item(gLangString).ToString()
        Me.Label_Passwort.Text = gKonfTexteTable.Rows(189).Item(gLangString).ToString()
        ' 187:Bitte melden Sie sich mit ihrem Benutzernamen und Passwort an.
        Me.RichTextBox_Anmeldung.Text = gKonfTexteTable.Rows(187).Item(gLangString).ToString()
        ' 112:Abbrechen; 191:Anmelden
        Me.Button_Abbrechen.Text = gKonfTexteTable.Rows(112).Item(gLangString).ToString()
        Me.Button_Anmelden.Text = gKonfTexteTable.Rows(191).Item(gLangString).ToString()
        Return 1
    End Function

    ''' <summary>
    ''' Lets the caller mark a user change, which stops Activated from skipping the dialog.
    ''' </summary>
    Public Property bBenutzerwechsel() As Boolean
        Get
            Return bChange
        End Get
        Set(ByVal value As Boolean)
            bChange = value
        End Set
    End Property

End Class
