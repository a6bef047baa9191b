Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms
Imports DevExpress.XtraEditors

''' <summary>
''' Custom-drawn pieces of the store assistant's chat view. AssistantRoundedPanel paints a filled,
''' bordered rounded rectangle over a flat surface color and serves as the message bubble.
''' AssistantMessageRow holds one such bubble per message, right-aligned for the user and
''' left-aligned for the assistant. It re-sizes the bubble to the measured text on every resize and
''' can add a button that raises NavigationRequested with a fixed target. AssistantOperatorAvatar
''' draws a circular avatar with a pulsing halo, redrawn by its own timer, which is stopped and
''' disposed with the control.
''' </summary>
Friend Class AssistantRoundedPanel
    Inherits Panel

    Public Property FillColor As Color = Color.White

    Public Property BorderColor As Color = Color.FromArgb(226, 232, 240)

    Public Property SurfaceColor As Color = Color.White

    Public Property CornerRadius As Integer = 14

    Public Sub New()
        ' UserPaint with AllPaintingInWmPaint sends all drawing through the two overrides below,
        ' and double buffering avoids flicker when bubbles are re-laid out.
        SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint, True)
        BackColor = Color.Transparent
    End Sub

    Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
        ' Clearing with SurfaceColor instead of letting the parent show through makes the corners
        ' outside the rounded shape match the surrounding background; the message row sets it to
        ' its own back color.
        e.Graphics.Clear(Me.SurfaceColor)
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        e.Graphics.SmoothingMode = SmoothingMode.AntiAlias

        Dim rect = ClientRectangle
        ' Shrinking by one pixel keeps the right and bottom strokes of the border pen inside the
        ' client area.
        rect.Width -= 1
        rect.Height -= 1
        If rect.Width <= 0 OrElse rect.Height <= 0 Then Return

        Using path = CreateRoundedPath(rect, CornerRadius)
            Using brush As New SolidBrush(Me.FillColor), pen As New Pen(Me.BorderColor)
                e.Graphics.FillPath(brush, path)
                e.Graphics.DrawPath(pen, path)
            End Using
        End Using
    End Sub

    Private Shared Function CreateRoundedPath(rectangle As Rectangle, radius As Integer) As GraphicsPath
        ' The corner diameter is twice the radius, limited by the shorter side and never below 2:
        ' a 100x20 rectangle with radius 16 gets diameter 20, giving fully rounded ends.
        Dim diameter = Math.Max(2, Math.Min(radius * 2, Math.Min(rectangle.Width, rectangle.Height)))
        Dim arc As New Rectangle(rectangle.Location, New Size(diameter, diameter))
        Dim path As New GraphicsPath()

        ' The four 90-degree arcs run clockwise from top-left to top-right, bottom-right and
        ' bottom-left; the path joins consecutive arcs with straight edges, and CloseFigure adds
        ' the final left edge.
        path.AddArc(arc, 180, 90)
        arc.X = rectangle.Right - diameter
        path.AddArc(arc, 270, 90)
        arc.Y = rectangle.Bottom - diameter
        path.AddArc(arc, 0, 90)
        arc.X = rectangle.Left
        path.AddArc(arc, 90, 90)
        path.CloseFigure()

        Return path
    End Function
End Class

Friend NotInheritable Class AssistantMessageRow
    Inherits Panel

    ''' <summary>
    ''' Kept so Reflow can measure this message's text again on every resize.
    ''' </summary>
    Private ReadOnly message As StoreAssistantMessage
    Private ReadOnly navigationTarget As StoreAssistantNavigationTarget
    Private ReadOnly bubble As AssistantRoundedPanel
    Private ReadOnly captionLabel As Label
    Private ReadOnly bodyLabel As Label
    Private ReadOnly actionButton As SimpleButton

    Public Event NavigationRequested As EventHandler(Of StoreAssistantNavigationEventArgs)

    Public Sub New(value As StoreAssistantMessage, Optional target As StoreAssistantNavigationTarget = StoreAssistantNavigationTarget.None, Optional actionCaption As String = Nothing)
        Me.message = value
        Me.navigationTarget = target
        DoubleBuffered = True
        BackColor = Color.FromArgb(244, 247, 252)
        MinimumSize = New Size(320, 70)

        Dim isUser = message.Role = StoreAssistantRole.User
        bubble = New AssistantRoundedPanel() With {
            .FillColor = If(isUser, Color.FromArgb(37, 99, 235), Color.White),
            .BorderColor = If(isUser, Color.FromArgb(37, 99, 235), Color.FromArgb(226, 232, 240)),
            .SurfaceColor = Color.FromArgb(244, 247, 252),
            .CornerRadius = 16
        }

        captionLabel = New Label() With {
            .Text = If(isUser, "SİZ", "MAĞAZA KÖMƏKÇİSİ"),
            .Font = New Font("Segoe UI", 9.0F, FontStyle.Bold),
            .ForeColor = If(isUser, Color.FromArgb(219, 234, 254), Color.FromArgb(37, 99, 235)),
            .BackColor = Color.Transparent,
            .AutoSize = False,
            .TextAlign = ContentAlignment.MiddleLeft
        }

        bodyLabel = New Label() With {
            .Text = message.Text,
            .Font = New Font("Segoe UI", 11.5F, FontStyle.Regular),
            .ForeColor = If(isUser, Color.White, Color.FromArgb(30, 41, 59)),
            .BackColor = Color.Transparent,
            .AutoSize = False,
            .TextAlign = ContentAlignment.TopLeft
        }

        bubble.Controls.Add(captionLabel)
        bubble.Controls.Add(bodyLabel)

        ' The button is added only for assistant messages with a navigation target and a non-blank
        ' caption; otherwise actionButton stays Nothing and Reflow reserves no height for it.
        If message.Role = StoreAssistantRole.Assistant AndAlso navigationTarget <> StoreAssistantNavigationTarget.None AndAlso Not String.IsNullOrWhiteSpace(actionCaption) Then
            actionButton = New SimpleButton() With {.Text = actionCaption.Trim() & "  →", .Height = 36}
            actionButton.Appearance.BackColor = Color.FromArgb(239, 246, 255)
            actionButton.Appearance.BorderColor = Color.FromArgb(147, 197, 253)
            actionButton.Appearance.Font = New Font("Segoe UI", 9.5F, FontStyle.Bold)
            actionButton.Appearance.ForeColor = Color.FromArgb(29, 78, 216)
            actionButton.Appearance.Options.UseBackColor = True
            actionButton.Appearance.Options.UseBorderColor = True
            actionButton.Appearance.Options.UseFont = True
            actionButton.Appearance.Options.UseForeColor = True
            ' The handler raises the row's own event with the target fixed at construction,
            ' passing the row as sender.
            AddHandler actionButton.Click, Sub(sender, e) RaiseEvent NavigationRequested(Me, New StoreAssistantNavigationEventArgs(navigationTarget))
            bubble.Controls.Add(actionButton)
        End If

        Controls.Add(bubble)
        Reflow()
    End Sub

    Protected Overrides Sub OnResize(e As EventArgs)
        MyBase.OnResize(e)
        Reflow()
    End Sub

    Private Sub Reflow()
        ' The guard is needed because setting MinimumSize in the constructor already resizes the
        ' row and calls Reflow before the bubble and labels exist.
        If Width <= 0 OrElse message Is Nothing OrElse bubble Is Nothing OrElse captionLabel Is Nothing OrElse bodyLabel Is Nothing Then Return

        ' The maximum bubble width is 82% of the row, clamped to 320..780: a 600-pixel row gives
        ' 492, and a 1200-pixel row gives 780.
        Dim maxBubbleWidth = Math.Min(780, Math.Max(320, CInt(Width * 0.82F)))
        ' Short texts are sized to their one-line width plus 38 pixels of padding, but never
        ' narrower than 270.
        Dim singleLineWidth = TextRenderer.MeasureText(message.Text.Replace(Environment.NewLine, " "), bodyLabel.Font, New Size(Integer.MaxValue, 28), TextFormatFlags.SingleLine Or TextFormatFlags.NoPadding).Width + 38
        Dim bubbleWidth = Math.Min(maxBubbleWidth, Math.Max(270, singleLineWidth))
        ' Texts over 90 characters or containing line breaks always take the full maximum width,
        ' so they wrap predictably.
        If message.Text.Length > 90 OrElse message.Text.Contains(Environment.NewLine) Then bubbleWidth = maxBubbleWidth

        ' The 32 pixels are the labels' 16-pixel inset on each side.
        Dim textWidth = Math.Max(180, bubbleWidth - 32)
        Dim textSize = TextRenderer.MeasureText(message.Text, bodyLabel.Font, New Size(textWidth, Integer.MaxValue), TextFormatFlags.TextBoxControl Or TextFormatFlags.WordBreak Or TextFormatFlags.NoPadding)
        Dim textHeight = Math.Max(24, textSize.Height + 3)
        Dim actionHeight = If(actionButton Is Nothing, 0, 46)
        ' The height stacks the caption area, the text, 15 pixels of bottom padding and 46 for the
        ' button when present: text 60 high with a button gives 40+60+15+46 = 161.
        Dim bubbleHeight = 40 + textHeight + 15 + actionHeight

        ' User bubbles are pushed against the right edge, while assistant bubbles stay at the
        ' left.
        Dim left = If(message.Role = StoreAssistantRole.User, Math.Max(0, Width - bubbleWidth), 0)
        bubble.SetBounds(left, 0, bubbleWidth, bubbleHeight)
        captionLabel.SetBounds(16, 12, textWidth, 20)
        bodyLabel.SetBounds(16, 38, textWidth, textHeight)
        If actionButton IsNot Nothing Then actionButton.SetBounds(16, 38 + textHeight + 8, Math.Min(220, textWidth), 36)
        ' Setting Height raises OnResize and one more Reflow, which yields the same bounds because
        ' the width has not changed.
        Height = bubbleHeight + 4
    End Sub
End Class

Friend NotInheritable Class AssistantOperatorAvatar
    Inherits Control

    Private ReadOnly animationTimer As System.Windows.Forms.Timer
    Private animationPhase As Double

    Public Sub New()
        SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
        BackColor = Color.White
        MinimumSize = New Size(48, 48)
        ' Every 70 ms the phase advances 0.12 radians and wraps after a full turn, so one pulse
        ' cycle is 53 ticks, about 3.7 seconds.
        animationTimer = New System.Windows.Forms.Timer() With {.Interval = 70}
        AddHandler animationTimer.Tick, Sub(sender, e)
                                            animationPhase += 0.12R
                                            If animationPhase >= Math.PI * 2 Then animationPhase = 0R
                                            Invalidate()
                                        End Sub
        animationTimer.Start()
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        e.Graphics.SmoothingMode = SmoothingMode.AntiAlias

        ' The circle is the smaller client side minus 8 pixels, at least 24, and centered; a 48x48
        ' control gives a 40-pixel circle.
        Dim size = Math.Max(24, Math.Min(Me.ClientSize.Width, Me.ClientSize.Height) - 8)
        Dim rect As New Rectangle((Me.ClientSize.Width - size) \ 2, (Me.ClientSize.Height - size) \ 2, size, size)
        ' Pulse maps the sine into 0..1, which widens the halo by 2 to 4 pixels and raises its
        ' alpha from 42 to 78.
        Dim pulse = CSng(((Math.Sin(animationPhase) + 1.0R) / 2.0R))
        Dim halo = Rectangle.Inflate(rect, CInt(2 + pulse * 2), CInt(2 + pulse * 2))
        Using pen As New Pen(Color.FromArgb(CInt(42 + pulse * 36), 59, 130, 246), 2.0F)
            e.Graphics.DrawEllipse(pen, halo)
        End Using

        Using gradient = New LinearGradientBrush(rect, Color.FromArgb(37, 99, 235), Color.FromArgb(124, 58, 237), 45.0F)
            e.Graphics.FillEllipse(gradient, rect)
        End Using

        Dim centerX = rect.Left + rect.Width \ 2
        Dim centerY = rect.Top + rect.Height \ 2
        Dim headWidth = Math.Max(14, CInt(rect.Width * 0.34F))
        Dim headHeight = Math.Max(16, CInt(rect.Height * 0.38F))
        ' The head is drawn 3 pixels above center to leave room for the second arc drawn lower
        ' down.
        Dim headRect = New Rectangle(centerX - headWidth \ 2, centerY - headHeight \ 2 - 3, headWidth, headHeight)
        Using white As New SolidBrush(Color.White), pen As New Pen(Color.White, Math.Max(2.0F, rect.Width * 0.055F))
            e.Graphics.FillEllipse(white, headRect)
            e.Graphics.DrawArc(pen, Rectangle.Inflate(headRect, CInt(rect.Width * 0.12F), CInt(rect.Height * 0.1F)), 195, 150)
            e.Graphics.DrawArc(pen, New Rectangle(centerX - CInt(rect.Width * 0.25F), centerY + CInt(rect.Height * 0.08F), CInt(rect.Width * 0.5F), CInt(rect.Height * 0.38F)), 195, 150)
        End Using

        ' The status dot is a seventh of the circle's width, at least 8 pixels, and sits in its
        ' bottom-right corner.
        Dim statusSize = Math.Max(8, rect.Width \ 7)
        Dim statusRect As New Rectangle(rect.Right - statusSize, rect.Bottom - statusSize, statusSize, statusSize)
        Using green As New SolidBrush(Color.FromArgb(16, 185, 129)), stroke As New Pen(Color.White, 2.0F)
            e.Graphics.FillEllipse(green, statusRect)
            e.Graphics.DrawEllipse(stroke, statusRect)
        End Using
    End Sub

    Protected Overrides Sub Dispose(disposing As Boolean)
        ' The timer's handler invalidates this control, so the timer is stopped and disposed
        ' together with the control.
        If disposing AndAlso animationTimer IsNot Nothing Then
            animationTimer.Stop()
            animationTimer.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
