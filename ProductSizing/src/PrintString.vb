''' <summary>
''' Draws one message wrapped at the right edge of the bounds and returns the Y 15 units below it.
''' </summary>
Public Class PrintString
    Inherits AbstractPrint

    Private msg As String

    Public Sub New(ByVal g As System.Drawing.Graphics, ByVal bounds As RectangleF, ByVal cursor As PointF, ByVal msg As String, Optional ByVal highlightMsg As Boolean = False)
        MyBase.New(g, bounds, cursor)
        Me.msg = msg

        ' Highlighting replaces this instance's default font and brush with bold italic and red.
        If highlightMsg Then
            font = New Font(font, Drawing.FontStyle.Bold Or Drawing.FontStyle.Italic)
            brush = Brushes.Red
        End If
    End Sub

#Region "draw"
    Public Overrides Function Draw() As Single
        g.DrawString(msg, font, brush, layoutRectangle(cursor))
        cursor.Y += g.MeasureString(msg, font, layoutSize(layoutRectangle(cursor))).Height + 15
        Draw = cursor.Y
    End Function
#End Region

End Class
