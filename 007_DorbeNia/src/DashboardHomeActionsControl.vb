Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.Windows.Forms

''' <summary>
''' An owner-painted control split into two hit areas: a campaign card on top and an audit strip
''' below. OnPaint recomputes both rectangles on every paint, and the mouse handler tests clicks
''' against those stored rectangles.
''' </summary>
Friend Class DashboardHomeActionsControl
    Inherits Control

    Public Event CampaignsRequested()
    Public Event AuditRequested()

    ''' <summary>
    ''' Written only in OnPaint. Before the first paint they are empty, so clicks raise nothing.
    ''' </summary>
    Private _campaignBounds As RectangleF
    Private _auditBounds As RectangleF

    Public Sub New()
        ' UserPaint with double buffering draws without flicker, and ResizeRedraw forces a full
        ' repaint on resize, which keeps the stored hit rectangles in step with the size.
        SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint, True)
        Dock = DockStyle.Fill
        BackColor = Color.White
        Cursor = Cursors.Hand
        ' This floor gives the split below room for both rows. At the minimum height of 145, the
        ' audit strip is about 61 pixels tall.
        MinimumSize = New Size(240, 145)
        ' TabStop lets the control take focus, which OnKeyDown needs in order to receive Enter and
        ' Space.
        TabStop = True
        AccessibleName = "Kəşf et"
        AccessibleDescription = "Satış kampaniyalarını və nəzarət mərkəzini açır"
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        Dim graphics = e.Graphics
        graphics.SmoothingMode = SmoothingMode.AntiAlias
        graphics.TextRenderingHint = TextRenderingHint.ClearTypeGridFit

        ' The campaign card takes 58% of the height with a floor of 82, then is capped so the
        ' audit strip keeps 58 pixels unless that would go under 82. Height 145 gives 84.1 and a
        ' strip of 60.9; height 300 gives 174 and a strip of 126; height 120 gives 82 and a strip
        ' of 38.
        Dim promotionHeight As Single = Math.Max(82.0F, Height * 0.58F)
        promotionHeight = Math.Min(promotionHeight, Math.Max(82.0F, Height - 58.0F))

        _campaignBounds = New RectangleF(0, 0, Width, promotionHeight)
        _auditBounds = New RectangleF(0, promotionHeight, Width, Height - promotionHeight)

        DrawCampaignAction(graphics, _campaignBounds)
        DrawAuditAction(graphics, _auditBounds)
    End Sub

    Private Shared Sub DrawCampaignAction(g As Graphics, bounds As RectangleF)
        Dim accent = Color.FromArgb(124, 58, 237)
        ' Insets the card 8 pixels left and right and 7 pixels top and bottom, so the rounded
        ' border sits inside the hit rectangle.
        Dim contentBounds = RectangleF.Inflate(bounds, -8, -7)

        Using path = RoundedRectangle(Rectangle.Round(contentBounds), 10)
            Using background As New LinearGradientBrush(contentBounds, Color.FromArgb(250, 245, 255), Color.FromArgb(255, 247, 237), LinearGradientMode.Horizontal)
                Using border As New Pen(Color.FromArgb(226, 214, 250), 1.0F)
                    g.FillPath(background, path)
                    g.DrawPath(border, path)
                End Using
            End Using
        End Using

        ' A 42-pixel square icon tile placed 12,13 inside the card; the text column starts 11
        ' pixels to its right.
        Dim iconBounds = New RectangleF(contentBounds.Left + 12, contentBounds.Top + 13, 42, 42)
        Using iconBrush As New SolidBrush(Color.FromArgb(237, 233, 254))
            Using iconPath = RoundedRectangle(Rectangle.Round(iconBounds), 11)
                g.FillPath(iconBrush, iconPath)
            End Using
        End Using
        DrawCampaignIcon(g, iconBounds, accent)

        Dim textLeft As Single = iconBounds.Right + 11
        ' Text width has a floor of 74, so on a very narrow control the text may run past the card
        ' edge.
        Dim textWidth As Single = Math.Max(74.0F, contentBounds.Right - textLeft - 10)
        Using eyebrowFont As New Font("Segoe UI", 7.5F, FontStyle.Bold)
            Using titleFont As New Font("Segoe UI", 10.2F, FontStyle.Bold)
                Using bodyFont As New Font("Segoe UI", 8.3F, FontStyle.Regular)
                    Using linkFont As New Font("Segoe UI", 8.7F, FontStyle.Bold)
                        Using eyebrowBrush As New SolidBrush(Color.FromArgb(234, 88, 12))
                            Using titleBrush As New SolidBrush(Color.FromArgb(30, 27, 75))
                                Using bodyBrush As New SolidBrush(Color.FromArgb(100, 116, 139))
                                    Using linkBrush As New SolidBrush(accent)
                                        g.DrawString("KƏŞF ET", eyebrowFont, eyebrowBrush, New RectangleF(textLeft, contentBounds.Top + 9, textWidth, 16))
                                        g.DrawString("Satış kampaniyaları", titleFont, titleBrush, New RectangleF(textLeft, contentBounds.Top + 26, textWidth, 22))
                                        ' The description line appears only when the campaign area
                                        ' is at least 100 pixels tall, which the 58% rule reaches
                                        ' from a control height of about 173.
                                        If bounds.Height >= 100 Then
                                            g.DrawString("Endirim və xüsusi təklif yaradın.", bodyFont, bodyBrush, New RectangleF(textLeft, contentBounds.Top + 49, textWidth, 20))
                                        End If
                                        ' The link line is anchored to the card's bottom edge
                                        ' rather than to the text above it, so it stays at the
                                        ' bottom as the card grows.
                                        g.DrawString("Kampaniyaları aç  →", linkFont, linkBrush, New RectangleF(contentBounds.Left + 13, contentBounds.Bottom - 25, contentBounds.Width - 26, 19))
                                    End Using
                                End Using
                            End Using
                        End Using
                    End Using
                End Using
            End Using
        End Using
    End Sub

    Private Shared Sub DrawAuditAction(g As Graphics, bounds As RectangleF)
        ' Skips drawing when the strip is 2 pixels or less, which the split can produce only if
        ' Height is pushed below MinimumSize.
        If bounds.Height <= 2 Then Return

        Using separator As New Pen(Color.FromArgb(226, 232, 240), 1.0F)
            g.DrawLine(separator, 12, bounds.Top, bounds.Right - 12, bounds.Top)
        End Using

        Dim accent = Color.FromArgb(37, 99, 235)
        ' Centres the 34-pixel icon vertically, but keeps it at least 9 pixels from the top. With
        ' a strip of 60.9, the offset is (60.9 − 34) / 2 ≈ 13.5.
        Dim iconBounds = New RectangleF(16, bounds.Top + Math.Max(9.0F, (bounds.Height - 34) / 2), 34, 34)
        Using iconBrush As New SolidBrush(Color.FromArgb(239, 246, 255))
            g.FillEllipse(iconBrush, iconBounds)
        End Using
        DrawShieldIcon(g, iconBounds, accent)

        Dim textLeft As Single = iconBounds.Right + 10
        Dim textWidth As Single = Math.Max(70.0F, bounds.Right - textLeft - 30)
        Using titleFont As New Font("Segoe UI", 9.6F, FontStyle.Bold)
            Using bodyFont As New Font("Segoe UI", 8.0F, FontStyle.Regular)
                Using chevronFont As New Font("Segoe UI", 12.0F, FontStyle.Bold)
                    Using titleBrush As New SolidBrush(Color.FromArgb(30, 41, 59))
                        Using bodyBrush As New SolidBrush(Color.FromArgb(100, 116, 139))
                            Using chevronBrush As New SolidBrush(accent)
                                Using format As New StringFormat() With {
                                    .Alignment = StringAlignment.Center,
                                    .LineAlignment = StringAlignment.Center
                                }
                                    g.DrawString("Nəzarət və arxiv", titleFont, titleBrush, New RectangleF(textLeft, iconBounds.Top - 1, textWidth, 21))
                                    ' The second line appears only when the strip is at least 70
                                    ' pixels tall; otherwise only the title shows beside the icon.
                                    If bounds.Height >= 70 Then
                                        g.DrawString("Tarixçə və dəyişikliklər", bodyFont, bodyBrush, New RectangleF(textLeft, iconBounds.Top + 19, textWidth, 18))
                                    End If
                                    ' The chevron is centred in an 18-pixel column ending 10
                                    ' pixels from the right edge, spanning the full strip height.
                                    g.DrawString("›", chevronFont, chevronBrush, New RectangleF(bounds.Right - 28, bounds.Top, 18, bounds.Height), format)
                                End Using
                            End Using
                        End Using
                    End Using
                End Using
            End Using
        End Using
    End Sub

    Private Shared Sub DrawCampaignIcon(g As Graphics, bounds As RectangleF, color As Color)
        Using pen As New Pen(color, 2.0F)
            ' The coordinates assume a 42-pixel icon box: a 24×18 tag at 9,12 whose pointed tip
            ' reaches x 38. It shows a hole and a slash between two small circles.
            Dim tag = New RectangleF(bounds.Left + 9, bounds.Top + 12, 24, 18)
            g.DrawRectangle(pen, tag.X, tag.Y, tag.Width, tag.Height)
            g.DrawLine(pen, tag.Right, tag.Top, tag.Right + 5, tag.Top + 5)
            g.DrawLine(pen, tag.Right + 5, tag.Top + 5, tag.Right, tag.Bottom)
            g.DrawEllipse(pen, tag.Left + 5, tag.Top + 5, 2, 2)
            g.DrawLine(pen, tag.Left + 13, tag.Top + 5, tag.Left + 19, tag.Bottom - 5)
            g.DrawEllipse(pen, tag.Left + 11, tag.Top + 4, 3, 3)
            g.DrawEllipse(pen, tag.Left + 18, tag.Bottom - 7, 3, 3)
        End Using
    End Sub

    Private Shared Sub DrawShieldIcon(g As Graphics, bounds As RectangleF, color As Color)
        Using pen As New Pen(color, 1.8F)
            ' A six-point shield centred on x 17 of the 34-pixel icon box, with a two-segment
            ' check mark drawn inside it.
            Dim points As PointF() = {
                New PointF(bounds.Left + 17, bounds.Top + 7),
                New PointF(bounds.Left + 25, bounds.Top + 11),
                New PointF(bounds.Left + 24, bounds.Top + 21),
                New PointF(bounds.Left + 17, bounds.Top + 27),
                New PointF(bounds.Left + 10, bounds.Top + 21),
                New PointF(bounds.Left + 9, bounds.Top + 11)
            }
            g.DrawPolygon(pen, points)
            g.DrawLine(pen, bounds.Left + 13, bounds.Top + 17, bounds.Left + 16, bounds.Top + 20)
            g.DrawLine(pen, bounds.Left + 16, bounds.Top + 20, bounds.Left + 21, bounds.Top + 14)
        End Using
    End Sub

    ''' <summary>
    ''' Only a left-button release counts. Because RectangleF.Contains excludes the bottom edge, a
    ''' click exactly on the split line belongs to the audit strip.
    ''' </summary>
    Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
        MyBase.OnMouseUp(e)
        If e.Button <> MouseButtons.Left Then Return
        If _campaignBounds.Contains(e.X, e.Y) Then
            RaiseEvent CampaignsRequested()
        ElseIf _auditBounds.Contains(e.X, e.Y) Then
            RaiseEvent AuditRequested()
        End If
    End Sub

    ''' <summary>
    ''' The keyboard always opens campaigns; no key raises AuditRequested.
    ''' </summary>
    Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
        MyBase.OnKeyDown(e)
        If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Space Then
            e.Handled = True
            RaiseEvent CampaignsRequested()
        End If
    End Sub

    ''' <summary>
    ''' Adds one quarter-arc per corner, with GraphicsPath joining them by straight edges. The
    ''' caller owns and must dispose the returned path, as both callers do with Using.
    ''' </summary>
    Private Shared Function RoundedRectangle(rectangle As Rectangle, radius As Integer) As GraphicsPath
        Dim path As New GraphicsPath()
        Dim diameter As Integer = radius * 2
        path.AddArc(rectangle.Left, rectangle.Top, diameter, diameter, 180, 90)
        path.AddArc(rectangle.Right - diameter, rectangle.Top, diameter, diameter, 270, 90)
        path.AddArc(rectangle.Right - diameter, rectangle.Bottom - diameter, diameter, diameter, 0, 90)
        path.AddArc(rectangle.Left, rectangle.Bottom - diameter, diameter, diameter, 90, 90)
        path.CloseFigure()
        Return path
    End Function
End Class
