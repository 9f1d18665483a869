' Lays out a grid of result items with a header row and one row per item in the data list, each
' cell right-aligned. The constructor converts every item to strings and measures them so that all
' columns share one width and all rows share fixed heights. Draw then optionally writes a bold
' title, which pushes the grid down, draws the rules, headers and cells, and returns the Y 15
' units below the grid.
Imports com.siemens.sui.pi.sc.flow.mass.result
Imports com.siemens.sui.pi.sc.flow.mag.result

Public Class PrintTable
    Inherits AbstractPrint

    Private fontTitle As System.Drawing.Font = New Font(font.FontFamily, font.SizeInPoints + 2, font.Style Or Drawing.FontStyle.Bold)
    Private fontRed As System.Drawing.Font = New Font(font, font.Style Or Drawing.FontStyle.Bold Or Drawing.FontStyle.Italic)
    Private brushRed As System.Drawing.Brush = Brushes.Red

    Private columnCount As Integer
    Private maxWidth, maxHeightHeader, maxHeightData As Single

    Private title As String
    Private headers() As String
    Private data As java.util.List
    Private highlightOutOfRange As Boolean

    Private tabelTop, tabelWidth As Single

    Private Const innerMargin As Single = 2

    Public Sub New(ByVal g As System.Drawing.Graphics, ByVal bounds As RectangleF, ByVal cursor As PointF, ByVal headers As String(), ByVal data As java.util.List, Optional ByVal title As String = "", Optional ByVal highlightOutOfRange As Boolean = True)
        MyBase.New(g, bounds, cursor)
        tabelTop = cursor.Y
        Me.headers = headers
        Me.data = data
        Me.highlightOutOfRange = highlightOutOfRange
        Me.title = title
        ' Data must hold at least one item: the column count comes from the first item's type,
        ' five for liquid or gas items and three otherwise, and headers needs at least that many
        ' entries.
        columnCount = getStringArray(data.get(0)).Length
        ' Layout is fixed here with the current font; changing the public font field later alters
        ' drawing but not the measured sizes.
        calculateMaxDimensions()
    End Sub

#Region "BerechneteEigenschaften"
    Private ReadOnly Property tabelBottom() As Single
        Get
            ' Header band plus one band per row, each padded by innerMargin above and below; e.g.
            ' header 14, rows 14, three rows: tabelTop + 18 + 54 = tabelTop + 72.
            tabelBottom = tabelTop + maxHeightHeader + innerMargin * 2 + data.size() * (maxHeightData + innerMargin * 2)
        End Get
    End Property
#End Region

#Region "Draw"
    Public Overrides Function Draw() As Single
        If Not title.Equals("") Then
            'Titel zeichnen
            DrawTitle()
        End If

        'Hintergund Rahmen zeichnen
        DrawBorders()

        'Kopfinformationen einzeichnen
        DrawHeaders()
        'Daten einzeichnen
        DrawData()

        'draw bottom margin
        Draw = tabelBottom + 15
    End Function

    Private Sub DrawTitle()
        g.DrawString(title, fontTitle, brush, layoutRectangle(cursor))
        ' Only tabelTop moves, not cursor, so the rules, cells and tabelBottom all start below the
        ' title.
        tabelTop += g.MeasureString(title, fontTitle, layoutSize(layoutRectangle(cursor))).Height + innerMargin
    End Sub

    Private Sub DrawBorders()
        'draw columns
        For i = 0 To columnCount
            g.DrawLine(pen, cursor.X + i * (maxWidth + innerMargin * 2), tabelTop, cursor.X + i * (maxWidth + innerMargin * 2), tabelBottom)
        Next

        'draw Linie oben
        g.DrawLine(pen, cursor.X, tabelTop, cursor.X + tabelWidth, tabelTop)
        g.DrawLine(pen, cursor.X, tabelTop + maxHeightHeader + innerMargin * 2, cursor.X + tabelWidth, tabelTop + maxHeightHeader + innerMargin * 2)
        g.DrawLine(pen, cursor.X, tabelBottom, cursor.X + tabelWidth, tabelBottom)
    End Sub

    Private Sub DrawHeaders()

        Dim format As System.Drawing.StringFormat = New System.Drawing.StringFormat()
        format.Alignment = StringAlignment.Far

        For i = 0 To columnCount - 1
            ' Anchors at the column's right border less innerMargin; Far alignment ends the text
            ' there so headers line up right.
            Dim p = New PointF(cursor.X + (i + 1) * (maxWidth + innerMargin * 2) - innerMargin, tabelTop + innerMargin)

            g.DrawString(headers(i), font, brush, p, format)

        Next
    End Sub

    Private Sub DrawData()
        Dim format As System.Drawing.StringFormat = New System.Drawing.StringFormat()
        format.Alignment = StringAlignment.Far

        For i = 0 To data.size() - 1
            Dim o = data.get(i)
            Dim d = getStringArray(o)
            Dim b = getRedArray(o)
            For c = 0 To columnCount - 1
                ' Same right anchor as the headers; Y skips the header band and i full row bands,
                ' then adds row i's top margin.
                Dim p = New PointF(cursor.X + (c + 1) * (maxWidth + innerMargin * 2) - innerMargin, tabelTop + maxHeightHeader + innerMargin * 2 + i * (maxHeightData + innerMargin * 2) + innerMargin)
                ' Red only when highlighting is on and the item flags that column; getRedArray
                ' keeps the column order of getStringArray.
                If highlightOutOfRange And b(c) Then
                    g.DrawString(d(c), fontRed, brushRed, p, format)
                Else
                    g.DrawString(d(c), font, brush, p, format)
                End If
            Next
        Next
    End Sub

#End Region

#Region "MaxDimensions"
    Private Sub calculateMaxDimensions()
        calculateMaxDimensionsHeader(headers)
        For i = 0 To data.size() - 1
            Dim d = data.get(i)
            calculateMaxDimensionsData(getStringArray(d))
        Next
        ' Every column gets the same width, the widest string among headers and cells, plus
        ' margins on both sides.
        tabelWidth = columnCount * (maxWidth + innerMargin * 2)
    End Sub

    Private Sub calculateMaxDimensionsHeader(ByVal data As String())
        Dim maxDim As SizeF = getMaxDimensions(data)
        maxHeightHeader = maxDim.Height
        If maxDim.Width > maxWidth Then maxWidth = maxDim.Width
    End Sub

    Private Sub calculateMaxDimensionsData(ByVal data As String())
        Dim maxDim As SizeF = getMaxDimensions(data)
        maxHeightData = maxDim.Height
        If maxDim.Width > maxWidth Then maxWidth = maxDim.Width
    End Sub

    Private Function getMaxDimensions(ByVal data As String()) As SizeF
        Dim maxDim As New System.Drawing.SizeF(0, 0)
        For Each item As String In data
            ' Measured without a layout width, so the width is the unwrapped single-line extent.
            Dim [dim] As SizeF = g.MeasureString(item, font)
            If [dim].Width > maxDim.Width Then maxDim.Width = [dim].Width
            If [dim].Height > maxDim.Height Then maxDim.Height = [dim].Height
        Next
        Return maxDim
    End Function

#End Region

    ''' <summary>
    ''' Builds cell strings through late-bound getter calls; the fourth column holds getReynoldNo
    ''' for liquid items and getMachNo for gas items.
    ''' </summary>
    Private Function getStringArray(ByVal item As Object) As String()
        If TypeOf item Is LiquidDetailItem Then
            getStringArray = New String() {item.getFlowrate, item.getPressureDrop, item.getVelocity, item.getReynoldNo, item.getMaxError}
        ElseIf TypeOf item Is GasDetailItem Then
            getStringArray = New String() {item.getFlowrate, item.getPressureDrop, item.getVelocity, item.getMachNo, item.getMaxError}
        ElseIf TypeOf item Is com.siemens.sui.pi.sc.flow.mag.result.DetailItem Then
            getStringArray = New String() {item.getFlowrate, item.getVelocity, item.getMaxError}
        Else
            ' Other item types are rejected here and in getRedArray, so such a list fails during
            ' construction.
            Throw New InvalidCastException()
        End If
    End Function
    ''' <summary>
    ''' Marks which cells the item reports out of bounds; flowrate and pressure drop are never
    ''' marked.
    ''' </summary>
    Private Function getRedArray(ByVal item As Object) As Boolean()
        If TypeOf item Is LiquidDetailItem Then
            getRedArray = New Boolean() {False, False, item.isVelocityOutOfBounds, False, item.isMaxErrorOutOfBounds}
        ElseIf TypeOf item Is GasDetailItem Then
            getRedArray = New Boolean() {False, False, item.isVelocityOutOfBounds, item.isMachNoOutOfBounds, item.isMaxErrorOutOfBounds}
        ElseIf TypeOf item Is com.siemens.sui.pi.sc.flow.mag.result.DetailItem Then
            getRedArray = New Boolean() {False, item.isVelocityOutOfBounds, item.isMaxErrorOutOfBounds}
        Else
            Throw New InvalidCastException()
        End If
    End Function

End Class
