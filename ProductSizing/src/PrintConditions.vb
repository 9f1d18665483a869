''' <summary>
''' The data a calculation used: a bold title, then one line per condition with its key and, past
''' the widest key, its value.
''' </summary>
Public Class PrintConditions
    Inherits AbstractPrint

    Private fontTitle As System.Drawing.Font = New Font(font.FontFamily, font.SizeInPoints + 2, font.Style Or Drawing.FontStyle.Bold)
    Private title As String
    Private conditions() As Condition

    Public Sub New(ByVal g As System.Drawing.Graphics, ByVal bounds As RectangleF, ByVal cursor As PointF, ByVal title As String, ByVal conditions As Condition())
        MyBase.New(g, bounds, cursor)
        Me.title = title
        Me.conditions = conditions
    End Sub

#Region "draw"
    Public Overrides Function Draw() As Single
        g.DrawString(title, fontTitle, brush, layoutRectangle(cursor))
        cursor.Y += g.MeasureString(title, fontTitle, layoutSize(layoutRectangle(cursor))).Height

        Dim keyWidth As Single = 0
        For Each c As Condition In conditions
            keyWidth = Math.Max(keyWidth, g.MeasureString(c.Key, font).Width)
        Next

        For Each c As Condition In conditions
            Dim valueAt As New PointF(cursor.X + keyWidth + defaultSpacing, cursor.Y)
            g.DrawString(c.Key, font, brush, cursor)
            g.DrawString(c.Value, font, brush, layoutRectangle(valueAt))
            ' A value that wraps takes as many lines as it needs.
            cursor.Y += Math.Max(g.MeasureString(c.Key, font).Height, g.MeasureString(c.Value, font, layoutSize(layoutRectangle(valueAt))).Height)
        Next

        Draw = cursor.Y + defaultSpacing
    End Function
#End Region

End Class
