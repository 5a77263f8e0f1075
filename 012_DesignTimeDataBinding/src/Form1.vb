Public Class Form1

    Private verkäufe As New CVerkäufe
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        ' Replaces the design-time type source before Load handlers run.
        CVerkaufBindingSource.DataSource = verkäufe.GetVerkäufe
        MyBase.OnLoad(e)
    End Sub
End Class
