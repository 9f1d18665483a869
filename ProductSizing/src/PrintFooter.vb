Public Class PrintFooter
    Inherits AbstractPrint

    ''' <summary>
    ''' Field initializers run after the base constructor, so this derives from the 9-point base
    ''' font, giving 7 points.
    ''' </summary>
    Private fontCopyright As System.Drawing.Font = _
          New Font(font.FontFamily, font.SizeInPoints - 2, font.Style)
    Private brushCopyright As System.Drawing.Brush = Brushes.Gray

    Public Sub New(ByVal g As System.Drawing.Graphics, ByVal bounds As RectangleF, ByVal cursor As PointF)
        MyBase.New(g, bounds, cursor)

    End Sub

    Public Overrides Function Draw() As Single

        'zurücksetzen des ortes ausgehend vom Punkt unten rechts
        cursor.Y = bounds.Bottom
        cursor.Y -= g.MeasureString(language.get("Copyright"), fontCopyright, layoutSize(layoutRectangle(cursor))).Height
        cursor.Y -= g.MeasureString(getVersion(), fontCopyright, layoutSize(layoutRectangle(cursor))).Height


        Dim b As New System.Drawing.StringFormat
        b.Alignment = StringAlignment.Center


        'Ladinfo zeichnen
        g.DrawString(language.get("Copyright"), fontCopyright, brushCopyright, _
            layoutRectangle(cursor), b)
        cursor.Y += g.MeasureString(language.get("Copyright"), fontCopyright, _
            layoutSize(layoutRectangle(cursor))).Height

        'Versionsinfo zeichnen
        g.DrawString(getVersion(), fontCopyright, brushCopyright, _
            layoutRectangle(cursor), b)
        cursor.Y += g.MeasureString(getVersion(), fontCopyright, _
            layoutSize(layoutRectangle(cursor))).Height

        Draw = cursor.Y
    End Function

End Class
