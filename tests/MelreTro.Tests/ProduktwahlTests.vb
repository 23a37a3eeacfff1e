' The customer jobs' parts that run without WPF: a product button's data built from the touch
' layout (Produktwahl_Daten, as Uebersicht_Daten builds it for each page place), its price and its
' texts per language, the keypad's direct numbers, and the selection sent to the machine stand-in,
' which answers with a preparation.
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
        End Using
    End Sub

    ''' <summary>
    ''' Product choice and preparation: a direct button's selection goes out as Grafik_Automat.Direktwahl_Clicked
    ''' sends it; the machine prepares and reports the preparation states.
    ''' </summary>
    <Fact>
    Sub Direktwahl_startet_die_Zubereitung()
        Using d As New Datenordner(), m As New Maschine()
            d.DatenbankenAnlegen()
            Dim kaffee As Produktwahl_Daten = Seite(1)(0)
            Dim t As Telnet = m.Verbinden()
            Dim wahl As Direktwahl_Daten = kaffee.Produkt_Data(1)
            t.TXTastIndex = kaffee.TastIndex
            t.TXProdNb = wahl.ProdNb
            t.TXMuehle = wahl.Muehle
            t.TXISternKaffee = wahl.ISternKaffee
            t.TXZaehler = wahl.Zaehler
            t.TXPortionen = wahl.Portionen
            t.TXMilch = wahl.Milch
            t.TXKaffee = wahl.Kaffee
            t.TXPriceNb = kaffee.PriceNb
            ' Sugar only for a product that doses it (coffee does not; milk coffee doses milk).
            Assert.False(CheckZutat(Defines.eZutaten.Zucker, wahl.ProdNb))
            Assert.True(CheckZutat(Defines.eZutaten.Milch, 2))
            t.TXZucker = If(CheckZutat(Defines.eZutaten.Zucker, wahl.ProdNb), wahl.Zucker, 0)
            t.TXOptionen = Telnet.eTouchOptions.Normal
            t.TXTouchEvent += Telnet.eTouchEvent.VendGo
            Assert.True(m.Gesehen("Touch: MenuState=0 Event=1 ProdNb=1 TastIndex=0 Zucker=0 Milch=100 Kaffee=100 Portionen=1 Muehle=0 ISternKaffee=0 Zaehler=1 PriceNb=1 Optionen=0"),
                        String.Join(" | ", m.Zeilen()))
            Assert.True(Warten(Function() t.RXCPUMainState = Telnet.eCPUMainState.Zubereitung AndAlso t.RXPrepState = Telnet.ePrepState.ZubereitungLaeuft))
            Assert.True(Warten(Function() t.RXPrepState = Telnet.ePrepState.GetraenkEntnehmen))
            Assert.True(Warten(Function() t.RXCPUMainState = Telnet.eCPUMainState.Ready AndAlso t.RXPrepState = Telnet.ePrepState.Idle))
        End Using
    End Sub

    ''' <summary>
    ''' Keypad selection: a direct number decodes to page, place and selection (Grafik_Automat.KeypadProductClicked);
    ''' a number with no product goes out as product 0.
    ''' </summary>
    <Fact>
    Sub Tastenfeld_waehlt_ueber_die_Direktnummer()
        Using d As New Datenordner(), m As New Maschine()
            d.DatenbankenAnlegen()
            Dim siteNb, placeNb, wahlNb As Integer
            Dim becher As Produktwahl_Daten.eBecherTyp
            ' Standard layout (parameters 80 and 108): medium cups, numbers 100 to 499.
            Dim nummer As Integer = fGetDirektNb(2, 3, 4, Produktwahl_Daten.eBecherTyp.Medium)
            Assert.Equal(213, nummer)
            Assert.True(fGetSitePlaceWahlNb(siteNb, placeNb, wahlNb, becher, nummer, 2))
            Assert.Equal({2, 3, 4}, {siteNb, placeNb, wahlNb})
            Assert.Equal(Produktwahl_Daten.eBecherTyp.Medium, becher)
            Assert.False(fGetSitePlaceWahlNb(siteNb, placeNb, wahlNb, becher, 301, 2))

            Dim t As Telnet = m.Verbinden()
            Assert.True(fGetSitePlaceWahlNb(siteNb, placeNb, wahlNb, becher, 106, 2))
            Dim platz As Produktwahl_Daten = Seite(siteNb).First(Function(p) p.PlaceNb = placeNb)
            Dim wahl As Direktwahl_Daten = platz.Produkt_Data(wahlNb - 1)
            Assert.Equal(wahlNb, wahl.WahlNb)
            t.TXTastIndex = platz.TastIndex
            t.TXProdNb = wahl.ProdNb
            t.TXPriceNb = platz.PriceNb
            t.TXOptionen = Telnet.eTouchOptions.NoCup
            t.TXTouchEvent += Telnet.eTouchEvent.VendGo
            Assert.True(m.Gesehen("Touch: MenuState=0 Event=1 ProdNb=" & wahl.ProdNb & " TastIndex=" & platz.TastIndex))
            Assert.True(Warten(Function() t.RXCPUMainState = Telnet.eCPUMainState.Ready AndAlso t.RXPrepState = Telnet.ePrepState.Idle, 15))

            ' Unknown number: product 0 with VendGo.
            t.TXProdNb = 0
            t.TXTouchEvent += Telnet.eTouchEvent.VendGo
            Assert.True(m.Gesehen("Touch: MenuState=0 Event=1 ProdNb=0 "))
        End Using
    End Sub

End Class
