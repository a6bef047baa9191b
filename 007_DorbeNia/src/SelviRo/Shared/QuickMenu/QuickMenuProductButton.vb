Imports DorbeNia
Namespace Global.SelviRo.Shared.QuickMenu

''' <summary>
''' Owner-drawn product card that paints its own background, border and text in OnPaint. An item
''' that is assigned is drawn as a gradient card with its name and an optional price pill. A missing
''' or unassigned item is drawn as a flat card with a plus symbol and a slot label.
''' </summary>
Friend NotInheritable Class QuickMenuProductButton
    Inherits Button

    ''' <summary>
    ''' Hover only changes the colour when the item is assigned and the button is enabled.
    ''' </summary>
    Private _mouseOver As Boolean

    Public Sub New()
        ' UserPaint hands all drawing to OnPaint, and the two buffering flags stop flicker.
        ' ResizeRedraw matters because every rectangle is derived from Width and Height at paint
        ' time.
        SetStyle(ControlStyles.UserPaint Or
                 ControlStyles.ResizeRedraw Or
                 ControlStyles.AllPaintingInWmPaint Or
                 ControlStyles.OptimizedDoubleBuffer,
                 True)
        FlatStyle = FlatStyle.Flat
        FlatAppearance.BorderSize = 0
        UseVisualStyleBackColor = False
    End Sub

    ''' <summary>
    ''' When this is Nothing, or the item is not assigned, the empty-slot look is drawn and
    ''' ShowPrice is ignored.
    ''' </summary>
    Public Property Item As QuickMenuItem
    Public Property ShowPrice As Boolean
    Public Property FillColor As Color
    Public Property HoverColor As Color
    Public Property ItemTextColor As Color
    Public Property EmptyFillColor As Color
    Public Property ItemBorderColor As Color
    ''' <summary>
    ''' Values below 1 are drawn as 1.
    ''' </summary>
    Public Property ItemBorderThickness As Integer

    ''' <summary>
    ''' A repaint is needed because the hover colour is chosen only inside OnPaint.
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

    ''' <summary>
    ''' Repaints so that a disabled button stops showing the hover colour.
    ''' </summary>
    Protected Overrides Sub OnEnabledChanged(e As EventArgs)
        MyBase.OnEnabledChanged(e)
        Invalidate()
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        Dim isAssigned = Item IsNot Nothing AndAlso Item.IsAssigned
        Dim cardColor = If(isAssigned, Me.FillColor, Me.EmptyFillColor)
        If isAssigned AndAlso Enabled AndAlso _mouseOver Then
            cardColor = Me.HoverColor
        End If

        e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        ' Clearing to the parent's colour makes the corners outside the rounded card blend into
        ' the grid.
        e.Graphics.Clear(If(Parent Is Nothing, Color.White, Parent.BackColor))

        ' The shadow is shifted (1,2) from the card and has the same height, so it shows about 2px
        ' below. For a 100x60 button the card is (1,1,97,55) and the shadow is (2,3,96,55).
        ' Math.Max keeps tiny buttons at a size of at least 1.
        Dim shadowRect = New Rectangle(2, 3, Math.Max(1, Width - 4), Math.Max(1, Height - 5))
        Dim cardRect = New Rectangle(1, 1, Math.Max(1, Width - 3), Math.Max(1, Height - 5))

        Using shadowPath = QuickMenuDrawing.RoundedRectangle(shadowRect, 10)
            Using shadow = New SolidBrush(Color.FromArgb(22, 15, 23, 42))
                e.Graphics.FillPath(shadow, shadowPath)
            End Using
        End Using

        Using cardPath = QuickMenuDrawing.RoundedRectangle(cardRect, 10)
            ' Only assigned cards get a vertical gradient toward 7% white; empty cards stay flat.
            Dim gradientEndColor = If(isAssigned,
                                       QuickMenuColorUtility.Blend(cardColor, Color.White, 0.07F),
                                       cardColor)
            Using background = New Drawing2D.LinearGradientBrush(cardRect, cardColor, gradientEndColor, Drawing2D.LinearGradientMode.Vertical)
                e.Graphics.FillPath(background, cardPath)
            End Using

            Dim borderThickness = Math.Max(1, Me.ItemBorderThickness)
            Using border = New Pen(Me.ItemBorderColor, borderThickness)
                e.Graphics.DrawPath(border, cardPath)
            End Using
        End Using

        ' The empty-slot branch returns early, so nothing about the name or price is drawn for it.
        If Not isAssigned Then
            Dim emptyText = If(Item Is Nothing, String.Empty, "Boş xana " & Item.SlotId.ToString())
            ' The symbol size is a quarter of the card height, clamped to 14..18. A 55px card
            ' gives 13, which becomes 14; an 80px card gives 20, which becomes 18.
            Dim symbolSize = Math.Min(18, Math.Max(14, cardRect.Height \ 4))
            Dim symbolRect = New Rectangle(cardRect.Left + (cardRect.Width - symbolSize) \ 2,
                                           cardRect.Top + Math.Max(7, cardRect.Height \ 5),
                                           symbolSize,
                                           symbolSize)
            Using symbolPen = New Pen(Color.FromArgb(148, 163, 184), 1.4F)
                e.Graphics.DrawEllipse(symbolPen, symbolRect)
                ' The cross arms are inset 4px from the circle's edges.
                e.Graphics.DrawLine(symbolPen, symbolRect.Left + 4, symbolRect.Top + symbolRect.Height \ 2, symbolRect.Right - 4, symbolRect.Top + symbolRect.Height \ 2)
                e.Graphics.DrawLine(symbolPen, symbolRect.Left + symbolRect.Width \ 2, symbolRect.Top + 4, symbolRect.Left + symbolRect.Width \ 2, symbolRect.Bottom - 4)
            End Using

            ' The label sits 3px below the symbol and is kept at least 16px tall, even if that
            ' runs past the card bottom.
            Dim emptyTextRect = New Rectangle(cardRect.Left + 6,
                                              symbolRect.Bottom + 3,
                                              cardRect.Width - 12,
                                              Math.Max(16, cardRect.Bottom - symbolRect.Bottom - 6))
            TextRenderer.DrawText(e.Graphics, emptyText, Font, emptyTextRect,
                                  Color.FromArgb(100, 116, 139),
                                  TextFormatFlags.EndEllipsis Or TextFormatFlags.HorizontalCenter Or TextFormatFlags.SingleLine Or TextFormatFlags.VerticalCenter)
            Return
        End If

        ' The text area is inset 9px horizontally and 7px vertically.
        Dim textRect = Rectangle.Inflate(cardRect, -9, -7)
        Dim nameRect = textRect
        Dim priceRect = Rectangle.Empty
        If ShowPrice Then
            ' The price band is the font height plus 5, at least 20 and at most the text area's
            ' height. The name gets the rest minus a 4px gap. With a text height of 41 and a font
            ' height of 16, the band is 21 and the name area is 16.
            Dim priceHeight = Math.Min(textRect.Height, Math.Max(20, CInt(Font.GetHeight()) + 5))
            nameRect.Height = Math.Max(1, textRect.Height - priceHeight - 4)

            Dim priceText = Item.Price.ToString("0.00") & " ₼"
            Dim measuredPriceSize = TextRenderer.MeasureText(priceText, Font)
            ' The pill is the measured text width plus 18, at least 60 and at most the text width.
            ' It is centred horizontally and placed on the bottom edge.
            Dim priceWidth = Math.Min(textRect.Width, Math.Max(60, measuredPriceSize.Width + 18))
            priceRect = New Rectangle(textRect.Left + (textRect.Width - priceWidth) \ 2,
                                      textRect.Bottom - priceHeight,
                                      priceWidth,
                                      priceHeight)

            Using priceBackground = QuickMenuDrawing.RoundedRectangle(priceRect, 8)
                ' Filling with the text colour at alpha 34 makes the pill follow whatever palette
                ' is applied.
                Using priceBrush = New SolidBrush(Color.FromArgb(34, Me.ItemTextColor))
                    e.Graphics.FillPath(priceBrush, priceBackground)
                End Using
            End Using
        End If

        ' A null ProductName is drawn as an empty caption.
        Dim captionText = If(Item.ProductName, String.Empty)
        TextRenderer.DrawText(e.Graphics, captionText, Font, nameRect, Me.ItemTextColor,
                              TextFormatFlags.EndEllipsis Or
                              TextFormatFlags.HorizontalCenter Or
                              TextFormatFlags.VerticalCenter Or
                              TextFormatFlags.WordBreak)

        If ShowPrice Then
            ' The price uses a bold font half a point smaller than the caption, never below 8. It
            ' is created and disposed on every paint.
            Dim priceFontSize = Math.Max(8.0F, Font.Size - 0.5F)
            Using priceFont = New Font(Font.FontFamily, priceFontSize, FontStyle.Bold)
                TextRenderer.DrawText(e.Graphics, Item.Price.ToString("0.00") & " ₼", priceFont, priceRect, Me.ItemTextColor,
                                      TextFormatFlags.EndEllipsis Or TextFormatFlags.HorizontalCenter Or TextFormatFlags.SingleLine Or TextFormatFlags.VerticalCenter)
            End Using
        End If
    End Sub

End Class

End Namespace
