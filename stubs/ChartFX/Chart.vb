' Renderer stand-in for the chart control SoftwareFX.ChartFX.Lite.Chart: draws the rows of its
' DataSource (a DataTable) as plain bars, one series for each Number column, the labels from the
' String column, and a legend with the column names.
Imports System.Data
Imports System.Drawing
Imports System.Windows.Forms

Namespace SoftwareFX.ChartFX.Lite

    Public Enum DataType
        NotUsed
        [String]
        Number
    End Enum

    Public Class Chart
        Inherits Control

        Private ReadOnly _types As New Dictionary(Of Integer, Global.SoftwareFX.ChartFX.Lite.DataType)
        Private _dataSource As Object
        Private Shared ReadOnly Colors As Color() = {Color.SteelBlue, Color.IndianRed, Color.SeaGreen, Color.Goldenrod, Color.MediumPurple, Color.Gray}

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
            BackColor = Color.White
        End Sub

        ' How column index is read: String = label, Number = series.
        Public Property DataType(ByVal index As Integer) As Global.SoftwareFX.ChartFX.Lite.DataType
            Get
                Dim t As Global.SoftwareFX.ChartFX.Lite.DataType
                If _types.TryGetValue(index, t) Then Return t
                Dim table As DataTable = TryCast(_dataSource, DataTable)
                If table Is Nothing OrElse index >= table.Columns.Count Then Return Global.SoftwareFX.ChartFX.Lite.DataType.NotUsed
                Select Case Type.GetTypeCode(table.Columns(index).DataType)
                    Case TypeCode.String : Return Global.SoftwareFX.ChartFX.Lite.DataType.String
                    Case TypeCode.Byte To TypeCode.Decimal : Return Global.SoftwareFX.ChartFX.Lite.DataType.Number
                End Select
                Return Global.SoftwareFX.ChartFX.Lite.DataType.NotUsed
            End Get
            Set(ByVal value As Global.SoftwareFX.ChartFX.Lite.DataType)
                _types(index) = value
                Invalidate()
            End Set
        End Property

        Public Property DataSource() As Object
            Get
                Return _dataSource
            End Get
            Set(ByVal value As Object)
                ' A Number column holding text fails here, where the caller sees it, and the chart keeps its data.
                Dim table As DataTable = TryCast(value, DataTable)
                If table IsNot Nothing Then
                    For Each row As DataRow In table.Rows
                        For Each t As KeyValuePair(Of Integer, Global.SoftwareFX.ChartFX.Lite.DataType) In _types
                            If t.Value = Global.SoftwareFX.ChartFX.Lite.DataType.Number AndAlso t.Key < table.Columns.Count Then Chart.Value(row, t.Key)
                        Next
                    Next
                End If
                _dataSource = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim table As DataTable = TryCast(_dataSource, DataTable)
            If table Is Nothing Then Return
            Dim g As Graphics = e.Graphics
            Dim labelCol As Integer = -1
            Dim series As New List(Of Integer)
            For c As Integer = 0 To table.Columns.Count - 1
                If DataType(c) = Global.SoftwareFX.ChartFX.Lite.DataType.String AndAlso labelCol < 0 Then labelCol = c
                If DataType(c) = Global.SoftwareFX.ChartFX.Lite.DataType.Number Then series.Add(c)
            Next
            Dim max As Double = 0
            For Each row As DataRow In table.Rows
                For Each c As Integer In series
                    max = Math.Max(max, Value(row, c))
                Next
            Next
            If max <= 0 Then max = 1
            ' Legend on the right, plot area on the left
            Dim legendWidth As Integer = 0
            For Each c As Integer In series
                legendWidth = Math.Max(legendWidth, CInt(g.MeasureString(table.Columns(c).ColumnName, Font).Width) + 24)
            Next
            For i As Integer = 0 To series.Count - 1
                Dim y As Integer = 10 + i * (Font.Height + 4)
                Using b As New SolidBrush(Colors(i Mod Colors.Length))
                    g.FillRectangle(b, Width - legendWidth - 4, y + 2, 10, 10)
                End Using
                g.DrawString(table.Columns(series(i)).ColumnName, Font, Brushes.Black, Width - legendWidth + 10, y)
            Next
            Dim plot As New Rectangle(40, 10, Width - legendWidth - 60, Height - 20 - Font.Height - 10)
            If plot.Width <= 0 OrElse plot.Height <= 0 Then Return
            g.DrawLine(Pens.Black, plot.Left, plot.Top, plot.Left, plot.Bottom)
            g.DrawLine(Pens.Black, plot.Left, plot.Bottom, plot.Right, plot.Bottom)
            For t As Integer = 0 To 4
                Dim y As Integer = plot.Bottom - CInt(plot.Height * t / 4)
                g.DrawLine(Pens.LightGray, plot.Left + 1, y, plot.Right, y)
                Dim s As String = (max * t / 4).ToString("0.##")
                g.DrawString(s, Font, Brushes.Black, plot.Left - g.MeasureString(s, Font).Width - 2, y - Font.Height \ 2)
            Next
            If table.Rows.Count = 0 OrElse series.Count = 0 Then Return
            Dim groupWidth As Single = CSng(plot.Width / table.Rows.Count)
            Dim barWidth As Single = groupWidth * 0.8F / series.Count
            For r As Integer = 0 To table.Rows.Count - 1
                Dim row As DataRow = table.Rows(r)
                Dim x As Single = plot.Left + r * groupWidth + groupWidth * 0.1F
                For i As Integer = 0 To series.Count - 1
                    Dim h As Single = CSng(plot.Height * Value(row, series(i)) / max)
                    Using b As New SolidBrush(Colors(i Mod Colors.Length))
                        g.FillRectangle(b, x + i * barWidth, plot.Bottom - h, barWidth, h)
                    End Using
                Next
                Dim label As String = If(labelCol >= 0, row(labelCol).ToString(), (r + 1).ToString())
                Dim size As SizeF = g.MeasureString(label, Font)
                g.DrawString(label, Font, Brushes.Black, plot.Left + r * groupWidth + (groupWidth - size.Width) / 2, plot.Bottom + 3)
            Next
        End Sub

        ' A cell as a number (Null counts as 0).
        Private Shared Function Value(ByVal row As DataRow, ByVal column As Integer) As Double
            If row.IsNull(column) Then Return 0
            Return Convert.ToDouble(row(column))
        End Function

    End Class

End Namespace
