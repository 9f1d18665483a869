''' <summary>
''' Base for printable page blocks that share a Graphics surface, a bounding rectangle and a movable
''' cursor point. Each subclass draws at the cursor in Draw and returns a Y coordinate below what it
''' drew, where a following block can start. The layout helpers give text a box from the cursor to
''' the right edge of the bounds.
''' </summary>
Public MustInherit Class AbstractPrint

    Protected g As System.Drawing.Graphics
    Protected bounds As System.Drawing.RectangleF
    Public font As System.Drawing.Font = _
        New Font(Drawing.FontFamily.GenericSansSerif, 9, Drawing.FontStyle.Regular)
    Public brush As System.Drawing.Brush = Brushes.Black
    Public pen As System.Drawing.Pen = Pens.Black
    Protected originalCursor As PointF
    Protected cursor As PointF

    Public Const defaultSpacing As Single = 15

#Region "draw"
    Public MustOverride Function Draw() As Single
#End Region

    Public Sub New(ByVal g As Graphics, ByVal bounds As RectangleF, ByVal cursor As PointF)
        Me.g = g
        Me.bounds = bounds
        Me.originalCursor = cursor
        Me.cursor = cursor
    End Sub

    Protected Function layoutRectangle(ByVal x As Single, ByVal y As Single) As RectangleF
        Return layoutRectangle(New PointF(x, y))
    End Function

    Protected Function layoutRectangle(ByVal c As PointF) As RectangleF
        ' Width runs from the cursor to the right bound, e.g. Right 500 and X 50 give 450; the
        ' fixed height of 1000 caps how tall wrapped text may measure or draw.
        layoutRectangle = New RectangleF(c.X, c.Y, bounds.Right - c.X, 1000)
    End Function

    Protected Function layoutSize(ByVal rec As RectangleF) As SizeF
        Return New SizeF(rec.Width, rec.Height)
    End Function

End Class
