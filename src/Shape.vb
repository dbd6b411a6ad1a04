''' <summary>
''' Builds the outline regions of the switcher controls.
''' </summary>
Public NotInheritable Class Shape

    <Flags()>
    Public Enum Corner
        None = 0
        TopLeft = 1
        TopRight = 2
        BottomLeft = 4
        BottomRight = 8
    End Enum

    ''' <summary>
    ''' The region of bounds with each corner rounded to radius, its arc drawn in a square of twice
    ''' the radius. Every corner named in corners stays square.
    ''' </summary>
    Public Shared Function RoundedRegion(ByVal bounds As Rectangle, ByVal radius As Integer, ByVal corners As Corner) As Region
        Dim d As Integer = radius * 2
        Dim gc As New Drawing2D.GraphicsPath()
        gc.StartFigure()
        AddCorner(gc, d, (corners And Corner.TopLeft) <> 0, New Point(bounds.Left, bounds.Top), New Rectangle(bounds.Left, bounds.Top, d, d), 180)
        AddCorner(gc, d, (corners And Corner.TopRight) <> 0, New Point(bounds.Right, bounds.Top), New Rectangle(bounds.Right - d, bounds.Top, d, d), 270)
        AddCorner(gc, d, (corners And Corner.BottomRight) <> 0, New Point(bounds.Right, bounds.Bottom), New Rectangle(bounds.Right - d, bounds.Bottom - d, d, d), 0)
        AddCorner(gc, d, (corners And Corner.BottomLeft) <> 0, New Point(bounds.Left, bounds.Bottom), New Rectangle(bounds.Left, bounds.Bottom - d, d, d), 90)
        gc.CloseFigure()
        Return New Region(gc)
    End Function

    ' A square corner is its corner point; a rounded one the quarter arc from startAngle.
    Private Shared Sub AddCorner(ByVal gc As Drawing2D.GraphicsPath, ByVal d As Integer, ByVal square As Boolean, ByVal point As Point, ByVal box As Rectangle, ByVal startAngle As Single)
        If square OrElse d <= 0 Then
            gc.AddLine(point, point)
        Else
            gc.AddArc(box, startAngle, 90)
        End If
    End Sub
End Class
