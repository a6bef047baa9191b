' Stand-in for the Guna UI2 WinForms controls that 003's and 007's forms use (not the vendor's
' code). Each is a plain System.Windows.Forms control that keeps the designer's settings and does
' the control's work: buttons click, toggle and group as radio buttons, text boxes take input,
' panels fill with their colour or gradient, the control box closes/minimizes its form, the drag
' control moves its form. Rounded corners are drawn; shadows and animations are not.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Namespace Guna.UI2.WinForms

    ''' <summary>A flat button with a fill colour, optional border and image, and a checked state.</summary>
    Public Class Guna2Button
        Inherits Button

        Private _hover As Boolean
        Private _pressed As Boolean
        Private _checked As Boolean

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint, True)
            FlatStyle = FlatStyle.Flat
            ForeColor = Color.White
            Font = New Font("Segoe UI", 9.0!)
            Size = New Size(180, 45)
            HoverState = New StateAppearance With {.Parent = Me}
            CheckedState = New StateAppearance With {.Parent = Me}
            DisabledState = New StateAppearance With {.Parent = Me, .FillColor = Color.FromArgb(169, 169, 169), .ForeColor = Color.FromArgb(141, 141, 141)}
            CustomImages = New CustomImages With {.Parent = Me}
            ShadowDecoration = New ShadowDecoration With {.Parent = Me}
        End Sub

        Public Event CheckedChanged As EventHandler

        ''' <summary>Raises Click also while the button sits on a page not shown (giris's register-tab
        ''' tiles press the main page's buttons this way); a disabled button stays still.</summary>
        Public Shadows Sub PerformClick()
            If Enabled Then OnClick(EventArgs.Empty)
        End Sub

        Public Property HoverState As StateAppearance
        Public Property CheckedState As StateAppearance
        Public Property DisabledState As StateAppearance
        Public Property CustomImages As CustomImages
        Public Property ShadowDecoration As ShadowDecoration

        Public Property FillColor As Color = Color.FromArgb(94, 148, 255)
        Public Property BorderColor As Color = Color.DarkGray
        Public Property BorderThickness As Integer
        Public Property BorderRadius As Integer
        Public Property BorderStyle As DashStyle = DashStyle.Solid
        Public Property CustomBorderColor As Color = Color.Empty
        Public Property CustomBorderThickness As Padding
        Public Property PressedColor As Color = Color.Empty
        Public Property PressedDepth As Integer
        Public Property Animated As Boolean
        Public Property UseTransparentBackground As Boolean
        Public Property ImageSize As Size = New Size(20, 20)
        Public Property ButtonMode As Enums.ButtonMode

        ''' <summary>Checked state of a radio or toggle button; a radio button unchecks the
        ''' radio buttons beside it in the same parent.</summary>
        <DefaultValue(False)>
        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                If _checked = value Then Return
                _checked = value
                If value AndAlso ButtonMode = Enums.ButtonMode.RadioButton AndAlso Parent IsNot Nothing Then
                    For Each c As Control In Parent.Controls
                        Dim other = TryCast(c, Guna2Button)
                        If other IsNot Nothing AndAlso other IsNot Me AndAlso other.ButtonMode = Enums.ButtonMode.RadioButton Then other.Checked = False
                    Next
                End If
                Invalidate()
                RaiseEvent CheckedChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            Select Case ButtonMode
                Case Enums.ButtonMode.RadioButton : Checked = True
                Case Enums.ButtonMode.ToogleButton : Checked = Not Checked
            End Select
            MyBase.OnClick(e)
        End Sub

        Protected Overrides Sub OnMouseEnter(e As EventArgs)
            _hover = True : Invalidate() : MyBase.OnMouseEnter(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            _hover = False : _pressed = False : Invalidate() : MyBase.OnMouseLeave(e)
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            _pressed = True : Invalidate() : MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            _pressed = False : Invalidate() : MyBase.OnMouseUp(e)
        End Sub

        ''' <summary>Second gradient colour; only the gradient button sets it.</summary>
        Protected Overridable ReadOnly Property SecondColor As Color
            Get
                Return Color.Empty
            End Get
        End Property

        ''' <summary>Tile buttons put the image above the text, the others left of it.</summary>
        Protected Overridable ReadOnly Property ImageAbove As Boolean
            Get
                Return False
            End Get
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g = e.Graphics
            g.SmoothingMode = SmoothingMode.AntiAlias
            Dim back = If(BackColor.A = 255, BackColor, If(Parent IsNot Nothing, Parent.BackColor, SystemColors.Control))
            g.Clear(back)

            Dim fill = FillColor, fill2 = SecondColor, fore = ForeColor, border = BorderColor
            Dim img = If(CustomImages.Image, Image)
            If Not Enabled Then
                fill = Pick(DisabledState.FillColor, fill) : fill2 = Pick(DisabledState.FillColor2, fill2) : fore = Pick(DisabledState.ForeColor, fore)
            ElseIf Checked Then
                fill = Pick(CheckedState.FillColor, fill) : fill2 = Pick(CheckedState.FillColor2, fill2) : fore = Pick(CheckedState.ForeColor, fore)
                border = Pick(CheckedState.BorderColor, border) : img = If(CustomImages.CheckedImage, If(CheckedState.Image, img))
            ElseIf _pressed AndAlso Not PressedColor.IsEmpty Then
                fill = PressedColor : fill2 = Color.Empty
            ElseIf _hover Then
                fill = Pick(HoverState.FillColor, fill) : fill2 = Pick(HoverState.FillColor2, fill2) : fore = Pick(HoverState.ForeColor, fore)
                border = Pick(HoverState.BorderColor, border) : img = If(CustomImages.HoveredImage, If(HoverState.Image, img))
            End If

            Dim r = ClientRectangle
            If _pressed AndAlso PressedDepth > 0 Then r.Inflate(-1, -1)
            Painter.Fill(g, r, BorderRadius, fill, fill2)
            Painter.Border(g, r, BorderRadius, border, BorderThickness, BorderStyle)
            Painter.CustomBorder(g, Size, CustomBorderColor, CustomBorderThickness)

            Dim textRect = r
            If img IsNot Nothing Then
                Dim sz = If(ImageSize.IsEmpty, img.Size, ImageSize)
                Dim textSize = TextRenderer.MeasureText(Text, Font)
                Dim ir As Rectangle
                If ImageAbove Then
                    Dim top = r.Y + Math.Max(2, (r.Height - sz.Height - If(Text = "", 0, textSize.Height)) \ 2)
                    ir = New Rectangle(r.X + (r.Width - sz.Width) \ 2, top, sz.Width, sz.Height)
                    textRect = New Rectangle(r.X, ir.Bottom, r.Width, Math.Max(0, r.Bottom - ir.Bottom))
                Else
                    ir = New Rectangle(r.X + 8, r.Y + (r.Height - sz.Height) \ 2, sz.Width, sz.Height)
                    textRect = New Rectangle(ir.Right + 4, r.Y, Math.Max(0, r.Right - ir.Right - 8), r.Height)
                End If
                g.DrawImage(img, ir)
            End If
            TextRenderer.DrawText(g, Text, Font, textRect, fore, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak)
        End Sub
    End Class

    Public Class Guna2GradientButton
        Inherits Guna2Button

        Public Property FillColor2 As Color = Color.FromArgb(77, 67, 225)

        Protected Overrides ReadOnly Property SecondColor As Color
            Get
                Return FillColor2
            End Get
        End Property
    End Class

    Public Class Guna2TileButton
        Inherits Guna2Button

        Protected Overrides ReadOnly Property ImageAbove As Boolean
            Get
                Return True
            End Get
        End Property
    End Class

    ''' <summary>A panel filled with one colour and an optional rounded border.</summary>
    Public Class Guna2Panel
        Inherits Panel

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint, True)
            ShadowDecoration = New ShadowDecoration With {.Parent = Me}
        End Sub

        Public Property ShadowDecoration As ShadowDecoration
        Public Property FillColor As Color = Color.Transparent
        Public Property BorderColor As Color = Color.Empty
        Public Property BorderThickness As Integer
        Public Property BorderRadius As Integer
        Public Property CustomBorderColor As Color = Color.Empty
        Public Property CustomBorderThickness As Padding
        Public Property UseTransparentBackground As Boolean

        Protected Overridable Sub FillPanel(g As Graphics, r As Rectangle)
            Painter.Fill(g, r, BorderRadius, FillColor, Color.Empty)
        End Sub

        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            MyBase.OnPaintBackground(e)
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            FillPanel(e.Graphics, ClientRectangle)
            Painter.Border(e.Graphics, ClientRectangle, BorderRadius, BorderColor, BorderThickness)
            Painter.CustomBorder(e.Graphics, Size, CustomBorderColor, CustomBorderThickness)
        End Sub
    End Class

    Public Class Guna2GradientPanel
        Inherits Guna2Panel

        Public Property FillColor2 As Color = Color.Transparent
        Public Property GradientMode As LinearGradientMode = LinearGradientMode.Horizontal

        Protected Overrides Sub FillPanel(g As Graphics, r As Rectangle)
            Painter.Fill(g, r, BorderRadius, FillColor, FillColor2, GradientMode)
        End Sub
    End Class

    ''' <summary>A panel whose four corner colours blend (drawn as two gradients top and bottom).</summary>
    Public Class Guna2CustomGradientPanel
        Inherits Guna2Panel

        Public Property FillColor2 As Color = Color.Transparent
        Public Property FillColor3 As Color = Color.Transparent
        Public Property FillColor4 As Color = Color.Transparent

        Protected Overrides Sub FillPanel(g As Graphics, r As Rectangle)
            Dim top As New Rectangle(r.X, r.Y, r.Width, r.Height \ 2 + 1)
            Dim bottom As New Rectangle(r.X, r.Y + r.Height \ 2, r.Width, r.Height - r.Height \ 2)
            Painter.Fill(g, top, 0, FillColor, FillColor2)
            Painter.Fill(g, bottom, 0, FillColor3, FillColor4)
        End Sub
    End Class

    Public Class Guna2CheckBox
        Inherits CheckBox

        Public Sub New()
            CheckedState = New StateAppearance With {.FillColor = Color.FromArgb(94, 148, 255)}
            UncheckedState = New StateAppearance With {.FillColor = Color.FromArgb(125, 137, 149)}
        End Sub

        ''' <summary>
        ''' These two appearances are stored but nothing in this class reads them, so the box paints
        ''' as a plain WinForms CheckBox, unlike Guna, which draws its check box in the checked and
        ''' unchecked state colours.
        ''' </summary>
        Public Property CheckedState As StateAppearance
        Public Property UncheckedState As StateAppearance
        Public Property Animated As Boolean
    End Class

    ''' <summary>A text box with a placeholder shown while it is empty.</summary>
    Public Class Guna2TextBox
        Inherits TextBox

        Public Sub New()
            HoverState = New StateAppearance With {.Parent = Me}
            FocusedState = New StateAppearance With {.Parent = Me}
            DisabledState = New StateAppearance With {.Parent = Me}
            ShadowDecoration = New ShadowDecoration With {.Parent = Me}
        End Sub

        Public Property HoverState As StateAppearance
        Public Property FocusedState As StateAppearance
        Public Property DisabledState As StateAppearance
        Public Property ShadowDecoration As ShadowDecoration
        ''' <summary>
        ''' BorderColor, BorderRadius and BorderThickness are kept but never drawn here, so the box
        ''' keeps the native TextBox frame, unlike Guna, which paints a rounded border from these
        ''' settings.
        ''' </summary>
        Public Property BorderColor As Color = Color.FromArgb(213, 218, 223)
        Public Property BorderRadius As Integer
        Public Property BorderThickness As Integer = 1
        Public Property FillColor As Color
            Get
                Return BackColor
            End Get
            Set(value As Color)
                If value.A = 255 Then BackColor = value
            End Set
        End Property
        Public Property PlaceholderForeColor As Color = Color.Gray
        Public Property Animated As Boolean

        Private _placeholder As String = ""
        Public Property PlaceholderText As String
            Get
                Return _placeholder
            End Get
            Set(value As String)
                _placeholder = If(value, "")
                Invalidate()
            End Set
        End Property

        ''' <summary>The text the box starts with.</summary>
        Public Property DefaultText As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property

        Private Const WM_PAINT As Integer = &HF

        Protected Overrides Sub WndProc(ByRef m As Message)
            MyBase.WndProc(m)
            If m.Msg = WM_PAINT AndAlso TextLength = 0 AndAlso Not Focused AndAlso _placeholder <> "" Then
                Using g = CreateGraphics()
                    TextRenderer.DrawText(g, _placeholder, Font, ClientRectangle, PlaceholderForeColor, BackColor, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
                End Using
            End If
        End Sub
    End Class

    ''' <summary>Close, maximize or minimize box of its form, drawn as a glyph.</summary>
    Public Class Guna2ControlBox
        Inherits Control

        Private _hover As Boolean

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.ResizeRedraw, True)
            Size = New Size(45, 29)
            Cursor = Cursors.Hand
            HoverState = New StateAppearance With {.Parent = Me, .FillColor = Color.FromArgb(232, 17, 35), .IconColor = Color.White}
            ShadowDecoration = New ShadowDecoration With {.Parent = Me}
        End Sub

        Public Property HoverState As StateAppearance
        Public Property ShadowDecoration As ShadowDecoration
        Public Property ControlBoxType As Enums.ControlBoxType = Enums.ControlBoxType.CloseBox
        Public Property FillColor As Color = Color.FromArgb(139, 152, 166)
        Public Property IconColor As Color = Color.White
        Public Property BorderRadius As Integer
        Public Property PressedDepth As Integer
        Public Property Animated As Boolean

        Protected Overridable ReadOnly Property HoverFill As Color
            Get
                Return HoverState.FillColor
            End Get
        End Property

        Protected Overridable ReadOnly Property HoverIcon As Color
            Get
                Return Pick(HoverState.IconColor, IconColor)
            End Get
        End Property

        Protected Overrides Sub OnMouseEnter(e As EventArgs)
            _hover = True : Invalidate() : MyBase.OnMouseEnter(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            _hover = False : Invalidate() : MyBase.OnMouseLeave(e)
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            Dim f = FindForm()
            If f Is Nothing Then Return
            Select Case ControlBoxType
                Case Enums.ControlBoxType.CloseBox : f.Close()
                Case Enums.ControlBoxType.MinimizeBox : f.WindowState = FormWindowState.Minimized
                Case Enums.ControlBoxType.MaximizeBox
                    f.WindowState = If(f.WindowState = FormWindowState.Maximized, FormWindowState.Normal, FormWindowState.Maximized)
            End Select
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g = e.Graphics
            g.Clear(If(BackColor.A = 255, BackColor, If(Parent IsNot Nothing, Parent.BackColor, SystemColors.Control)))
            Painter.Fill(g, ClientRectangle, BorderRadius, If(_hover, HoverFill, FillColor), Color.Empty)
            Dim s = Math.Max(4, Math.Min(Width, Height) \ 3)
            Dim cx = Width \ 2, cy = Height \ 2
            Using pen As New Pen(If(_hover, HoverIcon, IconColor), 1.5!)
                Select Case ControlBoxType
                    Case Enums.ControlBoxType.CloseBox
                        g.DrawLine(pen, cx - s \ 2, cy - s \ 2, cx + s \ 2, cy + s \ 2)
                        g.DrawLine(pen, cx - s \ 2, cy + s \ 2, cx + s \ 2, cy - s \ 2)
                    Case Enums.ControlBoxType.MinimizeBox
                        g.DrawLine(pen, cx - s \ 2, cy, cx + s \ 2, cy)
                    Case Else
                        g.DrawRectangle(pen, cx - s \ 2, cy - s \ 2, s, s)
                End Select
            End Using
        End Sub
    End Class

    Public Class Guna2PictureBox
        Inherits PictureBox

        Public Sub New()
            ShadowDecoration = New ShadowDecoration With {.Parent = Me}
        End Sub

        Public Property ShadowDecoration As ShadowDecoration
        ''' <summary>
        ''' BorderRadius is kept but never applied, so the picture stays square, unlike Guna, which
        ''' clips the image to rounded corners.
        ''' </summary>
        Public Property BorderRadius As Integer
        Public Property FillColor As Color
            Get
                Return BackColor
            End Get
            Set(value As Color)
                BackColor = value
            End Set
        End Property
        Public Property UseTransparentBackground As Boolean
    End Class

    ''' <summary>A round progress indicator with the percentage in its middle.</summary>
    Public Class Guna2CircleProgressBar
        Inherits Control

        Private _value As Integer

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.ResizeRedraw, True)
            ShadowDecoration = New ShadowDecoration With {.Parent = Me}
            Size = New Size(130, 130)
        End Sub

        Public Property ShadowDecoration As ShadowDecoration
        Public Property FillColor As Color = Color.FromArgb(200, 213, 218, 223)
        Public Property ProgressColor As Color = Color.FromArgb(94, 148, 255)
        Public Property ProgressColor2 As Color = Color.FromArgb(255, 77, 165)
        Public Property ProgressBrushMode As Enums.BrushMode
        Public Property ProgressStartCap As LineCap = LineCap.Flat
        Public Property ProgressEndCap As LineCap = LineCap.Flat
        Public Property ProgressThickness As Integer = 5
        Public Property FillThickness As Integer = 5
        Public Property ShowPercentage As Boolean
        Public Property Animated As Boolean
        Public Property AnimationSpeed As Single
        Public Property UseTransparentBackground As Boolean
        Public Property TextRenderingHint As System.Drawing.Text.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SystemDefault

        Public Property Minimum As Integer
        Public Property Maximum As Integer = 100

        Public Property Value As Integer
            Get
                Return _value
            End Get
            Set(v As Integer)
                _value = Math.Max(Minimum, Math.Min(Maximum, v))
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g = e.Graphics
            g.SmoothingMode = SmoothingMode.AntiAlias
            g.TextRenderingHint = TextRenderingHint
            If BackColor.A = 255 Then g.Clear(BackColor) Else If Parent IsNot Nothing Then g.Clear(Parent.BackColor)
            Dim t = Math.Max(ProgressThickness, FillThickness)
            Dim r As New Rectangle(t, t, Width - 2 * t - 1, Height - 2 * t - 1)
            If r.Width <= 0 OrElse r.Height <= 0 Then Return
            Using p As New Pen(FillColor, FillThickness)
                g.DrawEllipse(p, r)
            End Using
            Dim span = Math.Max(1, Maximum - Minimum)
            Dim sweep = CSng(360.0 * (_value - Minimum) / span)
            If sweep > 0 Then
                Using b As Brush = If(ProgressBrushMode = Enums.BrushMode.Gradient,
                                      CType(New LinearGradientBrush(ClientRectangle, ProgressColor, ProgressColor2, LinearGradientMode.ForwardDiagonal), Brush),
                                      New SolidBrush(ProgressColor)),
                      p As New Pen(b, ProgressThickness)
                    p.StartCap = ProgressStartCap : p.EndCap = ProgressEndCap
                    g.DrawArc(p, r, -90, sweep)
                End Using
            End If
            Dim label = If(ShowPercentage, CInt(100.0 * (_value - Minimum) / span).ToString() & "%", Text)
            TextRenderer.DrawText(g, label, Font, ClientRectangle, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End Sub
    End Class

    Public Class Guna2DateTimePicker
        Inherits DateTimePicker

        Public Sub New()
            HoverState = New StateAppearance With {.Parent = Me}
            CheckedState = New StateAppearance With {.Parent = Me}
            ShadowDecoration = New ShadowDecoration With {.Parent = Me}
        End Sub

        Public Property HoverState As StateAppearance
        Public Property CheckedState As StateAppearance
        Public Property ShadowDecoration As ShadowDecoration
        Public Property FillColor As Color = Color.White
        ''' <summary>
        ''' FillColor, BorderRadius, BorderColor and BorderThickness are kept but nothing reads
        ''' them, so the native picker draws itself, unlike Guna, which paints the picker's fill and
        ''' rounded border from these values.
        ''' </summary>
        Public Property BorderRadius As Integer
        Public Property BorderColor As Color = Color.Empty
        Public Property BorderThickness As Integer
    End Class

    ''' <summary>A combo box that draws its own items (the designers set OwnerDrawFixed).</summary>
    Public Class Guna2ComboBox
        Inherits ComboBox

        Public Sub New()
            HoverState = New StateAppearance With {.Parent = Me}
            FocusedState = New StateAppearance With {.Parent = Me}
            ItemsAppearance = New StateAppearance With {.Parent = Me}
            ShadowDecoration = New ShadowDecoration With {.Parent = Me}
        End Sub

        Public Property HoverState As StateAppearance
        Public Property FocusedState As StateAppearance
        Public Property ItemsAppearance As StateAppearance
        Public Property ShadowDecoration As ShadowDecoration
        ''' <summary>
        ''' FocusedColor, BorderRadius and ItemsAppearance are kept but never read; FillColor is
        ''' read only by the BackColor setter, and OnDrawItem uses the system highlight colour for
        ''' the selected item. Guna instead draws a rounded border and colours the items from these
        ''' settings.
        ''' </summary>
        Public Property FocusedColor As Color = Color.Empty
        Public Property BorderRadius As Integer
        Public Property FillColor As Color = Color.White

        ''' <summary>A transparent color (a designer's) shows the fill color: Mono's combo hands it on to an edit box that refuses it.</summary>
        Public Overrides Property BackColor As Color
            Get
                Return MyBase.BackColor
            End Get
            Set(value As Color)
                MyBase.BackColor = If(value.A < 255, FillColor, value)
            End Set
        End Property

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 Then
                TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), Font, e.Bounds, If((e.State And DrawItemState.Selected) <> 0, SystemColors.HighlightText, ForeColor), TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
            End If
            e.DrawFocusRectangle()
            MyBase.OnDrawItem(e)
        End Sub
    End Class

    ''' <summary>Rounds the corners of its target control by giving it a rounded region.</summary>
    Public Class Guna2Elipse
        Inherits Component

        Private _target As Control
        Private _radius As Integer = 5

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property BorderRadius As Integer
            Get
                Return _radius
            End Get
            Set(value As Integer)
                _radius = value
                Apply(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property TargetControl As Control
            Get
                Return _target
            End Get
            Set(value As Control)
                If _target IsNot Nothing Then RemoveHandler _target.SizeChanged, AddressOf Apply
                _target = value
                If _target IsNot Nothing Then AddHandler _target.SizeChanged, AddressOf Apply
                Apply(Me, EventArgs.Empty)
            End Set
        End Property

        Private Sub Apply(sender As Object, e As EventArgs)
            If _target Is Nothing OrElse _target.Width <= 0 OrElse _target.Height <= 0 Then Return
            Using path = RoundRect(New Rectangle(0, 0, _target.Width, _target.Height), _radius)
                _target.Region = New Region(path)
            End Using
        End Sub
    End Class

    ''' <summary>Shadow behind a borderless form; the settings are kept, no shadow is drawn.</summary>
    Public Class Guna2ShadowForm
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property TargetForm As Form
        Public Property ShadowColor As Color = Color.Black
    End Class

    ''' <summary>Lets the user move the form by dragging its target control.</summary>
    Public Class Guna2DragControl
        Inherits Component

        Private _target As Control
        Private _start As Point
        Private _dragging As Boolean

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        ''' <summary>
        ''' UseTransparentDrag and DragStartTransparencyValue are stored but never read, so the form
        ''' keeps its opacity while it is dragged, unlike Guna, which fades the form to this opacity
        ''' during a drag when the flag is set.
        ''' </summary>
        Public Property UseTransparentDrag As Boolean
        Public Property DragStartTransparencyValue As Double = 1.0

        Public Property TargetControl As Control
            Get
                Return _target
            End Get
            Set(value As Control)
                If _target IsNot Nothing Then
                    RemoveHandler _target.MouseDown, AddressOf OnDown
                    RemoveHandler _target.MouseMove, AddressOf OnMove
                    RemoveHandler _target.MouseUp, AddressOf OnUp
                End If
                _target = value
                If _target IsNot Nothing Then
                    AddHandler _target.MouseDown, AddressOf OnDown
                    AddHandler _target.MouseMove, AddressOf OnMove
                    AddHandler _target.MouseUp, AddressOf OnUp
                End If
            End Set
        End Property

        Private Sub OnDown(sender As Object, e As MouseEventArgs)
            If e.Button <> MouseButtons.Left Then Return
            _dragging = True
            _start = Control.MousePosition
        End Sub

        Private Sub OnMove(sender As Object, e As MouseEventArgs)
            If Not _dragging Then Return
            Dim f = _target.FindForm()
            If f Is Nothing Then Return
            Dim now = Control.MousePosition
            f.Location = New Point(f.Left + now.X - _start.X, f.Top + now.Y - _start.Y)
            _start = now
        End Sub

        Private Sub OnUp(sender As Object, e As MouseEventArgs)
            _dragging = False
        End Sub
    End Class

    ''' <summary>Window show animation; the settings are kept and the window shows at once.</summary>
    Public Class Guna2AnimateWindow
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property TargetForm As Form
        Public Property Interval As Integer = 100
    End Class

End Namespace
