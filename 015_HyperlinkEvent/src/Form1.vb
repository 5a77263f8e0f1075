Public Class Form1
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Enable hyperlink events on the report
        Me.ReportViewer1.LocalReport.EnableHyperlinks = True
        ' Render only after hyperlinks are enabled, so links are active.
        Me.ReportViewer1.RefreshReport()

    End Sub

    ''' <summary>
    ''' A link that isn't an absolute URI makes the Uri constructor below throw.
    ''' </summary>
    Private Sub ReportViewer1_Hyperlink(ByVal sender As Object, ByVal e As Microsoft.Reporting.WinForms.HyperlinkEventArgs) Handles ReportViewer1.Hyperlink

        'Prevent the click event from opening the hyperlink
        e.Cancel = True

        'Get the hyperlink url from the EventArgs and show it as a Uri
        Dim hyperlink As New Uri(e.Hyperlink)
        MessageBox.Show(hyperlink.ToString)

    End Sub

End Class
