' Stand-in for the Guna UI (v1) WinForms controls that 003's and 007's forms use (not the
' vendor's code): plain System.Windows.Forms controls that keep the designer's colours and do the
' control's work (label, text box, separator line, titled group box, form close box).
Imports System.ComponentModel

Namespace Guna.UI.WinForms

    Public Class GunaLabel
        Inherits Label
    End Class

    ''' <summary>A text box whose colours change while it has the focus.</summary>
    Public Class GunaTextBox
        Inherits TextBox

        Private _baseColor As Color = Color.White
        Private _normalFore As Color = Color.Empty

        Public Property BorderColor As Color = Color.Silver
        Public Property FocusedBaseColor As Color = Color.White
        Public Property FocusedBorderColor As Color = Color.FromArgb(100, 88, 255)
        Public Property FocusedForeColor As Color = SystemColors.ControlText
        ''' <summary>
        ''' Radius, BorderColor and FocusedBorderColor are only stored in this stub and never drawn,
        ''' so the box shows no border or rounded corners, unlike Guna's text box, which paints
        ''' them.
        ''' </summary>
        Public Property Radius As Integer

        Public Property BaseColor As Color
            Get
                Return _baseColor
            End Get
            Set(value As Color)
                _baseColor = value
                If Not Focused AndAlso value.A = 255 Then BackColor = value
            End Set
        End Property

        Protected Overrides Sub OnEnter(e As EventArgs)
            _normalFore = ForeColor
            If FocusedBaseColor.A = 255 Then BackColor = FocusedBaseColor
            If Not FocusedForeColor.IsEmpty Then ForeColor = FocusedForeColor
            MyBase.OnEnter(e)
        End Sub

        Protected Overrides Sub OnLeave(e As EventArgs)
            If _baseColor.A = 255 Then BackColor = _baseColor
            If Not _normalFore.IsEmpty Then ForeColor = _normalFore
            MyBase.OnLeave(e)
        End Sub
    End Class

    ''' <summary>A horizontal line across the control's middle.</summary>
    Public Class GunaSeparator
        Inherits Control

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
            BackColor = Color.Transparent
        End Sub

        Public Property LineColor As Color = Color.Silver
        Public Property Thickness As Integer = 1

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using p As New Pen(LineColor, Thickness)
                e.Graphics.DrawLine(p, 0, Height \ 2, Width, Height \ 2)
            End Using
        End Sub
    End Class

    ''' <summary>A panel with a title strip: the text at TextLocation above a line, inside a border.</summary>
    Public Class GunaGroupBox
        Inherits Panel

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        Public Property BaseColor As Color = Color.White
        Public Property BorderColor As Color = Color.Gainsboro
        Public Property LineColor As Color = Color.Gainsboro
        Public Property TextLocation As Point = New Point(10, 8)
        Public Property LineTop As Integer = 35

        <Browsable(True), EditorBrowsable(EditorBrowsableState.Always), DesignerSerializationVisibility(DesignerSerializationVisibility.Visible)>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            MyBase.OnPaintBackground(e)
            Dim g = e.Graphics
            Using b As New SolidBrush(BaseColor)
                g.FillRectangle(b, ClientRectangle)
            End Using
            Using p As New Pen(LineColor)
                g.DrawLine(p, 0, LineTop, Width, LineTop)
            End Using
            Using p As New Pen(BorderColor)
                g.DrawRectangle(p, 0, 0, Width - 1, Height - 1)
            End Using
            TextRenderer.DrawText(g, Text, Font, TextLocation, ForeColor)
        End Sub
    End Class

    ''' <summary>The v1 close box: closes its form; hover colours from the OnHover* settings.</summary>
    Public Class GunaControlBox
        Inherits Guna.UI2.WinForms.Guna2ControlBox

        Public Sub New()
            FillColor = Color.Transparent
            IconColor = Color.Black
            Size = New Size(45, 29)
        End Sub

        ''' <summary>
        ''' AnimationHoverSpeed, AnimationSpeed, IconSize and OnPressedColor are only stored in this
        ''' stub and change nothing on screen, unlike Guna's control box, which uses them.
        ''' </summary>
        Public Property AnimationHoverSpeed As Single
        Public Property AnimationSpeed As Single
        Public Property IconSize As Single = 10.0!
        Public Property OnHoverBackColor As Color = Color.FromArgb(232, 17, 35)
        Public Property OnHoverIconColor As Color = Color.White
        Public Property OnPressedColor As Color = Color.Black

        Protected Overrides ReadOnly Property HoverFill As Color
            Get
                Return OnHoverBackColor
            End Get
        End Property

        Protected Overrides ReadOnly Property HoverIcon As Color
            Get
                Return OnHoverIconColor
            End Get
        End Property
    End Class

End Namespace
