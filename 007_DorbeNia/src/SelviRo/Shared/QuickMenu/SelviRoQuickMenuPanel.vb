Imports DorbeNia
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Namespace Global.SelviRo.Shared.QuickMenu
''' <summary>
''' Event data that carries one QuickMenuItem to handlers; the item is fixed when the instance is
''' created.
''' </summary>
Public NotInheritable Class QuickMenuItemEventArgs
    Inherits EventArgs
    Public Sub New(item As QuickMenuItem)
        Me.Item = item
    End Sub

    Public ReadOnly Property Item As QuickMenuItem
End Class

''' <summary>
''' A full set of colours for one theme; Resolve builds a new instance on every call, so a caller
''' can change its properties without touching another palette.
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
    ''' A null key counts as empty and the key is trimmed, then compared exactly and
    ''' case-sensitively; any key not listed, empty included, gets the Case Else palette. For
    ''' example, " Tund " becomes "Tund" and gets the dark palette, while "tund" falls through to
    ''' the default.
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
    ''' Starts from the theme palette and then applies the custom hex colours on top. A button
    ''' colour replaces the button, hover and accent colours, with hover moved 14% toward white; for
    ''' #000000 the hover is CInt(255 * 0.14) = CInt(35.7) = 36, giving (36, 36, 36). A font colour
    ''' replaces only the button text colour, and a hex value that does not parse leaves the theme
    ''' colour in place.
    ''' </summary>
    Public Shared Function Resolve(settings As QuickMenuSettings) As QuickMenuThemePalette
        Dim palette = Resolve(If(settings Is Nothing, String.Empty, settings.ThemeKey))
        ' Shared by both TryParse calls; it is read only after a call has returned True.
        Dim customColor As Color
        If settings Is Nothing Then Return palette
        If QuickMenuColorUtility.TryParse(settings.ButtonColorHex, customColor) Then
            palette.ButtonBackColor = customColor
            palette.ButtonHoverColor = QuickMenuColorUtility.Blend(customColor, Color.White, 0.14F)
            palette.AccentColor = customColor
        End If
        If QuickMenuColorUtility.TryParse(settings.FontColorHex, customColor) Then palette.ButtonForeColor = customColor
        Return palette
    End Function

    ''' <summary>
    ''' EmptyBackColor is not a parameter, so every theme shares the same empty-slot colour.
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

''' <summary>
''' Stateless colour helpers; the private constructor keeps the class from being instantiated.
''' </summary>
Friend NotInheritable Class QuickMenuColorUtility
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Returns False, leaving result unchanged, when NormalizeColorHex gives an empty string.
    ''' Otherwise it reads characters 1–6 as three two-digit hex pairs, so it relies on the
    ''' normalized text being one leading character followed by six hex digits. For example,
    ''' "#1E40AF" gives (30, 64, 175).
    ''' </summary>
    Public Shared Function TryParse(value As String, ByRef result As Color) As Boolean
        Dim hex As String = QuickMenuSettings.NormalizeColorHex(value)
        If hex.Length = 0 Then Return False
        result = Color.FromArgb(Convert.ToInt32(hex.Substring(1, 2), 16), Convert.ToInt32(hex.Substring(3, 2), 16), Convert.ToInt32(hex.Substring(5, 2), 16))
        Return True
    End Function

    ''' <summary>
    ''' Writes upper-case two-digit hex for R, G and B and drops alpha, so (30, 64, 175) becomes
    ''' "#1E40AF".
    ''' </summary>
    Public Shared Function ToHex(value As Color) As String
        Return $"#{value.R:X2}{value.G:X2}{value.B:X2}"
    End Function

    ''' <summary>
    ''' Weights the channels 0.299/0.587/0.114 and switches to dark text at 155 or above. For blue
    ''' (37, 99, 235) the sum is 11.06 + 58.11 + 26.79 = 95.97, so the text is white; for pure white
    ''' (255) it is dark.
    ''' </summary>
    Public Shared Function ContrastingText(background As Color) As Color
        Dim brightness As Double = (0.299 * background.R) + (0.587 * background.G) + (0.114 * background.B)
        Return If(brightness >= 155, Color.FromArgb(15, 23, 42), Color.White)
    End Function

    ''' <summary>
    ''' Mixes each channel linearly after clamping the weight to 0..1, where 0 returns first and 1
    ''' returns second. CInt rounds to the nearest integer, and the result is always opaque because
    ''' alpha is not carried over.
    ''' </summary>
    Public Shared Function Blend(first As Color, second As Color, secondWeight As Single) As Color
        Dim weight As Single = Math.Max(0F, Math.Min(1F, secondWeight))
        Return Color.FromArgb(CInt((first.R * (1.0F - weight)) + (second.R * weight)), CInt((first.G * (1.0F - weight)) + (second.G * weight)), CInt((first.B * (1.0F - weight)) + (second.B * weight)))
    End Function
End Class

Friend NotInheritable Class QuickMenuUiFactory
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Builds a flat, 34-pixel-high button with bold white text; the border is removed after
    ''' construction because FlatAppearance belongs to the new button.
    ''' </summary>
    Public Shared Function CreateActionButton(textValue As String, colorValue As Color, width As Integer) As Button
        Dim buttonValue As New Button() With {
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
        buttonValue.FlatAppearance.BorderSize = 0
        Return buttonValue
    End Function
End Class

Friend NotInheritable Class QuickMenuDrawing
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Clamps the radius to at least 1 and at most half the shorter side, so opposite corner arcs
    ''' never overlap. For a 100×40 rectangle with radius 30 the radius becomes 20, so the short
    ''' ends are full semicircles. Four quarter arcs run clockwise from the top-left, and
    ''' CloseFigure adds the straight edges between them. The caller owns the returned path and must
    ''' dispose it.
    ''' </summary>
    Public Shared Function RoundedRectangle(rectangle As Rectangle, radius As Integer) As GraphicsPath
        Dim path As New GraphicsPath()
        Dim safeRadius As Integer = Math.Max(1, Math.Min(radius, Math.Min(rectangle.Width, rectangle.Height) \ 2))
        Dim diameter As Integer = safeRadius * 2
        path.AddArc(rectangle.Left, rectangle.Top, diameter, diameter, 180.0F, 90.0F)
        path.AddArc(rectangle.Right - diameter, rectangle.Top, diameter, diameter, 270.0F, 90.0F)
        path.AddArc(rectangle.Right - diameter, rectangle.Bottom - diameter, diameter, diameter, 0.0F, 90.0F)
        path.AddArc(rectangle.Left, rectangle.Bottom - diameter, diameter, diameter, 90.0F, 90.0F)
        path.CloseFigure()
        Return path
    End Function
End Class

Friend NotInheritable Class QuickMenuNavigationButton
    Inherits Button

    ''' <summary>
    ''' Set by the mouse enter and leave overrides and read only by OnPaint to decide whether to
    ''' draw the hover circle.
    ''' </summary>
    Private _mouseOver As Boolean

    Public Sub New(textValue As String)
        Text = textValue
        Width = 36
        FlatStyle = FlatStyle.Flat
        FlatAppearance.BorderSize = 0
        Font = New Font("Segoe UI Symbol", 12.0F, FontStyle.Bold)
        ForeColor = Color.White
        Cursor = Cursors.Hand
        TabStop = False
        ' With UserPaint set, OnPaint below draws the whole button, so none of the standard button
        ' rendering appears.
        SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint, True)
    End Sub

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
        ' Fills the background with the parent's colour so the area outside the circle matches its
        ' surroundings; with no parent it clears to transparent.
        e.Graphics.Clear(If(Parent Is Nothing, Color.Transparent, Parent.BackColor))
        ' The circle's diameter is the shorter side minus 4, clamped to 20..30. A 36×34 button
        ' gets 30; a button 20 pixels high gets 16, which is raised to 20 and then overhangs the
        ' bounds.
        Dim rounded As Integer = Math.Max(20, Math.Min(30, Math.Min(Width, Height) - 4))
        Dim circleRectangle As New Rectangle((Width - rounded) \ 2, (Height - rounded) \ 2, rounded, rounded)
        ' The hover circle appears only while the button is enabled.
        If _mouseOver AndAlso Enabled Then
            Using hoverBrush As New SolidBrush(Color.FromArgb(42, Color.White))
                e.Graphics.FillEllipse(hoverBrush, circleRectangle)
            End Using
        End If
        ' Disabled text mixes the fore colour toward the background as if drawn at alpha 145, so it looks faded.
        TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, If(Enabled, ForeColor, QuickMenuColorUtility.Blend(ForeColor, If(Parent Is Nothing, BackColor, Parent.BackColor), 110.0F / 255.0F)), TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine)
    End Sub
End Class
End Namespace
