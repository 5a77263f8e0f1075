Imports Spesen

<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

Public Class SpesenTests

    ' Reise über drei Tage: erster Tag 6:00 bis Mitternacht (18 h), ein voller Tag, letzter Tag bis 10:00.
    <Fact>
    Public Sub MehrtaegigeReise()
        Assert.Equal(12 + 24 + 6, CSpesen.getSpesen(New Date(2008, 3, 3, 6, 0, 0), New Date(2008, 3, 5, 10, 0, 0)))
    End Sub

    ' Ein Tag: nur ganze Stunden zählen, 6 ab 8 Stunden, 6 mehr ab 14 Stunden.
    <Theory>
    <InlineData(7, 59, 0)>
    <InlineData(8, 0, 6)>
    <InlineData(13, 59, 6)>
    <InlineData(14, 0, 12)>
    Public Sub EinTagStundenschwellen(ByVal stunden As Integer, ByVal minuten As Integer, ByVal erwartet As Double)
        Dim beginn As New Date(2008, 3, 3, 6, 0, 0)
        Assert.Equal(erwartet, CSpesen.getSpesen(beginn, beginn.AddHours(stunden).AddMinutes(minuten)))
    End Sub

    ' Zwei Tage ohne vollen Tag dazwischen: jeder Tag zählt für sich, an Mitternacht geteilt.
    <Fact>
    Public Sub ZweiTageGetrennt()
        ' 18:00 bis 6:00: je 6 Stunden vor und nach Mitternacht, zusammen 12 Stunden, aber kein Tag erreicht 8.
        Assert.Equal(0, CSpesen.getSpesen(New Date(2008, 3, 3, 18, 0, 0), New Date(2008, 3, 4, 6, 0, 0)))
        ' 14:00 bis 14:00: 10 Stunden am ersten, 14 am zweiten Tag.
        Assert.Equal(6 + 12, CSpesen.getSpesen(New Date(2008, 3, 3, 14, 0, 0), New Date(2008, 3, 4, 14, 0, 0)))
    End Sub
End Class
