<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

Public Class Form1Tests
    ''' <summary>
    ''' Walks the control tree depth-first, yielding each control before its children.
    ''' </summary>
    Private Shared Iterator Function AlleControls(ByVal c As Control) As IEnumerable(Of Control)
        For Each k As Control In c.Controls
            Yield k
            For Each u In AlleControls(k)
                Yield u
            Next
        Next
    End Function

    <Fact>
    Public Sub BerichtZeigtBeimStartAlleVerkäufe()
        Using f As New Matrix_Vorbereitung.Form1
            f.Show()
            Application.DoEvents()
            ' Der Betrachter erhält genau die Datenquelle des Formulars.
            Dim ds = Assert.Single(f.ReportViewer1.LocalReport.DataSources)
            Assert.Same(f.CVerkaufBindingSource, ds.Value)
            ' Die eingebettete Berichtsdefinition passt zu ihr, sonst zeigt der Betrachter nur einen Fehlertext.
            Dim grid = AlleControls(f.ReportViewer1).OfType(Of DataGridView)().Single()
            Assert.Equal("ReportMatrix_CVerkauf", grid.Name)
            Assert.Equal(13, grid.Rows.Count)
            Assert.Equal("Tobalt", grid.Rows(0).Cells("Verkäufer").Value)
        End Using
    End Sub
End Class
