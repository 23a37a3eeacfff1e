' A settings form for a seven-day schedule: it loads each day's on and off times and a per-day
' flush flag from the time-control table, and three single parameters: numbers 59 and 152 as list
' choices and 79 as a flush time. The constructor fills both grids, then sets captions from
' gKonfTexteTable in the column named by gLangString, then fills and selects the lists. Every edit
' is written straight back through the table adapters: list changes and the hour and minute boxes
' update parameters, and grid edits update the day rows.
Imports System.Text.RegularExpressions
Public Class Zeitsteuerung
    Public Sub New()

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
        fLoad_ZeitsteuerungTabelle()
        fLoad_SpuelungsTabelle()
        fLoadTextsZeitsteuerung()
        Dim j As Integer
        ' Items are added in value-number order, so a list index equals the stored parameter
        ' value; ParVal must lie between 0 and the row count minus 1.
        For j = 0 To T_ParValsTableAdapter.GetCountOfRowsByParNb(59) - 1
            ComboBox_Zeitsteuerung.Items.Add(fGetParValText(59, j))
        Next
        ' Setting SelectedIndex here raises SelectedIndexChanged, which writes the same value back
        ' to parameter 59.
        ComboBox_Zeitsteuerung.SelectedIndex = T_ParTableAdapter.GetRowByParNb(59)(0).ParVal
        ' Parameter 79 holds the time as HHMM, e.g. 1430 gives minute 30 and hour (1430 - 30) /
        ' 100 = 14.
        TextBox_Minute.Text = Format(T_ParTableAdapter.GetRowByParNb(79)(0).ParVal Mod 100, "00")
        TextBox_Stunde.Text = Format((T_ParTableAdapter.GetRowByParNb(79)(0).ParVal - CInt(TextBox_Minute.Text)) / 100, "00")
        For j = 0 To T_ParValsTableAdapter.GetCountOfRowsByParNb(152) - 1
            ComboBox_Testkaffee.Items.Add(fGetParValText(152, j))
        Next
        ComboBox_Testkaffee.SelectedIndex = T_ParTableAdapter.GetRowByParNb(152)(0).ParVal

    End Sub

    Function fLoad_ZeitsteuerungTabelle() As Integer
        ' Tabelle Zeitsteuerung mit Daten füllen
        Dim mTimeControlDataTable As DataTable = New BrineTix.DataSet_BrauG3.T_TimeControlDataTable
        Dim mZeitsteuerungSource As DataView = New DataView
        mTimeControlDataTable = Me.T_TimeControlTableAdapter.GetData
        mTimeControlDataTable.Columns.Add("Tag_Name", Type.GetType("System.String"))
        mTimeControlDataTable.Columns.Add("FreiNacht_on", Type.GetType("System.String"))
        mTimeControlDataTable.Columns.Add("FreiNacht_off", Type.GetType("System.String"))
        ' Expects at least seven rows, with row i as day i; the day names come from text rows 49
        ' to 55.
        For i As Integer = 0 To 6
            With mTimeControlDataTable
                .Rows(i).BeginEdit()
                .Rows(i).Item("Tag_Name") = gKonfTexteTable.Rows(49 + i).Item(gLangString).ToString
                ' TimeOn is stored as an HHMM integer; the custom format inserts the colon, so 630
                ' shows as "06:30".
                .Rows(i).Item("FreiNacht_on") = Format((.Rows(i).Item("TimeOn")), "00:00")
                .Rows(i).Item("FreiNacht_off") = Format((.Rows(i).Item("TimeOff")), "00:00")
                .Rows(i).EndEdit()
            End With
        Next
        mZeitsteuerungSource.Table = mTimeControlDataTable
        DataGrid_FreiNacht.DataSource = mZeitsteuerungSource
        Return 1
    End Function
    Function fLoad_SpuelungsTabelle() As Integer
        ' Tabelle Spuelung mit Daten füllen
        Dim mTimeControlDataTable As DataTable = New BrineTix.DataSet_BrauG3.T_TimeControlDataTable
        ' A separate untyped table holds only the day name and a Boolean flag for the flush grid.
        Dim mSpuelungDataTable As DataTable = New DataTable

        Dim mSpuelungSource As DataView = New DataView
        mTimeControlDataTable = Me.T_TimeControlTableAdapter.GetData

        mSpuelungDataTable.Columns.Add("SpuelungTag", Type.GetType("System.String"))
        mSpuelungDataTable.Columns.Add("SpuelungOnOff", GetType(Boolean))
        SpuelungOnOff.TrueValue = True : SpuelungOnOff.FalseValue = False

        For i As Integer = 0 To 6
            ' Adds an empty row whose cells are then set by position i.
            mSpuelungDataTable.Rows.Add()
            mSpuelungDataTable.Rows(i).Item("SpuelungTag") = gKonfTexteTable.Rows(49 + i).Item(gLangString).ToString
            ' The stored 0 or 1 becomes False or True: Mono's checkbox cell ignores the column's
            ' FalseValue and TrueValue, and draws and toggles only Boolean values; so the column
            ' takes False and True as its values too.
            mSpuelungDataTable.Rows(i).Item("SpuelungOnOff") = mTimeControlDataTable.Rows(i).Item("SpuelungOn")
        Next
        mSpuelungDataTable.TableName = "Spuelung"
        mSpuelungSource.Table = mSpuelungDataTable
        DataGrid_Spuelung.DataSource = mSpuelungSource
        Return 1
    End Function
    Function fLoadTextsZeitsteuerung() As Integer
        ' Captions come from fixed row numbers of the text table; the gLangString column picks the
        ' language.
        Tab_Zeitsteuerung.Text = gKonfTexteTable.Rows(9).Item(gLangString).ToString
        GroupBox_FreiNacht.Text = gKonfTexteTable.Rows(58).Item(gLangString).ToString
        GroupBox_Spuelung.Text = gKonfTexteTable.Rows(63).Item(gLangString).ToString
        DataGrid_Spuelung.Columns("SpuelungTag").HeaderText = gKonfTexteTable.Rows(56).Item(gLangString).ToString
        DataGrid_Spuelung.Columns("SpuelungOnOff").HeaderText = gKonfTexteTable.Rows(57).Item(gLangString).ToString
        DataGrid_FreiNacht.Columns("Tag_Name1").HeaderText = gKonfTexteTable.Rows(56).Item(gLangString).ToString
        DataGrid_FreiNacht.Columns("FreiNacht_on1").HeaderText = gKonfTexteTable.Rows(61).Item(gLangString).ToString
        DataGrid_FreiNacht.Columns("FreiNacht_off1").HeaderText = gKonfTexteTable.Rows(62).Item(gLangString).ToString
        Label_ZeitsteuerungVon.Text = gKonfTexteTable.Rows(60).Item(gLangString).ToString & ":"
        Label_Spuelzeit.Text = gKonfTexteTable.Rows(247).Item(gLangString).ToString & ":"
        Label_Testkaffee.Text = gKonfTexteTable.Rows(313).Item(gLangString).ToString & ":"
        Return 1
    End Function

    Private Sub ComboBox_Zeitsteuerung_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Zeitsteuerung.SelectedIndexChanged
        ' The list index is stored directly as the value of parameter 59.
        Me.T_ParTableAdapter.UpdateParValByParNb(ComboBox_Zeitsteuerung.SelectedIndex, 59)
    End Sub

    Private Sub ComboBox_Testkaffee_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Testkaffee.SelectedIndexChanged
        Me.T_ParTableAdapter.UpdateParValByParNb(ComboBox_Testkaffee.SelectedIndex, 152)
    End Sub

#Region "Spuelzeit aendern"
    Private Sub TextBox_Stunde_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox_Stunde.Validating
        ' Empty or non-numeric input resets the box to "00", and cancelling keeps the focus in it.
        If TextBox_Stunde.Text = "" Or IsNumeric(TextBox_Stunde.Text) = False Then
            TextBox_Stunde.Text = "00"
            e.Cancel = True
            Exit Sub
        End If
        Dim hWert As Integer
        hWert = TextBox_Stunde.Text
        ' Hours outside 0 to 23 are rejected the same way, so nothing is saved.
        If hWert < 0 Or hWert > 23 Then
            TextBox_Stunde.Text = "00"
            e.Cancel = True
            Exit Sub
        Else
            TextBox_Stunde.Text = Format(hWert, "00")
            ' Hour and minute box are combined to HHMM, e.g. hour 7 and minute "05" store 705.
            hWert = hWert * 100 + CInt(TextBox_Minute.Text)
            Me.T_ParTableAdapter.UpdateParValByParNb(hWert, 79)
        End If
    End Sub

    Private Sub TextBox_Minute_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox_Minute.Validating
        If TextBox_Minute.Text = "" Or IsNumeric(TextBox_Minute.Text) = False Then
            TextBox_Minute.Text = "00"
            e.Cancel = True
            Exit Sub
        End If
        Dim hWert As Integer
        hWert = TextBox_Minute.Text
        ' Minutes outside 0 to 59 reset to "00" and keep the focus.
        If hWert < 0 Or hWert > 59 Then
            TextBox_Minute.Text = "00"
            e.Cancel = True
            Exit Sub
        Else
            TextBox_Minute.Text = Format(hWert, "00")
            ' Same HHMM combination as for the hour box, with the hour box's current text.
            hWert = CInt(TextBox_Stunde.Text) * 100 + hWert
            Me.T_ParTableAdapter.UpdateParValByParNb(hWert, 79)
        End If
    End Sub
#End Region

    Private Sub DataGrid_Spuelung_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGrid_Spuelung.CellEndEdit
        Dim Row As Integer
        Dim hWert As Integer
        ' The day number is taken from the row position plus one, so grid row 0 updates day 1.
        Row = DataGrid_Spuelung.CurrentRow.Index + 1
        ' The checkbox cell holds a Boolean; True stores 1 and False stores 0.
        hWert = If(DataGrid_Spuelung.CurrentRow.Cells("SpuelungOnOff").Value, 1, 0)
        Me.T_TimeControlTableAdapter.UpdateSpuelungOnByDayNb(hWert, Row)
    End Sub

    Private Sub DataGrid_FreiNacht_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGrid_FreiNacht.CellEndEdit
        Dim On_Time, Off_Time, Row As Integer
        ' Only edits in the on or off time columns are saved; other columns are ignored.
        If e.ColumnIndex = DataGrid_FreiNacht.Columns("FreiNacht_on1").Index Or e.ColumnIndex = DataGrid_FreiNacht.Columns("FreiNacht_off1").Index Then
            ' This grid takes the day number from its DayNb1 cell, not from the row position.
            Row = DataGrid_FreiNacht.CurrentRow.Cells("DayNb1").Value
            ' Dots and colons are stripped before the integer conversion, so "6:30" or "6.30" both
            ' become 630.
            On_Time = Replace(Replace(DataGrid_FreiNacht.CurrentRow.Cells("FreiNacht_on1").Value, ".", ""), ":", "")
            Off_Time = Replace(Replace(DataGrid_FreiNacht.CurrentRow.Cells("FreiNacht_off1").Value, ".", ""), ":", "")
            Me.T_TimeControlTableAdapter.UpdateFreiNachtParsByDayNb(On_Time, Off_Time, Row)
            ' Writes the saved values back in display form, e.g. 630 becomes "06:30".
            DataGrid_FreiNacht.CurrentRow.Cells("FreiNacht_on1").Value = Format$(On_Time, "00:00")
            DataGrid_FreiNacht.CurrentRow.Cells("FreiNacht_off1").Value = Format$(Off_Time, "00:00")
        End If
    End Sub

    Private Sub DataGrid_FreiNacht_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGrid_FreiNacht.CellValidating
        ' Accepts digits, then a run of dots or a run of colons, then optional digits: "630",
        ' "6:30" and "6.30" pass, while "6:3a" fails.
        Dim matchend As New Regex("^\d+(\.*|\:*)\d*$")
        If e.ColumnIndex = DataGrid_FreiNacht.Columns("FreiNacht_on1").Index Or e.ColumnIndex = DataGrid_FreiNacht.Columns("FreiNacht_off1").Index Then
            If Not (matchend.IsMatch(e.FormattedValue)) Then
                ' Cancelling keeps the cell in edit mode, so CellEndEdit does not run and nothing
                ' is saved for rejected text.
                e.Cancel = True
            End If
        End If
    End Sub
End Class
