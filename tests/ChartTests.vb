''' <summary>
''' Checks gChart by reading pixels of the bitmap it renders. With origin (10, 80) and stepSize 10,
''' the points land at (20, 70), (30, 70) and (50, 50). An alpha of 0 marks a pixel nothing was
''' drawn on.
''' </summary>
Public Class ChartTests
    <Fact>
    Public Sub LineChart_JoinsThePoints_AndDotsThemWhileShowDotsIsSet()
        Using picture As New PictureBox With {.Size = New Size(100, 100)}
            Dim origin As New Point(10, 80)
            Dim series As New List(Of KeyValuePair(Of Integer, Integer)) From {
                New KeyValuePair(Of Integer, Integer)(1, 1), New KeyValuePair(Of Integer, Integer)(2, 1), New KeyValuePair(Of Integer, Integer)(4, 3)}
            Dim chart As New gChart(picture, origin, series, Nothing, gChart.aType.lineChart)
            Dim at = Function(key As Integer, value As Integer) New Point(origin.X + key * gChart.stepSize, origin.Y - value * gChart.stepSize)
            Dim first As Point = at(1, 1), second As Point = at(2, 1), last As Point = at(4, 3)
            Dim pixel = Function(x As Integer, y As Integer) DirectCast(picture.Image, Bitmap).GetPixel(x, y)

            ' With dots off, (20, 73) lies 3 px below the first point and off the 2 px line, so it
            ' stays transparent.
            Assert.Equal(0, pixel(first.X, first.Y + 3).A)
            chart.showDots = True
            ' The midpoint (25, 70) of the first segment gives the series' line color.
            Dim line As Color = pixel((first.X + second.X) \ 2, first.Y)
            Assert.NotEqual(0, line.A)
            Assert.Equal(line, pixel((second.X + last.X) \ 2, (second.Y + last.Y) \ 2))
            ' With dots on, the same pixel falls inside the first point's dot.
            Assert.Equal(line, pixel(first.X, first.Y + 3))
            Assert.Equal(line, pixel(last.X + 3, last.Y))
            ' (56, 50) lies beyond the last dot's right edge at 53 and past the line's end.
            Assert.Equal(0, pixel(last.X + 6, last.Y).A)

            chart.showDots = False
            Assert.Equal(0, pixel(first.X, first.Y + 3).A)
            Assert.Equal(line, pixel((first.X + second.X) \ 2, first.Y))
        End Using
    End Sub
End Class
