Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Mono.Data.Sqlite

<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly f As Form1
    ''' <summary>
    ''' Collects the text of each message box the timer closes, in the order they closed.
    ''' </summary>
    Private ReadOnly meldungen As New List(Of String)
    Private ReadOnly uhr As New Timer() With {.Interval = 100}

    ' A fresh working folder whose VereinDB.sqlite is made from the shipped script, as the start
    ' command prepares it; then the form, shown, with a timer that closes each message box.
    Public Sub New()
        ' xUnit builds a new instance for each test, so each test gets its own folder, database
        ' and form.
        Dim dir As String = Path.Combine(Path.GetTempPath(), "14edm-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Environment.CurrentDirectory = dir
        Using cn As New SqliteConnection("Data Source=VereinDB.sqlite")
            cn.Open()
            ' The whole script runs as one command. The database file is created when the
            ' connection opens.
            Using cmd As New SqliteCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "VereinDB.sql")), cn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
        f = New Form1()
        f.Show()
        AddHandler uhr.Tick, Sub()
                                 For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(x) x IsNot f).ToList()
                                     ' The box's text is read from its private msgbox_text field
                                     ' by reflection.
                                     meldungen.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box)))
                                     box.Close()
                                 Next
                             End Sub
        uhr.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The timer stops before the form closes, so no tick runs against a disposed form.
        uhr.Stop()
        f.Close()
        f.Dispose()
    End Sub

    Private Sub Klick(ByVal ParamArray namen As String())
        For Each name As String In namen
            ' Controls(name) looks only at the form's direct children. The buttons are clicked in
            ' the order given, each click finishing before the next.
            CType(f.Controls(name), Button).PerformClick()
        Next
    End Sub

    Private Function Raster(ByVal name As String) As DataGridView
        Return CType(f.Controls(name), DataGridView)
    End Function

    Private Function Zeilen(ByVal raster As String, ByVal ParamArray spalten As String()) As String()
        ' Turns each row except the new-row line into the named cells joined by "|", for example
        ' "Id|Vorname|Nachname" values.
        Return Me.Raster(raster).Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).
            Select(Function(r) String.Join("|", spalten.Select(Function(s) CStr(r.Cells(s).Value)))).ToArray()
    End Function

    Private Function Liste() As String()
        Return CType(f.Controls("listBox1"), ListBox).Items.Cast(Of Object)().Select(Function(o) o.ToString()).ToArray()
    End Function

    ''' <summary>
    ''' Opens its own connection, so the result shows what was really written. Each row's fields are
    ''' joined by "|".
    ''' </summary>
    Private Shared Function Abfrage(ByVal sql As String) As String()
        Dim zeilen As New List(Of String)
        Using cn As New SqliteConnection("Data Source=VereinDB.sqlite")
            cn.Open()
            Using rd As SqliteDataReader = New SqliteCommand(sql, cn).ExecuteReader()
                While rd.Read()
                    zeilen.Add(String.Join("|", Enumerable.Range(0, rd.FieldCount).Select(Function(i) rd.GetValue(i).ToString())))
                End While
            End Using
        End Using
        Return zeilen.ToArray()
    End Function

    ' Members, both clubs with chair and members, saved; Glück must be stored before the
    ' Taubenzüchter button looks him up in the database.
    Private Sub AnlegenUndSichern()
        ' The second button3 saves the clubs and memberships created after the first save.
        Klick("button1", "button4", "button3", "button5", "button6", "button3")
    End Sub

    <Fact>
    Public Sub Kontext_MitgliederAbrufen()
        ' Before button1 has run, button2 throws NullReferenceException, so button1 must come
        ' first.
        Assert.Throws(Of NullReferenceException)(Sub() Klick("button2"))

        Klick("button1", "button2")

        Assert.Equal({"Id", "Vorname", "Nachname"}, Raster("dataGridView1").Columns.Cast(Of DataGridViewColumn)().Select(Function(c) c.Name).ToArray())
        Assert.Equal({"1|Anna|Berger", "2|Karl|Schmidt", "3|Maria|Huber"}, Zeilen("dataGridView1", "Id", "Vorname", "Nachname"))
        ' One "Add" line is written for each of the three loaded members.
        Assert.Equal(Enumerable.Repeat("Add: _14_EDM.Mitglieder", 3), Liste())
    End Sub

    <Fact>
    Public Sub ObjekteErzeugen_Sichern_SchreibtMitgliederVorsitzUndMitgliedschaften()
        Klick("button1", "button4", "button3", "button5", "button6", "button11")
        Assert.Equal(2, Liste().Count(Function(s) s = "Hinzugefügt: VereinDBEntities.Vereine"))
        Assert.Contains("Name: VB-Freunde", Liste())

        ' After this save, the checks look only at rows beyond the seeded data: members with Id >
        ' 3 and clubs with Id > 2.
        Klick("button3")

        Assert.Equal({"Hans Glück", "Paul Waldner", "Werner Wiesengrün", "Thomas Belnezo", "Walter Brivitra"},
                     Abfrage("SELECT Vorname || ' ' || Nachname FROM Mitglieder WHERE Id > 3 ORDER BY Id"))
        Assert.Equal({"Taubenzüchter|Bienengasse 333|12345|Bad Taubhausen|Glück", "VB-Freunde|Programiererweg 5|54321|Frankfurt|Belnezo"},
                     Abfrage("SELECT v.Name, v.Strasse, v.PLZ, v.Ort, m.Nachname FROM Vereine v JOIN Mitglieder m ON m.Id = v.Vorsitzender WHERE v.Id > 2 ORDER BY v.Id"))
        Assert.Equal({"Taubenzüchter|Glück", "VB-Freunde|Belnezo", "VB-Freunde|Brivitra"},
                     Abfrage("SELECT v.Name, m.Nachname FROM Mitgliedsliste l JOIN Vereine v ON v.Id = l.VereinId JOIN Mitglieder m ON m.Id = l.MitgliedId WHERE v.Id > 2 ORDER BY v.Id, m.Nachname"))
    End Sub

    <Fact>
    Public Sub ApplyPropertyChanges_BenenntVereinImNeuenKontextUm()
        AnlegenUndSichern()

        Klick("button7")

        ' The first message shows the club as it was loaded, still Unchanged. The second shows the
        ' new name as Modified, and the database holds that name for Id 4.
        Assert.Equal({"VB-Freunde: Unchanged", "VB-Freunde 2008 e.V.: Modified"}, meldungen)
        Assert.Equal({"VB-Freunde 2008 e.V.|Frankfurt"}, Abfrage("SELECT Name, Ort FROM Vereine WHERE Id = 4"))
    End Sub

    <Fact>
    Public Sub Beziehungen_MitgliedschaftenMitgliedslisteUndVorsitzender()
        Klick("button1", "button9", "button10")
        ' With no saved clubs, buttons 9 and 10 leave the second grid unbound and show no message
        ' box.
        Assert.Null(Raster("dataGridView2").DataSource)
        Assert.Empty(meldungen)

        AnlegenUndSichern()
        Klick("button2")
        Dim grid As DataGridView = Raster("dataGridView1")

        grid.CurrentCell = grid.Rows(0).Cells(0)
        ' button8 lists the clubs of the member in the current grid row.
        Klick("button8")
        Assert.Equal({"Schachclub Springer", "Wanderverein Höhenweg"}, Zeilen("dataGridView2", "Name"))

        grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells("Nachname").Value) = "Belnezo").Cells(0)
        Klick("button8")
        Assert.Equal({"VB-Freunde"}, Zeilen("dataGridView2", "Name"))

        Klick("button9")
        ' The names are sorted, because the order in the grid is not fixed.
        Assert.Equal({"Belnezo", "Brivitra"}, Zeilen("dataGridView2", "Nachname").OrderBy(Function(s) s))

        Klick("button10")
        Assert.Equal({"VB-Freunde", "Thomas Belnezo"}, meldungen)
    End Sub

    <Fact>
    Public Sub ObjectStateManager_ListetGeaendertGeloeschtHinzugefuegt()
        Klick("button1", "button2")
        Dim grid As DataGridView = Raster("dataGridView1")
        grid.Rows(1).Cells("Vorname").Value = "Carl"
        grid.CurrentCell = grid.Rows(2).Cells(0)
        grid.Rows(2).Selected = True
        ' ProcessDeleteKey is invoked by reflection to act as the Delete key on the selected third
        ' row.
        GetType(DataGridView).GetMethod("ProcessDeleteKey", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(grid, New Object() {Keys.Delete})
        Klick("button4", "button11")

        Assert.Equal({"Änderung für: VereinDBEntities.Mitglieder.Id = 2", "Id: 2 -> 2", "Vorname: Karl -> Carl", "Nachname: Schmidt -> Schmidt", "",
                      "Gelöscht: VereinDBEntities.Mitglieder.Id = 3", ""},
                     Liste().Take(7))
        Assert.Equal({"Hinzugefügt: VereinDBEntities.Mitglieder", "Id: 0", "Vorname: Hans", "Nachname: Glück", ""}, Liste().Skip(7).Take(5))
        Assert.Equal(22, Liste().Length)
    End Sub

    <Fact>
    Public Sub EntitySqlUndLinq()
        AnlegenUndSichern()

        Klick("Button12")
        Assert.Equal({"Belnezo", "Berger", "Brivitra", "Glück", "Huber", "Schmidt", "Waldner", "Wiesengrün"},
                     Liste().Where(Function(s) Not s.Contains(":")))

        Klick("Button13")
        Assert.Equal({"VB-Freunde|Frankfurt"}, Zeilen("dataGridView1", "Name", "Ort"))

        Klick("Button14")
        ' button14 shows the first name in a box and the club in the second grid.
        Assert.Equal({"Thomas"}, meldungen)
        Assert.Equal({"VB-Freunde"}, Zeilen("dataGridView2", "Name"))
    End Sub

End Class
