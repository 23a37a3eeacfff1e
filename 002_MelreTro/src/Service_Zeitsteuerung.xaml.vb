' Service page for a weekly time control. For each weekday it shows a FreiNacht on time, a
' FreiNacht off time and a Spuel flag, plus one Spuel time of day, and it sends every edit through
' the Telnet data-command callback. The constructor builds two Service_Parameter controls. Init
' then loads the FreiNacht times and Spuel flags from T_TimeControl, the Spuel time and grid
' visibility from parameters 79 and 71, and all label texts. Touching a time box opens the
' footer's service keypad, whose OK event returns to KeypadOKPushed; Spuel checkboxes send their
' state directly on touch. Times are HHMM integers, and outgoing values add a weekday index times
' 65536 and a target number times 16777216.
Imports System.Data.Common
Imports System.Threading.Thread


Public Class Service_Zeitsteuerung
    ''' <summary>
    ''' Size of vPars and the bound of the loop in LoadTexte; raising it needs matching constructor
    ''' code, or that loop reaches an element that is Nothing.
    ''' </summary>
    Const cANZ_PARS As Integer = 2 'Anzahl der Parameter
    ''' <summary>
    ''' WithEvents lets KeypadOKPushed handle the footer's ServiceKeypadOkPushed event; the touch
    ''' handlers also use this footer to open the keypad.
    ''' </summary>
    Private WithEvents vFooter As Grafik_Footer
    Private vPars(cANZ_PARS - 1) As Service_Parameter
    Private Farbe(4) As Windows.Media.SolidColorBrush
    ''' <summary>
    ''' Every change leaves this page through this delegate, as a command kind plus one packed
    ''' Double value.
    ''' </summary>
    Private vCallbackDataCmd As Telnet.CallbackDataCmd
    '---------------------------------------------------------------------------

    Public Sub New(ByVal callbackDataCmd As Telnet.CallbackDataCmd, ByRef Footer As Grafik_Footer)

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
        Me.vFooter = Footer 'Funktionstasten
        ' The callback is stored before the parameter controls are built, because they receive it
        ' as a constructor argument.
        Me.vCallbackDataCmd = callbackDataCmd
        'Create Parameters

        vPars(0) = New Service_Parameter(59, False, Me.vCallbackDataCmd, Me.vFooter, 60)
        ' Each parameter control goes into its own grid. The second one sits in
        ' GridParameterSpuelen, whose visibility is tied to parameter 71 just below.
        Me.GridParameter.Children.Add(vPars(0))
        vPars(1) = New Service_Parameter(152, False, Me.vCallbackDataCmd, Me.vFooter, -1)
        Me.GridParameterSpuelen.Children.Add(vPars(1))
        ' A nonzero value of parameter 71 shows the Spuel parameter grid and zero collapses it.
        ' LoadSpuelTable applies the same rule again, so a later Init picks up a changed value.
        If fGetParValue(71) Then
            Me.GridParameterSpuelen.Visibility = Windows.Visibility.Visible
        Else
            Me.GridParameterSpuelen.Visibility = Windows.Visibility.Collapsed
        End If
    End Sub


    '---------------------------------------------------------------------------

    Public Sub Init()
        'Load the data from database
        Me.LoadFreiNachtTable()
        ' All three loaders are independent of one another; a database failure in the first does
        ' not stop the others.
        Me.LoadSpuelTable()
        ' LoadTexte also refreshes the texts of both parameter controls, which exist once the
        ' constructor has run.
        Me.LoadTexte()
    End Sub


    '---------------------------------------------------------------------------

    Public Sub ReloadTexte()
        ' Refreshes only the labels, without reading T_TimeControl or parameters 79 and 71 again.
        Me.LoadTexte()
    End Sub

    '---------------------------------------------------------------------------

    Private Sub LoadFreiNachtTable()
        ' If GetData fails, ErrorHandler is called and the table stays the empty one created on
        ' the next line. The method then returns without filling the time boxes.
        Dim tTimeControlTableAdapter As New MelreTro.DataSet_BrauG3TableAdapters.T_TimeControlTableAdapter()
        Dim tTimeControlDataTable As New DataSet_BrauG3.T_TimeControlDataTable()
        ' Row index 0 is Monday and 6 is Sunday, so the table must hold at least seven rows in
        ' that order.
        Dim lIterator As UInt32 = 0

        'Use Try Catch Block to handle exceptions properly
        Try
            'Fill Data
            tTimeControlDataTable = tTimeControlTableAdapter.GetData()

        Catch ex As Exception
            ' The three arguments name the database file, the table and a context label for the
            ' report.
            ErrorHandler("BrauG3.db", "T_TimeControl", "Load_Zeiten")
            ' Leaving here keeps whatever text the time boxes held before, and the two objects are
            ' not disposed on this path.
            Exit Sub
        End Try

        ' Rows are read by fixed position; the row order alone decides which weekday gets which
        ' times.
        lIterator = 0
        'Load Montag
        Me.TextBoxFreiNachtMontagMinuteOn.Text = Format(tTimeControlDataTable.Rows(lIterator)("TimeOn") Mod 100, "00")
        ' The hour is derived from the minute box just written, so the minute line must come
        ' first. For TimeOn 2215, minute = 2215 Mod 100 = 15, and hour = (2215 - 15) / 100 = 22,
        ' shown as "22".
        Me.TextBoxFreiNachtMontagStundeOn.Text = Format((tTimeControlDataTable.Rows(lIterator)("TimeOn") - CInt(Me.TextBoxFreiNachtMontagMinuteOn.Text)) / 100, "00")
        ' TimeOff is split the same way. For 630, minute "30" and hour (630 - 30) / 100 = 6,
        ' formatted "06".
        Me.TextBoxFreiNachtMontagMinuteOff.Text = Format(tTimeControlDataTable.Rows(lIterator)("TimeOff") Mod 100, "00")
        Me.TextBoxFreiNachtMontagStundeOff.Text = Format((tTimeControlDataTable.Rows(lIterator)("TimeOff") - CInt(Me.TextBoxFreiNachtMontagMinuteOff.Text)) / 100, "00")
        'Load Dienstag
        lIterator += 1
        ' Row 1 is Tuesday, and this index matches the 65536 added for Tuesday in KeypadOKPushed.
        ' Each later row adds another 65536 there.
        Me.TextBoxFreiNachtDienstagMinuteOn.Text = Format(tTimeControlDataTable.Rows(lIterator)("TimeOn") Mod 100, "00")
        Me.TextBoxFreiNachtDienstagStundeOn.Text = Format((tTimeControlDataTable.Rows(lIterator)("TimeOn") - CInt(Me.TextBoxFreiNachtDienstagMinuteOn.Text)) / 100, "00")
        Me.TextBoxFreiNachtDienstagMinuteOff.Text = Format(tTimeControlDataTable.Rows(lIterator)("TimeOff") Mod 100, "00")
        Me.TextBoxFreiNachtDienstagStundeOff.Text = Format((tTimeControlDataTable.Rows(lIterator)("TimeOff") - CInt(Me.TextBoxFreiNachtDienstagMinuteOff.Text)) / 100, "00")
        'Load Mittwoch
        lIterator += 1
        ' Row 2 (Wednesday) corresponds to 131072 = 2 * 65536 in the send code.
        Me.TextBoxFreiNachtMittwochMinuteOn.Text = Format(tTimeControlDataTable.Rows(lIterator)("TimeOn") Mod 100, "00")
        Me.TextBoxFreiNachtMittwochStundeOn.Text = Format((tTimeControlDataTable.Rows(lIterator)("TimeOn") - CInt(Me.TextBoxFreiNachtMittwochMinuteOn.Text)) / 100, "00")
        Me.TextBoxFreiNachtMittwochMinuteOff.Text = Format(tTimeControlDataTable.Rows(lIterator)("TimeOff") Mod 100, "00")
        Me.TextBoxFreiNachtMittwochStundeOff.Text = Format((tTimeControlDataTable.Rows(lIterator)("TimeOff") - CInt(Me.TextBoxFreiNachtMittwochMinuteOff.Text)) / 100, "00")
        'Load Donnerstag
        lIterator += 1
        ' Row 3 (Thursday) corresponds to 196608 = 3 * 65536.
        Me.TextBoxFreiNachtDonnerstagMinuteOn.Text = Format(tTimeControlDataTable.Rows(lIterator)("TimeOn") Mod 100, "00")
        Me.TextBoxFreiNachtDonnerstagStundeOn.Text = Format((tTimeControlDataTable.Rows(lIterator)("TimeOn") - CInt(Me.TextBoxFreiNachtDonnerstagMinuteOn.Text)) / 100, "00")
        Me.TextBoxFreiNachtDonnerstagMinuteOff.Text = Format(tTimeControlDataTable.Rows(lIterator)("TimeOff") Mod 100, "00")
        Me.TextBoxFreiNachtDonnerstagStundeOff.Text = Format((tTimeControlDataTable.Rows(lIterator)("TimeOff") - CInt(Me.TextBoxFreiNachtDonnerstagMinuteOff.Text)) / 100, "00")
        'Load Freitag
        lIterator += 1
        ' Row 4 (Friday) corresponds to 262144 = 4 * 65536.
        Me.TextBoxFreiNachtFreitagMinuteOn.Text = Format(tTimeControlDataTable.Rows(lIterator)("TimeOn") Mod 100, "00")
        Me.TextBoxFreiNachtFreitagStundeOn.Text = Format((tTimeControlDataTable.Rows(lIterator)("TimeOn") - CInt(Me.TextBoxFreiNachtFreitagMinuteOn.Text)) / 100, "00")
        Me.TextBoxFreiNachtFreitagMinuteOff.Text = Format(tTimeControlDataTable.Rows(lIterator)("TimeOff") Mod 100, "00")
        Me.TextBoxFreiNachtFreitagStundeOff.Text = Format((tTimeControlDataTable.Rows(lIterator)("TimeOff") - CInt(Me.TextBoxFreiNachtFreitagMinuteOff.Text)) / 100, "00")
        'Load Samstag
        lIterator += 1
        ' Row 5 (Saturday) corresponds to 327680 = 5 * 65536.
        Me.TextBoxFreiNachtSamstagMinuteOn.Text = Format(tTimeControlDataTable.Rows(lIterator)("TimeOn") Mod 100, "00")
        Me.TextBoxFreiNachtSamstagStundeOn.Text = Format((tTimeControlDataTable.Rows(lIterator)("TimeOn") - CInt(Me.TextBoxFreiNachtSamstagMinuteOn.Text)) / 100, "00")
        Me.TextBoxFreiNachtSamstagMinuteOff.Text = Format(tTimeControlDataTable.Rows(lIterator)("TimeOff") Mod 100, "00")
        Me.TextBoxFreiNachtSamstagStundeOff.Text = Format((tTimeControlDataTable.Rows(lIterator)("TimeOff") - CInt(Me.TextBoxFreiNachtSamstagMinuteOff.Text)) / 100, "00")
        'Load Sonntag
        lIterator += 1
        ' Row 6 (Sunday) is the last row read, corresponding to 393216 = 6 * 65536.
        Me.TextBoxFreiNachtSonntagMinuteOn.Text = Format(tTimeControlDataTable.Rows(lIterator)("TimeOn") Mod 100, "00")
        Me.TextBoxFreiNachtSonntagStundeOn.Text = Format((tTimeControlDataTable.Rows(lIterator)("TimeOn") - CInt(Me.TextBoxFreiNachtSonntagMinuteOn.Text)) / 100, "00")
        Me.TextBoxFreiNachtSonntagMinuteOff.Text = Format(tTimeControlDataTable.Rows(lIterator)("TimeOff") Mod 100, "00")
        Me.TextBoxFreiNachtSonntagStundeOff.Text = Format((tTimeControlDataTable.Rows(lIterator)("TimeOff") - CInt(Me.TextBoxFreiNachtSonntagMinuteOff.Text)) / 100, "00")

        'Garbage collector
        tTimeControlTableAdapter.Dispose()
        ' The adapter and table are released only after every text box has been filled from the
        ' rows.
        tTimeControlDataTable.Dispose()
    End Sub


    '---------------------------------------------------------------------------

    Private Sub LoadSpuelTable()
        ' Reads the same T_TimeControl table as LoadFreiNachtTable, but only its SpuelungOn column
        ' is used here.
        Dim tTimeControlTableAdapter As New MelreTro.DataSet_BrauG3TableAdapters.T_TimeControlTableAdapter()
        Dim tTimeControlDataTable As New DataSet_BrauG3.T_TimeControlDataTable()
        ' Weekday row index with the same order, Monday = 0 through Sunday = 6, as the FreiNacht
        ' loader.
        Dim lIterator As UInt32 = 0

        'Use Try Catch Block to handle exceptions properly
        Try
            'Fill Data
            tTimeControlDataTable = tTimeControlTableAdapter.GetData()

        Catch ex As Exception
            ' There is no Exit Sub here. After a failure the method carries on, so the Spuel time
            ' and grid visibility still come from the parameters, and the empty table stops at the
            ' row-count check.
            ErrorHandler("BrauG3.db", "T_TimeControl", "Load_Spuelung")
        End Try


        ' Parameter 79 is an HHMM value. For 1430, minute = 30 and hour = (1430 - 30) / 100 = 14.
        ' The minute box again has to be written before the hour line reads it back.
        Me.TextBoxSpuelzeitMinute.Text = Format(fGetParValue(79) Mod 100, "00")
        Me.TextBoxSpuelzeitStunde.Text = Format((fGetParValue(79) - CInt(Me.TextBoxSpuelzeitMinute.Text)) / 100, "00")
        ' The same parameter-71 visibility rule as in the constructor, applied again on each load.
        If fGetParValue(71) Then
            Me.GridParameterSpuelen.Visibility = Windows.Visibility.Visible
        Else
            Me.GridParameterSpuelen.Visibility = Windows.Visibility.Collapsed
        End If
        ' An empty table, whether from a failed read or no stored rows, leaves all seven
        ' checkboxes as they were.
        If tTimeControlDataTable.Rows.Count = 0 Then Exit Sub
        ' Once the table is non-empty, all seven rows are read, so a table with one to six rows
        ' does not satisfy this code.
        lIterator = 0
        'Load Montag
        If tTimeControlDataTable.Rows(lIterator)("SpuelungOn") = 1 Then
            ' Only the stored value 1 ticks a box; 0 or any other value clears it.
            Me.CheckBoxSpuelenMontag.IsChecked = True
        Else
            Me.CheckBoxSpuelenMontag.IsChecked = False
        End If

        'Load Dienstag
        lIterator += 1
        If tTimeControlDataTable.Rows(lIterator)("SpuelungOn") = 1 Then
            Me.CheckBoxSpuelenDienstag.IsChecked = True
        Else
            Me.CheckBoxSpuelenDienstag.IsChecked = False
        End If

        'Load Mittwoch
        lIterator += 1
        If tTimeControlDataTable.Rows(lIterator)("SpuelungOn") = 1 Then
            Me.CheckBoxSpuelenMittwoch.IsChecked = True
        Else
            Me.CheckBoxSpuelenMittwoch.IsChecked = False
        End If

        'Load Donnerstag
        lIterator += 1
        If tTimeControlDataTable.Rows(lIterator)("SpuelungOn") = 1 Then
            Me.CheckBoxSpuelenDonnerstag.IsChecked = True
        Else
            Me.CheckBoxSpuelenDonnerstag.IsChecked = False
        End If

        'Load Freitag
        lIterator += 1
        If tTimeControlDataTable.Rows(lIterator)("SpuelungOn") = 1 Then
            Me.CheckBoxSpuelenFreitag.IsChecked = True
        Else
            Me.CheckBoxSpuelenFreitag.IsChecked = False
        End If

        'Load Samstag
        lIterator += 1
        If tTimeControlDataTable.Rows(lIterator)("SpuelungOn") = 1 Then
            Me.CheckBoxSpuelenSamstag.IsChecked = True
        Else
            Me.CheckBoxSpuelenSamstag.IsChecked = False
        End If

        'Load Sonntag
        lIterator += 1
        ' Sunday, row 6, matches the 393216 day offset used by the Sunday checkbox handler.
        If tTimeControlDataTable.Rows(lIterator)("SpuelungOn") = 1 Then
            Me.CheckBoxSpuelenSonntag.IsChecked = True
        Else
            Me.CheckBoxSpuelenSonntag.IsChecked = False
        End If

        'Garbage collector
        tTimeControlTableAdapter.Dispose()
        ' Both objects are released only when the rows were read; the empty-table return above
        ' leaves before this.
        tTimeControlDataTable.Dispose()
    End Sub


    '---------------------------------------------------------------------------

    Private Sub LoadTexte()
        Dim i As Integer
        ' Parameter-Namen
        For i = 0 To cANZ_PARS - 1
            ' Lets each parameter control reload its own name texts along with this page's labels.
            vPars(i).ReloadTexte()
        Next

        'Load Con
        Me.TextblockFreiNachtTimeOn.Text = fGetKonfText(61)
        Me.TextblockFreiNachtTimeOff.Text = fGetKonfText(62)
        ' Configuration texts are looked up by number and written into the TextBlocks each time
        ' this method runs.
        Me.TextblockSpuelzeit.Text = fGetKonfText(247)
        ' Texts 49 to 55 are the weekday labels in Monday-to-Sunday order, used for both the Spuel
        ' checkboxes and the FreiNacht rows.
        Me.TextBlockSpuelenMontag.Text = fGetKonfText(49)
        Me.TextBlockSpuelenDienstag.Text = fGetKonfText(50)
        Me.TextBlockSpuelenMittwoch.Text = fGetKonfText(51)
        Me.TextBlockSpuelenDonnerstag.Text = fGetKonfText(52)
        Me.TextBlockSpuelenFreitag.Text = fGetKonfText(53)
        Me.TextBlockSpuelenSamstag.Text = fGetKonfText(54)
        Me.TextBlockSpuelenSonntag.Text = fGetKonfText(55)

        'Days
        Me.TextblockFreiNachtMontag.Text = fGetKonfText(49)
        ' These are the same text numbers as the Spuel labels, so both columns always show
        ' identical weekday names.
        Me.TextblockFreiNachtDienstag.Text = fGetKonfText(50)
        Me.TextblockFreiNachtMittwoch.Text = fGetKonfText(51)
        Me.TextblockFreiNachtDonnerstag.Text = fGetKonfText(52)
        Me.TextblockFreiNachtFreitag.Text = fGetKonfText(53)
        Me.TextblockFreiNachtSamstag.Text = fGetKonfText(54)
        Me.TextblockFreiNachtSonntag.Text = fGetKonfText(55)


    End Sub


    '---------------------------------------------------------------------------

    'TextBoxFreiNachtMontagStundeOn
    Private Sub TextBoxFreiNachtMontagStundeOn_PreviewTouchDown(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles TextBoxFreiNachtMontagStundeOn.PreviewTouchDown
        ' Every time-box handler shows the keypad first and then casts the footer's Keypad_Content
        ' to Service_Keypad; the cast fails if that content is any other type.
        Me.vFooter.ShowServiceKeypad()
        ' ShowValue receives the current value, the limits 0 to 23 for hours and the box itself.
        ' KeypadOKPushed later identifies the field by comparing its sender with these boxes. CInt
        ' requires the box to hold digits, as the "00"-formatted writes provide.
        DirectCast(Me.vFooter.Keypad_Content.Content, Service_Keypad).ShowValue(CInt(Me.TextBoxFreiNachtMontagStundeOn.Text), 0, 23, Me.TextBoxFreiNachtMontagStundeOn)
    End Sub

    'TextBoxFreiNachtMontagMinuteOn
    Private Sub TextBoxFreiNachtMontagMinuteOn_PreviewTouchDown(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles TextBoxFreiNachtMontagMinuteOn.PreviewTouchDown
        Me.vFooter.ShowServiceKeypad()
        ' Minute boxes use the limits 0 to 59. Otherwise the handler matches the hour handler.
        DirectCast(Me.vFooter.Keypad_Content.Content, Service_Keypad).ShowValue(CInt(Me.TextBoxFreiNachtMontagMinuteOn.Text), 0, 59, Me.TextBoxFreiNachtMontagMinuteOn)
    End Sub

    'TextBoxFreiNachtMontagStundeOff
    Private Sub TextBoxFreiNachtMontagStundeOff_PreviewTouchDown(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles TextBoxFreiNachtMontagStundeOff.PreviewTouchDown
        Me.vFooter.ShowServiceKeypad()
        ' Off-time boxes use the same limits as on-time boxes; the On and Off destinations differ
        ' only in KeypadOKPushed.
        DirectCast(Me.vFooter.Keypad_Content.Content, Service_Keypad).ShowValue(CInt(Me.TextBoxFreiNachtMontagStundeOff.Text), 0, 23, Me.TextBoxFreiNachtMontagStundeOff)
    End Sub

    'TextBoxFreiNachtMontagMinuteOff
    Private Sub TextBoxFreiNachtMontagMinuteOff_PreviewTouchDown(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles TextBoxFreiNachtMontagMinuteOff.PreviewTouchDown
        Me.vFooter.ShowServiceKeypad()
        DirectCast(Me.vFooter.Keypad_Content.Content, Service_Keypad).ShowValue(CInt(Me.TextBoxFreiNachtMontagMinuteOff.Text), 0, 59, Me.TextBoxFreiNachtMontagMinuteOff)
    End Sub

    'TextBoxFreiNachtDienstagStundeOn
    Private Sub TextBoxFreiNachtDienstagStundeOn_PreviewTouchDown(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles TextBoxFreiNachtDienstagStundeOn.PreviewTouchDown
        Me.vFooter.ShowServiceKeypad()
        ' The Tuesday to Sunday handlers repeat the Monday pattern; only the target box and its
        ' limits change.
        DirectCast(Me.vFooter.Keypad_Content.Content, Service_Keypad).ShowValue(CInt(Me.TextBoxFreiNachtDienstagStundeOn.Text), 0, 23, Me.TextBoxFreiNachtDienstagStundeOn)
    End Sub

    'TextBoxFreiNachtDienstagMinuteOn
    Private Sub TextBoxFreiNachtDienstagMinuteOn_PreviewTouchDown(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles TextBoxFreiNachtDienstagMinuteOn.PreviewTouchDown
        Me.vFooter.ShowServiceKeypad()
        DirectCast(Me.vFooter.Keypad_Content.Content, Service_Keypad).ShowValue(CInt(Me.TextBoxFreiNachtDienstagMinuteOn.Text), 0, 59, Me.TextBoxFreiNachtDienstagMinuteOn)
    End Sub

    'TextBoxFreiNachtDienstagStundeOff
    Private Sub TextBoxFreiNachtDienstagStundeOff_PreviewTouchDown(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles TextBoxFreiNachtDienstagStundeOff.PreviewTouchDown
        Me.vFooter.ShowServiceKeypad()
        DirectCast(Me.vFooter.Keypad_Content.Content, Service_Keypad).ShowValue(CInt(Me.TextBoxFreiNachtDienstagStundeOff.Text), 0, 23, Me.TextBoxFreiNachtDienstagStundeOff)
    End Sub

    'TextBoxFreiNachtDienstagMinuteOff
    Private Sub TextBoxFreiNachtDienstagMinuteOff_PreviewTouchDown(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles TextBoxFreiNachtDienstagMinuteOff.PreviewTouchDown
        Me.vFooter.ShowServiceKeypad()
        DirectCast(Me.vFooter.Keypad_Content.Content, Service_Keypad).ShowValue(CInt(Me.TextBoxFreiNachtDienstagMinuteOff.Text), 0, 59, Me.TextBoxFreiNachtDienstagMinuteOff)
    End Sub

    'TextBoxFreiNachtMittwochStundeOn
    Private Sub TextBoxFreiNachtMittwochStundeOn_PreviewTouchDown(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles TextBoxFreiNachtMittwochStundeOn.PreviewTouchDown
        Me.vFooter.ShowServiceKeypad()
        DirectCast(Me.vFooter.Keypad_Content.Content, Service_Keypad).ShowValue(CInt(Me.TextBoxFreiNachtMittwochStundeOn.Text), 0, 23, Me.TextBoxFreiNachtMittwochStundeOn)
    End Sub

    'TextBoxFreiNachtMittwochMinuteOn
    Private Sub TextBoxFreiNachtMittwochMinuteOn_PreviewTouchDown(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles TextBoxFreiNachtMittwochMinuteOn.PreviewTouchDown
        Me.vFooter.ShowServiceKeypad()
        DirectCast(Me.vFooter.Keypad_Content.Content, Service_Keypad).ShowValue(CInt(Me.TextBoxFreiNachtMittwochMinuteOn.Text), 0, 59, Me.TextBoxFreiNachtMittwochMinuteOn)
    End Sub

    'TextBoxFreiNachtMittwochStundeOff
    Private Sub TextBoxFreiNachtMittwochStundeOff_PreviewTouchDown(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles TextBoxFreiNachtMittwochStundeOff.PreviewTouchDown
        Me.vFooter.ShowServiceKeypad()
        DirectCast(Me.vFooter.Keypad_Content.Content, Service_Keypad).ShowValue(CInt(Me.TextBoxFreiNachtMittwochStundeOff.Text), 0, 23, Me.TextBoxFreiNachtMittwochStundeOff)
    End Sub

    'TextBoxFreiNachtMittwochMinuteOff
    Private Sub TextBoxFreiNachtMittwochMinuteOff_PreviewTouchDown(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles TextBoxFreiNachtMittwochMinuteOff.PreviewTouchDown
        Me.vFooter.ShowServiceKeypad()
        DirectCast(Me.vFooter.Keypad_Content.Content, Service_Keypad).ShowValue(CInt(Me.TextBoxFreiNachtMittwochMinuteOff.Text), 0, 59, Me.TextBoxFreiNachtMittwochMinuteOff)
    End Sub

    'TextBoxFreiNachtDonnerstagStundeOn
    Private Sub TextBoxFreiNachtDonnerstagStundeOn_PreviewTouchDown(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles TextBoxFreiNachtDonnerstagStundeOn.PreviewTouchDown
        Me.vFooter.ShowServiceKeypad()
        DirectCast(Me.vFooter.Keypad_Content.Content, Service_Keypad).ShowValue(CInt(Me.TextBoxFreiNachtDonnerstagStundeOn.Text), 0, 23, Me.TextBoxFreiNachtDonnerstagStundeOn)
    End Sub

    'TextBoxFreiNachtDonnerstagMinuteOn
    Private Sub TextBoxFreiNachtDonnerstagMinuteOn_PreviewTouchDown(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles TextBoxFreiNachtDonnerstagMinuteOn.PreviewTouchDown
        Me.vFooter.ShowServiceKeypad()
        DirectCast(Me.vFooter.Keypad_Content.Content, Service_Keypad).ShowValue(CInt(Me.TextBoxFreiNachtDonnerstagMinuteOn.Text), 0, 59, Me.TextBoxFreiNachtDonnerstagMinuteOn)
    End Sub

    'TextBoxFreiNachtDonnerstagStundeOff
    Private Sub TextBoxFreiNachtDonnerstagStundeOff_PreviewTouchDown(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles TextBoxFreiNachtDonnerstagStundeOff.PreviewTouchDown
        Me.vFooter.ShowServiceKeypad()
        DirectCast(Me.vFooter.Keypad_Content.Content, Service_Keypad).ShowValue(CInt(Me.TextBoxFreiNachtDonnerstagStundeOff.Text), 0, 23, Me.TextBoxFreiNachtDonnerstagStundeOff)
    End Sub

    'TextBoxFreiNachtDonnerstagMinuteOff
    Private Sub TextBoxFreiNachtDonnerstagMinuteOff_PreviewTouchDown(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles TextBoxFreiNachtDonnerstagMinuteOff.PreviewTouchDown
        Me.vFooter.ShowServiceKeypad()
        DirectCast(Me.vFooter.Keypad_Content.Content, Service_Keypad).ShowValue(CInt(Me.TextBoxFreiNachtDonnerstagMinuteOff.Text), 0, 59, Me.TextBoxFreiNachtDonnerstagMinuteOff)
    End Sub

    'TextBoxFreiNachtFreitagStundeOn
    Private Sub TextBoxFreiNachtFreitagStundeOn_PreviewTouchDown(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles TextBoxFreiNachtFreitagStundeOn.PreviewTouchDown
        Me.vFooter.ShowServiceKeypad()
        ' Friday hour handler; like the others, it reads the box text before the keypad changes
        ' anything.
        DirectCast(Me.vFooter.Keypad_Content.Content, Service_Keypad).ShowValue(CInt(Me.TextBoxFreiNachtFreitagStundeOn.Text), 0, 23, Me.TextBoxFreiNachtFreitagStundeOn)
    End Sub

    'TextBoxFreiNachtFreitagMinuteOn
    Private Sub TextBoxFreiNachtFreitagMinuteOn_PreviewTouchDown(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles TextBoxFreiNachtFreitagMinuteOn.PreviewTouchDown
        Me.vFooter.ShowServiceKeypad()
        DirectCast(Me.vFooter.Keypad_Content.Content, Service_Keypad).ShowValue(CInt(Me.TextBoxFreiNachtFreitagMinuteOn.Text), 0, 59, Me.TextBoxFreiNachtFreitagMinuteOn)
    End Sub

    'TextBoxFreiNachtFreitagStundeOff
    Private Sub TextBoxFreiNachtFreitagStundeOff_PreviewTouchDown(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles TextBoxFreiNachtFreitagStundeOff.PreviewTouchDown
        Me.vFooter.ShowServiceKeypad()
        DirectCast(Me.vFooter.Keypad_Content.Content, Service_Keypad).ShowValue(CInt(Me.TextBoxFreiNachtFreitagStundeOff.Text), 0, 23, Me.TextBoxFreiNachtFreitagStundeOff)
    End Sub

    'TextBoxFreiNachtFreitagMinuteOff
    Private Sub TextBoxFreiNachtFreitagMinuteOff_PreviewTouchDown(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles TextBoxFreiNachtFreitagMinuteOff.PreviewTouchDown
        Me.vFooter.ShowServiceKeypad()
        DirectCast(Me.vFooter.Keypad_Content.Content, Service_Keypad).ShowValue(CInt(Me.TextBoxFreiNachtFreitagMinuteOff.Text), 0, 59, Me.TextBoxFreiNachtFreitagMinuteOff)
    End Sub

    'TextBoxFreiNachtSamstagStundeOn
    Private Sub TextBoxFreiNachtSamstagStundeOn_PreviewTouchDown(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles TextBoxFreiNachtSamstagStundeOn.PreviewTouchDown
        Me.vFooter.ShowServiceKeypad()
        DirectCast(Me.vFooter.Keypad_Content.Content, Service_Keypad).ShowValue(CInt(Me.TextBoxFreiNachtSamstagStundeOn.Text), 0, 23, Me.TextBoxFreiNachtSamstagStundeOn)
    End Sub

    'TextBoxFreiNachtSamstagMinuteOn
    Private Sub TextBoxFreiNachtSamstagMinuteOn_PreviewTouchDown(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles TextBoxFreiNachtSamstagMinuteOn.PreviewTouchDown
        Me.vFooter.ShowServiceKeypad()
        DirectCast(Me.vFooter.Keypad_Content.Content, Service_Keypad).ShowValue(CInt(Me.TextBoxFreiNachtSamstagMinuteOn.Text), 0, 59, Me.TextBoxFreiNachtSamstagMinuteOn)
    End Sub

    'TextBoxFreiNachtSamstagStundeOff
    Private Sub TextBoxFreiNachtSamstagStundeOff_PreviewTouchDown(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles TextBoxFreiNachtSamstagStundeOff.PreviewTouchDown
        Me.vFooter.ShowServiceKeypad()
        DirectCast(Me.vFooter.Keypad_Content.Content, Service_Keypad).ShowValue(CInt(Me.TextBoxFreiNachtSamstagStundeOff.Text), 0, 23, Me.TextBoxFreiNachtSamstagStundeOff)
    End Sub

    'TextBoxFreiNachtSamstagMinuteOff
    Private Sub TextBoxFreiNachtSamstagMinuteOff_PreviewTouchDown(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles TextBoxFreiNachtSamstagMinuteOff.PreviewTouchDown
        Me.vFooter.ShowServiceKeypad()
        DirectCast(Me.vFooter.Keypad_Content.Content, Service_Keypad).ShowValue(CInt(Me.TextBoxFreiNachtSamstagMinuteOff.Text), 0, 59, Me.TextBoxFreiNachtSamstagMinuteOff)
    End Sub

    'TextBoxFreiNachtSonntagStundeOn
    Private Sub TextBoxFreiNachtSonntagStundeOn_PreviewTouchDown(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles TextBoxFreiNachtSonntagStundeOn.PreviewTouchDown
        Me.vFooter.ShowServiceKeypad()
        ' Sunday hour handler; the returned value goes into the last FreiNacht branch of
        ' KeypadOKPushed, with day offset 393216.
        DirectCast(Me.vFooter.Keypad_Content.Content, Service_Keypad).ShowValue(CInt(Me.TextBoxFreiNachtSonntagStundeOn.Text), 0, 23, Me.TextBoxFreiNachtSonntagStundeOn)
    End Sub

    'TextBoxFreiNachtSonntagMinuteOn
    Private Sub TextBoxFreiNachtSonntagMinuteOn_PreviewTouchDown(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles TextBoxFreiNachtSonntagMinuteOn.PreviewTouchDown
        Me.vFooter.ShowServiceKeypad()
        DirectCast(Me.vFooter.Keypad_Content.Content, Service_Keypad).ShowValue(CInt(Me.TextBoxFreiNachtSonntagMinuteOn.Text), 0, 59, Me.TextBoxFreiNachtSonntagMinuteOn)
    End Sub

    'TextBoxFreiNachtSonntagStundeOff
    Private Sub TextBoxFreiNachtSonntagStundeOff_PreviewTouchDown(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles TextBoxFreiNachtSonntagStundeOff.PreviewTouchDown
        Me.vFooter.ShowServiceKeypad()
        DirectCast(Me.vFooter.Keypad_Content.Content, Service_Keypad).ShowValue(CInt(Me.TextBoxFreiNachtSonntagStundeOff.Text), 0, 23, Me.TextBoxFreiNachtSonntagStundeOff)
    End Sub

    'TextBoxFreiNachtSonntagMinuteOff
    Private Sub TextBoxFreiNachtSonntagMinuteOff_PreviewTouchDown(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles TextBoxFreiNachtSonntagMinuteOff.PreviewTouchDown
        Me.vFooter.ShowServiceKeypad()
        ' The last FreiNacht handler; its limit 0 to 59 marks a minute field.
        DirectCast(Me.vFooter.Keypad_Content.Content, Service_Keypad).ShowValue(CInt(Me.TextBoxFreiNachtSonntagMinuteOff.Text), 0, 59, Me.TextBoxFreiNachtSonntagMinuteOff)
    End Sub

    '---------------------------------------------------------------------------

    'TextBoxSpuelzeitStunde
    Private Sub TextBoxSpuelzeitStundePreviewTouchDown(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles TextBoxSpuelzeitStunde.PreviewTouchDown
        Me.vFooter.ShowServiceKeypad()
        ' The Spuel time boxes follow the same keypad pattern. Their KeypadOKPushed branch writes
        ' parameter 79 locally instead of sending a weekday value.
        DirectCast(Me.vFooter.Keypad_Content.Content, Service_Keypad).ShowValue(CInt(Me.TextBoxSpuelzeitStunde.Text), 0, 23, Me.TextBoxSpuelzeitStunde)
    End Sub

    'TextBoxSpuelzeitMinute
    Private Sub TextBoxSpuelzeitMinutePreviewTouchDown(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles TextBoxSpuelzeitMinute.PreviewTouchDown
        Me.vFooter.ShowServiceKeypad()
        ' Minute part of the Spuel time, limits 0 to 59.
        DirectCast(Me.vFooter.Keypad_Content.Content, Service_Keypad).ShowValue(CInt(Me.TextBoxSpuelzeitMinute.Text), 0, 59, Me.TextBoxSpuelzeitMinute)
    End Sub

    'CheckBoxSpuelenMontag
    Private Sub CheckBoxSpuelenMontagCheckedChanged(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles CheckBoxSpuelenMontag.PreviewTouchDown
        ' A Double holds the packed value passed to the callback, which takes a Double.
        Dim lSendValue As Double = 0
        ' PreviewTouchDown runs before the touch toggles the box, so IsChecked still shows the old
        ' state. The inverted value sent is the state the box is about to take: checked sends 0,
        ' unchecked sends 1.
        If Me.CheckBoxSpuelenMontag.IsChecked Then
            lSendValue = 0
        Else
            lSendValue = 1
        End If
        ' Packing puts the flag in bits 0-15, 3 * 16777216 in the top bits and the weekday index
        ' times 65536. Monday unchecked sends 1 + 50331648 + 0 = 50331649.
        lSendValue += 0 'offset bit 0-15
        lSendValue += 50331648 'DB 3, direct number...
        lSendValue += 0
        ' SetDbValue is the command kind used for every weekday value on this page, both flags and
        ' FreiNacht times.
        Me.vCallbackDataCmd.Invoke(Telnet.eDataCmd.SetDbValue, lSendValue)
    End Sub

    'CheckBoxSpuelenDienstag
    Private Sub CheckBoxSpuelenDienstagCheckedChanged(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles CheckBoxSpuelenDienstag.PreviewTouchDown
        Dim lSendValue As Double = 0
        If Me.CheckBoxSpuelenDienstag.IsChecked Then
            lSendValue = 0
        Else
            lSendValue = 1
        End If
        lSendValue += 0 'offset bit 0-15
        lSendValue += 50331648 'DB 3, direct number...
        ' Tuesday index 1 * 65536. Unchecked, this sends 1 + 50331648 + 65536 = 50397185.
        lSendValue += 65536
        Me.vCallbackDataCmd.Invoke(Telnet.eDataCmd.SetDbValue, lSendValue)
    End Sub

    'CheckBoxSpuelenMittwoch
    Private Sub CheckBoxSpuelenMittwochCheckedChanged(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles CheckBoxSpuelenMittwoch.PreviewTouchDown
        Dim lSendValue As Double = 0
        If Me.CheckBoxSpuelenMittwoch.IsChecked Then
            lSendValue = 0
        Else
            lSendValue = 1
        End If
        lSendValue += 0 'offset bit 0-15
        lSendValue += 50331648 'DB 3, direct number...
        ' Wednesday index 2 * 65536 = 131072.
        lSendValue += 131072
        Me.vCallbackDataCmd.Invoke(Telnet.eDataCmd.SetDbValue, lSendValue)
    End Sub

    'CheckBoxSpuelenDonnerstag 
    Private Sub CheckBoxSpuelenDonnerstagCheckedChanged(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles CheckBoxSpuelenDonnerstag.PreviewTouchDown
        Dim lSendValue As Double = 0
        If Me.CheckBoxSpuelenDonnerstag.IsChecked Then
            lSendValue = 0
        Else
            lSendValue = 1
        End If
        lSendValue += 0 'offset bit 0-15
        lSendValue += 50331648 'DB 3, direct number...
        ' Thursday index 3 * 65536 = 196608.
        lSendValue += 196608
        Me.vCallbackDataCmd.Invoke(Telnet.eDataCmd.SetDbValue, lSendValue)

    End Sub

    'CheckBoxSpuelenFreitagCheckedChanged 
    Private Sub CheckBoxSpuelenFreitagCheckedChanged(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles CheckBoxSpuelenFreitag.PreviewTouchDown
        Dim lSendValue As Double = 0
        If Me.CheckBoxSpuelenFreitag.IsChecked Then
            lSendValue = 0
        Else
            lSendValue = 1
        End If
        lSendValue += 0 'offset bit 0-15
        lSendValue += 50331648 'DB 3, direct number...
        ' Friday index 4 * 65536 = 262144.
        lSendValue += 262144
        Me.vCallbackDataCmd.Invoke(Telnet.eDataCmd.SetDbValue, lSendValue)
    End Sub

    'CheckBoxSpuelenSamstagCheckedChanged 
    Private Sub CheckBoxSpuelenSamstagCheckedChanged(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles CheckBoxSpuelenSamstag.PreviewTouchDown
        Dim lSendValue As Double = 0
        If Me.CheckBoxSpuelenSamstag.IsChecked Then
            lSendValue = 0
        Else
            lSendValue = 1
        End If
        lSendValue += 0 'offset bit 0-15
        lSendValue += 50331648 'DB 3, direct number...
        ' Saturday index 5 * 65536 = 327680.
        lSendValue += 327680
        Me.vCallbackDataCmd.Invoke(Telnet.eDataCmd.SetDbValue, lSendValue)
    End Sub

    'CheckBoxSpuelenSonntagCheckedChanged 
    Private Sub CheckBoxSpuelenSonntagCheckedChanged(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles CheckBoxSpuelenSonntag.PreviewTouchDown
        Dim lSendValue As Double = 0
        If Me.CheckBoxSpuelenSonntag.IsChecked Then
            lSendValue = 0
        Else
            lSendValue = 1
        End If
        lSendValue += 0 'offset bit 0-15
        lSendValue += 50331648 'DB 3, direct number...
        ' Sunday index 6 * 65536 = 393216. Checked, this sends 0 + 50331648 + 393216 = 50724864.
        lSendValue += 393216
        Me.vCallbackDataCmd.Invoke(Telnet.eDataCmd.SetDbValue, lSendValue)
    End Sub


    '---------------------------------------------------------------------------

    Private Sub KeypadOKPushed(Result As String, ByVal sender As Object) Handles vFooter.ServiceKeypadOkPushed
        'Variables
        Dim TimeControlTA As New DataSet_BrauG3TableAdapters.T_TimeControlTableAdapter()
        Dim lTouchLayoutTA As New DataSet_BrauG3TableAdapters.T_Touch_LayoutTableAdapter()
        Dim ltparTA As New MelreTro.DataSet_BrauG3TableAdapters.T_ParTableAdapter()
        ' The packed command is built in a Double; the largest value on this page, 33554432 +
        ' 393216 + 2359, fits exactly.
        Dim lCommand As Double = 0
        Dim tbx As TextBox

        ' This is an exact type comparison, so a sender of any other type, including a TextBox
        ' subclass, skips every branch and only reaches the Dispose calls.
        If sender.GetType() Is GetType(TextBox) Then
            tbx = DirectCast(sender, TextBox)
            ' The keypad reports only the touched field. Each branch first stores that field, then
            ' reads its partner box, so hour and minute are always sent together as one HHMM
            ' value.
            If (tbx.Equals(Me.TextBoxFreiNachtMontagStundeOn) Or tbx.Equals(Me.TextBoxFreiNachtMontagMinuteOn)) Then
                ' Result is converted to an unsigned integer and padded to two digits, so "7"
                ' becomes "07". Text that is not a non-negative number makes CUInt throw.
                tbx.Text = Format(CUInt(Result), "00")
                ' For a Monday on time of 05:45: 5 * 100 + 45 = 545, plus 16777216 for the On
                ' target and day offset 0, gives 16777761.
                lCommand = CUInt(Me.TextBoxFreiNachtMontagStundeOn.Text) * 100 + CUInt(Me.TextBoxFreiNachtMontagMinuteOn.Text)
                lCommand += 0 'offset bit 0-15
                lCommand += 16777216 'DB 1, direct number...
                lCommand += 0
                Me.vCallbackDataCmd.Invoke(Telnet.eDataCmd.SetDbValue, lCommand)

            ElseIf (tbx.Equals(Me.TextBoxFreiNachtMontagStundeOff) Or tbx.Equals(Me.TextBoxFreiNachtMontagMinuteOff)) Then
                tbx.Text = Format(CUInt(Result), "00")
                lCommand = CUInt(Me.TextBoxFreiNachtMontagStundeOff.Text) * 100 + CUInt(Me.TextBoxFreiNachtMontagMinuteOff.Text)
                lCommand += 0 'offset bit 0-15
                ' Off times use 2 * 16777216 = 33554432 as their target, in place of the 16777216
                ' used for on times.
                lCommand += 33554432 'DB 2, direct number...
                lCommand += 0
                Me.vCallbackDataCmd.Invoke(Telnet.eDataCmd.SetDbValue, lCommand)

            ElseIf (tbx.Equals(Me.TextBoxFreiNachtDienstagStundeOn) Or tbx.Equals(Me.TextBoxFreiNachtDienstagMinuteOn)) Then
                tbx.Text = Format(CUInt(Result), "00")
                lCommand = CUInt(Me.TextBoxFreiNachtDienstagStundeOn.Text) * 100 + CUInt(Me.TextBoxFreiNachtDienstagMinuteOn.Text)
                lCommand += 0 'offset bit 0-15
                lCommand += 16777216 'DB 1, direct number...
                ' Tuesday day offset, 1 * 65536. It matches row 1 read by LoadFreiNachtTable.
                lCommand += 65536
                Me.vCallbackDataCmd.Invoke(Telnet.eDataCmd.SetDbValue, lCommand)

                'Freie Nacht Zeiten
            ElseIf (tbx.Equals(Me.TextBoxFreiNachtDienstagStundeOff) Or tbx.Equals(Me.TextBoxFreiNachtDienstagMinuteOff)) Then
                tbx.Text = Format(CUInt(Result), "00")
                lCommand = CUInt(Me.TextBoxFreiNachtDienstagStundeOff.Text) * 100 + CUInt(Me.TextBoxFreiNachtDienstagMinuteOff.Text)
                lCommand += 0 'offset bit 0-15
                lCommand += 33554432 'DB 2, direct number...
                ' Tuesday off time: for 22:00, 2200 + 33554432 + 65536 = 33622168.
                lCommand += 65536
                Me.vCallbackDataCmd.Invoke(Telnet.eDataCmd.SetDbValue, lCommand)

            ElseIf (tbx.Equals(Me.TextBoxFreiNachtMittwochStundeOn) Or tbx.Equals(Me.TextBoxFreiNachtMittwochMinuteOn)) Then
                tbx.Text = Format(CUInt(Result), "00")
                lCommand = CUInt(Me.TextBoxFreiNachtMittwochStundeOn.Text) * 100 + CUInt(Me.TextBoxFreiNachtMittwochMinuteOn.Text)
                lCommand += 0 'offset bit 0-15
                lCommand += 16777216 'DB 1, direct number...
                lCommand += 131072
                Me.vCallbackDataCmd.Invoke(Telnet.eDataCmd.SetDbValue, lCommand)
            ElseIf (tbx.Equals(Me.TextBoxFreiNachtMittwochStundeOff) Or tbx.Equals(Me.TextBoxFreiNachtMittwochMinuteOff)) Then
                tbx.Text = Format(CUInt(Result), "00")
                lCommand = CUInt(Me.TextBoxFreiNachtMittwochStundeOff.Text) * 100 + CUInt(Me.TextBoxFreiNachtMittwochMinuteOff.Text)
                lCommand += 0 'offset bit 0-15
                lCommand += 33554432 'DB 2, direct number...
                lCommand += 131072
                ' Wednesday off time: for 06:05, 605 + 33554432 + 131072 = 33686109.
                Me.vCallbackDataCmd.Invoke(Telnet.eDataCmd.SetDbValue, lCommand)
            ElseIf (tbx.Equals(Me.TextBoxFreiNachtDonnerstagStundeOn) Or tbx.Equals(Me.TextBoxFreiNachtDonnerstagMinuteOn)) Then
                tbx.Text = Format(CUInt(Result), "00")
                lCommand = CUInt(Me.TextBoxFreiNachtDonnerstagStundeOn.Text) * 100 + CUInt(Me.TextBoxFreiNachtDonnerstagMinuteOn.Text)
                lCommand += 0 'offset bit 0-15
                lCommand += 16777216 'DB 1, direct number...
                lCommand += 196608
                Me.vCallbackDataCmd.Invoke(Telnet.eDataCmd.SetDbValue, lCommand)
            ElseIf (tbx.Equals(Me.TextBoxFreiNachtDonnerstagStundeOff) Or tbx.Equals(Me.TextBoxFreiNachtDonnerstagMinuteOff)) Then
                tbx.Text = Format(CUInt(Result), "00")
                lCommand = CUInt(Me.TextBoxFreiNachtDonnerstagStundeOff.Text) * 100 + CUInt(Me.TextBoxFreiNachtDonnerstagMinuteOff.Text)
                lCommand += 0 'offset bit 0-15
                lCommand += 33554432 'DB 2, direct number...
                lCommand += 196608
                Me.vCallbackDataCmd.Invoke(Telnet.eDataCmd.SetDbValue, lCommand)
            ElseIf (tbx.Equals(Me.TextBoxFreiNachtFreitagStundeOn) Or tbx.Equals(Me.TextBoxFreiNachtFreitagMinuteOn)) Then
                tbx.Text = Format(CUInt(Result), "00")
                lCommand = CUInt(Me.TextBoxFreiNachtFreitagStundeOn.Text) * 100 + CUInt(Me.TextBoxFreiNachtFreitagMinuteOn.Text)
                lCommand += 0 'offset bit 0-15
                lCommand += 16777216 'DB 1, direct number...
                lCommand += 262144
                ' Friday on time: day offset 262144 = 4 * 65536 with the On target.
                Me.vCallbackDataCmd.Invoke(Telnet.eDataCmd.SetDbValue, lCommand)
            ElseIf (tbx.Equals(Me.TextBoxFreiNachtFreitagStundeOff) Or tbx.Equals(Me.TextBoxFreiNachtFreitagMinuteOff)) Then
                tbx.Text = Format(CUInt(Result), "00")
                lCommand = CUInt(Me.TextBoxFreiNachtFreitagStundeOff.Text) * 100 + CUInt(Me.TextBoxFreiNachtFreitagMinuteOff.Text)
                lCommand += 0 'offset bit 0-15
                lCommand += 33554432 'DB 2, direct number...
                lCommand += 262144
                Me.vCallbackDataCmd.Invoke(Telnet.eDataCmd.SetDbValue, lCommand)
            ElseIf (tbx.Equals(Me.TextBoxFreiNachtSamstagStundeOn) Or tbx.Equals(Me.TextBoxFreiNachtSamstagMinuteOn)) Then
                tbx.Text = Format(CUInt(Result), "00")
                lCommand = CUInt(Me.TextBoxFreiNachtSamstagStundeOn.Text) * 100 + CUInt(Me.TextBoxFreiNachtSamstagMinuteOn.Text)
                lCommand += 0 'offset bit 0-15
                lCommand += 16777216 'DB 1, direct number...
                lCommand += 327680
                Me.vCallbackDataCmd.Invoke(Telnet.eDataCmd.SetDbValue, lCommand)
            ElseIf (tbx.Equals(Me.TextBoxFreiNachtSamstagStundeOff) Or tbx.Equals(Me.TextBoxFreiNachtSamstagMinuteOff)) Then
                tbx.Text = Format(CUInt(Result), "00")
                lCommand = CUInt(Me.TextBoxFreiNachtSamstagStundeOff.Text) * 100 + CUInt(Me.TextBoxFreiNachtSamstagMinuteOff.Text)
                lCommand += 0 'offset bit 0-15
                lCommand += 33554432 'DB 2, direct number...
                lCommand += 327680
                Me.vCallbackDataCmd.Invoke(Telnet.eDataCmd.SetDbValue, lCommand)
            ElseIf (tbx.Equals(Me.TextBoxFreiNachtSonntagStundeOn) Or tbx.Equals(Me.TextBoxFreiNachtSonntagMinuteOn)) Then
                tbx.Text = Format(CUInt(Result), "00")
                lCommand = CUInt(Me.TextBoxFreiNachtSonntagStundeOn.Text) * 100 + CUInt(Me.TextBoxFreiNachtSonntagMinuteOn.Text)
                lCommand += 0 'offset bit 0-15
                lCommand += 16777216 'DB 1, direct number...
                lCommand += 393216
                ' Sunday on time, the highest day offset, 393216.
                Me.vCallbackDataCmd.Invoke(Telnet.eDataCmd.SetDbValue, lCommand)
            ElseIf (tbx.Equals(Me.TextBoxFreiNachtSonntagStundeOff) Or tbx.Equals(Me.TextBoxFreiNachtSonntagMinuteOff)) Then
                tbx.Text = Format(CUInt(Result), "00")
                lCommand = CUInt(Me.TextBoxFreiNachtSonntagStundeOff.Text) * 100 + CUInt(Me.TextBoxFreiNachtSonntagMinuteOff.Text)
                lCommand += 0 'offset bit 0-15
                lCommand += 33554432 'DB 2, direct number...
                lCommand += 393216
                ' Sunday off time: for 23:59, 2359 + 33554432 + 393216 = 33950007.
                Me.vCallbackDataCmd.Invoke(Telnet.eDataCmd.SetDbValue, lCommand)
            ElseIf (tbx.Equals(Me.TextBoxSpuelzeitStunde) Or tbx.Equals(Me.TextBoxSpuelzeitMinute)) Then
                tbx.Text = Format(CUInt(Result), "00")
                ' Parameter 79 is written to the local parameter table before it is sent, so a
                ' later LoadSpuelTable shows the new time.
                ltparTA.UpdateParValByParNb(CUInt(Me.TextBoxSpuelzeitStunde.Text) * 100 + CUInt(Me.TextBoxSpuelzeitMinute.Text), 79)
                ' Here the number 79 itself goes into bits 16-31 (79 * 65536), with HHMM in the
                ' low bits. For 14:30, 5177344 + 1430 = 5178774.
                lCommand = 5177344 'parameter 79 in bit 16-31
                lCommand += CUInt(Me.TextBoxSpuelzeitStunde.Text) * 100 + CUInt(Me.TextBoxSpuelzeitMinute.Text)
                ' SetParValue is used instead of SetDbValue because this value addresses a
                ' parameter number rather than a weekday slot.
                Me.vCallbackDataCmd.Invoke(Telnet.eDataCmd.SetParValue, lCommand)
            End If
        End If

        'Garbage collector
        TimeControlTA.Dispose()
        ' The adapters are released on every path, whichever branch, if any, was taken.
        lTouchLayoutTA.Dispose()
        ltparTA.Dispose()

    End Sub


End Class
