' Sets up a keyboard-configuration user control and builds its key table. The constructor points
' three product table adapters at a shared SQLite connection and fills four parameter combo boxes
' from stored parameter values. It also fills the drop-down columns of the Vorwahl, Zehner and
' DirTastatur grids and copies machine parameters into shared globals. It then binds only the grid
' of the tab recorded in gTast_OpenTab. fLoad_ZehnerTabelle turns the stored keyboard rows into a
' display table whose text cells must match those drop-down items, and it reads product names
' through gProductAdapter, so the connection has to be assigned first.
Imports System.Text
Partial Public Class Tastatur
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' These three adapters get no connection of their own; the constructor gives each of them
    ''' gConn before any query runs.
    ''' </summary>
    Dim gDosageAdapter As New DataSet_ProdukteTableAdapters.T_DosageTableAdapter
    Dim gProdseqAdapter As New DataSet_ProdukteTableAdapters.T_ProdSequenceTableAdapter
    Dim gProductAdapter As New DataSet_ProdukteTableAdapters.T_ProductTableAdapter

    Dim gConn As New Devart.Data.SQLite.SQLiteConnection

    ''' <summary>
    ''' Both tables are replaced in the constructor with data read through the designer's table
    ''' adapters.
    ''' </summary>
    Dim gMixerVentTable As New DataSet_BrauG3.T_MixerVentileDataTable
    Dim gProdMotorTable As New DataSet_BrauG3.T_ProduktMotorenDataTable

    Public Sub New()

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' gDataPath is joined without a separator, so it must already end in a backslash or the
        ' database path runs together.
        gConn.ConnectionString = "DataSource=" & gDataPath & "Datenbanken\ProdG3.db"
        gProductAdapter.Connection = gConn
        gProdseqAdapter.Connection = gConn
        gDosageAdapter.Connection = gConn

        fLoadTextsBedienung()

        ' Add any initialization after the InitializeComponent() call.


        Dim i, iCount As Integer
        ' The count minus one is the last index, so a parameter with no value texts gives -1 and
        ' the loop adds nothing.
        iCount = T_ParValsTableAdapter.GetCountOfRowsByParNb(61) - 1
        For i = 0 To iCount
            ComboBox_RTaste.Items.Add(fGetParValText(61, i))
        Next
        ' The stored ParVal is used as the list index, so it must be below the number of items
        ' just added or setting SelectedIndex throws.
        ComboBox_RTaste.SelectedIndex = T_ParTableAdapter.GetRowByParNb(61)(0).ParVal

        iCount = (T_ParValsTableAdapter.GetCountOfRowsByParNb(89)) - 1

        For i = 0 To iCount
            ComboBox_Anzeige.Items.Add(fGetParValText(89, i))
        Next
        ComboBox_Anzeige.SelectedIndex = T_ParTableAdapter.GetRowByParNb(89)(0).ParVal


        iCount = (T_ParValsTableAdapter.GetCountOfRowsByParNb(78)) - 1
        For i = 0 To iCount
            ComboBox_Zweitbelegung.Items.Add(fGetParValText(78, i))
        Next
        ComboBox_Zweitbelegung.SelectedIndex = T_ParTableAdapter.GetRowByParNb(78)(0).ParVal


        iCount = (T_ParValsTableAdapter.GetCountOfRowsByParNb(56)) - 1
        For i = 0 To iCount
            ComboBox_ZweitbelegungInvers.Items.Add(fGetParValText(56, i))
        Next
        ComboBox_ZweitbelegungInvers.SelectedIndex = T_ParTableAdapter.GetRowByParNb(56)(0).ParVal

        Dim ZCb_Rezeptur As New DataGridViewComboBoxColumn
        Dim ZCb_Zaehler As New DataGridViewComboBoxColumn
        Dim ZCb_Portionen As New DataGridViewComboBoxColumn
        Dim ZCb_Becher As New DataGridViewComboBoxColumn
        Dim ZCb_Option As New DataGridViewComboBoxColumn
        Dim ZCb_Muehle As New DataGridViewComboBoxColumn

        Dim DCb_Muehle As New DataGridViewComboBoxColumn
        Dim DCb_Zaehler As New DataGridViewComboBoxColumn
        Dim DCb_Portionen As New DataGridViewComboBoxColumn
        Dim DCb_Rezeptur As New DataGridViewComboBoxColumn
        Dim DCb_Becher As New DataGridViewComboBoxColumn
        Dim i3 As Integer

        Dim sText As String
        Dim dtProduct As New DataSet_Produkte.T_ProductDataTable
        Dim ProdNb As Integer
        Dim sZutat As String


        ' The items go into the columns the designer already placed in the grids, looked up by
        ' name.
        ZCb_Option = DataGrid_Vorwahl.Columns("V_Vorwahl")
        For i3 = 0 To fGetAuswahlCount(eAuswahl.Options) - 1
            sText = fGetAuswahlText(eAuswahl.Options, i3)

            ZCb_Option.Items.Add(sText)
        Next i3

        ZCb_Rezeptur = DataGrid_Zehner.Columns("Z_Rezeptur")
        DCb_Rezeptur = DataGrid_DirTastatur.Columns("D_Rezeptur")

        'Eine Pos addieren bei Rezeptur 
        DCb_Rezeptur.Items.Add("")
        ' The blank first entry lets keys without a product, whose Z_Rezeptur is set to "", show a
        ' value that exists in the combo column's item list.
        ZCb_Rezeptur.Items.Add("")


        dtProduct = gProductAdapter.GetData

        For i3 = 0 To dtProduct.Rows.Count - 1
            ProdNb = CInt(dtProduct.Rows(i3)("ProdNb"))
            ' Calibration products are left out, so they cannot be assigned to a key.
            If dtProduct.Rows(i3)("Typ") <> eProdType.Kalibration Then

                ' Product names are stored as bytes and decoded with the system default encoding;
                ' gLangString picks the column for the current language.
                sZutat = System.Text.Encoding.Default.GetString(dtProduct.Rows(i3).Item(gLangString))
                ZCb_Rezeptur.Items.Add(sZutat)
                DCb_Rezeptur.Items.Add(sZutat)
            End If
        Next i3
        ZCb_Zaehler = DataGrid_Zehner.Columns("Z_Zaehler")
        DCb_Zaehler = DataGrid_DirTastatur.Columns("D_Zaehler")
        ' The count comes from fGetAuswahlCount while the texts come from gsZaehler, so the array
        ' must hold at least that many entries; the same holds for gsMuehle and gsPortionen below.
        For i3 = 0 To fGetAuswahlCount(eAuswahl.Zaehler) - 1
            ZCb_Zaehler.Items.Add(gsZaehler(i3))
            DCb_Zaehler.Items.Add(gsZaehler(i3))
        Next i3

        ZCb_Muehle = DataGrid_Zehner.Columns("Z_Muehle")
        DCb_Muehle = DataGrid_DirTastatur.Columns("D_Muehle")
        For i3 = 0 To fGetAuswahlCount(eAuswahl.Muehle) - 1
            ZCb_Muehle.Items.Add(gsMuehle(i3))
            DCb_Muehle.Items.Add(gsMuehle(i3))
        Next i3

        ZCb_Portionen = DataGrid_Zehner.Columns("Z_Portionen")
        DCb_Portionen = DataGrid_DirTastatur.Columns("D_Portionen")
        For i3 = 0 To fGetAuswahlCount(eAuswahl.Portionen) - 1
            ZCb_Portionen.Items.Add(gsPortionen(i3))
            DCb_Portionen.Items.Add(gsPortionen(i3))
        Next i3

        ZCb_Becher = DataGrid_Zehner.Columns("Z_Becher")
        DCb_Becher = DataGrid_DirTastatur.Columns("D_Becher")

        ' Cup sizes are listed as Small, Medium, Large, and each text matches what fGetBecherText
        ' returns when the table is loaded.
        ZCb_Becher.Items.Add(fGetBecherText(eCupSize.Small))
        DCb_Becher.Items.Add(fGetBecherText(eCupSize.Small))

        ZCb_Becher.Items.Add(fGetBecherText(eCupSize.Medium))
        DCb_Becher.Items.Add(fGetBecherText(eCupSize.Medium))

        ZCb_Becher.Items.Add(fGetBecherText(eCupSize.Large))
        DCb_Becher.Items.Add(fGetBecherText(eCupSize.Large))

        gMixerVentTable = T_MixerVentileTableAdapter.GetData
        gProdMotorTable = T_ProduktMotorenTableAdapter.GetData

        ' Parameter 72 goes to gZucker and parameter 71 to gAutTyp, read straight from the first
        ' returned row.
        gZucker = T_ParTableAdapter.GetRowByParNb(72).Rows(0).Item("ParVal")

        gAutTyp = T_ParTableAdapter.GetRowByParNb(71).Rows(0).Item("ParVal")
        ' gAutTyp 0 or 2 gives gDosTyp 1, 1 gives 0, 4 or 5 gives 3, and any other value falls to
        ' 2; for example gAutTyp 3 yields 2.
        If gAutTyp = 0 Or gAutTyp = 2 Then
            gDosTyp = 1
        ElseIf gAutTyp = 1 Then
            gDosTyp = 0
        ElseIf gAutTyp = 5 Or gAutTyp = 4 Then
            'gDosTyp=2 alterMixer & DoserSauer, gDosTyp=3 neuerMixer & SauerDoser
            gDosTyp = 3
        Else
            gDosTyp = 2
        End If

        ' Only the grids of the tab being shown are bound here; the grids on the other tab keep no
        ' data source.
        TabControl.SelectedIndex = gTast_OpenTab

        If TabControl.SelectedIndex = TabControl.TabPages.IndexOf(Tab_Direkttastatur) Then
            DataGrid_Vorwahl.DataSource = fLoad_VorwahlTabelle()
            DataGrid_DirTastatur.DataSource = fLoad_DirektTabelle()
        Else
            DataGrid_Zehner.DataSource = fLoad_ZehnerTabelle(False)
        End If


        Button_ZehnerRunter.Text = "▼"
        Button_ZehnerRauf.Text = "▲"
        ' It is set only after all loading above, so code that tests it can tell that construction
        ' has finished.
        bInitDone = True

    End Sub

    ''' <summary>
    ''' False returns all 89 key rows for editing; True keeps only keys that have a product
    ''' assigned.
    ''' </summary>
    Public Function fLoad_ZehnerTabelle(bOnlyUsedRows As Boolean) As DataView
        Dim BrauTastTable As New DataSet_BrauG3.T_TastaturenDataTable
        Dim ZehnerTastTable As DataTable = New DataTable()
        Dim ProdNb, iZRow, Row As Integer
        Dim ZehnerTastView As DataView = New DataView

        ' The keyboard rows are read again from the database on every call, not cached.
        BrauTastTable = T_TastaturenTableAdapter.GetData

        ZehnerTastTable.Columns.Add("Z_Key", GetType(Integer))
        ZehnerTastTable.Columns.Add("Z_KeyCode", GetType(Integer))
        ZehnerTastTable.Columns.Add("Z_Text", Type.GetType("System.String"))
        ZehnerTastTable.Columns.Add("Z_ProdNb", GetType(Integer))
        ZehnerTastTable.Columns.Add("Z_Muehle", Type.GetType("System.String"))
        ZehnerTastTable.Columns.Add("Z_Rezeptur", Type.GetType("System.String"))
        ' Boolean, so Mono's checkbox cell (it ignores TrueValue and FalseValue) draws and toggles
        ' the stored 0 or 1; the column takes True and False as its values too.
        ZehnerTastTable.Columns.Add("Z_ISternKaffee", GetType(Boolean))
        ' Sets the designer's grid column to match the Boolean data column.
        Z_ISternKaffee.TrueValue = True : Z_ISternKaffee.FalseValue = False
        ZehnerTastTable.Columns.Add("Z_Sugar", GetType(Integer))
        ZehnerTastTable.Columns.Add("Z_Milk", GetType(Integer))
        ZehnerTastTable.Columns.Add("Z_Coffee", GetType(Integer))
        ZehnerTastTable.Columns.Add("Z_Becher", Type.GetType("System.String"))
        ZehnerTastTable.Columns.Add("Z_Portionen", Type.GetType("System.String"))
        ZehnerTastTable.Columns.Add("Z_Zaehler", Type.GetType("System.String"))

        iZRow = 0

        ' The loop always reads rows 0 to 88, so T_Tastaturen must hold at least 89 rows.
        For Row = 0 To 88
            ' iZRow counts only the rows kept, so with filtering on it falls behind Row and always
            ' points at the row just added.
            If (Not bOnlyUsedRows) Or (BrauTastTable.Rows(Row)("ProdNb") > 0) Then
                ' An empty row is appended and then filled through its index iZRow.
                ZehnerTastTable.Rows.Add()
                ' Die Preisliste ist nach Zehnertastatur benannt!
                ZehnerTastTable.Rows(iZRow)("Z_Key") = BrauTastTable.Rows(Row)("Key")
                ZehnerTastTable.Rows(iZRow)("Z_KeyCode") = BrauTastTable.Rows(Row)("KeyCode")
                ZehnerTastTable.Rows(iZRow)("Z_ProdNb") = BrauTastTable.Rows(Row)("ProdNb")
                ZehnerTastTable.Rows(iZRow)("Z_Sugar") = BrauTastTable.Rows(Row)("Sugar")
                ZehnerTastTable.Rows(iZRow)("Z_Milk") = BrauTastTable.Rows(Row)("Milk")
                ZehnerTastTable.Rows(iZRow)("Z_Coffee") = BrauTastTable.Rows(Row)("Coffee")

                ProdNb = CInt(ZehnerTastTable.Rows(iZRow)("Z_ProdNb"))

                ZehnerTastTable.Rows(iZRow)("Z_Text") = System.Text.Encoding.Default.GetString(BrauTastTable.Rows(Row).Item(gLangString))

                If ProdNb > 0 Then

                    ' The recipe name is looked up by product number, which assumes a product row
                    ' with that number exists.
                    ZehnerTastTable.Rows(iZRow)("Z_Rezeptur") = System.Text.Encoding.Default.GetString(gProductAdapter.GetRowByProdNb(ProdNb).Rows(0).Item(gLangString))
                Else
                    ZehnerTastTable.Rows(iZRow)("Z_Rezeptur") = ""
                End If

                ZehnerTastTable.Rows(iZRow)("Z_ISternKaffee") = BrauTastTable.Rows(Row)("ISternKaffee")
                ' Stored indices become the same texts the constructor put into the combo columns,
                ' so the grid cells match items in their lists.
                ZehnerTastTable.Rows(iZRow)("Z_Muehle") = fGetAuswahlText(eAuswahl.Muehle, BrauTastTable.Rows(Row)("Muehle"))
                ZehnerTastTable.Rows(iZRow)("Z_Portionen") = fGetAuswahlText(eAuswahl.Portionen, BrauTastTable.Rows(Row)("Portionen"))
                ZehnerTastTable.Rows(iZRow)("Z_Zaehler") = fGetAuswahlText(eAuswahl.Zaehler, BrauTastTable.Rows(Row)("Zaehler"))
                ZehnerTastTable.Rows(iZRow)("Z_Becher") = fGetBecherText(CInt(BrauTastTable.Rows(Row)("Becher")))
                iZRow = iZRow + 1
            End If
        Next Row
        ZehnerTastTable.TableName = "Zehnertastatur"

        ' The table is returned wrapped in a view so the caller can bind it directly as a grid
        ' DataSource.
        ZehnerTastView.Table = ZehnerTastTable
        fLoad_ZehnerTabelle = ZehnerTastView

    End Function

End Class
