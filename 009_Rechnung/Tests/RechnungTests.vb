<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

Public Class RechnungTests

    ''' <summary>
    ''' WriteSchema embeds the schema, so ReadXml into a fresh typed set restores column types such
    ''' as Decimal and Short rather than strings.
    ''' </summary>
    Private Shared Function UeberXml(Of T As {System.Data.DataSet, New})(ByVal ds As T) As T
        Dim sw As New StringWriter
        ds.WriteXml(sw, System.Data.XmlWriteMode.WriteSchema)
        ' The New constraint allows an empty set of the same typed class to be created for the
        ' reading.
        Dim gelesen As New T
        gelesen.ReadXml(New StringReader(sw.ToString))
        Return gelesen
    End Function

    <Fact>
    Public Sub RechnungsdatenUeberXml()
        Dim ds As New Rechnung.NordwindDataSet
        ds.Rechnungen.AddRechnungenRow("Karl Berger", "Hafenstr. 4", "Kiel", "24103", "BERGK", New Date(2008, 2, 1), "Berger Feinkost", "Hafenstr. 4", "Kiel", "24103", 7, 12.5D, 3, "Kieler Sprotten")
        ds.Rechnungen.AddRechnungenRow("Karl Berger", "Hafenstr. 4", "Kiel", "24103", "BERGK", New Date(2008, 2, 1), "Berger Feinkost", "Hafenstr. 4", "Kiel", "24103", 9, 4D, 10, "Rote Grütze")
        Dim gelesen = UeberXml(ds)
        Assert.Equal(2, gelesen.Rechnungen.Count)
        Dim zeile = gelesen.Rechnungen(1)
        Assert.Equal("Rote Grütze", zeile.Artikelname)
        Assert.Equal(4D, zeile.Einzelpreis)
        Assert.Equal(CShort(10), zeile.Anzahl)
        Assert.Equal(New Date(2008, 2, 1), zeile.Bestelldatum)
        ' Both rows must still have different BestellNr values after the round trip.
        Assert.NotEqual(gelesen.Rechnungen(0).BestellNr, zeile.BestellNr)
    End Sub

    <Fact>
    Public Sub SubReportKundenUndBestellungen()
        Dim ds As New SubReport.NordwindDataSet
        ds.Kunden.AddKundenRow("BERGK", "Berger Feinkost", "Karl Berger", "Inhaber", "Hafenstr. 4", "Kiel", Nothing, "24103", "Deutschland", "0431-1234", Nothing)
        Dim b1 = ds.Bestellungen.AddBestellungenRow("BERGK", 3, New Date(2008, 2, 1), New Date(2008, 2, 15), New Date(2008, 2, 4), 1, 8.5D, "Karl Berger", "Hafenstr. 4", "Kiel", Nothing, "24103", "Deutschland")
        Dim b2 = ds.Bestellungen.AddBestellungenRow("BERGK", 5, New Date(2008, 2, 2), New Date(2008, 2, 16), New Date(2008, 2, 5), 2, 3D, "Karl Berger", "Hafenstr. 4", "Kiel", Nothing, "24103", "Deutschland")
        Dim gelesen = UeberXml(ds)
        ' The lookup uses the keys of the original rows, which shows primary keys survive the
        ' round trip.
        Assert.Equal(5, gelesen.Bestellungen.FindByBestellNr(b2.BestellNr).PersonalNr)
        Assert.Equal(3, gelesen.Bestellungen.FindByBestellNr(b1.BestellNr).PersonalNr)
        Assert.Equal("Berger Feinkost", gelesen.Kunden.FindByKundenCode("BERGK").Firma)
        ' Region was passed as Nothing and must come back as null.
        Assert.True(gelesen.Kunden.FindByKundenCode("BERGK").Is_RegionNull)
    End Sub
End Class
