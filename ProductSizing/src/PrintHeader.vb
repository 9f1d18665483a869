''' <summary>
''' Draws the page header: an optional logo, a rule across the full width, then the title in a
''' larger bold font. Each part pushes the cursor down, and Draw returns the Y 15 units below the
''' title.
''' </summary>
Public Class PrintHeader
    Inherits AbstractPrint

    ''' <summary>
    ''' Base font plus 4 points in bold, 13 points with the default 9-point font.
    ''' </summary>
    Private fontHeader As System.Drawing.Font = _
        New Font(font.FontFamily, font.SizeInPoints + 4, font.Style Or Drawing.FontStyle.Bold)
    Private title As String
    Private Const logoHeight As Integer = 40

    Public Sub New(ByVal g As System.Drawing.Graphics, ByVal bounds As RectangleF, ByVal cursor As PointF, ByVal title As String)
        MyBase.New(g, bounds, cursor)
        Me.title = title
    End Sub

#Region "draw"
    Public Overrides Function Draw() As Single

        Dim logo = com.siemens.sui.pi.sc.flow.data.Branding.getInstance().getLogo()
        ' Without logo bytes, the rule is drawn at the starting cursor.
        If Not logo Is Nothing Then
            Using logoStream As New IO.MemoryStream(logo), logoImage As Image = New Bitmap(logoStream)
                'Logo zeichnen
                Dim logoWidth As Single = CType(logoImage.Width() * 1.0 / logoImage.Height() * logoHeight, Single)
                g.DrawImage(logoImage, cursor.X, cursor.Y, logoWidth, logoHeight)
                cursor.Y += logoHeight
            End Using
        End If

        'Abstand zum Header
        'Linie über die gesamte zeichnen
        g.DrawLine(pen, cursor.X, cursor.Y, bounds.Right, cursor.Y)
        cursor.Y += 15


        'Inhalt in Kopfzeile 
        g.DrawString(title, fontHeader, brush, layoutRectangle(cursor))
        cursor.Y += g.MeasureString(title, fontHeader, layoutSize(layoutRectangle(cursor))).Height + 15
        Draw = cursor.Y
    End Function

#End Region

End Class
