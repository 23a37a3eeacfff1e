''' <summary>
''' Shows the stored texts (six lines per entry) of either the touch layout or a keyboard in a grid,
''' and writes each edit straight back to the database. The constructor sets the connection and
''' state, picks a loader from the popup type, binds the resulting view to the grid, selects the
''' preset row and then sets the captions. The loaders all build the same nine-column table, so the
''' grid, CellEndEdit and CellFormatting can rely on the same column names in every mode. gPopupTyp
''' is read by the constructor, the keyboard loader, CellEndEdit and CellFormatting, so it must not
''' change after construction. Texts are stored as byte arrays encoded with Encoding.Default, and
''' are decoded on load and encoded again on save.
''' </summary>
Public Class Popup_Texte

    ''' <summary>
    ''' Popup type from the constructor; it decides which loader runs, which key range is listed,
    ''' which table an edit is written to and whether key bands are coloured.
    ''' </summary>
    Dim gPopupTyp As Defines.eTextPopup

    ''' <summary>
    ''' Key of the entry to preselect; in keyboard mode the loader compares it with each listed
    ''' TXT_Key.
    ''' </summary>
    Dim gSelectedKey As Integer

    ''' <summary>
    ''' Grid row to select. In touch mode it is SelectedKey itself. In keyboard mode the loader sets
    ''' it when a key matches, and it stays 0 when none does.
    ''' </summary>
    Dim gSelectedIndex As Integer

    ''' <summary>
    ''' Product adapter on gConn, used by the keyboard loader to look up the product type of keys
    ''' from table row 138 on.
    ''' </summary>
    Dim gProductAdapter As New DataSet_ProdukteTableAdapters.T_ProductTableAdapter

    ''' <summary>
    ''' SQLite connection to ProdG3.db in the Datenbanken folder under gDataPath, given to
    ''' gProductAdapter in the constructor.
    ''' </summary>
    Dim gConn As New Devart.Data.SQLite.SQLiteConnection

    ''' <summary>
    ''' Site number for the touch queries and the touch update in CellEndEdit.
    ''' </summary>
    Dim vSiteNb As Integer

    ''' <summary>
    ''' Place number, passed only to the Direktwahl query.
    ''' </summary>
    Dim vPlaceNb As Integer

    ''' <summary>
    ''' The connection and gPopupTyp are set before a loader runs, because the keyboard loader reads
    ''' both. gSelectedIndex must be known before CurrentCell is set.
    ''' </summary>
    Sub New(ByVal PopupTyp As Integer, ByVal SelectedKey As Integer, ByVal SiteNb As Integer, ByVal PlaceNb As Integer)
        InitializeComponent()

        ' The path is joined as plain strings, so gDataPath must already end with a separator.
        gConn.ConnectionString = "DataSource=" & gDataPath & "Datenbanken\" & "ProdG3.db"
        gProductAdapter.Connection = gConn

        gPopupTyp = PopupTyp
        gSelectedKey = SelectedKey

        vSiteNb = SiteNb
        vPlaceNb = PlaceNb

        ' Touch rows have no key, so the given value is used directly as the grid row index,
        ' counted from 0.
        If gPopupTyp = Defines.eTextPopup.TouchProdukt Then
            DataGrid_TexteBearbeiten.DataSource = fLoad_TouchProdTexteTabelle()
            gSelectedIndex = SelectedKey
        Else
            DataGrid_TexteBearbeiten.DataSource = fLoad_TastTexteTabelle()
        End If
        ' An empty table has no row to select, and Rows(0) would throw.
        If DataGrid_TexteBearbeiten.Rows.Count > 0 Then
            DataGrid_TexteBearbeiten.CurrentCell = DataGrid_TexteBearbeiten.Rows(gSelectedIndex).Cells("TXT_Nr")
        End If
        ' Runs last, so the captions are applied to the grid after it has been bound.
        fLoad_Texte()
    End Sub

    ''' <summary>
    ''' Lists the touch layout rows of vSiteNb, numbered from 1 in query order, with each stored
    ''' byte text decoded to a string and DBNull shown as an empty string.
    ''' </summary>
    Public Function fLoad_TouchProdTexteTabelle() As DataView
        Dim lTable As New DataTable
        Dim lView As New DataView
        Dim lIndex As Object
        Dim lTastTable As DataSet_BrauG3.T_Touch_LayoutDataTable

        lTable.Columns.Add("TXT_ProdNb", GetType(Integer))
        lTable.Columns.Add("TXT_Key", GetType(Integer))
        lTable.Columns.Add("TXT_Nr", GetType(Integer))
        lTable.Columns.Add("TXT_Text_1", Type.GetType("System.String"))
        lTable.Columns.Add("TXT_Text_2", Type.GetType("System.String"))
        lTable.Columns.Add("TXT_Text_3", Type.GetType("System.String"))
        lTable.Columns.Add("TXT_Text_4", Type.GetType("System.String"))
        lTable.Columns.Add("TXT_Text_5", Type.GetType("System.String"))
        lTable.Columns.Add("TXT_Text_6", Type.GetType("System.String"))

        ' The rows are read here, but the loop bound comes from a separate count query, so both
        ' queries must return the same number of rows for the same site.
        lTastTable = T_Touch_LayoutTableAdapter.GetRowsBySiteNb(vSiteNb)

        ' With a count of 3, rows 0 to 2 are built and get TXT_Nr 1 to 3. A count of 0 builds no
        ' rows.
        For lIndex = 0 To T_Touch_LayoutTableAdapter.GetCountOfRowsBySiteNb(vSiteNb) - 1
            lTable.Rows.Add()
            lTable.Rows(lIndex).Item("TXT_Nr") = lIndex + 1
            ' Touch rows use 0 for key and product. CellEndEdit identifies them by TXT_Nr
            ' instead.
            lTable.Rows(lIndex).Item("TXT_Key") = 0
            lTable.Rows(lIndex).Item("TXT_ProdNb") = 0
            ' Stored texts are byte arrays; Encoding.Default turns them back into strings, the
            ' reverse of GetBytes in CellEndEdit.
            If Not (IsDBNull(lTastTable.Rows(lIndex).Item("Text_1"))) Then
                lTable.Rows(lIndex).Item("TXT_Text_1") = System.Text.Encoding.Default.GetString(lTastTable.Rows(lIndex).Item("Text_1"))
            Else
                lTable.Rows(lIndex).Item("TXT_Text_1") = ""
            End If
            If Not (IsDBNull(lTastTable.Rows(lIndex).Item("Text_2"))) Then
                lTable.Rows(lIndex).Item("TXT_Text_2") = System.Text.Encoding.Default.GetString(lTastTable.Rows(lIndex).Item("Text_2"))
            Else
                lTable.Rows(lIndex).Item("TXT_Text_2") = ""
            End If
            If Not (IsDBNull(lTastTable.Rows(lIndex).Item("Text_3"))) Then
                lTable.Rows(lIndex).Item("TXT_Text_3") = System.Text.Encoding.Default.GetString(lTastTable.Rows(lIndex).Item("Text_3"))
            Else
                lTable.Rows(lIndex).Item("TXT_Text_3") = ""
            End If
            If Not (IsDBNull(lTastTable.Rows(lIndex).Item("Text_4"))) Then
                lTable.Rows(lIndex).Item("TXT_Text_4") = System.Text.Encoding.Default.GetString(lTastTable.Rows(lIndex).Item("Text_4"))
            Else
                lTable.Rows(lIndex).Item("TXT_Text_4") = ""
            End If
            If Not (IsDBNull(lTastTable.Rows(lIndex).Item("Text_5"))) Then
                lTable.Rows(lIndex).Item("TXT_Text_5") = System.Text.Encoding.Default.GetString(lTastTable.Rows(lIndex).Item("Text_5"))
            Else
                lTable.Rows(lIndex).Item("TXT_Text_5") = ""
            End If
            If Not (IsDBNull(lTastTable.Rows(lIndex).Item("Text_6"))) Then
                lTable.Rows(lIndex).Item("TXT_Text_6") = System.Text.Encoding.Default.GetString(lTastTable.Rows(lIndex).Item("Text_6"))
            Else
                lTable.Rows(lIndex).Item("TXT_Text_6") = ""
            End If
        Next

        ' Every loader gives its table the same name.
        lTable.TableName = "TexteTabelle"
        lView.Table = lTable

        Return lView
    End Function

    ''' <summary>
    ''' Lists the Direktwahl rows for site and place, numbered from 1. Unlike the other loaders, it
    ''' copies the Text columns into the string columns as they are, with no decoding and no DBNull
    ''' check.
    ''' </summary>
    Public Function fLoad_TouchDirwahlTexteTabelle() As DataView
        Dim lTable As New DataTable
        Dim lView As New DataView
        Dim lIndex As Integer
        Dim lTastTable As DataSet_BrauG3.T_Touch_DirektwahlDataTable

        lTable.Columns.Add("TXT_ProdNb", GetType(Integer))
        lTable.Columns.Add("TXT_Key", GetType(Integer))
        lTable.Columns.Add("TXT_Nr", GetType(Integer))
        lTable.Columns.Add("TXT_Text_1", Type.GetType("System.String"))
        lTable.Columns.Add("TXT_Text_2", Type.GetType("System.String"))
        lTable.Columns.Add("TXT_Text_3", Type.GetType("System.String"))
        lTable.Columns.Add("TXT_Text_4", Type.GetType("System.String"))
        lTable.Columns.Add("TXT_Text_5", Type.GetType("System.String"))
        lTable.Columns.Add("TXT_Text_6", Type.GetType("System.String"))

        lTastTable = T_Touch_DirektwahlTableAdapter.GetRowsBySiteNbAndPlaceNb(vSiteNb, vPlaceNb)

        For lIndex = 0 To lTastTable.Rows.Count - 1
            lTable.Rows.Add()
            lTable.Rows(lIndex).Item("TXT_Nr") = lIndex + 1
            lTable.Rows(lIndex).Item("TXT_Key") = 0
            lTable.Rows(lIndex).Item("TXT_ProdNb") = 0
            lTable.Rows(lIndex).Item("TXT_Text_1") = lTastTable.Rows(lIndex).Item("Text_1")
            lTable.Rows(lIndex).Item("TXT_Text_2") = lTastTable.Rows(lIndex).Item("Text_2")
            lTable.Rows(lIndex).Item("TXT_Text_3") = lTastTable.Rows(lIndex).Item("Text_3")
            lTable.Rows(lIndex).Item("TXT_Text_4") = lTastTable.Rows(lIndex).Item("Text_4")
            lTable.Rows(lIndex).Item("TXT_Text_5") = lTastTable.Rows(lIndex).Item("Text_5")
            lTable.Rows(lIndex).Item("TXT_Text_6") = lTastTable.Rows(lIndex).Item("Text_6")
        Next

        lTable.TableName = "TexteTabelle"
        lView.Table = lTable

        Return lView
    End Function

    ''' <summary>
    ''' Lists keyboard entries from T_Tastaturen by table position: rows 0 to 89 for TastNumerisch
    ''' and rows 90 to 185 for any other type. Rows whose ProdNb is 0 or less are skipped. From row
    ''' 138 on, a row is kept only if its product is Cold and a KeyConv row with option 4 exists, or
    ''' is Espresso or EspressoMitRahm and a KeyConv row with option 2 exists. lIndex counts only
    ''' the kept rows, so it is the grid row position.
    ''' </summary>
    Public Function fLoad_TastTexteTabelle() As DataView
        ' This instance is replaced by the GetData result below.
        Dim lTable As DataTable = New DataSet_BrauG3.T_TastaturenDataTable
        Dim lTabDir As New DataTable
        Dim lView As New DataView
        Dim lTabKeyConvAdapter As New DataSet_BrauG3TableAdapters.T_KeyConvTableAdapter
        Dim lIndex As Integer
        Dim lIndexNb As Integer
        Dim lIndexMaxNb As Integer
        Dim lProdNb As Integer
        Dim lEspressoCubeVorhanden As Boolean
        Dim lCoolerVorhanden As Boolean

        ' The flags only record whether any KeyConv row has option 2 or 4; they gate which
        ' products are listed from row 138 on.
        If lTabKeyConvAdapter.GetCountByOptionDir(2) > 0 Then
            lEspressoCubeVorhanden = True
        Else
            lEspressoCubeVorhanden = False
        End If

        If lTabKeyConvAdapter.GetCountByOptionDir(4) > 0 Then
            lCoolerVorhanden = True
        Else
            lCoolerVorhanden = False
        End If

        ' Rows are reached by position, so the table must hold at least 90 rows (numeric) or 186
        ' rows (other types), or Rows(lIndexNb) throws.
        lTable = T_TastaturenTableAdapter.GetData()

        lTabDir.Columns.Add("TXT_ProdNb", GetType(Integer))
        lTabDir.Columns.Add("TXT_Key", GetType(Integer))
        lTabDir.Columns.Add("TXT_Nr", GetType(Integer))
        lTabDir.Columns.Add("TXT_Text_1", Type.GetType("System.String"))
        lTabDir.Columns.Add("TXT_Text_2", Type.GetType("System.String"))
        lTabDir.Columns.Add("TXT_Text_3", Type.GetType("System.String"))
        lTabDir.Columns.Add("TXT_Text_4", Type.GetType("System.String"))
        lTabDir.Columns.Add("TXT_Text_5", Type.GetType("System.String"))
        lTabDir.Columns.Add("TXT_Text_6", Type.GetType("System.String"))

        lIndex = 0

        ' TastNumerisch lists table rows 0 to 89. Every other keyboard type lists rows 90 to 185.
        If gPopupTyp = Defines.eTextPopup.TastNumerisch Then
            lIndexNb = 0
            lIndexMaxNb = 89
        Else
            lIndexNb = 90
            lIndexMaxNb = 185
        End If

        ' lIndexNb is both the start value chosen above and the loop counter.
        For lIndexNb = lIndexNb To lIndexMaxNb
            lProdNb = CInt(lTable.Rows(lIndexNb).Item("ProdNb"))
            Dim lOK As Boolean
            If lProdNb > 0 Then
                If lIndexNb >= 138 Then
                    If lProdNb > 0 Then
                        ' Each check runs a new product query and takes Rows(0), so the ProdNb
                        ' must exist in T_Product. The type is fetched up to three times for each
                        ' row.
                        If lCoolerVorhanden = True And (gProductAdapter.GetRowByProdNb(lProdNb).Rows(0).Item("Typ") = Defines.eProdType.Cold) Then
                            lOK = True
                        ElseIf lEspressoCubeVorhanden = True And (gProductAdapter.GetRowByProdNb(lProdNb).Rows(0).Item("Typ") = Defines.eProdType.Espresso Or gProductAdapter.GetRowByProdNb(lProdNb).Rows(0).Item("Typ") = Defines.eProdType.EspressoMitRahm) Then
                            lOK = True
                        Else
                            lOK = False
                        End If
                    Else
                        lOK = False
                    End If
                Else
                    lOK = True
                End If
                If lOK = True Then
                    lTabDir.Rows.Add()
                    If gPopupTyp = Defines.eTextPopup.TastNumerisch Then
                        ' Numeric keys show their stored KeyCode instead of a running number.
                        lTabDir.Rows(lIndex).Item("TXT_Nr") = lTable.Rows(lIndexNb).Item("KeyCode")
                    Else
                        ' Numbering restarts every 24 rows: row 90 gets 1, row 113 gets 24, row
                        ' 114 gets 1 again, and row 140 gets (50 Mod 24) + 1 = 3.
                        lTabDir.Rows(lIndex).Item("TXT_Nr") = (lIndexNb - 90) Mod 24 + 1
                    End If
                    lTabDir.Rows(lIndex).Item("TXT_Key") = lTable.Rows(lIndexNb).Item("Key")
                    ' Compared on the new row, so gSelectedIndex is a position in the filtered
                    ' grid, not in the source table.
                    If lTabDir.Rows(lIndex).Item("TXT_Key") = gSelectedKey Then gSelectedIndex = lIndex
                    lTabDir.Rows(lIndex).Item("TXT_ProdNb") = lTable.Rows(lIndexNb).Item("ProdNb")
                    If Not (IsDBNull(lTable.Rows(lIndexNb).Item("Text_1"))) Then
                        lTabDir.Rows(lIndex).Item("TXT_Text_1") = System.Text.Encoding.Default.GetString(lTable.Rows(lIndexNb).Item("Text_1"))
                    Else
                        lTabDir.Rows(lIndex).Item("TXT_Text_1") = ""
                    End If
                    If Not (IsDBNull(lTable.Rows(lIndexNb).Item("Text_2"))) Then
                        lTabDir.Rows(lIndex).Item("TXT_Text_2") = System.Text.Encoding.Default.GetString(lTable.Rows(lIndexNb).Item("Text_2"))
                    Else
                        lTabDir.Rows(lIndex).Item("TXT_Text_2") = ""
                    End If
                    If Not (IsDBNull(lTable.Rows(lIndexNb).Item("Text_3"))) Then
                        lTabDir.Rows(lIndex).Item("TXT_Text_3") = System.Text.Encoding.Default.GetString(lTable.Rows(lIndexNb).Item("Text_3"))
                    Else
                        lTabDir.Rows(lIndex).Item("TXT_Text_3") = ""
                    End If
                    If Not (IsDBNull(lTable.Rows(lIndexNb).Item("Text_4"))) Then
                        lTabDir.Rows(lIndex).Item("TXT_Text_4") = System.Text.Encoding.Default.GetString(lTable.Rows(lIndexNb).Item("Text_4"))
                    Else
                        lTabDir.Rows(lIndex).Item("TXT_Text_4") = ""
                    End If
                    If Not (IsDBNull(lTable.Rows(lIndexNb).Item("Text_5"))) Then
                        lTabDir.Rows(lIndex).Item("TXT_Text_5") = System.Text.Encoding.Default.GetString(lTable.Rows(lIndexNb).Item("Text_5"))
                    Else
                        lTabDir.Rows(lIndex).Item("TXT_Text_5") = ""
                    End If
                    If Not (IsDBNull(lTable.Rows(lIndexNb).Item("Text_6"))) Then
                        lTabDir.Rows(lIndex).Item("TXT_Text_6") = System.Text.Encoding.Default.GetString(lTable.Rows(lIndexNb).Item("Text_6"))
                    Else
                        lTabDir.Rows(lIndex).Item("TXT_Text_6") = ""
                    End If
                    lIndex += 1
                End If
            End If
        Next

        lTabDir.TableName = "TexteTabelle"
        lView.Table = lTabDir

        Return lView
    End Function

    ''' <summary>
    ''' Saves all six texts of the current row after any one cell is edited, so each edit causes one
    ''' database update for the whole row.
    ''' </summary>
    Private Sub DataGrid_TexteBearbeiten_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGrid_TexteBearbeiten.CellEndEdit
        ' These 41-byte arrays are replaced by the GetBytes results below, so the saved length
        ' follows the text, not this size.
        Dim lText_1(40) As Byte
        Dim lText_2(40) As Byte
        Dim lText_3(40) As Byte
        Dim lText_4(40) As Byte
        Dim lText_5(40) As Byte
        Dim lText_6(40) As Byte
        Dim lKey As Integer

        ' Used only for keyboard rows; touch rows carry 0 here.
        lKey = DataGrid_TexteBearbeiten.CurrentRow.Cells("TXT_Key").Value
        Dim newText_1 As String = DataGrid_TexteBearbeiten.CurrentRow.Cells("TXT_Text_1").Value.ToString
        Dim newText_2 As String = DataGrid_TexteBearbeiten.CurrentRow.Cells("TXT_Text_2").Value.ToString
        Dim newText_3 As String = DataGrid_TexteBearbeiten.CurrentRow.Cells("TXT_Text_3").Value.ToString
        Dim newText_4 As String = DataGrid_TexteBearbeiten.CurrentRow.Cells("TXT_Text_4").Value.ToString
        Dim newText_5 As String = DataGrid_TexteBearbeiten.CurrentRow.Cells("TXT_Text_5").Value.ToString
        Dim newText_6 As String = DataGrid_TexteBearbeiten.CurrentRow.Cells("TXT_Text_6").Value.ToString

        ' Same encoding as the loaders use, so a text that is loaded and saved again without
        ' change keeps its bytes.
        lText_1 = System.Text.Encoding.Default.GetBytes(newText_1)
        lText_2 = System.Text.Encoding.Default.GetBytes(newText_2)
        lText_3 = System.Text.Encoding.Default.GetBytes(newText_3)
        lText_4 = System.Text.Encoding.Default.GetBytes(newText_4)
        lText_5 = System.Text.Encoding.Default.GetBytes(newText_5)
        lText_6 = System.Text.Encoding.Default.GetBytes(newText_6)

        If gPopupTyp = Defines.eTextPopup.TouchProdukt Then
            ' Touch rows carry no key, so the place number is taken from the row's TXT_Nr, which
            ' the loader numbers from 1 in GetRowsBySiteNb order.
            T_Touch_LayoutTableAdapter.UpdateTextsBySiteNbAndPlaceNb(lText_1, lText_2, lText_3, lText_4, lText_5, lText_6, vSiteNb, CInt(DataGrid_TexteBearbeiten.CurrentRow.Cells("TXT_Nr").Value))
        Else
            ' Keyboard rows are identified by the TXT_Key that the loader copied from the table.
            T_TastaturenTableAdapter.UpdateTextByKey(lText_1, lText_2, lText_3, lText_4, lText_5, lText_6, lKey)
        End If
    End Sub


    ''' <summary>
    ''' Only in TastDirekt mode, the number cell is coloured by key band: up to 114 green, 115 to
    ''' 138 salmon, 139 to 162 khaki, above that plum. For example, key 150 is khaki.
    ''' </summary>
    Private Sub DataGrid_TexteBearbeiten_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGrid_TexteBearbeiten.CellFormatting
        If gPopupTyp = Defines.eTextPopup.TastDirekt Then
            If e.ColumnIndex = Me.DataGrid_TexteBearbeiten.Columns("TXT_Nr").Index Then
                If DataGrid_TexteBearbeiten.Rows(e.RowIndex).Cells("TXT_Key").Value <= 114 Then
                    ' The selection colour is set the same, so a selected cell keeps its band
                    ' colour.
                    Me.DataGrid_TexteBearbeiten.Rows(e.RowIndex).Cells("TXT_Nr").Style.BackColor = Color.LightGreen
                    Me.DataGrid_TexteBearbeiten.Rows(e.RowIndex).Cells("TXT_Nr").Style.SelectionBackColor = Color.LightGreen
                ElseIf DataGrid_TexteBearbeiten.Rows(e.RowIndex).Cells("TXT_Key").Value <= 138 Then
                    Me.DataGrid_TexteBearbeiten.Rows(e.RowIndex).Cells("TXT_Nr").Style.BackColor = Color.LightSalmon
                    Me.DataGrid_TexteBearbeiten.Rows(e.RowIndex).Cells("TXT_Nr").Style.SelectionBackColor = Color.LightSalmon
                ElseIf DataGrid_TexteBearbeiten.Rows(e.RowIndex).Cells("TXT_Key").Value <= 162 Then
                    Me.DataGrid_TexteBearbeiten.Rows(e.RowIndex).Cells("TXT_Nr").Style.BackColor = Color.Khaki
                    Me.DataGrid_TexteBearbeiten.Rows(e.RowIndex).Cells("TXT_Nr").Style.SelectionBackColor = Color.Khaki
                Else
                    Me.DataGrid_TexteBearbeiten.Rows(e.RowIndex).Cells("TXT_Nr").Style.BackColor = Color.Plum
                    Me.DataGrid_TexteBearbeiten.Rows(e.RowIndex).Cells("TXT_Nr").Style.SelectionBackColor = Color.Plum
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the window title, group box title and column headers. The title and group box use row
    ''' 43 and the number header uses row 21 of gKonfTexteTable, in the column named by gLangString.
    ''' The six text headers come from fGetParValText(55, 0 to 5). It always returns 1.
    ''' </summary>
    Public Function fLoad_Texte() As Integer
        Me.Text = gKonfTexteTable.Rows(43).Item(gLangString).ToString
        DataGrid_TexteBearbeiten.Columns("TXT_Nr").HeaderText = gKonfTexteTable.Rows(21).Item(gLangString).ToString
        DataGrid_TexteBearbeiten.Columns("TXT_Text_1").HeaderText = fGetParValText(55, 0)
        DataGrid_TexteBearbeiten.Columns("TXT_Text_2").HeaderText = fGetParValText(55, 1)
        DataGrid_TexteBearbeiten.Columns("TXT_Text_3").HeaderText = fGetParValText(55, 2)
        DataGrid_TexteBearbeiten.Columns("TXT_Text_4").HeaderText = fGetParValText(55, 3)
        DataGrid_TexteBearbeiten.Columns("TXT_Text_5").HeaderText = fGetParValText(55, 4)
        DataGrid_TexteBearbeiten.Columns("TXT_Text_6").HeaderText = fGetParValText(55, 5)

        GroupBox_Texte.Text = gKonfTexteTable.Rows(43).Item(gLangString).ToString

        Return 1
    End Function

    ''' <summary>
    ''' Runs after the constructor has already bound the grid; it fills the dataset's Direktwahl
    ''' table, which the grid is not bound to.
    ''' </summary>
    Private Sub Popup_Texte_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Me.T_Touch_DirektwahlTableAdapter.Fill(Me.DataSet_BrauG3.T_Touch_Direktwahl)

    End Sub
End Class
