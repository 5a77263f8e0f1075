Imports System.IO
Imports System.Windows.Forms
Imports Mono.Data.Sqlite

<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

Public Class ChartDemoTests

    ' A fresh working folder holding a copy of the shipped Firma.mdb, as the start command prepares it.
    Private Shared Function Arbeitsordner() As String
        ' A GUID in "N" format gives each call its own folder, so no test ever sees a database
        ' copy another test has changed.
        Dim dir As String = Path.Combine(Path.GetTempPath(), "chartdemo-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Firma.mdb"), Path.Combine(dir, "Firma.mdb"))
        ' The test's own connection below opens "Data Source=Firma.mdb" as a relative path, so it
        ' reads the copy in this folder.
        Environment.CurrentDirectory = dir
        Return dir
    End Function

    ' Presses Start with the given query (Nothing = the default) and returns the chart's table.
    Private Shared Function Start(ByVal abfrage As String, Optional ByRef meldung As String = Nothing) As DataTable
        ' The chart's DataSource is read before End Using disposes the form.
        Using f As New ChartDemo.Form1()
            f.Show()
            If abfrage IsNot Nothing Then f.TextBox1.Text = abfrage
            Dim gesehen As String = Nothing
            ' Closes a message box the click opens and keeps its text
            Dim t As New Timer() With {.Interval = 200}
            ' PerformClick does not return while a modal message box is open. The timer's Tick
            ' still runs inside that box's message loop, so it can close the box and let the click
            ' finish.
            AddHandler t.Tick, Sub()
                                   For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(x) x IsNot f).ToList()
                                       ' Every private String instance field of the box is read by
                                       ' reflection and joined with "|", so callers test the text
                                       ' with Contains. If several boxes open, only the last one's
                                       ' text is kept.
                                       gesehen = String.Join("|", box.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Where(Function(fi) fi.FieldType Is GetType(String)).Select(Function(fi) CStr(fi.GetValue(box))))
                                       box.Close()
                                   Next
                               End Sub
            t.Start()
            f.Button1.PerformClick()
            t.Stop()
            meldung = gesehen
            ' DirectCast returns Nothing when the chart was never bound, and the error test relies
            ' on that.
            Return DirectCast(f.Chart1.DataSource, DataTable)
        End Using
    End Function

    <Fact>
    Public Sub Start_ZeichnetAnzahlJeAlterUndAnrede()
        Arbeitsordner()
        Dim erwartet As New Dictionary(Of String, Integer)
        Using cn As New SqliteConnection("Data Source=Firma.mdb")
            cn.Open()
            Using rd As SqliteDataReader = New SqliteCommand("SELECT Anrede, Geburtstag FROM Mitarbeiter", cn).ExecuteReader()
                While rd.Read()
                    ' The age is the current calendar year minus the birth year, whether or not
                    ' the birthday has passed. In a year Y, someone born in Y−42 gives the key
                    ' "42/Herr".
                    Dim k As String = (Date.Now.Year - rd.GetDateTime(1).Year) & "/" & rd.GetString(0)
                    ' A key seen for the first time starts at 0, so each employee adds exactly 1.
                    erwartet(k) = If(erwartet.ContainsKey(k), erwartet(k), 0) + 1
                End While
            End Using
        End Using

        Dim dt As DataTable = Start(Nothing)

        Assert.Equal({"Alter", "Frau", "Herr"}, dt.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName).ToArray())
        Dim gefunden As New Dictionary(Of String, Integer)
        For Each r As DataRow In dt.Rows
            For Each a As String In {"Frau", "Herr"}
                ' A null cell means no employee has that age and salutation, so it is left out
                ' rather than counted as 0.
                If Not r.IsNull(a) Then gefunden(r("Alter") & "/" & a) = CInt(r(a))
            Next
        Next
        ' Both sides are sorted by key, so only the counts are compared and the order of the
        ' chart's rows does not matter.
        Assert.Equal(erwartet.OrderBy(Function(p) p.Key), gefunden.OrderBy(Function(p) p.Key))
        ' The ages in table order must equal their sorted copy, so the rows must run in ascending
        ' order of age.
        Assert.Equal(dt.Rows.Cast(Of DataRow).Select(Function(r) CInt(r("Alter"))).OrderBy(Function(x) x), dt.Rows.Cast(Of DataRow).Select(Function(r) CInt(r("Alter"))))
    End Sub

    <Fact>
    Public Sub FehlerhafteAbfrage_ZeigtMeldungUndBehaeltDiagramm()
        Arbeitsordner()
        Dim meldung As String = Nothing

        ' SQLite rejects the unknown table. The message box must carry its error text, and the
        ' chart stays unbound.
        Dim dt As DataTable = Start("SELECT Nachname FROM Mitarbeiterx", meldung)

        Assert.Null(dt)
        Assert.Contains("no such table: Mitarbeiterx", meldung)

        ' Text in a column the form marks as Number: the chart refuses it where the form's Catch sees it.
        meldung = Nothing
        dt = Start("SELECT Vorname, ID, Nachname FROM Mitarbeiter", meldung)

        Assert.Null(dt)
        Assert.False(String.IsNullOrEmpty(meldung))
    End Sub
End Class
