Option Strict On
Option Explicit On

Imports WeldaRio
Imports System.Drawing.Drawing2D

Namespace Global.SelviRo.Shared.QuickMenu
''' <summary>
''' The set of colours for one theme. Each Resolve call builds a new instance, so Resolve(settings)
''' can change its copy without affecting other callers.
''' </summary>
Friend NotInheritable Class QuickMenuThemePalette
    Public Property PanelBackColor As Color
    Public Property HeaderBackColor As Color
    Public Property ButtonBackColor As Color
    Public Property ButtonHoverColor As Color
    Public Property ButtonForeColor As Color
    Public Property AccentColor As Color
    Public Property EmptyBackColor As Color

    ''' <summary>
    ''' Recognised keys are matched after trimming. Any other key, including null or empty, gets the
    ''' blue palette from Case Else.
    ''' </summary>
    Public Shared Function Resolve(themeKey As String) As QuickMenuThemePalette
        Select Case If(themeKey, String.Empty).Trim()
            Case "Yasil"
                Return Create(Color.FromArgb(240, 253, 250), Color.FromArgb(6, 95, 70), Color.FromArgb(16, 185, 129), Color.FromArgb(5, 150, 105), Color.White, Color.FromArgb(5, 150, 105))
            Case "Tund"
                Return Create(Color.FromArgb(15, 23, 42), Color.FromArgb(2, 6, 23), Color.FromArgb(51, 65, 85), Color.FromArgb(71, 85, 105), Color.White, Color.FromArgb(56, 189, 248))
            Case "Narıncı"
                Return Create(Color.FromArgb(255, 247, 237), Color.FromArgb(154, 52, 18), Color.FromArgb(249, 115, 22), Color.FromArgb(234, 88, 12), Color.White, Color.FromArgb(234, 88, 12))
            Case "Bənövşəyi"
                Return Create(Color.FromArgb(250, 245, 255), Color.FromArgb(88, 28, 135), Color.FromArgb(139, 92, 246), Color.FromArgb(124, 58, 237), Color.White, Color.FromArgb(124, 58, 237))
            Case Else
                Return Create(Color.FromArgb(239, 246, 255), Color.FromArgb(30, 64, 175), Color.FromArgb(37, 99, 235), Color.FromArgb(29, 78, 216), Color.White, Color.FromArgb(37, 99, 235))
        End Select
    End Function

    ''' <summary>
    ''' Starts from the theme palette, then applies the custom colours. A valid button colour
    ''' replaces the button, hover and accent colours, and the hover is the custom colour moved 14%
    ''' toward white. For example, #000000 gives 255 × 0.14 = 35.7, which CInt turns into (36, 36,
    ''' 36). A colour that does not parse leaves the theme's value in place.
    ''' </summary>
    Public Shared Function Resolve(settings As QuickMenuSettings) As QuickMenuThemePalette
        Dim palette = Resolve(If(settings Is Nothing, String.Empty, settings.ThemeKey))
        Dim custom As Color
        ' For null settings the default blue palette from the String.Empty lookup is returned,
        ' with no overrides.
        If settings Is Nothing Then Return palette

        If QuickMenuColorUtility.TryParse(settings.ButtonColorHex, custom) Then
            palette.ButtonBackColor = custom
            palette.ButtonHoverColor = QuickMenuColorUtility.Blend(custom, Color.White, 0.14F)
            palette.AccentColor = custom
        End If
        If QuickMenuColorUtility.TryParse(settings.FontColorHex, custom) Then
            palette.ButtonForeColor = custom
        End If
        Return palette
    End Function

    ''' <summary>
    ''' EmptyBackColor is the same light grey for every theme; only the other six colours vary.
    ''' </summary>
    Private Shared Function Create(panelColor As Color, headerColor As Color, buttonColor As Color, hoverColor As Color, foreColor As Color, accentColor As Color) As QuickMenuThemePalette
        Return New QuickMenuThemePalette() With {
            .PanelBackColor = panelColor,
            .HeaderBackColor = headerColor,
            .ButtonBackColor = buttonColor,
            .ButtonHoverColor = hoverColor,
            .ButtonForeColor = foreColor,
            .AccentColor = accentColor,
            .EmptyBackColor = Color.FromArgb(241, 245, 249)
        }
    End Function
End Class

Friend NotInheritable Class QuickMenuColorUtility
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Uses NormalizeColorHex, which yields either empty text or a string with six hex digits at
    ''' positions 1 to 6. On empty it returns False and leaves result unchanged. Example: "#FF8000"
    ''' gives (255, 128, 0).
    ''' </summary>
    Public Shared Function TryParse(value As String, ByRef result As Color) As Boolean
        Dim normalized = QuickMenuSettings.NormalizeColorHex(value)
        If normalized.Length = 0 Then Return False
        result = Color.FromArgb(
            Convert.ToInt32(normalized.Substring(1, 2), 16),
            Convert.ToInt32(normalized.Substring(3, 2), 16),
            Convert.ToInt32(normalized.Substring(5, 2), 16))
        Return True
    End Function

    ''' <summary>
    ''' Alpha is dropped and each channel becomes two uppercase hex digits, so (255, 128, 0) gives
    ''' "#FF8000", which TryParse reads back to the same colour.
    ''' </summary>
    Public Shared Function ToHex(value As Color) As String
        Return $"#{value.R:X2}{value.G:X2}{value.B:X2}"
    End Function

    ''' <summary>
    ''' Uses a weighted brightness sum. Blue (37, 99, 235) gives 11.06 + 58.11 + 26.79 = 95.96,
    ''' which is below 155, so the text is white. A white background gives 255, so the text is dark.
    ''' </summary>
    Public Shared Function ContrastingText(background As Color) As Color
        Dim luminosity = 0.299R * background.R + 0.587R * background.G + 0.114R * background.B
        Return If(luminosity >= 155R, Color.FromArgb(15, 23, 42), Color.White)
    End Function

    ''' <summary>
    ''' The weight is clamped to 0–1, so out-of-range values act as the nearer end. The result is
    ''' always opaque, because alpha is not blended.
    ''' </summary>
    Public Shared Function Blend(first As Color, second As Color, secondWeight As Single) As Color
        Dim weight = Math.Max(0F, Math.Min(1F, secondWeight))
        Return Color.FromArgb(
            CInt(first.R * (1F - weight) + second.R * weight),
            CInt(first.G * (1F - weight) + second.G * weight),
            CInt(first.B * (1F - weight) + second.B * weight))
    End Function
End Class

Friend NotInheritable Class QuickMenuUiFactory
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Makes a flat, borderless button with white bold text and a fixed height of 34.
    ''' UseVisualStyleBackColor is set to False so the given BackColor is painted instead of the
    ''' system style.
    ''' </summary>
    Public Shared Function CreateActionButton(textValue As String, colorValue As Color, width As Integer) As Button
        Dim btn = New Button() With {
            .Width = width,
            .Height = 34,
            .FlatStyle = FlatStyle.Flat,
            .BackColor = colorValue,
            .ForeColor = Color.White,
            .Font = New Font("Segoe UI", 9.0F, FontStyle.Bold),
            .Text = textValue,
            .Cursor = Cursors.Hand,
            .UseVisualStyleBackColor = False
        }
        btn.FlatAppearance.BorderSize = 0
        Return btn
    End Function
End Class

Friend NotInheritable Class QuickMenuDrawing
    Private Sub New()
    End Sub

    ''' <summary>
    ''' The radius is clamped between 1 and half the shorter side, so opposite arcs never overlap.
    ''' For example, a 100×40 rectangle with radius 30 gets radius 20 and diameter 40, which makes
    ''' the short ends fully round. The caller receives a new GraphicsPath and must dispose it.
    ''' </summary>
    Public Shared Function RoundedRectangle(rectangle As Rectangle, radius As Integer) As GraphicsPath
        Dim path = New GraphicsPath()
        Dim safeRadius = Math.Max(1, Math.Min(radius, Math.Min(rectangle.Width, rectangle.Height) \ 2))
        Dim diameter = safeRadius * 2
        path.AddArc(rectangle.Left, rectangle.Top, diameter, diameter, 180F, 90F)
        path.AddArc(rectangle.Right - diameter, rectangle.Top, diameter, diameter, 270F, 90F)
        path.AddArc(rectangle.Right - diameter, rectangle.Bottom - diameter, diameter, diameter, 0F, 90F)
        path.AddArc(rectangle.Left, rectangle.Bottom - diameter, diameter, diameter, 90F, 90F)
        path.CloseFigure()
        Return path
    End Function
End Class

''' <summary>
''' A small button that draws only its text, plus a translucent circle while hovered. It blends into
''' its parent by clearing to the parent's background instead of drawing a border or face.
''' </summary>
Friend NotInheritable Class QuickMenuNavigationButton
    Inherits Button

    Private _mouseOver As Boolean

    Public Sub New(textValue As String)
        MyBase.New()
        Text = textValue
        Width = 36
        FlatStyle = FlatStyle.Flat
        FlatAppearance.BorderSize = 0
        Font = New Font("Segoe UI Symbol", 12.0F, FontStyle.Bold)
        ForeColor = Color.White
        Cursor = Cursors.Hand
        TabStop = False
        ' UserPaint with AllPaintingInWmPaint hands all drawing to OnPaint. Double buffering
        ' avoids flicker, and ResizeRedraw repaints after a size change.
        SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint Or ControlStyles.ResizeRedraw, True)
    End Sub

    ''' <summary>
    ''' The hover flag is only read in OnPaint, so Invalidate is needed to show the change straight
    ''' away.
    ''' </summary>
    Protected Overrides Sub OnMouseEnter(e As EventArgs)
        MyBase.OnMouseEnter(e)
        _mouseOver = True
        Invalidate()
    End Sub

    Protected Overrides Sub OnMouseLeave(e As EventArgs)
        MyBase.OnMouseLeave(e)
        _mouseOver = False
        Invalidate()
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
        ' With no parent there is no background to match, so the surface is cleared to
        ' transparent.
        e.Graphics.Clear(If(Parent Is Nothing, Color.Transparent, Parent.BackColor))
        ' The circle is 4 pixels smaller than the shorter side, held between 20 and 30. For
        ' example, 36×34 gives 30, and a height of 20 gives 16, which is raised to 20.
        Dim circleSize = Math.Max(20, Math.Min(30, Math.Min(Width, Height) - 4))
        Dim circle As New Rectangle((Width - circleSize) \ 2, (Height - circleSize) \ 2, circleSize, circleSize)
        ' The hover circle appears only when the button is enabled, so a disabled button gives no
        ' hover feedback.
        If _mouseOver AndAlso Enabled Then
            Using brush As New SolidBrush(Color.FromArgb(42, Color.White))
                e.Graphics.FillEllipse(brush, circle)
            End Using
        End If
        ' Disabled text is drawn with the fore colour blended toward the background as if at alpha
        ' 145, instead of greying it, so it keeps the theme's colour while looking muted.
        TextRenderer.DrawText(
            e.Graphics,
            Text,
            Font,
            ClientRectangle,
            If(Enabled, ForeColor, QuickMenuColorUtility.Blend(ForeColor, If(Parent Is Nothing, BackColor, Parent.BackColor), 110.0F / 255.0F)),
            TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine)
    End Sub
End Class
End Namespace
