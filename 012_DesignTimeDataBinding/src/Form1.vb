Public Class Form1

    Private verkäufe As New CVerkäufe
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        ' Replaces the design-time type source before Load handlers run.
        CVerkaufBindingSource.DataSource = verkäufe.GetVerkäufe
        ' CVerkauf has no parameterless constructor, so AddingNew creates the new sale.
        CVerkaufBindingSource.AllowNew = True
        MyBase.OnLoad(e)
    End Sub

    Private Sub CVerkaufBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles CVerkaufBindingSource.AddingNew
        e.NewObject = New CVerkauf("", "", 0, Date.Today)
    End Sub

    Private Sub CVerkaufBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles CVerkaufBindingSource.ListChanged
        ' Mono's AddNew keeps the old position: show the added sale for editing.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then CVerkaufBindingSource.Position = e.NewIndex
    End Sub

    Private Sub CVerkaufBindingNavigator_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CVerkaufBindingNavigator.ItemClicked
        ' Mono's navigator moves without validating: write the edit of the active field first.
        If ActiveControl IsNot Nothing Then
            For Each b As Binding In ActiveControl.DataBindings
                Try
                    b.WriteValue()
                Catch ex As ArgumentException
                    b.ReadValue() ' an entry that does not parse is dropped
                End Try
            Next
        End If
    End Sub
End Class
