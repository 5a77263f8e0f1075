' Kurze Beispiele für die Bibliotheken 007_Spesen, 009_Rechnung, 013_Beispiele und 014_Beispiele.
Module Start

    ''' <summary>
    ''' Runs the four library examples in turn, each writing its result lines to the console.
    ''' </summary>
    Sub Main()
        ' UTF-8 without a byte order mark, so umlauts such as in Empfänger print correctly and the
        ' output starts with no BOM bytes.
        Console.OutputEncoding = New System.Text.UTF8Encoding(False)
        ' 007: Spesen einer Dienstreise von Montag 7:30 bis Mittwoch 18:00.
        Dim beginn As New Date(2008, 3, 3, 7, 30, 0)
        Dim ende As New Date(2008, 3, 5, 18, 0, 0)
        ' {0:g} formats both times as short date and time in the current culture; the getSpesen
        ' result is printed as it comes.
        Console.WriteLine("007 Spesen {0:g} bis {1:g}: {2} Euro", beginn, ende, Spesen.CSpesen.getSpesen(beginn, ende))

        ' 009: eine Rechnungszeile und ein Kunde mit Bestellung, als XML.
        Dim rechnung As New Rechnung.NordwindDataSet
        rechnung.Rechnungen.AddRechnungenRow("Karl Berger", "Hafenstr. 4", "Kiel", "24103", "BERGK", New Date(2008, 2, 1), "Berger Feinkost", "Hafenstr. 4", "Kiel", "24103", 7, 12.5D, 3, "Kieler Sprotten")
        ' {2:C} formats the unit price as currency in the current culture.
        Console.WriteLine("009 Rechnung: {0} x {1} zu {2:C}", rechnung.Rechnungen(0).Anzahl, rechnung.Rechnungen(0).Artikelname, rechnung.Rechnungen(0).Einzelpreis)
        Dim sub1 As New SubReport.NordwindDataSet
        sub1.Kunden.AddKundenRow("BERGK", "Berger Feinkost", "Karl Berger", "Inhaber", "Hafenstr. 4", "Kiel", Nothing, "24103", "Deutschland", "0431-1234", Nothing)
        ' This dataset's Add method takes the customer code and plain numbers, not parent rows.
        ' That is why the customer is then looked up with FindByKundenCode(b.KundenCode).
        Dim b = sub1.Bestellungen.AddBestellungenRow("BERGK", 3, New Date(2008, 2, 1), New Date(2008, 2, 15), New Date(2008, 2, 4), 1, 8.5D, "Karl Berger", "Hafenstr. 4", "Kiel", Nothing, "24103", "Deutschland")
        Console.WriteLine("009 SubReport: Bestellung {0} von {1}", b.BestellNr, sub1.Kunden.FindByKundenCode(b.KundenCode).Firma)
        Dim kopie As New SubReport.NordwindDataSet
        ' GetXml gives the data without a schema; kopie is the same typed dataset, so it already
        ' has the tables, and the order can be found again by its BestellNr.
        kopie.ReadXml(New IO.StringReader(sub1.GetXml()))
        Console.WriteLine("009 SubReport aus XML gelesen: Bestellung {0} nach {1}", kopie.Bestellungen.FindByBestellNr(b.BestellNr).BestellNr, kopie.Bestellungen.FindByBestellNr(b.BestellNr).Ort)

        ' 013: Bestellung mit Kunde, Artikel und Bestelldetails über die Beziehungen.
        Dim ds As New Beispiele.DatenDataSet
        Dim kunde = ds.Kunden.AddKundenRow("BERGK", "Berger Feinkost", "Karl Berger", "Inhaber", "Hafenstr. 4", "Kiel", Nothing, "24103", "Deutschland", "0431-1234", Nothing)
        ' Nothing is passed for employee and shipper, and later for the supplier, so those links
        ' stay empty; only the customer and category links are set.
        Dim best = ds.Bestellungen.AddBestellungenRow(kunde, Nothing, New Date(2008, 2, 1), New Date(2008, 2, 15), New Date(2008, 2, 4), Nothing, 8.5D, "Karl Berger", "Hafenstr. 4", "Kiel", Nothing, "24103", "Deutschland")
        Dim kat = ds.Kategorien.AddKategorienRow("Fischprodukte", "Fisch und Meeresfrüchte", Nothing)
        Dim artikel = ds.Artikel.AddArtikelRow("Kieler Sprotten", Nothing, kat, "10 Dosen", 12.5D, 30, 0, 5, False)
        ds.Bestelldetails.AddBestelldetailsRow(best, artikel, 12.5D, 3, 0)
        ' Goes from customer to its one order to its details; Single throws unless the customer
        ' has exactly one order.
        For Each d In ds.Kunden.FindByKundenCode("BERGK").GetBestellungenRows.Single.GetBestelldetailsRows
            Console.WriteLine("013 DatenDataSet: Bestellung {0} von {1}: {2} x {3} ({4})", d.BestellNr, d.BestellungenRow.KundenRow.Firma, d.Anzahl, d.ArtikelRow.Artikelname, d.ArtikelRow.KategorienRow.Kategoriename)
        Next

        ' 014: Daten2 mit einer Zeile der Rechnungsabfrage.
        Dim d2 As New Beispiele.Daten2
        d2.RechnungsAbfrage.AddRechnungsAbfrageRow("Kieler Sprotten", "BERGK", New Date(2008, 2, 4), "Karl Berger", "Hafenstr. 4", "Kiel", "24103", 7, 12.5D, 3)
        ' Count is 1 here, since one row was added.
        Console.WriteLine("014 Daten2: {0} Zeile(n) in RechnungsAbfrage, Empfänger {1}", d2.RechnungsAbfrage.Count, d2.RechnungsAbfrage(0).Empfaenger)
    End Sub
End Module
