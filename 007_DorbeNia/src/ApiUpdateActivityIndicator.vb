''' <summary>
''' Spinning arc with "API" text while an update runs; after MarkCompleted it draws a green disc
''' with a white check mark instead.
''' </summary>
Friend NotInheritable Class ApiUpdateActivityIndicator
    Inherits Control

    ''' <summary>
    ''' Created and started in the constructor, so the spinner animates as soon as the control
    ''' exists; each Tick advances _angle and forces a repaint.
    ''' </summary>
    Private ReadOnly _animationTimer As Timer
    Private _angle As Integer
    ''' <summary>
    ''' Once set, the spinner branch of OnPaint is never drawn again, since nothing here clears it.
    ''' </summary>
    Private _completed As Boolean

    Public Sub New()
        DoubleBuffered = True
        BackColor = Color.FromArgb(15, 23, 42)
        SetStyle(ControlStyles.UserPaint Or ControlStyles.OptimizedDoubleBuffer, True)
        ' With 45 ms ticks and 8 degrees per tick, one full turn takes 45 ticks, about 2 seconds.
        _animationTimer = New Timer With {.Interval = 45}
        AddHandler _animationTimer.Tick, Sub()
                                               ' Mod keeps the start angle in 0 to 359, for example
                                               ' 352 + 8 = 360 wraps to 0.
                                               _angle = (_angle + 8) Mod 360
                                               Invalidate()
                                           End Sub
        _animationTimer.Start()
    End Sub

    Public Sub MarkCompleted()
        _completed = True
        ' Stopping the timer freezes _angle, so no further ticks invalidate the finished check
        ' mark.
        _animationTimer.Stop()
        Invalidate()
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        ' Insets the circle 4 pixels on each side; Math.Max keeps width and height at least 1 on
        ' tiny controls, for example a 64 by 64 control gives a 55 by 55 circle.
        Dim circleRect = New Rectangle(4, 4, Math.Max(1, Width - 9), Math.Max(1, Height - 9))

        If _completed Then
            Using fill = New SolidBrush(Color.FromArgb(22, 163, 74))
                e.Graphics.FillEllipse(fill, circleRect)
            End Using

            Using pen = New Pen(Color.White, 5)
                pen.StartCap = Drawing2D.LineCap.Round
                pen.EndCap = Drawing2D.LineCap.Round
                ' The check mark uses fixed pixel points, so it does not scale with the control
                ' size.
                e.Graphics.DrawLines(pen, {New PointF(17, 31), New PointF(27, 41), New PointF(45, 20)})
            End Using
        Else
            Using fill = New SolidBrush(Color.FromArgb(23, 52, 69))
                e.Graphics.FillEllipse(fill, circleRect)
            End Using

            Using trackPen = New Pen(Color.FromArgb(46, 89, 103), 5)
                e.Graphics.DrawArc(trackPen, circleRect, 0, 360)
            End Using

            Using accentPen = New Pen(Color.FromArgb(45, 212, 191), 5)
                accentPen.StartCap = Drawing2D.LineCap.Round
                accentPen.EndCap = Drawing2D.LineCap.Round
                ' Draws a 105 degree accent over the full track, starting at the rotating _angle.
                e.Graphics.DrawArc(accentPen, circleRect, _angle, 105)
            End Using

            Using font = New Font("Segoe UI Semibold", 13, FontStyle.Bold),
                  brush = New SolidBrush(Color.White)
                Dim text = "API"
                Dim size = e.Graphics.MeasureString(text, font)
                e.Graphics.DrawString(text, font, brush, (Width - size.Width) / 2, (Height - size.Height) / 2)
            End Using
        End If
    End Sub

    Protected Overrides Sub Dispose(disposing As Boolean)
        ' The timer is released only on explicit disposal, not from a finalizer.
        If disposing Then
            _animationTimer.Stop()
            _animationTimer.Dispose()
        End If

        MyBase.Dispose(disposing)
    End Sub
End Class
