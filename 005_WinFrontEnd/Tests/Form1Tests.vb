<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Startet den WebShop-Dienst (stubs/WebShop) auf einem freien Port in einem eigenen Ordner und
''' stellt einen Mitschnitt davor, der jede SOAP-Anfrage des Programms festhält.</summary>
Public Class WebShopDienst
    Implements IDisposable

    ''' <summary>
    ''' The GUID keeps each fixture instance in its own folder. xUnit's class fixture shares this
    ''' one instance across all tests in Form1Tests.
    ''' </summary>
    Public ReadOnly Ordner As String = Path.Combine(Path.GetTempPath(), "webshop" & Guid.NewGuid().ToString("N"))
    ''' <summary>
    ''' Holds each SOAP request body as UTF-8 text, in the order received. Entries are added from
    ''' the listener callback, hence the SyncLock there.
    ''' </summary>
    Public ReadOnly Anfragen As New List(Of String)
    Private ReadOnly dienst As Process
    Private ReadOnly mitschnitt As New Net.HttpListener
    Private ReadOnly ziel As String

    Public Sub New()
        Dim site = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "site")
        ' The copy keeps relative paths. Substring(site.Length + 1) drops the site folder and its
        ' separator, so ".../site/App_Data/WebShop.xml" becomes Ordner\App_Data\WebShop.xml.
        For Each d In Directory.GetFiles(site, "*", SearchOption.AllDirectories)
            Dim neu = Path.Combine(Ordner, d.Substring(site.Length + 1))
            Directory.CreateDirectory(Path.GetDirectoryName(neu))
            File.Copy(d, neu)
        Next
        Directory.CreateDirectory(Path.Combine(Ordner, "bin"))
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "WebShop.exe"), Path.Combine(Ordner, "bin", "WebShop.exe"))
        Dim port = FreierPort()
        ' The service is started under mono with three arguments: the exe path, the port and the
        ' site folder. Standard output is redirected so the next line can wait for it.
        dienst = Process.Start(New ProcessStartInfo("mono", String.Format("""{0}"" {1} ""{2}""", Path.Combine(Ordner, "bin", "WebShop.exe"), port, Ordner)) With
                               {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' Blocks until the service writes its first line. That line serves as the signal that the
        ' service is ready before any request is sent.
        dienst.StandardOutput.ReadLine()
        ziel = "http://localhost:" & port & "/DALLELIOWebShop.asmx"
        ' This second free port is for the recording listener that sits in front of the service.
        Dim vorne = FreierPort()
        mitschnitt.Prefixes.Add("http://localhost:" & vorne & "/")
        mitschnitt.Start()
        mitschnitt.BeginGetContext(AddressOf Weiterleiten, Nothing)
        ' Points the program's web-service URL setting at the listener instead of the service, so
        ' every SOAP call the forms make passes through Weiterleiten. It is set here, before any
        ' test creates a form.
        WinFrontEnd.My.MySettings.Default("WinFrontEnd_localhost_DALLELIOWebShop") = "http://localhost:" & vorne & "/DALLELIOWebShop.asmx"
    End Sub

    Public ReadOnly Property Datei As String
        Get
            ' This is the service's XML data file inside the copied site. Tests read it to check
            ' what a save actually stored.
            Return Path.Combine(Ordner, "App_Data", "WebShop.xml")
        End Get
    End Property

    ''' <summary>
    ''' Binding to port 0 lets the system choose a free loopback port. The port is read and the
    ''' listener stopped so the port can be handed out.
    ''' </summary>
    Private Shared Function FreierPort() As Integer
        Dim l As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        l.Start()
        FreierPort = CType(l.LocalEndpoint, Net.IPEndPoint).Port
        l.Stop()
    End Function

    Private Sub Weiterleiten(ByVal ar As IAsyncResult)
        Dim ctx As Net.HttpListenerContext
        Try
            ' EndGetContext throws once Dispose has closed the listener, and the Catch then ends
            ' the callback chain. Calling BeginGetContext again at once lets the next request be
            ' accepted while this one is forwarded.
            ctx = mitschnitt.EndGetContext(ar)
            mitschnitt.BeginGetContext(AddressOf Weiterleiten, Nothing)
        Catch
            Return
        End Try
        ' The whole body is buffered so it can be recorded and also resent with an exact
        ' ContentLength.
        Dim body As New MemoryStream
        ctx.Request.InputStream.CopyTo(body)
        SyncLock Anfragen
            Anfragen.Add(Text.Encoding.UTF8.GetString(body.ToArray()))
        End SyncLock
        Dim req = CType(Net.WebRequest.Create(ziel), Net.HttpWebRequest)
        req.Method = "POST"
        req.ContentType = ctx.Request.ContentType
        ' ASMX services pick the method from the SOAPAction header, so it must be passed through
        ' unchanged.
        req.Headers("SOAPAction") = ctx.Request.Headers("SOAPAction")
        req.ContentLength = body.Length
        Using s = req.GetRequestStream()
            s.Write(body.ToArray(), 0, CInt(body.Length))
        End Using
        Dim antwort As Net.HttpWebResponse
        Try
            antwort = CType(req.GetResponse(), Net.HttpWebResponse)
        Catch ex As Net.WebException
            antwort = CType(ex.Response, Net.HttpWebResponse)
        End Try
        ctx.Response.StatusCode = antwort.StatusCode
        ctx.Response.ContentType = antwort.ContentType
        Using antwort
            antwort.GetResponseStream().CopyTo(ctx.Response.OutputStream)
        End Using
        ' Closing the response sends it to the program and ends the exchange.
        ctx.Response.Close()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The listener closes first, then the service is killed and awaited so its files are
        ' released before the folder is deleted.
        mitschnitt.Close()
        dienst.Kill()
        dienst.WaitForExit()
        Directory.Delete(Ordner, True)
    End Sub
End Class

Public Class Form1Tests
    Implements IClassFixture(Of WebShopDienst)

    Private ReadOnly dienst As WebShopDienst

    Public Sub New(ByVal dienst As WebShopDienst)
        Me.dienst = dienst
    End Sub

    Private Shared Function Ctl(Of T As Control)(ByVal f As Form, ByVal name As String) As T
        ' Find searches child controls recursively, so controls inside tab pages are found. The
        ' first match is taken, and a name with no match throws.
        Return CType(f.Controls.Find(name, True)(0), T)
    End Function

    Private Shared Function Gestartet() As WinFrontEnd.Form1
        Dim f As New WinFrontEnd.Form1
        f.Show()
        ' Handles pending window messages after Show, so the form's start-up work has run before
        ' the test reads its grids.
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Klickt und schließt das Meldungsfenster, das der Klick öffnet.</summary>
    Private Shared Sub Klicken(ByVal b As Button)
        ' Each tick closes every open form that is not a WinFrontEnd.Form1, meaning the message
        ' box the click shows. Using disposes the timer once PerformClick returns.
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) Not TypeOf x Is WinFrontEnd.Form1).ToList()
                                       f.Close()
                                   Next
                               End Sub
            t.Start()
            b.PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub Stammdaten_FilternAendernUndNurAenderungenSichern()
        Using f = Gestartet()
            Dim gruppen = Ctl(Of DataGridView)(f, "dataGridView1")
            Dim artikel = CType(Ctl(Of DataGridView)(f, "dataGridView2").DataSource, DataTable)
            Dim sichern = Ctl(Of Button)(f, "Button1")
            ' The count leaves out the grid's new-row line. Three groups and five unfiltered
            ' articles are loaded at start.
            Assert.Equal(3, gruppen.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
            Assert.Equal(5, artikel.DefaultView.Count)

            ' With the second group current and the filter box checked, the article view keeps
            ' only group ID 2. Moving to the third group refilters the view to ID 3.
            gruppen.CurrentCell = gruppen.Rows(1).Cells(1)
            Ctl(Of CheckBox)(f, "checkBox1").Checked = True
            Assert.Equal({2, 2}, artikel.DefaultView.Cast(Of DataRowView).Select(Function(r) CInt(r("ArtikelgruppenID"))))
            gruppen.CurrentCell = gruppen.Rows(2).Cells(1)
            Assert.Equal({3}, artikel.DefaultView.Cast(Of DataRowView).Select(Function(r) CInt(r("ArtikelgruppenID"))))
            Ctl(Of CheckBox)(f, "checkBox1").Checked = False
            Assert.Equal(5, artikel.DefaultView.Count)

            ' The save button is enabled only while there are unsaved changes.
            Assert.False(sichern.Enabled)
            artikel.Select("Titel = 'Aktenordner A4'")(0)("NettoPreis") = 3.33D
            Assert.True(sichern.Enabled)
            Klicken(sichern)
            Assert.False(sichern.Enabled)
            Assert.False(artikel.DataSet.HasChanges)
            Assert.Contains("<NettoPreis>3.33</NettoPreis>", File.ReadAllText(dienst.Datei))
            ' The last Set_Stammdaten request must carry the changed article. It must not contain
            ' "Bergk", an article that was not changed, which shows only changes are sent.
            Dim gesendet = dienst.Anfragen.Last(Function(a) a.Contains("Set_Stammdaten"))
            Assert.Contains("Aktenordner", gesendet)
            Assert.DoesNotContain("Bergk", gesendet)

            ' The group grid's new-row line, then no current group: neither the filter nor a new article's
            ' defaults (raised as .NET does; Mono never raises DefaultValuesNeeded) fail.
            Ctl(Of CheckBox)(f, "checkBox1").Checked = True
            ' The last row of the group grid is its new-row line.
            gruppen.CurrentCell = gruppen.Rows(gruppen.Rows.Count - 1).Cells(1)
            Ctl(Of CheckBox)(f, "checkBox1").Checked = False
            gruppen.CurrentCell = Nothing
            Dim liste = Ctl(Of DataGridView)(f, "dataGridView2")
            Dim neu As New DataGridViewRowEventArgs(liste.Rows(liste.NewRowIndex))
            ' OnDefaultValuesNeeded is invoked by reflection for the article grid's new row. The
            ' test passes if the form's handler throws nothing with no current group.
            GetType(DataGridView).GetMethod("OnDefaultValuesNeeded", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(liste, {neu})
        End Using
    End Sub

    <Fact>
    Public Sub Stammdaten_AbgelehntesSichernNimmtAlleAenderungenZurueck()
        Dim bestand = File.ReadAllText(dienst.Datei)
        ' Changes the stored data so the service refuses the save. The Finally restores the file,
        ' because later tests share this fixture.
        File.WriteAllText(dienst.Datei, bestand.Replace("PASSWORD_PLACEHOLDER", "anderes"))
        Try
            Using f = Gestartet()
                Dim gruppen = CType(Ctl(Of DataGridView)(f, "dataGridView1").DataSource, DataTable)
                Dim artikel = CType(Ctl(Of DataGridView)(f, "dataGridView2").DataSource, DataTable)
                gruppen.Rows(0)("Titel") = "Hefte"
                artikel.Rows(0)("NettoPreis") = 99D
                Klicken(Ctl(Of Button)(f, "Button1"))
                ' After the refusal, both the group title and the price are back to their loaded
                ' values, and nothing is pending.
                Assert.Equal("Bücher", gruppen.Rows(0)("Titel"))
                Assert.Equal(29.9D, CDec(artikel.Rows(0)("NettoPreis")))
                Assert.False(artikel.DataSet.HasChanges)
                Assert.DoesNotContain("Hefte", File.ReadAllText(dienst.Datei))
            End Using
        Finally
            File.WriteAllText(dienst.Datei, bestand)
        End Try
    End Sub

    <Fact>
    Public Sub Bestellungen_AuswahlHoltNurDieseBestellungInDenBericht()
        Using f = Gestartet()
            Dim auswahl = Ctl(Of ComboBox)(f, "ComboBox1")
            Assert.Equal(2, auswahl.Items.Count)
            Assert.StartsWith("Nr. 2 vom 21.11.2026", auswahl.GetItemText(auswahl.Items(1)))
            auswahl.SelectedIndex = 1
            Dim quellen = f.ReportViewer1.LocalReport.DataSources
            ' The report's sources are looked up by name. After picking the second entry, the
            ' header holds only order Id 2, and the details hold just its two items.
            Dim kopf = CType(quellen.Single(Function(q) q.Name = "dsRechnungsdaten_Bestellungen").Value, BindingSource)
            Dim posten = CType(quellen.Single(Function(q) q.Name = "dsRechnungsdaten_BestellungsDetails").Value, BindingSource)
            Assert.Equal({2}, kopf.Cast(Of DataRowView).Select(Function(r) CInt(r("Id"))))
            Assert.Equal({"Bergkäse 500 g", "Kugelschreiber blau (10 Stück)"}, posten.Cast(Of DataRowView).Select(Function(r) CStr(r("ArtikelName"))))
        End Using
    End Sub

    <Fact>
    Public Sub Kunden_LadenOhneKennwortUndSichern()
        Using f = Gestartet()
            ' The customer grid is read after switching to the third tab.
            Ctl(Of TabControl)(f, "tabControl1").SelectedIndex = 2
            Dim kunden = CType(Ctl(Of DataGridView)(f, "dataGridView3").DataSource, DataTable)
            Assert.Equal(3, kunden.Rows.Count)
            ' The loaded table has no password column. Yet after saving, the stored file still has
            ' the password, so the save keeps data it never sent.
            Assert.False(kunden.Columns.Contains("Passwort"))
            kunden.Rows(2)("PLZ_Ort") = "80335 München"
            Klicken(Ctl(Of Button)(f, "button2"))
            Assert.False(kunden.DataSet.HasChanges)
            Dim bestand = File.ReadAllText(dienst.Datei)
            Assert.Contains("80335 München", bestand)
            Assert.Contains("<Passwort>mond456</Passwort>", bestand)
        End Using
    End Sub
End Class
