' Stand-in for the web shop's SOAP service DALLELIOWebShop (namespace http://tempuri.org/, document/literal
' wrapped): the six operations the WebShop-Manager calls. The data live in a plain XML DataSet file,
' App_Data/WebShop.xml of the site folder; the tables' columns are laid down here. Set_* write the changes
' they are sent only for an administrator's e-mail and password and refuse any other caller.
Imports System.Web
Imports System.Web.Services

<WebService(Namespace:="http://tempuri.org/")>
<WebServiceBinding(ConformsTo:=WsiProfiles.BasicProfile1_1)>
Public Class DALLELIOWebShop
    Inherits WebService

    Private Shared ReadOnly Sperre As New Object

    Private Shared ReadOnly Property Datei As String
        Get
            Return Path.Combine(HttpRuntime.AppDomainAppPath, "App_Data", "WebShop.xml")
        End Get
    End Property

    ''' <summary>Die Tabellen des Bestands, jede mit dem Schlüssel Id (fortlaufend) und den genannten Spalten.</summary>
    Private Shared Function Laden() As DataSet
        Dim ds As New DataSet("WebShop")
        Tabelle(ds, "Artikelgruppen", "Titel", GetType(String))
        Tabelle(ds, "Artikel", "ArtikelgruppenID", GetType(Integer), "Titel", GetType(String), "Beschreibung", GetType(String),
                "NettoPreis", GetType(Decimal), "MWStSatz", GetType(Integer))
        Tabelle(ds, "Steuersaetze", "Titel", GetType(String), "Satz", GetType(Double))
        Tabelle(ds, "Nutzer", "Email", GetType(String), "Passwort", GetType(String), "IsAdmin", GetType(Boolean), "Name", GetType(String),
                "Vorname", GetType(String), "Strasse_Nr", GetType(String), "PLZ_Ort", GetType(String))
        Tabelle(ds, "Bestellungen", "NutzerId", GetType(Integer), "Datum", GetType(Date), "ZahlArt", GetType(Integer), "R_Name", GetType(String),
                "R_Vorname", GetType(String), "R_Strasse_Nr", GetType(String), "R_PLZ_Ort", GetType(String), "Bezahlt", GetType(Date))
        Tabelle(ds, "BestellungsDetails", "BestellungenId", GetType(Integer), "ArtikelName", GetType(String), "NettoPreis", GetType(Decimal),
                "MwSt", GetType(Double), "Anzahl", GetType(Integer))
        ds.ReadXml(Datei, XmlReadMode.IgnoreSchema)
        ds.AcceptChanges()
        Return ds
    End Function

    Private Shared Sub Tabelle(ByVal ds As DataSet, ByVal name As String, ByVal ParamArray spalten() As Object)
        Dim t = ds.Tables.Add(name)
        Dim id = t.Columns.Add("Id", GetType(Integer))
        id.AutoIncrement = True
        id.AutoIncrementSeed = 1
        t.PrimaryKey = {id}
        For i = 0 To spalten.Length - 1 Step 2
            t.Columns.Add(CStr(spalten(i)), CType(spalten(i + 1), Type))
        Next
    End Sub

    Private Shared Function Auszug(ByVal ds As DataSet, ByVal name As String, ByVal ParamArray tabellen() As String) As DataSet
        Dim aus As New DataSet(name)
        For Each t In tabellen
            aus.Tables.Add(ds.Tables(t).Copy())
        Next
        Return aus
    End Function

    ''' <summary>Nur ein Administrator mit passendem Kennwort darf schreiben.</summary>
    Private Shared Function IstAdmin(ByVal ds As DataSet, ByVal email As String, ByVal passwort As String) As Boolean
        Return ds.Tables("Nutzer").Rows.Cast(Of DataRow).Any(Function(n) String.Equals(CStr(n("Email")), email, StringComparison.OrdinalIgnoreCase) _
            AndAlso Not IsDBNull(n("Passwort")) AndAlso CStr(n("Passwort")) = passwort AndAlso Not IsDBNull(n("IsAdmin")) AndAlso CBool(n("IsAdmin")))
    End Function

    ''' <summary>Überträgt die hinzugefügten, geänderten und gelöschten Zeilen einer Tabelle in den Bestand.
    ''' Spalten, die der Bestand nicht kennt, und die Id werden nicht übernommen; eine neue Zeile
    ''' erhält eine freie Id, die auch in die gesendete Zeile zurückgeschrieben wird.</summary>
    Private Shared Sub Uebernehmen(ByVal aenderungen As DataTable, ByVal ziel As DataTable)
        For Each zeile As DataRow In aenderungen.Rows
            Dim vorhanden As DataRow = Nothing
            If zeile.RowState = DataRowState.Added Then
                If IsDBNull(zeile("Id")) OrElse ziel.Rows.Find(zeile("Id")) IsNot Nothing Then
                    zeile("Id") = If(ziel.Rows.Count = 0, 1, CInt(ziel.Compute("Max(Id)", "")) + 1)
                End If
                vorhanden = ziel.NewRow()
                vorhanden("Id") = zeile("Id")
            ElseIf zeile.RowState = DataRowState.Modified OrElse zeile.RowState = DataRowState.Deleted Then
                vorhanden = ziel.Rows.Find(zeile("Id", DataRowVersion.Original))
                If vorhanden Is Nothing Then Continue For
                If zeile.RowState = DataRowState.Deleted Then
                    vorhanden.Delete()
                    Continue For
                End If
            Else
                Continue For
            End If
            For Each spalte As DataColumn In aenderungen.Columns
                If spalte.ColumnName <> "Id" AndAlso ziel.Columns.Contains(spalte.ColumnName) Then vorhanden(spalte.ColumnName) = zeile(spalte)
            Next
            If vorhanden.RowState = DataRowState.Detached Then ziel.Rows.Add(vorhanden)
        Next
    End Sub

    Private Shared Function Speichern(ByVal aenderungen As DataSet, ByVal email As String, ByVal passwort As String, ByVal ParamArray tabellen() As String) As Boolean
        If aenderungen Is Nothing Then Return False
        SyncLock Sperre
            Dim ds = Laden()
            If Not IstAdmin(ds, email, passwort) Then Return False
            For Each t In tabellen
                If aenderungen.Tables.Contains(t) Then Uebernehmen(aenderungen.Tables(t), ds.Tables(t))
            Next
            ds.AcceptChanges()
            ds.WriteXml(Datei)
        End SyncLock
        Return True
    End Function

    <WebMethod()>
    Public Function Get_Stammdaten() As DataSet
        SyncLock Sperre
            Return Auszug(Laden(), "dsStammdaten", "Artikelgruppen", "Artikel", "Steuersaetze")
        End SyncLock
    End Function

    <WebMethod()>
    Public Function Set_Stammdaten(ByRef dsStammdaten As DataSet, ByVal email As String, ByVal passwort As String) As Boolean
        Return Speichern(dsStammdaten, email, passwort, "Artikelgruppen", "Artikel", "Steuersaetze")
    End Function

    ''' <summary>Die Kunden ohne ihre Kennwörter.</summary>
    <WebMethod()>
    Public Function Get_Kunden() As DataSet
        Dim ds As DataSet
        SyncLock Sperre
            ds = Auszug(Laden(), "dsKunden", "Nutzer")
        End SyncLock
        ds.Tables("Nutzer").Columns.Remove("Passwort")
        Return ds
    End Function

    <WebMethod()>
    Public Function Set_Kunden(ByRef dsStammdaten As DataSet, ByVal email As String, ByVal passwort As String) As Boolean
        Return Speichern(dsStammdaten, email, passwort, "Nutzer")
    End Function

    ''' <summary>Je Bestellung ihre Id und als Rechnung der Text, den die Auswahl zeigt.</summary>
    <WebMethod()>
    Public Function Get_Bestellungen() As DataSet
        Dim ds As DataSet
        SyncLock Sperre
            ds = Laden()
        End SyncLock
        Dim aus As New DataSet("dsBestellungen")
        Dim t = aus.Tables.Add("Bestellungen")
        t.Columns.Add("Id", GetType(Integer))
        t.Columns.Add("Rechnung", GetType(String))
        For Each b As DataRow In ds.Tables("Bestellungen").Rows
            t.Rows.Add(b("Id"), "Nr. " & CStr(b("Id")) & " vom " & CDate(b("Datum")).ToString("dd.MM.yyyy") & " - " & CStr(b("R_Name")))
        Next
        aus.AcceptChanges()
        Return aus
    End Function

    ''' <summary>Kopf und Positionen einer Bestellung in den Tabellen von dsRechnungsdaten.</summary>
    <WebMethod()>
    Public Function Get_BestellDetails(ByVal BestellId As Integer) As DataSet
        Dim ds As DataSet
        SyncLock Sperre
            ds = Laden()
        End SyncLock
        Dim aus As New DataSet("dsRechnungsdaten")
        For Each paar In {({"Bestellungen", "Id"}), ({"BestellungsDetails", "BestellungenId"})}
            Dim quelle = ds.Tables(paar(0))
            Dim t = quelle.Clone()
            For Each r In quelle.Rows.Cast(Of DataRow).Where(Function(x) CInt(x(paar(1))) = BestellId)
                t.ImportRow(r)
            Next
            aus.Tables.Add(t)
        Next
        Return aus
    End Function

End Class
