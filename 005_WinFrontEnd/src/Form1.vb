Public Class Form1
    Dim ws As New localhost.DALLELIOWebShop
    Dim dsStammdaten, dsBestellungen, dsRechnung, dsKunden As New DataSet
    
    Private Sub MyDataChange(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs)

        ' Only Artikel and Artikelgruppen are hooked up, so tax rate edits alone never enable
        ' saving.
        button1.Enabled = dsStammdaten.HasChanges

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
       
        'Stammdaten holen
        dsStammdaten = ws.Get_Stammdaten

        dataGridView1.DataSource = dsStammdaten.Tables("Artikelgruppen")
        dataGridView1.Columns(0).Width = 20
        dataGridView1.Columns(1).HeaderText = "Artikelgruppe"
        dataGridView1.Columns(1).Width = 150

        dataGridView2.DataSource = dsStammdaten.Tables("Artikel")
        ' These columns are hidden here. Beschreibung is edited in TextBox1, and the two ids come
        ' back as combo columns showing Titel.
        dataGridView2.Columns.Remove("Id")
        dataGridView2.Columns.Remove("ArtikelgruppenID")
        dataGridView2.Columns.Remove("Beschreibung")
        dataGridView2.Columns.Remove("MWStSatz")

        dataGridView2.Columns("Titel").Width = 190
        dataGridView2.Columns("NettoPreis").Width = 80
        dataGridView2.Columns("NettoPreis").DefaultCellStyle.Format = "c"
        dataGridView2.Columns("NettoPreis").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        
        Dim MwStColumn As New DataGridViewComboBoxColumn
        With MwStColumn
            .DataSource = dsStammdaten.Tables("Steuersaetze")
            .DataPropertyName = "MwStSatz"
            .ValueMember = "Id"
            .DisplayMember = "Titel"
            .HeaderText = "Steuersatz"
            .Width = 130
            ' With no display style the combo looks like plain text until the cell is edited.
            .DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing
        End With
        dataGridView2.Columns.Add(MwStColumn)
        
        Dim ArtikelgruppenColumn As New DataGridViewComboBoxColumn
        With ArtikelgruppenColumn
            .DataSource = dsStammdaten.Tables("Artikelgruppen")
            .DataPropertyName = "ArtikelgruppenID"
            .ValueMember = "Id"
            .DisplayMember = "Titel"
            .HeaderText = "Artikelgruppe"
            .Width = 150
            .DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing
            .SortMode = DataGridViewColumnSortMode.Automatic

        End With
        dataGridView2.Columns.Add(ArtikelgruppenColumn)

        'Für den Mehrzeiligen Textbox muss das Binding manuell erfolgen, weiss der Geier warum

        TextBox1.DataBindings.Add("Text", dsStammdaten.Tables("Artikel"), "Beschreibung")

        AddHandler dsStammdaten.Tables("Artikel").RowChanged, New DataRowChangeEventHandler(AddressOf Me.MyDataChange)
        AddHandler dsStammdaten.Tables("Artikelgruppen").RowChanged, New DataRowChangeEventHandler(AddressOf Me.MyDataChange)

        'Bestellungen holen
        dsBestellungen = ws.Get_Bestellungen
        ComboBox1.DataSource = dsBestellungen.Tables("Bestellungen")
        ComboBox1.DisplayMember = "Rechnung"
        ComboBox1.ValueMember = "Id"
        reportViewer1.RefreshReport()
       
    End Sub

  
    Private Sub button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button1.Click

        If Not dsStammdaten Is Nothing AndAlso dsStammdaten.HasChanges Then
            ' Only rows added, changed or deleted since the last AcceptChanges are sent, so the
            ' request size depends on the edits, not on the catalogue size.
            Dim dsAenderungen As DataSet = dsStammdaten.GetChanges 'Nur geaenderte Daten an den Server senden!
            If ws.Set_Stammdaten(dsAenderungen, "admin@webshop.example", "PASSWORD_PLACEHOLDER") Then 'Bei Erfolg... Aenderungen mit Dataset mergen und Accept aufrufen
                dsStammdaten.Merge(dsAenderungen)
                ' This marks every row as unchanged, so HasChanges turns false and the next save
                ' sends only edits made after this point.
                dsStammdaten.AcceptChanges()
                button1.Enabled = False
                MessageBox.Show("Daten erfolgreich aktualisiert!")
            Else
                ' On refusal every unsaved edit in all tables is discarded and the last accepted
                ' values return, not just the rows that were sent.
                dsStammdaten.RejectChanges()
                MessageBox.Show("Schreibzugriff nicht möglich! Wahrscheinlich haben Sie nicht die dazu erforderlichen Rechte.")
            End If           

        End If


    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        Try
            dsRechnung = ws.Get_BestellDetails(ComboBox1.SelectedValue)
            ' The designer registers sources under the same names, so clearing first leaves only
            ' the sources bound to the fetched order.
            reportViewer1.LocalReport.DataSources.Clear()
            reportViewer1.LocalReport.DataSources.Add(New _
                                                       Microsoft.Reporting.WinForms.ReportDataSource _
                                                      ("dsRechnungsdaten_Bestellungen", New BindingSource(dsRechnung, "Bestellungen")))
            reportViewer1.LocalReport.DataSources.Add(New _
                                                      Microsoft.Reporting.WinForms.ReportDataSource _
                                                      ("dsRechnungsdaten_BestellungsDetails", New BindingSource(dsRechnung, "BestellungsDetails")))
            reportViewer1.RefreshReport()
        Catch ex As Exception
            'Ich geh hier mal davon aus, das das Combobox-Event zu früh gezündet hat...
            ' That is while ValueMember is still unset; a failure after that is shown.
            If ComboBox1.ValueMember <> "" Then MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub tabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabControl1.SelectedIndexChanged


        If tabControl1.SelectedIndex = 2 Then 'Tab mit Kundenverwaltung

            ' Every switch to this tab reloads the customers, so unsaved edits made earlier on it
            ' are replaced by the server data.
            dsKunden = ws.Get_Kunden

            dataGridView3.DataSource = dsKunden.Tables("Nutzer")
            dataGridView3.Columns.Remove("Id")
            dataGridView3.Columns("IsAdmin").Width = 50


        End If

    End Sub


    Private Sub dataGridView1_SelectionChanged(sender As Object, e As EventArgs) Handles dataGridView1.SelectionChanged

        If checkBox1.Checked AndAlso GruppeGewaehlt() Then
            Dim DTView As DataTable = DirectCast(dataGridView2.DataSource, DataTable)
            ' The first column of the selected group row is used as its id. For example, group 3
            ' gives the filter "ArtikelgruppenID = 3". Without a current group row the filter stays.
            DTView.DefaultView.RowFilter = "ArtikelgruppenID = " & DirectCast(dataGridView1.CurrentRow.DataBoundItem, System.Data.DataRowView).Row(0).ToString
        End If

    End Sub

    Private Sub checkBox1_CheckedChanged(sender As Object, e As EventArgs) Handles checkBox1.CheckedChanged

        If checkBox1.Checked AndAlso GruppeGewaehlt() Then
            Dim DTView As DataTable = DirectCast(dataGridView2.DataSource, DataTable)
            DTView.DefaultView.RowFilter = "ArtikelgruppenID = " & DirectCast(dataGridView1.CurrentRow.DataBoundItem, System.Data.DataRowView).Row(0).ToString
        Else
            Dim DTView As DataTable = DirectCast(dataGridView2.DataSource, DataTable)
            ' An empty filter shows every product again.
            DTView.DefaultView.RowFilter = ""
        End If

    End Sub

    Private Sub dataGridView2_DefaultValuesNeeded(sender As Object, e As DataGridViewRowEventArgs) Handles dataGridView2.DefaultValuesNeeded

        e.Row.Cells(0).Value = "?"
        e.Row.Cells(1).Value = "0"
        ' Cells are addressed by index, so this relies on the column order left after the removals
        ' and the two appended combo columns. It also needs at least one tax rate row; the group
        ' is only filled in while a group row is selected.
        e.Row.Cells(2).Value = dsStammdaten.Tables("Steuersaetze").Rows(0).Field(Of Integer)("ID").ToString
        If GruppeGewaehlt() Then e.Row.Cells(3).Value = DirectCast(dataGridView1.CurrentRow.DataBoundItem, System.Data.DataRowView).Row(0).ToString

    End Sub

    ' True while dataGridView1 has a current group row with an id (not the new-row line).
    Private Function GruppeGewaehlt() As Boolean
        Dim zeile As System.Data.DataRowView = If(dataGridView1.CurrentRow Is Nothing, Nothing, TryCast(dataGridView1.CurrentRow.DataBoundItem, System.Data.DataRowView))
        Return zeile IsNot Nothing AndAlso Not IsDBNull(zeile.Row(0))
    End Function

    Private Sub button2_Click(sender As Object, e As EventArgs) Handles button2.Click

        If Not dsKunden Is Nothing AndAlso dsKunden.HasChanges Then
            Dim dsAenderungen As DataSet = dsKunden.GetChanges 'Nur geaenderte Daten an den Server senden!
            If ws.Set_Kunden(dsAenderungen, "admin@webshop.example", "PASSWORD_PLACEHOLDER") Then 'Bei Erfolg... Aenderungen mit Dataset mergen und Accept aufrufen
                dsKunden.Merge(dsAenderungen)
                dsKunden.AcceptChanges()
                MessageBox.Show("Daten erfolgreich aktualisiert!")
            Else
                dsKunden.RejectChanges()
                MessageBox.Show("Schreibzugriff nicht möglich! Wahrscheinlich haben Sie nicht die dazu erforderlichen Rechte.")
            End If

        End If

    End Sub

End Class
