' The table adapters of the first commit, driven through the Devart stand-in against databases the tests write.
Imports BrineTix
Imports BrineTix.DataSet_BrauG3TableAdapters
Imports BrineTix.DataSet_KonfiguratorTableAdapters
Imports BrineTix.DataSet_ProdukteTableAdapters

''' <summary>
''' Each test asks NeueDatenbank for a database by name, hands Verbindung(db) to every adapter it
''' creates, and checks the results with Sql, which returns a row's columns joined by "|".
''' </summary>
Public Class DatenzugriffTests

    <Fact>
    Public Sub Adapter_liest_fuegt_ein_aendert_Zeile_mit_NULL_optimistisch_und_loescht()
        Dim db As String = NeueDatenbank("Konfigurator")
        ' Text_4 of row 1 is emptied first, so the update at 211 has to find a row whose original
        ' Text_4 is NULL. The count of 2 shows that it did.
        Sql(db, "UPDATE T_ParVals SET Text_4 = NULL WHERE ""Key"" = 1")
        Dim adapter As New T_ParValsTableAdapter With {.Connection = Verbindung(db)}

        Dim tabelle As DataSet_Konfigurator.T_ParValsDataTable = adapter.GetData()
        ' The count is taken before the insert, so the check at 213 expects exactly one more row.
        Dim anzahl As Integer = tabelle.Count
        Dim zeile As DataSet_Konfigurator.T_ParValsRow = tabelle.FindByKey(1)
        Assert.True(zeile.IsText_4Null())
        zeile.Text_1 = "geändert"
        Dim neu As DataSet_Konfigurator.T_ParValsRow = tabelle.NewT_ParValsRow()
        neu.Key = 9000 : neu.ParNb = 999 : neu.Val = 7 : neu.Text_1 = "neu"
        tabelle.AddT_ParValsRow(neu)
        ' Update returns the number of rows it wrote: the changed row with Key 1 plus the added
        ' row with Key 9000 gives 2.
        Assert.Equal(2, adapter.Update(tabelle))
        Assert.Equal("geändert", Sql(db, "SELECT Text_1 FROM T_ParVals WHERE ""Key"" = 1"))
        Assert.Equal(CStr(anzahl + 1), Sql(db, "SELECT COUNT(*) FROM T_ParVals"))

        ' A row changed behind the adapter's back is refused by the optimistic check.
        Sql(db, "UPDATE T_ParVals SET Val = 42 WHERE ""Key"" = 1")
        zeile.Text_2 = "zu spät"
        ' The row's original Val is still the value read at 203, but the database now holds 42.
        ' The optimistic UPDATE therefore matches no row, and the adapter raises
        ' DBConcurrencyException.
        Assert.Throws(Of DBConcurrencyException)(Sub() adapter.Update(zeile))

        neu.Delete()
        ' Only rows in Deleted state are passed. zeile, still modified after the refused update,
        ' is left out, so exactly one row is written.
        Assert.Equal(1, adapter.Update(tabelle.Select("", "", DataViewRowState.Deleted)))
        Assert.Equal("0", Sql(db, "SELECT COUNT(*) FROM T_ParVals WHERE ""Key"" = 9000"))
    End Sub

    <Fact>
    Public Sub BrauG3_Parameter_und_Muenzen_lesen_und_aendern()
        Dim db As String = NeueDatenbank("BrauG3")
        Dim par As New T_ParTableAdapter With {.Connection = Verbindung(db)}
        ' The old value is read rather than assumed, so the test holds for any seeded value of
        ' parameter 65.
        Dim alt As Long = par.GetRowByParNb(65)(0).ParVal
        ' A result of 1 means exactly one parameter row carries ParNb 65.
        Assert.Equal(1, par.UpdateParValByParNb(alt + 1, 65))
        Assert.Equal(alt + 1, par.GetRowByParNb(65)(0).ParVal)

        Dim coins As New T_CoinsTableAdapter With {.Connection = Verbindung(db)}
        Assert.Equal(8, coins.GetData().Count)
        Assert.Equal(1, coins.UpdateCoinValByCoinNb(175, 3))
        ' Rows(2) is the third coin. The check relies on GetData returning the 8 coins in CoinNb
        ' order, starting at 1.
        Assert.Equal(175L, CLng(coins.GetData().Rows(2)("CoinVal")))
    End Sub

    <Fact>
    Public Sub Konfigurator_Texte_laden_und_Sprache_und_Login_speichern()
        Dim db As String = NeueDatenbank("Konfigurator")
        Dim texte As New T_KonfTexteTableAdapter With {.Connection = Verbindung(db)}
        Dim tabelle As DataTable = texte.GetData()
        ' Row index 192 holding TextNb 192 is what lets KonfText(n) read a text by its number as a
        ' row index.
        Assert.True(tabelle.Rows.Count >= 332)
        Assert.Equal(192L, CLng(tabelle.Rows(192)("TextNb")))

        Dim prop As New T_Konfigurator_PropertyTableAdapter With {.Connection = Verbindung(db)}
        ' Each property update returns 1 because the property table has one row, which is read
        ' back through Rows(0).
        Assert.Equal(1, prop.UpdateLanguage(2))
        Assert.Equal(1, prop.UpdateLogin(Defines.eLogin.Kunde))
        Dim zeile As DataRow = prop.GetData().Rows(0)
        Assert.Equal(2L, CLng(zeile("Language")))
        Assert.Equal(CLng(Defines.eLogin.Kunde), CLng(zeile("Login")))
    End Sub

    <Fact>
    Public Sub Produkt_mit_Dosierung_und_Schritten_einfuegen_lesen_und_loeschen()
        Dim db As String = NeueDatenbank("ProdG3")
        Dim produkte As New T_ProductTableAdapter With {.Connection = Verbindung(db)}
        Dim dosierungen As New T_DosageTableAdapter With {.Connection = Verbindung(db)}
        Dim schritte As New T_ProdSequenceTableAdapter With {.Connection = Verbindung(db)}
        ' The product texts are byte columns, so the name is encoded with Encoding.Default here
        ' and decoded the same way at 271.
        Dim name As Byte() = System.Text.Encoding.Default.GetBytes("Tee")

        ' The new keys are one past each table's largest, so they cannot collide with seeded rows.
        Dim prodKey As Long = CLng(produkte.GetMaxKey()) + 1
        Dim dosKey As Long = CLng(dosierungen.GetMaxKey()) + 1
        Dim seqKey As Long = CLng(schritte.GetMaxKey()) + 1
        produkte.InsertRow(prodKey, 77, 0, 0, name, name, name, name, name, 0, name)
        dosierungen.InsertRow(dosKey, 77, 1, "Tee normal", "01.01.24", "12:00:00", "C1.00", 1, 1, 1, 1, False, seqKey, 2, 1, 0, 0, 0)
        ' These are two steps of product 77, dosage 1, with durations 50 and 80. The index (1) at
        ' 274 expects them back in key order.
        schritte.InsertRow(seqKey, 77, 1, 0, 0, 0, 0, 0, 50, 1, 1, 2, 0, 0, 0, 0)
        schritte.InsertRow(seqKey + 1, 77, 1, 0, 0, 0, 0, 10, 80, 2, 1, 0, 0, 0, 0, 0)

        Assert.Equal("Tee", System.Text.Encoding.Default.GetString(produkte.GetRowByProdNb(77)(0).Text_1))
        Assert.Equal("Tee normal", dosierungen.GetRowByProdNbAndDosNb(77, 1)(0).Beschreibung)
        Assert.Equal(2L, schritte.GetCountOfRowsByProdNb(77).Value)
        Assert.Equal(80L, schritte.GetRowsByProdNbAndDosNb(77, 1)(1).Duration)

        ' The counts deleted equal the rows inserted: 2 steps and 1 dosage.
        Assert.Equal(2, schritte.DeleteRowsByProdNb(77))
        Assert.Equal(1, dosierungen.DeleteRowsByProdNb(77))
        Assert.Equal(0L, schritte.GetCountOfRowsByProdNb(77).Value)
        Assert.Equal(0, dosierungen.GetRowsByProdNb(77).Count)
    End Sub

End Class
