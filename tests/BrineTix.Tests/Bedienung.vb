' Helpers that work the screens as a user does: open a screen through the menu, edit a grid cell,
' raise a control's protected On… event, answer modal windows while a click runs, pick a file in
' Mono's file dialog, read Mono's private dialog fields and the configurator texts.
Imports System.Reflection
Imports BrineTix

Module Bedienung

    ''' <summary>Opens a screen as the user does: the group button, then its menu button; returns the control Hauptform shows.</summary>
    Function Oeffne(Of T As Control)(hf As Hauptform, gruppe As Button, menu As Button) As T
        gruppe.PerformClick()
        menu.PerformClick()
        Application.DoEvents()
        Return hf.Controls.OfType(Of T)().Single()
    End Function

    ''' <summary>Text row n of the configurator texts in the current language, as the screens show it.</summary>
    Function KonfText(n As Integer) As String
        Return Globals.gKonfTexteTable.Rows(n)(Globals.gLangString).ToString()
    End Function

    ''' <summary>The values of one column of a grid, row by row, as text.</summary>
    Function Spalte(grid As DataGridView, name As String) As String()
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(name).Value.ToString()).ToArray()
    End Function

    ''' <summary>
    ''' Edits one cell as a user does: select it, begin the edit, type, pick or tick, end the edit.
    ''' A cell still in edit after a refused value is typed into again; a cell whose edit the screen
    ''' refuses (it opens a popup instead) is left as it is.
    ''' </summary>
    Sub Bearbeite(grid As DataGridView, zeile As Integer, spalte As String, wert As Object)
        grid.CurrentCell = grid.Rows(zeile).Cells(spalte)
        If Not grid.IsCurrentCellInEditMode AndAlso Not grid.BeginEdit(True) Then Return
        If TypeOf grid.CurrentCell Is IDataGridViewEditingCell Then
            CType(grid.CurrentCell, IDataGridViewEditingCell).EditingCellFormattedValue = wert
            grid.NotifyCurrentCellDirty(True)
        ElseIf TypeOf grid.EditingControl Is ComboBox Then
            CType(grid.EditingControl, ComboBox).SelectedItem = wert
        Else
            grid.EditingControl.Text = CStr(wert)
        End If
        grid.EndEdit()
    End Sub

    ''' <summary>
    ''' Raises a control's event the way its own input handling does, through its protected On…
    ''' method (for events without a Perform method: PictureBox click, key, cell click, combo commit).
    ''' </summary>
    Sub Ausloesen(c As Control, methode As String, e As EventArgs)
        Dim m As MethodInfo = c.GetType().GetMethod(methode, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {e.GetType()}, Nothing)
        If m Is Nothing Then Throw New MissingMethodException(c.GetType().Name, methode)
        m.Invoke(c, {e})
    End Sub

    ''' <summary>
    ''' Ends a cell's edit with the typed text as Windows does: CellValidating gets the text itself.
    ''' (Mono parses the text first and stops one that is no number before the event.)
    ''' </summary>
    Function Pruefen(grid As DataGridView, zeile As Integer, spalte As String, text As String) As DataGridViewCellValidatingEventArgs
        Dim e As DataGridViewCellValidatingEventArgs = CType(Activator.CreateInstance(GetType(DataGridViewCellValidatingEventArgs), Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic, Nothing, {grid.Columns(spalte).Index, zeile, text}, Nothing), DataGridViewCellValidatingEventArgs)
        Ausloesen(grid, "OnCellValidating", e)
        Return e
    End Function

    ''' <summary>Releases a key on a control (KeyUp), as after the user pressed it.</summary>
    Sub Taste(c As Control, taste As Keys)
        Ausloesen(c, "OnKeyUp", New KeyEventArgs(taste))
    End Sub

    ''' <summary>Edits the texts of the current row in an open Popup_Texte and closes it.</summary>
    Sub TextEingeben(f As Form, text As String)
        Dim g As DataGridView = CType(f, Popup_Texte).DataGrid_TexteBearbeiten
        Bearbeite(g, g.CurrentRow.Index, "TXT_Text_1", text)
        f.Close()
    End Sub

    Sub Klick(c As Control)
        Ausloesen(c, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>Clicks the middle of a grid cell as the mouse's own events arrive: down, up, click.</summary>
    Sub ZellMausklick(grid As DataGridView, zeile As Integer, spalte As String)
        Dim r As Rectangle = grid.GetCellDisplayRectangle(grid.Columns(spalte).Index, zeile, False)
        For Each m As String In {"OnMouseDown", "OnMouseUp", "OnMouseClick"}
            Ausloesen(grid, m, New MouseEventArgs(MouseButtons.Left, 1, r.X + r.Width \ 2, r.Y + r.Height \ 2, 0))
        Next
    End Sub

    Sub ZellKlick(grid As DataGridView, zeile As Integer, spalte As String)
        Ausloesen(grid, "OnCellClick", New DataGridViewCellEventArgs(grid.Columns(spalte).Index, zeile))
    End Sub

    ''' <summary>
    ''' Runs aktion; each modal window that opens meanwhile (message box, file dialog, popup) is handed
    ''' in turn to the next answer. Once the answers run out, a message box is answered with OK and
    ''' any other window is closed. Returns the message (or, for other windows, the title) of each
    ''' window seen. An answer that fails closes its window, so aktion returns, and is rethrown.
    ''' </summary>
    Function MitDialogen(aktion As Action, ParamArray antworten As Action(Of Form)()) As List(Of String)
        Dim gesehen As New List(Of String)
        Dim bekannt As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim naechste As Integer = 0
        Dim fehler As Exception = Nothing
        Dim uhr As New Timer With {.Interval = 50}
        AddHandler uhr.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If f.Modal AndAlso f.Visible AndAlso Not bekannt.Contains(f) Then
                        bekannt.Add(f)
                        gesehen.Add(If(IstMeldung(f), CStr(Feld(f, "msgbox_text")), f.Text))
                        Dim beantworte As Action(Of Form) = If(naechste < antworten.Length, antworten(naechste), If(IstMeldung(f), Antwort(DialogResult.OK), AddressOf Schliessen))
                        naechste += 1
                        f.BeginInvoke(New Action(
                            Sub()
                                Try
                                    beantworte(f)
                                Catch ex As Exception
                                    fehler = If(fehler, ex)
                                    f.Close()
                                End Try
                            End Sub))
                    End If
                Next
            End Sub
        uhr.Start()
        Try
            aktion()
        Finally
            uhr.Stop()
            uhr.Dispose()
        End Try
        If fehler IsNot Nothing Then Throw New InvalidOperationException("A dialog answer failed", fehler)
        Return gesehen
    End Function

    ''' <summary>An answer for MitDialogen that answers a message box with the given button.</summary>
    Function Antwort(ergebnis As DialogResult) As Action(Of Form)
        Return Sub(f) f.DialogResult = ergebnis
    End Function

    ''' <summary>Renders a document through the print preview's controller and returns its pages.</summary>
    Function Vorschauseiten(dokument As Printing.PrintDocument) As Printing.PreviewPageInfo()
        Dim vorschau As New Printing.PreviewPrintController()
        dokument.PrintController = vorschau
        dokument.Print()
        Return vorschau.GetPreviewPageInfo()
    End Function

    Sub Schliessen(f As Form)
        f.Close()
    End Sub

    ''' <summary>Mono's message box window (MsgBox, MessageBox.Show).</summary>
    Function IstMeldung(f As Form) As Boolean
        Return f.GetType().Name = "MessageBoxForm"
    End Function

    ''' <summary>Reads a private field of Mono's own dialog classes (message text, file and colour dialog parts).</summary>
    Function Feld(o As Object, name As String) As Object
        Dim t As Type = o.GetType()
        Do Until t Is Nothing OrElse t.GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance) IsNot Nothing
            t = t.BaseType
        Loop
        If t Is Nothing Then Throw New MissingFieldException(o.GetType().Name, name)
        Return t.GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(o)
    End Function

    ''' <summary>
    ''' Answers a modal open or save file dialog with a file name, as typed into its name box. First the
    ''' dialog's messages are pumped for the time a user takes to type: Mono's file view makes thumbnails
    ''' of image files on a thread that calls into the dialog under a lock that closing the dialog takes
    ''' too, so a close while that thread runs can deadlock.
    ''' </summary>
    Sub DateiWaehlen(f As Form, datei As String)
        Dim bis As Date = Date.Now.AddSeconds(0.5)
        Do While Date.Now < bis
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Dim dlg As Object = Feld(f, "owner")
        CType(Feld(dlg, "fileNameComboBox"), ComboBox).Text = datei
        CType(Feld(dlg, "openSaveButton"), Button).PerformClick()
    End Sub

End Module
