' Lets the user pick recipes (products) from a list, either to import them from another SQLite
' product database or to export them into a new one. The constructor chooses the source and fills
' the grid through fLoad_ProdukteTabellePopup: a file picked in an open dialog for import, or the
' passed configuration connection for export. The save button then either raises
' InsertOrUpdateProduct once per selected product, leaving the import work to the event's handler,
' or copies the whole product database to a chosen file and prunes that copy down to the
' selection. The customer connection and its three adapters are shared state: they point at the
' import file or the export copy, and they must be set before any grid load or deletion uses them.
Imports Devart.Data.SQLite
Imports Devart.Common
Imports System.IO

Public Class Popup_RezepturenImportExport

    ''' <summary>
    ''' Replaced by the connection passed to the constructor, and gConfigProductAdapter is pointed
    ''' at it.
    ''' </summary>
    Private gConfigProdG3Conn As SQLiteConnection = New SQLiteConnection
    ''' <summary>
    ''' Points at the database being imported from or at the exported copy, and all three customer
    ''' adapters share it.
    ''' </summary>
    Private gCustomerProdG3Conn As SQLiteConnection = New SQLiteConnection

    Private gConfigProductAdapter As DataSet_ProdukteTableAdapters.T_ProductTableAdapter = New DataSet_ProdukteTableAdapters.T_ProductTableAdapter
    Private gCustomerProductAdapter As DataSet_ProdukteTableAdapters.T_ProductTableAdapter = New DataSet_ProdukteTableAdapters.T_ProductTableAdapter
    Private gCustomerDosageAdapter As DataSet_ProdukteTableAdapters.T_DosageTableAdapter = New DataSet_ProdukteTableAdapters.T_DosageTableAdapter
    Private gCustomerProdseqAdapter As DataSet_ProdukteTableAdapters.T_ProdSequenceTableAdapter = New DataSet_ProdukteTableAdapters.T_ProdSequenceTableAdapter

    Private Sub Button_Abbrechen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Abbrechen.Click
        Me.Close()
    End Sub

    Private Sub Button_Speichern_Click(sender As System.Object, e As System.EventArgs) Handles Button_Speichern.Click

        If IsImport Then
            Dim ProdNb As Integer
            ' With no row selected, only a hint is shown and the form stays open.
            If DataGridProduktlistePopup.SelectedRows.Count > 0 Then
                ' Raises the event once per selected row, in grid order; rows whose product number
                ' cell is empty or not an integer are skipped silently.
                For Each row As DataGridViewRow In DataGridProduktlistePopup.Rows
                    If row.Selected Then
                        If Integer.TryParse(row.Cells("PROPU_ProdNb").Value?.ToString(), ProdNb) Then
                            RaiseEvent InsertOrUpdateProduct(ProdNb, gCustomerProdG3Conn, gCustomerProductAdapter)
                        End If
                    End If
                Next

                ' Each handler has finished before the next row is handled, since RaiseEvent calls
                ' handlers synchronously.
                Me.Close()
            Else
                MsgBox(gKonfTexteTable.Rows.Item(324)(gLangString).ToString(), MsgBoxStyle.Information, gKonfTexteTable.Rows.Item(152)(gLangString).ToString())
            End If
        Else
            Dim productTable As DataTable

            Dim UsedOptions As HashSet(Of Integer) = New HashSet(Of Integer)()
            Dim ProdNb As Integer
            Dim OptionProdNb As Integer
            Dim i_key As Integer

            Dim saveDialog As SaveFileDialog = New SaveFileDialog()

            If DataGridProduktlistePopup.SelectedRows.Count > 0 Then

                saveDialog.Title = gKonfTexteTable.Rows.Item(32)(gLangString).ToString()
                saveDialog.Filter = "Database Files (*.db)|*.db"
                saveDialog.DefaultExt = "db"
                saveDialog.FileName = "CustomerProdG3"
                ' Cancelling the save dialog leaves the form open, and nothing is written.
                If saveDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

                    ' Pooled connections are released first, so none of them still holds a
                    ' database file open while it is copied over.
                    SQLiteConnection.ClearAllPools(True)
                    ' The export always starts from a full copy of the local product database,
                    ' overwriting any existing file; the loops below then remove what was not
                    ' chosen.
                    File.Copy(gDataPath & "Datenbanken\ProdG3.db", saveDialog.FileName, True)

                    ' From here on the customer adapters read and delete in the copy, not in the
                    ' local database.
                    gCustomerProdG3Conn.ConnectionString = "DataSource=" + saveDialog.FileName
                    gCustomerProductAdapter.Connection = gCustomerProdG3Conn
                    gCustomerDosageAdapter.Connection = gCustomerProdG3Conn
                    gCustomerProdseqAdapter.Connection = gCustomerProdG3Conn

                    ' The options of all selected products are collected before any deletion;
                    ' otherwise an unselected option product listed earlier in the grid would be
                    ' removed before the product using it is reached. Only direct options are
                    ' collected, and an option's own option is not followed. For example, if
                    ' selected product 4 has OptionProdNb 7, unselected product 7 survives in the
                    ' copy.
                    For Each row As DataGridViewRow In DataGridProduktlistePopup.Rows
                        If row.Selected Then
                            If Integer.TryParse(row.Cells("PROPU_ProdNb").Value?.ToString(), ProdNb) Then
                                productTable = gCustomerProductAdapter.GetRowByProdNb(ProdNb)

                                If (productTable.Rows.Count > 0) Then
                                    If Integer.TryParse(productTable.Rows(0)("OptionProdNb").ToString(), OptionProdNb) Then
                                        UsedOptions.Add(OptionProdNb)
                                    End If
                                End If
                            End If
                        End If
                    Next

                    ' Nicht ausgewählte Rezepturen löschen, die nicht als Option verwendet werden
                    For Each row As DataGridViewRow In DataGridProduktlistePopup.Rows
                        If Not row.Selected Then
                            If Integer.TryParse(row.Cells("PROPU_ProdNb").Value?.ToString(), ProdNb) Then
                                ' Deletion happens only when both cells parse, so rows whose key
                                ' cell does not parse stay in the copy.
                                If Integer.TryParse(row.Cells("PROPU_Key").Value?.ToString(), i_key) Then
                                    If Not UsedOptions.Contains(ProdNb) Then
                                        fDelete_Product(ProdNb, i_key, gCustomerProductAdapter, gCustomerDosageAdapter, gCustomerProdseqAdapter)
                                    End If
                                End If
                            End If
                        End If
                    Next
                    ' VACUUM rebuilds the file so the space freed by the deletions is reclaimed;
                    ' the connection is opened explicitly for this command.
                    gCustomerProdG3Conn.Open()
                    Dim cmd_vac As SQLiteCommand = New SQLiteCommand("VACUUM;", gCustomerProdG3Conn)
                    cmd_vac.ExecuteNonQuery()
                    gCustomerProdG3Conn.Close()
                    ' Released again so the exported file is not held by a pooled connection after
                    ' the form closes.
                    SQLiteConnection.ClearAllPools(True)
                    Me.Close()
                End If
            Else
                MsgBox(gKonfTexteTable.Rows.Item(323)(gLangString).ToString(), MsgBoxStyle.Information, gKonfTexteTable.Rows.Item(152)(gLangString).ToString())
            End If
        End If
    End Sub

    Sub New(ByVal setImportPopup As Boolean, ByRef connProdG3 As SQLiteConnection, ByRef productAdapter As DataSet_ProdukteTableAdapters.T_ProductTableAdapter)

        Dim openDialog As OpenFileDialog = New OpenFileDialog()

        InitializeComponent()

        ' Must be set before fLoad_Texte and the branch below, which both read it.
        IsImport = setImportPopup

        gConfigProdG3Conn = connProdG3
        gConfigProductAdapter.Connection = gConfigProdG3Conn

        If (IsImport) Then

            openDialog.Title = gKonfTexteTable.Rows.Item(322)(gLangString).ToString()
            openDialog.Filter = "Database Files (*.db)|*.db"

            If openDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

                gCustomerProdG3Conn.ConnectionString = "DataSource=" + openDialog.FileName

                gCustomerProductAdapter.Connection = gCustomerProdG3Conn
                gCustomerDosageAdapter.Connection = gCustomerProdG3Conn
                gCustomerProdseqAdapter.Connection = gCustomerProdG3Conn

                fLoad_Texte()

                ' If the chosen file cannot be read as a product database, the load throws and an
                ' error is shown; the grid stays unbound, because binding happens only after the
                ' whole table is built.
                Try
                    fLoad_ProdukteTabellePopup(gCustomerProdG3Conn, gCustomerProductAdapter)
                Catch
                    MsgBox(gKonfTexteTable.Rows.Item(327)(gLangString).ToString(), MsgBoxStyle.Critical, gKonfTexteTable.Rows.Item(158)(gLangString).ToString())
                End Try

            Else
                Me.Close()
            End If

        Else

            fLoad_Texte()
            ' Export lists the products of the passed configuration connection.
            fLoad_ProdukteTabellePopup(gConfigProdG3Conn, gConfigProductAdapter)
        End If

    End Sub

    Public Property IsImport As Boolean

    ''' <summary>
    ''' Sets captions from the localized text table by fixed row indices. Button, title and group
    ''' box texts depend on IsImport; column headers do not.
    ''' </summary>
    Sub fLoad_Texte()

        If (IsImport) Then
            Button_Speichern.Text = gKonfTexteTable.Rows.Item(326)(gLangString).ToString()
            Me.Text = gKonfTexteTable.Rows.Item(318)(gLangString).ToString()

            GroupBox_RezepturenImportExport.Text = gKonfTexteTable.Rows.Item(320)(gLangString).ToString()
        Else
            Button_Speichern.Text = gKonfTexteTable.Rows.Item(325)(gLangString).ToString()
            Me.Text = gKonfTexteTable.Rows.Item(319)(gLangString).ToString()

            GroupBox_RezepturenImportExport.Text = gKonfTexteTable.Rows.Item(321)(gLangString).ToString()
        End If

        DataGridProduktlistePopup.Columns.Item("PROPU_Key").HeaderText = gKonfTexteTable.Rows.Item(21)(gLangString).ToString()
        DataGridProduktlistePopup.Columns.Item("PROPU_Produkt").HeaderText = gKonfTexteTable.Rows.Item(48)(gLangString).ToString()
        DataGridProduktlistePopup.Columns.Item("PROPU_Typ").HeaderText = gKonfTexteTable.Rows.Item(39)(gLangString).ToString()
        DataGridProduktlistePopup.Columns.Item("PROPU_Klasse").HeaderText = gKonfTexteTable.Rows.Item(40)(gLangString).ToString()
        DataGridProduktlistePopup.Columns.Item("PROPU_Option").HeaderText = gKonfTexteTable.Rows.Item(70)(gLangString).ToString()

        Button_Abbrechen.Text = gKonfTexteTable.Rows.Item(112)(gLangString).ToString()

    End Sub

    ''' <summary>
    ''' Builds an in-memory table with one row per product from the given database and binds it to
    ''' the grid. fGetAlleProdukte fills tmpProdList, which has 256 slots, with product numbers. Its
    ''' return value minus one is the last index, so a return of 3 fills rows 0 to 2 with keys 1 to
    ''' 3. Each product is then looked up on its own through the passed adapter. Always returns 1.
    ''' </summary>
    Function fLoad_ProdukteTabellePopup(ByRef lConnProdG3 As Devart.Data.SQLite.SQLiteConnection, ByRef lProductAdapter As DataSet_ProdukteTableAdapters.T_ProductTableAdapter) As Integer

        ' Lädt die Produktedatenbank in die Datagridansicht "Produktliste"
        ' Variablen
        Dim typnb As Integer
        Dim klassenb As Integer
        Dim produktoptionnb As Integer
        Dim produktnb As Integer
        Dim count, active_count As Integer

        Dim tmpProdList As Integer() = New Integer(255) {}
        Dim produkttabelle As DataTable = New DataTable()
        Dim datensatzprodukt As DataSet_Produkte.T_ProductDataTable = New DataSet_Produkte.T_ProductDataTable()

        Dim ProdList As DataView = New DataView()

        ' Struktur erzeugen
        produkttabelle.Columns.Add("PRO_Key", GetType(Integer))
        produkttabelle.Columns.Add("PRO_ProdNb", GetType(Integer))
        produkttabelle.Columns.Add("PRO_Produkt", Type.GetType("System.String"))
        produkttabelle.Columns.Add("PRO_Klasse", Type.GetType("System.String"))
        produkttabelle.Columns.Add("PRO_Typ", Type.GetType("System.String"))
        produkttabelle.Columns.Add("PRO_Option", Type.GetType("System.String"))

        ' Tabelle Produkt füllen
        active_count = Functions.fGetAlleProdukte(tmpProdList, lConnProdG3, False) - 1

        For count = 0 To active_count

            produktnb = tmpProdList(count)
            datensatzprodukt = lProductAdapter.GetRowByProdNb(produktnb)

            ' Expects a row for each listed product number; Typ and Klasse index the gsTyp and
            ' gsKlasse name arrays used below.
            typnb = CInt(datensatzprodukt.Rows(0).Item("Typ"))
            klassenb = CInt(datensatzprodukt.Rows(0).Item("Klasse"))
            produktoptionnb = CInt(datensatzprodukt.Rows(0).Item("OptionProdNb"))
            produkttabelle.Rows.Add()
            ' The row just added sits at index count, because the table starts empty and gains
            ' exactly one row per iteration.
            With produkttabelle.Rows(count)
                .BeginEdit()
                .Item("PRO_Key") = count + 1
                .Item("PRO_ProdNb") = produktnb

                ' The name column is picked by the current language and stored as bytes, which are
                ' decoded with the system default encoding; a null name leaves the cell empty.
                If Not IsDBNull(datensatzprodukt.Rows(0).Item(gLangString)) Then
                    .Item("PRO_Produkt") = System.Text.Encoding.Default.GetString(datensatzprodukt.Rows(0).Item(gLangString))
                End If
                .Item("PRO_Klasse") = gsKlasse(klassenb)
                .Item("PRO_Typ") = gsTyp(typnb)
                ' OptionProdNb 0 means the product has no option; otherwise the option product's
                ' name is fetched with a second lookup.
                If produktoptionnb = 0 Then
                    .Item("PRO_Option") = ""
                Else
                    Dim optionName As Object = lProductAdapter.GetRowByProdNb(produktoptionnb).Rows(0).Item(gLangString)
                    If Not IsDBNull(optionName) Then
                        .Item("PRO_Option") = System.Text.Encoding.Default.GetString(optionName)
                    End If

                End If

                .EndEdit()
            End With
        Next

        produkttabelle.TableName = "ProduktListe"

        ProdList.Table = produkttabelle
        DataGridProduktlistePopup.DataSource = ProdList

        If (DataGridProduktlistePopup.Rows.Count > 0) Then

            ' Restores the previously marked row. If that row no longer exists, the first row is
            ' used instead: a marked row of 5 with only 3 rows becomes 0.
            If gProdDefUpdateTab_MarkedRow >= DataGridProduktlistePopup.Rows.Count Then
                gProdDefUpdateTab_MarkedRow = 0
            End If

            DataGridProduktlistePopup.CurrentCell = DataGridProduktlistePopup.Rows(gProdDefUpdateTab_MarkedRow).Cells("PROPU_Key")

        End If

        Return 1
    End Function

    ''' <summary>
    ''' Removes a product from the adapters' database along with its dosage and production sequence
    ''' rows, deleting the product row first.
    ''' </summary>
    Sub fDelete_Product(ProdNb As Integer, Key As Integer, ByRef lProductAdapter As DataSet_ProdukteTableAdapters.T_ProductTableAdapter, ByRef lDosageAdapter As DataSet_ProdukteTableAdapters.T_DosageTableAdapter, ByRef lProdseqAdapter As DataSet_ProdukteTableAdapters.T_ProdSequenceTableAdapter)

        lProductAdapter.DeleteByProdNb(ProdNb)

        lDosageAdapter.DeleteRowsByProdNb(ProdNb)

        lProdseqAdapter.DeleteRowsByProdNb(ProdNb)

    End Sub

    ''' <summary>
    ''' Raised once per selected product on import; the handler receives the connection and product
    ''' adapter of the import file.
    ''' </summary>
    Public Event InsertOrUpdateProduct(ProdNb As Integer, lprodG3Conn As SQLiteConnection, lProductAdapter As DataSet_ProdukteTableAdapters.T_ProductTableAdapter)


End Class
