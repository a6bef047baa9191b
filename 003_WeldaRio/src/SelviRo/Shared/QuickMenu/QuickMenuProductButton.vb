Imports WeldaRio
Imports System.Drawing.Drawing2D

Namespace Global.SelviRo.Shared.QuickMenu
''' <summary>
''' Paints one quick-menu tile entirely by hand. It draws a soft drop shadow and a rounded gradient
''' body with a border. An empty slot then gets a circled plus marker and a slot caption, while an
''' assigned slot gets the product name and an optional price chip. The owning grid sets Item and
''' every colour and border property before the tile is shown, and OnPaint reads them on each
''' repaint. Mouse enter/leave and Enabled changes only update hover state and request a repaint.
''' </summary>
Friend NotInheritable Class QuickMenuProductButton
    Inherits Button

    Private _mouseOver As Boolean

    Public Property Item As QuickMenuItem
    Public Property ShowPrice As Boolean
    Public Property FillColor As Color
    Public Property HoverColor As Color
    Public Property ItemTextColor As Color
    Public Property EmptyFillColor As Color
    Public Property ItemBorderColor As Color
    Public Property ItemBorderThickness As Integer

    Public Sub New()
        ' UserPaint with double buffering means OnPaint alone draws the tile without flicker, and
        ' ResizeRedraw repaints the whole tile whenever the grid resizes its cell.
        SetStyle(
            ControlStyles.AllPaintingInWmPaint Or
            ControlStyles.OptimizedDoubleBuffer Or
            ControlStyles.ResizeRedraw Or
            ControlStyles.UserPaint,
            True
        )

        FlatStyle = FlatStyle.Flat
        FlatAppearance.BorderSize = 0
        UseVisualStyleBackColor = False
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

    Protected Overrides Sub OnEnabledChanged(e As EventArgs)
        MyBase.OnEnabledChanged(e)
        Invalidate()
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        Dim isAssigned = Item IsNot Nothing AndAlso Item.IsAssigned
        Dim backFillColor = If(isAssigned, FillColor, EmptyFillColor)

        ' The hover colour applies only to assigned, enabled tiles; empty tiles keep
        ' EmptyFillColor under the pointer.
        If isAssigned AndAlso Enabled AndAlso _mouseOver Then
            backFillColor = HoverColor
        End If

        e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
        ' Clearing to the parent's back colour (white with no parent) lets the corners outside the
        ' rounded shape blend with the grid behind.
        e.Graphics.Clear(If(Parent Is Nothing, Color.White, Parent.BackColor))

        ' The shadow sits one pixel right and two down from the body: a 120×80 tile gives shadow
        ' (2,3,116,75) and body (1,1,117,75). Math.Max keeps both at least 1 pixel on tiny tiles.
        Dim shadowRect As New Rectangle(2, 3, Math.Max(1, Width - 4), Math.Max(1, Height - 5))
        Dim fillRect As New Rectangle(1, 1, Math.Max(1, Width - 3), Math.Max(1, Height - 5))

        Using shadowPath = QuickMenuDrawing.RoundedRectangle(shadowRect, 10)
            Using shadowBrush As New SolidBrush(Color.FromArgb(22, 15, 23, 42))
                e.Graphics.FillPath(shadowBrush, shadowPath)
            End Using
        End Using

        Using path = QuickMenuDrawing.RoundedRectangle(fillRect, 10)
            ' Assigned tiles get a vertical gradient toward a colour blended 0.07 with white;
            ' empty tiles pass the same colour twice, so their fill is flat.
            Dim highColor = If(isAssigned, QuickMenuColorUtility.Blend(backFillColor, Color.White, 0.07F), backFillColor)

            Using brush As New LinearGradientBrush(fillRect, backFillColor, highColor, LinearGradientMode.Vertical)
                e.Graphics.FillPath(brush, path)
            End Using

            ' A zero or negative thickness setting still draws a 1-pixel border.
            Dim borderThickness = Math.Max(1, ItemBorderThickness)

            Using pen As New Pen(ItemBorderColor, borderThickness)
                e.Graphics.DrawPath(pen, path)
            End Using
        End Using

        If Not isAssigned Then
            Dim emptyText = If(Item Is Nothing, String.Empty, "Boş xana " & Item.SlotId.ToString())
            ' Marker size is a quarter of the body height clamped to 14–18; a body 75 high gives
            ' 75 \ 4 = 18.
            Dim markerSize = Math.Min(18, Math.Max(14, CInt(fillRect.Height \ 4)))
            Dim markerRect As New Rectangle(
                fillRect.Left + CInt((fillRect.Width - markerSize) \ 2),
                fillRect.Top + Math.Max(7, fillRect.Height \ 5),
                markerSize,
                markerSize
            )

            Using markerPen As New Pen(Color.FromArgb(148, 163, 184), 1.4F)
                e.Graphics.DrawEllipse(markerPen, markerRect)
                ' The two lines form a plus inside the circle, inset 4 pixels from its edges.
                e.Graphics.DrawLine(markerPen, markerRect.Left + 4, markerRect.Top + markerRect.Height \ 2, markerRect.Right - 4, markerRect.Top + markerRect.Height \ 2)
                e.Graphics.DrawLine(markerPen, markerRect.Left + markerRect.Width \ 2, markerRect.Top + 4, markerRect.Left + markerRect.Width \ 2, markerRect.Bottom - 4)
            End Using

            Dim emptyTextRect As New Rectangle(fillRect.Left + 6, markerRect.Bottom + 3, fillRect.Width - 12, Math.Max(16, fillRect.Bottom - markerRect.Bottom - 6))
            TextRenderer.DrawText(e.Graphics, emptyText, Font, emptyTextRect, Color.FromArgb(100, 116, 139), TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine Or TextFormatFlags.EndEllipsis)
            ' Empty tiles stop here, so the code below can rely on Item being non-null and
            ' assigned.
            Return
        End If

        Dim textRect = Rectangle.Inflate(fillRect, -9, -7)
        Dim nameRect = textRect
        Dim priceRect = Rectangle.Empty

        If ShowPrice Then
            ' The chip is the font height plus 5, at least 20 but no taller than the text area.
            ' The name keeps the rest minus a 4-pixel gap, e.g. 61 - 21 - 4 = 36.
            Dim priceHeight = Math.Min(textRect.Height, Math.Max(20, CInt(Font.GetHeight()) + 5))
            nameRect.Height = Math.Max(1, textRect.Height - priceHeight - 4)

            Dim priceChipText = Item.Price.ToString("0.00") & " ₼"
            Dim measuredPrice = TextRenderer.MeasureText(priceChipText, Font)
            ' Chip width is the measured price text plus 18 of padding, at least 60 and at most
            ' the text width. The chip is centred at the bottom of the text area.
            Dim priceChipWidth = Math.Min(textRect.Width, Math.Max(60, measuredPrice.Width + 18))
            priceRect = New Rectangle(textRect.Left + CInt((textRect.Width - priceChipWidth) \ 2), textRect.Bottom - priceHeight, priceChipWidth, priceHeight)

            Using chipPath = QuickMenuDrawing.RoundedRectangle(priceRect, 8)
                Using chipBrush As New SolidBrush(Color.FromArgb(34, ItemTextColor))
                    e.Graphics.FillPath(chipBrush, chipPath)
                End Using
            End Using
        End If

        TextRenderer.DrawText(e.Graphics, If(Item.ProductName, String.Empty), Font, nameRect, ItemTextColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak Or TextFormatFlags.EndEllipsis)

        If ShowPrice Then
            ' The price font is half a point smaller and bold, floored at 8 pt; a 9.2 pt tile font
            ' gives 8.7 pt.
            Using priceFont As New Font(Font.FontFamily, Math.Max(8.0F, Font.Size - 0.5F), FontStyle.Bold)
                TextRenderer.DrawText(e.Graphics, Item.Price.ToString("0.00") & " ₼", priceFont, priceRect, ItemTextColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine Or TextFormatFlags.EndEllipsis)
            End Using
        End If
    End Sub

End Class
End Namespace
