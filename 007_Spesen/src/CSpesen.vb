''' <summary>
''' Computes an allowance for a start-to-end period: partial days earn 6 at 8 hours and 6 more at
''' 14, and each full day between earns 24.
''' </summary>
Public Class CSpesen

    Private Shared Function oneDay(ByVal dat1 As Date, ByVal dat2 As Date) As Double
        Dim tmpSpesen As Double = 0
        Dim cStunden As Integer
        ' Floors hours, so 13.9 hours earns 6, not 12.
        cStunden = CInt(Math.Floor((dat2 - dat1).TotalHours))
        If cStunden >= 8 Then tmpSpesen += 6
        If cStunden >= 14 Then tmpSpesen += 6
        Return tmpSpesen
    End Function

    Public Shared Function getSpesen(ByVal beginn As Date, ByVal ende As Date) As Double
        Dim _beginn As Date
        Dim _ende As Date
        Dim tmpSpesen As Double = 0

        _beginn = Convert.ToDateTime(beginn.ToShortDateString)
        _ende = Convert.ToDateTime(ende.ToShortDateString)
        ' Counts calendar days inclusively: Mon 20:00 to Wed 10:00 gives 3.
        Dim cTage As Integer = (_ende - _beginn).Days + 1

        If cTage = 1 Then tmpSpesen += oneDay(beginn, ende)
        If cTage > 1 Then
            Dim _Tag As Date = _beginn.AddDays(1)
            ' The first day runs from start to the next midnight.
            tmpSpesen += oneDay(beginn, _Tag)
            tmpSpesen += oneDay(_ende, ende)
        End If
        If cTage > 2 Then tmpSpesen += 24 * (cTage - 2)
        Return tmpSpesen
    End Function
End Class
