' Stand-in for the Guna UI2 WinForms library (not the vendor's code): the enums and the small
' appearance holders (HoverState, CheckedState, ShadowDecoration, ...) that 003's and 007's
' designers set. Written from those designers' calls; the controls in Guna2Controls.vb read them.
Imports System.ComponentModel

Namespace Guna.UI2.WinForms.Enums

    Public Enum ButtonMode
        DefaultButton
        RadioButton
        ToogleButton
    End Enum

    Public Enum ShadowMode
        Rectangle
        Circle
    End Enum

    Public Enum BrushMode
        Solid
        Gradient
    End Enum

    Public Enum ControlBoxType
        CloseBox
        MaximizeBox
        MinimizeBox
    End Enum

End Namespace

Namespace Guna.UI2.WinForms

    ''' <summary>Colours a control takes in one state (hover, checked, disabled, focused ...).
    ''' An Empty colour means "keep the normal one".</summary>
    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class StateAppearance
        Public Property Parent As Object
        Public Property FillColor As Color = Color.Empty
        Public Property FillColor2 As Color = Color.Empty
        Public Property BorderColor As Color = Color.Empty
        Public Property CustomBorderColor As Color = Color.Empty
        Public Property ForeColor As Color = Color.Empty
        Public Property PlaceholderForeColor As Color = Color.Empty
        Public Property IconColor As Color = Color.Empty
        Public Property Image As Image
        Public Property BorderRadius As Integer
        Public Property BorderThickness As Integer = 1
    End Class

    ''' <summary>Shadow settings; kept, shadows are not drawn by this stand-in.</summary>
    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class ShadowDecoration
        Public Property Parent As Object
        Public Property Enabled As Boolean
        Public Property BorderRadius As Integer
        Public Property Depth As Integer
        Public Property Color As Color = Color.Black
        Public Property Mode As Enums.ShadowMode
        Public Property Shadow As Padding
    End Class

    ''' <summary>Images a button shows per state.</summary>
    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class CustomImages
        Public Property Parent As Object
        Public Property Image As Image
        Public Property HoveredImage As Image
        Public Property CheckedImage As Image
        Public Property ImageAlign As HorizontalAlignment
        Public Property ImageSize As Size = New Size(20, 20)
        Public Property ImageOffset As Point
    End Class

    Friend Module Painter

        ''' <summary>Path of a rectangle with round corners (plain rectangle for radius 0).</summary>
        Friend Function RoundRect(r As Rectangle, radius As Integer) As Drawing2D.GraphicsPath
            Dim p As New Drawing2D.GraphicsPath()
            Dim d = Math.Min(radius * 2, Math.Min(r.Width, r.Height))
            If d <= 1 Then
                p.AddRectangle(r)
                Return p
            End If
            p.AddArc(r.X, r.Y, d, d, 180, 90)
            p.AddArc(r.Right - d, r.Y, d, d, 270, 90)
            p.AddArc(r.Right - d, r.Bottom - d, d, d, 0, 90)
            p.AddArc(r.X, r.Bottom - d, d, d, 90, 90)
            p.CloseFigure()
            Return p
        End Function

        ''' <summary>Fills a rectangle with one colour, or a gradient when the second is set.</summary>
        Friend Sub Fill(g As Graphics, r As Rectangle, radius As Integer, c1 As Color, c2 As Color, Optional mode As Drawing2D.LinearGradientMode = Drawing2D.LinearGradientMode.Horizontal)
            If r.Width <= 0 OrElse r.Height <= 0 Then Return
            Using path = RoundRect(r, radius)
                If c2.IsEmpty OrElse c2 = c1 Then
                    If c1.IsEmpty OrElse c1.A = 0 Then Return
                    Using b As New SolidBrush(c1)
                        g.FillPath(b, path)
                    End Using
                Else
                    Using b As New Drawing2D.LinearGradientBrush(r, If(c1.IsEmpty, c2, c1), c2, mode)
                        g.FillPath(b, path)
                    End Using
                End If
            End Using
        End Sub

        Friend Sub Border(g As Graphics, r As Rectangle, radius As Integer, c As Color, thickness As Integer, Optional style As Drawing2D.DashStyle = Drawing2D.DashStyle.Solid)
            If thickness <= 0 OrElse c.IsEmpty OrElse c.A = 0 Then Return
            Dim inner As New Rectangle(r.X, r.Y, r.Width - 1, r.Height - 1)
            Using path = RoundRect(inner, radius), pen As New Pen(c, thickness)
                pen.DashStyle = style
                g.DrawPath(pen, path)
            End Using
        End Sub

        ''' <summary>Bands of colour along the edges, as wide as the padding says.</summary>
        Friend Sub CustomBorder(g As Graphics, size As Size, c As Color, p As Padding)
            If c.IsEmpty OrElse p = Padding.Empty Then Return
            Using b As New SolidBrush(c)
                g.FillRectangle(b, 0, 0, size.Width, p.Top)
                g.FillRectangle(b, 0, size.Height - p.Bottom, size.Width, p.Bottom)
                g.FillRectangle(b, 0, 0, p.Left, size.Height)
                g.FillRectangle(b, size.Width - p.Right, 0, p.Right, size.Height)
            End Using
        End Sub

        Friend Function Pick(preferred As Color, normal As Color) As Color
            Return If(preferred.IsEmpty, normal, preferred)
        End Function

    End Module

End Namespace
