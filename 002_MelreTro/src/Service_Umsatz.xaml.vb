' Shows sales data from UM.CSV behind a PIN check, in three screen states set by SetState. When
' the control loads it shows the PIN box. Touching the box opens the footer's service keypad, and
' that keypad's OK event checks the entry; a match switches to Auslesen and invokes the get-file
' callback. LoadUmsatzTables then parses the file into the shared tables in Umastz_Tables, gives
' each FastWpfGrid a new model and switches to Anzeigen, while ShowError only swaps the label text
' and hides the table area.
Imports System.Windows.Controls
Imports FastWpfGrid

Public Class Service_Umsatz

    ''' <summary>
    ''' Takes no arguments and returns nothing, so the file itself never comes through it; the
    ''' results arrive only when LoadUmsatzTables or ShowError is called.
    ''' </summary>
    Public Delegate Sub CallbackGetUmsatzFile()

    ''' <summary>
    ''' WithEvents is needed so that assigning the footer in the constructor attaches KeypadOKPushed
    ''' to its ServiceKeypadOkPushed event.
    ''' </summary>
    Private WithEvents vFooter As Grafik_Footer
    ''' <summary>
    ''' Used only by the Grid_Reset touch handler, which sends SetUmsatz with the value 0.
    ''' </summary>
    Private vCallbackDataCmd As Telnet.CallbackDataCmd
    Private vCallbackGetUmsatzFile As CallbackGetUmsatzFile

    ''' <summary>
    ''' The order of the steps is Passwort, then Auslesen after a correct PIN, then Anzeigen after
    ''' loading; SetState maps each state to a fixed set of visible grids.
    ''' </summary>
    Private Enum eState
        Passwort
        Auslesen
        Anzeigen
    End Enum

    Private vState As eState

    Dim _Zahler_Grid As Zaehler_Grid

    Public Sub New(ByVal callbackGetUmsatzFile As CallbackGetUmsatzFile, _
                    callbackDataCmd As Telnet.CallbackDataCmd, ByRef Footer As Grafik_Footer)
        
        InitializeComponent()

        ' Assigning here, not in a later call, makes the keypad event handler active as soon as
        ' the control exists.
        vFooter = Footer

        vCallbackGetUmsatzFile = callbackGetUmsatzFile
        vCallbackDataCmd = callbackDataCmd
    End Sub

    Public Sub Init()
        ReloadTexte()
    End Sub

    ''' <summary>
    ''' Runs from Init and again at the end of LoadUmsatzTables, so the label taken from the file
    ''' and the grid headers stay current after a language change or a new load.
    ''' </summary>
    Public Sub ReloadTexte()
        TB_Reset.Text = fGetKonfText(280)

        Label_Bitte_warten.Content = fGetKonfText(282)

        Label_Umsatz_auslesen.Content = fGetText(152)
        Label_Passwort.Content = fGetText(117) + ":"
        Tab_Produkte_1.Visibility = Windows.Visibility.Visible
        Tab_Produkte_2.Visibility = Windows.Visibility.Visible

        Tab_Produkte_1.Header = fGetKonfText(34) + " 1"
        Tab_Produkte_2.Header = fGetKonfText(34) + " 2"
        Tab_Zaehler.Header = fGetKonfText(179)
        Tab_Zutaten.Header = fGetKonfText(107)

        ' Encoding.Default reads the file in the system's ANSI code page, not UTF-8; if the file
        ' is missing, the sales label keeps its previous text.
        If (IO.File.Exists(gDataPath + "FTP\Konf_Receive\UM.CSV")) Then
            LoadLabels(IO.File.ReadAllLines(gDataPath + "FTP\Konf_Receive\UM.CSV", System.Text.Encoding.Default))
        End If
        ' NotifyRefresh makes the grids redraw with the new header texts, even when their models
        ' were not replaced.
        Grid_Zaehler.NotifyRefresh()
        Grid_Produkte_1.NotifyRefresh()
        Grid_Produkte_2.NotifyRefresh()
        Grid_Zutaten.NotifyRefresh()
    End Sub

    Public Sub LoadUmsatzTables()
        Dim Table1 As New Data.DataTable
        Dim width As New Windows.GridLengthConverter
        Grid_table.Visibility = Windows.Visibility.Visible

        ' If the file is missing, the tables keep their old contents, but the state still changes
        ' to Anzeigen below.
        If (IO.File.Exists(gDataPath + "FTP\Konf_Receive\UM.CSV")) Then
            Dim lines() As String = IO.File.ReadAllLines(gDataPath + "FTP\Konf_Receive\UM.CSV", System.Text.Encoding.Default)

            ' LoadZutatenTable has to run before LoadZaehlerTable because both reset
            ' Zaehler_Col0_Width; the final value then comes from the 25 counter rows, not from
            ' the 9 ingredient rows.
            LoadZutatenTable(lines)
            LoadZaehlerTable(lines)

            Dim Row_Produkte2 As Integer

            ' The first product block starts at line index 35; its return value is where the
            ' second block begins.
            Row_Produkte2 = LoadProdukteTable1(lines, 35)
            Row_Produkte2 = LoadProdukteTable2(lines, Row_Produkte2)
        End If

        ReloadTexte()

        SetState(eState.Anzeigen)

    End Sub

    ''' <summary>
    ''' SetState is not called here, so every grid other than Grid_table keeps the visibility of the
    ''' current state, for example the busy grids of Auslesen.
    ''' </summary>
    Public Sub ShowError()
        Label_Umsatz.Content = fGetText(5)

        Grid_table.Visibility = Windows.Visibility.Collapsed
    End Sub

    Private Sub LoadLabels(ByVal lines() As String)
        Dim items() As String
        ' Takes the seventh ';'-field of line index 2; the file needs at least three lines, and
        ' that line needs at least seven fields.
        items = lines(2).Split(";")

        Label_Umsatz.Content = fGetText(174) + fGetText(257) + ": " + items(6)
    End Sub

    Private Sub LoadZaehlerTable(ByVal lines() As String)
        Dim items() As String
        Dim col As Integer
        Dim rowindex As Integer

        Umastz_Tables.Zaehler_Table.Columns.Clear()
        Umastz_Tables.Zaehler_Table.Rows.Clear()
        For col = 0 To 5
            Umastz_Tables.Zaehler_Table.Columns.Add("Col_" + col.ToString, Type.GetType("System.String"))
        Next

        Umastz_Tables.Zaehler_Col0_Width = 0

        ' Reads 25 rows from line indexes 7 to 31, so the file must have at least 32 lines and
        ' each row at least five fields.
        For rowindex = 0 To 24
            items = lines(rowindex + 7).Split(";")

            ' Rows.Add with one value puts rowindex into Col_0; the assignment just below
            ' overwrites it, and Rows(rowindex) is this new row because the table was cleared
            ' above.
            Umastz_Tables.Zaehler_Table.Rows.Add(rowindex)
            If items(0).Length > Umastz_Tables.Zaehler_Col0_Width Then
                Umastz_Tables.Zaehler_Col0_Width = items(0).Length
            End If

            Umastz_Tables.Zaehler_Table.Rows(rowindex).Item("Col_0") = items(0)
            ' Field 1 is skipped, so table columns 1 to 3 come from file fields 2 to 4.
            Umastz_Tables.Zaehler_Table.Rows(rowindex).Item("Col_1") = items(2)
            Umastz_Tables.Zaehler_Table.Rows(rowindex).Item("Col_2") = items(3)
            Umastz_Tables.Zaehler_Table.Rows(rowindex).Item("Col_3") = items(4)
            ' A row with only five fields leaves Col_5 unset as well as Col_4 empty, because the
            ' inner check is reached only when field 5 exists.
            If items.Count < 6 Then
                Umastz_Tables.Zaehler_Table.Rows(rowindex).Item("Col_4") = ""
            Else
                Umastz_Tables.Zaehler_Table.Rows(rowindex).Item("Col_4") = items(5)
                If items.Count < 7 Then
                    Umastz_Tables.Zaehler_Table.Rows(rowindex).Item("Col_5") = ""
                Else
                    Umastz_Tables.Zaehler_Table.Rows(rowindex).Item("Col_5") = items(6)
                End If
            End If
        Next

        Grid_Zaehler.Model = New Zaehler_Grid
        ' One extra row height is added for the header, plus 4; for example, 25 rows give 26 row
        ' heights plus 4.
        Grid_Zaehler.Height = Grid_Zaehler.GetRowHeight(False, False) * (Umastz_Tables.Zaehler_Table.Rows.Count + 1) + 4
    End Sub

    Private Function LoadProdukteTable1(ByVal lines() As String, ByVal startRows As Integer) As Integer
        Dim items() As String
        Dim col As Integer
        Dim rowIndex As Integer

        Umastz_Tables.Produkte1_Table.Columns.Clear()
        Umastz_Tables.Produkte1_Table.Rows.Clear()
        For col = 0 To 11
            Umastz_Tables.Produkte1_Table.Columns.Add("Col_" + col.ToString, Type.GetType("System.String"))
        Next

        rowIndex = 0
        ' Rows are read until the first empty line. Every non-empty line needs at least 13 fields,
        ' because field 12 is read without a check.
        While lines(rowIndex + startRows) <> ""
            items = lines(rowIndex + startRows).Split(";")
            Umastz_Tables.Produkte1_Table.Rows.Add(rowIndex)
            Umastz_Tables.Produkte1_Table.Rows(rowIndex).Item("Col_0") = items(0)
            Umastz_Tables.Produkte1_Table.Rows(rowIndex).Item("Col_1") = items(1)
            ' Field 2 is skipped here, so columns 2 to 11 take fields 3 to 12.
            Umastz_Tables.Produkte1_Table.Rows(rowIndex).Item("Col_2") = items(3)
            Umastz_Tables.Produkte1_Table.Rows(rowIndex).Item("Col_3") = items(4)
            Umastz_Tables.Produkte1_Table.Rows(rowIndex).Item("Col_4") = items(5)
            Umastz_Tables.Produkte1_Table.Rows(rowIndex).Item("Col_5") = items(6)
            Umastz_Tables.Produkte1_Table.Rows(rowIndex).Item("Col_6") = items(7)
            Umastz_Tables.Produkte1_Table.Rows(rowIndex).Item("Col_7") = items(8)
            Umastz_Tables.Produkte1_Table.Rows(rowIndex).Item("Col_8") = items(9)
            Umastz_Tables.Produkte1_Table.Rows(rowIndex).Item("Col_9") = items(10)
            Umastz_Tables.Produkte1_Table.Rows(rowIndex).Item("Col_10") = items(11)
            Umastz_Tables.Produkte1_Table.Rows(rowIndex).Item("Col_11") = items(12)

            rowIndex = rowIndex + 1
        End While


        Grid_Produkte_1.Model = New Produkte1_Grid
        ' Two extra row heights are added here, unlike the one extra in the counter and ingredient
        ' grids.
        Grid_Produkte_1.Height = Grid_Produkte_1.GetRowHeight(False, False) * (Umastz_Tables.Produkte1_Table.Rows.Count + 2) + 4

        ' This skips the empty line and three more; for example, 10 rows at indexes 35 to 44 with
        ' an empty line at 45 return 49.
        Return startRows + rowIndex + 4
    End Function

    Private Function LoadProdukteTable2(ByVal lines() As String, ByVal startRows As Integer) As Integer
        Dim items() As String
        Dim col As Integer
        Dim rowIndex As Integer

        Umastz_Tables.Produkte2_Table.Columns.Clear()
        Umastz_Tables.Produkte2_Table.Rows.Clear()
        For col = 0 To 11
            Umastz_Tables.Produkte2_Table.Columns.Add("Col_" + col.ToString, Type.GetType("System.String"))
        Next

        rowIndex = 0
        ' Unlike block 1, this block runs to the end of the file, so empty lines are not a stop
        ' mark and are read as rows.
        While rowIndex + startRows < lines.Count
            items = lines(rowIndex + startRows).Split(";")
            Umastz_Tables.Produkte2_Table.Rows.Add(rowIndex)
            Umastz_Tables.Produkte2_Table.Rows(rowIndex).Item("Col_0") = items(0)
            Umastz_Tables.Produkte2_Table.Rows(rowIndex).Item("Col_1") = items(1)
            Umastz_Tables.Produkte2_Table.Rows(rowIndex).Item("Col_2") = items(3)
            Umastz_Tables.Produkte2_Table.Rows(rowIndex).Item("Col_3") = items(4)
            Umastz_Tables.Produkte2_Table.Rows(rowIndex).Item("Col_4") = items(5)
            Umastz_Tables.Produkte2_Table.Rows(rowIndex).Item("Col_5") = items(6)
            Umastz_Tables.Produkte2_Table.Rows(rowIndex).Item("Col_6") = items(7)
            Umastz_Tables.Produkte2_Table.Rows(rowIndex).Item("Col_7") = items(8)
            Umastz_Tables.Produkte2_Table.Rows(rowIndex).Item("Col_8") = items(9)
            Umastz_Tables.Produkte2_Table.Rows(rowIndex).Item("Col_9") = items(10)
            Umastz_Tables.Produkte2_Table.Rows(rowIndex).Item("Col_10") = items(11)
            Umastz_Tables.Produkte2_Table.Rows(rowIndex).Item("Col_11") = items(12)

            rowIndex += 1
        End While

        Grid_Produkte_2.Model = New Produkte2_Grid
        Grid_Produkte_2.Height = Grid_Produkte_2.GetRowHeight(False, False) * (Umastz_Tables.Produkte2_Table.Rows.Count + 2) + 4

        ' The returned index is startRows plus 2, whatever number of rows was read.
        Return startRows + 2
    End Function

    Private Sub LoadZutatenTable(ByVal lines() As String)
        Dim items() As String
        Dim col As Integer
        Dim rowindex As Integer

        Umastz_Tables.Zutaten_Table.Columns.Clear()
        Umastz_Tables.Zutaten_Table.Rows.Clear()
        For col = 0 To 2
            Umastz_Tables.Zutaten_Table.Columns.Add("Col_" + col.ToString, Type.GetType("System.String"))
        Next

        Umastz_Tables.Zaehler_Col0_Width = 0

        ' Reads the same line indexes 7 to 15 as the counter rows, but takes fields 8, 9 and 11
        ' from them.
        For rowindex = 0 To 8
            items = lines(rowindex + 7).Split(";")

            Umastz_Tables.Zutaten_Table.Rows.Add(rowindex)
            If items(0).Length > Umastz_Tables.Zaehler_Col0_Width Then
                Umastz_Tables.Zaehler_Col0_Width = items(0).Length
            End If

            ' A cell whose field is missing is left unset instead of being set to an empty string
            ' as the counter table does.
            If items.Length > 8 Then
                Umastz_Tables.Zutaten_Table.Rows(rowindex).Item("Col_0") = items(8)
            End If
            If items.Length > 9 Then
                Umastz_Tables.Zutaten_Table.Rows(rowindex).Item("Col_1") = items(9)
            End If
            If items.Length > 11 Then
                Umastz_Tables.Zutaten_Table.Rows(rowindex).Item("Col_2") = items(11)
            End If
        Next

        Grid_Zutaten.Model = New Zutaten_Grid
        Grid_Zutaten.Height = Grid_Zutaten.GetRowHeight(False, False) * (Umastz_Tables.Zutaten_Table.Rows.Count + 1) + 4
    End Sub

    ''' <summary>
    ''' Grid_Reset is collapsed in every one of the three states, so its touch handler fires only if
    ''' something else makes it visible.
    ''' </summary>
    Private Sub SetState(ByVal state As eState)

        vState = state

        If vState = eState.Passwort Then
            Grid_Passwort.Visibility = Windows.Visibility.Visible
            Grid_Umsatz_auslesen.Visibility = Windows.Visibility.Collapsed
            Grid_Bitte_Warten.Visibility = Windows.Visibility.Collapsed
            Grid_Busy.Visibility = Windows.Visibility.Collapsed
            Grid_Umsatz_Label.Visibility = Windows.Visibility.Collapsed
            Grid_table.Visibility = Windows.Visibility.Collapsed
            Grid_Reset.Visibility = Windows.Visibility.Collapsed

            ' Resets the box to a placeholder, so a wrong-PIN error text or an earlier entry does
            ' not stay there.
            TextBox_Passwort.Text = "****"

        ElseIf vState = eState.Auslesen Then
            Grid_Passwort.Visibility = Windows.Visibility.Collapsed
            Grid_Umsatz_auslesen.Visibility = Windows.Visibility.Visible
            Grid_Bitte_Warten.Visibility = Windows.Visibility.Visible
            Grid_Busy.Visibility = Windows.Visibility.Visible
            Grid_Umsatz_Label.Visibility = Windows.Visibility.Collapsed
            Grid_table.Visibility = Windows.Visibility.Collapsed
            Grid_Reset.Visibility = Windows.Visibility.Collapsed

        ElseIf vState = eState.Anzeigen Then
            Grid_Passwort.Visibility = Windows.Visibility.Collapsed
            Grid_Umsatz_auslesen.Visibility = Windows.Visibility.Collapsed
            Grid_Bitte_Warten.Visibility = Windows.Visibility.Collapsed
            Grid_Busy.Visibility = Windows.Visibility.Collapsed
            Grid_Umsatz_Label.Visibility = Windows.Visibility.Visible

            Grid_table.Visibility = Windows.Visibility.Visible
            Grid_Reset.Visibility = Windows.Visibility.Collapsed

        End If

    End Sub

    Private Sub Service_Umsatz_Loaded(ByVal sender As Object, ByVal e As System.Windows.RoutedEventArgs) Handles Me.Loaded
        SetState(eState.Passwort)
    End Sub

    Private Sub Grid_Reset_PreviewTouchDown(sender As Object, e As Windows.Input.TouchEventArgs) Handles Grid_Reset.PreviewTouchDown
        ' Sends the SetUmsatz command with the value 0 through the host's telnet callback. It does
        ' not change the state or reload the tables.
        vCallbackDataCmd.Invoke(Telnet.eDataCmd.SetUmsatz, 0)

    End Sub

    Private Sub TextBox_Passwort_PreviewTouchDown(ByVal sender As Object, ByVal e As System.Windows.Input.TouchEventArgs) Handles TextBox_Passwort.PreviewTouchDown

        vFooter.ShowServiceKeypad()
        ' The keypad must be shown first so that Keypad_Content holds a Service_Keypad; otherwise
        ' CType throws. The text box is passed as the target and comes back as the sender of the
        ' OK event.
        CType(vFooter.Keypad_Content.Content, Service_Keypad).ShowValue(0, 0, 999999, TextBox_Passwort)
    End Sub

    Private Sub KeypadOKPushed(ByVal Result As String, ByVal sender As System.Object) Handles vFooter.ServiceKeypadOkPushed

        ' Every OK press on the footer keypad arrives here. Comparing the exact type and then the
        ' instance lets through only this control's PIN box.
        If sender.GetType = GetType(TextBox) Then
            If CType(sender, TextBox).Equals(TextBox_Passwort) Then
                ' Only the PIN of the setting Umsatz_Pin (default 0000) moves on to reading. Any other
                ' input puts the error text in the box and stays in Passwort.
                If Result = My.Settings.Umsatz_Pin Then

                    ' The state changes before the callback is invoked, so the wait and busy grids
                    ' are visible while the file is fetched. The comparison is between strings, so
                    ' an entry of 0 does not match a setting of 0000.
                    SetState(eState.Auslesen)
                    vCallbackGetUmsatzFile.Invoke()
                Else
                    TextBox_Passwort.Text = fGetText(5)

                End If

                Return
            End If

        End If

    End Sub


End Class
