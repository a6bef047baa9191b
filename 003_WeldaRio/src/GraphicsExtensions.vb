Imports System.Drawing
Imports System.Drawing.Drawing2D

Friend Module GraphicsExtensions

    ''' <summary>
    ''' Traces one closed rounded outline with the given pen; each corner is a quarter arc whose
    ''' bounding square is twice the radius.
    ''' </summary>
    Public Sub DrawRoundedRectangle(graphics As Graphics, pen As Pen, x As Single, y As Single, width As Single, height As Single, radius As Single)
        Using path As New GraphicsPath()
            Dim diameter As Single = radius * 2
            ' Arcs run clockwise from the top-left corner, and GraphicsPath joins consecutive arcs
            ' with straight edges; CloseFigure adds the final left edge.
            path.AddArc(x, y, diameter, diameter, 180, 90)
            path.AddArc(x + width - diameter, y, diameter, diameter, 270, 90)
            path.AddArc(x + width - diameter, y + height - diameter, diameter, diameter, 0, 90)
            path.AddArc(x, y + height - diameter, diameter, diameter, 90, 90)
            path.CloseFigure()
            graphics.DrawPath(pen, path)
        End Using
    End Sub

End Module
