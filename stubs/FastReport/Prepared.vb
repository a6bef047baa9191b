' Stand-in for FastReport's prepared pages (not the vendor's code): what Prepare produces, as
' plain drawn items (text boxes, lines, pictures, barcodes) on pages of a given size. The same
' drawing serves the preview, the printer and the PDF export.
Imports System.Drawing.Drawing2D

Namespace FastReport

    Friend Enum ItemKind
        Text
        Line
        Picture
        Barcode
    End Enum

    ''' <summary>One drawn item in report units (1/96 inch) from the page's top-left corner.</summary>
    Friend Class PreparedItem
        Public Kind As ItemKind
        Public Bounds As RectangleF
        Public Text As String = ""
        Public Font As Font
        Public TextColor As Color = Color.Black
        Public FillColor As Color = Color.Transparent
        Public HorzAlign As HorzAlign
        Public VertAlign As VertAlign
        Public WordWrap As Boolean = True
        Public Padding As Padding
        Public Border As New Border()
        Public Image As Image
        Public Bars As Boolean()
    End Class

    Public Class PreparedPage
        Friend ReadOnly Items As New List(Of PreparedItem)
        ''' <summary>Size in report units.</summary>
        Public Property Width As Single
        Public Property Height As Single

        ''' <summary>Draws the page with its top-left corner at the origin; the caller sets the scale
        ''' so that one report unit (1/96 inch) has the wanted size.</summary>
        Friend Sub Draw(g As Graphics)
            g.SmoothingMode = SmoothingMode.AntiAlias
            g.TextRenderingHint = Text.TextRenderingHint.AntiAlias
            Using white As New SolidBrush(Color.White)
                g.FillRectangle(white, 0, 0, Width, Height)
            End Using
            For Each it In Items
                DrawItem(g, it)
            Next
        End Sub

        Private Shared Sub DrawItem(g As Graphics, it As PreparedItem)
            Dim r = it.Bounds
            If it.FillColor.A > 0 Then
                Using b As New SolidBrush(it.FillColor)
                    g.FillRectangle(b, r)
                End Using
            End If
            Select Case it.Kind
                Case ItemKind.Line
                    Using p As New Pen(it.Border.Color, Math.Max(0.5F, it.Border.Width))
                        g.DrawLine(p, r.Left, r.Top, r.Right, r.Bottom)
                    End Using
                Case ItemKind.Picture
                    If it.Image IsNot Nothing Then
                        Dim scale = Math.Min(r.Width / it.Image.Width, r.Height / it.Image.Height)
                        g.DrawImage(it.Image, r.X, r.Y, it.Image.Width * scale, it.Image.Height * scale)
                    End If
                Case ItemKind.Barcode
                    If it.Bars IsNot Nothing AndAlso it.Bars.Length > 0 Then
                        Dim textH = If(it.Text <> "", it.Font.SizeInPoints * Utils.Units.Inches / 72.0F * 1.4F, 0.0F)
                        Dim w = r.Width / it.Bars.Length
                        For i = 0 To it.Bars.Length - 1
                            If it.Bars(i) Then g.FillRectangle(Brushes.Black, r.X + i * w, r.Y, w, r.Height - textH)
                        Next
                        If it.Text <> "" Then DrawText(g, it.Text, it.Font, Color.Black, New RectangleF(r.X, r.Bottom - textH, r.Width, textH), HorzAlign.Center, VertAlign.Center, False)
                    Else
                        DrawText(g, it.Text, it.Font, Color.Black, r, HorzAlign.Center, VertAlign.Center, True)
                    End If
                Case Else
                    Dim inner As New RectangleF(r.X + it.Padding.Left, r.Y + it.Padding.Top, r.Width - it.Padding.Horizontal, r.Height - it.Padding.Vertical)
                    DrawText(g, it.Text, it.Font, it.TextColor, inner, it.HorzAlign, it.VertAlign, it.WordWrap)
            End Select
            If it.Kind <> ItemKind.Line AndAlso it.Border.Lines <> BorderLines.None Then
                Using p As New Pen(it.Border.Color, Math.Max(0.5F, it.Border.Width))
                    If (it.Border.Lines And BorderLines.Left) <> 0 Then g.DrawLine(p, r.Left, r.Top, r.Left, r.Bottom)
                    If (it.Border.Lines And BorderLines.Right) <> 0 Then g.DrawLine(p, r.Right, r.Top, r.Right, r.Bottom)
                    If (it.Border.Lines And BorderLines.Top) <> 0 Then g.DrawLine(p, r.Left, r.Top, r.Right, r.Top)
                    If (it.Border.Lines And BorderLines.Bottom) <> 0 Then g.DrawLine(p, r.Left, r.Bottom, r.Right, r.Bottom)
                End Using
            End If
        End Sub

        ''' <summary>The page as a picture at the given resolution (the PDF export and the printer use it,
        ''' so they show what the preview shows).</summary>
        Friend Function ToBitmap(dpi As Single) As Bitmap
            Dim bmp As New Bitmap(Math.Max(1, CInt(Width * dpi / Utils.Units.Inches)), Math.Max(1, CInt(Height * dpi / Utils.Units.Inches)))
            bmp.SetResolution(dpi, dpi)
            Using g = Graphics.FromImage(bmp)
                g.PageUnit = GraphicsUnit.Pixel
                g.ScaleTransform(dpi / Utils.Units.Inches, dpi / Utils.Units.Inches)
                Draw(g)
            End Using
            Return bmp
        End Function

        Friend Shared Function Format(h As HorzAlign, v As VertAlign, wrap As Boolean) As StringFormat
            Dim sf As New StringFormat(StringFormat.GenericTypographic)
            sf.FormatFlags = sf.FormatFlags Or StringFormatFlags.MeasureTrailingSpaces
            If Not wrap Then sf.FormatFlags = sf.FormatFlags Or StringFormatFlags.NoWrap
            sf.Trimming = StringTrimming.EllipsisCharacter
            sf.Alignment = If(h = HorzAlign.Center, StringAlignment.Center, If(h = HorzAlign.Right, StringAlignment.Far, StringAlignment.Near))
            sf.LineAlignment = If(v = VertAlign.Center, StringAlignment.Center, If(v = VertAlign.Bottom, StringAlignment.Far, StringAlignment.Near))
            Return sf
        End Function

        ''' <summary>Fonts are in points; the page is in 1/96 inch, so sizes are turned into units.</summary>
        Friend Shared Function UnitFont(f As Font) As Font
            Return New Font(f.FontFamily, f.SizeInPoints * Utils.Units.Inches / 72.0F, f.Style, GraphicsUnit.World)
        End Function

        Private Shared Sub DrawText(g As Graphics, text As String, font As Font, color As Color, r As RectangleF, h As HorzAlign, v As VertAlign, wrap As Boolean)
            If String.IsNullOrEmpty(text) OrElse r.Width <= 0 OrElse r.Height <= 0 Then Return
            Using sf = Format(h, v, wrap), f = UnitFont(font), b As New SolidBrush(color)
                g.DrawString(text, f, b, r, sf)
            End Using
        End Sub
    End Class

    Public Class PreparedPages
        Friend ReadOnly Pages As New List(Of PreparedPage)

        Public ReadOnly Property Count As Integer
            Get
                Return Pages.Count
            End Get
        End Property

        Public Sub Clear()
            Pages.Clear()
        End Sub

        Public Function GetPage(index As Integer) As PreparedPage
            Return Pages(index)
        End Function

        ''' <summary>Draws a page to a bitmap at the given resolution.</summary>
        Friend Function Render(index As Integer, dpi As Single) As Bitmap
            Return Pages(index).ToBitmap(dpi)
        End Function
    End Class

End Namespace
