' Prints configuration reports from the SQLite databases: dosage recipes, the used dosage of every
' keyboard product, the machine definition, both key layouts, touchscreen pages, system
' parameters, payment and price settings, and heater, cup-mechanism and grinder parameters. Each
' report has a public fPrint... function that stores the given connection and any job values in
' module fields and returns one of the module's PrintDocument objects. Printing that document
' raises its BeginPrint handler, which resets gPageNb and builds column headers, and then
' PrintPage once per page; every page handler draws a header, its content and fPrintFooter's
' footer. Tables go through fPrintDataGrid or one of its two key-layout variants, which leave the
' next unprinted row in gRowNb so a report can continue on the next page. All reports share the
' cursor, column-width and page fields, so two jobs that overlap would disturb each other's state.
Imports Devart.Data.SQLite

Module Drucken

    ''' <summary>
    ''' Product whose dosages are printed. fPrintDosierungen sets it for dosDocument; the
    ''' used-dosage page handler overwrites it with each entry of gProdNbArray as it walks the
    ''' product list.
    ''' </summary>
    Private gProdNb As Integer                                                          ' Produkte-Nummer
    ''' <summary>
    ''' Dosage printed when gbAll is False; set by fPrintDosierungen and read only in
    ''' dosDocument_PrintPage.
    ''' </summary>
    Private gDosNb As Integer                                                           ' Dosierungs-Nummer
    ''' <summary>
    ''' Shared row cursor for every paged table. fPrintDataGrid and its variants start at the row
    ''' index they are given and leave here the first row they did not print; the *_Inhalt functions
    ''' compare it with the table's row count to decide whether another page follows, and page
    ''' handlers reset it to 0 on the first page.
    ''' </summary>
    Private gRowNb As Integer                                                           ' Zeilen-Nummer im DatagridView
    ''' <summary>
    ''' Holds the price-product list's cursor from page 2 to page 3 of the production documents,
    ''' because the price list and the price-product list both run through gRowNb on page 2.
    ''' </summary>
    Private gRowNbSave As Integer                                                       ' Zeilen-Nummer zwischengespeichert
    ''' <summary>
    ''' True prints every dosage of gProdNb across as many pages as needed, False prints only
    ''' gDosNb; copied from fPrintDosierungen's bAll.
    ''' </summary>
    Private gbAll As Boolean                                                            ' Alle Produkte drucken
    ''' <summary>
    ''' Left edge of the content; the dosage BeginPrint handlers set it to gRand_X (60).
    ''' </summary>
    Private gXStart As Integer                                                          ' x-Start für Text in Listen
    Private gYStart As Integer                                                          ' y-Start für Text in Listen
    ''' <summary>
    ''' Vertical step between text lines. Page and BeginPrint handlers recompute it as a font height
    ''' plus 5: bold 10 for the two dosage reports, regular 10 for the others, so its value is
    ''' whatever the current report last set.
    ''' </summary>
    Private gYZeile As Integer                                                          ' Zeilenhöhe für Text in Listen
    ''' <summary>
    ''' Fixed step of 100 used only to place the dosage printout's date column: gXStart + 5 * 100 +
    ''' 42 puts it at x 602 when gXStart is 60.
    ''' </summary>
    Private gXSpalte As Integer                                                         ' Spaltenbreite für Text in Listen
    ''' <summary>
    ''' Drawing cursor used by the two dosage reports; each page sets it back to the left margin and
    ''' the content top before drawing.
    ''' </summary>
    Private gXPoint As Integer                                                          ' aktueller x-Wert des Druck-Cursor
    Private gYPoint As Integer                                                          ' aktueller y-Wert des Druck-Cursor
    ''' <summary>
    ''' Pages finished in the current job. BeginPrint resets it to 0 and each PrintPage adds 1 just
    ''' before drawing the footer, so the first page's footer shows 1; several page handlers also
    ''' test it for 0 to recognise the first page.
    ''' </summary>
    Private gPageNb As Integer                                                          ' Seiten-Nummer
    ''' <summary>
    ''' List index of the dosage where the next page of dosDocument resumes; reset to 0 in
    ''' dosDocument_BeginPrint and set by the overflow check in dosDocument_PrintPage.
    ''' </summary>
    Private gPrintDosNb As Integer                                                      ' Dosierung, ab der im Mehrseitenausdruck die nächste Seite gedruckt wird
    '------------------ Schriftarten -----------------------------
    Private gRegular_8 As New Font("Arial", 8, FontStyle.Regular)
    ''' <summary>
    ''' Arial fonts shared by all reports: bold 12 for the dosage headers, bold and regular 10 for
    ''' titles, parameter lists and most tables, bold and regular 8 for the dosage and key-layout
    ''' tables. A table's row height is its header font's height plus 5.
    ''' </summary>
    Private gBold_8 As New Font("Arial", 8, FontStyle.Bold)
    Private gRegular_10 As New Font("Arial", 10, FontStyle.Regular)
    Private gBold_10 As New Font("Arial", 10, FontStyle.Bold)
    Private gRegular_12 As New Font("Arial", 12, FontStyle.Regular)
    Private gBold_12 As New Font("Arial", 12, FontStyle.Bold)
    '------------------ Variablen aus "KONFIGURATOR" -----------
    Private gDosDataView As New DataGridView                                            ' von Konfigurator
    Private gProdMotView As New DataGridView                                            ' von Konfigurator
    Private gMengenViewInstant As New DataGridView                                      ' von Konfigurator
    Private gMengenViewBohne As New DataGridView                                        ' von Konfigurator
    Private gMixerView As New DataGridView                                              ' von Konfigurator
    Private gZehnerView As New DataGridView                                             ' von Konfigurator
    Private gVorwahlView As New DataGridView                                            ' von Konfigurator
    Private gTouchProdukteView As New DataGridView                                      ' von Konfigurator
    Private gDirektView As New DataGridView                                             ' von Konfigurator
    Private gSysParView As New DataGridView                                             ' von Konfigurator 
    Private gMuenzWertView As New DataGridView                                          ' von Konfigurator
    Private gMuenzSperreView As New DataGridView                                        ' von Konfigurator
    Private gPreisProduktView As New DataGridView                                       ' von Konfigurator
    Private gPreiseView As New DataGridView                                             ' von Konfigurator
    Private gConnTyp As eConnTyp                                                        ' von Konfigurator
    ''' <summary>
    ''' Column widths for the next fPrintDataGrid call, indexed by column, 21 entries (0 to 20). A
    ''' width of 0 hides that column in both the header and the rows. Callers set the entries for
    ''' their own table's columns; higher entries keep whatever an earlier table left there.
    ''' </summary>
    Private gColumnWidth(20) As Integer
    ''' <summary>
    ''' One-unit black pen for table borders, header rules and the footer rule.
    ''' </summary>
    Private gPen_1 As New Pen(Brushes.Black, 1)
    ''' <summary>
    ''' Product numbers of the keyboard products, filled by fGetTastaturProdukte in
    ''' usedDosDocument_BeginPrint; 256 slots (0 to 255), of which the first gCount are valid.
    ''' </summary>
    Private gProdNbArray(255) As Integer
    ''' <summary>
    ''' Number of valid entries in gProdNbArray, as returned by fGetTastaturProdukte.
    ''' </summary>
    Private gCount As Integer
    ''' <summary>
    ''' Next gProdNbArray index to print; it survives between PrintPage calls, so each page of the
    ''' used-dosage report resumes with the product the previous page stopped before.
    ''' </summary>
    Private gArrayId As Integer

    ''' <summary>
    ''' One PrintDocument per report, created once for the life of the module and returned by the
    ''' matching fPrint... function; WithEvents binds the BeginPrint and PrintPage handlers below.
    ''' Because the same object is reused for every print of a report, its page state lives in
    ''' module fields and is reset in BeginPrint.
    ''' </summary>
    Private WithEvents dosDocument As New Printing.PrintDocument
    Private WithEvents prodUnterlagenDocument As New Printing.PrintDocument
    Private WithEvents usedDosDocument As New Printing.PrintDocument
    Private WithEvents autdefDocument As New Printing.PrintDocument
    Private WithEvents direktTastDocument As New Printing.PrintDocument
    Private WithEvents zehnerDocument As New Printing.PrintDocument
    Private WithEvents sysParDocument As New Printing.PrintDocument
    Private WithEvents touchscreenDocument As New Printing.PrintDocument
    Private WithEvents heizparDocument As New Printing.PrintDocument
    Private WithEvents becherwerkDocument As New Printing.PrintDocument
    Private WithEvents mahlwerkDocument As New Printing.PrintDocument

    ''' <summary>
    ''' Typed table adapters shared by all handlers. The fPrint... functions point their Connection
    ''' at the caller's connection before the document is printed; the parameter-text and
    ''' picture-label adapters are not re-pointed in this module.
    ''' </summary>
    Private gDosageAdapter As New DataSet_ProdukteTableAdapters.T_DosageTableAdapter
    Private gProdseqAdapter As New DataSet_ProdukteTableAdapters.T_ProdSequenceTableAdapter
    Private gProductAdapter As New DataSet_ProdukteTableAdapters.T_ProductTableAdapter
    Private gParAdapter As New DataSet_BrauG3TableAdapters.T_ParTableAdapter
    Private gDatabaseAdapter As New DataSet_BrauG3TableAdapters.T_DatabaseTableAdapter
    Private T_ParTextsTableAdapter As New DataSet_KonfiguratorTableAdapters.T_ParTextsTableAdapter
    Private T_PictureLabelTableAdapter As New DataSet_KonfiguratorTableAdapters.T_PictureLabelsTableAdapter
    ''' <summary>
    ''' Mixer-valve and product-motor tables loaded by fPrintUsedDosierungen and handed to
    ''' fGetUsedDosNb for every product of the used-dosage report.
    ''' </summary>
    Private gMixerVentTable As New DataSet_BrauG3.T_MixerVentileDataTable
    Private gProdMotorTable As New DataSet_BrauG3.T_ProduktMotorenDataTable

    ''' <summary>
    ''' Values read in fPrintUsedDosierungen: parameters 72, 73 and 102, and the dosage type folded
    ''' from parameter 71. They are passed to fGetUsedDosNb; gBecher1 serves even product slots and
    ''' gBecher2 odd ones on a double cup mechanism.
    ''' </summary>
    Private gZucker As Integer
    Private gBecher1 As Integer
    Private gBecher2 As Integer
    Private gDosTyp As Integer
    ''' <summary>
    ''' Connection last passed to any fPrint... function.
    ''' </summary>
    Private gConn As New SQLiteConnection

    ''' <summary>
    ''' gMorePagesPreis marks that the price-product list did not fit on page 2 of the production
    ''' documents and continues on page 3.
    ''' </summary>
    Private gMorePagesTast As Boolean
    Private gMorePagesPreis As Boolean
    ''' <summary>
    ''' True when parameter 80 equals eSchieber.Zwei; it is passed to fGetTastaturProdukte and makes
    ''' the used-dosage report alternate gBecher1 and gBecher2 by product slot.
    ''' </summary>
    Private gDoppelbecherwerk As Boolean

    ''' <summary>
    ''' Page geometry in the Graphics units PrintPage draws in. Content spans x 60 to 767 (827 - 60)
    ''' and y 90 to 1079 (1169 - 90); the header rule sits at y 60 with its text one bold-12 height
    ''' plus 5 above it, and the footer rule at y 1109 (1169 - 60). Tables stop when a row's top
    ''' would reach gMax_Inhalt_Y.
    ''' </summary>
    Private gRand_X As Integer = 60
    Private gRand_Inhalt_Y As Integer = 90
    Private gRand_Header_Y As Integer = 60
    Private gMax_X As Integer = 827 - gRand_X
    Private gMax_Inhalt_Y As Integer = 1169 - gRand_Inhalt_Y
    Private gStart_Header_Y As Integer = gRand_Header_Y - gRegular_12.Height - 5
    Private gStart_Footer_Y As Integer = 1169 - gRand_Header_Y

    ''' <summary>
    ''' Size of the machine picture on the definition page; it is drawn flush with the right margin,
    ''' from x 404 (767 - 363) to 767, and 450 high from the content top.
    ''' </summary>
    Private PicWidth As Integer = 363
    Private PicHeight As Integer = 450

#Region "Unterlagen drucken"

    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Public Function fPrintDataGrid(ByVal graph As Graphics, _
                                   ByVal dataGrid As DataGridView, _
                                   ByVal tab As DataTable, _
                                   ByVal xStart As Integer, _
                                   ByVal yStart As Integer, _
                                   ByVal xSpalten() As Integer, _
                                   ByVal FontHeader As Font, _
                                   ByVal FontInhalt As Font, _
                                   ByVal RowNb As Integer) As Integer

        ' Draws a bordered table: one header row from dataGrid's column headers, then the rows of
        ' tab from RowNb on, each cell boxed by a rectangle starting 2 units up and left of its
        ' text. Columns whose width is 0 or less are skipped in both parts, so header and cells
        ' line up only when dataGrid and tab list their columns in the same order. Every row is
        ' FontHeader.Height + 5 high, whatever FontInhalt is.
        Dim spaltenNb, zeilenNb As Integer
        Dim UserBreaked As Boolean = False

        ' Row height is taken from the header font, so a table with a bold-10 header and regular-8
        ' cells still uses bold-10 rows.
        zeilenNb = FontHeader.Height + 5
        Dim x1 As Integer = xStart
        Dim y1 As Integer = yStart
        ' Schreibe Header
        For spaltenNb = 0 To dataGrid.Columns.Count - 1
            If xSpalten(spaltenNb) > 0 Then
                graph.DrawString(dataGrid.Columns(spaltenNb).HeaderText, FontHeader, Brushes.Black, x1, y1)
                graph.DrawRectangle(gPen_1, New Rectangle(New Point(x1 - 2, y1 - 2), New Size(xSpalten(spaltenNb), zeilenNb)))
                x1 = x1 + xSpalten(spaltenNb)
            End If
        Next
        ' Schreibe Zeilen
        gRowNb = RowNb
        ' Each pass first moves down one row and stops before drawing once that row's top reaches
        ' gMax_Inhalt_Y. gRowNb then points at the first row not printed, which the callers
        ' compare with the row count to request another page.
        Do While (gRowNb < tab.Rows.Count And Not UserBreaked)
            x1 = xStart
            y1 = y1 + zeilenNb
            If y1 >= gMax_Inhalt_Y Then
                UserBreaked = True
            Else
                For spaltenNb = 0 To tab.Columns.Count - 1
                    If xSpalten(spaltenNb) > 0 Then
                        ' Boolean cells are compared as text: "True" prints an indented X, "False"
                        ' leaves the cell empty, and any other value prints its ToString.
                        If tab.Rows(gRowNb).Item(spaltenNb).ToString = "True" Then
                            graph.DrawString("       X", FontInhalt, Brushes.Black, x1, y1)
                        ElseIf tab.Rows(gRowNb).Item(spaltenNb).ToString = "False" Then
                            graph.DrawString("", FontInhalt, Brushes.Black, x1, y1)
                        Else
                            graph.DrawString(tab.Rows(gRowNb).Item(spaltenNb).ToString, FontInhalt, Brushes.Black, x1, y1)
                        End If
                        ' The border is drawn after the text and uses the same box as the header
                        ' cell above it, so columns form a continuous grid.
                        graph.DrawRectangle(gPen_1, New Rectangle(New Point(x1 - 2, y1 - 2), New Size(xSpalten(spaltenNb), zeilenNb)))
                        x1 = x1 + xSpalten(spaltenNb)
                    End If
                Next
                gRowNb = gRowNb + 1
            End If
        Loop
        ' Example: yStart 100 and a row height of 18 put the header at 100 and rows 0 and 1 at 118
        ' and 136, and 136 is returned, the top of the last row, so callers add a line step before
        ' drawing below it. With no rows, yStart is returned and gRowNb stays at RowNb; after a
        ' page break the returned value is the top of the row that did not fit.
        Return y1 ' Rückgabe der y-Koordinate nach dem Zeichnen der letzten Zeile
    End Function


    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Public Function fPrintDataGrid_DirektTast(ByVal graph As Graphics, _
                                              ByVal dataGrid As DataGridView, _
                                              ByVal tab As DataTable, _
                                              ByVal xStart As Integer, _
                                              ByVal yStart As Integer, _
                                              ByVal xSpalten() As Integer, _
                                              ByVal FontHeader As Font, _
                                              ByVal FontInhalt As Font, _
                                              ByVal RowNb As Integer) As Integer

        ' Same layout and page-break rules as fPrintDataGrid, with cell rendering for the
        ' direct-key table: column 1 can get a background colour, and columns 2 and 3 have their
        ' own blank rules.
        Dim spaltenNb, zeilenNb As Integer
        Dim UserBreaked As Boolean = False

        zeilenNb = FontHeader.Height + 5
        Dim x1 As Integer = xStart
        Dim y1 As Integer = yStart
        ' Schreibe Header
        For spaltenNb = 0 To dataGrid.Columns.Count - 1
            If xSpalten(spaltenNb) > 0 Then
                graph.DrawString(dataGrid.Columns(spaltenNb).HeaderText, FontHeader, Brushes.Black, x1, y1)
                graph.DrawRectangle(gPen_1, New Rectangle(New Point(x1 - 2, y1 - 2), New Size(xSpalten(spaltenNb), zeilenNb)))
                x1 = x1 + xSpalten(spaltenNb)
            End If
        Next
        ' Schreibe Zeilen
        gRowNb = RowNb
        Do While (gRowNb < tab.Rows.Count And Not UserBreaked)
            x1 = xStart
            y1 = y1 + zeilenNb
            If y1 >= gMax_Inhalt_Y Then
                UserBreaked = True
            Else
                For spaltenNb = 0 To tab.Columns.Count - 1
                    If xSpalten(spaltenNb) > 0 Then
                        ' Column 1 is shaded only when the row's column 2 value is above 0, in a
                        ' colour picked from column 0's value: up to 114 light green, 115 to 138
                        ' light salmon, 139 to 162 khaki, above that plum. Example: column 0 = 120
                        ' and column 2 = 1 give light salmon. Column 2 is read even when its width
                        ' is 0, and the fill comes before text and border so both stay visible.
                        If spaltenNb = 1 Then                               ' Hatschierung für Becherzahl > 0: Farbe nach Becherzahl
                            If tab.Rows(gRowNb)(2) > 0 Then
                                If tab.Rows(gRowNb)(0) <= 114 Then
                                    graph.FillRectangle(Brushes.LightGreen, New Rectangle(New Point(x1 - 2, y1 - 2), New Size(xSpalten(spaltenNb), zeilenNb)))
                                ElseIf tab.Rows(gRowNb)(0) <= 138 Then
                                    graph.FillRectangle(Brushes.LightSalmon, New Rectangle(New Point(x1 - 2, y1 - 2), New Size(xSpalten(spaltenNb), zeilenNb)))
                                ElseIf tab.Rows(gRowNb)(0) <= 162 Then
                                    graph.FillRectangle(Brushes.Khaki, New Rectangle(New Point(x1 - 2, y1 - 2), New Size(xSpalten(spaltenNb), zeilenNb)))
                                Else
                                    graph.FillRectangle(Brushes.Plum, New Rectangle(New Point(x1 - 2, y1 - 2), New Size(xSpalten(spaltenNb), zeilenNb)))
                                End If
                            End If
                        End If
                        ' A 0 in column 2 leaves that cell empty instead of printing 0.
                        If spaltenNb = 2 And tab.Rows(gRowNb)(2) = 0 Then  ' Wenn Becherwerktaste, ohne Becher: Leerzeile DICHT
                            graph.DrawString("", FontInhalt, Brushes.Black, x1, y1)
                        Else
                            ' Column 3 prints X for any value other than 0 and stays empty for 0.
                            If spaltenNb = 3 Then                           ' Wenn Mühlentaste: Kein Eintrag = 0,  X = 1
                                If tab.Rows(gRowNb)(spaltenNb) = 0 Then
                                    graph.DrawString("", FontInhalt, Brushes.Black, x1, y1)
                                Else
                                    graph.DrawString("  X", FontInhalt, Brushes.Black, x1, y1)
                                End If
                            Else
                                ' All other columns print their value's text; "True" and "False"
                                ' are not turned into X here as they are in fPrintDataGrid.
                                graph.DrawString(tab.Rows(gRowNb).Item(spaltenNb).ToString, FontInhalt, Brushes.Black, x1, y1)
                            End If
                        End If
                        graph.DrawRectangle(gPen_1, New Rectangle(New Point(x1 - 2, y1 - 2), New Size(xSpalten(spaltenNb), zeilenNb)))
                        x1 = x1 + xSpalten(spaltenNb)
                    End If
                Next
                gRowNb = gRowNb + 1
            End If
        Loop
        Return y1 ' Rückgabe der y-Koordinate nach dem Zeichnen der letzten Zeile
    End Function

    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Public Function fPrintDataGrid_ZehnerTast(ByVal graph As Graphics, _
                                              ByVal dataGrid As DataGridView, _
                                              ByVal tab As DataTable, _
                                              ByVal xStart As Integer, _
                                              ByVal yStart As Integer, _
                                              ByVal xSpalten() As Integer, _
                                              ByVal FontHeader As Font, _
                                              ByVal FontInhalt As Font, _
                                              ByVal RowNb As Integer) As Integer

        ' Same as fPrintDataGrid, including the True/False rendering, plus a light green
        ' background in columns 6, 7 and 8 whenever their value differs from 100.
        Dim spaltenNb, zeilenNb As Integer
        Dim UserBreaked As Boolean = False

        zeilenNb = FontHeader.Height + 5
        Dim x1 As Integer = xStart
        Dim y1 As Integer = yStart
        ' Schreibe Header
        For spaltenNb = 0 To dataGrid.Columns.Count - 1
            If xSpalten(spaltenNb) > 0 Then
                graph.DrawString(dataGrid.Columns(spaltenNb).HeaderText, FontHeader, Brushes.Black, x1, y1)
                graph.DrawRectangle(gPen_1, New Rectangle(New Point(x1 - 2, y1 - 2), New Size(xSpalten(spaltenNb), zeilenNb)))
                x1 = x1 + xSpalten(spaltenNb)
            End If
        Next
        ' Schreibe Zeilen
        gRowNb = RowNb
        Do While (gRowNb < tab.Rows.Count And Not UserBreaked)
            x1 = xStart
            y1 = y1 + zeilenNb
            If y1 >= gMax_Inhalt_Y Then
                UserBreaked = True
            Else
                For spaltenNb = 0 To tab.Columns.Count - 1
                    If xSpalten(spaltenNb) > 0 Then
                        If spaltenNb = 6 Or spaltenNb = 7 Or spaltenNb = 8 Then   ' Wenn Viren Verwendung: nur für nicht one Touch
                            ' Example: a value of 80 in column 7 is shaded, 100 stays white; the
                            ' fill is drawn before the text and border.
                            If tab.Rows(gRowNb).Item(spaltenNb) <> 100 Then
                                graph.FillRectangle(Brushes.LightGreen, New Rectangle(New Point(x1 - 2, y1 - 2), New Size(xSpalten(spaltenNb), zeilenNb)))
                            End If
                        End If
                        If tab.Rows(gRowNb).Item(spaltenNb).ToString = "True" Then
                            graph.DrawString("       X", FontInhalt, Brushes.Black, x1, y1)
                        ElseIf tab.Rows(gRowNb).Item(spaltenNb).ToString = "False" Then
                            graph.DrawString("", FontInhalt, Brushes.Black, x1, y1)
                        Else
                            graph.DrawString(tab.Rows(gRowNb).Item(spaltenNb).ToString, FontInhalt, Brushes.Black, x1, y1)
                        End If
                        graph.DrawRectangle(gPen_1, New Rectangle(New Point(x1 - 2, y1 - 2), New Size(xSpalten(spaltenNb), zeilenNb)))
                        x1 = x1 + xSpalten(spaltenNb)
                    End If
                Next
                gRowNb = gRowNb + 1
            End If
        Loop
        Return y1 ' Rückgabe der y-Koordinate nach dem Zeichnen der letzten Zeile
    End Function

    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Public Function fPrintFooter(ByVal g As Graphics) As Integer

        ' Draws the footer on the rule at gStart_Footer_Y (1109): the program label and
        ' fGetKonfVersion's version on the left, and on the right the print date as dd.MM.yy, the
        ' time as HH:mm:ss and gPageNb. Labels come from gKonfTexteTable rows in the column named
        ' by gLangString. Page handlers increment gPageNb before calling it, so numbering starts
        ' at 1. Always returns 1.
        Dim Version, Datum, Zeit, Fussnote As String

        ' The clock is read here on every page, so a long job can show different times on its
        ' pages.
        Dim w As DateTime = DateTime.Now                                                ' Datum etc.
        Version = fGetKonfVersion()                         ' Version der Konfigurator-Programms soll ein Variable sein
        Datum = w.ToString("dd.MM.yy")
        Zeit = w.ToString("HH:mm:ss")
        Fussnote = gKonfTexteTable.Rows(185)(gLangString).ToString & ": " & Datum & " / " & Zeit & "  " & gKonfTexteTable.Rows(219).Item(gLangString).ToString & ": " & gPageNb.ToString

        g.DrawLine(gPen_1, New Point(gRand_X, gStart_Footer_Y), New Point(gMax_X, gStart_Footer_Y))
        g.DrawString(gKonfTexteTable.Rows(116)(gLangString).ToString & " " & Version, gRegular_10, Brushes.Black, gRand_X, gStart_Footer_Y + 5)
        ' MeasureString gives the text width, so x = gMax_X - width makes the page text end
        ' exactly at the right margin.
        g.DrawString(Fussnote, gRegular_10, Brushes.Black, gMax_X - g.MeasureString(Fussnote, gRegular_10).Width, gStart_Footer_Y + 5)
        Return 1
    End Function

    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Public Function fPrint_Pic_Label(ByRef label As Label, ByRef sName As String, ByRef sPort As String, ByVal XPoint As Integer, ByVal YPoint As Integer, ByVal graph As Graphics) As Integer

        ' Overprints one label on the machine picture at an offset from the picture-label table
        ' for the picture name and port. A name with no rows in that table is replaced by
        ' "Default"; since sName is ByRef, the caller's variable is replaced too, so later calls
        ' from fPrint_Autdef_Inhalt look up "Default" directly. When either offset is 0 the label
        ' is skipped; otherwise a white box of the label's size clears the picture and the label
        ' text is drawn in its own font. Always returns 1.
        Dim XPos, YPos As Integer

        If T_PictureLabelTableAdapter.GetCountByName(sName) = 0 Then
            sName = "Default"                                ' sName und sPort stehen für das Bild der Tabelle
        End If
        Try
            ' The row is fetched once per coordinate; if no row matches, Rows(0) throws and the
            ' Catch sets both offsets to 0, which skips the label.
            XPos = T_PictureLabelTableAdapter.GetRowByNameAndLabel(sName, sPort).Rows(0).Item("XPos")
            YPos = T_PictureLabelTableAdapter.GetRowByNameAndLabel(sName, sPort).Rows(0).Item("YPos")
        Catch
            XPos = 0
            YPos = 0
        End Try
        If XPos <> 0 And YPos <> 0 Then
            graph.FillRectangle(Brushes.White, XPoint + XPos, YPoint + YPos, label.Width, label.Height) ' Bild überzeichnen
            graph.DrawString(label.Text, label.Font, Brushes.Black, XPoint + XPos, YPoint + YPos) 'Label neu zeichnen
        End If

        Return 1
    End Function

#End Region

#Region "Dosierungen (nur verwendete) drucken"

    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Public Function fPrintUsedDosierungen(ByVal conn As SQLiteConnection) As Printing.PrintDocument

        ' Prepares the used-dosage report and returns usedDosDocument for the caller to print. The
        ' values read here stay in module fields for BeginPrint and PrintPage, so this call has to
        ' come before the document is printed. It points the three product adapters at conn, loads
        ' the mixer-valve and motor tables, and reads parameters 72, 73, 102, 71 and 80 through
        ' its own adapter.
        Dim PrintMixerVentTableAdapter As New DataSet_BrauG3TableAdapters.T_MixerVentileTableAdapter
        Dim PrintMotorenTableAdapter As New DataSet_BrauG3TableAdapters.T_ProduktMotorenTableAdapter
        Dim PrintParTableAdapter As New DataSet_BrauG3TableAdapters.T_ParTableAdapter
        Dim eAut As eAutomatentyp                                                           ' Automatentyp-Parameter

        gConn = conn
        gProductAdapter.Connection = gConn
        gProdseqAdapter.Connection = gConn
        gDosageAdapter.Connection = gConn

        gMixerVentTable = PrintMixerVentTableAdapter.GetData()
        gProdMotorTable = PrintMotorenTableAdapter.GetData()

        ' Each GetRowByParNb(...).Rows(0) needs the parameter row to exist; a missing row raises
        ' an exception here.
        gZucker = PrintParTableAdapter.GetRowByParNb(72).Rows(0).Item("ParVal")
        gBecher1 = PrintParTableAdapter.GetRowByParNb(73).Rows(0).Item("ParVal")
        gBecher2 = PrintParTableAdapter.GetRowByParNb(102).Rows(0).Item("ParVal")
        eAut = PrintParTableAdapter.GetRowByParNb(71).Rows(0).Item("ParVal")        ' Automatentyp 0=Fil, 1=Hebel, 2=Venturi, 3=Fil+Becher
        ' Automatentypen in DosTypen unterteilen
        If eAut = eAutomatentyp.IBoilerTime Or eAut = eAutomatentyp.IBoilerTimeEBoilerFlowAndGrinder Then
            gDosTyp = 1                                     ' Hebel
        ElseIf eAut = eAutomatentyp.EBoilerFlowGrinderNoCups Then
            gDosTyp = 0                                     ' Fil
        ElseIf eAut = eAutomatentyp.EBoilerFlowAndGrinder Or eAut = eAutomatentyp.EBoilerFlow Then
            gDosTyp = 3                                     ' Fil+Becher
        Else
            gDosTyp = 2                                     ' Venturi
        End If
        ' Parameter 80 decides whether the cup mechanism is double; the result feeds both
        ' fGetTastaturProdukte and the cup choice per product slot.
        If PrintParTableAdapter.GetRowByParNb(80).Rows(0).Item("ParVal") = eSchieber.Zwei Then
            gDoppelbecherwerk = True
        Else
            gDoppelbecherwerk = False
        End If

        Return usedDosDocument

    End Function

    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Private Sub usedDosDocument_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles usedDosDocument.BeginPrint
        ' Print_Dos_Table -> ColumnHeader -> Fixe Werte schreiben (können nicht verändert werden)
        gDosDataView.Columns.Clear()
        ' Builds the 11 header columns of the dosage sequence table in the current language; "R"
        ' is the only fixed header, and the four parameter columns share text row 144 with 1 to 4
        ' appended.
        gDosDataView.Columns.Add("DOS_Retry", "R")
        gDosDataView.Columns.Add("DOS_BID", gKonfTexteTable.Rows(21).Item(gLangString).ToString)
        gDosDataView.Columns.Add("DOS_CID1", gKonfTexteTable.Rows(140).Item(gLangString).ToString)
        gDosDataView.Columns.Add("DOS_CID2", gKonfTexteTable.Rows(20).Item(gLangString).ToString)
        gDosDataView.Columns.Add("DOS_Delay", gKonfTexteTable.Rows(141).Item(gLangString).ToString)
        gDosDataView.Columns.Add("DOS_Dur", gKonfTexteTable.Rows(142).Item(gLangString).ToString)
        gDosDataView.Columns.Add("DOS_Func", gKonfTexteTable.Rows(143).Item(gLangString).ToString)
        gDosDataView.Columns.Add("DOS_Par1", gKonfTexteTable.Rows(144).Item(gLangString).ToString & "1")
        gDosDataView.Columns.Add("DOS_Par2", gKonfTexteTable.Rows(144).Item(gLangString).ToString & "2")
        gDosDataView.Columns.Add("DOS_Par3", gKonfTexteTable.Rows(144).Item(gLangString).ToString & "3")
        gDosDataView.Columns.Add("DOS_Par4", gKonfTexteTable.Rows(144).Item(gLangString).ToString & "4")
        ' Administrator and the technician login named in the condition see all 11 columns; other
        ' logins get columns 0, 2 and 3 hidden and wider parameter columns. Both sets add up to
        ' 702 (for example 30 + 50 + 50 + 140 + 4 × 108), inside the 707 between the margins.
        If gLogin = eLogin.Administrator Or gLogin = eLogin.Techniker_Midanor Then
            gColumnWidth(0) = 20
            gColumnWidth(1) = 30
            gColumnWidth(2) = 40
            gColumnWidth(3) = 40
            gColumnWidth(4) = 50
            gColumnWidth(5) = 50
            gColumnWidth(6) = 140
            gColumnWidth(7) = 83
            gColumnWidth(8) = 83
            gColumnWidth(9) = 83
            gColumnWidth(10) = 83
        Else
            gColumnWidth(0) = 0
            gColumnWidth(1) = 30
            gColumnWidth(2) = 0
            gColumnWidth(3) = 0
            gColumnWidth(4) = 50
            gColumnWidth(5) = 50
            gColumnWidth(6) = 140
            gColumnWidth(7) = 108
            gColumnWidth(8) = 108
            gColumnWidth(9) = 108
            gColumnWidth(10) = 108
        End If

        ' Resets the page count, refills gProdNbArray through fGetTastaturProdukte and restarts
        ' the product index, so every print starts with the first product.
        gPageNb = 0
        ' Tastaturprodukte ermitteln
        gCount = fGetTastaturProdukte(gProdNbArray, gConn, gDoppelbecherwerk)

        gArrayId = 0
        gXStart = gRand_X
        ' The line step for this report is the bold-10 height plus 5.
        gYZeile = gBold_10.Height + 5
        gXSpalte = 100

    End Sub

    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Private Sub usedDosDocument_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles usedDosDocument.PrintPage
        ' Prints one page of the used-dosage report: a site header, then for each product from
        ' gArrayId on either its dosage block (name, key text, dosage-type, cup and sugar texts,
        ' date/time/version, and the sequence table) or one line with the product, its cup text
        ' and text row 229. After each product it checks whether the next product's block still
        ' fits; if not it requests another page and stops, leaving gArrayId on that product for
        ' the next call.
        Dim RowAvailable, MorePages As Boolean, l, n, Becher As Integer, Zeit, Datum, Version, Motor As String
        Dim DosNb As Integer
        Dim Zuckerausgabe As Integer
        Dim DosTyp As Integer
        Dim Programm_V As String                                            ' Bezeichnung der Zuckerausgabe
        Dim TextZucker As String

        Dim TextKeys As String

        Dim ProdDosRow As New DataSet_Produkte.T_DosageDataTable
        Dim mString As String = ""
        Dim zr_KopfTabelle As New DataView

        Dim adapter As New DataSet_BrauG3TableAdapters.T_DatabaseTableAdapter
        Dim Standort As String
        ' ---- aktuelle Instanzen
        Dim g As Graphics = e.Graphics
        ' Schrift für Rezeptur-Ausdruck (andere Schrift für Header-Ausdruck)
        Standort = adapter.GetData.Rows(0).Item("Name") & " " & System.Text.Encoding.Default.GetString(adapter.GetData.Rows(0).Item("Standort"))
        g.DrawString(Standort, gBold_12, Brushes.Black, gRand_X, gStart_Header_Y)

        g.DrawLine(gPen_1, New Point(gRand_X, gRand_Header_Y), New Point(gMax_X, gRand_Header_Y))
        gXPoint = gXStart
        gYPoint = gRand_Inhalt_Y
        ' Rezeptur lesen
        Do While Not MorePages And gArrayId < gCount ' bei 2 Seiten vorheriger Dosierung von bevorstehender gleichen ProduktNb erkennen
            gProdNb = gProdNbArray(gArrayId)
            ProdDosRow = gDosageAdapter.GetRowsByProdNb(gProdNb)
            ' Zum Drucken die nächsten verwendeten Dosierungen ermitteln

            If gDoppelbecherwerk And gArrayId Mod 2 = 1 Then
                Becher = gBecher2
            Else
                Becher = gBecher1
            End If
            l = 0
            ' l is reset to 0 before each call. The result decides between the dosage block and
            ' the one-line entry, and DosNb, passed in here, is what the lookups below use.
            RowAvailable = fGetUsedDosNb(gMixerVentTable, gProdMotorTable, ProdDosRow, gZucker, Becher, gDosTyp, l, DosNb)
            If RowAvailable Then
                ' Dosierung anzeigen!
                TextZucker = fGetParValText(73, Becher)
                Zuckerausgabe = gDosageAdapter.GetRowByProdNbAndDosNb(gProdNb, DosNb).Rows(0).Item("Zuckerausgabe")
                Programm_V = fGetParValText(72, Zuckerausgabe)
                DosTyp = gDosageAdapter.GetRowByProdNbAndDosNb(gProdNb, DosNb).Rows(0).Item("DosTyp")
                Motor = fGetAuswahlText(eAuswahl.DosTyp, DosTyp)
                TextKeys = gDosageAdapter.GetRowByProdNbAndDosNb(gProdNb, DosNb).Rows(0).Item("Beschreibung").ToString
                ' Product names are stored as bytes in the column named by gLangString and decoded
                ' with the default encoding.
                mString = System.Text.Encoding.Default.GetString(gProductAdapter.GetRowByProdNb(gProdNb).Rows(0).Item(gLangString))
                g.DrawString(mString, gBold_10, Brushes.Black, gXStart, gYPoint)
                ' The dosage description is right-aligned to gMax_X on the same line as the
                ' product name.
                g.DrawString(TextKeys, gBold_10, Brushes.Black, gMax_X - g.MeasureString(TextKeys, gBold_10).Width, gYPoint)
                gYPoint = gYPoint + gYZeile
                g.DrawString(Motor & " / " & TextZucker & " / " & Programm_V, gBold_10, Brushes.Black, gXStart, gYPoint)
                ' Left(..., 5) keeps hours and minutes, e.g. "14:32:10" becomes "14:32".
                Zeit = Left(gDosageAdapter.GetRowByProdNbAndDosNb(gProdNb, DosNb).Rows(0).Item("Zeit").ToString(), 5)
                Datum = gDosageAdapter.GetRowByProdNbAndDosNb(gProdNb, DosNb).Rows(0).Item("Datum").ToString()
                Version = gDosageAdapter.GetRowByProdNbAndDosNb(gProdNb, DosNb).Rows(0).Item("Version").ToString()
                g.DrawString(Datum & " / " & Zeit & " / " & Version, gBold_10, Brushes.Black, gMax_X - g.MeasureString(Datum & " / " & Zeit & " / " & Version, gBold_10).Width, gYPoint)
                gYPoint = gYPoint + gYZeile + 5
                zr_KopfTabelle = fLoad_DosView(gProdseqAdapter.GetRowsByProdNbAndDosNb(gProdNb, DosNb))
                ' The sequence table always starts at its row 0 with 8-point fonts; its return is
                ' the top of its last row, and two line steps leave a gap before the next product.
                gYPoint = fPrintDataGrid(g, gDosDataView, zr_KopfTabelle.Table, gXPoint, gYPoint, gColumnWidth, gBold_8, gRegular_8, 0) + 2 * gYZeile
            Else
                TextZucker = fGetParValText(73, Becher)
                mString = System.Text.Encoding.Default.GetString(gProductAdapter.GetRowByProdNb(gProdNb).Rows(0).Item(gLangString))
                g.DrawString(mString & ", " & TextZucker & " -> " & gKonfTexteTable.Rows(229)(gLangString).ToString, gBold_10, Brushes.Black, gXStart, gYPoint) ' untätig
                ' A product without a used dosage takes two line steps: one for its line and one
                ' as gap.
                gYPoint = gYPoint + 2 * gYZeile
            End If
            gArrayId += 1
            ' Look-ahead: the next product's cup and used dosage are worked out exactly as above,
            ' and its sequence row count n estimates the height of its block.
            If gArrayId < gCount Then ' Mehrseitenerkennung für nachfolgendes Produkt, wenn vorhandenes Produkt nicht auf eine Seite passt
                gProdNb = gProdNbArray(gArrayId)
                ProdDosRow = gDosageAdapter.GetRowsByProdNb(gProdNb)
                ' Zum Drucken die nächsten verwendeten Dosierungen ermitteln

                If gDoppelbecherwerk And gArrayId Mod 2 = 1 Then
                    Becher = gBecher2
                Else
                    Becher = gBecher1
                End If
                l = 0
                RowAvailable = fGetUsedDosNb(gMixerVentTable, gProdMotorTable, ProdDosRow, gZucker, Becher, gDosTyp, l, DosNb)
                If RowAvailable Then
                    ' Überlauferkennung
                    n = gProdseqAdapter.GetCountOfRowsByProdNbAndDosNb(gProdNb, DosNb).Value
                    ' Fit test: n lines plus one line plus 5 must end within gMax_Inhalt_Y.
                    ' Example: gYPoint 900, n 8 and gYZeile 20 give 900 + 160 + 20 + 5 = 1085,
                    ' above 1079, so the page ends here. A next product without a used dosage
                    ' never triggers a break.
                    If gYPoint + n * gYZeile + gYZeile + 5 > gMax_Inhalt_Y Then     ' n * gYZeile: Anzahl Zeilen aus Dosierungstabelle
                        e.HasMorePages = True
                        MorePages = True
                    End If
                End If
            End If
        Loop
        ' The page count is raised before the footer so the footer shows this page's number.
        gPageNb = gPageNb + 1
        fPrintFooter(g)

    End Sub
#End Region

#Region "Dosierungen drucken (-> DosFrame)"
    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Public Function fPrintDosierungen(ByVal ProdNb As Integer, ByVal bAll As Boolean, ByVal DosNb As Integer, ByVal ConnTyp As Integer, ByVal conn As SQLiteConnection) As Printing.PrintDocument

        ' Stores the product, the dosage choice, the connection type and the connection for
        ' dosDocument and returns it; nothing is read from the database until the document prints.
        ' With bAll True the DosNb argument is not used and every dosage of ProdNb is printed.
        gProdNb = ProdNb
        gDosNb = DosNb
        gbAll = bAll
        gConn = conn
        ' ConnTyp arrives as an Integer and is stored as eConnTyp. eConnTyp.Archiv replaces the
        ' site line in the header with a fixed text.
        gConnTyp = ConnTyp

        gProductAdapter.Connection = gConn
        gProdseqAdapter.Connection = gConn
        gDosageAdapter.Connection = gConn

        Return dosDocument
    End Function

    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Private Sub dosDocument_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles dosDocument.BeginPrint

        ' Print_Dos_Table -> ColumnHeader -> Fixe Werte schreiben (können nicht verändert werden)
        gDosDataView.Columns.Clear()
        ' Same header columns as usedDosDocument_BeginPrint, in the current language.
        gDosDataView.Columns.Add("DOS_Retry", "R")
        gDosDataView.Columns.Add("DOS_BID", gKonfTexteTable.Rows(21).Item(gLangString).ToString)
        gDosDataView.Columns.Add("DOS_CID1", gKonfTexteTable.Rows(140).Item(gLangString).ToString)
        gDosDataView.Columns.Add("DOS_CID2", gKonfTexteTable.Rows(20).Item(gLangString).ToString)
        gDosDataView.Columns.Add("DOS_Delay", gKonfTexteTable.Rows(141).Item(gLangString).ToString)
        gDosDataView.Columns.Add("DOS_Dur", gKonfTexteTable.Rows(142).Item(gLangString).ToString)
        gDosDataView.Columns.Add("DOS_Func", gKonfTexteTable.Rows(143).Item(gLangString).ToString)
        gDosDataView.Columns.Add("DOS_Par1", gKonfTexteTable.Rows(144).Item(gLangString).ToString & "1")
        gDosDataView.Columns.Add("DOS_Par2", gKonfTexteTable.Rows(144).Item(gLangString).ToString & "2")
        gDosDataView.Columns.Add("DOS_Par3", gKonfTexteTable.Rows(144).Item(gLangString).ToString & "3")
        gDosDataView.Columns.Add("DOS_Par4", gKonfTexteTable.Rows(144).Item(gLangString).ToString & "4")
        ' Same login-dependent widths as the used-dosage report, both adding up to 702.
        If gLogin = eLogin.Administrator Or gLogin = eLogin.Techniker_Midanor Then
            gColumnWidth(0) = 20
            gColumnWidth(1) = 30
            gColumnWidth(2) = 40
            gColumnWidth(3) = 40
            gColumnWidth(4) = 50
            gColumnWidth(5) = 50
            gColumnWidth(6) = 140
            gColumnWidth(7) = 83
            gColumnWidth(8) = 83
            gColumnWidth(9) = 83
            gColumnWidth(10) = 83
        Else
            gColumnWidth(0) = 0
            gColumnWidth(1) = 30
            gColumnWidth(2) = 0
            gColumnWidth(3) = 0
            gColumnWidth(4) = 50
            gColumnWidth(5) = 50
            gColumnWidth(6) = 140
            gColumnWidth(7) = 108
            gColumnWidth(8) = 108
            gColumnWidth(9) = 108
            gColumnWidth(10) = 108
        End If

        ' gPrintDosNb back to 0 makes every print start with the product's first dosage.
        gPageNb = 0
        gPrintDosNb = 0
        gXStart = gRand_X
        gYZeile = gBold_10.Height + 5
        gXSpalte = 100


    End Sub

    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Private Sub dosDocument_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles dosDocument.PrintPage
        ' Prints one page of dosage blocks for gProdNb. The header shows text row 150 and the site
        ' (or text row 19 in archive mode) on the left and the product name on the right. Blocks
        ' run from list index gPrintDosNb; after each block the next one's sequence row count
        ' decides whether it still fits, and if not gPrintDosNb is set to its index and another
        ' page is requested.
        Dim MorePages As Boolean
        Dim j, k, l, Becher, Zeilen As Integer
        Dim Zeit As String
        Dim Zuckerausgabe As Integer
        Dim TextZucker As String
        Dim DosTyp As Integer
        Dim Motor As String
        Dim TextKey As String
        Dim Beschreibung As String

        Dim mString As String = ""
        Dim zr_KopfTabelle As New DataView

        Dim adapter As New DataSet_BrauG3TableAdapters.T_DatabaseTableAdapter
        Dim Standort As String

        ' ---- aktuelle Instanzen
        Dim g As Graphics = e.Graphics
        ' Schrift für Rezeptur-Ausdruck (andere Schrift für Header-Ausdruck)
        If gConnTyp = eConnTyp.Archiv Then
            Standort = gKonfTexteTable.Rows(19).Item(gLangString).ToString
        Else
            ' The site line joins the Name column with the byte-stored Standort column decoded
            ' with the default encoding.
            Standort = adapter.GetData.Rows(0).Item("Name") & " " & System.Text.Encoding.Default.GetString(adapter.GetData.Rows(0).Item("Standort"))
        End If
        ' A product with no name in the current language leaves the right side of the header empty
        ' instead of failing the decode.
        If Not IsDBNull(gProductAdapter.GetRowByProdNb(gProdNb).Rows(0).Item(gLangString)) Then
            mString = System.Text.Encoding.Default.GetString(gProductAdapter.GetRowByProdNb(gProdNb).Rows(0).Item(gLangString))
        End If
        g.DrawString(gKonfTexteTable.Rows(150)(gLangString).ToString & " " & Standort & ":", gBold_12, Brushes.Black, gRand_X, gStart_Header_Y)
        g.DrawString(mString, gBold_12, Brushes.Black, gMax_X - g.MeasureString(mString, gBold_12).Width, gStart_Header_Y)

        g.DrawLine(gPen_1, New Point(gRand_X, gRand_Header_Y), New Point(gMax_X, gRand_Header_Y))
        gXPoint = gXStart
        gYPoint = gRand_Inhalt_Y
        ' Rezeptur lesen
        If gbAll Then      ' Alle Dosierungen
            ' l is the highest list index to print: count - 1 for all dosages, 0 for a single one.
            ' Example: 4 dosages give l = 3, so j runs 0 to 3, spread over as many pages as the
            ' fit test needs.
            l = gDosageAdapter.GetCountOfRowsByProdNb(gProdNb) - 1    ' Übergeben wird max. Index -> siehe Dosage-Dialog
        Else
            l = 0
        End If
        j = gPrintDosNb
        Do While Not MorePages And j <= l
            If gbAll Then
                ' k is the DosNb of list row j, so the printed order follows the row order
                ' GetRowsByProdNb returns; in single mode k is always gDosNb.
                k = gDosageAdapter.GetRowsByProdNb(gProdNb).Rows(j).Item("DosNb")
            Else
                k = gDosNb
            End If
            ' The cup size is shown through parameter 73's value texts and the sugar output
            ' through parameter 72's, the same lookups the used-dosage report makes.
            Becher = gDosageAdapter.GetRowByProdNbAndDosNb(gProdNb, k).Rows(0).Item("Bechergroesse")
            TextZucker = fGetParValText(73, Becher)
            Zuckerausgabe = gDosageAdapter.GetRowByProdNbAndDosNb(gProdNb, k).Rows(0).Item("Zuckerausgabe")
            Motor = fGetParValText(72, Zuckerausgabe)
            DosTyp = gDosageAdapter.GetRowByProdNbAndDosNb(gProdNb, k).Rows(0).Item("DosTyp")
            TextKey = fGetAuswahlText(eAuswahl.DosTyp, DosTyp)
            Beschreibung = gDosageAdapter.GetRowByProdNbAndDosNb(gProdNb, k).Rows(0).Item("Beschreibung").ToString
            g.DrawString(Beschreibung, gBold_10, Brushes.Black, gXStart, gYPoint)
            gYPoint = gYPoint + gYZeile
            g.DrawString(TextKey & " / " & TextZucker & " / " & Motor, gBold_10, Brushes.Black, gXStart, gYPoint)
            Zeit = Left(gDosageAdapter.GetRowByProdNbAndDosNb(gProdNb, k).Rows(0).Item("Zeit").ToString(), 5)
            ' Date, stored time and version start at x gXStart + 5 * gXSpalte + 42, which is 602
            ' with gXStart 60.
            g.DrawString(gDosageAdapter.GetRowByProdNbAndDosNb(gProdNb, k).Rows(0).Item("Datum").ToString() & " / " & Zeit & " / " & gDosageAdapter.GetRowByProdNbAndDosNb(gProdNb, k).Rows(0).Item("Version").ToString(), gBold_10, Brushes.Black, gXStart + 5 * gXSpalte + 42, gYPoint)
            gYPoint = gYPoint + gYZeile + 5
            zr_KopfTabelle = fLoad_DosView(gProdseqAdapter.GetRowsByProdNbAndDosNb(gProdNb, k))
            ' Each dosage's sequence table starts at its row 0; two line steps after its last row
            ' separate it from the next block.
            gYPoint = fPrintDataGrid(g, gDosDataView, zr_KopfTabelle.Table, gXPoint, gYPoint, gColumnWidth, gBold_8, gRegular_8, 0) + 2 * gYZeile
            ' Überlauferkennung
            If j < l Then
                k = gDosageAdapter.GetRowsByProdNb(gProdNb).Rows(j + 1).Item("DosNb")
                Zeilen = gProdseqAdapter.GetCountOfRowsByProdNbAndDosNb(gProdNb, k).Value
                If gYPoint + Zeilen * gYZeile + gYZeile + 5 > gMax_Inhalt_Y Then
                    e.HasMorePages = True
                    MorePages = True
                    gPrintDosNb = j + 1
                End If
            End If
            j = j + 1
        Loop

        ' FootLine
        gPageNb = gPageNb + 1
        fPrintFooter(g)

    End Sub
#End Region

#Region "Automatendefinition drucken"
    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Public Function fPrintAutomatenDefinition(ByVal conn As SQLiteConnection) As Printing.PrintDocument

        ' Points the database and parameter adapters at conn and returns autdefDocument. The
        ' report is one page, since its PrintPage never sets HasMorePages.
        gConn = conn
        gPageNb = 0

        gDatabaseAdapter.Connection = gConn
        gParAdapter.Connection = gConn

        Return autdefDocument

    End Function

    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Private Sub autDefDocument_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles autdefDocument.BeginPrint
        ' Resets the page count and rebuilds the motor, quantity and mixer headers in the current
        ' language before the page prints.
        gPageNb = 0

        fInit_Autdef_Tables()

    End Sub

    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Private Sub autDefDocument_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles autdefDocument.PrintPage
        ' Builds connection strings for three database files under gDataPath\Datenbanken and hands
        ' them to fGetKonfigurationsVersion for the version in the header. The header puts text
        ' row 29 on the left and site, date, time and version right-aligned, then draws the rule
        ' at gRand_Header_Y.
        Dim RefConn As New SQLiteConnection
        Dim Standort, Datum, Zeit, Version, Head As String
        Dim g As Graphics

        Dim conProd As New SQLiteConnection
        Dim conText As New SQLiteConnection

        RefConn.ConnectionString = "DataSource=" & gDataPath & "Datenbanken\BrauG3.db"
        conProd.ConnectionString = "DataSource=" & gDataPath & "Datenbanken\ProdG3.db"
        conText.ConnectionString = "DataSource=" & gDataPath & "Datenbanken\TextG3.db"

        ' aktuelle Instanzen
        g = e.Graphics
        ' The line step for this and the other parameter reports is the regular-10 height plus 5.
        gYZeile = gRegular_10.Height + 5
        Standort = gDatabaseAdapter.GetData.Rows(0).Item("Name") & " " & System.Text.Encoding.Default.GetString(gDatabaseAdapter.GetData.Rows(0).Item("Standort"))
        Datum = gDatabaseAdapter.GetData.Rows(0).Item("Datum")
        ' Date and time are the database table's stored Datum and Zeit values, not the clock; the
        ' footer adds the print time.
        Zeit = Left(gDatabaseAdapter.GetData.Rows(0).Item("Zeit"), 5)
        Version = fGetKonfigurationsVersion(RefConn, conProd, conText)
        g.DrawString(gKonfTexteTable.Rows(29)(gLangString).ToString & ":", gBold_10, Brushes.Black, gRand_X, gStart_Header_Y)
        Head = Standort & " / " & Datum & " / " & Zeit & " / " & Version
        g.DrawString(Head, gBold_10, Brushes.Black, gMax_X - g.MeasureString(Head, gBold_10).Width, gStart_Header_Y)

        g.DrawLine(gPen_1, New Point(gRand_X, gRand_Header_Y), New Point(gMax_X, gRand_Header_Y))

        ' Automatendefinition-Inhalt drucken
        fPrint_Autdef_Inhalt(g, gRand_Inhalt_Y)

        gPageNb = gPageNb + 1
        fPrintFooter(g)

    End Sub

    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Public Function fInit_Autdef_Tables() As Integer

        ' Rebuilds the header columns of the product-motor, instant-quantity, bean-quantity and
        ' mixer grids in the current language; the "%" and "mg/s" headers are fixed. Their column
        ' order has to match the tables the Automaten_Definition loaders return, because
        ' fPrintDataGrid pairs header and data by index. Always returns 1.
        gProdMotView.Columns.Clear()
        gProdMotView.Columns.Add("PM_Nr", gKonfTexteTable.Rows(106)(gLangString).ToString)
        gProdMotView.Columns.Add("PM_Motor", gKonfTexteTable.Rows(107)(gLangString).ToString)
        gProdMotView.Columns.Add("PM_Massenstrom", "mg/s")
        gProdMotView.Columns.Add("PM_Heizung", gKonfTexteTable.Rows(172)(gLangString).ToString)

        '####################### MengenViewInstant  #######################
        gMengenViewInstant.Columns.Clear()
        gMengenViewInstant.Columns.Add("ME_Instant", gKonfTexteTable.Rows(181)(gLangString).ToString)
        gMengenViewInstant.Columns.Add("ME_InstProz", "%")

        '%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%
        gMengenViewBohne.Columns.Clear()
        gMengenViewBohne.Columns.Add("ME_Bohnen", gKonfTexteTable.Rows(182)(gLangString).ToString)
        gMengenViewBohne.Columns.Add("ME_BohnProz", "%")
        gMengenViewBohne.Columns.Add("ME_Massenstrom", "mg/s")

        '%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%
        gMixerView.Columns.Clear()
        gMixerView.Columns.Add("MI_Nr", gKonfTexteTable.Rows(109)(gLangString).ToString)
        gMixerView.Columns.Add("MI_1", gKonfTexteTable.Rows(107)(gLangString).ToString & " 1")
        gMixerView.Columns.Add("MI_2", gKonfTexteTable.Rows(107)(gLangString).ToString & " 2")
        gMixerView.Columns.Add("MI_3", gKonfTexteTable.Rows(107)(gLangString).ToString & " 3")
        gMixerView.Columns.Add("MI_VH", gKonfTexteTable.Rows(110)(gLangString).ToString)
        gMixerView.Columns.Add("MI_VK", gKonfTexteTable.Rows(111)(gLangString).ToString)

        '%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%
        Return 1

    End Function

    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Public Function fPrint_Autdef_Inhalt(ByVal g As Graphics, ByVal YPoint As Integer) As Integer
        ' Draws the machine definition page: the picture named in the database's InfoFile column
        ' at the top right with its port labels, a column of machine settings at the top left, and
        ' the instant, bean, product-motor and mixer tables below. It creates an
        ' Automaten_Definition instance for the label controls and table loaders and disposes it
        ' at the end. Returns the top of the mixer table's last row plus one line.
        Dim TextNumber As Integer, XPoint As Integer
        Dim Picture As String
        Dim TextKeys As String
        Dim zr_KopfTabelle As New DataView
        Dim label As New Automaten_Definition

        ' Bild holen
        Picture = gDatabaseAdapter.GetData.Rows(0).Item("InfoFile")
        ' Bild drucken: Es wird kein Label mitgedruckt -> Der Automatentyp fehlt! Weiter beachten!!!
        g.DrawImage(Image.FromFile((gDataPath & "Dokumentation\Bilder\" & Picture).Replace("\"c, IO.Path.DirectorySeparatorChar)), gMax_X - PicWidth, YPoint, PicWidth, PicHeight)
        g.DrawRectangle(gPen_1, gMax_X - PicWidth, YPoint, PicWidth, PicHeight)
        ' Die Labels layouten und die Koordinaten auf dem Ausdruck ermitteln
        XPoint = gMax_X - PicWidth
        fPrint_Pic_Label(label.Label_P1, Picture, "P1", XPoint, YPoint, g)
        fPrint_Pic_Label(label.Label_P2, Picture, "P2", XPoint, YPoint, g)
        fPrint_Pic_Label(label.Label_P3, Picture, "P3", XPoint, YPoint, g)
        fPrint_Pic_Label(label.Label_P4, Picture, "P4", XPoint, YPoint, g)
        fPrint_Pic_Label(label.Label_P5, Picture, "P5", XPoint, YPoint, g)
        fPrint_Pic_Label(label.Label_P6, Picture, "P6", XPoint, YPoint, g)
        fPrint_Pic_Label(label.Label_P7, Picture, "P7", XPoint, YPoint, g)
        fPrint_Pic_Label(label.Label_M1, Picture, "M1", XPoint, YPoint, g)
        fPrint_Pic_Label(label.Label_M2, Picture, "M2", XPoint, YPoint, g)
        fPrint_Pic_Label(label.Label_M3, Picture, "M3", XPoint, YPoint, g)
        fPrint_Pic_Label(label.Label_M4, Picture, "M4", XPoint, YPoint, g)

        ' The text column restarts at the left margin and content top, beside the picture; each
        ' value is drawn 170 to the right of its label.
        XPoint = gRand_X
        YPoint = gRand_Inhalt_Y
        ' Automatentyp drucken
        g.DrawString(T_ParTextsTableAdapter.GetRowByParNb(71).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(71)(0).ParVal
        TextKeys = fGetParValText(71, TextNumber)
        g.DrawString(TextKeys, gRegular_10, Brushes.Black, XPoint + 170, YPoint)
        ' Schalterposition Midanor drucken
        YPoint = YPoint + gYZeile
        g.DrawString(gKonfTexteTable.Rows(17)(gLangString).ToString & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(55)(0).ParVal
        TextKeys = fGetParValText(55, TextNumber)
        g.DrawString(TextKeys, gRegular_10, Brushes.Black, XPoint + 170, YPoint)
        ' Pumpe drucken
        YPoint = YPoint + gYZeile
        g.DrawString(gKonfTexteTable.Rows(6)(gLangString).ToString & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(65)(0).ParVal
        TextKeys = fGetParValText(65, TextNumber)
        g.DrawString(TextKeys, gRegular_10, Brushes.Black, XPoint + 170, YPoint)
        ' Mischer Konstantsteine
        YPoint = YPoint + gYZeile
        g.DrawString(gKonfTexteTable.Rows(256)(gLangString).ToString & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(73)(0).ParVal
        ' This line joins the value texts of parameters 109, 73 and 102, separated by slashes.
        TextKeys = fGetParValText(109, gParAdapter.GetRowByParNb(109)(0).ParVal) & " / " & fGetParValText(73, gParAdapter.GetRowByParNb(73)(0).ParVal) & " / " & fGetParValText(102, gParAdapter.GetRowByParNb(102)(0).ParVal)
        g.DrawString(TextKeys, gRegular_10, Brushes.Black, XPoint + 170, YPoint)
        ' Wasserquelle
        YPoint = YPoint + gYZeile
        g.DrawString(T_ParTextsTableAdapter.GetRowByParNb(72).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(72)(0).ParVal
        TextKeys = fGetParValText(72, TextNumber)
        g.DrawString(TextKeys, gRegular_10, Brushes.Black, XPoint + 170, YPoint)
        ' Mahlfunktion
        YPoint = YPoint + gYZeile
        g.DrawString(T_ParTextsTableAdapter.GetRowByParNb(76).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(76)(0).ParVal
        TextKeys = fGetParValText(76, TextNumber)
        g.DrawString(TextKeys, gRegular_10, Brushes.Black, XPoint + 170, YPoint)
        ' Becherstation
        YPoint = YPoint + gYZeile
        g.DrawString(T_ParTextsTableAdapter.GetRowByParNb(85).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(85)(0).ParVal
        TextKeys = fGetParValText(85, TextNumber)
        g.DrawString(TextKeys, gRegular_10, Brushes.Black, XPoint + 170, YPoint)

        'Produkt/Mengen-Tabelle
        YPoint = YPoint + gYZeile
        YPoint = YPoint + gYZeile
        ' Tabelle Instant
        g.DrawString(gKonfTexteTable.Rows(180)(gLangString).ToString & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        YPoint = YPoint + gYZeile
        ' The instant table has two columns, 105 and 35 wide. After each table the returned
        ' last-row top gets one line added, and one more line follows before the next title.
        gColumnWidth(0) = 105
        gColumnWidth(1) = 35
        zr_KopfTabelle = label.fLoad_MengenTabelleInstant()
        YPoint = fPrintDataGrid(g, gMengenViewInstant, zr_KopfTabelle.Table, XPoint, YPoint, gColumnWidth, gBold_10, gRegular_10, 0) + gYZeile

        ' Tabelle Bohne
        YPoint = YPoint + gYZeile
        g.DrawString(gKonfTexteTable.Rows(180)(gLangString).ToString & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        YPoint = YPoint + gYZeile
        gColumnWidth(0) = 105
        gColumnWidth(1) = 35
        gColumnWidth(2) = 40
        zr_KopfTabelle = label.fLoad_MengenTabelleBohne()
        YPoint = fPrintDataGrid(g, gMengenViewBohne, zr_KopfTabelle.Table, XPoint, YPoint, gColumnWidth, gBold_10, gRegular_10, 0) + gYZeile

        ' Produkt/Motor-Tabelle
        YPoint = YPoint + gYZeile
        g.DrawString(gKonfTexteTable.Rows(105)(gLangString).ToString & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        YPoint = YPoint + gYZeile
        ' Product-motor widths 55 + 150 + 40 + 75 = 320 leave the table clear of the picture,
        ' which starts at x 404.
        gColumnWidth(0) = 55
        gColumnWidth(1) = 150
        gColumnWidth(2) = 40
        gColumnWidth(3) = 75
        zr_KopfTabelle = label.fLoad_ProduktMotorTabelle()
        YPoint = fPrintDataGrid(g, gProdMotView, zr_KopfTabelle.Table, XPoint, YPoint, gColumnWidth, gBold_10, gRegular_10, 0) + gYZeile

        ' Produkt/Mixer-Tabelle
        YPoint = YPoint + gYZeile
        g.DrawString(gKonfTexteTable.Rows(108)(gLangString).ToString & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        YPoint = YPoint + gYZeile
        gColumnWidth(0) = 55
        ' Mixer widths 55 + 3 × 144 + 2 × 110 = 707 fill the whole content width from 60 to 767.
        gColumnWidth(1) = 144
        gColumnWidth(2) = 144
        gColumnWidth(3) = 144
        gColumnWidth(4) = 110
        gColumnWidth(5) = 110
        zr_KopfTabelle = label.fLoad_MixerTabelle()
        YPoint = fPrintDataGrid(g, gMixerView, zr_KopfTabelle.Table, XPoint, YPoint, gColumnWidth, gBold_10, gRegular_10, 0) + gYZeile

        ' Disposing the instance also ends the label controls used for the picture overlay.
        label.Dispose()
        Return YPoint

    End Function

#End Region

#Region "Direkttastatur drucken"
    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Public Function fPrintDirekttastatur(ByVal conn As SQLiteConnection) As Printing.PrintDocument

        ' Points the database adapter at conn, resets the page count and returns
        ' direktTastDocument.
        gConn = conn
        gPageNb = 0

        gDatabaseAdapter.Connection = gConn

        Return direktTastDocument

    End Function

    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Private Sub direktTastDocument_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles direktTastDocument.BeginPrint

        ' Resets the page count and rebuilds the direct-key headers; gRowNb is reset by PrintPage
        ' on the first page.
        gPageNb = 0

        fInit_Direkttast_Table()

    End Sub

    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Private Sub direktTastDocument_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles direktTastDocument.PrintPage
        ' Same header as the other parameter reports, titled by text row 65. On the first page
        ' gRowNb is set to 0; later pages keep the row the previous page stopped at.
        Dim RefConn As New SQLiteConnection
        Dim Standort, Datum, Zeit, Version, Head As String
        Dim g As Graphics

        Dim conProd As New SQLiteConnection
        Dim conText As New SQLiteConnection

        RefConn.ConnectionString = "DataSource=" & gDataPath & "Datenbanken\BrauG3.db"
        conProd.ConnectionString = "DataSource=" & gDataPath & "Datenbanken\ProdG3.db"
        conText.ConnectionString = "DataSource=" & gDataPath & "Datenbanken\TextG3.db"

        ' aktuelle Instanzen
        g = e.Graphics
        gYZeile = gRegular_10.Height + 5
        Standort = gDatabaseAdapter.GetData.Rows(0).Item("Name") & " " & System.Text.Encoding.Default.GetString(gDatabaseAdapter.GetData.Rows(0).Item("Standort"))
        Datum = gDatabaseAdapter.GetData.Rows(0).Item("Datum")
        Zeit = Left(gDatabaseAdapter.GetData.Rows(0).Item("Zeit"), 5)
        Version = fGetKonfigurationsVersion(RefConn, conProd, conText)
        g.DrawString(gKonfTexteTable.Rows(65)(gLangString).ToString & ":", gBold_10, Brushes.Black, gRand_X, gStart_Header_Y)
        Head = Standort & " / " & Datum & " / " & Zeit & " / " & Version
        g.DrawString(Head, gBold_10, Brushes.Black, gMax_X - g.MeasureString(Head, gBold_10).Width, gStart_Header_Y)

        g.DrawLine(gPen_1, New Point(gRand_X, gRand_Header_Y), New Point(gMax_X, gRand_Header_Y))

        ' Direkttast-Inhalt drucken
        If gPageNb = 0 Then gRowNb = 0
        ' e.HasMorePages is a property passed ByRef, so Visual Basic writes the function's
        ' MorePages result back into it after the call; that is how the page loop keeps going.
        fPrint_Direkttast_Inhalt(g, gRand_Inhalt_Y, e.HasMorePages, False)

        gPageNb = gPageNb + 1
        fPrintFooter(g)

    End Sub

    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Public Function fInit_Direkttast_Table() As Integer

        ' Eleven header columns; D_Key and D_ProdNb have empty headers and get width 0 in both
        ' layouts of fPrint_Direkttast_Inhalt, so they never appear.
        gDirektView.Columns.Clear()
        gDirektView.Columns.Add("D_Key", "")
        gDirektView.Columns.Add("D_Nr", gKonfTexteTable.Rows(69)(gLangString).ToString)
        gDirektView.Columns.Add("D_PRL", gKonfTexteTable.Rows(217)(gLangString).ToString)
        gDirektView.Columns.Add("D_OptionEn", gKonfTexteTable.Rows(220)(gLangString).ToString)
        gDirektView.Columns.Add("D_Text", gKonfTexteTable.Rows(222)(gLangString).ToString)
        gDirektView.Columns.Add("D_ProdNb", "")
        gDirektView.Columns.Add("D_Muehle", gKonfTexteTable.Rows(149)(gLangString).ToString)
        gDirektView.Columns.Add("D_Rezeptur", gKonfTexteTable.Rows(5)(gLangString).ToString)
        gDirektView.Columns.Add("D_Becher", gKonfTexteTable.Rows(37)(gLangString).ToString)
        gDirektView.Columns.Add("D_Portionen", gKonfTexteTable.Rows(145)(gLangString).ToString)
        gDirektView.Columns.Add("D_Zaehler", gKonfTexteTable.Rows(179)(gLangString).ToString)
        Return 1

    End Function

    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Public Function fPrint_Direkttast_Inhalt(ByVal g As Graphics, ByVal YPoint As Integer, ByRef MorePages As Boolean, ByVal bProdUnterlagen As Boolean) As Integer
        ' Prints as many direct-key rows as fit from gRowNb on and sets MorePages when rows
        ' remain. The title line appears only on the first page. bProdUnterlagen selects a narrow
        ' layout with only the number and text columns (45 and 190); otherwise nine columns
        ' totalling 710 are shown. The table is reloaded from a new Tastatur instance on every
        ' page.
        Dim XPoint As Integer
        Dim adapter As New DataView
        Dim direkttast As New Tastatur

        XPoint = gRand_X

        If gRowNb = 0 Then
            g.DrawString(gKonfTexteTable.Rows(65)(gLangString).ToString & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
            YPoint = YPoint + gYZeile
        End If

        If bProdUnterlagen = True Then
            'neues Layout - ohne Eco, Instant, Bohne, Introtext und Portion
            gColumnWidth(0) = 0
            gColumnWidth(1) = 45
            gColumnWidth(2) = 0
            gColumnWidth(3) = 0
            gColumnWidth(4) = 190
            gColumnWidth(5) = 0
            gColumnWidth(6) = 0
            gColumnWidth(7) = 0
            gColumnWidth(8) = 0
            gColumnWidth(9) = 0
            gColumnWidth(10) = 0
        Else
            'altes Layout - Droplist
            gColumnWidth(0) = 0
            gColumnWidth(1) = 40
            gColumnWidth(2) = 30
            gColumnWidth(3) = 70
            gColumnWidth(4) = 180
            gColumnWidth(5) = 0
            gColumnWidth(6) = 60
            gColumnWidth(7) = 140
            gColumnWidth(8) = 60
            gColumnWidth(9) = 70
            gColumnWidth(10) = 60
        End If

        adapter = direkttast.fLoad_DirTabelleForPrint()
        YPoint = fPrintDataGrid_DirektTast(g, gDirektView, adapter.Table, XPoint, YPoint, gColumnWidth, gBold_8, gRegular_8, gRowNb)
        ' gRowNb now holds the first unprinted row. Example: 60 rows with 45 printed leave gRowNb
        ' at 45, so MorePages is True and the next page starts at row 45.
        If gRowNb < adapter.Table.Rows.Count Then MorePages = True Else MorePages = False
        direkttast.Dispose()
        Return YPoint

    End Function


#End Region

#Region "Zehnertastatur drucken"
    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Public Function fPrintZehnertastatur(ByVal conn As SQLiteConnection) As Printing.PrintDocument

        ' Points the database adapter at conn, resets the page count and returns zehnerDocument.
        gConn = conn
        gPageNb = 0

        gDatabaseAdapter.Connection = gConn
        Return zehnerDocument

    End Function

    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Private Sub zehnerDocument_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles zehnerDocument.BeginPrint

        ' Resets the page count and rebuilds the ten-key headers.
        gPageNb = 0
        fInit_Zehner_Table()

    End Sub

    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Private Sub zehnerDocument_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles zehnerDocument.PrintPage
        ' Ten-key report titled by text row 42; pages run through gRowNb and the ByRef
        ' HasMorePages exactly as in the direct-key report.
        Dim RefConn As New SQLiteConnection
        Dim Standort, Datum, Zeit, Version, Head As String
        Dim g As Graphics

        Dim conProd As New SQLiteConnection
        Dim conText As New SQLiteConnection

        RefConn.ConnectionString = "DataSource=" & gDataPath & "Datenbanken\BrauG3.db"
        conProd.ConnectionString = "DataSource=" & gDataPath & "Datenbanken\ProdG3.db"
        conText.ConnectionString = "DataSource=" & gDataPath & "Datenbanken\TextG3.db"

        ' aktuelle Instanzen
        g = e.Graphics
        gYZeile = gRegular_10.Height + 5
        Standort = gDatabaseAdapter.GetData.Rows(0).Item("Name") & " " & System.Text.Encoding.Default.GetString(gDatabaseAdapter.GetData.Rows(0).Item("Standort"))
        Datum = gDatabaseAdapter.GetData.Rows(0).Item("Datum")
        Zeit = Left(gDatabaseAdapter.GetData.Rows(0).Item("Zeit"), 5)
        Version = fGetKonfigurationsVersion(RefConn, conProd, conText)
        g.DrawString(gKonfTexteTable.Rows(42)(gLangString).ToString & ":", gBold_10, Brushes.Black, gRand_X, gStart_Header_Y)
        Head = Standort & " / " & Datum & " / " & Zeit & " / " & Version
        g.DrawString(Head, gBold_10, Brushes.Black, gMax_X - g.MeasureString(Head, gBold_10).Width, gStart_Header_Y)

        g.DrawLine(gPen_1, New Point(gRand_X, gRand_Header_Y), New Point(gMax_X, gRand_Header_Y))

        ' ZEHNERTASTATUR-INHALT DRUCKEN
        If gPageNb = 0 Then gRowNb = 0
        fPrint_Zehner_Inhalt(g, gRand_Inhalt_Y, e.HasMorePages, False)

        gPageNb = gPageNb + 1
        fPrintFooter(g)

    End Sub
    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Public Function fInit_Zehner_Table() As Integer

        '####################### ZehnerView         #######################
        gZehnerView.Columns.Clear()
        ' Twelve header columns; Z_Key and Z_ProdNb have empty headers and get width 0 in both
        ' layouts, so they never show.
        gZehnerView.Columns.Add("Z_Key", "")
        gZehnerView.Columns.Add("Z_KeyCode", gKonfTexteTable.Rows(21)(gLangString).ToString)
        gZehnerView.Columns.Add("Z_Text", gKonfTexteTable.Rows(222)(gLangString).ToString)
        gZehnerView.Columns.Add("Z_ProdNb", "")
        gZehnerView.Columns.Add("Z_Muehle", gKonfTexteTable.Rows(149)(gLangString).ToString)
        gZehnerView.Columns.Add("Z_Rezeptur", gKonfTexteTable.Rows(5)(gLangString).ToString)
        gZehnerView.Columns.Add("Z_Sugar", gKonfTexteTable.Rows(45)(gLangString).ToString)
        gZehnerView.Columns.Add("Z_Milk", gKonfTexteTable.Rows(46)(gLangString).ToString)
        gZehnerView.Columns.Add("Z_Coffee", gKonfTexteTable.Rows(47)(gLangString).ToString)
        gZehnerView.Columns.Add("Z_Becher", gKonfTexteTable.Rows(37)(gLangString).ToString)
        gZehnerView.Columns.Add("Z_Portionen", gKonfTexteTable.Rows(145)(gLangString).ToString)
        gZehnerView.Columns.Add("Z_Zaehler", gKonfTexteTable.Rows(179)(gLangString).ToString)

        '%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%
        Return 1

    End Function
    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    '************************ INHALT ZEHNERTASTATUR *************************
    Public Function fPrint_Zehner_Inhalt(ByVal g As Graphics, ByVal YPoint As Integer, ByRef MorePages As Boolean, ByVal bProdUnterlagen As Boolean) As Integer

        ' Prints the ten-key table from gRowNb on with the title only on the first page, and sets
        ' MorePages when rows remain. bProdUnterlagen is passed to the loader as well as choosing
        ' the layout: the narrow one shows the key code, the text and the three shaded columns 6
        ' to 8 (350 in all), the normal one hides only columns 0 and 3 (710 in all).
        Dim XPoint As Integer
        Dim adapter As New DataView
        Dim ZehnerTast As New Tastatur

        XPoint = gRand_X
        If gRowNb = 0 Then
            g.DrawString(gKonfTexteTable.Rows(42)(gLangString).ToString & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
            YPoint = YPoint + gYZeile
        End If

        ' kopfschreiben
        If bProdUnterlagen = True Then
            'neues Layout - ohne Eco, Introtext und Standardrezeptur
            gColumnWidth(0) = 0
            gColumnWidth(1) = 35
            gColumnWidth(2) = 150
            gColumnWidth(3) = 0
            gColumnWidth(4) = 0
            gColumnWidth(5) = 0
            gColumnWidth(6) = 55
            gColumnWidth(7) = 55
            gColumnWidth(8) = 55
            gColumnWidth(9) = 0
            gColumnWidth(10) = 0
        Else
            'altes Layout
            gColumnWidth(0) = 0
            gColumnWidth(1) = 30
            gColumnWidth(2) = 140
            gColumnWidth(3) = 0
            gColumnWidth(4) = 60
            gColumnWidth(5) = 140
            gColumnWidth(6) = 50
            gColumnWidth(7) = 50
            gColumnWidth(8) = 50
            gColumnWidth(9) = 60
            gColumnWidth(10) = 70
            gColumnWidth(11) = 60
        End If

        adapter = ZehnerTast.fLoad_ZehnerTabelle(bProdUnterlagen)
        ' The I* Kaffee column is the editor grid's; the printout's headers have none.
        adapter.Table.Columns.Remove("Z_ISternKaffee")
        ' With that column gone, each later data column sits at the same index as its header and
        ' width.
        YPoint = fPrintDataGrid_ZehnerTast(g, gZehnerView, adapter.Table, XPoint, YPoint, gColumnWidth, gBold_8, gRegular_8, gRowNb)
        If gRowNb < adapter.Table.Rows.Count Then MorePages = True Else MorePages = False
        ZehnerTast.Dispose()

        Return YPoint

    End Function

#End Region

#Region "Vorwahlauswahl drucken"
#End Region

#Region "Touchscreen drucken"
    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Public Function fPrintTouchscreen(ByVal conn As SQLiteConnection) As Printing.PrintDocument

        ' Points the database adapter at conn, resets the page count and returns
        ' touchscreenDocument.
        gConn = conn
        gPageNb = 0

        gDatabaseAdapter.Connection = gConn

        Return touchscreenDocument

    End Function

    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Private Sub touchscreenDocument_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles touchscreenDocument.BeginPrint

        ' Resets the page count and rebuilds the four touchscreen headers.
        gPageNb = 0
        fInit_Touchscreen_Table()

    End Sub

    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Private Sub touchscreenDocument_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles touchscreenDocument.PrintPage
        ' One-page report titled by text row 233; its content routine never sets HasMorePages.
        Dim RefConn As New SQLiteConnection
        Dim Standort, Datum, Zeit, Version, Head As String
        Dim g As Graphics

        Dim conProd As New SQLiteConnection
        Dim conText As New SQLiteConnection

        RefConn.ConnectionString = "DataSource=" & gDataPath & "Datenbanken\BrauG3.db"
        conProd.ConnectionString = "DataSource=" & gDataPath & "Datenbanken\ProdG3.db"
        conText.ConnectionString = "DataSource=" & gDataPath & "Datenbanken\TextG3.db"

        ' aktuelle Instanzen
        g = e.Graphics
        gYZeile = gRegular_10.Height + 5
        Standort = gDatabaseAdapter.GetData.Rows(0).Item("Name") & " " & System.Text.Encoding.Default.GetString(gDatabaseAdapter.GetData.Rows(0).Item("Standort"))
        Datum = gDatabaseAdapter.GetData.Rows(0).Item("Datum")
        Zeit = Left(gDatabaseAdapter.GetData.Rows(0).Item("Zeit"), 5)
        Version = fGetKonfigurationsVersion(RefConn, conProd, conText)
        g.DrawString(gKonfTexteTable.Rows(233)(gLangString).ToString & ":", gBold_10, Brushes.Black, gRand_X, gStart_Header_Y)
        Head = Standort & " / " & Datum & " / " & Zeit & " / " & Version
        g.DrawString(Head, gBold_10, Brushes.Black, gMax_X - g.MeasureString(Head, gBold_10).Width, gStart_Header_Y)

        g.DrawLine(gPen_1, New Point(gRand_X, gRand_Header_Y), New Point(gMax_X, gRand_Header_Y))

        ' Touchscreen-Inhalt drucken
        If gPageNb = 0 Then gRowNb = 0
        fPrint_Touchscreen_Inhalt(g)

        gPageNb = gPageNb + 1
        fPrintFooter(g)

    End Sub

    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Public Function fInit_Touchscreen_Table() As Integer

        ' Four header columns, all shown with widths 25, 35, 140 and 150, 350 in all.
        gTouchProdukteView.Columns.Clear()
        gTouchProdukteView.Columns.Add("PRO_PlaceNb", gKonfTexteTable.Rows(21)(gLangString).ToString)
        gTouchProdukteView.Columns.Add("PRO_PRL", gKonfTexteTable.Rows(217)(gLangString).ToString)
        gTouchProdukteView.Columns.Add("PRO_Name", gKonfTexteTable.Rows(22)(gLangString).ToString)
        gTouchProdukteView.Columns.Add("PRO_Bild", gKonfTexteTable.Rows(239)(gLangString).ToString)
        Return 1

    End Function

    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    '************************ INHALT TOUCHSCREEN *************************
    Public Sub fPrint_Touchscreen_Inhalt(ByVal g As Graphics)
        ' Lays out up to four touchscreen pages in a two-by-two grid: page 1 at the left margin,
        ' page 2 at x 420, pages 3 and 4 below at the y where page 2's table ended plus two lines.
        ' How many are drawn depends on the row count of the touchscreen-page table; a fifth or
        ' later page is not printed.
        Dim ScreenSites As New DataSet_BrauG3TableAdapters.T_Touch_SeitenTableAdapter
        Dim TouchSiteAnz As Integer
        Dim YPoint As Integer

        TouchSiteAnz = ScreenSites.GetCountOfRows()
        ' Linke Spalte drucken
        fPrint_Touchscreen_Seite(g, gRand_Inhalt_Y, gRand_X, 1)
        If TouchSiteAnz > 1 Then
            ' Rechte Spalte
            YPoint = fPrint_Touchscreen_Seite(g, gRand_Inhalt_Y, 420, 2)
        End If
        If TouchSiteAnz > 2 Then
            ' zweite Zeile mit Seite 3 und 4
            fPrint_Touchscreen_Seite(g, YPoint + 2 * gYZeile, gRand_X, 3)
        End If
        If TouchSiteAnz > 3 Then
            ' zweite Zeile rechte Spalte
            fPrint_Touchscreen_Seite(g, YPoint + 2 * gYZeile, 420, 4)
        End If

    End Sub

    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Public Function fPrint_Touchscreen_Seite(ByVal g As Graphics, ByVal YPoint As Integer, ByVal XPoint As Integer, ByVal SiteNb As Integer) As Integer
        ' Prints one touchscreen page: a heading from text rows 233 and 219 plus the page's name
        ' from row SiteNb - 1 of the page table, then its product table loaded by a
        ' Touchscreen_Seite for SiteNb. The table always starts at row 0, and rows that would
        ' reach gMax_Inhalt_Y are not drawn. Returns the top of the table's last drawn row.
        Dim zr_View As New DataView
        Dim zr_Touch As New Touchscreen_Seite(SiteNb, Nothing)
        Dim ScreenSites As New DataSet_BrauG3TableAdapters.T_Touch_SeitenTableAdapter
        Dim TouchNamen As DataSet_BrauG3.T_Touch_SeitenDataTable

        TouchNamen = ScreenSites.GetData()
        g.DrawString(gKonfTexteTable.Rows(233)(gLangString).ToString & " " & gKonfTexteTable.Rows(219)(gLangString).ToString & ": " & TouchNamen.Rows(SiteNb - 1)(gLangString).ToString, gRegular_10, Brushes.Black, XPoint, YPoint)
        YPoint = YPoint + gYZeile

        gColumnWidth(0) = 25
        gColumnWidth(1) = 35
        gColumnWidth(2) = 140
        gColumnWidth(3) = 150
        zr_View = zr_Touch.LoadProdukte(SiteNb)
        YPoint = fPrintDataGrid(g, gTouchProdukteView, zr_View.Table, XPoint, YPoint, gColumnWidth, gBold_10, gRegular_10, 0)
        zr_Touch.Dispose()

        Return YPoint

    End Function

#End Region

#Region "Systemparameter drucken"
    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Public Function fPrintSystemparameter(ByVal conn As SQLiteConnection) As Printing.PrintDocument

        ' Points the database adapter at conn, resets the page count and returns sysParDocument.
        gConn = conn
        gPageNb = 0

        gDatabaseAdapter.Connection = gConn

        Return sysParDocument

    End Function

    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Private Sub sysParDocument_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles sysParDocument.BeginPrint

        ' Resets the page count and rebuilds the parameter headers.
        gPageNb = 0
        fInit_SysPar_Table()

    End Sub
    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Private Sub sysParDocument_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles sysParDocument.PrintPage
        ' System-parameter report titled by text row 83; content is paged through gRowNb and the
        ' ByRef HasMorePages like the key reports.
        Dim RefConn As New SQLiteConnection
        Dim Standort, Datum, Zeit, Version, Head As String
        Dim g As Graphics

        Dim conProd As New SQLiteConnection
        Dim conText As New SQLiteConnection

        RefConn.ConnectionString = "DataSource=" & gDataPath & "Datenbanken\BrauG3.db"
        conProd.ConnectionString = "DataSource=" & gDataPath & "Datenbanken\ProdG3.db"
        conText.ConnectionString = "DataSource=" & gDataPath & "Datenbanken\TextG3.db"

        ' aktuelle Instanzen
        g = e.Graphics
        gYZeile = gRegular_10.Height + 5
        Standort = gDatabaseAdapter.GetData.Rows(0).Item("Name") & " " & System.Text.Encoding.Default.GetString(gDatabaseAdapter.GetData.Rows(0).Item("Standort"))
        Datum = gDatabaseAdapter.GetData.Rows(0).Item("Datum")
        Zeit = Left(gDatabaseAdapter.GetData.Rows(0).Item("Zeit"), 5)
        Version = fGetKonfigurationsVersion(RefConn, conProd, conText)
        g.DrawString(gKonfTexteTable.Rows(83)(gLangString).ToString & ":", gBold_10, Brushes.Black, gRand_X, gStart_Header_Y)
        Head = Standort & " / " & Datum & " / " & Zeit & " / " & Version
        g.DrawString(Head, gBold_10, Brushes.Black, gMax_X - g.MeasureString(Head, gBold_10).Width, gStart_Header_Y)

        g.DrawLine(gPen_1, New Point(gRand_X, gRand_Header_Y), New Point(gMax_X, gRand_Header_Y))

        ' SYSTEMPARAMETER-INHALT DRUCKEN
        If gPageNb = 0 Then gRowNb = 0
        fPrint_SysPar_Inhalt(g, gRand_Inhalt_Y, e.HasMorePages)

        gPageNb = gPageNb + 1
        fPrintFooter(g)

    End Sub

    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Public Function fInit_SysPar_Table() As Integer

        '****************** SysPar ******************
        gSysParView.Columns.Clear()
        ' Six header columns; PAR_Default is present but fPrint_SysPar_Inhalt gives it width 0.
        gSysParView.Columns.Add("PAR_Nb", gKonfTexteTable.Rows(21)(gLangString).ToString)
        gSysParView.Columns.Add("PAR_Beschreibung", gKonfTexteTable.Rows(23)(gLangString).ToString)
        gSysParView.Columns.Add("PAR_Klasse", gKonfTexteTable.Rows(40)(gLangString).ToString)
        gSysParView.Columns.Add("PAR_Wert", gKonfTexteTable.Rows(88)(gLangString).ToString)
        gSysParView.Columns.Add("PAR_Default", gKonfTexteTable.Rows(300)(gLangString).ToString)
        gSysParView.Columns.Add("PAR_Einheit", gKonfTexteTable.Rows(186)(gLangString).ToString)
        Return 1

    End Function
    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    '************************ INHALT SYS-PAR ****************************
    Public Function fPrint_SysPar_Inhalt(ByVal g As Graphics, ByVal YPoint As Integer, ByRef MorePages As Boolean) As Integer
        ' Prints the parameter table from an Automaten_Definition loader starting at gRowNb, with
        ' the title on the first page only, and sets MorePages when rows remain. Widths 40 + 350 +
        ' 120 + 130 + 70 = 710 with the default column hidden.
        Dim XPoint As Integer
        Dim adapter As New DataView
        Dim autdef As New Automaten_Definition

        XPoint = gRand_X

        If gRowNb = 0 Then
            g.DrawString(gKonfTexteTable.Rows(83)(gLangString).ToString & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
            YPoint = YPoint + gYZeile
        End If

        gColumnWidth(0) = 40
        gColumnWidth(1) = 350
        gColumnWidth(2) = 120
        gColumnWidth(3) = 130
        gColumnWidth(4) = 0                 ' Default
        gColumnWidth(5) = 70
        adapter = autdef.fLoad_ParameterTabelle()
        YPoint = fPrintDataGrid(g, gSysParView, adapter.Table, XPoint, YPoint, gColumnWidth, gBold_10, gRegular_10, gRowNb)
        If gRowNb < adapter.Table.Rows.Count Then MorePages = True Else MorePages = False
        autdef.Dispose()

        Return YPoint

    End Function

#End Region

#Region "Produktionsunterlagen drucken"
    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Public Function fPrintProduktionsUnterlagen(ByVal conn As SQLiteConnection) As Printing.PrintDocument

        ' Points the database and parameter adapters at conn and returns prodUnterlagenDocument,
        ' which combines the machine definition, payment settings and both price lists.
        gConn = conn

        gDatabaseAdapter.Connection = gConn
        gParAdapter.Connection = gConn

        Return prodUnterlagenDocument

    End Function

    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Private Sub prodUnterlagenDocument_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles prodUnterlagenDocument.BeginPrint

        ' Resets page and row counters and rebuilds every header set this combined report can
        ' draw.
        gPageNb = 0
        gRowNb = 0
        fInit_Autdef_Tables()
        fInit_Zehner_Table()
        fInit_Direkttast_Table()
        fInit_Touchscreen_Table()
        fInit_Zahlungssysteme_Tables()


    End Sub

    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Private Sub prodUnterlagenDocument_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles prodUnterlagenDocument.PrintPage

        ' The page is chosen by gPageNb: page 1 prints the machine definition, a payment heading
        ' and the payment settings and always requests a second page; page 2 prints the price list
        ' on the left and the price-product list from x 340 on the right; a third page is printed
        ' only when the price-product list did not fit and continues it from the saved row.
        Dim RefConn As New SQLiteConnection
        Dim Standort, Datum, Zeit, Version, Head As String
        Dim g As Graphics

        Dim conProd As New SQLiteConnection
        Dim conText As New SQLiteConnection

        RefConn.ConnectionString = "DataSource=" & gDataPath & "Datenbanken\BrauG3.db"
        conProd.ConnectionString = "DataSource=" & gDataPath & "Datenbanken\ProdG3.db"
        conText.ConnectionString = "DataSource=" & gDataPath & "Datenbanken\TextG3.db"

        ' aktuelle Instanzen
        g = e.Graphics
        gYZeile = gRegular_10.Height + 5
        Standort = gDatabaseAdapter.GetData.Rows(0).Item("Name") & " " & System.Text.Encoding.Default.GetString(gDatabaseAdapter.GetData.Rows(0).Item("Standort"))
        Datum = gDatabaseAdapter.GetData.Rows(0).Item("Datum")
        Zeit = Left(gDatabaseAdapter.GetData.Rows(0).Item("Zeit"), 5)
        Version = fGetKonfigurationsVersion(RefConn, conProd, conText)
        ' Title from text row 184, then site, date, time and version right-aligned as in the other
        ' reports.
        g.DrawString(gKonfTexteTable.Rows(184)(gLangString).ToString & ":", gBold_10, Brushes.Black, gRand_X, gStart_Header_Y)
        Head = Standort & " / " & Datum & " / " & Zeit & " / " & Version
        g.DrawString(Head, gBold_10, Brushes.Black, gMax_X - g.MeasureString(Head, gBold_10).Width, gStart_Header_Y)

        g.DrawLine(gPen_1, New Point(gRand_X, gRand_Header_Y), New Point(gMax_X, gRand_Header_Y))

        Dim RowY As Integer
        If gPageNb = 0 Then
            ' ******************************
            RowY = fPrint_Autdef_Inhalt(g, gRand_Inhalt_Y) + gYZeile
            g.DrawString(gKonfTexteTable.Rows(8)(gLangString) & ":", gBold_10, Brushes.Black, gRand_X, RowY)
            RowY = RowY + gYZeile
            g.DrawLine(gPen_1, New Point(gRand_X, RowY), New Point(gMax_X, RowY))
            fPrint_Zahlsysteme(g, gRand_X, RowY + gYZeile)
            e.HasMorePages = True
        ElseIf gPageNb = 1 Then
            ' Both lists start at row 0. The price list does not change e.HasMorePages, so the
            ' request for page 3 comes from the price-product list alone.
            gRowNb = 0
            fPrint_Preisliste_Inhalt(g, gRand_Inhalt_Y, gRand_X, e.HasMorePages)
            gRowNb = 0
            fPrint_PreisProduktliste_Inhalt(g, gRand_Inhalt_Y, 340, e.HasMorePages)
            ' gRowNb serves both lists, so the price-product list's position is copied to
            ' gRowNbSave for the next page.
            If e.HasMorePages Then
                gRowNbSave = gRowNb
                gMorePagesPreis = True
            End If
        ElseIf gMorePagesPreis Then
            ' Continuation page: restore the saved row and print only the price-product list;
            ' HasMorePages is then cleared, so the job ends with this page.
            gRowNb = gRowNbSave
            fPrint_PreisProduktliste_Inhalt(g, gRand_Inhalt_Y, 340, e.HasMorePages)
            e.HasMorePages = False
        End If

        gPageNb = gPageNb + 1
        fPrintFooter(g)

    End Sub

    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Public Function fInit_Zahlungssysteme_Tables() As Integer

        ' Builds headers for the coin-value, coin-lock, price-product and price grids in the
        ' current language; PR_Key and PR_PriceNr get empty headers. Always returns 1.
        gMuenzWertView.Columns.Clear()
        gMuenzWertView.Columns.Add("CoinNb", gKonfTexteTable.Rows(21)(gLangString).ToString)
        gMuenzWertView.Columns.Add("CoinVal", gKonfTexteTable.Rows(88)(gLangString).ToString)

        gMuenzSperreView.Columns.Clear()
        gMuenzSperreView.Columns.Add("MP_Zustand", gKonfTexteTable.Rows(87)(gLangString).ToString)
        ' The coin-lock grid gets 14 numbered columns after its state column; i = 3 adds MP_3
        ' headed by text row 21 with 3 appended.
        For i As Integer = 1 To 14
            gMuenzSperreView.Columns.Add("MP_" & i, gKonfTexteTable.Rows(21)(gLangString).ToString & i.ToString)
        Next

        gPreisProduktView.Columns.Clear()
        gPreisProduktView.Columns.Add("PR_Nr", gKonfTexteTable.Rows(217)(gLangString).ToString)
        gPreisProduktView.Columns.Add("PR_Key", "")
        gPreisProduktView.Columns.Add("PR_Produkt", gKonfTexteTable.Rows(48)(gLangString).ToString)
        gPreisProduktView.Columns.Add("PR_PriceNr", "")
        gPreisProduktView.Columns.Add("PR_Bar_2", gKonfTexteTable.Rows(89)(gLangString).ToString)
        gPreisProduktView.Columns.Add("PR_CH1_2", gKonfTexteTable.Rows(90)(gLangString).ToString)
        gPreisProduktView.Columns.Add("PR_CH2_2", gKonfTexteTable.Rows(91)(gLangString).ToString)

        gPreiseView.Columns.Clear()
        gPreiseView.Columns.Add("PR_PriceNb", gKonfTexteTable.Rows(21)(gLangString).ToString)
        gPreiseView.Columns.Add("PR_Bar", gKonfTexteTable.Rows(89)(gLangString).ToString)
        gPreiseView.Columns.Add("PR_CH1", gKonfTexteTable.Rows(90)(gLangString).ToString)
        gPreiseView.Columns.Add("PR_CH2", gKonfTexteTable.Rows(91)(gLangString).ToString)

        Return 1

    End Function

    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Public Function fPrint_Zahlsysteme(ByVal g As Graphics, ByVal XPoint As Integer, ByVal YPoint As Integer) As Integer
        ' Prints the payment settings at (XPoint, YPoint): nine parameter lines with labels from
        ' the parameter-text table and values 170 to the right, the coin-lock table below them,
        ' and the coin-value table in a second column 487 to the right, starting at the block's
        ' top. Parameters 23, 24 and 25 show raw numbers, the others their value texts. Returns
        ' the top of the coin-value table's last row, not the coin-lock table's.
        Dim TextNumber, YPoint_1 As Integer
        Dim TextKeys As String
        Dim adapter As New DataView
        Dim zahlsys As New Zahlungssystem

        ' The block's top is kept so the coin-value table starts level with the first parameter
        ' line.
        YPoint_1 = YPoint
        ' Zahlschalter drucken
        g.DrawString(T_ParTextsTableAdapter.GetRowByParNb(22).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(22)(0).ParVal
        TextKeys = fGetParValText(22, TextNumber)
        g.DrawString(TextKeys, gRegular_10, Brushes.Black, XPoint + 170, YPoint)
        ' Bezahlart drucken
        YPoint = YPoint + gYZeile
        g.DrawString(T_ParTextsTableAdapter.GetRowByParNb(20).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(20)(0).ParVal
        TextKeys = fGetParValText(20, TextNumber)
        g.DrawString(TextKeys, gRegular_10, Brushes.Black, XPoint + 170, YPoint)
        ' Bezahlsystem drucken
        YPoint = YPoint + gYZeile
        g.DrawString(T_ParTextsTableAdapter.GetRowByParNb(21).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(21)(0).ParVal
        TextKeys = fGetParValText(21, TextNumber)
        g.DrawString(TextKeys, gRegular_10, Brushes.Black, XPoint + 170, YPoint)
        ' Drehlimit drucken
        YPoint = YPoint + gYZeile
        g.DrawString(T_ParTextsTableAdapter.GetRowByParNb(23).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(23)(0).ParVal
        g.DrawString(TextNumber.ToString, gRegular_10, Brushes.Black, XPoint + 170, YPoint)
        ' Tastenpreis drucken
        YPoint = YPoint + gYZeile
        g.DrawString(T_ParTextsTableAdapter.GetRowByParNb(24).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(24)(0).ParVal
        g.DrawString(TextNumber.ToString, gRegular_10, Brushes.Black, XPoint + 170, YPoint)
        ' Abstandswert drucken
        YPoint = YPoint + gYZeile
        g.DrawString(T_ParTextsTableAdapter.GetRowByParNb(25).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(25)(0).ParVal
        g.DrawString(TextNumber.ToString, gRegular_10, Brushes.Black, XPoint + 170, YPoint)
        ' Unterpressung drucken
        YPoint = YPoint + gYZeile
        g.DrawString(T_ParTextsTableAdapter.GetRowByParNb(26).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(26)(0).ParVal
        TextKeys = fGetParValText(26, TextNumber)
        g.DrawString(TextKeys, gRegular_10, Brushes.Black, XPoint + 170, YPoint)
        ' MDB-Timeout drucken
        YPoint = YPoint + gYZeile
        g.DrawString(T_ParTextsTableAdapter.GetRowByParNb(28).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(28)(0).ParVal
        TextKeys = fGetParValText(28, TextNumber)
        g.DrawString(TextKeys, gRegular_10, Brushes.Black, XPoint + 170, YPoint)
        ' Teilnehmer an der Kaufautomatik drucken
        YPoint = YPoint + gYZeile
        g.DrawString(T_ParTextsTableAdapter.GetRowByParNb(29).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(29)(0).ParVal
        TextKeys = fGetParValText(29, TextNumber)
        g.DrawString(TextKeys, gRegular_10, Brushes.Black, XPoint + 170, YPoint)

        'Münzsperre drucken
        YPoint = YPoint + 2 * gYZeile
        g.DrawString(gKonfTexteTable.Rows(97)(gLangString).ToString & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        YPoint = YPoint + gYZeile
        ' Coin-lock widths: 158 for the state column, nine of 36 and five of 45, 158 + 324 + 225 =
        ' 707, the full content width.
        gColumnWidth(0) = 158
        gColumnWidth(1) = 36
        gColumnWidth(2) = 36
        gColumnWidth(3) = 36
        gColumnWidth(4) = 36
        gColumnWidth(5) = 36
        gColumnWidth(6) = 36
        gColumnWidth(7) = 36
        gColumnWidth(8) = 36
        gColumnWidth(9) = 36
        gColumnWidth(10) = 45
        gColumnWidth(11) = 45
        gColumnWidth(12) = 45
        gColumnWidth(13) = 45
        gColumnWidth(14) = 45
        adapter = zahlsys.fLoadMuenzsperreTabelle()
        YPoint = fPrintDataGrid(g, gMuenzSperreView, adapter.Table, XPoint, YPoint, gColumnWidth, gBold_10, gRegular_10, 0)

        'Münzwertigkeiten drucken
        YPoint = YPoint_1
        g.DrawString(gKonfTexteTable.Rows(103)(gLangString).ToString & ":", gRegular_10, Brushes.Black, XPoint + 487, YPoint)
        YPoint = YPoint + gYZeile
        ' Coin-value table at x XPoint + 487, which is 547 from the left margin 60, with columns
        ' 35 and 70 wide.
        gColumnWidth(0) = 35
        gColumnWidth(1) = 70
        adapter = zahlsys.fLoadMuenzWertigkeitenTabelle()
        YPoint = fPrintDataGrid(g, gMuenzWertView, adapter.Table, XPoint + 487, YPoint, gColumnWidth, gBold_10, gRegular_10, 0)

        Return YPoint

    End Function

    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Public Function fPrint_PreisProduktliste_Inhalt(ByVal g As Graphics, ByVal YPoint As Integer, ByVal XPoint As Integer, ByRef MorePages As Boolean) As Integer

        ' Prints the price-product table at (XPoint, YPoint) from gRowNb on, with its title only
        ' when gRowNb is 0, and sets MorePages when rows remain. Columns 1 and 3 are hidden; the
        ' visible ones total 415, so from x 340 the table ends at 755, inside gMax_X.
        Dim adapter As New DataView
        Dim zahlsys As New Zahlungssystem

        If gRowNb = 0 Then
            g.DrawString(gKonfTexteTable.Rows(85)(gLangString).ToString & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
            YPoint = YPoint + gYZeile
        End If

        gColumnWidth(0) = 45
        gColumnWidth(1) = 0
        gColumnWidth(2) = 150
        gColumnWidth(3) = 0
        gColumnWidth(4) = 60
        gColumnWidth(5) = 80
        gColumnWidth(6) = 80
        adapter = zahlsys.fLoadPreisProduktTabelle()

        YPoint = fPrintDataGrid(g, gPreisProduktView, adapter.Table, XPoint, YPoint, gColumnWidth, gBold_10, gRegular_10, gRowNb)

        If gRowNb < adapter.Table.Rows.Count Then MorePages = True Else MorePages = False

        Return YPoint

    End Function

    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Public Function fPrint_Preisliste_Inhalt(ByVal g As Graphics, ByVal YPoint As Integer, ByVal XPoint As Integer, ByRef MorePages As Boolean) As Integer
        ' Prints the price table at (XPoint, YPoint) from gRowNb on and, two lines below it at the
        ' left margin, the coin discount and four or five payment parameters with values 220 to
        ' the right. Returns the y one line below the last entry.
        Dim Feld As Integer
        Dim adapter As New DataView
        Dim zahlsys As New Zahlungssystem

        If gRowNb = 0 Then
            g.DrawString(gKonfTexteTable.Rows(84)(gLangString).ToString & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
            YPoint = YPoint + gYZeile
        End If


        ' Visible widths 45 + 60 + 80 + 80 = 265, so from x 60 the table ends at 325, left of the
        ' price-product list at 340.
        gColumnWidth(0) = 45
        gColumnWidth(1) = 60
        gColumnWidth(2) = 80
        gColumnWidth(3) = 80
        gColumnWidth(4) = 0
        adapter = zahlsys.fLoadPreisTabelle()

        YPoint = fPrintDataGrid(g, gPreiseView, adapter.Table, XPoint, YPoint, gColumnWidth, gBold_10, gRegular_10, gRowNb)

        'Münzrabatt drucken
        XPoint = gRand_X
        YPoint = YPoint + 2 * gYZeile
        g.DrawString(gKonfTexteTable(100)(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        ' The discount is read from row 0 of the price table, so that table needs at least one
        ' row.
        Feld = adapter.Table.Rows(0).Item("RabattNoCup")
        g.DrawString(Feld.ToString, gRegular_10, Brushes.Black, XPoint + 220, YPoint)

        'Mindesteinwurf drucken
        YPoint = YPoint + gYZeile
        g.DrawString(T_ParTextsTableAdapter.GetRowByParNb(110).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        Feld = gParAdapter.GetRowByParNb(110)(0).ParVal
        g.DrawString(Feld.ToString, gRegular_10, Brushes.Black, XPoint + 220, YPoint)

        'Mindestbezahlbetrag drucken
        YPoint = YPoint + gYZeile
        g.DrawString(T_ParTextsTableAdapter.GetRowByParNb(103).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        Feld = gParAdapter.GetRowByParNb(103)(0).ParVal
        g.DrawString(Feld.ToString, gRegular_10, Brushes.Black, XPoint + 220, YPoint)

        'MaxUnterpressung drucken
        YPoint = YPoint + gYZeile
        ' Parameter 111's line appears only when parameter 65 is 4; otherwise the following line
        ' moves up into its place.
        If fGetParValue(65) = 4 Then
            g.DrawString(T_ParTextsTableAdapter.GetRowByParNb(111).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
            Feld = gParAdapter.GetRowByParNb(111)(0).ParVal
            g.DrawString(Feld.ToString, gRegular_10, Brushes.Black, XPoint + 220, YPoint)
            YPoint = YPoint + gYZeile
        End If

        'Einzugszeit drucken
        g.DrawString(T_ParTextsTableAdapter.GetRowByParNb(144).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        Feld = gParAdapter.GetRowByParNb(144)(0).ParVal
        g.DrawString(Feld.ToString, gRegular_10, Brushes.Black, XPoint + 220, YPoint)
        YPoint = YPoint + gYZeile

        Return YPoint

    End Function

#End Region

#Region "Heizparameter drucken"
    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Public Function fPrintHeizparameter(ByVal conn As SQLiteConnection) As Printing.PrintDocument

        ' Points the database and parameter adapters at conn and returns heizparDocument.
        gConn = conn
        gDatabaseAdapter.Connection = gConn
        gParAdapter.Connection = gConn

        Return heizparDocument

    End Function

    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Private Sub heizparDocument_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles heizparDocument.BeginPrint

        ' Only the page count needs resetting; this report draws no grid.
        gPageNb = 0

    End Sub

    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Private Sub heizparDocument_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles heizparDocument.PrintPage
        ' One-page report titled by text row 292; its content routine sets no page break.
        Dim RefConn As New SQLiteConnection
        Dim Standort, Datum, Zeit, Version, Head As String
        Dim g As Graphics

        Dim conProd As New SQLiteConnection
        Dim conText As New SQLiteConnection

        RefConn.ConnectionString = "DataSource=" & gDataPath & "Datenbanken\BrauG3.db"
        conProd.ConnectionString = "DataSource=" & gDataPath & "Datenbanken\ProdG3.db"
        conText.ConnectionString = "DataSource=" & gDataPath & "Datenbanken\TextG3.db"

        ' aktuelle Instanzen
        g = e.Graphics
        gYZeile = gRegular_10.Height + 5
        Standort = gDatabaseAdapter.GetData.Rows(0).Item("Name") & " " & System.Text.Encoding.Default.GetString(gDatabaseAdapter.GetData.Rows(0).Item("Standort"))
        Datum = gDatabaseAdapter.GetData.Rows(0).Item("Datum")
        Zeit = Left(gDatabaseAdapter.GetData.Rows(0).Item("Zeit"), 5)
        Version = fGetKonfigurationsVersion(RefConn, conProd, conText)
        g.DrawString(gKonfTexteTable.Rows(292)(gLangString).ToString & ":", gBold_10, Brushes.Black, gRand_X, gStart_Header_Y)
        Head = Standort & " / " & Datum & " / " & Zeit & " / " & Version
        g.DrawString(Head, gBold_10, Brushes.Black, gMax_X - g.MeasureString(Head, gBold_10).Width, gStart_Header_Y)

        g.DrawLine(gPen_1, New Point(gRand_X, gRand_Header_Y), New Point(gMax_X, gRand_Header_Y))

        ' Heizparameter-Inhalt drucken
        fPrint_Heizparameter(g, gRand_Inhalt_Y)

        gPageNb = gPageNb + 1
        fPrintFooter(g)

    End Sub

    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Public Function fPrint_Heizparameter(ByVal g As Graphics, ByVal YPoint As Integer) As Integer
        ' Lists heater parameters in two groups, each line with the parameter label, the raw value
        ' at x + 400 and a converted value at x + 450. The YPoint argument is replaced by
        ' gRand_Inhalt_Y, so the list always starts at the content top. Temperatures come from
        ' GetTemperature minus an offset parameter, 116 for the first group and 117 for the
        ' second. Returns the y one line below the last entry.
        Dim XPoint, TextNumber As Integer
        Dim Field As String
        Dim adapter As New DataView

        XPoint = gRand_X
        YPoint = gRand_Inhalt_Y
        ' neue Seite
        g.DrawString(gKonfTexteTable.Rows(181)(gLangString).ToString & ":", gBold_10, Brushes.Black, XPoint, YPoint)

        'P1 drucken
        YPoint = YPoint + gYZeile
        g.DrawString("(P1) " & T_ParTextsTableAdapter.GetRowByParNb(1).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(1)(0).ParVal
        Field = TextNumber.ToString
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 400, YPoint)
        ' Temperature from the inverted raw value: GetTemperature(256 - raw) minus parameter 116.
        ' With the "#.#" format a result below 1 prints without a leading zero, e.g. 0.5 as ".5".
        Field = "= " & (GetTemperature(256 - TextNumber) - gParAdapter.GetRowByParNb(116)(0).ParVal).ToString("#.#") & "°C"
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 450, YPoint)

        'P60 drucken
        '*********************************************************************************
        YPoint = YPoint + gYZeile
        g.DrawString("(P60) " & T_ParTextsTableAdapter.GetRowByParNb(60).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(60)(0).ParVal
        Field = TextNumber.ToString
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 400, YPoint)
        Field = "= " & (GetTemperature(256 - TextNumber) - gParAdapter.GetRowByParNb(116)(0).ParVal).ToString("#.#") & "°C"
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 450, YPoint)

        'P116 drucken
        YPoint = YPoint + gYZeile
        g.DrawString("(P116) " & T_ParTextsTableAdapter.GetRowByParNb(116).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(116)(0).ParVal
        Field = TextNumber.ToString
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 400, YPoint)
        Field = "°C"
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 450, YPoint)

        'P96 drucken
        YPoint = YPoint + gYZeile
        YPoint = YPoint + gYZeile
        ' Two blank lines separate the groups before the second heading, text row 182.
        YPoint = YPoint + gYZeile
        g.DrawString(gKonfTexteTable.Rows(182)(gLangString).ToString & ":", gBold_10, Brushes.Black, XPoint, YPoint)
        YPoint = YPoint + gYZeile
        g.DrawString("(P96) " & T_ParTextsTableAdapter.GetRowByParNb(96).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(96)(0).ParVal
        Field = TextNumber.ToString
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 400, YPoint)
        ' The second group subtracts parameter 117 instead of 116.
        Field = "= " & (GetTemperature(256 - TextNumber) - gParAdapter.GetRowByParNb(117)(0).ParVal).ToString("#.#") & "°C"
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 450, YPoint)

        'P32 drucken
        '*********************************************************************************
        YPoint = YPoint + gYZeile
        g.DrawString("(P32) " & T_ParTextsTableAdapter.GetRowByParNb(32).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(32)(0).ParVal
        Field = TextNumber.ToString
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 400, YPoint)
        Field = "= " & (GetTemperature(256 - TextNumber) - gParAdapter.GetRowByParNb(117)(0).ParVal).ToString("#.#") & "°C"
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 450, YPoint)

        'P40 drucken
        '*********************************************************************************
        YPoint = YPoint + gYZeile
        g.DrawString("(P40) " & T_ParTextsTableAdapter.GetRowByParNb(40).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(40)(0).ParVal
        Field = TextNumber.ToString
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 400, YPoint)
        ' P40 and P41 pass the raw value to GetTemperature without the 256 - raw inversion used
        ' for P1, P60, P96 and P32.
        Field = "= " & (GetTemperature(TextNumber) - gParAdapter.GetRowByParNb(117)(0).ParVal).ToString("#.#") & "°C"
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 450, YPoint)

        'P41 drucken
        '*********************************************************************************
        YPoint = YPoint + gYZeile
        g.DrawString("(P41) " & T_ParTextsTableAdapter.GetRowByParNb(41).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(41)(0).ParVal
        Field = TextNumber.ToString
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 400, YPoint)
        Field = "= " & (GetTemperature(TextNumber) - gParAdapter.GetRowByParNb(117)(0).ParVal).ToString("#.#") & "°C"
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 450, YPoint)

        'P117 drucken
        YPoint = YPoint + gYZeile
        g.DrawString("(P117) " & T_ParTextsTableAdapter.GetRowByParNb(117).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(117)(0).ParVal
        Field = TextNumber.ToString
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 400, YPoint)
        Field = "°C"
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 450, YPoint)

        'P118 drucken
        YPoint = YPoint + gYZeile
        g.DrawString("(P118) " & T_ParTextsTableAdapter.GetRowByParNb(118).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(118)(0).ParVal
        ' P118 prints only its value text and has no converted column.
        Field = fGetParValText(118, TextNumber)
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 400, YPoint)

        'P42 drucken
        '*********************************************************************************
        YPoint = YPoint + gYZeile
        YPoint = YPoint + gYZeile
        g.DrawString("(P42) " & T_ParTextsTableAdapter.GetRowByParNb(42).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(42)(0).ParVal
        Field = TextNumber.ToString
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 400, YPoint)
        ' P42 to P44 are in tenths of a second: raw 25 gives "= 2.5s", and "0.#" keeps the leading
        ' zero, so raw 5 gives "= 0.5s".
        Field = "= " & (TextNumber * 0.1).ToString("0.#") & "s"
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 450, YPoint)

        'P43 drucken
        '*********************************************************************************
        YPoint = YPoint + gYZeile
        g.DrawString("(P43) " & T_ParTextsTableAdapter.GetRowByParNb(43).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(43)(0).ParVal
        Field = TextNumber.ToString
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 400, YPoint)
        Field = "= " & (TextNumber * 0.1).ToString("0.#") & "s"
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 450, YPoint)

        'P44 drucken
        '*********************************************************************************
        YPoint = YPoint + gYZeile
        g.DrawString("(P44) " & T_ParTextsTableAdapter.GetRowByParNb(44).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(44)(0).ParVal
        Field = TextNumber.ToString
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 400, YPoint)
        Field = "= " & (TextNumber * 0.1).ToString("0.#") & "s"
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 450, YPoint)

        'P45 drucken
        '*********************************************************************************
        YPoint = YPoint + gYZeile
        g.DrawString("(P45) " & T_ParTextsTableAdapter.GetRowByParNb(45).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(45)(0).ParVal
        Field = TextNumber.ToString
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 400, YPoint)
        ' Hundredths: raw 150 gives "= 1.5s/ml".
        Field = "= " & (TextNumber * 0.01).ToString("0.##") & "s/ml"
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 450, YPoint)

        'P46 drucken
        '*********************************************************************************
        YPoint = YPoint + gYZeile
        g.DrawString("(P46) " & T_ParTextsTableAdapter.GetRowByParNb(46).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(46)(0).ParVal
        Field = TextNumber.ToString
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 400, YPoint)
        ' Tenths divided by 1.5: raw 30 gives 30 × 0.1 / 1.5 = 2, printed "= 2s/°C".
        Field = "= " & (TextNumber * 0.1 / 1.5).ToString("0.##") & "s/°C"
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 450, YPoint)

        YPoint = YPoint + gYZeile
        Return YPoint

    End Function

#End Region

#Region "Becherwerk drucken"
    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Public Function fPrintBecherwerk(ByVal conn As SQLiteConnection) As Printing.PrintDocument

        ' Points the database and parameter adapters at conn and returns becherwerkDocument.
        gConn = conn
        gDatabaseAdapter.Connection = gConn
        gParAdapter.Connection = gConn

        Return becherwerkDocument


    End Function

    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Private Sub becherwerkDocument_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles becherwerkDocument.BeginPrint

        ' Only the page count needs resetting; this report draws no grid.
        gPageNb = 0

    End Sub

    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Private Sub becherwerkDocument_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles becherwerkDocument.PrintPage
        ' One-page report titled by text row 297.
        Dim RefConn As New SQLiteConnection
        Dim Standort, Datum, Zeit, Version, Head As String
        Dim g As Graphics

        Dim conProd As New SQLiteConnection
        Dim conText As New SQLiteConnection

        RefConn.ConnectionString = "DataSource=" & gDataPath & "Datenbanken\BrauG3.db"
        conProd.ConnectionString = "DataSource=" & gDataPath & "Datenbanken\ProdG3.db"
        conText.ConnectionString = "DataSource=" & gDataPath & "Datenbanken\TextG3.db"

        ' aktuelle Instanzen
        g = e.Graphics
        gYZeile = gRegular_10.Height + 5
        Standort = gDatabaseAdapter.GetData.Rows(0).Item("Name") & " " & System.Text.Encoding.Default.GetString(gDatabaseAdapter.GetData.Rows(0).Item("Standort"))
        Datum = gDatabaseAdapter.GetData.Rows(0).Item("Datum")
        Zeit = Left(gDatabaseAdapter.GetData.Rows(0).Item("Zeit"), 5)
        Version = fGetKonfigurationsVersion(RefConn, conProd, conText)
        g.DrawString(gKonfTexteTable.Rows(297)(gLangString).ToString & ":", gBold_10, Brushes.Black, gRand_X, gStart_Header_Y)
        Head = Standort & " / " & Datum & " / " & Zeit & " / " & Version
        g.DrawString(Head, gBold_10, Brushes.Black, gMax_X - g.MeasureString(Head, gBold_10).Width, gStart_Header_Y)

        g.DrawLine(gPen_1, New Point(gRand_X, gRand_Header_Y), New Point(gMax_X, gRand_Header_Y))

        ' Becherwerk-Inhalt drucken
        fPrint_Becherwerk(g, gRand_Inhalt_Y)

        gPageNb = gPageNb + 1
        fPrintFooter(g)

    End Sub

    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Public Function fPrint_Becherwerk(ByVal g As Graphics, ByVal YPoint As Integer) As Integer
        ' Lists the cup-mechanism parameters: the value texts of 80, 81 and 143, timings,
        ' parameter 48's value text, more timings, and two sub-blocks headed by text row 298 with
        ' " 1:" and " 2:". Labels come from the parameter-text table; raw values sit at x + 400
        ' and converted seconds at x + 450. The YPoint argument is replaced by gRand_Inhalt_Y;
        ' returns the y one line below the last entry.
        Dim XPoint, TextNumber As Integer
        Dim Field As String
        Dim adapter As New DataView

        ' Ausdruck layouten
        XPoint = gRand_X
        YPoint = gRand_Inhalt_Y
        g.DrawString(gKonfTexteTable.Rows(297)(gLangString).ToString & ":", gBold_10, Brushes.Black, XPoint, YPoint)

        'Drehrichtung Greifer drucken
        YPoint = YPoint + gYZeile
        g.DrawString(T_ParTextsTableAdapter.GetRowByParNb(80).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(80)(0).ParVal
        Field = fGetParValText(80, TextNumber)
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 400, YPoint)

        'Drehrichtung Becherteller drucken
        YPoint = YPoint + gYZeile
        g.DrawString(T_ParTextsTableAdapter.GetRowByParNb(81).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(81)(0).ParVal
        Field = fGetParValText(81, TextNumber)
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 400, YPoint)

        'Becherwerk-Umdrehung drucken
        YPoint = YPoint + gYZeile
        g.DrawString(T_ParTextsTableAdapter.GetRowByParNb(143).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(143)(0).ParVal
        Field = fGetParValText(143, TextNumber)
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 400, YPoint)

        'P4 drucken
        '*********************************************************************************
        YPoint = YPoint + gYZeile
        YPoint = YPoint + gYZeile
        g.DrawString(T_ParTextsTableAdapter.GetRowByParNb(4).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(4)(0).ParVal
        Field = TextNumber.ToString
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 400, YPoint)
        ' Steps of 50: raw × 50 / 1000 seconds, e.g. raw 30 gives "= 1.5s"; P12, P15, P119, P101
        ' and P100 use the same scale.
        Field = "= " & (TextNumber * 50 / 1000).ToString("0.###") & "s"
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 450, YPoint)

        'P8 drucken
        '*********************************************************************************
        YPoint = YPoint + gYZeile
        g.DrawString(T_ParTextsTableAdapter.GetRowByParNb(8).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(8)(0).ParVal
        Field = TextNumber.ToString
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 400, YPoint)
        ' P8 is shown as seconds unchanged; "0.###" adds no decimals to a whole number, so 3 gives
        ' "= 3s".
        Field = "= " & (TextNumber).ToString("0.###") & "s"
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 450, YPoint)

        'P5 drucken
        '*********************************************************************************
        YPoint = YPoint + gYZeile
        g.DrawString(T_ParTextsTableAdapter.GetRowByParNb(5).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(5)(0).ParVal
        Field = TextNumber.ToString
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 400, YPoint)
        ' Steps of 100: raw × 100 / 1000 seconds, e.g. raw 25 gives "= 2.5s"; P16 and P7 use the
        ' same scale.
        Field = "= " & (TextNumber * 100 / 1000).ToString("0.###") & "s"
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 450, YPoint)

        'P48:K31 drucken
        YPoint = YPoint + gYZeile
        YPoint = YPoint + gYZeile
        g.DrawString(T_ParTextsTableAdapter.GetRowByParNb(48).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(48)(0).ParVal
        Field = fGetParValText(48, TextNumber)
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 400, YPoint)

        'P16 drucken
        '*********************************************************************************
        YPoint = YPoint + gYZeile
        g.DrawString(T_ParTextsTableAdapter.GetRowByParNb(16).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(16)(0).ParVal
        Field = TextNumber.ToString
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 400, YPoint)
        Field = "= " & (TextNumber * 100 / 1000).ToString("0.###") & "s"
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 450, YPoint)

        'P12 drucken
        '*********************************************************************************
        YPoint = YPoint + gYZeile
        g.DrawString(T_ParTextsTableAdapter.GetRowByParNb(12).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(12)(0).ParVal
        Field = TextNumber.ToString
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 400, YPoint)
        Field = "= " & (TextNumber * 50 / 1000).ToString("0.###") & "s"
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 450, YPoint)

        'P7 drucken
        '*********************************************************************************
        YPoint = YPoint + gYZeile
        YPoint = YPoint + gYZeile
        g.DrawString(T_ParTextsTableAdapter.GetRowByParNb(7).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(7)(0).ParVal
        Field = TextNumber.ToString
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 400, YPoint)
        Field = "= " & (TextNumber * 100 / 1000).ToString("0.###") & "s"
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 450, YPoint)

        'P9 drucken
        '*********************************************************************************
        YPoint = YPoint + gYZeile
        g.DrawString(T_ParTextsTableAdapter.GetRowByParNb(9).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(9)(0).ParVal
        Field = TextNumber.ToString
        ' P9 has no converted column.
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 400, YPoint)

        'P15 drucken
        '*********************************************************************************
        YPoint = YPoint + gYZeile
        YPoint = YPoint + gYZeile
        YPoint = YPoint + gYZeile
        g.DrawString(gKonfTexteTable.Rows(298)(gLangString).ToString & " 1:", gBold_10, Brushes.Black, XPoint, YPoint)
        YPoint = YPoint + gYZeile
        g.DrawString(T_ParTextsTableAdapter.GetRowByParNb(15).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(15)(0).ParVal
        Field = TextNumber.ToString
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 400, YPoint)
        Field = "= " & (TextNumber * 50 / 1000).ToString("0.###") & "s"
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 450, YPoint)

        'P119 drucken
        '*********************************************************************************
        YPoint = YPoint + gYZeile
        YPoint = YPoint + gYZeile
        g.DrawString(gKonfTexteTable.Rows(298)(gLangString).ToString & " 2:", gBold_10, Brushes.Black, XPoint, YPoint)
        YPoint = YPoint + gYZeile
        g.DrawString(T_ParTextsTableAdapter.GetRowByParNb(119).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(119)(0).ParVal
        Field = TextNumber.ToString
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 400, YPoint)
        Field = "= " & (TextNumber * 50 / 1000).ToString("0.###") & "s"
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 450, YPoint)

        'P101 drucken
        '*********************************************************************************
        YPoint = YPoint + gYZeile
        g.DrawString(T_ParTextsTableAdapter.GetRowByParNb(101).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(101)(0).ParVal
        Field = TextNumber.ToString
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 400, YPoint)
        Field = "= " & (TextNumber * 50 / 1000).ToString("0.###") & "s"
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 450, YPoint)

        'P100 drucken
        '*********************************************************************************
        YPoint = YPoint + gYZeile
        g.DrawString(T_ParTextsTableAdapter.GetRowByParNb(100).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(100)(0).ParVal
        Field = TextNumber.ToString
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 400, YPoint)
        Field = "= " & (TextNumber * 50 / 1000).ToString("0.###") & "s"
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 450, YPoint)

        'P106 drucken
        '*********************************************************************************
        YPoint = YPoint + gYZeile
        g.DrawString(T_ParTextsTableAdapter.GetRowByParNb(106).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(106)(0).ParVal
        Field = TextNumber.ToString
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 400, YPoint)
        ' P106, like P8, is shown as seconds unchanged.
        Field = "= " & (TextNumber).ToString("0.###") & "s"
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 450, YPoint)

        YPoint = YPoint + gYZeile
        Return YPoint

    End Function


#End Region

#Region "Mahlwerk drucken"
    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Public Function fPrintMahlwerk(ByVal conn As SQLiteConnection) As Printing.PrintDocument

        ' Points the database and parameter adapters at conn and returns mahlwerkDocument.
        gConn = conn
        gDatabaseAdapter.Connection = gConn
        gParAdapter.Connection = gConn

        Return mahlwerkDocument


    End Function
    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Private Sub mahlwerkDocument_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles mahlwerkDocument.BeginPrint

        ' Only the page count needs resetting; this report draws no grid.
        gPageNb = 0

    End Sub
    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Private Sub mahlwerkDocument_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles mahlwerkDocument.PrintPage
        ' One-page report titled by text row 299.
        Dim RefConn As New SQLiteConnection
        Dim Standort, Datum, Zeit, Version, Head As String
        Dim g As Graphics

        Dim conProd As New SQLiteConnection
        Dim conText As New SQLiteConnection

        RefConn.ConnectionString = "DataSource=" & gDataPath & "Datenbanken\BrauG3.db"
        conProd.ConnectionString = "DataSource=" & gDataPath & "Datenbanken\ProdG3.db"
        conText.ConnectionString = "DataSource=" & gDataPath & "Datenbanken\TextG3.db"

        ' aktuelle Instanzen
        g = e.Graphics
        gYZeile = gRegular_10.Height + 5
        Standort = gDatabaseAdapter.GetData.Rows(0).Item("Name") & " " & System.Text.Encoding.Default.GetString(gDatabaseAdapter.GetData.Rows(0).Item("Standort"))
        Datum = gDatabaseAdapter.GetData.Rows(0).Item("Datum")
        Zeit = Left(gDatabaseAdapter.GetData.Rows(0).Item("Zeit"), 5)
        Version = fGetKonfigurationsVersion(RefConn, conProd, conText)
        g.DrawString(gKonfTexteTable.Rows(299)(gLangString).ToString & ":", gBold_10, Brushes.Black, gRand_X, gStart_Header_Y)
        Head = Standort & " / " & Datum & " / " & Zeit & " / " & Version
        g.DrawString(Head, gBold_10, Brushes.Black, gMax_X - g.MeasureString(Head, gBold_10).Width, gStart_Header_Y)

        g.DrawLine(gPen_1, New Point(gRand_X, gRand_Header_Y), New Point(gMax_X, gRand_Header_Y))

        'Mahlwerk-Inhalt drucken
        fPrint_Mahlwerk(g, gRand_Inhalt_Y)

        gPageNb = gPageNb + 1
        fPrintFooter(g)

    End Sub
    '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
    Public Function fPrint_Mahlwerk(ByVal g As Graphics, ByVal YPoint As Integer) As Integer
        ' Lists grinder parameters: parameter 64's value text, parameter 39's raw value with the
        ' unit Bit, then under heading text row 284 two timings in steps of 100, one in
        ' milliseconds and one percentage. The YPoint argument is replaced by gRand_Inhalt_Y;
        ' returns the y one line below the last entry.
        Dim XPoint, TextNumber As Integer
        Dim Field As String
        Dim adapter As New DataView

        XPoint = gRand_X
        YPoint = gRand_Inhalt_Y
        g.DrawString(gKonfTexteTable.Rows(149)(gLangString).ToString & ":", gBold_10, Brushes.Black, XPoint, YPoint)

        'Mahlfunktion drucken
        YPoint = YPoint + gYZeile
        g.DrawString(T_ParTextsTableAdapter.GetRowByParNb(64).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(64)(0).ParVal
        Field = fGetParValText(64, TextNumber)
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 400, YPoint)

        'Mühlenimpulse drucken
        YPoint = YPoint + gYZeile
        g.DrawString(T_ParTextsTableAdapter.GetRowByParNb(39).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(39)(0).ParVal
        Field = TextNumber.ToString
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 400, YPoint)
        Field = "Bit"
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 450, YPoint)

        'Verzögerung Start vorherige Aktion drucken
        YPoint = YPoint + gYZeile
        YPoint = YPoint + gYZeile
        g.DrawString(gKonfTexteTable.Rows(284)(gLangString).ToString & ":", gBold_10, Brushes.Black, XPoint, YPoint)

        'P37 drucken
        '*********************************************************************************
        YPoint = YPoint + gYZeile
        g.DrawString(T_ParTextsTableAdapter.GetRowByParNb(37).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(37)(0).ParVal
        Field = TextNumber.ToString
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 400, YPoint)
        ' raw × 100 / 1000 seconds: raw 12 gives "= 1.2s"; P38 uses the same scale.
        Field = "= " & (TextNumber * 100 / 1000).ToString("0.###") & "s"
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 450, YPoint)

        'P38 drucken
        '*********************************************************************************
        YPoint = YPoint + gYZeile
        g.DrawString(T_ParTextsTableAdapter.GetRowByParNb(38).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(38)(0).ParVal
        Field = TextNumber.ToString
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 400, YPoint)
        Field = "= " & (TextNumber * 100 / 1000).ToString("0.###") & "s"
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 450, YPoint)

        'P121 drucken
        '*********************************************************************************
        YPoint = YPoint + gYZeile
        g.DrawString(T_ParTextsTableAdapter.GetRowByParNb(121).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(121)(0).ParVal
        Field = TextNumber.ToString
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 400, YPoint)
        ' Milliseconds: raw 1500 gives "= 1.5s", raw 250 gives "= 0.25s".
        Field = "= " & (TextNumber / 1000).ToString("0.###") & "s"
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 450, YPoint)

        'P122 drucken
        '*********************************************************************************
        YPoint = YPoint + gYZeile
        g.DrawString(T_ParTextsTableAdapter.GetRowByParNb(122).Rows(0).Item(gLangString) & ":", gRegular_10, Brushes.Black, XPoint, YPoint)
        TextNumber = gParAdapter.GetRowByParNb(122)(0).ParVal
        Field = TextNumber.ToString
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 400, YPoint)
        ' P122 repeats its raw value with a percent sign, e.g. 80 gives "= 80%".
        Field = "= " & (TextNumber.ToString & "%")
        g.DrawString(Field, gRegular_10, Brushes.Black, XPoint + 450, YPoint)

        YPoint = YPoint + gYZeile
        Return YPoint
    End Function

#End Region


End Module
