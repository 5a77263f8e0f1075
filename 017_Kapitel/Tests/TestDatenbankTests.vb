Imports System.Globalization
Imports System.IO
Imports System.Threading
Imports Npgsql

<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Jobs of TestDatenbank and the rules of TestDataContext against the School database on this machine
''' (017_Kapitel/db/start-db.sh starts it); each test starts from a fresh load of School.sql.
''' Teachers there: 1 Hoffmann 1958 (2 students), 2 Brenner 1972, 3 Lorenz 1985 (3 students), 4 Weidner 1991 (1 student).
''' </summary>
Public Class TestDatenbankTests
    Implements IDisposable

    ''' <summary>
    ''' The same settings value that TestDatenbank.Laden uses, so the tests read the very database
    ''' the form writes to.
    ''' </summary>
    Private ReadOnly Verbindung As String = Kapitel.My.MySettings.Default.SchoolConnectionString
    ''' <summary>
    ''' xUnit makes a new instance for each test, so each test gets its own form and a fresh load of
    ''' School.sql.
    ''' </summary>
    Private ReadOnly Fenster As New TestDatenbank()
    ''' <summary>
    ''' A Windows Forms timer ticks only while a message loop runs, which here is the loop of a
    ''' MessageBox shown by the form.
    ''' </summary>
    Private ReadOnly Schliesser As New System.Windows.Forms.Timer() With {.Interval = 200}

    Public Sub New()
        ' Set before any form code runs, so CDate("03.03.1970") in btnNeu_Click reads as 3 March
        ' 1970.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("de-DE")
        ' The whole script is sent as a single command text, so one ExecuteNonQuery rebuilds the
        ' data.
        Using con As New NpgsqlConnection(Verbindung), cmd As New NpgsqlCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "School.sql")), con)
            con.Open()
            cmd.ExecuteNonQuery()
        End Using
        ' Closes the message box a job shows; the form also writes the message into lblMeldung.
        AddHandler Schliesser.Tick, Sub()
                                        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x IsNot Fenster).ToList()
                                            f.Close()
                                        Next
                                    End Sub
        ' Runs for the whole test and closes every open form other than Fenster. Tests therefore
        ' check the message through lblMeldung.
        Schliesser.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Schliesser.Dispose()
        Fenster.Close()
        Fenster.Dispose()
    End Sub

    ''' <summary>
    ''' Reads the first column of the first row straight from the database, bypassing the form's
    ''' DataContext. count(*) arrives as a Long, hence the 0L and 1L in the asserts.
    ''' </summary>
    Private Function Wert(sql As String) As Object
        Using con As New NpgsqlConnection(Verbindung), cmd As New NpgsqlCommand(sql, con)
            con.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' Show raises Load, which calls Laden; DoEvents lets the grids finish binding before the test
    ''' reads them.
    ''' </summary>
    Private Function Gestartet() As TestDatenbank
        Fenster.Show()
        Application.DoEvents()
        Return Fenster
    End Function

    ''' <summary>
    ''' Setting CurrentCell moves the current row, and the SelectionChanged handler then refills
    ''' dgvStudent for that teacher. First throws if no row has the id.
    ''' </summary>
    Private Sub Waehle(id As Integer)
        Dim zeile = Fenster.dgvTeacher.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells("Id").Value = id)
        Fenster.dgvTeacher.CurrentCell = zeile.Cells("Nachname")
    End Sub

    Private Function Namen(grid As DataGridView) As String()
        ' The grid's empty new row is left out, so only bound teachers are named.
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells("Nachname").Value)).ToArray()
    End Function

    <Fact>
    Public Sub Start_ZeigtLehrer_AuswahlZeigtSchueler()
        Gestartet()
        Assert.Equal({"Hoffmann", "Brenner", "Lorenz", "Weidner"}, Namen(Fenster.dgvTeacher))
        Waehle(3)
        Assert.Equal({"Albrecht", "Seidel", "Voigt"}, Namen(Fenster.dgvStudent))
    End Sub

    <Fact>
    Public Sub Speichern_SchreibtAenderung()
        Gestartet()
        Waehle(2)
        Fenster.dgvTeacher.CurrentRow.Cells("Bemerkungen").Value = "Sport, Erdkunde"
        Fenster.btnSpeichern.PerformClick()
        Assert.Equal("Sport, Erdkunde", Wert("SELECT bemerkungen FROM dbo.teacher WHERE id = 2"))
    End Sub

    <Fact>
    Public Sub Speichern_VornameGleichNachname_WirdAbgelehnt()
        Gestartet()
        Waehle(4)
        Fenster.dgvTeacher.CurrentRow.Cells("Vorname").Value = "Weidner"
        Fenster.btnSpeichern.PerformClick()
        Assert.Equal("Vorname = Nachname ????", Fenster.lblMeldung.Text)
        Assert.Equal("Jonas", Wert("SELECT vorname FROM dbo.teacher WHERE id = 4"))
    End Sub

    <Fact>
    Public Sub NeueZeile_Speichern_RegelGilt()
        Gestartet()
        Dim grid = Fenster.dgvTeacher
        ' Both name cells of the empty row are filled with Otto through the editing control, as a
        ' user would. Saving is refused, and the same row is then fixed to Krause and saved again.
        Dim zeile = grid.NewRowIndex
        For Each spalte In {"Vorname", "Nachname"}
            grid.CurrentCell = grid.Rows(zeile).Cells(spalte)
            grid.BeginEdit(True)
            grid.EditingControl.Text = "Otto"
            grid.EndEdit()
        Next
        Fenster.btnSpeichern.PerformClick()
        Assert.Equal("Vorname = Nachname ????", Fenster.lblMeldung.Text)
        grid.Rows(zeile).Cells("Nachname").Value = "Krause"
        Fenster.btnSpeichern.PerformClick()
        Assert.Equal("Otto", Wert("SELECT vorname FROM dbo.teacher WHERE nachname = 'Krause'"))
    End Sub

    <Fact>
    Public Sub Loeschen_VorStichtagGeht_DanachWirdAbgelehnt()
        Gestartet()
        Waehle(2)
        Fenster.btnLoeschen.PerformClick()
        ' Brenner (1972) is deleted. Lorenz (1985) is refused, and because the form reloads either
        ' way, the grid shows the state in the database.
        Assert.Equal(0L, Wert("SELECT count(*) FROM dbo.teacher WHERE id = 2"))
        Waehle(3)
        Fenster.btnLoeschen.PerformClick()
        Assert.Equal("Zu alt für eine Kündigung", Fenster.lblMeldung.Text)
        Assert.Equal(1L, Wert("SELECT count(*) FROM dbo.teacher WHERE id = 3"))
        Assert.Equal({"Hoffmann", "Lorenz", "Weidner"}, Namen(Fenster.dgvTeacher))
    End Sub

    <Fact>
    Public Sub KillTeacherById_EntferntLehrerMitSchuelern()
        Gestartet()
        Waehle(3)
        Fenster.btnKill.PerformClick()
        Assert.Equal(0L, Wert("SELECT count(*) FROM dbo.student WHERE teacherid = 3"))
        Assert.Equal({"Hoffmann", "Brenner", "Weidner"}, Namen(Fenster.dgvTeacher))
    End Sub

    <Fact>
    Public Sub TeacherCount_ZeigtAnzahl()
        Gestartet()
        Fenster.btnCount.PerformClick()
        Assert.Equal("Anzahl Lehrer: 4", Fenster.lblMeldung.Text)
    End Sub

    <Fact>
    Public Sub NewTeacher_ErscheintInDerListe()
        Gestartet()
        Fenster.txtVorname.Text = "Ute"
        Fenster.txtNachname.Text = "Sommer"
        Fenster.txtGeburtstag.Text = "03.03.1970"
        Fenster.btnNeu.PerformClick()
        ' The seed holds ids 1 to 4, so the new teacher gets 5.
        Assert.Equal("Neuer Lehrer mit Id 5", Fenster.lblMeldung.Text)
        Assert.Equal("Sommer", Namen(Fenster.dgvTeacher).Last())
        Assert.Equal(New DateTime(1970, 3, 3), Wert("SELECT geburtstag FROM dbo.teacher WHERE id = 5"))
    End Sub

    <Fact>
    Public Sub Teacher_GeburtstagUndNachname_Regeln()
        ' Checks the Teacher property rules without any database. A birthday a minute ahead
        ' throws; a Nothing last name throws, but an empty one is accepted.
        Dim t As New Teacher()
        Assert.Equal("das Geburtsdatum kann ja wohl nicht stimmen ...", Assert.Throws(Of Exception)(Sub() t.Geburtstag = DateTime.Now.AddMinutes(1)).Message)
        t.Geburtstag = DateTime.Now.AddMinutes(-1)
        t.Nachname = "Lorenz"
        Assert.Equal("Geben Sie einen Nachnamen ein!", Assert.Throws(Of Exception)(Sub() t.Nachname = Nothing).Message)
        t.Nachname = ""
        Assert.Equal("", t.Nachname)
    End Sub
End Class
