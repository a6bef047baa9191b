Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

''' <summary>
''' Paints the start-up screen's backdrop and its progress indicator entirely in code.
''' SplashSurfacePanel fills its parent and draws everything in OnPaintBackground, in layers, each
''' drawn over the earlier ones: a vertical gradient, two soft glows, two dot grids, faint arcs at
''' the bottom right, and a semi-transparent monitor-and-register illustration. Sizes come from the
''' client area, and ResizeRedraw repaints everything on each resize. SplashProgressBar reuses the
''' panel's CreateRoundedPath to draw a pill-shaped grey track and a blue gradient fill. The fill's
''' length follows Value, and its end colour fades with PulseAlpha.
''' </summary>
Friend NotInheritable Class SplashSurfacePanel
    Inherits Panel

    Private Shared ReadOnly PrimaryBlue As Color = Color.FromArgb(37, 99, 235)
    Private Shared ReadOnly AccentGold As Color = Color.FromArgb(245, 158, 11)
    Private Shared ReadOnly SurfaceTop As Color = Color.FromArgb(241, 247, 255)
    Private Shared ReadOnly SurfaceBottom As Color = Color.FromArgb(249, 252, 255)

    Public Sub New()
        SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint, True)
        DoubleBuffered = True
        Dock = DockStyle.Fill
    End Sub

    Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
        Dim area = ClientRectangle
        ' Gradient brushes cannot be built on an empty rectangle, so a collapsed panel paints
        ' nothing.
        If area.Width <= 0 OrElse area.Height <= 0 Then Return

        e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
        e.Graphics.PixelOffsetMode = PixelOffsetMode.HighQuality

        Using baseBrush As New LinearGradientBrush(area, SurfaceTop, SurfaceBottom, LinearGradientMode.Vertical)
            e.Graphics.FillRectangle(baseBrush, area)
        End Using

        ' The first glow spills past the top-left corner and the second past the bottom-right
        ' (0.55 + 0.7 of the width), so only part of each ellipse is visible.
        DrawGlow(e.Graphics, New RectangleF(-area.Width * 0.16F, -area.Height * 0.2F, area.Width * 0.72F, area.Height * 0.9F), Color.FromArgb(54, 96, 165, 250))
        DrawGlow(e.Graphics, New RectangleF(area.Width * 0.55F, area.Height * 0.46F, area.Width * 0.7F, area.Height * 0.76F), Color.FromArgb(34, 37, 99, 235))
        ' The dot grids use fixed pixel offsets. The first starts 150 px in from the right and 92
        ' px down; the second starts 72 px in from the left and 150 px up from the bottom.
        DrawDotField(e.Graphics, area.Width - 150, 92, 7, 5)
        DrawDotField(e.Graphics, 72, area.Height - 150, 6, 4)
        DrawAccentCurves(e.Graphics, area)
        DrawPosIllustration(e.Graphics, area)
    End Sub

    ''' <summary>
    ''' Fills an ellipse whose colour fades from centerColor at the middle to the same colour at
    ''' alpha 0 at the rim.
    ''' </summary>
    Private Shared Sub DrawGlow(graphics As Graphics, bounds As RectangleF, centerColor As Color)
        Using path As New GraphicsPath()
            path.AddEllipse(bounds)
            Using brush As New PathGradientBrush(path)
                brush.CenterPoint = New PointF(bounds.Left + bounds.Width / 2.0F, bounds.Top + bounds.Height / 2.0F)
                brush.CenterColor = centerColor
                brush.SurroundColors = {Color.FromArgb(0, centerColor)}
                graphics.FillPath(brush, path)
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Dots are 3.5 px wide on an 18 px pitch, so 7 columns span 6 × 18 + 3.5 = 111.5 px.
    ''' </summary>
    Private Shared Sub DrawDotField(graphics As Graphics, startX As Integer, startY As Integer, columns As Integer, rows As Integer)
        Using brush As New SolidBrush(Color.FromArgb(42, PrimaryBlue))
            For row = 0 To rows - 1
                For column = 0 To columns - 1
                    graphics.FillEllipse(brush, startX + column * 18, startY + row * 18, 3.5F, 3.5F)
                Next
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Three arcs near the bottom-right corner, each sweeping 96 degrees from 172 to 268, which is
    ''' the left-to-top part of its ellipse. The ellipses reach past the right and bottom edges, for
    ''' example to Width + 90 and Height + 50 for the first.
    ''' </summary>
    Private Shared Sub DrawAccentCurves(graphics As Graphics, bounds As Rectangle)
        Using bluePen As New Pen(Color.FromArgb(24, PrimaryBlue), 1.2F),
              goldPen As New Pen(Color.FromArgb(28, AccentGold), 1.2F)
            graphics.DrawArc(bluePen, bounds.Width - 320, bounds.Height - 260, 410, 310, 172, 96)
            graphics.DrawArc(bluePen, bounds.Width - 290, bounds.Height - 232, 360, 270, 172, 96)
            graphics.DrawArc(goldPen, bounds.Width - 248, bounds.Height - 200, 310, 235, 172, 96)
        End Using
    End Sub

    Private Shared Sub DrawPosIllustration(graphics As Graphics, bounds As Rectangle)
        ' The scale follows the tighter of width / 1440 and height / 900, clamped to 0.72 through
        ' 1.18. For example, 1920x1080 gives min(1.33, 1.2) = 1.2, clamped to 1.18, and 1024x768
        ' gives 0.71, raised to 0.72.
        Dim ratio = Math.Max(0.72F, Math.Min(1.18F, Math.Min(bounds.Width / 1440.0F, bounds.Height / 900.0F)))
        Dim unit = 276.0F * ratio
        ' Centres a 276-unit span horizontally; the drawing starts at 49% of the height and
        ' extends downward from there.
        Dim originX = bounds.Width * 0.5F - unit / 2.0F
        Dim originY = bounds.Height * 0.49F

        ' Low alpha values keep the whole illustration faint against the background.
        Using strokePen As New Pen(Color.FromArgb(56, PrimaryBlue), Math.Max(1.0F, 1.4F * ratio)),
              softPen As New Pen(Color.FromArgb(38, PrimaryBlue), Math.Max(1.0F, 1.0F * ratio)),
              fillBrush As New SolidBrush(Color.FromArgb(11, PrimaryBlue))
            strokePen.LineJoin = LineJoin.Round
            softPen.LineJoin = LineJoin.Round

            Dim monitor = New RectangleF(originX + 72.0F * ratio, originY, 154.0F * ratio, 92.0F * ratio)
            Using path = CreateRoundedPath(monitor, 10.0F * ratio)
                graphics.FillPath(fillBrush, path)
                graphics.DrawPath(strokePen, path)
            End Using

            ' The screen sits 12 units inside the monitor on every side, giving 130 × 68 units,
            ' and the three lines at 19, 33 and 47 units fall within that height.
            Dim display = RectangleF.Inflate(monitor, -12.0F * ratio, -12.0F * ratio)
            Using path = CreateRoundedPath(display, 6.0F * ratio)
                graphics.DrawPath(softPen, path)
            End Using
            For row = 0 To 2
                graphics.DrawLine(softPen, display.Left + 18.0F * ratio, display.Top + (19 + row * 14) * ratio, display.Right - 18.0F * ratio, display.Top + (19 + row * 14) * ratio)
            Next

            ' The stand is a neck from the monitor's bottom (92) down to 110 and a foot from 121
            ' to 177. Both are centred on x 149, the monitor's middle (72 + 154 / 2).
            graphics.DrawLine(strokePen, originX + 149.0F * ratio, originY + 92.0F * ratio, originX + 149.0F * ratio, originY + 110.0F * ratio)
            graphics.DrawLine(strokePen, originX + 121.0F * ratio, originY + 110.0F * ratio, originX + 177.0F * ratio, originY + 110.0F * ratio)

            Dim postal = New RectangleF(originX + 62.0F * ratio, originY + 112.0F * ratio, 178.0F * ratio, 40.0F * ratio)
            Using path = CreateRoundedPath(postal, 8.0F * ratio)
                graphics.FillPath(fillBrush, path)
                graphics.DrawPath(strokePen, path)
            End Using
            graphics.DrawEllipse(softPen, originX + 146.0F * ratio, originY + 127.0F * ratio, 9.0F * ratio, 9.0F * ratio)

            ' The register box sits at the left edge of the span. The receipt drawn next spans 32
            ' to 86, so it overlaps the register's top at 69 and is painted over it.
            Dim register = New RectangleF(originX, originY + 69.0F * ratio, 62.0F * ratio, 63.0F * ratio)
            Using path = CreateRoundedPath(register, 8.0F * ratio)
                graphics.FillPath(fillBrush, path)
                graphics.DrawPath(strokePen, path)
            End Using

            Dim receipt = New RectangleF(originX + 12.0F * ratio, originY + 32.0F * ratio, 38.0F * ratio, 54.0F * ratio)
            Using path = CreateRoundedPath(receipt, 4.0F * ratio)
                Using whiteBrush As New SolidBrush(Color.FromArgb(28, Color.White))
                    graphics.FillPath(whiteBrush, path)
                    graphics.DrawPath(strokePen, path)
                End Using
            End Using
            For row = 0 To 2
                graphics.DrawLine(softPen, receipt.Left + 8.0F * ratio, receipt.Top + (15 + row * 10) * ratio, receipt.Right - 8.0F * ratio, receipt.Top + (15 + row * 10) * ratio)
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Shared with SplashProgressBar. The diameter is at least 1, so a zero radius still yields
    ''' arcs of positive size. A single corner rectangle is moved clockwise through the four
    ''' corners, and the radius is not clamped to the bounds.
    ''' </summary>
    Friend Shared Function CreateRoundedPath(bounds As RectangleF, radius As Single) As GraphicsPath
        Dim diameter = Math.Max(1.0F, radius * 2.0F)
        Dim path As New GraphicsPath()
        Dim corner As New RectangleF(bounds.Location, New SizeF(diameter, diameter))

        path.AddArc(corner, 180.0F, 90.0F)
        corner.X = bounds.Right - diameter
        path.AddArc(corner, 270.0F, 90.0F)
        corner.Y = bounds.Bottom - diameter
        path.AddArc(corner, 0.0F, 90.0F)
        corner.X = bounds.Left
        path.AddArc(corner, 90.0F, 90.0F)
        path.CloseFigure()

        Return path
    End Function
End Class

''' <summary>
''' A rounded progress bar that always draws a grey track, and draws a gradient fill proportional to
''' Value only while it is active and Value is positive.
''' </summary>
Friend NotInheritable Class SplashProgressBar
    Inherits Control

    Private _value As Integer
    Private _isActive As Boolean
    ''' <summary>
    ''' Starts fully opaque, so the fill shows no fade until PulseAlpha is set.
    ''' </summary>
    Private _pulseAlpha As Integer = 255

    Public Sub New()
        SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint, True)
        DoubleBuffered = True
        BackColor = Color.Transparent
        Size = New Size(420, 12)
        TabStop = False
    End Sub

    <DefaultValue(0)>
    Public Property Value As Integer
        Get
            Return _value
        End Get
        Set(value As Integer)
            ' Clamped to 0..100, so 150 becomes 100 and -5 becomes 0; an unchanged value skips the
            ' repaint.
            Dim safeValue = Math.Max(0, Math.Min(100, value))
            If _value = safeValue Then Return
            _value = safeValue
            Invalidate()
        End Set
    End Property

    <DefaultValue(False)>
    Public Property IsActive As Boolean
        Get
            Return _isActive
        End Get
        Set(value As Boolean)
            ' Turning the bar inactive hides the fill but keeps Value, so turning it back on
            ' restores the same length.
            If _isActive = value Then Return
            _isActive = value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Hidden from the designer. Sets the alpha of the fill's right-hand colour, clamped to
    ''' 90..255, so the bar's end can fade but never drops below 90.
    ''' </summary>
    <Browsable(False)>
    Public Property PulseAlpha As Integer
        Get
            Return _pulseAlpha
        End Get
        Set(value As Integer)
            Dim safeValue = Math.Max(90, Math.Min(255, value))
            If _pulseAlpha = safeValue Then Return
            _pulseAlpha = safeValue
            Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)

        If ClientSize.Width <= 0 OrElse ClientSize.Height <= 0 Then Return

        e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
        e.Graphics.PixelOffsetMode = PixelOffsetMode.HighQuality

        ' Inset by half a pixel so the anti-aliased outline stays inside the client area; a radius
        ' of half the height gives fully round ends.
        Dim rect = New RectangleF(0.5F, 0.5F, ClientSize.Width - 1.0F, ClientSize.Height - 1.0F)
        Dim radius = rect.Height / 2.0F
        Using trackPath = SplashSurfacePanel.CreateRoundedPath(rect, radius)
            Using trackBrush As New SolidBrush(Color.FromArgb(226, 232, 240))
                e.Graphics.FillPath(trackBrush, trackPath)
            End Using
        End Using

        If Not _isActive OrElse _value <= 0 Then Return

        ' The fill is at least as wide as it is tall, so a small Value still shows a full round
        ' cap. At the default 420 × 12 size, rect is 419 × 11, and Value 1 gives 4.19, which is
        ' raised to 11. Min keeps the fill inside the track.
        Dim fillWidth = Math.Max(rect.Height, rect.Width * (_value / 100.0F))
        Dim fillRect = New RectangleF(rect.Left, rect.Top, Math.Min(rect.Width, fillWidth), rect.Height)
        Using fillPath = SplashSurfacePanel.CreateRoundedPath(fillRect, radius)
            ' The gradient runs left to right, from opaque blue to a lighter blue whose alpha is
            ' PulseAlpha.
            Using fillBrush As New LinearGradientBrush(fillRect, Color.FromArgb(37, 99, 235), Color.FromArgb(_pulseAlpha, 59, 130, 246), LinearGradientMode.Horizontal)
                e.Graphics.FillPath(fillBrush, fillPath)
            End Using
        End Using
    End Sub
End Class
