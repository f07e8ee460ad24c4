''' <summary>
''' Draws a chart on a PictureBox's Image: the two axes through the origin and, for each series
''' that is not Nothing, a line joining its points. A point (key, value) stands at
''' origin.X + key * stepSize, origin.Y - value * stepSize.
''' </summary>
Public Class gChart
    Public Enum aType
        lineChart
    End Enum

    ''' <summary>
    ''' Pixels per unit on both axes, shared with the tests through Friend. With origin (10, 80),
    ''' the point (4, 3) lands at (10 + 40, 80 - 30) = (50, 50).
    ''' </summary>
    Friend Const stepSize As Integer = 10
    Private ReadOnly picture As PictureBox
    Private ReadOnly origin As Point
    Private ReadOnly series As List(Of KeyValuePair(Of Integer, Integer))()
    Private ReadOnly chartType As aType
    Private dots As Boolean

    Public Sub New(picture As PictureBox, origin As Point, series1 As List(Of KeyValuePair(Of Integer, Integer)), series2 As List(Of KeyValuePair(Of Integer, Integer)), chartType As aType)
        Me.picture = picture
        Me.origin = origin
        ' There are always exactly two slots, matching the two colors in Draw, so slot i is drawn
        ' in colors(i): the first in red, the second in blue. A Nothing slot is skipped.
        Me.series = {series1, series2}
        Me.chartType = chartType
        ' Drawing at once means picture.Image is set before any property is touched.
        Draw()
    End Sub

    Public Property showDots As Boolean
        Get
            Return dots
        End Get
        Set(value As Boolean)
            dots = value
            ' Each change rebuilds the whole bitmap, so turning dots off really removes them
            ' instead of leaving old pixels.
            Draw()
        End Set
    End Property

    Private Sub Draw()
        ' A new Bitmap starts fully transparent, so any pixel no axis, line or dot reaches keeps
        ' alpha 0.
        Dim image As New Bitmap(picture.Width, picture.Height)
        Dim colors As Color() = {Color.Red, Color.Blue}
        Using g As Graphics = Graphics.FromImage(image)
            g.DrawLine(Pens.Black, 0, origin.Y, image.Width, origin.Y)
            g.DrawLine(Pens.Black, origin.X, 0, origin.X, image.Height)
            For i As Integer = 0 To series.Length - 1
                If series(i) Is Nothing Then Continue For
                Dim points As Point() = series(i).Select(Function(p) New Point(origin.X + p.Key * stepSize, origin.Y - p.Value * stepSize)).ToArray()
                Using linePen As New Pen(colors(i), 2), dotBrush As New SolidBrush(colors(i))
                    ' DrawLines needs at least two points, so a one-point series gets only its
                    ' dot.
                    If chartType = aType.lineChart AndAlso points.Length > 1 Then g.DrawLines(linePen, points)
                    If dots Then
                        For Each p As Point In points
                            ' The 7x7 dot spans p - 3 to p + 3 on each axis, centred on the point.
                            g.FillEllipse(dotBrush, p.X - 3, p.Y - 3, 7, 7)
                        Next
                    End If
                End Using
            Next
        End Using
        picture.Image = image
    End Sub
End Class
