' Stand-in for cspDrawPrint.dll clsDrawPrint: draws boxes and text on a print page laid out as a
' grid of 49 columns by 80 rows inside the margins given to Set_Position.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing

Namespace cspDrawPrint
    Public Class clsDrawPrint
        Private g As Graphics
        Private x0, y0, cw, rh As Single
        Private curPen As Drawing.Pen = Pens.Black
        Private curFont As Drawing.Font = SystemFonts.DefaultFont

        Public Sub Set_Position(e As PrintPageEventArgs, left As Single, top As Single, Optional a As Single = 0, Optional b As Single = 0)
            g = e.Graphics : x0 = left : y0 = top
            cw = (e.PageBounds.Width - 2 * left) / 49
            rh = (e.PageBounds.Height - 2 * top) / 80
        End Sub

        Public Sub Pen(brush As Brush, width As Single, dash As DashStyle, Optional x As Object = Nothing)
            curPen = New Drawing.Pen(brush, width) With {.DashStyle = dash}
        End Sub

        Public Sub Font(name As String, size As Single, style As FontStyle, unit As GraphicsUnit, Optional charSet As Byte = 1, Optional vertical As Boolean = False)
            curFont = New Drawing.Font(name, size, style, unit, charSet, vertical)
        End Sub

        Private Function Cell(c1 As Single, r1 As Single, c2 As Single, r2 As Single) As RectangleF
            Return New RectangleF(x0 + (c1 - 1) * cw, y0 + (r1 - 1) * rh, (c2 - c1) * cw, (r2 - r1) * rh)
        End Function

        ' A box whose corners share a column or a row draws a rule.
        Public Sub myDrawBox(c1 As Single, r1 As Single, c2 As Single, r2 As Single)
            Dim r = Cell(c1, r1, c2, r2)
            g.DrawRectangle(curPen, r.X, r.Y, r.Width, r.Height)
        End Sub

        Public Sub myCelText(text As String, c1 As Single, r1 As Single, c2 As Single, r2 As Single, Optional align As String = "L",
                             Optional a As Single = 0, Optional b As Single = 0, Optional c As Object = Nothing, Optional d As Integer = 0,
                             Optional e As Boolean = False, Optional f As Single = 0)
            Dim sf As New StringFormat With {.LineAlignment = StringAlignment.Center,
                .Alignment = If(align = "C", StringAlignment.Center, If(align = "R", StringAlignment.Far, StringAlignment.Near))}
            g.DrawString(text & "", curFont, Brushes.Black, Cell(c1, r1, c2, r2), sf)
        End Sub
    End Class
End Namespace
