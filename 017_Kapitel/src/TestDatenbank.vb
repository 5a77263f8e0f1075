''' <summary>
''' Lehrer und ihre Schüler über TestDataContext (Datenbank School, siehe My.Settings.SchoolConnectionString).
''' </summary>
Public Class TestDatenbank

    Private db As TestDataContext

    Private Sub TestDatenbank_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dgvTeacher.DefaultCellStyle.DataSourceNullValue = Nothing
        Laden()
    End Sub

    ''' <summary>Neuer Kontext, damit die Liste den Stand der Datenbank zeigt.</summary>
    Private Sub Laden()
        db = New TestDataContext(New SqlServer.TSqlConnection(My.Settings.SchoolConnectionString))
        dgvTeacher.DataSource = From t In db.Teacher Order By t.Id Select t
        ' Monos Tabelle zählt sonst Zeilen, die sie in der vorigen Liste angelegt hat, mit.
        CType(BindingContext(dgvTeacher.DataSource), CurrencyManager).Refresh()
        If dgvTeacher.Columns.Contains("Student") Then dgvTeacher.Columns("Student").Visible = False
        ZeigeSchueler()
    End Sub

    Private Function AktuellerLehrer() As Teacher
        If dgvTeacher.CurrentRow Is Nothing Then Return Nothing
        Return TryCast(dgvTeacher.CurrentRow.DataBoundItem, Teacher)
    End Function

    Private Sub ZeigeSchueler()
        Dim t = AktuellerLehrer()
        If t Is Nothing OrElse t.Id = 0 Then
            dgvStudent.DataSource = Nothing
        Else
            dgvStudent.DataSource = db.StudentsbyTeacher(t.Id).ToList()
            If dgvStudent.Columns.Contains("Teacher") Then dgvStudent.Columns("Teacher").Visible = False
        End If
    End Sub

    Private Sub Meldung(text As String)
        lblMeldung.Text = text
        MessageBox.Show(text, Me.Text)
    End Sub

    Private Sub dgvTeacher_SelectionChanged(sender As Object, e As EventArgs) Handles dgvTeacher.SelectionChanged
        If db IsNot Nothing Then ZeigeSchueler()
    End Sub

    ' Monos Tabelle legt nach dem neuen Lehrer keine leere Zeile an und hält dann ihn für die neue Zeile:
    ' Tab, Enter oder Speichern darin beendet das Programm. Der Lehrer wird hier gleich übernommen (sonst
    ' verwirft Mono ihn beim Betreten der nächsten leeren Zeile) und die leere Zeile angelegt; unter Windows
    ' gibt es diese Mono-Felder nicht, dort geschieht nichts.
    Private Sub dgvTeacher_UserAddedRow(sender As Object, e As DataGridViewRowEventArgs) Handles dgvTeacher.UserAddedRow
        Dim neueZeileInArbeit = GetType(DataGridView).GetField("new_row_editing", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        If neueZeileInArbeit Is Nothing Then Return
        BindingContext(dgvTeacher.DataSource).EndCurrentEdit()
        neueZeileInArbeit.SetValue(dgvTeacher, False)
        GetType(DataGridView).GetMethod("PrepareEditingRow", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dgvTeacher, {False, False})
    End Sub

    Private Sub dgvTeacher_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles dgvTeacher.DataError
        Meldung(e.Exception.Message)
    End Sub

    Private Sub btnSpeichern_Click(sender As Object, e As EventArgs) Handles btnSpeichern.Click
        Try
            dgvTeacher.EndEdit()
            ' Monos Tabelle legt schon beim Betreten der leeren Zeile einen Lehrer an; unausgefüllte bleiben weg.
            For Each t In db.GetChangeSet().Inserts.OfType(Of Teacher)().Where(Function(x) x.Vorname Is Nothing AndAlso x.Nachname Is Nothing).ToList()
                db.Teacher.DeleteOnSubmit(t)
            Next
            db.SubmitChanges()
            Laden()
            lblMeldung.Text = "Gespeichert."
        Catch ex As Exception
            Meldung(ex.Message)
        End Try
    End Sub

    Private Sub btnLoeschen_Click(sender As Object, e As EventArgs) Handles btnLoeschen.Click
        Dim t = AktuellerLehrer()
        If t Is Nothing Then Return
        Try
            db.Teacher.DeleteOnSubmit(t)
            db.SubmitChanges()
            lblMeldung.Text = "Gelöscht: " & t.Vorname & " " & t.Nachname
        Catch ex As Exception
            Meldung(ex.Message)
        End Try
        Laden()
    End Sub

    Private Sub btnKill_Click(sender As Object, e As EventArgs) Handles btnKill.Click
        Dim t = AktuellerLehrer()
        If t Is Nothing OrElse t.Id = 0 Then Return
        db.KillTeacherById(t.Id)
        Laden()
        lblMeldung.Text = "Entfernt: " & t.Vorname & " " & t.Nachname & " mit seinen Schülern"
    End Sub

    Private Sub btnCount_Click(sender As Object, e As EventArgs) Handles btnCount.Click
        Meldung("Anzahl Lehrer: " & db.TeacherCount())
    End Sub

    Private Sub btnNeu_Click(sender As Object, e As EventArgs) Handles btnNeu.Click
        Try
            Dim id = db.NewTeacher(txtVorname.Text, txtNachname.Text, CDate(txtGeburtstag.Text))
            Laden()
            lblMeldung.Text = "Neuer Lehrer mit Id " & id
        Catch ex As Exception
            Meldung(ex.Message)
        End Try
    End Sub
End Class
