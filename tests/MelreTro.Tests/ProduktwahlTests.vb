' The customer jobs' parts that run without WPF: a product button's data built from the touch
' layout (Produktwahl_Daten, as Uebersicht_Daten builds it for each page place), its price and its
' texts per language, the sugar offer, and the keypad's direct numbers. Sending the selection
' (Grafik_Automat.Direktwahl_Clicked, KeypadProductClicked) is WPF; Telnet's reply is in TelnetTests.
Public Class ProduktwahlTests

    ''' <summary>The page's places with a text, as Grafik_Automat.LoadDatabase / Uebersicht_Daten build them.</summary>
    Private Function Seite(siteNb As Integer) As List(Of Produktwahl_Daten)
        Dim layout As DataSet_BrauG3.T_Touch_LayoutDataTable = New DataSet_BrauG3TableAdapters.T_Touch_LayoutTableAdapter().GetRowsBySiteNb(siteNb)
        Dim plaetze As New List(Of Produktwahl_Daten)
        For i As Integer = 0 To 19
            If Not IsDBNull(layout.Rows(i).Item(gLangString)) AndAlso Text.Encoding.Default.GetString(layout.Rows(i).Item(gLangString)) <> "" Then
                plaetze.Add(New Produktwahl_Daten(layout(i)))
            End If
        Next
        Return plaetze
    End Function

    ''' <summary>Product pages and choice, language switch: the button data, its price and texts.</summary>
    <Fact>
    Sub Produktseite_Preis_und_Sprachwechsel()
        Using d As New Datenordner()
            d.DatenbankenAnlegen()
            gPreisliste = Defines.ePriceListe.Bar
            Dim seite1 As List(Of Produktwahl_Daten) = Seite(1)
            Assert.Equal(4, seite1.Count)
            Dim kaffee As Produktwahl_Daten = seite1(0)
            Assert.Equal("Kaffee", kaffee.Text)
            Assert.Equal(1, kaffee.PriceNb)
            Assert.Equal(2, kaffee.Anzahl_Direktwahl)
            Assert.Equal(3, kaffee.Anzahl_Vorwahl)
            Assert.Equal(Produktwahl_Daten.eBecherTyp.Medium, kaffee.BecherTyp)
            Assert.Equal(1, kaffee.Produkt_Data(0).ProdNb)
            Assert.Equal(Format(1.5, "0.00"), fGetPreisString(kaffee, False))
            ' With sugar charge (parameter 111) as the price on the start button.
            Assert.Equal(Format(1.6, "0.00"), fGetPreisString(kaffee, True))
            Assert.Equal("Stark", kaffee.Produkt_Data(1).Text)

            ' Language switch (Grafik_Footer French -> Grafik_Automat.ReloadTexte): gLangString Text_2.
            gLangString = "Text_2"
            kaffee.ReloadTexte()
            Assert.Equal("Café", kaffee.Text)
            Assert.Equal("Fort", kaffee.Produkt_Data(1).Text)
            Assert.Equal("Texte 24", RTrim(fGetText(24)))

            ' An empty first direct choice before a filled one: the switch reaches the filled one.
            Sql(Echt(gDataPath & "Datenbanken\BrauG3.db"), "UPDATE T_Touch_Direktwahl SET ProdNb = 0 WHERE SiteNb = 1 AND PlaceNb = 1 AND WahlNb = 1")
            gLangString = "Text_1"
            Dim luecke As Produktwahl_Daten = Seite(1)(0)
            Assert.Equal("Stark", luecke.Produkt_Data(1).Text)
            gLangString = "Text_2"
            luecke.ReloadTexte()
            Assert.Equal("Fort", luecke.Produkt_Data(1).Text)
        End Using
    End Sub

    ''' <summary>Sugar is offered only for a product whose recipe doses it (CheckZutat, as Grafik_Automat.Direktwahl_Clicked asks).</summary>
    <Fact>
    Sub Zucker_nur_fuer_Produkte_die_ihn_dosieren()
        Using d As New Datenordner()
            d.DatenbankenAnlegen()
            Assert.False(CheckZutat(Defines.eZutaten.Zucker, 1))
            Assert.True(CheckZutat(Defines.eZutaten.Milch, 2))
        End Using
    End Sub

    ''' <summary>
    ''' Keypad selection: a direct number decodes to page, place and selection (Grafik_Automat.KeypadProductClicked)
    ''' and back; a number on a page that does not exist is refused.
    ''' </summary>
    <Fact>
    Sub Tastenfeld_waehlt_ueber_die_Direktnummer()
        Using d As New Datenordner()
            d.DatenbankenAnlegen()
            Dim siteNb, placeNb, wahlNb As Integer
            Dim becher As Produktwahl_Daten.eBecherTyp
            ' Standard layout (parameters 80 and 108): medium cups, numbers 100 to 499.
            Assert.Equal(213, fGetDirektNb(2, 3, 4, Produktwahl_Daten.eBecherTyp.Medium))
            Assert.True(fGetSitePlaceWahlNb(siteNb, placeNb, wahlNb, becher, 213, 2))
            Assert.Equal({2, 3, 4}, {siteNb, placeNb, wahlNb})
            Assert.Equal(Produktwahl_Daten.eBecherTyp.Medium, becher)
            Assert.False(fGetSitePlaceWahlNb(siteNb, placeNb, wahlNb, becher, 301, 2))
        End Using
    End Sub

End Class
