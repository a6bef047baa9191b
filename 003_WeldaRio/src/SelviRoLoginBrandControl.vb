Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.Windows.Forms

''' <summary>
''' Lightweight Windows Forms brand block for the login screen.
''' </summary>
Public Class SelviRoLoginBrandControl
    Inherits Control

    Public Sub New()
        ' ResizeRedraw is needed because the whole layout scales with the control's size.
        ' SupportsTransparentBackColor must be set before the transparent BackColor below, or
        ' Windows Forms rejects that colour.
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
        DoubleBuffered = True
        BackColor = Color.Transparent
        ' 491 by 239 is the design size that gives a scale of exactly 1 in OnPaint.
        Size = New Size(491, 239)
        MinimumSize = New Size(380, 170)
        TabStop = False
        AccessibleName = "SelviRo"
        AccessibleDescription = "Ən yaxşı proqram, istifadə edə bildiyiniz proqramdır"
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
        e.Graphics.PixelOffsetMode = PixelOffsetMode.HighQuality
        e.Graphics.TextRenderingHint = TextRenderingHint.ClearTypeGridFit

        ' Scale follows the tighter axis and is clamped to 0.78–1.12. For example, at 380×170 the
        ' ratios are 0.774 and 0.711, so the scale clamps up to 0.78. At 1000×600 the ratios are
        ' 2.04 and 2.51, so it clamps down to 1.12.
        Dim scale As Single = Math.Max(0.78F, Math.Min(1.12F, Math.Min(Width / 491.0F, Height / 239.0F)))
        Dim startX As Single = 18.0F * scale
        Dim startY As Single = 38.0F * scale
        Dim iconSize As Integer = CInt(68.0F * scale)

        ' A new mark image is created on every paint and disposed right after drawing.
        Using mark As Image = SelviRoVisualStyle.CreateBrandMark(iconSize)
            e.Graphics.DrawImage(mark, startX, startY, CSng(iconSize), CSng(iconSize))
        End Using

        Dim textX As Single = startX + iconSize + 17.0F * scale
        Dim brandSize As Single = 39.0F * scale
        Using brandFont As New Font("Segoe UI", brandSize, FontStyle.Bold, GraphicsUnit.Point)
            Using comfortBrush As New SolidBrush(SelviRoVisualStyle.Navy)
                Using posBrush As New SolidBrush(SelviRoVisualStyle.Gold)
                    Using sf As StringFormat = CType(StringFormat.GenericTypographic.Clone(), StringFormat)
                        ' Centres the font's line height on the icon, then lifts it by 2 scaled
                        ' units.
                        Dim brandY As Single = startY + (iconSize - brandFont.Height) / 2.0F - 2.0F * scale
                        sf.FormatFlags = sf.FormatFlags Or StringFormatFlags.MeasureTrailingSpaces
                        e.Graphics.DrawString("Comfort", brandFont, comfortBrush, New PointF(textX, brandY), sf)
                        ' The typographic format, with trailing spaces measured and unlimited
                        ' width, keeps the measured width of "Comfort" equal to its drawn advance.
                        ' This places "POS" directly after it with no gap or wrap.
                        textX += e.Graphics.MeasureString("Comfort", brandFont, Integer.MaxValue, sf).Width
                        e.Graphics.DrawString("POS", brandFont, posBrush, New PointF(textX, brandY), sf)
                    End Using
                End Using
            End Using
        End Using

        Dim taglineY As Single = startY + iconSize + 27.0F * scale
        Dim dotSize As Single = 7.0F * scale
        Dim taglineX As Single = startX + 19.0F * scale
        Const taglineText As String = "Ən yaxşı proqram, istifadə edə bildiyiniz proqramdır"
        ' The 100 floor keeps the fitting target positive on very narrow controls.
        Dim taglineMaxWidth As Single = Math.Max(100.0F, Width - taglineX - 8.0F * scale)

        Using dotBrush As New SolidBrush(SelviRoVisualStyle.Blue)
            e.Graphics.FillEllipse(dotBrush, startX + 2.0F * scale, taglineY + 7.0F * scale, dotSize, dotSize)
        End Using

        Using taglineFont As Font = CreateFittedFont(e.Graphics, taglineText, 15.0F * scale, 12.5F * scale, taglineMaxWidth)
            Using taglineBrush As New SolidBrush(Color.FromArgb(71, 85, 105))
                e.Graphics.DrawString(taglineText, taglineFont, taglineBrush, taglineX, taglineY)
            End Using
        End Using

        Dim accentY As Single = taglineY + 43.0F * scale
        ' The gradient rectangle matches the filled rectangle, so Blue sits exactly at the left
        ' end and Gold at the right. Its 365-unit length scales with the layout, not with the
        ' control's width.
        Using lineBrush As New LinearGradientBrush(New RectangleF(startX, accentY, 365.0F * scale, 3.0F * scale), SelviRoVisualStyle.Blue, SelviRoVisualStyle.Gold, LinearGradientMode.Horizontal)
            e.Graphics.FillRectangle(lineBrush, startX, accentY, 365.0F * scale, 3.0F * scale)
        End Using
    End Sub

    ''' <summary>
    ''' Shrinks the font in 0.25-point steps until the text fits. With 15 and 12.5, it tries 15,
    ''' 14.75 and so on down to 12.75, then returns 12.5 even if the text still overflows. The
    ''' caller must dispose the result.
    ''' </summary>
    Private Shared Function CreateFittedFont(graphics As Graphics, text As String, preferredSize As Single, minimumSize As Single, maximumWidth As Single) As Font
        Dim size As Single = preferredSize
        Using sf As StringFormat = CType(StringFormat.GenericTypographic.Clone(), StringFormat)
            While size > minimumSize
                Using candidate As New Font("Segoe UI", size, FontStyle.Regular, GraphicsUnit.Point)
                    Dim measuredWidth As Single = graphics.MeasureString(text, candidate, Integer.MaxValue, sf).Width
                    If measuredWidth <= maximumWidth Then
                        ' A fresh font is returned because the Using block disposes the candidate.
                        Return New Font("Segoe UI", size, FontStyle.Regular, GraphicsUnit.Point)
                    End If
                End Using
                size -= 0.25F
            End While
        End Using

        Return New Font("Segoe UI", minimumSize, FontStyle.Regular, GraphicsUnit.Point)
    End Function
End Class
