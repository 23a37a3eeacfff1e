''' <summary>
''' Shows a read-only preview of a recipe database file chosen by path: its header fields form the
''' window title, selected parameter and motor values fill labels, and captions come from language
''' text tables. When the database's info picture exists on disk, it becomes the panel background
''' and marker labels are placed on it. fShowPictureLabels computes scale factors from the loaded
''' image and hands them to fSetLabelPosition once per marker. The picture must therefore be
''' assigned before positioning runs.
''' </summary>
Public Class Popup_Vorschau

    ''' <summary>
    ''' Shared by both positioning methods; unlike the adapters in New, it is never given the opened
    ''' file's connection, so it reads from its own configured connection.
    ''' </summary>
    Dim gT_PictureLabelsTabelAdapter As New DataSet_KonfiguratorTableAdapters.T_PictureLabelsTableAdapter

    Sub New(ByVal sPfad As String)

        Dim sInfoFile As String             '-Info File Name (Bild)
        Dim sMName, sMStandort, sMBeschreibung, sMDatum, sMZeit As String   '-Daten aus Datenbankkopfsatz
        Dim T_DatabaseTableAdapter As New DataSet_BrauG3TableAdapters.T_DatabaseTableAdapter
        Dim T_ParTableAdapter As New DataSet_BrauG3TableAdapters.T_ParTableAdapter
        Dim T_ProduktMotorenTableAdapter As New DataSet_BrauG3TableAdapters.T_ProduktMotorenTableAdapter
        Dim T_ParTextsTableAdapter As New DataSet_KonfiguratorTableAdapters.T_ParTextsTableAdapter
        Dim SatzDB As New Devart.Data.SQLite.SQLiteConnection

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' The three adapters below read from the chosen file; T_ParTextsTableAdapter keeps its own
        ' connection.
        SatzDB.ConnectionString = "DataSource=" & sPfad
        T_DatabaseTableAdapter.Connection = SatzDB
        T_ParTableAdapter.Connection = SatzDB
        T_ProduktMotorenTableAdapter.Connection = SatzDB

        '-lade Informationen aus Datenbankkopfsatz----------------------------------
        sInfoFile = T_DatabaseTableAdapter.GetData.Rows(0).Item("InfoFile")
        ' Only the first row of the header table is used, so an empty table fails here.
        sMName = T_DatabaseTableAdapter.GetData.Rows(0).Item("Name")
        ' Standort is held as bytes and decoded with the system's default code page.
        sMStandort = System.Text.Encoding.Default.GetString(T_DatabaseTableAdapter.GetData.Rows(0).Item("Standort"))
        sMBeschreibung = T_DatabaseTableAdapter.GetData.Rows(0).Item("Beschreibung")
        sMDatum = T_DatabaseTableAdapter.GetData.Rows(0).Item("Datum")
        sMZeit = T_DatabaseTableAdapter.GetData.Rows(0).Item("Zeit")

        '-ueberschrift setzen-------------------------------------------------------
        Me.Text = sMName & " / " & sMStandort & " / " & sMBeschreibung & " / " & sMDatum & " / " & sMZeit

        ' The picture must be loaded first, because fShowPictureLabels divides by the background
        ' image's width and height.
        If IO.File.Exists(gDataPath & "Dokumentation\Bilder\" & sInfoFile) Then
            '-Popup Vorschau wird nur bei vorhandenem Bild zur Auswahl angeboten
            Panel_Picture.BackgroundImage = Image.FromFile((gDataPath & "Dokumentation\Bilder\" & sInfoFile).Replace("\"c, IO.Path.DirectorySeparatorChar))
            fShowPictureLabels(sInfoFile)
        End If

        ' fGetParValText receives the parameter number and the raw ParVal, so a row for each of
        ' these numbers must exist.
        Label_BoilerWert.Text = fGetParValText(71, T_ParTableAdapter.GetRowByParNb(71).Rows(0)("ParVal"))
        Label_ZuckerWert.Text = fGetParValText(72, T_ParTableAdapter.GetRowByParNb(72).Rows(0)("ParVal"))
        ' Two parameter values share one label, joined with " / ".
        Label_SchieberZelleWert.Text = fGetParValText(80, T_ParTableAdapter.GetRowByParNb(80).Rows(0)("ParVal")) & " / " & fGetParValText(81, T_ParTableAdapter.GetRowByParNb(81).Rows(0)("ParVal"))

        ' Each motor number from 1 to 7 needs a row; its Zutat value is turned into display text
        ' by fGetProdBehByIntNb.
        Label_MotorP1Wert.Text = fGetProdBehByIntNb((T_ProduktMotorenTableAdapter.GetRowByNr(1).Rows(0)("Zutat")))
        Label_MotorP2Wert.Text = fGetProdBehByIntNb((T_ProduktMotorenTableAdapter.GetRowByNr(2).Rows(0)("Zutat")))
        Label_MotorP3Wert.Text = fGetProdBehByIntNb((T_ProduktMotorenTableAdapter.GetRowByNr(3).Rows(0)("Zutat")))
        Label_MotorP4Wert.Text = fGetProdBehByIntNb((T_ProduktMotorenTableAdapter.GetRowByNr(4).Rows(0)("Zutat")))
        Label_MotorP5Wert.Text = fGetProdBehByIntNb((T_ProduktMotorenTableAdapter.GetRowByNr(5).Rows(0)("Zutat")))
        Label_MotorP6Wert.Text = fGetProdBehByIntNb((T_ProduktMotorenTableAdapter.GetRowByNr(6).Rows(0)("Zutat")))
        Label_MotorP7Wert.Text = fGetProdBehByIntNb((T_ProduktMotorenTableAdapter.GetRowByNr(7).Rows(0)("Zutat")))

        '####################################################################################
        '-Sprache für alle Labels setzten------------------------------------------------------
        Label_Boiler.Text = T_ParTextsTableAdapter.GetRowByParNb(71).Rows(0)(gLangString) & ":"
        ' gLangString names the column holding the current language's text.
        Label_Zuckerausgabe.Text = T_ParTextsTableAdapter.GetRowByParNb(72).Rows(0)(gLangString) & ":"
        ' gKonfTexteTable is addressed by fixed row index.
        Label_SchieberFotozelle.Text = gKonfTexteTable.Rows(183).Item(gLangString).ToString & ":"
        ' One caption row serves all seven motor labels; only the suffix differs.
        Label_MotorP1.Text = gKonfTexteTable.Rows(224).Item(gLangString) & " P1:"
        Label_MotorP2.Text = gKonfTexteTable.Rows(224).Item(gLangString) & " P2:"
        Label_MotorP3.Text = gKonfTexteTable.Rows(224).Item(gLangString) & " P3:"
        Label_MotorP4.Text = gKonfTexteTable.Rows(224).Item(gLangString) & " P4:"
        Label_MotorP5.Text = gKonfTexteTable.Rows(224).Item(gLangString) & " P5:"
        Label_MotorP6.Text = gKonfTexteTable.Rows(224).Item(gLangString) & " P6:"
        Label_MotorP7.Text = gKonfTexteTable.Rows(224).Item(gLangString) & " P7:"
        GroupBox_Vorschau.Text = gKonfTexteTable.Rows(225).Item(gLangString)

    End Sub

    'Function for setting the Lables at the right Place in the right size
    Function fShowPictureLabels(ByVal sName As String) As Integer

        ' "/" yields a Double, so fractional scales stay exact; e.g. a 400-pixel-wide panel over
        ' an 800-pixel image gives wfactor 0.5.
        Dim wfactor As Double
        Dim hfactor As Double

        '-get scale factors between panel and picture
        wfactor = (Panel_Picture.ClientSize.Width) / (Panel_Picture.BackgroundImage.Width)
        hfactor = Panel_Picture.ClientSize.Height / (Panel_Picture.BackgroundImage.Height)

        '-Setting the Labels on screen
        If gT_PictureLabelsTabelAdapter.GetCountByName(sName) = 0 Then
            'if no datarecord for this picture exists, the Default positions are used
            sName = "Default"
        End If

        ' All thirteen markers use the same name, so either every position comes from this
        ' picture's records or every position comes from the Default set.
        fSetLabelPosition(Label_M1, sName, "M1", wfactor, hfactor)
        fSetLabelPosition(Label_M2, sName, "M2", wfactor, hfactor)
        fSetLabelPosition(Label_M3, sName, "M3", wfactor, hfactor)
        fSetLabelPosition(Label_M4, sName, "M4", wfactor, hfactor)

        fSetLabelPosition(Label_P1, sName, "P1", wfactor, hfactor)
        fSetLabelPosition(Label_P2, sName, "P2", wfactor, hfactor)
        fSetLabelPosition(Label_P3, sName, "P3", wfactor, hfactor)
        fSetLabelPosition(Label_P4, sName, "P4", wfactor, hfactor)
        fSetLabelPosition(Label_P5, sName, "P5", wfactor, hfactor)
        fSetLabelPosition(Label_P6, sName, "P6", wfactor, hfactor)
        fSetLabelPosition(Label_P7, sName, "P7", wfactor, hfactor)

        fSetLabelPosition(Label_v1, sName, "v1", wfactor, hfactor)
        fSetLabelPosition(Label_v2, sName, "v2", wfactor, hfactor)

        ' Always returns 1; the caller in New ignores the result.
        Return 1
    End Function

    'Function for setting the Label-Position in the right position of backgroundimage
    Sub fSetLabelPosition(ByRef label As Label, ByRef sName As String, ByRef sPort As String, ByVal wfactor As Double, ByVal hfactor As Double)
        Dim ixpos As Double = 0
        Dim iypos As Double = 0

        '-read data out of picturelabel table
        If gT_PictureLabelsTabelAdapter.GetCountByNameAndLabel(sName, sPort) > 0 Then
            'position of Label
            ixpos = gT_PictureLabelsTabelAdapter.GetRowByNameAndLabel(sName, sPort).Rows(0)("XPos")
            ' Stored coordinates are in image pixels; with wfactor 0.5, an XPos of 300 lands at x
            ' = 150 on the panel.
            ixpos = ixpos * wfactor
            iypos = gT_PictureLabelsTabelAdapter.GetRowByNameAndLabel(sName, sPort).Rows(0)("YPos")
            iypos = iypos * hfactor

            '--Hide Labels ########################
            If ixpos = 0 And iypos = 0 Then
                ' A record whose scaled position is (0, 0) serves as a marker to hide the label.
                label.Visible = False
            Else
                label.Visible = True
                ' The Double coordinates are converted to whole pixels when the Point is built.
                label.Location = New Point(ixpos, iypos)
            End If
        Else
            ' Markers without a record for this name are hidden, so a picture only shows the ports
            ' it lists.
            label.Visible = False
        End If
    End Sub

End Class
