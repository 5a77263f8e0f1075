' Demonstrates an Entity Framework object context over members (Mitglieder) and clubs (Vereine)
' from a Windows form. The ctx field is shared by most handlers: button1 creates it and hooks its
' state manager so each tracked change is logged into listBox1. The handlers that use ctx need
' button1 clicked first. Objects are created, related and edited in memory, and nothing is written
' until button3 calls SaveChanges. Button11 lists the pending changes, and the Entity SQL and LINQ
' handlers at the end open their own connection or context instead of ctx.
Imports System.Data.Objects

Public Class Form1

    ''' <summary>
    ''' Shared context, Nothing until button1 runs; replaced there and in button7.
    ''' </summary>
    Dim ctx As VereinDBEntities
#Region "EventHandler"
    Private Sub ObjectStateManager_ObjectStateManagerChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        ' Inserting at index 0 keeps the newest state change at the top of the list.
        listBox1.Items.Insert(0, e.Action.ToString & ": " & e.Element.ToString)
    End Sub
#End Region
#Region "Context"
    Private Sub button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button1.Click
        ' The handler is unhooked before disposal so that only the new context feeds the log.
        If ctx IsNot Nothing Then
            RemoveHandler ctx.ObjectStateManager.ObjectStateManagerChanged, AddressOf ObjectStateManager_ObjectStateManagerChanged
            ctx.Dispose()
        End If
        ctx = New VereinDBEntities
        AddHandler ctx.ObjectStateManager.ObjectStateManagerChanged, AddressOf ObjectStateManager_ObjectStateManagerChanged

    End Sub
#End Region
#Region "Abrufen"
    Private Sub button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button2.Click
        ' Binding the entity set runs the query against the database; its navigation collections
        ' also become grid columns, which are removed next.
        dataGridView1.DataSource = ctx.Mitglieder
        ' If a column is absent, Remove fails and the empty Catch swallows it; a failure on the
        ' first removal skips the second.
        Try
            dataGridView1.Columns.Remove("VereinsVorsitze")
            dataGridView1.Columns.Remove("VereinsMitgliedschaften")
        Catch
        End Try
    End Sub
#End Region
#Region "SaveChanges"
    Private Sub button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button3.Click
        Try
            ' All Added, Modified and Deleted entries tracked by ctx are written in this one call.
            ctx.SaveChanges()
        Catch ex As OptimisticConcurrencyException
            ' On a conflict the cached members are overwritten with database values, and the save
            ' is retried; a conflict on the retry is not caught.
            ctx.Refresh(RefreshMode.StoreWins, ctx.Mitglieder)
            ctx.SaveChanges()
        End Try
    End Sub
#End Region
#Region "Objekte erzeugen"
    Private Sub button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button4.Click
        ' Adding puts each new member in the Added state; none reaches the database before button3
        ' saves.
        Dim g = Mitglieder.CreateMitglieder(0, "Hans", "Glück")
        'Eintrag in Context eintragen
        ctx.AddToMitglieder(g)

        'Fluenter Aufruf
        ctx.AddToMitglieder(Mitglieder.CreateMitglieder(0, "Paul", "Waldner"))
        ctx.AddToMitglieder(Mitglieder.CreateMitglieder(0, "Werner", "Wiesengrün"))
    End Sub

    Private Sub button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button5.Click
        ' The query below goes to the database, so First throws unless a saved member with last
        ' name Glück exists; a merely added one is not found.
        Dim v As New Vereine With {.Name = "Taubenzüchter", .Ort = "Bad Taubhausen", .PLZ = "12345", .Strasse = "Bienengasse 333"}

        'eins der Mitglieder soll auch Vorsitzender des eben erzeugtes Vereins sein.
        v.Mitgliedsliste.Add((From m In ctx.Mitglieder Where m.Nachname = "Glück").First())
        'Problem: Objekt ist bereits im Kontext enthalten, aber auch -> Kontext.Mitglieder trägt einen Members-Eintrag ein
        'Lösung: Finde das Objekt im Kontext und hänge den neuen Verein daran

        Call (From m In ctx.Mitglieder Where m.Nachname = "Glück").First().VereinsVorsitze.Add(v)
    End Sub

    Private Sub button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button6.Click
        ' Nothing here touches the database until the club is added and saved.
        Dim v2 As New Vereine With {.Name = "VB-Freunde", .Ort = "Frankfurt", .PLZ = "54321", .Strasse = "Programiererweg 5"}
        'Mitglieder-Objekte werden nicht explizit in den Context eingefügt, da sie ja Kindobjekte des Vereines sind
        v2.Mitgliedsliste.Add(Mitglieder.CreateMitglieder(0, "Thomas", "Belnezo"))
        v2.Mitgliedsliste.Add(Mitglieder.CreateMitglieder(0, "Walter", "Brivitra"))
        ' This Where runs over the in-memory list, so it finds Belnezo, which has just been added
        ' and not yet saved.
        v2.Vorsitzender = v2.Mitgliedsliste.Where(Function(m) m.Nachname = "Belnezo").First()
        ' Adding the club last brings the whole graph, both members and the chair link, into the
        ' context in one step.
        ctx.AddToVereine(v2)
    End Sub

#End Region
#Region "ApplyPropertyChanges"
    Private Sub button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button7.Click
        'Namen eines Objektes ändern und speichern -> Sollte eigentlich kein Problem sein
        Dim v = ctx.Vereine.First(Function(v1) v1.Name.Contains("VB"))
        ' First throws if no club name contains VB; the club is shown as Unchanged while still
        ' tracked.
        MessageBox.Show(v.Name & ": " & v.EntityState.ToString)

        'Kontext freigeben -> neuen Kontext erstellen
        ctx.Dispose()

        'Namen ändern
        v.Name = "VB-Freunde 2008 e.V."
        MessageBox.Show(v.Name & ": " & v.EntityState.ToString)


        ' The new context does not know v, so its key is built from v's key values.
        ctx = New VereinDBEntities
        'Key ermitteln
        Dim key = ctx.CreateEntityKey("Vereine", v)

        Dim currentValue
        ' TryGetObjectByKey loads the stored club into the new context. ApplyPropertyChanges then
        ' copies v's scalar values onto that tracked copy, marking the changed ones Modified so
        ' SaveChanges issues an update. If no row matches, nothing is applied.
        If ctx.TryGetObjectByKey(key, currentValue) Then
            ctx.ApplyPropertyChanges("Vereine", v)
        End If

        'Speichern
        ctx.SaveChanges()

    End Sub

#End Region

#Region "Beziehungen-Vorgänger"
    Private Sub button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button8.Click
        ' Column 0 of the selected row is read as the member Id, so the grid must be showing
        ' Mitglieder, e.g. after button2.
        Dim id As Integer = Integer.Parse(dataGridView1.CurrentRow.Cells(0).Value.ToString)
        'Welche Vereine, in denen der markierte Mitglieder Mitglied ist.
        Dim vereine = ctx.Mitglieder.Include("VereinsMitgliedschaften").Where(Function(m) m.Id = id).FirstOrDefault.VereinsMitgliedschaften
        dataGridView2.DataSource = vereine
    End Sub
    Private Sub button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button9.Click
        ' Include loads the member list in the same query as the club.
        Dim verein = ctx.Vereine.Include("Mitgliedsliste").Where(Function(v) v.Name.Contains("VB")).FirstOrDefault
        ' Without a matching club the list stays empty.
        Dim collection = If(verein Is Nothing, Nothing, verein.Mitgliedsliste)
        dataGridView2.DataSource = collection
    End Sub

    Private Sub button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button10.Click
        ' Include loads the chair together with the club.
        Dim ver = ctx.Vereine.Include("Vorsitzender").Where(Function(v) v.Name.Contains("VB")).FirstOrDefault()
        ' Without a matching club nothing is shown, and a club without a chair shows only its name.
        If ver Is Nothing Then Return
        MessageBox.Show(ver.Name)
        If ver.Vorsitzender IsNot Nothing Then MessageBox.Show(ver.Vorsitzender.Vorname & " " & ver.Vorsitzender.Nachname)
    End Sub


#End Region

    Private Sub button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button11.Click
        listBox1.Items.Clear()
        ' Modified entries are listed first, with each field's original and current value; only
        ' the first key member is shown.
        For Each entry As ObjectStateEntry In ctx.ObjectStateManager.GetObjectStateEntries(EntityState.Modified)
            listBox1.Items.Add("Änderung für: " & entry.EntityKey.EntityContainerName & "." & entry.EntityKey.EntitySetName & "." & entry.EntityKey.EntityKeyValues.First().Key & " = " & entry.EntityKey.EntityKeyValues.First().Value)

            For i As Integer = 0 To entry.CurrentValues.FieldCount - 1
                listBox1.Items.Add(entry.CurrentValues.DataRecordInfo.FieldMetadata(i).FieldType.ToString() & ": " & entry.OriginalValues.GetValue(i) & " -> " & entry.CurrentValues.GetValue(i))
            Next
            listBox1.Items.Add("")

        Next
        ' Relationship entries are filtered out because they have no EntityKey of their own.
        For Each entry As ObjectStateEntry In ctx.ObjectStateManager.GetObjectStateEntries(EntityState.Deleted).Where(Function(en) Not en.IsRelationship)
            listBox1.Items.Add("Gelöscht: " & entry.EntityKey.EntityContainerName & "." & entry.EntityKey.EntitySetName & "." & entry.EntityKey.EntityKeyValues.First().Key & " = " & entry.EntityKey.EntityKeyValues.First().Value)
            listBox1.Items.Add("")
        Next

        ' Added entries still carry temporary keys without key values, so only container and set
        ' are shown.
        For Each entry As ObjectStateEntry In ctx.ObjectStateManager.GetObjectStateEntries(EntityState.Added).Where(Function(en) Not en.IsRelationship)
            listBox1.Items.Add("Hinzugefügt: " & entry.EntityKey.EntityContainerName & "." & entry.EntityKey.EntitySetName)
            For i As Integer = 0 To entry.CurrentValues.FieldCount - 1
                listBox1.Items.Add(entry.CurrentValues.DataRecordInfo.FieldMetadata(i).FieldType.ToString() & ": " & entry.CurrentValues.GetValue(i))
            Next
            listBox1.Items.Add("")
        Next

    End Sub

#Region "ESQL"
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ' A named connection string and Entity SQL are used directly, independent of ctx.
        Using ec As New Data.EntityClient.EntityConnection("Name=VereinDBEntities")
            ec.Open()

            'Create Command
            Dim cmd As Data.EntityClient.EntityCommand = ec.CreateCommand
            cmd.CommandText = "SELECT VALUE m FROM VereinDBEntities.Mitglieder AS m ORDER BY m.Nachname"
            ' SequentialAccess requires columns to be read in order; only Nachname is read per
            ' row.
            Dim rdr As Data.Common.DbDataReader = cmd.ExecuteReader(Data.CommandBehavior.SequentialAccess)

            While rdr.Read
                listBox1.Items.Add(rdr("Nachname").ToString())
            End While
            rdr.Close()
        End Using
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Dim c As New VereinDBEntities

        ' The query navigates to the chair inside Entity SQL and runs when the grid binds it. It
        ' uses its own context, so edits made in the grid are not saved by button3.
        Dim oq As ObjectQuery(Of Vereine) = c.CreateQuery(Of Vereine)("SELECT VALUE v FROM VereinDBEntities.Vereine AS v WHERE v.Vorsitzender.Nachname == 'Belnezo'")
        dataGridView1.DataSource = oq

    End Sub
#End Region
#Region "LINQ"
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Dim c As New VereinDBEntities

        ' First throws if no club has a chair named Belnezo.
        Dim v As Vereine = (From ve In c.Vereine Where ve.Vorsitzender.Nachname = "Belnezo" Select ve).First()

        ' The query does not bring the chair along, so the reference is loaded explicitly before
        ' its name is read.
        v.VorsitzenderReference.Load()
        MessageBox.Show(v.Vorsitzender.Vorname)

        ' A one-element array lets the grid bind the single club as a list.
        dataGridView2.DataSource = {v}


    End Sub
#End Region

End Class
