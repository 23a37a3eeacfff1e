' Provides the shared helpers for a configuration tool that works on several SQLite database
' files, loaded through typed table adapters: a BrauG3 file with parameters and keyboards, a
' ProdG3 file with products, dosages and step sequences, and a TextG3 file. It fills the main
' form's menu state and status bar, and it turns parameter, selection and ingredient numbers into
' text in the current language column, gLangString. It copies and deletes product sequences while
' keeping their integer keys contiguous, and it finds a matching existing dosage. It brings
' databases up to the current version by running stored SQL commands one version after another. It
' also turns NTC readings into temperatures and computes checksums. InitTemperature must run
' before GetTemperature, and the archive loops rely on Dir keeping its search state between calls.
Imports System.IO
Module Functions

  ''' <summary>
  ''' Number of calibration points that InitTemperature fills. GetTemperature uses it as its loop
  ''' bound and to find the hottest entry, 24.
  ''' </summary>
  Private Const COUNT_OF_NTC_POINT As Integer = 25
  ''' <summary>
  ''' Declared with upper bound COUNT_OF_NTC_POINT, so slots 0 to 25 exist, but only 0 to 24 are
  ''' ever read or written. The entries are in order of rising temperature and falling resistance,
  ''' and GetTemperature's scan depends on that order.
  ''' </summary>
  Private NTCArray(COUNT_OF_NTC_POINT) As NTCPoint

#Region "Load Konfigurator-Archiv"
  ''' <summary>
  ''' Rebuilds the archive index table from every *BrauG3.db file in the archive folder. It makes
  ''' two passes over the same file list so that all Typ 0 configurations are numbered first and all
  ''' Typ 1 configurations follow. Files with any other Typ are left out. Always returns 1.
  ''' </summary>
  Function fLoadKonfArchiv() As Integer
    Dim KonfConn, ProdG3Conn, TextG3Conn As New Devart.Data.SQLite.SQLiteConnection
    Dim KonfIndex, Typ As Integer
    Dim sKonfName As String
    Dim sPfad As String
    Dim ProdG3Name As String
    Dim sStandort As String
    Dim KonfBeschr As String
    Dim KonfDatum, KonfZeit, KonfVersion As String
    Dim bLocked As Boolean

    Dim TableAdapter As New DataSet_KonfiguratorTableAdapters.T_Archiv_KonfigurationTableAdapter
    Dim BrauG3_TableAdapter As New DataSet_BrauG3TableAdapters.T_DatabaseTableAdapter
    Dim Prod_TableAdapter As New DataSet_ProdukteTableAdapters.T_InfoTableAdapter
    Dim Text_TableAdapter As New DataSet_TexteTableAdapters.T_InfoTableAdapter

    'Konfigurator-Archiv löschen
    TableAdapter.DeleteAll()

    ' The archive table is emptied first so KonfIndex can restart at 1 without clashing with old
    ' keys. With two Typ 0 files and one Typ 1 file, the keys come out as 1 and 2 for Typ 0, then
    ' 3 for Typ 1.
    sPfad = gDataPath & "Archive\Konfiguration\"
    ' Dir with a pattern starts a new search, and each Dir() with no arguments returns the next
    ' match until it returns "". No other Dir call may run inside this loop, or the search state
    ' would be replaced.
    ProdG3Name = Dir(sPfad & "*BrauG3.db", vbNormal)
    KonfIndex = 1
    While ProdG3Name <> ""
      KonfConn.ConnectionString = "DataSource=" & sPfad & ProdG3Name
      BrauG3_TableAdapter.Connection = KonfConn
      ' Each GetData call queries the file again. Only row 0 is read, so every archive file is
      ' expected to hold at least one T_Database row; an empty table throws.
      sKonfName = BrauG3_TableAdapter.GetData.Rows(0).Item("Name")
      If Not IsDBNull(BrauG3_TableAdapter.GetData.Rows(0).Item("Standort")) Then
        ' Standort is stored as a byte blob and decoded with the system default encoding. A NULL
        ' becomes "", which still produces a file name such as "Name__ProdG3.db".
        sStandort = System.Text.Encoding.Default.GetString(CType(BrauG3_TableAdapter.GetData.Rows(0).Item("Standort"), Byte()))
      Else
        sStandort = ""
      End If

      ' The matching ProdG3 and TextG3 file names are derived from the name and Standort read from
      ' the BrauG3 file, so all three files must have been saved with the same fGenKonfFileName
      ' rules.
      ProdG3Conn.ConnectionString = "DataSource=" & sPfad & fGenKonfFileName(sKonfName, sStandort, "ProdG3.db")
      Prod_TableAdapter.Connection = ProdG3Conn

      TextG3Conn.ConnectionString = "DataSource=" & sPfad & fGenKonfFileName(sKonfName, sStandort, "TextG3.db")
      Text_TableAdapter.Connection = TextG3Conn

      KonfBeschr = BrauG3_TableAdapter.GetData.Rows(0).Item("Beschreibung")
      KonfDatum = BrauG3_TableAdapter.GetData.Rows(0).Item("Datum")
      KonfZeit = BrauG3_TableAdapter.GetData.Rows(0).Item("Zeit")

      ' Builds the version text from all three databases, so the ProdG3 and TextG3 files must
      ' exist and contain an info row with key 1.
      KonfVersion = fGetKonfigurationsVersion(KonfConn, ProdG3Conn, TextG3Conn)
      bLocked = BrauG3_TableAdapter.GetData.Rows(0).Item("Locked")
      Typ = BrauG3_TableAdapter.GetData.Rows(0).Item("Typ")

      If Typ = 0 Then
        TableAdapter.InsertRow(KonfIndex, sKonfName, sStandort, KonfBeschr, KonfDatum, KonfZeit, KonfVersion, bLocked, Typ)
        KonfIndex += 1
      End If

      ' Moves to the next match of the pattern started above.
      ProdG3Name = Dir()
    End While

    'Archiv von ISIS Konfigurator übertragen
    ProdG3Name = Dir(sPfad & "*BrauG3.db", vbNormal)
    ' Second pass over the same files, this time keeping only Typ 1, so these entries always get
    ' higher index numbers than every Typ 0 entry.
    While ProdG3Name <> ""
      KonfConn.ConnectionString = "DataSource=" & sPfad & ProdG3Name
      BrauG3_TableAdapter.Connection = KonfConn
      sKonfName = BrauG3_TableAdapter.GetData.Rows(0).Item("Name")
      If Not IsDBNull(BrauG3_TableAdapter.GetData.Rows(0).Item("Standort")) Then
        sStandort = System.Text.Encoding.Default.GetString(CType(BrauG3_TableAdapter.GetData.Rows(0).Item("Standort"), Byte()))
      Else
        sStandort = ""
      End If

      ProdG3Conn.ConnectionString = "DataSource=" & sPfad & fGenKonfFileName(sKonfName, sStandort, "ProdG3.db")
      Prod_TableAdapter.Connection = ProdG3Conn

      TextG3Conn.ConnectionString = "DataSource=" & sPfad & fGenKonfFileName(sKonfName, sStandort, "TextG3.db")
      Text_TableAdapter.Connection = TextG3Conn

      KonfBeschr = BrauG3_TableAdapter.GetData.Rows(0).Item("Beschreibung")
      KonfDatum = BrauG3_TableAdapter.GetData.Rows(0).Item("Datum")
      KonfZeit = BrauG3_TableAdapter.GetData.Rows(0).Item("Zeit")

      KonfVersion = fGetKonfigurationsVersion(KonfConn, ProdG3Conn, TextG3Conn)
      bLocked = BrauG3_TableAdapter.GetData.Rows(0).Item("Locked")
      Typ = BrauG3_TableAdapter.GetData.Rows(0).Item("Typ")

      If Typ = 1 Then
        TableAdapter.InsertRow(KonfIndex, sKonfName, sStandort, KonfBeschr, KonfDatum, KonfZeit, KonfVersion, bLocked, Typ)
        KonfIndex += 1
      End If

      ProdG3Name = Dir()
    End While

    ' The return value is fixed at 1; failures come out as exceptions from the adapters, not as a
    ' return code.
    Return 1
  End Function
#End Region

#Region "Get direktnummer"
  ''' <summary>
  ''' Computes a direct-selection number from site, place, selection and cup type. ProdKey packs
  ''' site, place and selection with 100 numbers per site and 5 per place. Parameters 80 and 108
  ''' then choose the base and which cup types get their own 400-wide band. For example, site 2,
  ''' place 3, selection 4 gives 100 + 10 + 3 = 113; with parameter 80 = 2 and parameter 108 = 1,
  ''' Medium gives 1000 + 400 + 113 = 1513.
  ''' </summary>
  Function fGetDirektNb(ByVal SiteNb As Integer, ByVal PlaceNb As Integer, ByVal WahlNb As Integer, ByVal BecherTyp As eBecherTyp) As Integer
    Dim Basis, SiteOffset, MaxPlace As Integer
    Dim ProdKey As Integer

    ' SiteOffset times MaxPlace gives 100 numbers per site. The 400-wide bands added below
    ' therefore leave room for four sites before one cup type's band runs into the next.
    SiteOffset = 20
    MaxPlace = 5
    Basis = (SiteNb - 1) * SiteOffset * MaxPlace
    ProdKey = Basis + (PlaceNb - 1) * MaxPlace + (WahlNb - 1)
    ' Parameters 80 and 108 are each read again in every condition; each read is a separate
    ' database query. A cup type that its branch does not list, or a parameter 108 value other
    ' than 0 or 1, leaves the function's default return of 0.
    If ((fGetParValue(80) = 2) And (fGetParValue(108) = 1)) Then  'Small vorhanden
      Basis = 1000
      If (BecherTyp = eBecherTyp.Small) Then
        fGetDirektNb = Basis + ProdKey
      ElseIf (BecherTyp = eBecherTyp.Medium) Then
        fGetDirektNb = Basis + 400 + ProdKey
      ElseIf (BecherTyp = eBecherTyp.Large) Then
        fGetDirektNb = Basis + 800 + ProdKey
      End If
    ElseIf ((fGetParValue(80) = 2) And (fGetParValue(108) = 0)) Then
      ' With only two cup bands in use, the base drops to 100, so the lower band holds numbers
      ' from 100 and the upper band numbers from 500.
      Basis = 100
      If (BecherTyp = eBecherTyp.Medium) Then
        fGetDirektNb = Basis + ProdKey
      ElseIf (BecherTyp = eBecherTyp.Large) Then
        fGetDirektNb = Basis + 400 + ProdKey
      End If
    ElseIf ((fGetParValue(80) <> 2) And (fGetParValue(108) = 1)) Then
      Basis = 100
      If (BecherTyp = eBecherTyp.Small) Then
        fGetDirektNb = Basis + ProdKey
      ElseIf (BecherTyp = eBecherTyp.Medium) Then
        fGetDirektNb = Basis + 400 + ProdKey
      End If
    ElseIf ((fGetParValue(80) <> 2) And (fGetParValue(108) = 0)) Then
      Basis = 100
      If (BecherTyp = eBecherTyp.Medium) Then
        fGetDirektNb = Basis + ProdKey
      End If
    End If
  End Function
#End Region

#Region "Get Parameter value"
  ''' <summary>
  ''' Reads the integer ParVal for one parameter number from the BrauG3 parameter table. It opens
  ''' and disposes its own adapter on each call. A parameter number with no row throws when Rows(0)
  ''' is read.
  ''' </summary>
  Function fGetParValue(ByVal ParNb As Integer) As Integer
    Dim ParNbTableAdapter As New DataSet_BrauG3TableAdapters.T_ParTableAdapter
    Dim ParNbValue As Integer

    ParNbValue = ParNbTableAdapter.GetRowByParNb(ParNb).Rows(0).Item("ParVal")
    ParNbTableAdapter.Dispose()

    Return ParNbValue
  End Function
#End Region

#Region "Enable/Disable Menu"
  ''' <summary>
  ''' Sets the same Enabled value on the archive, configuration, eight menu and three language
  ''' buttons of the main form. Callers use it to lock the menu during long operations and unlock it
  ''' afterwards. Always returns 1.
  ''' </summary>
  Function fEnableMenu(ByVal bEnable As Boolean) As Integer

    If (bEnable = True) Then
      Hauptform.Button_Archive.Enabled = True
      Hauptform.Button_Konfiguration.Enabled = True
      Hauptform.MenuButton1.Enabled = True
      Hauptform.MenuButton2.Enabled = True
      Hauptform.MenuButton3.Enabled = True
      Hauptform.MenuButton4.Enabled = True
      Hauptform.MenuButton5.Enabled = True
      Hauptform.MenuButton6.Enabled = True
      Hauptform.MenuButton7.Enabled = True
      Hauptform.MenuButton8.Enabled = True
      Hauptform.Button_German.Enabled = True
      Hauptform.Button_English.Enabled = True
      Hauptform.Button_French.Enabled = True
    Else
      Hauptform.Button_Archive.Enabled = False
      Hauptform.Button_Konfiguration.Enabled = False
      Hauptform.MenuButton1.Enabled = False
      Hauptform.MenuButton2.Enabled = False
      Hauptform.MenuButton3.Enabled = False
      Hauptform.MenuButton4.Enabled = False
      Hauptform.MenuButton5.Enabled = False
      Hauptform.MenuButton6.Enabled = False
      Hauptform.MenuButton7.Enabled = False
      Hauptform.MenuButton8.Enabled = False
      Hauptform.Button_German.Enabled = False
      Hauptform.Button_English.Enabled = False
      Hauptform.Button_French.Enabled = False
    End If
    Return 1
  End Function
#End Region

#Region "Load Infoboard"
  ''' <summary>
  ''' Fills the status bar of the main form with the name, Standort, description, date, time and
  ''' combined version of the loaded configuration. The text fields come from row 0 of the adapter's
  ''' own connection, while the version string is read through the three connections to the files in
  ''' the Datenbanken folder built here.
  ''' </summary>
  Function fLoadInfoboard() As Integer
    Dim BrauG3_Conn, Prod_Conn, Text_Conn As New Devart.Data.SQLite.SQLiteConnection
    Dim Database_DataTable As New DataSet_BrauG3.T_DatabaseDataTable
    Dim BrauG3_TableAdapter As New DataSet_BrauG3TableAdapters.T_DatabaseTableAdapter

    BrauG3_Conn.ConnectionString = "DataSource=" & gDataPath & "Datenbanken\BrauG3.db"
    Prod_Conn.ConnectionString = "DataSource=" & gDataPath & "Datenbanken\ProdG3.db"
    Text_Conn.ConnectionString = "DataSource=" & gDataPath & "Datenbanken\TextG3.db"

    ' Only row 0 is used; the T_Database table is treated as a single-row header.
    Database_DataTable = BrauG3_TableAdapter.GetData
    'Infoboard Konfiguration
    Hauptform.StatusLabel_Konf.Text = Database_DataTable.Rows(0).Item("Name").ToString
    If Not IsDBNull(Database_DataTable.Rows(0).Item("Standort")) Then
      Hauptform.StatusLabel_Standort.Text = System.Text.Encoding.Default.GetString(CType(Database_DataTable.Rows(0).Item("Standort"), Byte()))
    Else
      Hauptform.StatusLabel_Standort.Text = ""
    End If
    Hauptform.StatusLabel_Beschr.Text = Database_DataTable.Rows(0).Item("Beschreibung").ToString
    Hauptform.StatusLabel_Date.Text = Database_DataTable.Rows(0).Item("Datum")
    Hauptform.StatusLabel_Time.Text = Database_DataTable.Rows(0).Item("Zeit")
    ' The three connections are only given their connection strings here; opening them is left to
    ' the adapters inside fGetKonfigurationsVersion.
    Hauptform.StatusLabel_Version.Text = fGetKonfigurationsVersion(BrauG3_Conn, Prod_Conn, Text_Conn)

    Database_DataTable.Dispose()
    BrauG3_TableAdapter.Dispose()

    Return 1
  End Function
#End Region

#Region "Mark Infoboard"
  ''' <summary>
  ''' Switches the status strip between a highlighted look (the configured marked colour with white
  ''' text) and the system default look (control colour with black text). Always returns 1.
  ''' </summary>
  Function fMarkInfoboard(ByVal bMark As Boolean) As Integer
    If bMark Then
      Hauptform.StatusStrip.BackColor = Color_Marked_Infoboard
      Hauptform.StatusLabel_AktuellGeladeneKonfiguration.ForeColor = Color.White
      Hauptform.StatusLabel_Konf.ForeColor = Color.White
      Hauptform.StatusLabel_Standort.ForeColor = Color.White
      Hauptform.StatusLabel_Beschr.ForeColor = Color.White
      Hauptform.StatusLabel_Date.ForeColor = Color.White
      Hauptform.StatusLabel_Time.ForeColor = Color.White
      Hauptform.StatusLabel_Version.ForeColor = Color.White
    Else
      Hauptform.StatusStrip.BackColor = SystemColors.Control
      Hauptform.StatusLabel_AktuellGeladeneKonfiguration.ForeColor = Color.Black
      Hauptform.StatusLabel_Konf.ForeColor = Color.Black
      Hauptform.StatusLabel_Standort.ForeColor = Color.Black
      Hauptform.StatusLabel_Beschr.ForeColor = Color.Black
      Hauptform.StatusLabel_Date.ForeColor = Color.Black
      Hauptform.StatusLabel_Time.ForeColor = Color.Black
      Hauptform.StatusLabel_Version.ForeColor = Color.Black
    End If
    Return 1
  End Function
#End Region

#Region "Get version of Kl_Konfigurator"
  ''' <summary>
  ''' Returns the Version text of row 0 of the configurator property table. fKonfigurations_Update
  ''' and fDatenbanken_Update turn this into an integer by removing "C", dots and commas.
  ''' </summary>
  Function fGetKonfVersion() As String
    Dim Konfigurator_TextDataTable As New DataSet_Konfigurator.T_Konfigurator_PropertyDataTable
    Dim Konfigurator_TextTableAdapter As New DataSet_KonfiguratorTableAdapters.T_Konfigurator_PropertyTableAdapter
    Dim KonfVersion As String

    Konfigurator_TextDataTable = Konfigurator_TextTableAdapter.GetData
    KonfVersion = Konfigurator_TextDataTable.Rows(0).Item("Version").ToString
    Konfigurator_TextDataTable.Dispose()
    Konfigurator_TextTableAdapter.Dispose()

    Return KonfVersion

  End Function
#End Region

#Region "Get text of Auswahl"
  ''' <summary>
  ''' Looks up the text of one selection entry by type and selection number, in the column named by
  ''' gLangString, so the result follows the current UI language. No matching row throws.
  ''' </summary>
  Function fGetAuswahlText(ByVal TypNb As eAuswahl, ByVal WahlNb As Integer) As String
    Return TableAdapter_T_Auswahl.GetRowByTypNbANDWahlNb(CType(TypNb, Integer), WahlNb).Rows(0).Item(gLangString).ToString
  End Function
#End Region

#Region "Get Count of Auswahl"
  ''' <summary>
  ''' Returns the number of rows for one selection type. fLoad_Auswahlen uses it as the loop bound,
  ''' taking selection numbers to run from 0 to this count minus 1.
  ''' </summary>
  Function fGetAuswahlCount(ByVal TypNb As eAuswahl) As Integer
    Return TableAdapter_T_Auswahl.GetCountOfTypNb(CType(TypNb, Integer))
  End Function
#End Region

  ''' <summary>
  ''' Reverse lookup from displayed text to selection number. The text must match what the adapter's
  ''' query compares against.
  ''' </summary>
  Function fGetAuswahlNbByText(ByVal TypNb As eAuswahl, ByVal sText As String) As Integer

    ' Any exception, including the one thrown by Rows(0) when no row matches, yields 0.
    Try
      Return TableAdapter_T_Auswahl.GetRowByTypNbAndText(CType(TypNb, Integer), sText).Rows(0).Item("WahlNb")
    Catch
      Return 0
    End Try

  End Function

#Region "Get Parameter-Value text"
  ''' <summary>
  ''' Returns the language-specific text for one value of one parameter, such as the label of a cup
  ''' size. Both the parameter and the value must have a row, or Rows(0) throws.
  ''' </summary>
  Function fGetParValText(ByVal ParNb As Integer, ByVal ParVal As Integer) As String
    Dim ParValDataTable As New DataSet_Konfigurator.T_ParValsDataTable
    Dim ParValTableAdapter As New DataSet_KonfiguratorTableAdapters.T_ParValsTableAdapter
    Dim ValText As String

    ParValDataTable = ParValTableAdapter.GetRowByParNbAndParVal(ParNb, ParVal)
    ValText = ParValDataTable.Rows(0).Item(gLangString).ToString
    ParValDataTable.Dispose()
    ParValTableAdapter.Dispose()

    Return ValText
  End Function
#End Region

#Region "Get Product-Behälter text by order number"
  ''' <summary>
  ''' Returns the language-specific container text for a row chosen by order number. Unlike
  ''' fGetProdBehByIntNb, the lookup key here is OrderNb.
  ''' </summary>
  Function fGetProdBehByOrderNb(ByVal OrderNb As Integer) As String
    Dim ProdBehDataTable As New DataSet_Konfigurator.T_ProdBehaelterDataTable
    Dim ProdBehTableAdapter As New DataSet_KonfiguratorTableAdapters.T_ProdBehaelterTableAdapter
    Dim BehText As String

    ProdBehDataTable = ProdBehTableAdapter.GetRowByOrderNb(OrderNb)
    BehText = ProdBehDataTable.Rows(0).Item(gLangString).ToString
    ProdBehDataTable.Dispose()
    ProdBehTableAdapter.Dispose()

    Return BehText
  End Function
#End Region

#Region "Get Text of Zutat"
  ''' <summary>
  ''' Returns the language-specific container or ingredient text for an internal number.
  ''' fLoad_DosView does the same lookup inline for ingredient parameters.
  ''' </summary>
  Function fGetProdBehByIntNb(ByVal IntNb As Integer) As String
    Dim ProdBehDataTable As New DataSet_Konfigurator.T_ProdBehaelterDataTable
    Dim ProdBehTableAdapter As New DataSet_KonfiguratorTableAdapters.T_ProdBehaelterTableAdapter
    Dim BehText As String

    ProdBehDataTable = ProdBehTableAdapter.GetRowByIntNb(IntNb)
    BehText = ProdBehDataTable.Rows(0).Item(gLangString).ToString
    ProdBehDataTable.Dispose()
    ProdBehTableAdapter.Dispose()

    Return BehText
  End Function
#End Region

#Region "Get Parameter text"
  ''' <summary>
  ''' Returns the language-specific name of a parameter number from the configurator text table.
  ''' </summary>
  Function fGetParText(ByVal ParNb As Integer) As String
    Dim ParDataTable As New DataSet_Konfigurator.T_ParTextsDataTable
    Dim ParTableAdapter As New DataSet_KonfiguratorTableAdapters.T_ParTextsTableAdapter
    Dim ParText As String

    ParDataTable = ParTableAdapter.GetRowByParNb(ParNb)
    ParText = ParDataTable.Rows(0).Item(gLangString).ToString
    ParDataTable.Dispose()
    ParTableAdapter.Dispose()

    Return ParText
  End Function
#End Region

#Region "Validate input value"
  ''' <summary>
  ''' Checks a value against the ParMin and ParMax of its parameter, both inclusive, and shows an
  ''' error box when it falls outside. It returns True when the value is out of range, not when it
  ''' is valid. For example, with min 0 and max 10, a value of 12 shows the box and returns True,
  ''' while 10 returns False.
  ''' </summary>
  Function fValidateParValue(ByVal ParNb As Integer, ByVal ParVal As Integer) As Boolean
    Dim ParNbTableAdapter As New DataSet_BrauG3TableAdapters.T_ParTableAdapter
    Dim ParMin, ParMax As Integer
    Dim bOutOfRange As Boolean = False

    ParMin = ParNbTableAdapter.GetRowByParNb(ParNb).Rows(0).Item("ParMin")
    ParMax = ParNbTableAdapter.GetRowByParNb(ParNb).Rows(0).Item("ParMax")

    ' Rows 175 and 158 of the loaded text table are the message pattern and the title. The pattern
    ' receives min and max as {0} and {1} through String.Format.
    If ParVal < ParMin Or ParVal > ParMax Then
      MsgBox(String.Format((gKonfTexteTable.Rows(175).Item(gLangString).ToString), ParMin.ToString, ParMax.ToString), MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, gKonfTexteTable.Rows(158).Item(gLangString).ToString)
      bOutOfRange = True
    End If
    ParNbTableAdapter.Dispose()

    Return bOutOfRange

  End Function
#End Region

#Region "Set horizontal scrollbar"
  ''' <summary>
  ''' Measures each item's text in the list box font on a throw-away 1x1 bitmap, and turns on the
  ''' horizontal scrollbar only when the widest text is wider than the box. Items must be
  ''' convertible with CStr.
  ''' </summary>
  Function fSetHorizontalScrollbar(ByVal listBox As ListBox) As Integer
    Dim MaxWidth As Integer = 0
    Dim ListBoxText As String
    Dim size As Drawing.SizeF
    Dim index As Integer

    ' A Graphics object is needed for MeasureString; a bitmap-backed one avoids drawing on the
    ' control. The Using block disposes both the bitmap and the Graphics.
    Using bmp As New Bitmap(1, 1), gr As Graphics = Graphics.FromImage(bmp)
      For index = 0 To listBox.Items.Count - 1
        ListBoxText = CStr(listBox.Items(index))
        size = gr.MeasureString(ListBoxText, listBox.Font)
        If MaxWidth < size.Width Then
          MaxWidth = CInt(size.Width)
        End If
      Next
    End Using

    ' HorizontalExtent is only set when the scrollbar is turned on. When it is turned off, the old
    ' extent stays but has no visible effect.
    If (MaxWidth > listBox.Width) Then
      listBox.HorizontalScrollbar = True
      listBox.HorizontalExtent = MaxWidth
    Else
      listBox.HorizontalScrollbar = False
    End If

    Return 1
  End Function
#End Region

#Region "Insert a product to Database"
  ''' <summary>
  ''' Copies every dosage of ProdNb_In, together with its step sequence rows, from the In connection
  ''' to the Out connection under ProdNb_Out. It gives the copies new keys after the current maximum
  ''' in the Out tables. Each new dosage row stores the first key and the count of its copied
  ''' sequence rows, which links it to its block of sequence rows. Always returns 1.
  ''' </summary>
  Function fInsertProduct(ByVal ProdNb_In As Integer, ByVal Conn_In As Devart.Data.SQLite.SQLiteConnection, ByVal ProdNb_Out As Integer, ByVal Conn_Out As Devart.Data.SQLite.SQLiteConnection, ByVal bDateNow As Boolean) As Integer
    Dim ProdSeqKeyStart, DosKeyStart As Integer
    Dim DosNb, IStern, DosTyp, Becher As Integer
    Dim ProdSeq0, ProdSeq1, ProdSeq2, ProdSeq3 As Integer
    Dim AutoPower As Integer
    Dim DateTimeAktuell As Date
    Dim DateTime As String
    Dim Time As String
    Dim Name As String
    Dim Version As String
    Dim j, k, l, m As Integer
    Dim TableAdapter_In As New DataSet_ProdukteTableAdapters.T_DosageTableAdapter
    Dim TableAdapter_Out As New DataSet_ProdukteTableAdapters.T_DosageTableAdapter
    Dim ProdSeqTableAdapter_In As New DataSet_ProdukteTableAdapters.T_ProdSequenceTableAdapter
    Dim ProdSeqTableAdapter_Out As New DataSet_ProdukteTableAdapters.T_ProdSequenceTableAdapter
    Dim DosageTable As New DataSet_Produkte.T_DosageDataTable
    Dim ProdSeqTable As New DataSet_Produkte.T_ProdSequenceDataTable

    ' The time is taken once, so every dosage copied in this call gets the same date and time when
    ' bDateNow is set.
    DateTimeAktuell = Date.Now

    TableAdapter_In.Connection = Conn_In
    ProdSeqTableAdapter_In.Connection = Conn_In
    TableAdapter_Out.Connection = Conn_Out
    ProdSeqTableAdapter_Out.Connection = Conn_Out
    ' The source dosages are loaded into a DataTable before any insert, so the copy also works
    ' when In and Out are the same connection.
    DosageTable = TableAdapter_In.GetRowsByProdNb(CType(ProdNb_In, Integer))
    ' Dosage keys are taken once and then numbered DosKeyStart + i. With a current maximum of 20
    ' and three dosages, the new keys are 21, 22 and 23.
    DosKeyStart = TableAdapter_Out.GetMaxKey + 1
    For i = 0 To DosageTable.Count - 1
      DosNb = DosageTable.Rows(i).Item("DosNb")
      ProdSeqTable = ProdSeqTableAdapter_In.GetRowsByProdNbAndDosNb(CType(ProdNb_In, Integer), CType(DosNb, Integer))
      ' Read again for each dosage after the previous dosage's sequence rows were inserted, so the
      ' blocks follow each other without gaps. With a maximum of 40, a 3-step dosage gets keys 41
      ' to 43, and the next dosage starts at 44.
      ProdSeqKeyStart = ProdSeqTableAdapter_Out.GetMaxKey + 1
      For j = 0 To ProdSeqTable.Count - 1

        ProdSeq0 = ProdSeqTable.Rows(j).Item("BID")
        ProdSeq1 = ProdSeqTable.Rows(j).Item("CID1")
        ProdSeq2 = ProdSeqTable.Rows(j).Item("CID2")
        ProdSeq3 = ProdSeqTable.Rows(j).Item("Retry")
        k = ProdSeqTable.Rows(j).Item("Delay")
        l = ProdSeqTable.Rows(j).Item("Duration")
        m = ProdSeqTable.Rows(j).Item("Function")
        Dim param1 As Integer = ProdSeqTable.Rows(j).Item("Param1")
        Dim param2 As Integer = ProdSeqTable.Rows(j).Item("Param2")
        Dim param3 As Integer = ProdSeqTable.Rows(j).Item("Param3")
        Dim param4 As Integer = ProdSeqTable.Rows(j).Item("Param4")
        Dim param5 As Integer = ProdSeqTable.Rows(j).Item("Param5")
        Dim param6 As Integer = ProdSeqTable.Rows(j).Item("Param6")
        ' The step fields are copied one to one; only the key and the product number change.
        ProdSeqTableAdapter_Out.InsertRow(ProdSeqKeyStart + j, ProdNb_Out, DosNb, ProdSeq0, ProdSeq1, ProdSeq2, ProdSeq3, k, l, m, param1, param2, param3, param4, param5, param6)
      Next
      Name = DosageTable.Rows(i).Item("Beschreibung").ToString
      ' With bDateNow the copy is stamped with the current date (dd.MM.yy) and time (HH:mm:ss);
      ' otherwise the source's Datum and Zeit strings are kept. Version is copied in both cases.
      If bDateNow Then
        Version = DosageTable.Rows(i).Item("Version").ToString
        DateTime = DateTimeAktuell.ToString("dd.MM.yy")
        Time = DateTimeAktuell.ToString("HH:mm:ss")
      Else
        Version = DosageTable.Rows(i).Item("Version").ToString
        DateTime = DosageTable.Rows(i).Item("Datum").ToString
        Time = DosageTable.Rows(i).Item("Zeit").ToString
      End If
      IStern = DosageTable.Rows(i).Item("Zuckerausgabe")
      Becher = DosageTable.Rows(i).Item("Bechergroesse")
      AutoPower = DosageTable.Rows(i).Item("Mixer")
      Dim Zutat1 As Integer = DosageTable.Rows(i).Item("Zutat1")
      Dim Zutat2 As Integer = DosageTable.Rows(i).Item("Zutat2")
      Dim Zutat3 As Integer = DosageTable.Rows(i).Item("Zutat3")
      Dim Zutat4 As Integer = DosageTable.Rows(i).Item("Zutat4")
      DosTyp = DosageTable.Rows(i).Item("DosTyp")
      ' ProdSeqKeyStart and ProdSeqTable.Count still hold the values for this dosage's block,
      ' which ties the dosage to the sequence rows inserted just above.
      TableAdapter_Out.InsertRow(DosKeyStart + i, ProdNb_Out, DosNb, Name, DateTime, Time, Version, IStern, Becher, DosTyp, AutoPower, False, ProdSeqKeyStart, ProdSeqTable.Count, Zutat1, Zutat2, Zutat3, Zutat4)
    Next

    Return 1
  End Function
#End Region

#Region "Delete a product-sequence"
  ''' <summary>
  ''' Removes all sequence rows of one product and closes the gap in the key space. It passes the
  ''' removed row count and the first removed key to the key-shift queries of both the sequence
  ''' table and the dosage table, so sequence keys and the start keys stored in dosages stay
  ''' consistent.
  ''' </summary>
  Function fDeleteProdSeq(ByVal ProdNb As Integer, ByVal prodSeqAdapter As DataSet_ProdukteTableAdapters.T_ProdSequenceTableAdapter, dosageAdapter As DataSet_ProdukteTableAdapters.T_DosageTableAdapter) As Integer
    ' The start key is taken from the first row the query returns, and the count is read before
    ' the delete. Both values are needed afterwards, once the rows are gone. A product with no
    ' sequence rows throws here.
    Dim ProdSeqStartKey As Integer = prodSeqAdapter.GetRowsByProdNb(CType(ProdNb, Integer)).Rows(0).Item("Key")
    Dim RowCount As Integer = prodSeqAdapter.GetCountOfRowsByProdNb(CType(ProdNb, Integer))

    ' The delete must come before the key shifts. Shifting first could move other rows onto keys
    ' that still belong to this product's rows.
    prodSeqAdapter.DeleteRowsByProdNb(CType(ProdNb, Integer))
    prodSeqAdapter.DecrKeyMinusXBiggerThanY(RowCount, ProdSeqStartKey)
    dosageAdapter.DecrStartKeyMinusXBiggerThanY(CType(RowCount, Integer), CType(ProdSeqStartKey, Integer))
    Return 1
  End Function
#End Region

#Region "Draw Listbox --> Marked row"
  ''' <summary>
  ''' Owner-draw handler for list boxes. It draws the default background, then fills selected items
  ''' with the marked-row colour, then draws the item text in the event's fore colour and the focus
  ''' rectangle on top.
  ''' </summary>
  Function fDrawListbox(ByVal listBox As ListBox, ByVal e As DrawItemEventArgs) As Integer
    Dim backgroundBrush As SolidBrush = New SolidBrush(Color_Table_MarkedRow)
    ' The background must be drawn before the fill and the text, so the selection colour and the
    ' text are not painted over.
    e.DrawBackground()
    ' The flags are tested with a bit mask, because State can combine Selected with Focus and
    ' other flags.
    If ((e.State And DrawItemState.Selected) = DrawItemState.Selected) Then
      e.Graphics.FillRectangle(backgroundBrush, e.Bounds)
    End If
    backgroundBrush.Dispose()
    Using foreBrush As SolidBrush = New SolidBrush(e.ForeColor)
      e.Graphics.DrawString(listBox.GetItemText(listBox.Items.Item(e.Index)),
                e.Font, foreBrush, e.Bounds)
    End Using
    e.DrawFocusRectangle()
    Return 1
  End Function
#End Region

#Region "Load Auswahlen"
  ''' <summary>
  ''' Loads the texts of the product types, product classes, counters, portions, grinders, dosage
  ''' types and cups into the global arrays. Each array index is the selection number, so the
  ''' numbers of each type are taken to run from 0 to count minus 1, and the arrays must be large
  ''' enough for those counts.
  ''' </summary>
  Public Function fLoad_Auswahlen() As Integer

    '--- Produkte ---
    For i As Integer = 0 To fGetAuswahlCount(eAuswahl.ProdTyp) - 1 'Anzahl Produkttypen
      ' Each entry is a separate query through fGetAuswahlText, which throws for a selection
      ' number that is not in the table.
      gsTyp(i) = fGetAuswahlText(eAuswahl.ProdTyp, i)
    Next

    For i As Integer = 0 To fGetAuswahlCount(eAuswahl.ProdClass) - 1 'Anzahl Produktklassen
      gsKlasse(i) = fGetAuswahlText(eAuswahl.ProdClass, i)
    Next

    '--- Preise ---
    For i As Integer = 0 To fGetAuswahlCount(eAuswahl.Zaehler) - 1 'Anzahl Zaehler
      gsZaehler(i) = fGetAuswahlText(eAuswahl.Zaehler, i)
    Next

    For i As Integer = 0 To fGetAuswahlCount(eAuswahl.Portionen) - 1 'Anzahl Portionen
      gsPortionen(i) = fGetAuswahlText(eAuswahl.Portionen, i)
    Next

    '--- Kaffeemühle und Dosagen ----
    For i As Integer = 0 To fGetAuswahlCount(eAuswahl.Muehle) - 1
      gsMuehle(i) = fGetAuswahlText(eAuswahl.Muehle, i)
    Next

    For i As Integer = 0 To fGetAuswahlCount(eAuswahl.DosTyp) - 1
      gsDosTypen(i) = fGetAuswahlText(eAuswahl.DosTyp, i)
    Next

    '--- Becher ----
    For i As Integer = 0 To fGetAuswahlCount(eAuswahl.Becher) - 1
      gsBecher(i) = fGetAuswahlText(eAuswahl.Becher, i)
    Next

    Return 1

  End Function
#End Region

#Region "Load Zutaten"
  ''' <summary>
  ''' Copies the language column of every container row into gsZutaten by row position, with NULL
  ''' stored as "". The loop counter is a nullable Long, matching Start, Step_ and Last_.
  ''' </summary>
  Public Function fLoad_Zutaten() As Integer
    Dim ZutatDataTable As New DataSet_Konfigurator.T_ProdBehaelterDataTable
    Dim adapter As New DataSet_KonfiguratorTableAdapters.T_ProdBehaelterTableAdapter
    Dim Start As Long? = 0
    Dim Step_ As Long? = 1
    Dim Last_ As Long?

    ZutatDataTable = adapter.GetData

    ' The upper bound comes from a separate count query, not from ZutatDataTable.Rows.Count, so
    ' both must agree. For 12 rows, Last_ is 11 and indices 0 to 11 are filled.
    Last_ = adapter.GetCountOfRows - 1

    For i As Long? = Start To Last_ Step Step_
      ' Rows is indexed by the nullable Long counter, which VB converts to an Integer here.
      If IsDBNull(ZutatDataTable.Rows(i).Item(gLangString)) Then
        gsZutaten(i) = ""
      Else
        gsZutaten(i) = ZutatDataTable.Rows(i).Item(gLangString)
      End If
    Next

    Return 1

  End Function
#End Region

#Region "Get Becher Text"
  ''' <summary>
  ''' Returns the label of a cup size: Small reads parameter 109, Medium parameter 73, and any other
  ''' value parameter 102. Each label is the value text of the parameter's current value.
  ''' </summary>
  Function fGetBecherText(ByVal cup_size As eCupSize) As String
    Dim text As String

    If (cup_size = eCupSize.Small) Then
      text = fGetParValText(109, fGetParValue(109))
    ElseIf (cup_size = eCupSize.Medium) Then
      text = fGetParValText(73, fGetParValue(73))
    Else
      text = fGetParValText(102, fGetParValue(102))
    End If

    Return text
  End Function
#End Region

#Region "Get Cup size from text"
  ''' <summary>
  ''' Reverse of fGetBecherText. Text matching the small label gives Small, text matching the large
  ''' label gives Large, and any other text, including an empty one, gives Medium.
  ''' </summary>
  Function fGetCupSize(ByVal becher_text As String) As eCupSize
    Dim CupSize As eCupSize

    If becher_text = fGetParValText(109, fGetParValue(109)) Then
      CupSize = eCupSize.Small
    ElseIf becher_text = fGetParValText(102, fGetParValue(102)) Then
      CupSize = eCupSize.Large
    Else
      ' Medium is the fallback, so its label (parameter 73) is never compared.
      CupSize = eCupSize.Medium
    End If

    Return CupSize
  End Function
#End Region

#Region "Load DosView"
  ''' <summary>
  ''' Turns the sequence rows of one dosage into a display table with one row per shown step. Delay
  ''' and duration are shown in seconds and function numbers as names. Each of the first four
  ''' parameters is shown as an ingredient name, an option text or the raw number, according to the
  ''' function's parameter type table. The result is returned as a DataView over a table named
  ''' "DosTable".
  ''' </summary>
  Function fLoad_DosView(ByVal dosTable As DataSet_Produkte.T_ProdSequenceDataTable) As DataView
    Dim XTablei As New DataTable
    Dim Zeile As New DataGridViewRow
    Dim view As New DataView
    Dim j, retry, param1, param2, param3, param4 As Integer
    Dim func As eFunctions
    Dim FuncAdapter As New DataSet_KonfiguratorTableAdapters.T_FunctionsTableAdapter
    Dim ProdBehaelterAdapter As New DataSet_KonfiguratorTableAdapters.T_ProdBehaelterTableAdapter
    Dim FuncParTypAdapter As New DataSet_KonfiguratorTableAdapters.T_FuncParTypeTableAdapter
    Dim FuncParsAdapter As New DataSet_KonfiguratorTableAdapters.T_FuncParsTableAdapter
    Dim WahlNb As Integer

    ' Retry, BID, CID1 and CID2 are kept as integers, while every other column is a string because
    ' it holds formatted or looked-up text.
    XTablei.Columns.Add("DOS_Retry", GetType(Integer))
    XTablei.Columns.Add("DOS_BID", GetType(Integer))
    XTablei.Columns.Add("DOS_CID1", GetType(Integer))
    XTablei.Columns.Add("DOS_CID2", GetType(Integer))
    XTablei.Columns.Add("DOS_Delay", Type.GetType("System.String"))
    XTablei.Columns.Add("DOS_Dur", Type.GetType("System.String"))
    XTablei.Columns.Add("DOS_Func", Type.GetType("System.String"))
    XTablei.Columns.Add("DOS_Par1", Type.GetType("System.String"))
    XTablei.Columns.Add("DOS_Par2", Type.GetType("System.String"))
    XTablei.Columns.Add("DOS_Par3", Type.GetType("System.String"))
    XTablei.Columns.Add("DOS_Par4", Type.GetType("System.String"))
    ' j counts the rows added, separately from i, because steps filtered out by login do not add a
    ' row.
    j = 0
    ' Users logged in as administrator or technician see every step. Other users see only the
    ' valve, mixer, motor, grinder and flow-control functions listed in the condition.
    For i = 0 To dosTable.Count - 1
      func = dosTable.Rows(i).Item("Function")
      param1 = dosTable.Rows(i).Item("Param1")
      param2 = dosTable.Rows(i).Item("Param2")
      param3 = dosTable.Rows(i).Item("Param3")
      param4 = dosTable.Rows(i).Item("Param4")
      retry = dosTable.Rows(i).Item("Retry")

      'Alle Schritte anzeigen wenn Login = Administrator oder Midanor Techniker, sonst nur folgende Funktionen
      If (gLogin = eLogin.Administrator) Or (gLogin = eLogin.Techniker_Midanor) Or ((func = eFunctions.FlowControl_Ventil_FB) Or (func = eFunctions.Mixer) Or (func = eFunctions.Motor) Or (func = eFunctions.Muehle) Or (func = eFunctions.Ventil_Heiss) Or (func = eFunctions.Ventil_Kalt) Or (func = eFunctions.Ventil_Einlass) Or (func = eFunctions.Ventil_Auslass_FB) Or (func = eFunctions.FlowControl_Ventil_Heiss) Or (func = eFunctions.FlowControl_Ventil_Kalt) Or (func = eFunctions.Direkt_Ventil_Heiss) Or (func = eFunctions.Direkt_Ventil_Kalt) Or (func = eFunctions.Direkt_Mixer) Or (func = eFunctions.Direkt_Flow_Ventil_Heiss) Or (func = eFunctions.Direkt_Flow_Ventil_Kalt)) Then
        ' Rows.Add() appends an empty row, and the row at index j is then filled column by column
        ' between BeginEdit and EndEdit.
        XTablei.Rows.Add()
        XTablei.Rows.Item(j).BeginEdit()
        'Retry
        XTablei.Rows.Item(j).Item("DOS_Retry") = retry
        'Behälternummer
        XTablei.Rows.Item(j).Item("DOS_BID") = dosTable.Rows(i).Item("BID")
        'CID1
        XTablei.Rows.Item(j).Item("DOS_CID1") = dosTable.Rows(i).Item("CID1")
        'CID2
        XTablei.Rows.Item(j).Item("DOS_CID2") = dosTable.Rows(i).Item("CID2")
        'Delay
        XTablei.Rows.Item(j).Item("DOS_Delay") = Format(CType(dosTable.Rows(i).Item("Delay"), Single) / 1000, "0.00")
        'Function Text
        XTablei.Rows.Item(j).Item("DOS_Func") = FuncAdapter.GetRowByFuncNb(func).Rows(0).Item(gLangString).ToString
        'Duration
        If FuncAdapter.GetRowByFuncNb(CType(func, Integer)).Rows(0).Item("NoDuration") = True Then
          ' Functions flagged NoDuration show "-". Otherwise milliseconds are shown as seconds
          ' with two decimals, for example 1500 gives "1.50". Format uses the current culture, so
          ' the decimal sign can be a comma.
          XTablei.Rows.Item(j).Item("DOS_Dur") = "-"
        Else
          XTablei.Rows.Item(j).Item("DOS_Dur") = Format(CType(dosTable.Rows(i).Item("Duration"), Single) / 1000, "0.00").ToString
        End If

        'Param1-4
        For iPar As Integer = 1 To 4
          ' Picks the raw value for parameter 1 to 4. No parameter type row means the cell stays
          ' empty. Auswahl false means the number is shown as it is. Auswahl true with Zutat true
          ' means it is looked up as an ingredient by internal number; otherwise it is looked up
          ' as this function's option text for that value.
          Select Case iPar
            Case 1
              WahlNb = param1
            Case 2
              WahlNb = param2
            Case 3
              WahlNb = param3
            Case Else
              WahlNb = param4
          End Select
          'Parameter vorhanden?
          If FuncParTypAdapter.GetCountByFuncNbAndParNb(CType(func, Integer), iPar) > 0 Then
            'Wenn Auswahl angezeigt wird
            If FuncParTypAdapter.GetRowByFuncNbAndParNb(CType(func, Integer), iPar).Rows(0).Item("Auswahl") = True Then
              'Wenn Zutat oder Parameter
              If FuncParTypAdapter.GetRowByFuncNbAndParNb(CType(func, Integer), iPar).Rows(0).Item("Zutat") = True Then
                'Zutat
                XTablei.Rows.Item(j).Item("DOS_Par" & iPar.ToString) = ProdBehaelterAdapter.GetRowByIntNb(WahlNb).Rows(0).Item(gLangString).ToString
              Else
                'Parameter
                XTablei.Rows.Item(j).Item("DOS_Par" & iPar.ToString) = FuncParsAdapter.GetRowByFuncNbParNbParVal(CType(func, Integer), iPar, WahlNb).Rows(0).Item(gLangString).ToString
              End If
            Else
              'Keine Auswahl
              XTablei.Rows.Item(j).Item("DOS_Par" & iPar.ToString) = WahlNb.ToString
            End If
          End If
        Next

        ' EndEdit commits the values, and j moves on only for rows that were actually added.
        XTablei.Rows.Item(j).EndEdit()
        j = j + 1
      End If

    Next


    ' The table name is set for binding; the DataView created above then wraps this table.
    XTablei.TableName = "DosTable"

    view.Table = XTablei

    FuncAdapter.Dispose()
    FuncParsAdapter.Dispose()
    ProdBehaelterAdapter.Dispose()
    FuncParTypAdapter.Dispose()

    Return view
  End Function
#End Region

#Region "Replace multiple strings"
  ''' <summary>
  ''' Replaces every argument except the last one with the last one, one after another. For example,
  ''' ReplaceEx("C1.23", "C", ".", ",", "") gives "123". With only one extra argument the loop does
  ''' not run and the text is returned unchanged.
  ''' </summary>
  Function ReplaceEx(ByVal sText As String, ByVal ParamArray sChars() As Object) As String
    ' UBound - 1 stops before the last element, which is the replacement and is never itself
    ' searched for.
    For nIndex = 0 To UBound(sChars) - 1
      sText = Replace(sText, sChars(nIndex), sChars(UBound(sChars)))
    Next
    ReplaceEx = sText
  End Function
#End Region

#Region "Generate config name"
  ''' <summary>
  ''' Builds an archive file name as name_Standort_ending and replaces é and è with e, à and ä with
  ''' a, ö with o and ü with u. For example, "Café", "Zürich", "ProdG3.db" gives
  ''' "Cafe_Zurich_ProdG3.db". Every place that reads or writes archive files must use this same
  ''' function so the names match.
  ''' </summary>
  Function fGenKonfFileName(ByVal sName As String, ByVal sStandort As String, ByVal sEndung As String) As String
    Return Replace(Replace(ReplaceEx(ReplaceEx(sName & "_" & sStandort & "_" & sEndung, "é", "è", "e"), "à", "ä", "a"), "ö", "o"), "ü", "u")
  End Function
#End Region

#Region "Get Keytastatur-Produkte"

  ''' <summary>
  ''' Fills ProdArray with the distinct product numbers that a keyboard layout uses and returns how
  ''' many entries were written. Parameter 65 chooses the layout rule. The caller must size
  ''' ProdArray for every entry, including the duplicate XL entries. Products are read through
  ''' ProdG3, while the keyboard and parameter adapters use their own connections.
  ''' </summary>
  Function fGetTastaturProdukte(ByRef ProdArray As Integer(), ByVal ProdG3 As Devart.Data.SQLite.SQLiteConnection, ByVal XLBecher As Boolean) As Integer
    Dim ProdNb As Integer
    Dim ArrayIndex As Integer
    Dim PT_Art As Integer
    Dim ProdTable As New DataSet_Produkte.T_ProductDataTable
    Dim ProductAdapter As New DataSet_ProdukteTableAdapters.T_ProductTableAdapter
    Dim ParNbAdapter As New DataSet_BrauG3TableAdapters.T_ParTableAdapter
    Dim KeyConvAdapter As New DataSet_BrauG3TableAdapters.T_KeyConvTableAdapter
    Dim TastaturAdapter As New DataSet_BrauG3TableAdapters.T_TastaturenTableAdapter
    Dim DirTastaturAdapter As New DataSet_BrauG3TableAdapters.T_Touch_DirektwahlTableAdapter
    Dim VorwahlAdapter As New DataSet_BrauG3TableAdapters.T_Touch_VorwahlTableAdapter

    Dim bSaveNb As Boolean
    Dim bEspCol As Boolean = False
    Dim bColdTea As Boolean = False

    ProductAdapter.Connection = ProdG3
    'ProduktenTable neu laden
    ProdTable = ProductAdapter.GetData

    ' Values 0 and 5 take the ten-key rule and 4 the touch rule with preselection and direct
    ' selection; every other value takes the direct-keyboard rule with option products.
    PT_Art = ParNbAdapter.GetRowByParNb(65).Rows(0).Item("ParVal")

    ' A product is kept when the ten-key keyboard references it at least once. fSaveProdNb drops
    ' repeats, so ArrayIndex grows only for new numbers.
    If (PT_Art = 0) Or (PT_Art = 5) Then 'ZehnerTastatur
      ArrayIndex = 0
      For i As Integer = 0 To ProdTable.Rows.Count - 1
        ProdNb = ProdTable.Rows.Item(i).Item("ProdNb")
        If ((TastaturAdapter.GetCountForZehnerByProdNb(ProdNb) > 0) = True) Then
          If fSaveProdNb(ProdArray, ArrayIndex, ProdNb) Then
            ArrayIndex = ArrayIndex + 1
          End If
        End If
      Next
    ElseIf PT_Art = 4 Then 'Siebträgermaschine
      ' A product is kept when it is in the touch preselection table or, failing that, in the
      ' touch direct-selection table.
      ArrayIndex = 0
      For i As Integer = 0 To ProdTable.Rows.Count - 1
        ProdNb = ProdTable.Rows.Item(i).Item("ProdNb")
        'prüfen ob es sich um ein Vorwahlprodukt handelt
        'JA --> selber Tastatur anzeigen Portion gelb, Minus 8h löschen, Doppelt geht weiter
        'Nein --> Directtastatur
        'Wenn Dir-Tast und das Produkt "Doppelt" auf 8h, dann löschen der TablAdapter NB
        'Das gleich für Espresso / Esp.Rahm / Kalter Tee
        If (VorwahlAdapter.GetCountByProdNb(ProdNb) > 0) = True Then
          If fSaveProdNb(ProdArray, ArrayIndex, ProdNb) Then
            ArrayIndex = ArrayIndex + 1
            ' With XLBecher the same number is written a second time right after the first,
            ' without the duplicate check. Product 7 at index 0 then also fills index 1, and
            ' ArrayIndex becomes 2.
            If (XLBecher = True) Then 'Cold Extra-Large Becher
              'gleichen Produkt mit Becher 8 unterdrücken
              ProdArray(ArrayIndex) = ProdNb
              ArrayIndex = ArrayIndex + 1
            End If
          End If
        ElseIf (DirTastaturAdapter.GetCountByProdNb(ProdNb) > 0) = True Then
          If fSaveProdNb(ProdArray, ArrayIndex, ProdNb) Then
            ArrayIndex = ArrayIndex + 1
            If (XLBecher = True) Then 'Cold Extra-Large Becher
              'gleichen Produkt mit Becher 8 unterdrücken
              ProdArray(ArrayIndex) = ProdNb
              ArrayIndex = ArrayIndex + 1
            End If
          End If
        End If
      Next

    Else
      ' Two key-conversion checks decide whether option products of the espresso types (option 2)
      ' and of the cold type (option 4) are allowed.
      ArrayIndex = 0
      If (KeyConvAdapter.GetCountByOptionDir(2) > 0) Then
        bEspCol = True
      End If
      If (KeyConvAdapter.GetCountByOptionDir(4) > 0) Then
        bColdTea = True
      End If
      For i As Integer = 0 To ProdTable.Rows.Count - 1
        ProdNb = ProdTable.Rows.Item(i).Item("ProdNb")
        If (TastaturAdapter.GetCountForDirTastByProdNb(ProdNb) > 0) Then
          If fSaveProdNb(ProdArray, ArrayIndex, ProdNb) Then
            ArrayIndex = ArrayIndex + 1
            'Option-Produkt des gespeicherten Produkts
            ProdNb = ProductAdapter.GetRowByProdNb(ProdNb).Rows(0).Item("OptionProdNb")
            ' An OptionProdNb of 0 or less means the product has no option product. A positive
            ' number is added after its base product unless its type is blocked by the flags
            ' above.
            If ProdNb > 0 Then
              ' The product row is fetched again for each type comparison, so both espresso checks
              ' are separate queries on the same ProdNb.
              If (bEspCol = False) And ((ProductAdapter.GetRowByProdNb(ProdNb).Rows(0).Item("Typ") = eProdType.Espresso) Or (ProductAdapter.GetRowByProdNb(ProdNb).Rows(0).Item("Typ") = eProdType.EspressoMitRahm)) Then
                bSaveNb = False
              ElseIf (bColdTea = False) And (ProductAdapter.GetRowByProdNb(ProdNb).Rows(0).Item("Typ") = eProdType.Cold) Then
                bSaveNb = False
              Else
                bSaveNb = True
              End If

              If (bSaveNb) Then
                'gleichen Produkt mit Becher 8 (gemäss OptionNb unterdrücken)
                If fSaveProdNb(ProdArray, ArrayIndex, ProdNb) Then
                  ArrayIndex = ArrayIndex + 1
                End If
              End If
            End If
          End If
        End If

      Next
    End If

    Return ArrayIndex
  End Function

#End Region

#Region "Get Alle-Produkt"
  ''' <summary>
  ''' Fills ProdArray with each distinct product number from the product table, in table order, and
  ''' returns the count. The keyboard and parameter adapters created here are not used to filter
  ''' anything, and the XLBecher argument has no effect in this path.
  ''' </summary>
  Function fGetAlleProdukte(ByRef ProdArray As Integer(), ByVal ProdG3 As Devart.Data.SQLite.SQLiteConnection, ByVal XLBecher As Boolean) As Integer
    Dim ProdNb As Integer
    Dim ArrayIndex As Integer
    Dim ProdTable As New DataSet_Produkte.T_ProductDataTable
    Dim ProductAdapter As New DataSet_ProdukteTableAdapters.T_ProductTableAdapter
    Dim ParNbAdapter As New DataSet_BrauG3TableAdapters.T_ParTableAdapter
    Dim KeyConvAdapter As New DataSet_BrauG3TableAdapters.T_KeyConvTableAdapter
    Dim TastaturAdapter As New DataSet_BrauG3TableAdapters.T_TastaturenTableAdapter
    Dim DirTastaturAdapter As New DataSet_BrauG3TableAdapters.T_Touch_DirektwahlTableAdapter
    Dim VorwahlAdapter As New DataSet_BrauG3TableAdapters.T_Touch_VorwahlTableAdapter

    ProductAdapter.Connection = ProdG3
    'ProduktenTable neu laden
    ProdTable = ProductAdapter.GetData

    ArrayIndex = 0
    For i As Integer = 0 To ProdTable.Rows.Count - 1
      ProdNb = ProdTable.Rows.Item(i).Item("ProdNb")
      ' fSaveProdNb returns False for a number already stored, so ArrayIndex counts distinct
      ' products only.
      If (fSaveProdNb(ProdArray, ArrayIndex, ProdNb) = True) Then
        ArrayIndex = ArrayIndex + 1
      End If
    Next

    Return ArrayIndex
  End Function

#End Region

#Region "Save ProdNb in Array"
  ''' <summary>
  ''' Writes ProdNb at Index only when it does not already appear in Array(0) to Array(Index - 1),
  ''' and returns True only when it wrote. For example, with {3, 5} and Index 2, ProdNb 5 returns
  ''' False and writes nothing, while ProdNb 8 sets Array(2) = 8 and returns True.
  ''' </summary>
  Function fSaveProdNb(ByRef Array As Integer(), ByVal Index As Integer, ByVal ProdNb As Integer) As Boolean
    Dim keypresscount As Integer
    Dim bSaveNb As Integer = -1

    ' A linear scan of every earlier slot; the check costs O(Index) per call. An Index of 0 skips
    ' the loop, so the first number is always stored.
    For keypresscount = 0 To Index - 1
      If Array(keypresscount) = ProdNb Then
        bSaveNb = 0
      End If
    Next
    If bSaveNb = -1 Then
      Array(Index) = ProdNb
    End If

    ' bSaveNb is an Integer used as a flag: -1 means not found, 0 means found.
    Return bSaveNb <> 0
  End Function
#End Region

#Region "Kl_Konfigurator updaten"
  ''' <summary>
  ''' Brings every archived configuration up to the configurator's version. For each *BrauG3.db file
  ''' in the archive folder whose version is lower, it runs the stored update commands on that
  ''' configuration's files, then stamps the new version with the current date and time into the
  ''' header row with key 1. Always returns 1.
  ''' </summary>
  Function fKonfigurations_Update() As Integer
    Dim ActVersion As Integer
    Dim UpdateVersion As Integer
    Dim sName, sStandort As String
    Dim BrauG3_TableAdapter As New DataSet_BrauG3TableAdapters.T_DatabaseTableAdapter
    Dim DateTimeAktuell As Date
    Dim sPfad As String
    Dim KonfigFileName As String
    Dim DateTime As String
    Dim Time As String
    Dim Version As String

    DateTimeAktuell = Date.Now

    ' Versions are compared as integers after removing "C", dots and commas, so "C1.23" becomes
    ' 123. The comparison only works while every version has the same number of decimals.
    ActVersion = CType(ReplaceEx(fGetKonfVersion(), "C", ".", ",", ""), Integer)
    sPfad = gDataPath & "Archive\Konfiguration\"
    KonfigFileName = Dir(sPfad & "*BrauG3.db", vbNormal)
    While KonfigFileName <> ""
      Dim BrauG3_Conn As New Devart.Data.SQLite.SQLiteConnection
      Try
        BrauG3_Conn.ConnectionString = "DataSource=" & sPfad & KonfigFileName
        BrauG3_TableAdapter.Connection = BrauG3_Conn
        ' A separate connection is made for each file, and the shared adapter is pointed at it
        ' before every read.
        UpdateVersion = CType(ReplaceEx(BrauG3_TableAdapter.GetData.Rows(0).Item("Version"), "C", ".", ",", ""), Integer)
        ' Files at or above the current version are left alone, so running the update twice does
        ' nothing the second time.
        If UpdateVersion < ActVersion Then
          sName = BrauG3_TableAdapter.GetData.Rows(0).Item("Name")
          If Not IsDBNull(BrauG3_TableAdapter.GetData.Rows(0).Item("Standort")) Then
            sStandort = System.Text.Encoding.Default.GetString(CType(BrauG3_TableAdapter.GetData.Rows(0).Item("Standort"), Byte()))
          Else
            sStandort = ""
          End If
          ' bLocal False makes fDoKonfUpdate build each target file name from the configuration's
          ' name and Standort, so the ProdG3 and TextG3 files of this archive entry are updated as
          ' well.
          fDoKonfUpdate(UpdateVersion, ActVersion, sName, sStandort, sPfad, False)
          DateTime = DateTimeAktuell.ToString("dd.MM.yy")
          Time = DateTimeAktuell.ToString("HH:mm:ss")
          ' Turns the integer back into display form. 123 / 100 formatted as "0.00" gives "1.23"
          ' (or "1,23" under a comma culture, which ReplaceEx turns back into "1.23"), stored as
          ' "C1.23".
          Version = "C" + Format(ActVersion / 100, "0.00")
          Version = ReplaceEx(Version, ",", ".")

          ' The stamp is written only after all update commands ran. An exception in between
          ' leaves the old version, so the file is picked up again next time.
          BrauG3_TableAdapter.UpdateDatumZeitVersionByKey(Version, DateTime, Time, 1)
        End If
        BrauG3_Conn.Close()
        BrauG3_Conn.Dispose()

      Finally
        If Not BrauG3_Conn Is Nothing Then
          BrauG3_Conn.Dispose()
        End If
      End Try

      KonfigFileName = Dir()
    End While

    Return 1
  End Function
#End Region

#Region "BrauG3 Datenbanken updaten"
  ''' <summary>
  ''' Same version check and update as fKonfigurations_Update, but for the single set of working
  ''' databases in the Datenbanken folder. That is why it passes empty name and Standort and sets
  ''' bLocal to True, so the plain database file names from the update table are used.
  ''' </summary>
  Function fDatenbanken_Update() As Integer
    Dim ActVersion As Integer
    Dim UpdateVersion As Integer
    Dim BrauG3_TableAdapter As New DataSet_BrauG3TableAdapters.T_DatabaseTableAdapter
    Dim DateTimeAktuell As Date
    Dim DateTime As String
    Dim Time As String
    Dim Version As String

    DateTimeAktuell = Date.Now
    ' The target version comes from the configurator property table, and the current version from
    ' row 0 of the BrauG3 header table on the adapter's own connection.
    ActVersion = CType(ReplaceEx(fGetKonfVersion(), "C", ".", ",", ""), Integer)
    UpdateVersion = CType(ReplaceEx(BrauG3_TableAdapter.GetData.Rows(0).Item("Version"), "C", ".", ",", ""), Integer)
    If UpdateVersion < ActVersion Then
      fDoKonfUpdate(UpdateVersion, ActVersion, "", "", gDataPath & "Datenbanken\", True)
      DateTime = DateTimeAktuell.ToString("dd.MM.yy")
      Time = DateTimeAktuell.ToString("HH:mm:ss")
      Version = "C" + Format(ActVersion / 100, "0.00")
      Version = ReplaceEx(Version, ",", ".")

      BrauG3_TableAdapter.UpdateDatumZeitVersionByKey(Version, DateTime, Time, 1)
    End If

    Return 1
  End Function
#End Region

#Region "Kl_Konfigurator updaten"
  ''' <summary>
  ''' Runs, in version order, every stored SQL command for the versions after UpdateVersion up to
  ''' and including ActVersion. Each command runs on the database file named in its update row. For
  ''' example, UpdateVersion 121 and ActVersion 123 run the commands for "1.22" and then "1.23".
  ''' Commands of one version run in the order the query returns them.
  ''' </summary>
  Function fDoKonfUpdate(ByRef UpdateVersion As Integer, ByVal ActVersion As Integer, ByVal sName As String, ByVal sStandort As String, ByVal sPfad As String, ByVal bLocal As Boolean) As Integer
    Dim sDBFile As String
    ' The update list lives in the configurator database, not in the files being updated.
    Dim UpdateTableAdapter As New DataSet_KonfiguratorTableAdapters.T_UpdateTableAdapter
    Dim UpdateTable As New DataSet_Konfigurator.T_UpdateDataTable
    Dim arg As String

    'Start from the version after the local Update-Version
    Dim StartVersion As Integer = UpdateVersion + 1

    'Do updates from Kl_Konfigurator
    For i As Integer = StartVersion To ActVersion
      ' The loop integer is turned back into the "0.00" text the update table is keyed by, with a
      ' comma culture's decimal sign replaced by a dot so that 122 gives "1.22".
      arg = Format(i / 100, "0.00")
      arg = ReplaceEx(arg, ",", ".")
      UpdateTable = UpdateTableAdapter.GetRowsByVersion(arg)
      For j As Integer = 0 To UpdateTable.Rows.Count - 1
        ' Each command gets its own new connection, opened and closed around that one statement,
        ' so commands for different database files can follow each other.
        Dim conn As New Devart.Data.SQLite.SQLiteConnection
        Try
          If bLocal Then
            sDBFile = UpdateTable.Rows(j).Item("Database")
          Else
            sDBFile = fGenKonfFileName(sName, sStandort, UpdateTable.Rows(j).Item("Database"))
          End If
          conn.ConnectionString = "DataSource=" & sPfad & sDBFile
          conn.Open()
          Dim command As New Devart.Data.SQLite.SQLiteCommand(UpdateTable.Rows(j).Item("Command"), conn)
          command.ExecuteNonQuery()
          conn.Close()
          conn.Dispose()
        Finally
          If Not conn Is Nothing Then
            conn.Dispose()
          End If
        End Try
      Next
    Next

    Return 1

  End Function
#End Region

#Region "Get Konfiguration-Version"
  Function fGetKonfigurationsVersion(ByVal BrauG3Conn As Devart.Data.SQLite.SQLiteConnection, ByVal ProdG3Conn As Devart.Data.SQLite.SQLiteConnection, ByVal TextG3Conn As Devart.Data.SQLite.SQLiteConnection) As String
    Dim BrauG3_TableAdapter As New DataSet_BrauG3TableAdapters.T_DatabaseTableAdapter
    Dim ProdInfo_TableAdapter As New DataSet_ProdukteTableAdapters.T_InfoTableAdapter
    Dim TextInfo_TableAdapter As New DataSet_TexteTableAdapters.T_InfoTableAdapter
    Dim Version As String

    BrauG3_TableAdapter.Connection = BrauG3Conn
    ProdInfo_TableAdapter.Connection = ProdG3Conn
    TextInfo_TableAdapter.Connection = TextG3Conn

    ' Joins the three version texts with single spaces in the order BrauG3, ProdG3, TextG3. For
    ' example, versions A, B and C give "A B C". The BrauG3 text is row 0 of its header, while the
    ' other two come from the info row with key 1.
    Version = BrauG3_TableAdapter.GetData.Rows(0).Item("Version") & " " & ProdInfo_TableAdapter.GetRowByKey(1).Rows(0).Item("Version") & " " & TextInfo_TableAdapter.GetRowByKey(1).Rows(0).Item("Version")

    Return Version

  End Function
#End Region

#Region "Check if Dosage is already used"
  ''' <summary>
  ''' Searches a product's dosages for one that can be reused for the requested cup, dosage type and
  ''' sugar setting, and returns True with its DosNb when one is found. DosNb is set to 0 first.
  ''' Each dosage's four ingredient codes are first normalised against the mixer-valve and motor
  ''' tables, then the mixer ingredient count is checked, and only then is the dosage accepted.
  ''' </summary>
  Function fGetUsedDosNb(ByVal MixVentTable As DataSet_BrauG3.T_MixerVentileDataTable, ByVal ProdMotTable As DataSet_BrauG3.T_ProduktMotorenDataTable, ByVal DosageTable As DataSet_Produkte.T_DosageDataTable, ByVal Zucker As eZuckerausgabe, ByVal Becher As Integer, ByVal DosTyp As eDosTypen, ByVal ISternKaffee As Integer, ByRef DosNb As Integer) As Boolean
    Dim Zutat1, Zutat2 As Integer
    Dim ZutatCount, MixerZutat1, MixerZutat2, MixerZutat3 As Integer
    Dim MotorZutat As Integer
    Dim ZutatArr(4) As Integer
    Dim TestOK As Boolean = False
    Dim bVentilVorhanden As Boolean = False
    Dim ZutatCount_OK As Boolean = False
    Dim bIStern As Boolean = False
    Dim Sektor, j, i, c As Integer

    Sektor = fGetParValue(71)


    'Alle Produkt-Dosagen checken ob aequivalente Dosage vorhanden
    DosNb = 0
    If DosageTable.Rows.Count > 0 Then
      i = 0
      TestOK = False
      ' The search stops at the first accepted dosage, unless the instant star-coffee case with
      ' cup 4 set ZutatCount_OK. In that case it goes on, and a later accepted dosage replaces
      ' DosNb and clears the flag.
      While (i < DosageTable.Rows.Count) And ((TestOK = False) Or (ZutatCount_OK = True))
        'Product-Dosage Zutaten einlesen
        ZutatArr(0) = DosageTable.Rows(i).Item("Zutat1")
        ZutatArr(1) = DosageTable.Rows(i).Item("Zutat2")
        ZutatArr(2) = DosageTable.Rows(i).Item("Zutat3")
        ZutatArr(3) = DosageTable.Rows(i).Item("Zutat4")

        ZutatCount = DosageTable.Rows(i).Item("Mixer")
        For c = 0 To 3
          ' Codes above 2000 are mixer ingredients (code minus 2000) and codes from 1001 to 2000
          ' are motor ingredients (code minus 1000). A match in the matching table sets the code
          ' to 0. A code that finds no match stays at 1000 or more, which fails the "< 1000" test
          ' below.
          If ZutatArr(c) > 2000 Then
            'Mixer Zutat
            For j = 0 To MixVentTable.Rows.Count - 1
              MixerZutat1 = MixVentTable.Rows(j).Item("Zutat1")
              MixerZutat2 = MixVentTable.Rows(j).Item("Zutat2")
              MixerZutat3 = MixVentTable.Rows(j).Item("Zutat3")
              If (ZutatArr(c) = (MixerZutat1 + 2000)) Or (ZutatArr(c) = (MixerZutat2 + 2000)) Or (ZutatArr(c) = (MixerZutat3 + 2000)) Then
                'Struktur = 0 setzen
                ZutatArr(c) = 0 'Mixer-Zutat = Null setzen um falsch Vergleiche zu verhindern
              End If
            Next
          ElseIf ZutatArr(c) > 1000 Then
            'Motor Zutat
            For j = 0 To ProdMotTable.Rows.Count - 1
              MotorZutat = ProdMotTable.Rows(j).Item("Zutat")
              If (ZutatArr(c) = (MotorZutat + 1000)) Then
                'Struktur = 0 setzen
                ZutatArr(c) = 0 'Motor-Zutat = Null setzen um falsch Vergleiche zu verhindern
              End If
            Next
          ElseIf (ZutatArr(c) > 0) And (ZutatArr(c) <> 12) Then
            'Ventil Zutat
            bVentilVorhanden = False
            ' Codes from 1 to 1000, other than 12, must appear in the motor table. If not, the
            ' code is set to 1000, which also rules the dosage out.
            For j = 0 To ProdMotTable.Rows.Count - 1
              MotorZutat = ProdMotTable.Rows(j).Item("Zutat")
              If ZutatArr(c) = MotorZutat Then
                bVentilVorhanden = True
              End If
            Next
            If bVentilVorhanden = False Then
              ZutatArr(c) = 1000  'Tastenmotor hat kein Ventil also Ventil = 0 setzen
            End If
          End If
        Next

        ' The dosage must have the same cup size and dosage type, and either the same sugar
        ' setting or no sugar at all. Every ingredient must also have been resolved to a value
        ' below 1000.
        If (DosageTable.Rows(i).Item("Bechergroesse") = Becher) And (DosageTable.Rows(i).Item("DosTyp") = DosTyp) And ((DosageTable.Rows(i).Item("Zuckerausgabe") = Zucker) Or (DosageTable.Rows(i).Item("Zuckerausgabe") = eZuckerausgabe.Keine)) And ((ZutatArr(0) < 1000) And (ZutatArr(1) < 1000) And (ZutatArr(2) < 1000) And (ZutatArr(3) < 1000)) Then
          'Becher und Typ übereinstimmung, Zucker übereinstimmung oder Product-Zucker = Keine
          'Auf dieser Stelle ist der Case Espresso Caffè Crema falsch --> Zutaten-Anzahl falsch definiert
          Zutat1 = 0
          Zutat2 = 0
          ' A mixer count of 0 skips the counting, so Zutat1 and Zutat2 stay 0, and only a dosage
          ' with a mixer count of 0 passes the check below.
          If (ZutatCount <> 0) Then
            For j = 0 To MixVentTable.Rows.Count - 1
              MixerZutat1 = MixVentTable.Rows(j).Item("Zutat1")
              MixerZutat2 = MixVentTable.Rows(j).Item("Zutat2")
              MixerZutat3 = MixVentTable.Rows(j).Item("Zutat3")
              If ((MixerZutat1 <> 0) And ((MixerZutat1 = ZutatArr(0)) Or (MixerZutat1 = ZutatArr(1)) Or (MixerZutat1 = ZutatArr(2)) Or (MixerZutat1 = ZutatArr(3)))) Or ((MixerZutat2 <> 0) And ((MixerZutat2 = ZutatArr(0)) Or (MixerZutat2 = ZutatArr(1)) Or (MixerZutat2 = ZutatArr(2)) Or (MixerZutat2 = ZutatArr(3)))) Or ((MixerZutat3 <> 0) And ((MixerZutat3 = ZutatArr(0)) Or (MixerZutat3 = ZutatArr(1)) Or (MixerZutat3 = ZutatArr(2)) Or (MixerZutat3 = ZutatArr(3)))) Then
                Zutat1 += 1
              End If
            Next

            ' Zutat1 counts the mixer rows that share at least one ingredient with the dosage.
            ' When that count is 1, the dosage passes only if its mixer count is 1. Otherwise
            ' Zutat2 starts at the number of non-zero ingredients and is reduced for each mixer
            ' row that covers a group of ingredients.
            If (Zutat1 <> 1) Then
              'Wenn bei diesem Mixer eine ZutatenAnzahl vorhanden ist, alle vorhanden Dosageventile zählen
              For c = 0 To 3
                If ZutatArr(c) <> 0 Then
                  Zutat2 += 1
                End If
              Next

              For j = 0 To MixVentTable.Rows.Count - 1
                MixerZutat1 = MixVentTable.Rows(j).Item("Zutat1")
                MixerZutat2 = MixVentTable.Rows(j).Item("Zutat2")
                MixerZutat3 = MixVentTable.Rows(j).Item("Zutat3")
                ' The group rules depend on the mixer count. With 4, a mixer covering ingredients
                ' 0 to 2 takes off 3, or one covering ingredient 3 takes off 1. Once Zutat2
                ' reaches 0, Zutat1 is set to the mixer count so the test below passes.
                If ZutatCount = 4 Then
                  If (ZutatArr(0) <> 0) And (ZutatArr(1) <> 0) And (ZutatArr(2) <> 0) And ((ZutatArr(0) = MixerZutat1) Or (ZutatArr(0) = MixerZutat2) Or (ZutatArr(0) = MixerZutat3)) And ((ZutatArr(1) = MixerZutat1) Or (ZutatArr(1) = MixerZutat2) Or (ZutatArr(1) = MixerZutat3)) And ((ZutatArr(2) = MixerZutat1) Or (ZutatArr(2) = MixerZutat2) Or (ZutatArr(2) = MixerZutat3)) Then
                    Zutat2 -= 3
                  ElseIf (ZutatArr(3) <> 0) And ((ZutatArr(3) = MixerZutat1) Or (ZutatArr(3) = MixerZutat2) Or (ZutatArr(3) = MixerZutat3)) Then
                    Zutat2 -= 1
                  End If
                  If (Zutat2 = 0) Then
                    Zutat1 = 4
                  End If
                ElseIf ZutatCount = 3 Then
                  If (ZutatArr(0) <> 0) And (ZutatArr(1) <> 0) And ((ZutatArr(0) = MixerZutat1) Or (ZutatArr(0) = MixerZutat2) Or (ZutatArr(0) = MixerZutat3)) And ((ZutatArr(1) = MixerZutat1) Or (ZutatArr(1) = MixerZutat2) Or (ZutatArr(1) = MixerZutat3)) Then
                    Zutat2 -= 2
                  ElseIf (ZutatArr(2) <> 0) And (ZutatArr(3) <> 0) And ((ZutatArr(2) = MixerZutat1) Or (ZutatArr(2) = MixerZutat2) Or (ZutatArr(2) = MixerZutat3)) And ((ZutatArr(3) = MixerZutat1) Or (ZutatArr(3) = MixerZutat2) Or (ZutatArr(3) = MixerZutat3)) Then
                    Zutat2 -= 2
                  ElseIf (ZutatArr(2) <> 0) And (ZutatArr(3) = 0) And ((ZutatArr(2) = MixerZutat1) Or (ZutatArr(2) = MixerZutat2) Or (ZutatArr(2) = MixerZutat3)) Then
                    Zutat2 -= 1
                  End If
                  If (Zutat2 = 0) Then
                    Zutat1 = 3
                  End If
                ElseIf ZutatCount = 2 Then
                  If (ZutatArr(0) <> 0) And ((ZutatArr(0) = MixerZutat1) Or (ZutatArr(0) = MixerZutat2) Or (ZutatArr(0) = MixerZutat3)) Then
                    Zutat2 -= 1
                  ElseIf (ZutatArr(1) <> 0) And (ZutatArr(2) <> 0) And (ZutatArr(3) <> 0) And ((ZutatArr(1) = MixerZutat1) Or (ZutatArr(1) = MixerZutat2) Or (ZutatArr(1) = MixerZutat3)) And ((ZutatArr(2) = MixerZutat1) Or (ZutatArr(2) = MixerZutat2) Or (ZutatArr(2) = MixerZutat3)) And ((ZutatArr(3) = MixerZutat1) Or (ZutatArr(3) = MixerZutat2) Or (ZutatArr(3) = MixerZutat3)) Then
                    Zutat2 -= 3
                  ElseIf (ZutatArr(1) <> 0) And (ZutatArr(2) <> 0) And (ZutatArr(3) = 0) And ((ZutatArr(1) = MixerZutat1) Or (ZutatArr(1) = MixerZutat2) Or (ZutatArr(1) = MixerZutat3)) And ((ZutatArr(2) = MixerZutat1) Or (ZutatArr(2) = MixerZutat2) Or (ZutatArr(2) = MixerZutat3)) Then
                    Zutat2 -= 2
                  ElseIf (ZutatArr(1) <> 0) And (ZutatArr(2) = 0) And (ZutatArr(3) = 0) And ((ZutatArr(1) = MixerZutat1) Or (ZutatArr(1) = MixerZutat2) Or (ZutatArr(1) = MixerZutat3)) Then
                    Zutat2 -= 1
                  End If
                  If (Zutat2 = 0) Then
                    Zutat1 = 2
                  End If
                End If
              Next
            End If
          End If

          ' Accepted only when the counting ended exactly at the mixer count with nothing left
          ' over. For example, mixer count 0 with Zutat1 = 0 and Zutat2 = 0 passes.
          If (ZutatCount = Zutat1) And (Zutat2 = 0) Then
            'ZutatCount OK, keine Dublette
            If StarCoffeeInstProdCheck(ISternKaffee, MixVentTable) = True Then
              ' Ingredient code 1 in any slot marks the dosage as the instant star-coffee kind.
              If (ZutatArr(0) = 1) Or (ZutatArr(1) = 1) Or (ZutatArr(2) = 1) Or (ZutatArr(3) = 1) Then
                bIStern = True
              Else
                bIStern = False
              End If

              ' On a first match with the star-coffee kind and cup 4, the flag is set so the
              ' search goes on. A second such match then takes over DosNb and stops the loop by
              ' clearing the flag.
              If (TestOK = True) Then
                If bIStern And (Becher = 4) Then
                  'ist Stern-Kaffee-Instant --> Becher 8 hat Vorhrang
                  ZutatCount_OK = False
                  DosNb = DosageTable.Rows(i).Item("DosNb")
                End If
              Else
                If bIStern And (Becher = 4) Then
                  'ist Stern-Kaffee-Instant --> Becher 8 hat Vorhrang
                  ZutatCount_OK = True
                End If
                DosNb = DosageTable.Rows(i).Item("DosNb")
                TestOK = True
              End If
            End If
          End If
        End If
        i += 1
      End While
    End If
    Return TestOK
  End Function
#End Region

#Region "Check if product Stern Kaffee Instant is valide"
  ''' <summary>
  ''' Without instant star coffee (ISternKaffee not 1) the check always passes. With it, at least
  ''' one mixer-valve row must hold both the instant coffee and the instant star coffee ingredient
  ''' in any of its three slots.
  ''' </summary>
  Private Function StarCoffeeInstProdCheck(ByVal ISternKaffee As Integer, ByVal MixVentTable As DataSet_BrauG3.T_MixerVentileDataTable)
    Dim Status As Boolean = False

    If (ISternKaffee = 1) Then
      'Wenn ISternKaffee vorhanden gibt es einen OR, der Mixventil darf nur ISternKaffeeInst enthalten
      Dim i As UInteger = 0
      ' Stops at the first mixer row that holds both ingredients.
      While (i < MixVentTable.Rows.Count) And (Status = False)
        If ((MixVentTable.Rows(CType(i, Integer)).Item("Zutat1") = eZutaten.KaffeInst) Or (MixVentTable.Rows(CType(i, Integer)).Item("Zutat2") = eZutaten.KaffeInst) Or (MixVentTable.Rows(CType(i, Integer)).Item("Zutat3") = eZutaten.KaffeInst)) AndAlso ((MixVentTable.Rows(CType(i, Integer)).Item("Zutat1") = eZutaten.SternKaffeeInstant) Or (MixVentTable.Rows(CType(i, Integer)).Item("Zutat2") = eZutaten.SternKaffeeInstant) Or (MixVentTable.Rows(CType(i, Integer)).Item("Zutat3") = eZutaten.SternKaffeeInstant)) Then
          Status = True
        End If
        i += 1
      End While
    Else
      Status = True
    End If
    Return Status
  End Function
#End Region

#Region "Temperatur in °C von NTC Bitvalue umwandeln"
  Function GetTemperature(ByVal Bitvalue As Integer) As Double
    Dim ADwert As Double
    Dim rg, rs As Double
    Dim rPrev, m_ As Double
    Dim i As Integer
    Dim Temperature As Double


    ' This is the result when no table point lies below rs: the hottest point, 125 °C. A reading
    ' of 0 gives this (rs = 0). Readings of 251 and above, where ADwert reaches 256, are taken as
    ' the highest resistance and end at the cold end.
    Temperature = NTCArray(COUNT_OF_NTC_POINT - 1).Temperature
    ' Scales the raw reading by 4800/4700 and then works out the sensor resistance from a divider
    ' with 10000 ohms on a 256-step scale. For example, a reading of 100 gives ADwert about 102.13
    ' and rs about 6637 ohms.
    ADwert = (Bitvalue * 4800) / 4700
    ' When ADwert reaches 256 the formula would divide by zero or go negative, so the resistance
    ' is set to the largest Double instead.
    If (ADwert < 256.0) Then
      rs = 10000 * ADwert / (256.0 - ADwert)
    Else
      rs = Double.MaxValue
    End If
    ' Finds the first table point whose resistance is below rs and interpolates linearly between
    ' it and the point before. With rs about 6637, that is point 6 (35 °C, 6569 ohms) after point
    ' 5 (30 °C, 8080 ohms).
    For i = 0 To COUNT_OF_NTC_POINT - 1
      If (NTCArray(i).Rnominal < rs) Then
        If (i = 0) Then
          Temperature = NTCArray(0).Temperature
        Else
          rg = NTCArray(i).Rnominal
          rPrev = NTCArray(i - 1).Rnominal
          ' The points are 5 °C apart, so this is ohms per degree in this interval: (8080 - 6569)
          ' / 5 = 302.2. The result is 30 + (8080 - 6637) / 302.2, about 34.8 °C.
          m_ = (rPrev - rg) / 5.0
          Temperature = NTCArray(i - 1).Temperature + ((rPrev - rs) / m_)
        End If
        ' Setting the loop variable to the bound ends the For loop after the current pass, so only
        ' the first point below rs is used.
        i = COUNT_OF_NTC_POINT
      End If
    Next
    GetTemperature = Temperature
  End Function

  ''' <summary>
  ''' Fills the 25 calibration points from 5 °C to 125 °C in 5 °C steps, each with its nominal
  ''' resistance in ohms. The order and the 5 °C spacing are what GetTemperature's scan and slope
  ''' depend on, so points cannot be added or moved without changing it.
  ''' </summary>
  Sub InitTemperature()
    NTCArray(0) = New NTCPoint(5, 25011)
    NTCArray(1) = New NTCPoint(10, 19691)
    NTCArray(2) = New NTCPoint(15, 15618)
    NTCArray(3) = New NTCPoint(20, 12474)
    NTCArray(4) = New NTCPoint(25, 10000)
    NTCArray(5) = New NTCPoint(30, 8080)
    NTCArray(6) = New NTCPoint(35, 6569)
    NTCArray(7) = New NTCPoint(40, 5372)
    NTCArray(8) = New NTCPoint(45, 4424)
    NTCArray(9) = New NTCPoint(50, 3661)
    NTCArray(10) = New NTCPoint(55, 3039)
    NTCArray(11) = New NTCPoint(60, 2536)
    NTCArray(12) = New NTCPoint(65, 2128)
    NTCArray(13) = New NTCPoint(70, 1794)
    NTCArray(14) = New NTCPoint(75, 1518)
    NTCArray(15) = New NTCPoint(80, 1290)
    NTCArray(16) = New NTCPoint(85, 1100)
    NTCArray(17) = New NTCPoint(90, 942)
    NTCArray(18) = New NTCPoint(95, 809)
    NTCArray(19) = New NTCPoint(100, 697)
    NTCArray(20) = New NTCPoint(105, 604)
    NTCArray(21) = New NTCPoint(110, 525)
    NTCArray(22) = New NTCPoint(115, 457)
    NTCArray(23) = New NTCPoint(120, 399)
    NTCArray(24) = New NTCPoint(125, 351)

  End Sub
#End Region

#Region "Touch direct selection code"
  ''' <summary>
  ''' Packs site and place into one number with 20 places per site. For example, site 2, place 3
  ''' gives 23. The result is returned as Object.
  ''' </summary>
  Function fTouch_GenPRL(ByVal SiteNb As Integer, ByVal PlaceNb As Integer)
    Dim PRL As Object
    PRL = (SiteNb - 1) * 20 + PlaceNb
    Return PRL
  End Function
#End Region

#Region "Copy whole directory"
  ''' <summary>
  ''' Copies every file of a directory into the destination, creating the destination when needed,
  ''' and repeats this for each subdirectory when copySubDirs is True.
  ''' </summary>
  Sub DirectoryCopy(ByVal sourceDirName As String, ByVal destDirName As String, ByVal copySubDirs As Boolean)

    ' Get the subdirectories for the specified directory.
    Dim dir As DirectoryInfo = New DirectoryInfo(sourceDirName)
    ' The subdirectory list is read before any copying, so directories created during the copy are
    ' not picked up by this level's loop.
    Dim dirs As DirectoryInfo() = dir.GetDirectories()

    ' If the destination directory doesn't exist, create it. 
    If Not Directory.Exists(destDirName) Then Directory.CreateDirectory(destDirName)

    ' Get the files in the directory and copy them to the new location.
    Dim files As FileInfo() = dir.GetFiles()
    For Each file As FileInfo In files
      Dim temppath As String = Path.Combine(destDirName, file.Name)
      ' CopyTo with overwrite False throws when the destination file already exists, so the copy
      ' stops at the first clash.
      file.CopyTo(temppath, False)
    Next file

    ' If copying subdirectories, copy them and their contents to new location.
    If copySubDirs Then
      For Each subdir As DirectoryInfo In dirs
        Dim temppath As String = Path.Combine(destDirName, subdir.Name)
        ' Each subdirectory is copied by a recursive call into a folder of the same name under the
        ' destination.
        DirectoryCopy(subdir.FullName, temppath, copySubDirs)
      Next subdir
    End If

  End Sub
#End Region

#Region "Calculate checksum"
  ''' <summary>
  ''' Builds a one-byte checksum over a string. It starts from the first character's code. Before
  ''' each further character is added, the running value is forced into 64 to 127 by clearing bit 7
  ''' and setting bit 6. For "AB": 65 stays 65, then 65 + 66 = 131 is returned. The string must not
  ''' be empty, because Asc fails on "".
  ''' </summary>
  Function CalcChecksum(ByVal S As String) As Integer
    Dim Checksumme As Byte
    Dim i As Long
    ' Mid(S, 1, 2) can return two characters, but Asc uses only the first.
    Checksumme = Asc(Mid(S, 1, 2))
    i = 1

    ' i starts at 1 and is increased before each read, so characters 2 up to Len(S) are added. A
    ' one-character string returns its own code unchanged.
    Do While i < Len(S)
      Checksumme = Checksumme And &H7F
      Checksumme = Checksumme Or &H40
      i = i + 1
      ' The sum is stored in a Byte, so it is kept to its low 8 bits. A masked value (at most 127)
      ' plus a character code above 128 can exceed 255.
      Checksumme = CByte((Checksumme + Asc(Mid(S, i, 1))) And &HFF)
    Loop

    ' The Byte result, from 0 to 255, is returned widened to Integer.
    CalcChecksum = Checksumme
  End Function
#End Region

End Module
