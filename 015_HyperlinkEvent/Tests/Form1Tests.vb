Imports System.Reflection
Imports Microsoft.Reporting.WinForms

<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

Public Class Form1Tests
    Private Const Privat As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    ''' <summary>
    ''' Walks every control below c depth first, yielding a parent before its children. This is
    ''' needed because the link labels sit nested inside the report viewer's own controls.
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
    Public Sub KlickAufLinkZeigtUriUndÖffnetNicht()
        Using f As New Hyperlink_Event.Form1
            f.Show()
            ' Processes pending messages after Show so the viewer has built its link controls
            ' before they are searched.
            Application.DoEvents()
            Dim links = AlleControls(f.ReportViewer1).OfType(Of LinkLabel)().ToList()
            Assert.True(links.Count >= 2)
            Dim gesehen As HyperlinkEventArgs = Nothing
            AddHandler f.ReportViewer1.Hyperlink, Sub(s, e) gesehen = e
            ' Das Meldungsfenster blockiert: ein Timer liest seinen Text und schließt es.
            Dim meldung As String = Nothing
            Dim t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(x) x IsNot f).ToList()
                                       ' Reads the box's private field msgbox_text before closing
                                       ' it, to compare with the hyperlink afterwards.
                                       meldung = CStr(box.GetType().GetField("msgbox_text", Privat).GetValue(box))
                                       box.Close()
                                   Next
                               End Sub
            t.Start()
            ' Calls the protected OnLinkClicked by reflection to stand in for a user's click. The
            ' call does not return while the message box is open, so only the timer can read the
            ' box and close it.
            GetType(LinkLabel).GetMethod("OnLinkClicked", Privat).Invoke(links(0), {New LinkLabelLinkClickedEventArgs(links(0).Links(0))})
            t.Stop()
            Assert.Equal(CStr(links(0).Tag), gesehen.Hyperlink)
            Assert.True(gesehen.Cancel)
            ' The message shown is the hyperlink in Uri-normalized form, not the raw Tag string.
            Assert.Equal(New Uri(gesehen.Hyperlink).ToString(), meldung)
        End Using
    End Sub
End Class
