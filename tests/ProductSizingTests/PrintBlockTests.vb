Imports com.siemens.sui.pi.sc.flow.mag.result

''' <summary>The print blocks return the Y below what they drew.</summary>
Public Class PrintBlockTests

    ''' <summary>
    ''' Draws one block on a white 850 by 600 bitmap with its cursor at Y 100. The check needs ink
    ''' between 100 and the returned Y, none from that Y down and none above 100, so the block
    ''' starts at its cursor and the returned Y lies below everything it drew.
    ''' </summary>
    Private Shared Sub AssertDrawsAboveReturnedY(ByVal draw As Func(Of Graphics, Single))
        Using page As New Bitmap(850, 600)
            Dim bottom As Single
            Using g As Graphics = Graphics.FromImage(page)
                g.Clear(Color.White)
                bottom = draw(g)
            End Using
            Assert.True(Inked(page, 100, CInt(bottom)))
            ' Ceiling makes the no-ink check start at the first whole pixel row at or below a
            ' fractional bottom.
            Assert.False(Inked(page, CInt(System.Math.Ceiling(bottom)), page.Height))
            Assert.False(Inked(page, 0, 100))
        End Using
    End Sub

    <Fact>
    Public Sub PrintTableEndsBelowItsRows()
        Dim rows As New java.util.ArrayList()
        rows.add(New DetailItem("1.00", "0.50", False, "± 0.40", False))
        rows.add(New DetailItem("10.00", "12.00", True, "± 0.20", False))
        Dim bounds As New RectangleF(50, 50, 750, 500)
        ' Both rows fit well inside the 750 by 500 bounds, so no wrapping or page end affects the
        ' returned Y.
        AssertDrawsAboveReturnedY(Function(g) New ProductSizing.PrintTable(g, bounds, New PointF(50, 100), New String() {"Flow", "Velocity", "Error"}, rows, "Selected flow range", True).Draw())
    End Sub

    <Fact>
    Public Sub PrintConditionsEndsBelowItsLines()
        Dim bounds As New RectangleF(50, 50, 750, 500)
        ' Two conditions give the title plus two key and value lines to measure.
        Dim conditions As ProductSizing.Condition() = {New ProductSizing.Condition("Min. flow rate:", "1 m3/h"), New ProductSizing.Condition("Max. flow rate:", "10 m3/h")}
        AssertDrawsAboveReturnedY(Function(g) New ProductSizing.PrintConditions(g, bounds, New PointF(50, 100), "Data used for the calculation:", conditions).Draw())
    End Sub

End Class
