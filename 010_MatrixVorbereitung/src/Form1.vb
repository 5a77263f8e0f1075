''' <summary>
''' On load, binds the sample sales list to the binding source and then redraws the report viewer
''' from it.
''' </summary>
Public Class Form1
    Private _verkäufe As New CVerkäufe

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CVerkaufBindingSource.DataSource = Me._verkäufe.GetVerkäufe()

        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
