Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Windows.Forms
Imports DevExpress.XtraBars
Imports Guna.UI2.WinForms

''' <summary>
''' Builds the shared look of the POS screens in code instead of loading image files.
''' ApplyMenuButton and ApplyTitleInfoItem restyle existing Guna tile buttons and DevExpress bar
''' items. Both get their icons from CreateMenuIcon, which sets up an anti-aliased, round-capped pen
''' and passes it to DrawMenuIcon to stroke one SelviRoMenuIcon shape on a 48-unit grid.
''' CreateBrandMark paints a gradient rounded square with a white arc-and-bar mark, and
''' SelviRoLogoControl redraws that mark beside two-tone text on every paint using the Navy and
''' Gold constants. Every icon or mark is a new bitmap, and disposing it falls to whoever holds it.
''' </summary>
Public NotInheritable Class SelviRoVisualStyle
    ''' <summary>
    ''' Brand colours shared with SelviRoLogoControl, which paints its text in Navy and Gold;
    ''' Blue is the start colour of the brand mark gradient.
    ''' </summary>
    Public Shared ReadOnly Navy As Color = Color.FromArgb(15, 23, 42)
    Public Shared ReadOnly Blue As Color = Color.FromArgb(37, 99, 235)
    Public Shared ReadOnly Gold As Color = Color.FromArgb(245, 158, 11)

    ''' <summary>
    ''' Private constructor: the class holds only shared members and is never instantiated.
    ''' </summary>
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Restyles an existing tile button in place, and a Nothing button is ignored. Each call
    ''' assigns a new 48 px icon bitmap and a new font, so calling it again replaces the earlier
    ''' ones.
    ''' </summary>
    Public Shared Sub ApplyMenuButton(button As Guna2TileButton, iconKind As SelviRoMenuIcon)
        If button Is Nothing Then Return

        ' Three steps of blue: the idle fill, a darker hover fill and the darkest pressed fill, so
        ' the tile deepens as it is used.
        Dim normalFill As Color = Color.FromArgb(37, 99, 235)
        Dim hoverFill As Color = Color.FromArgb(29, 78, 216)
        Dim pressedFill As Color = Color.FromArgb(30, 64, 175)

        button.Animated = True
        button.BackColor = Color.Transparent
        button.FillColor = normalFill
        button.ForeColor = Color.White
        button.Font = New Font("Segoe UI", 10.5F, FontStyle.Bold)
        button.BorderColor = Color.FromArgb(96, 165, 250)
        button.BorderThickness = 1
        button.BorderRadius = 20
        button.CustomBorderColor = Color.FromArgb(147, 197, 253)
        ' Only the top edge gets the 3 px custom border, which gives the tile a lighter strip
        ' along its top.
        button.CustomBorderThickness = New Padding(0, 3, 0, 0)
        button.Cursor = Cursors.Hand
        button.PressedDepth = 16
        button.PressedColor = pressedFill
        ' The icon is rendered at 48 px but shown at 42x42, so it is scaled down slightly rather
        ' than up.
        button.Image = CreateMenuIcon(iconKind, Color.White, 48)
        button.ImageSize = New Size(42, 42)
        button.HoverState.FillColor = hoverFill
        button.HoverState.ForeColor = Color.White
        button.HoverState.BorderColor = Color.FromArgb(191, 219, 254)
        button.HoverState.Parent = button
        button.ShadowDecoration.Enabled = True
        button.ShadowDecoration.Depth = 16
        button.ShadowDecoration.Color = Color.FromArgb(30, 64, 175)
        ' The shadow radius matches BorderRadius so the shadow follows the rounded tile outline.
        button.ShadowDecoration.BorderRadius = 20
        button.ShadowDecoration.Parent = button
        button.UseTransparentBackground = True
    End Sub

    ''' <summary>
    ''' Returns a new square bitmap of size pixels. The default of 28 gives a 26 px rounded square
    ''' with corner radius 7 (size \ 4), and the radius never drops below 5 for small sizes.
    ''' </summary>
    Public Shared Function CreateBrandMark(Optional size As Integer = 28) As Image
        Dim bitmap As New Bitmap(size, size, PixelFormat.Format32bppArgb)

        Using graphics As Graphics = Graphics.FromImage(bitmap)
            graphics.SmoothingMode = SmoothingMode.AntiAlias

            ' The square is inset by one pixel on each side so anti-aliased edges are not cut off
            ' at the bitmap border.
            Dim outer As New RectangleF(1, 1, size - 2, size - 2)
            Using path As GraphicsPath = RoundedRectangle(outer, Math.Max(5, size \ 4)),
                  gradient As New LinearGradientBrush(outer, Blue, Color.FromArgb(59, 130, 246), 45.0F)

                graphics.FillPath(gradient, path)
            End Using

            ' The stroke width is a tenth of the size with a floor of 2: size 28 gives 2.8, and
            ' size 15 gives 2.
            Using pen As New Pen(Color.White, Math.Max(2.0F, size / 10.0F))
                pen.StartCap = LineCap.Round
                pen.EndCap = LineCap.Round
                ' GDI+ measures angles clockwise from the positive x axis. An arc that starts at
                ' 48 degrees and sweeps 264 ends at 312, leaving a 96-degree opening on the right.
                ' The horizontal bar runs from the middle out through that opening to 0.76 of the
                ' width.
                graphics.DrawArc(pen, size * 0.25F, size * 0.23F, size * 0.48F, size * 0.5F, 48.0F, 264.0F)
                graphics.DrawLine(pen, size * 0.55F, size * 0.5F, size * 0.76F, size * 0.5F)
            End Using
        End Using

        Return bitmap
    End Function

    ''' <summary>
    ''' Produces a transparent square bitmap holding one outline icon in the given colour; the
    ''' caller owns the result and must dispose it.
    ''' </summary>
    Public Shared Function CreateMenuIcon(kind As SelviRoMenuIcon, color As Color, Optional size As Integer = 48) As Image
        Dim bitmap As New Bitmap(size, size, PixelFormat.Format32bppArgb)

        Using graphics As Graphics = Graphics.FromImage(bitmap)
            graphics.SmoothingMode = SmoothingMode.AntiAlias
            graphics.PixelOffsetMode = PixelOffsetMode.HighQuality

            ' The stroke scales with size but has a floor of 2.2: size 48 gives 48 / 17 ≈ 2.82,
            ' while size 20 would give 1.18 and is raised to 2.2 so small icons keep a visible
            ' line.
            Using pen As New Pen(color, Math.Max(2.2F, size / 17.0F))
                pen.StartCap = LineCap.Round
                pen.EndCap = LineCap.Round
                pen.LineJoin = LineJoin.Round
                DrawMenuIcon(graphics, pen, kind, size)
            End Using
        End Using

        Return bitmap
    End Function

    ''' <summary>
    ''' Turns a DevExpress static bar item into a caption-plus-glyph entry with a 20 px icon and
    ''' Navy semibold text; a Nothing item is ignored.
    ''' </summary>
    Public Shared Sub ApplyTitleInfoItem(item As BarStaticItem, iconKind As SelviRoMenuIcon, iconColor As Color)
        If item Is Nothing Then Return

        Dim icon As Image = CreateMenuIcon(iconKind, iconColor, 20)
        ' The same bitmap instance is assigned to both ImageOptions.Image and Glyph.
        item.ImageOptions.Image = icon
        item.Glyph = icon
        item.PaintStyle = BarItemPaintStyle.CaptionGlyph
        item.ImageToTextAlignment = BarItemImageToTextAlignment.None
        item.ShowImageInToolbar = True
        item.LeftIndent = 8
        item.RightIndent = 10
        item.TextAlignment = StringAlignment.Center
        item.ItemAppearance.Normal.Font = New Font("Segoe UI Semibold", 9.75F, FontStyle.Regular)
        item.ItemAppearance.Normal.ForeColor = Navy
        ' Without the Use flags, the appearance font and colour would not override the bar's
        ' default appearance.
        item.ItemAppearance.Normal.Options.UseFont = True
        item.ItemAppearance.Normal.Options.UseForeColor = True
    End Sub

    ''' <summary>
    ''' All coordinates are written for a 48x48 canvas and multiplied by scale. Size 20 gives scale
    ''' ≈ 0.417, so the point (24, 24) becomes (10, 10). A kind not listed in the Select draws
    ''' nothing and leaves the bitmap transparent.
    ''' </summary>
    Private Shared Sub DrawMenuIcon(graphics As Graphics, pen As Pen, kind As SelviRoMenuIcon, size As Integer)
        Dim scale As Single = size / 48.0F

        Select Case kind
            Case SelviRoMenuIcon.History
                ' A page with two text lines and a small clock in its lower right corner, whose
                ' hands meet at (34, 34).
                GraphicsExtensions.DrawRoundedRectangle(graphics, pen, 11.0F * scale, 7.0F * scale, 25.0F * scale, 34.0F * scale, 3.0F * scale)
                graphics.DrawLine(pen, 17.0F * scale, 17.0F * scale, 30.0F * scale, 17.0F * scale)
                graphics.DrawLine(pen, 17.0F * scale, 24.0F * scale, 27.0F * scale, 24.0F * scale)
                graphics.DrawEllipse(pen, 27.0F * scale, 27.0F * scale, 14.0F * scale, 14.0F * scale)
                graphics.DrawLine(pen, 34.0F * scale, 30.0F * scale, 34.0F * scale, 34.0F * scale)
                graphics.DrawLine(pen, 34.0F * scale, 34.0F * scale, 37.0F * scale, 36.0F * scale)

            Case SelviRoMenuIcon.Report
                ' A baseline at y 39 with three bars rising from it; each bar's top plus its
                ' height lands on 39 (24 + 15, 16 + 23, 8 + 31).
                graphics.DrawLine(pen, 9.0F * scale, 39.0F * scale, 40.0F * scale, 39.0F * scale)
                GraphicsExtensions.DrawRoundedRectangle(graphics, pen, 11.0F * scale, 24.0F * scale, 6.0F * scale, 15.0F * scale, 2.0F * scale)
                GraphicsExtensions.DrawRoundedRectangle(graphics, pen, 22.0F * scale, 16.0F * scale, 6.0F * scale, 23.0F * scale, 2.0F * scale)
                GraphicsExtensions.DrawRoundedRectangle(graphics, pen, 33.0F * scale, 8.0F * scale, 6.0F * scale, 31.0F * scale, 2.0F * scale)

            Case SelviRoMenuIcon.Sale
                GraphicsExtensions.DrawRoundedRectangle(graphics, pen, 9.0F * scale, 10.0F * scale, 30.0F * scale, 28.0F * scale, 4.0F * scale)
                graphics.DrawRectangle(pen, 14.0F * scale, 15.0F * scale, 20.0F * scale, 7.0F * scale)
                ' Two rows of three small dots, at x 15, 22 and 29 and at y 27 and 33, inside the
                ' outer body.
                For row As Integer = 0 To 1
                    For column As Integer = 0 To 2
                        graphics.DrawEllipse(pen, (15 + column * 7) * scale, (27 + row * 6) * scale, 2.0F * scale, 2.0F * scale)
                    Next
                Next
                graphics.DrawLine(pen, 16.0F * scale, 7.0F * scale, 32.0F * scale, 7.0F * scale)

            Case SelviRoMenuIcon.Settings
                graphics.DrawEllipse(pen, 17.0F * scale, 17.0F * scale, 14.0F * scale, 14.0F * scale)
                graphics.DrawEllipse(pen, 21.0F * scale, 21.0F * scale, 6.0F * scale, 6.0F * scale)
                ' Eight spokes, one every 45 degrees around (24, 24), running from radius 10 to
                ' 15. The ring's radius is 7, so each spoke starts 3 units outside it; at 0
                ' degrees the spoke runs from (34, 24) to (39, 24).
                For angle As Integer = 0 To 315 Step 45
                    Dim radians As Double = angle * Math.PI / 180
                    Dim x1 As Single = 24.0F * scale + CSng(Math.Cos(radians) * 10.0R * scale)
                    Dim y1 As Single = 24.0F * scale + CSng(Math.Sin(radians) * 10.0R * scale)
                    Dim x2 As Single = 24.0F * scale + CSng(Math.Cos(radians) * 15.0R * scale)
                    Dim y2 As Single = 24.0F * scale + CSng(Math.Sin(radians) * 15.0R * scale)
                    graphics.DrawLine(pen, x1, y1, x2, y2)
                Next

            Case SelviRoMenuIcon.License
                GraphicsExtensions.DrawRoundedRectangle(graphics, pen, 10.0F * scale, 7.0F * scale, 28.0F * scale, 34.0F * scale, 4.0F * scale)
                graphics.DrawLine(pen, 17.0F * scale, 16.0F * scale, 31.0F * scale, 16.0F * scale)
                graphics.DrawLine(pen, 17.0F * scale, 23.0F * scale, 28.0F * scale, 23.0F * scale)
                graphics.DrawEllipse(pen, 25.0F * scale, 27.0F * scale, 12.0F * scale, 12.0F * scale)
                graphics.DrawLine(pen, 31.0F * scale, 30.0F * scale, 31.0F * scale, 36.0F * scale)
                graphics.DrawLine(pen, 28.0F * scale, 33.0F * scale, 34.0F * scale, 33.0F * scale)

            Case SelviRoMenuIcon.Customer
                graphics.DrawEllipse(pen, 17.0F * scale, 8.0F * scale, 14.0F * scale, 14.0F * scale)
                ' An arc from 185 degrees sweeping 170 covers only the upper half of its ellipse,
                ' forming shoulders below the head circle.
                graphics.DrawArc(pen, 10.0F * scale, 24.0F * scale, 28.0F * scale, 19.0F * scale, 185.0F, 170.0F)

            Case SelviRoMenuIcon.Clock
                graphics.DrawEllipse(pen, 7.0F * scale, 7.0F * scale, 34.0F * scale, 34.0F * scale)
                graphics.DrawLine(pen, 24.0F * scale, 13.0F * scale, 24.0F * scale, 24.0F * scale)
                ' The second hand runs down and to the right, from the centre (24, 24) to (32,
                ' 29).
                graphics.DrawLine(pen, 24.0F * scale, 24.0F * scale, 32.0F * scale, 29.0F * scale)

            Case SelviRoMenuIcon.Calendar
                GraphicsExtensions.DrawRoundedRectangle(graphics, pen, 7.0F * scale, 10.0F * scale, 34.0F * scale, 31.0F * scale, 4.0F * scale)
                graphics.DrawLine(pen, 7.0F * scale, 20.0F * scale, 41.0F * scale, 20.0F * scale)
                graphics.DrawLine(pen, 15.0F * scale, 7.0F * scale, 15.0F * scale, 14.0F * scale)
                graphics.DrawLine(pen, 33.0F * scale, 7.0F * scale, 33.0F * scale, 14.0F * scale)
                graphics.DrawLine(pen, 15.0F * scale, 27.0F * scale, 18.0F * scale, 27.0F * scale)
                graphics.DrawLine(pen, 24.0F * scale, 27.0F * scale, 27.0F * scale, 27.0F * scale)
                graphics.DrawLine(pen, 33.0F * scale, 27.0F * scale, 36.0F * scale, 27.0F * scale)
                graphics.DrawLine(pen, 15.0F * scale, 34.0F * scale, 18.0F * scale, 34.0F * scale)
                graphics.DrawLine(pen, 24.0F * scale, 34.0F * scale, 27.0F * scale, 34.0F * scale)

            Case SelviRoMenuIcon.Login
                ' The arc is open on the right, between 315 and 55 degrees. The two lines that
                ' meet at (38, 18) form an arrowhead near the arc's upper end.
                graphics.DrawArc(pen, 9.0F * scale, 10.0F * scale, 28.0F * scale, 28.0F * scale, 55.0F, 260.0F)
                graphics.DrawLine(pen, 35.0F * scale, 9.0F * scale, 38.0F * scale, 18.0F * scale)
                graphics.DrawLine(pen, 38.0F * scale, 18.0F * scale, 29.0F * scale, 17.0F * scale)
                graphics.DrawLine(pen, 17.0F * scale, 24.0F * scale, 32.0F * scale, 24.0F * scale)

            Case SelviRoMenuIcon.ExitApplication
                GraphicsExtensions.DrawRoundedRectangle(graphics, pen, 10.0F * scale, 8.0F * scale, 20.0F * scale, 32.0F * scale, 3.0F * scale)
                ' A door outline on the left with an arrow leaving it: the shaft runs from x 23,
                ' inside the door, to x 41, and two strokes meet at its tip (41, 24).
                graphics.DrawLine(pen, 23.0F * scale, 24.0F * scale, 41.0F * scale, 24.0F * scale)
                graphics.DrawLine(pen, 35.0F * scale, 18.0F * scale, 41.0F * scale, 24.0F * scale)
                graphics.DrawLine(pen, 41.0F * scale, 24.0F * scale, 35.0F * scale, 30.0F * scale)
        End Select
    End Sub

    Private Shared Function Mix(first As Color, second As Color, secondWeight As Single) As Color
        Dim weight As Single = Math.Max(0.0F, Math.Min(1.0F, secondWeight))
        Return Color.FromArgb(
            CInt(first.R * (1.0F - weight) + second.R * weight),
            CInt(first.G * (1.0F - weight) + second.G * weight),
            CInt(first.B * (1.0F - weight) + second.B * weight))
    End Function

    ''' <summary>
    ''' Builds a closed path from four quarter arcs, going clockwise from the top-left corner, each
    ''' in a square of 2 × radius at a corner. The radius is not clamped, so a radius above half the
    ''' shorter side makes the corner arcs overlap.
    ''' </summary>
    Private Shared Function RoundedRectangle(rect As RectangleF, radius As Single) As GraphicsPath
        Dim diameter As Single = radius * 2.0F
        Dim path As New GraphicsPath
        path.AddArc(rect.Left, rect.Top, diameter, diameter, 180.0F, 90.0F)
        path.AddArc(rect.Right - diameter, rect.Top, diameter, diameter, 270.0F, 90.0F)
        path.AddArc(rect.Right - diameter, rect.Bottom - diameter, diameter, diameter, 0.0F, 90.0F)
        path.AddArc(rect.Left, rect.Bottom - diameter, diameter, diameter, 90.0F, 90.0F)
        path.CloseFigure()
        Return path
    End Function
End Class

''' <summary>
''' Draws the brand mark followed by "Comfort" in Navy and "POS" in Gold on a transparent
''' background.
''' </summary>
Public Class SelviRoLogoControl
    Inherits Control

    Public Sub New()
        ' SupportsTransparentBackColor must be set before BackColor becomes Transparent, because
        ' Windows Forms throws on a transparent BackColor without that style.
        SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint, True)
        DoubleBuffered = True
        BackColor = Color.Transparent
        Size = New Size(196, 38)
        ' MinimumSize keeps the height at 34 or more, so the mark drawn in OnPaint never shrinks
        ' below 28 px.
        MinimumSize = New Size(170, 34)
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)

        e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
        e.Graphics.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit

        ' The mark is 30 px at the default height of 38, and Height minus 6 at smaller heights (34
        ' gives 28). It is drawn 1 px from the left and centred vertically.
        Dim markSize As Integer = Math.Min(30, Height - 6)
        ' A new mark bitmap is created and disposed on every paint.
        Using mark As Image = SelviRoVisualStyle.CreateBrandMark(markSize)
            e.Graphics.DrawImage(mark, 1, (Height - markSize) \ 2, markSize, markSize)
        End Using

        Using textFont As New Font("Segoe UI", 15.0F, FontStyle.Bold, GraphicsUnit.Point)
            Dim x As Single = markSize + 8
            ' Centres the text line vertically, then lifts it by one pixel.
            Dim y As Single = (Height - textFont.Height) / 2.0F - 1.0F

            Using navyBrush As New SolidBrush(SelviRoVisualStyle.Navy),
                  goldBrush As New SolidBrush(SelviRoVisualStyle.Gold)

                e.Graphics.DrawString("Comfort", textFont, navyBrush, x, y)
                ' MeasureString includes some padding around the text, so "POS" starts 3 px before
                ' the measured end to sit closer to "Comfort".
                x += e.Graphics.MeasureString("Comfort", textFont).Width - 3.0F
                e.Graphics.DrawString("POS", textFont, goldBrush, x, y)
            End Using
        End Using
    End Sub
End Class
