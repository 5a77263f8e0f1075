<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Tests two typed DataSets, DatenDataSet and Daten2: whether rows added through their typed Add
''' methods can still be reached by key and through their relations after a round trip through XML.
''' </summary>
Public Class BeispieleTests

    ''' <summary>
    ''' Writes the DataSet to XML with its schema, then reads it into a new instance of the same
    ''' type, which the New constraint allows. Asserts run against the returned copy, not the
    ''' original rows, so they show what survived serialization.
    ''' </summary>
    Private Shared Function UeberXml(Of T As {System.Data.DataSet, New})(ByVal ds As T) As T
        Dim sw As New StringWriter
        ds.WriteXml(sw, System.Data.XmlWriteMode.WriteSchema)
        Dim gelesen As New T
        gelesen.ReadXml(New StringReader(sw.ToString))
        Return gelesen
    End Function

    ''' <summary>
    ''' Builds one complete order in ds: customer, employee, shipper, the order itself, one supplier
    ''' and category, two articles from that supplier, and two detail lines (3 sprats at 12.5 and 2
    ''' herring at 7 with 0.1 discount). It returns the order row so the caller can read the key the
    ''' table gave it.
    ''' </summary>
    Private Shared Function Bestellung(ByVal ds As DatenDataSet) As DatenDataSet.BestellungenRow
        Dim kunde = ds.Kunden.AddKundenRow("BERGK", "Berger Feinkost", "Karl Berger", "Inhaber", "Hafenstr. 4", "Kiel", Nothing, "24103", "Deutschland", "0431-1234", Nothing)
        Dim verkaeufer = ds.Personal.AddPersonalRow("Möller", "Anna", "Vertrieb", "Frau", New Date(1970, 5, 2), New Date(2001, 4, 1), "Am Markt 1", "Kiel", Nothing, "24103", "Deutschland", "0431-55", "12", Nothing, Nothing, 0)
        Dim firma = ds.Versandfirmen.AddVersandfirmenRow("Nordkurier", "040-9876")
        ' The typed Add method takes the parent rows themselves, not their keys, so the customer,
        ' employee and shipper links are set from those rows. Region is passed as Nothing, which
        ' the test checks at the end.
        Dim best = ds.Bestellungen.AddBestellungenRow(kunde, verkaeufer, New Date(2008, 2, 1), New Date(2008, 2, 15), New Date(2008, 2, 4), firma, 8.5D, "Karl Berger", "Hafenstr. 4", "Kiel", Nothing, "24103", "Deutschland")
        Dim lieferant = ds.Lieferanten.AddLieferantenRow("Ostsee Fisch", "Jan Holm", "Verkauf", "Kai 2", "Eckernförde", Nothing, "24340", "Deutschland", "04351-1", Nothing, Nothing)
        Dim kategorie = ds.Kategorien.AddKategorienRow("Fischprodukte", "Fisch und Meeresfrüchte", Nothing)
        Dim sprotten = ds.Artikel.AddArtikelRow("Kieler Sprotten", lieferant, kategorie, "10 Dosen", 12.5D, 30, 0, 5, False)
        Dim hering = ds.Artikel.AddArtikelRow("Bismarckhering", lieferant, kategorie, "6 Gläser", 7D, 12, 0, 5, False)
        ' The detail rows are added sprats first, then herring; the test relies on this order when
        ' it compares article names and reads details(1).
        ds.Bestelldetails.AddBestelldetailsRow(best, sprotten, 12.5D, 3, 0)
        ds.Bestelldetails.AddBestelldetailsRow(best, hering, 7D, 2, 0.1F)
        Return best
    End Function

    <Fact>
    Public Sub DatenDataSetBeziehungenUndXml()
        Dim ds As New DatenDataSet
        ' The key is taken from the original row because the copy's row is looked up by this same
        ' number.
        Dim nr = Bestellung(ds).BestellNr
        Dim gelesen = UeberXml(ds)
        Dim best = gelesen.Bestellungen.FindByBestellNr(nr)
        Assert.Equal("Berger Feinkost", best.KundenRow.Firma)
        Assert.Equal("Möller", best.PersonalRow.Nachname)
        Assert.Equal("Nordkurier", best.VersandfirmenRow.Firma)
        ' Same, not Equal: the order reached through the customer's child rows must be the very
        ' row found by key, so the relation in the copy points at the same object.
        Assert.Same(best, gelesen.Kunden.FindByKundenCode("BERGK").GetBestellungenRows.Single)
        Dim details = best.GetBestelldetailsRows
        Assert.Equal(2, details.Length)
        Assert.Equal({"Kieler Sprotten", "Bismarckhering"}, details.Select(Function(d) d.ArtikelRow.Artikelname).ToArray)
        Dim hering = details(1).ArtikelRow
        Assert.Equal("Fischprodukte", hering.KategorienRow.Kategoriename)
        ' Both articles share one supplier, so that supplier has 2 article rows.
        Assert.Equal(2, hering.LieferantenRow.GetArtikelRows.Length)
        Assert.Same(details(1), gelesen.Bestelldetails.FindByBestellNrArtikelNr(nr, hering.ArtikelNr))
        Assert.True(best.Is_RegionNull)
    End Sub

    <Fact>
    Public Sub Daten2UeberXml()
        Dim ds As New Daten2
        ' Created with no values, so only its key and the other two tables' values are checked
        ' after the round trip.
        Dim best = ds.Bestellungen.AddBestellungenRow()
        ds.RechnungsAbfrage.AddRechnungsAbfrageRow("Kieler Sprotten", "BERGK", New Date(2008, 2, 4), "Karl Berger", "Hafenstr. 4", "Kiel", "24103", 7, 12.5D, 3)
        ds.DataTable2.AddDataTable2Row("Bismarckhering", 9, 7D, 2, "BERGK", New Date(2008, 2, 4), "Karl Berger", "Hafenstr. 4", "Kiel", "24103")
        Dim gelesen = UeberXml(ds)
        Assert.NotNull(gelesen.Bestellungen.FindByBestellNr(best.BestellNr))
        Assert.Equal(12.5D, gelesen.RechnungsAbfrage(0).Einzelpreis)
        Assert.Equal("Bismarckhering", gelesen.DataTable2(0).Artikelname)
        Assert.Equal(New Date(2008, 2, 4), gelesen.DataTable2(0).Versanddatum)
    End Sub
End Class
