Imports System.Drawing.Drawing2D
Imports System.Globalization

''' <summary>
''' Drawing helpers shared by the dashboard controls below: a rounded-rectangle path builder and
''' Azerbaijani day-name lookups keyed by DayOfWeek.
''' </summary>
Friend Module DashboardDrawing

    ''' <summary>
    ''' Builds the outline from four quarter-circle arcs traced clockwise from the top-left corner.
    ''' GDI+ joins consecutive arcs with straight segments, so those joins form the four sides. The
    ''' rectangle should be at least one diameter wide and tall, or the corner arcs overlap. The
    ''' caller owns the returned path and must dispose it; every caller here does so with Using.
    ''' </summary>
    Public Function RoundedRectangle(rect As RectangleF, radius As Single) As GraphicsPath

        Dim path As New GraphicsPath()
        ' The diameter is twice the radius but never below 1, so a zero or negative radius still
        ' gives arcs of non-zero size. A radius of 7 gives 14.
        Dim diameter As Single = Math.Max(1.0F, radius * 2.0F)

        path.AddArc(rect.Left, rect.Top, diameter, diameter, 180, 90)
        path.AddArc(rect.Right - diameter, rect.Top, diameter, diameter, 270, 90)
        path.AddArc(rect.Right - diameter, rect.Bottom - diameter, diameter, diameter, 0, 90)
        path.AddArc(rect.Left, rect.Bottom - diameter, diameter, diameter, 90, 90)
        ' CloseFigure adds the last left edge, from the end of the bottom-left arc back up to the
        ' start of the top-left arc.
        path.CloseFigure()

        Return path

    End Function

    ''' <summary>
    ''' Maps a day to its abbreviated Azerbaijani label. Case Else only catches values outside the
    ''' seven defined days.
    ''' </summary>
    Public Function AzerbaijaniShortDay(day As DayOfWeek) As String

        Select Case day
            Case DayOfWeek.Monday : Return "B.e."
            Case DayOfWeek.Tuesday : Return "Ç.a."
            Case DayOfWeek.Wednesday : Return "Ç."
            Case DayOfWeek.Thursday : Return "C.a."
            Case DayOfWeek.Friday : Return "C."
            Case DayOfWeek.Saturday : Return "Ş."
            Case DayOfWeek.Sunday : Return "B."
            Case Else : Return ""
        End Select

    End Function

    ''' <summary>
    ''' Long Azerbaijani day names, used for the chart's column headers and for the best-day
    ''' summary. An undefined value yields "--", the same placeholder the chart shows when there is
    ''' no best day.
    ''' </summary>
    Public Function AzerbaijaniLongDay(day As DayOfWeek) As String

        Select Case day
            Case DayOfWeek.Monday : Return "Bazar ertəsi"
            Case DayOfWeek.Tuesday : Return "Çərşənbə axşamı"
            Case DayOfWeek.Wednesday : Return "Çərşənbə"
            Case DayOfWeek.Thursday : Return "Cümə axşamı"
            Case DayOfWeek.Friday : Return "Cümə"
            Case DayOfWeek.Saturday : Return "Şənbə"
            Case DayOfWeek.Sunday : Return "Bazar"
            Case Else : Return "--"
        End Select

    End Function

End Module

''' <summary>
''' Small round icon: an accent-coloured filled circle with a white line glyph chosen by IconKind,
''' all drawn in OnPaint.
''' </summary>
Friend Class DashboardKpiIconControl
    Inherits Control

    ''' <summary>
    ''' Neither property calls Invalidate when set, so a change after the control is shown appears
    ''' only at the next repaint.
    ''' </summary>
    Public Property AccentColor As Color = Color.FromArgb(37, 99, 235)
    Public Property IconKind As DashboardKpiIconKind

    Public Sub New()

        ' UserPaint with AllPaintingInWmPaint and OptimizedDoubleBuffer paints everything
        ' off-screen in OnPaint. SupportsTransparentBackColor must be on before BackColor can be
        ' Transparent. ResizeRedraw repaints the control on every resize.
        SetStyle(ControlStyles.AllPaintingInWmPaint Or
                 ControlStyles.OptimizedDoubleBuffer Or
                 ControlStyles.SupportsTransparentBackColor Or
                 ControlStyles.UserPaint Or
                 ControlStyles.ResizeRedraw, True)
        BackColor = Color.Transparent
        Size = New Size(42, 42)
        TabStop = False

    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)

        MyBase.OnPaint(e)
        e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias

        ' The circle is inset by one pixel and shrunk by three so its antialiased edge stays
        ' inside the client area. At 42 pixels it is 39 wide.
        Dim circleBounds = New RectangleF(1.0F, 1.0F, Width - 3.0F, Height - 3.0F)
        Using brush As New SolidBrush(AccentColor)
            e.Graphics.FillEllipse(brush, circleBounds)
        End Using

        Using pen As New Pen(Color.White, 2.0F)
            pen.StartCap = Drawing2D.LineCap.Round
            pen.EndCap = Drawing2D.LineCap.Round
            ' The glyph area is the client area inset by 10 on each side, which is 22 by 22 at the
            ' default size.
            DrawIcon(e.Graphics, pen, New RectangleF(10.0F, 10.0F, Width - 20.0F, Height - 20.0F))
        End Using

    End Sub

    ''' <summary>
    ''' Draws the glyph for IconKind into r using fixed pixel offsets, not proportions. On a larger
    ''' control the glyph keeps its size and sits toward the top-left of r. A kind not listed here
    ''' leaves just the circle.
    ''' </summary>
    Private Sub DrawIcon(g As Graphics, pen As Pen, r As RectangleF)

        Select Case IconKind
            Case DashboardKpiIconKind.Sales
                ' Sales: a three-segment rising zigzag above a baseline along r.Bottom.
                g.DrawLine(pen, r.Left, r.Bottom - 2.0F, r.Left + 5.0F, r.Top + 9.0F)
                g.DrawLine(pen, r.Left + 5.0F, r.Top + 9.0F, r.Left + 10.0F, r.Top + 14.0F)
                g.DrawLine(pen, r.Left + 10.0F, r.Top + 14.0F, r.Right - 1.0F, r.Top + 3.0F)
                g.DrawLine(pen, r.Left, r.Bottom, r.Right, r.Bottom)
            Case DashboardKpiIconKind.Profit
                ' Profit: three bars, each 3 wide, whose heights grow as less is subtracted from
                ' r.Height. At 22 high they are 11, 16 and 21, all ending at r.Bottom.
                g.DrawRectangle(pen, r.Left + 1.0F, r.Top + 11.0F, 3.0F, r.Height - 11.0F)
                g.DrawRectangle(pen, r.Left + 8.0F, r.Top + 6.0F, 3.0F, r.Height - 6.0F)
                g.DrawRectangle(pen, r.Left + 15.0F, r.Top + 1.0F, 3.0F, r.Height - 1.0F)
            Case DashboardKpiIconKind.Cash
                ' Cash: a note outline with a 7-pixel coin circle inside it.
                g.DrawRectangle(pen, r.Left, r.Top + 5.0F, r.Width - 2.0F, r.Height - 8.0F)
                g.DrawEllipse(pen, r.Left + 6.0F, r.Top + 8.0F, 7.0F, 7.0F)
            Case DashboardKpiIconKind.Card
                ' Card: an outline with a stripe 9 pixels down and a short line near the bottom.
                g.DrawRectangle(pen, r.Left, r.Top + 3.0F, r.Width, r.Height - 6.0F)
                g.DrawLine(pen, r.Left, r.Top + 9.0F, r.Right, r.Top + 9.0F)
                g.DrawLine(pen, r.Left + 4.0F, r.Bottom - 5.0F, r.Left + 10.0F, r.Bottom - 5.0F)
            Case DashboardKpiIconKind.Bonus
                ' Bonus: a box with a vertical ribbon at its centre, a lid line, and two
                ' 300-degree arcs for the bow.
                g.DrawRectangle(pen, r.Left + 1.0F, r.Top + 8.0F, r.Width - 2.0F, r.Height - 8.0F)
                g.DrawLine(pen, r.Left + r.Width / 2.0F, r.Top + 2.0F, r.Left + r.Width / 2.0F, r.Bottom)
                g.DrawLine(pen, r.Left, r.Top + 8.0F, r.Right, r.Top + 8.0F)
                g.DrawArc(pen, r.Left + 2.0F, r.Top, 8.0F, 8.0F, 10, 300)
                g.DrawArc(pen, r.Left + 10.0F, r.Top, 8.0F, 8.0F, 230, 300)
            Case DashboardKpiIconKind.Customer
                ' Customer: an 8-pixel head circle above a 160-degree shoulder arc.
                g.DrawEllipse(pen, r.Left + 6.0F, r.Top, 8.0F, 8.0F)
                g.DrawArc(pen, r.Left + 1.0F, r.Top + 9.0F, r.Width - 2.0F, r.Height - 8.0F, 190, 160)
        End Select

    End Sub

End Class

''' <summary>
''' Seven-day sales chart. Each day gets a rounded column with its name, amount and a gradient bar,
''' and a summary strip below shows the weekly total, daily average and best day.
''' </summary>
Friend Class DashboardWeeklySalesControl
    Inherits Control

    ''' <summary>
    ''' Never Nothing when set through the property, whose setter replaces Nothing with an empty
    ''' list.
    ''' </summary>
    Private _points As List(Of DailySalesPoint) = New List(Of DailySalesPoint)()
    ''' <summary>
    ''' Every amount is formatted with this culture, so N0 uses Azerbaijani digit grouping whatever
    ''' the machine's culture is.
    ''' </summary>
    Private ReadOnly _ci As CultureInfo = CultureInfo.GetCultureInfo("az-Latn-AZ")

    ''' <summary>
    ''' Assigning a list repaints the control, but changing the returned list in place does not.
    ''' Callers must reassign the list or invalidate. The setter stores the reference it is given.
    ''' </summary>
    Public Property SalesPoints As List(Of DailySalesPoint)
        Get
            Return _points
        End Get
        Set(value As List(Of DailySalesPoint))
            _points = If(value, New List(Of DailySalesPoint)())
            Invalidate()
        End Set
    End Property

    Public Sub New()

        SetStyle(ControlStyles.AllPaintingInWmPaint Or
                 ControlStyles.OptimizedDoubleBuffer Or
                 ControlStyles.UserPaint Or
                 ControlStyles.ResizeRedraw, True)
        BackColor = Color.White
        Dock = DockStyle.Fill
        ' At the 420-pixel minimum width the gap is 4 and each column is about 53 wide.
        MinimumSize = New Size(420, 190)
        TabStop = False

    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)

        MyBase.OnPaint(e)

        e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        e.Graphics.TextRenderingHint = Drawing.Text.TextRenderingHint.ClearTypeGridFit
        ' Font sizes step down on narrow controls: below 650 wide for the title and amounts, and
        ' below 760 for the day names, which are the longest text.
        Dim titleFont = New Font("Segoe UI", If(Width < 650, 10.0F, 11.5F), FontStyle.Bold)
        Dim dayFont = New Font("Segoe UI", If(Width < 760, 7.5F, 8.5F), FontStyle.Bold)
        Dim valueFont = New Font("Segoe UI", If(Width < 650, 9.0F, 10.0F), FontStyle.Bold)
        Dim statLabelFont = New Font("Segoe UI", 8.5F, FontStyle.Bold)
        Dim statValueFont = New Font("Segoe UI", 10.5F, FontStyle.Bold)

        ' The fonts are created before the Try so the Finally always disposes all five, even if
        ' drawing throws.
        Try
            Using titleBrush As New SolidBrush(Color.FromArgb(15, 23, 42))
                e.Graphics.DrawString("▥  Son 7 günün satışı", titleFont, titleBrush, 16.0F, 13.0F)
            End Using

            Dim bottomSummaryHeight As Integer = 42
            Dim chartTop As Integer = 46
            ' The chart area ends 12 pixels above the 42-pixel summary strip but is never shorter
            ' than 75. At 190 high the bottom is max(121, 136) = 136, so the chart height is 90.
            Dim chartBottom As Integer = Math.Max(chartTop + 75, Height - bottomSummaryHeight - 12)
            Dim chartHeight As Integer = chartBottom - chartTop
            Dim sidePadding As Integer = 12
            Dim columnGap = If(Width < 650, 4, 8)
            ' Each column gets an equal share of the width left after two side paddings and six
            ' gaps. The 140 floor keeps every column at least 20 wide. At 700 wide: (700 - 24 -
            ' 48) / 7 ≈ 89.7.
            Dim columnWidth As Single = (Math.Max(140, Width - sidePadding * 2 - columnGap * 6)) / 7.0F

            ' Always seven points, oldest first, so indexing 0 to 6 below stays in range.
            Dim normalized = NormalizePoints()
            ' The maximum is taken over amounts clamped at zero. A week with only zero or negative
            ' days therefore has a maxAmount of 0 and no highlighted day.
            Dim maxAmount As Decimal = 0D
            For Each point In normalized
                maxAmount = Math.Max(maxAmount, Math.Max(0D, point.Amount))
            Next

            For i As Integer = 0 To 6
                Dim columnLeft = sidePadding + i * (columnWidth + columnGap)
                Dim columnRect = New RectangleF(columnLeft, chartTop, columnWidth, chartHeight)
                Using path = RoundedRectangle(columnRect, 7.0F)
                    Using fill As New SolidBrush(Color.FromArgb(252, 253, 255)), border As New Pen(Color.FromArgb(226, 232, 240), 1.0F)
                        e.Graphics.FillPath(fill, path)
                        e.Graphics.DrawPath(border, path)
                    End Using
                End Using

                ' Every day equal to the maximum is highlighted, so tied days all turn green.
                Dim isBest = maxAmount > 0D AndAlso normalized(i).Amount = maxAmount
                Dim dayColor = If(isBest, Color.FromArgb(5, 150, 105), Color.FromArgb(37, 99, 235))
                Dim amountColor = Color.FromArgb(15, 23, 42)

                DrawCenteredText(e.Graphics, AzerbaijaniLongDay(normalized(i).SaleDate.DayOfWeek), dayFont, dayColor, New RectangleF(columnLeft + 2.0F, chartTop + 5, columnWidth - 4.0F, 31.0F))
                ' The amount is shown unclamped and rounded to whole units. A negative day prints
                ' its negative value and gets no bar.
                DrawCenteredText(e.Graphics, String.Format(_ci, "{0:N0} ₼", normalized(i).Amount), valueFont, amountColor, New RectangleF(columnLeft + 2.0F, chartTop + 36, columnWidth - 4.0F, 20.0F))

                Dim barBottom = chartTop + 60
                ' Bars use the height left under the 60 pixels of text, with a minimum of 8. At a
                ' chart height of 90 that is 23.
                Dim barMaxHeight As Single = Math.Max(8.0F, chartHeight - 67.0F)
                ' A bar's height is its clamped amount divided by the week's maximum. For example,
                ' 500 against a best of 1000 gives 0.5, an 11.5-pixel bar when the maximum height
                ' is 23.
                Dim ratio As Decimal = If(maxAmount <= 0D, 0D, Math.Max(0D, normalized(i).Amount) / maxAmount)
                Dim barHeight As Single = CSng(ratio) * barMaxHeight
                ' Any positive amount gets at least 4 pixels, so small sales stay visible next to
                ' a large maximum.
                If normalized(i).Amount > 0D Then barHeight = Math.Max(4.0F, barHeight)

                ' Zero and negative days have a height of 0 and skip the bar entirely.
                If barHeight > 0.5F Then
                    ' Bars sit 6 pixels above the column's bottom and grow upward. The inset on
                    ' each side is 12% of the column width, with a 5-pixel minimum. At 89.7 wide
                    ' the bar is about 68.2 wide and centred.
                    Dim barRect = New RectangleF(columnLeft + Math.Max(5.0F, columnWidth * 0.12F), chartTop + chartHeight - 6 - barHeight, Math.Max(6.0F, columnWidth - Math.Max(10.0F, columnWidth * 0.24F)), barHeight)
                    ' A vertical gradient from a lighter top to a darker bottom: green for the
                    ' best day, blue for the others.
                    Using barBrush As New Drawing2D.LinearGradientBrush(barRect,
                                                                        If(isBest, Color.FromArgb(16, 185, 129), Color.FromArgb(37, 99, 235)),
                                                                        If(isBest, Color.FromArgb(5, 150, 105), Color.FromArgb(2, 112, 214)),
                                                                        Drawing2D.LinearGradientMode.Vertical)
                        e.Graphics.FillRectangle(barBrush, barRect)
                    End Using
                End If
            Next

            ' The summary strip fills the last 42 pixels, leaving 5 pixels free below it.
            Dim summaryRect = New RectangleF(12.0F, Height - bottomSummaryHeight, Width - 24.0F, bottomSummaryHeight - 5.0F)
            Using summaryPath = RoundedRectangle(summaryRect, 7.0F)
                Using summaryFill As New SolidBrush(Color.FromArgb(248, 250, 252)), summaryBorder As New Pen(Color.FromArgb(226, 232, 240), 1.0F)
                    e.Graphics.FillPath(summaryFill, summaryPath)
                    e.Graphics.DrawPath(summaryBorder, summaryPath)
                End Using
            End Using

            ' The total and the average include negative amounts and the zero-filled missing days.
            ' The average always divides by 7, so a total of 3500 averages 500 even if only three
            ' days had sales.
            Dim weeklyTotal As Decimal = normalized.Sum(Function(p) p.Amount)
            Dim average As Decimal = weeklyTotal / 7D
            ' OrderByDescending is a stable sort, so among tied days the earliest one is reported.
            ' The normalized list always has seven items, so First cannot throw.
            Dim best = normalized.OrderByDescending(Function(p) p.Amount).First()
            ' The strip is split into three equal cells, with dividers drawn at the two inner
            ' boundaries.
            Dim third = summaryRect.Width / 3.0F
            DrawSummary(e.Graphics, summaryRect.Left, summaryRect.Top, third, "Həftəlik yekun", String.Format(_ci, "{0:N0} ₼", weeklyTotal), statLabelFont, statValueFont, Color.FromArgb(15, 23, 42))
            DrawSummary(e.Graphics, summaryRect.Left + third, summaryRect.Top, third, "Günlük orta", String.Format(_ci, "{0:N0} ₼", average), statLabelFont, statValueFont, Color.FromArgb(15, 23, 42))
            ' When no day is positive, this cell shows "--" instead of the day that happened to
            ' sort first.
            DrawSummary(e.Graphics, summaryRect.Left + third * 2.0F, summaryRect.Top, third, "Ən güclü gün", If(maxAmount > 0D, AzerbaijaniLongDay(best.SaleDate.DayOfWeek), "--"), statLabelFont, statValueFont, Color.FromArgb(5, 150, 105))

            Using divider As New Pen(Color.FromArgb(226, 232, 240), 1.0F)
                e.Graphics.DrawLine(divider, summaryRect.Left + third, summaryRect.Top + 7.0F, summaryRect.Left + third, summaryRect.Bottom - 7.0F)
                e.Graphics.DrawLine(divider, summaryRect.Left + third * 2.0F, summaryRect.Top + 7.0F, summaryRect.Left + third * 2.0F, summaryRect.Bottom - 7.0F)
            End Using
        Finally
            titleFont.Dispose()
            dayFont.Dispose()
            valueFont.Dispose()
            statLabelFont.Dispose()
            statValueFont.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Builds a fixed seven-day window that ends at the latest SaleDate in the data, or at today
    ''' when the list is empty. Older data therefore still fills the chart instead of showing zeros.
    ''' A day with no point gets 0.
    ''' </summary>
    Private Function NormalizePoints() As List(Of DailySalesPoint)

        Dim today = DateTime.Today
        If _points IsNot Nothing AndAlso _points.Count > 0 Then
            ' .Date drops the time of day so that the window's dates match the dictionary keys
            ' built below.
            today = _points.Max(Function(p) p.SaleDate).Date
        End If

        Dim dict As New Dictionary(Of Date, Decimal)()
        If _points IsNot Nothing Then
            For Each point In _points
                ' When several points fall on the same day, the last one in the list wins; their
                ' amounts are not added together.
                dict(point.SaleDate.Date) = point.Amount
            Next
        End If

        Dim result As New List(Of DailySalesPoint)()
        ' Offsets run from 6 down to 0, so the oldest day comes first. If the latest point is a
        ' Friday, the columns run from Saturday to Friday.
        For offset As Integer = 6 To 0 Step -1
            Dim saleDate = today.AddDays(-offset)
            result.Add(New DailySalesPoint() With {
                       .SaleDate = saleDate,
                       .Amount = If(dict.ContainsKey(saleDate), dict(saleDate), 0D)})
        Next

        Return result

    End Function

    ''' <summary>
    ''' Centres the text both ways in rect and trims it with an ellipsis if it does not fit, which
    ''' keeps long day names inside narrow columns.
    ''' </summary>
    Private Shared Sub DrawCenteredText(g As Graphics, text As String, font As Font, color As Color, rect As RectangleF)

        Using brush As New SolidBrush(color)
            Using sf As New StringFormat()
                sf.Alignment = StringAlignment.Center
                sf.LineAlignment = StringAlignment.Center
                sf.Trimming = StringTrimming.EllipsisCharacter
                g.DrawString(text, font, brush, rect, sf)
            End Using
        End Using

    End Sub

    ''' <summary>
    ''' Draws one summary cell. The label takes the left 52% of the cell and the value takes the
    ''' rest, minus a 6-pixel right margin. Both are vertically centred in a 32-pixel band.
    ''' </summary>
    Private Shared Sub DrawSummary(g As Graphics, x As Single, y As Single, width As Single, labelText As String, valueText As String, labelFont As Font, valueFont As Font, valueColor As Color)

        ' For a cell 200 wide, the label gets 104 pixels (94 after its 10-pixel left indent) and
        ' the value gets 90.
        Dim textLeftWidth = width * 0.52F
        Using labelBrush As New SolidBrush(Color.FromArgb(71, 85, 105)), valueBrush As New SolidBrush(valueColor)
            Using labelFormat As New StringFormat() With {.Alignment = StringAlignment.Near, .LineAlignment = StringAlignment.Center},
                  valueFormat As New StringFormat() With {.Alignment = StringAlignment.Near, .LineAlignment = StringAlignment.Center, .Trimming = StringTrimming.EllipsisCharacter}
                g.DrawString(labelText, labelFont, labelBrush, New RectangleF(x + 10.0F, y + 2.0F, textLeftWidth - 10.0F, 32.0F), labelFormat)
                g.DrawString(valueText, valueFont, valueBrush, New RectangleF(x + textLeftWidth, y + 2.0F, width - textLeftWidth - 6.0F, 32.0F), valueFormat)
            End Using
        End Using

    End Sub

End Class

''' <summary>
''' Clickable panel of three stock-alert rows, each with a count. Clicking a row raises
''' AlertSelected with that row's index as the kind.
''' </summary>
Friend Class DashboardStockAlertsControl
    Inherits Control

    ''' <summary>
    ''' The kind is the row index cast to the enum: 0 for the negative-stock row, 1 for dead stock
    ''' and 2 for declining stock, in painting order.
    ''' </summary>
    Public Event AlertSelected(kind As DashboardStockAlertKind)

    Private _negativeCount As Integer
    Private _deadCount As Integer
    Private _decliningCount As Integer
    ''' <summary>
    ''' Starts as an empty array, so clicks made before the first paint match no row.
    ''' </summary>
    Private _rowRects As RectangleF() = New RectangleF(-1) {}

    Public Property NegativeCount As Integer
        Get
            Return _negativeCount
        End Get
        Set(value As Integer)
            ' A negative value is stored as 0, and every set repaints the control.
            _negativeCount = Math.Max(0, value)
            Invalidate()
        End Set
    End Property

    Public Property DeadCount As Integer
        Get
            Return _deadCount
        End Get
        Set(value As Integer)
            _deadCount = Math.Max(0, value)
            Invalidate()
        End Set
    End Property

    Public Property DecliningCount As Integer
        Get
            Return _decliningCount
        End Get
        Set(value As Integer)
            _decliningCount = Math.Max(0, value)
            Invalidate()
        End Set
    End Property

    Public Sub New()

        SetStyle(ControlStyles.AllPaintingInWmPaint Or
                 ControlStyles.OptimizedDoubleBuffer Or
                 ControlStyles.UserPaint Or
                 ControlStyles.ResizeRedraw, True)
        BackColor = Color.White
        Cursor = Cursors.Hand
        Dock = DockStyle.Fill
        MinimumSize = New Size(260, 190)
        TabStop = True

    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)

        MyBase.OnPaint(e)

        e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        e.Graphics.TextRenderingHint = Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Using titleFont As New Font("Segoe UI", 11.5F, FontStyle.Bold)
            Using titleBrush As New SolidBrush(Color.FromArgb(15, 23, 42))
                e.Graphics.DrawString("●  Stok xəbərdarlıqları", titleFont, titleBrush, 16.0F, 13.0F)
            End Using
        End Using

        Dim topPadding As Integer = 48
        Dim rowGap As Integer = 7
        ' The height left for three rows after the header, a 12-pixel bottom margin and two
        ' 7-pixel gaps, with a minimum of 105. At 190 high this is max(105, 116) = 116, so each
        ' row is about 38.7 tall.
        Dim availableHeight = Math.Max(105, Height - topPadding - 12 - rowGap * 2)
        Dim rowHeight As Single = availableHeight / 3.0F
        ' The hit rectangles are rebuilt on every paint, so clicks always test the most recently
        ' drawn layout, including after a resize.
        _rowRects = New RectangleF(2) {}

        ' The order of these calls fixes the index passed to DrawAlertRow, and that index is what
        ' AlertSelected reports.
        DrawAlertRow(e.Graphics, 0, New RectangleF(12.0F, topPadding, Width - 24.0F, rowHeight), "Mənfi stok", "Stoku mənfi olan məhsullar", NegativeCount, Color.FromArgb(239, 68, 68), Color.FromArgb(254, 242, 242))
        DrawAlertRow(e.Graphics, 1, New RectangleF(12.0F, topPadding + rowHeight + rowGap, Width - 24.0F, rowHeight), "Ölü stok", "Heç satışı olmayan məhsullar", DeadCount, Color.FromArgb(239, 68, 68), Color.FromArgb(254, 242, 242))
        DrawAlertRow(e.Graphics, 2, New RectangleF(12.0F, topPadding + (rowHeight + rowGap) * 2, Width - 24.0F, rowHeight), "Azalan stok", "Son 7 gündə qalıq azalıb", DecliningCount, Color.FromArgb(245, 158, 11), Color.FromArgb(255, 251, 235))

    End Sub

    ''' <summary>
    ''' Paints one row and records its rectangle for hit-testing. The index must be 0 to 2 to fit in
    ''' _rowRects.
    ''' </summary>
    Private Sub DrawAlertRow(g As Graphics, index As Integer, rect As RectangleF, title As String, subtitle As String, count As Integer, accent As Color, fill As Color)

        _rowRects(index) = rect

        Using path = RoundedRectangle(rect, 6.0F)
            ' Every row uses the same border colour, whatever its accent.
            Using fillBrush As New SolidBrush(fill), borderPen As New Pen(Color.FromArgb(244, 214, 216), 1.0F)
                g.FillPath(fillBrush, path)
                g.DrawPath(borderPen, path)
            End Using
        End Using

        ' A half-transparent accent strip (alpha 130) along the left edge, inset 3 pixels at the
        ' top and bottom.
        Using accentBrush As New SolidBrush(Color.FromArgb(130, accent))
            g.FillRectangle(accentBrush, rect.Left, rect.Top + 3.0F, 4.0F, rect.Height - 6.0F)
        End Using

        ' A 28-pixel icon circle, vertically centred in the row.
        Dim iconRect = New RectangleF(rect.Left + 14.0F, rect.Top + (rect.Height - 28.0F) / 2.0F, 28.0F, 28.0F)
        Using iconPen As New Pen(accent, 2.0F)
            g.DrawEllipse(iconPen, iconRect)
            ' Row 0 gets a diagonal slash through the circle; the other rows get an exclamation
            ' mark.
            If index = 0 Then
                g.DrawLine(iconPen, iconRect.Left + 6.0F, iconRect.Top + 6.0F, iconRect.Right - 6.0F, iconRect.Bottom - 6.0F)
            Else
                Using boldFont As New Font("Segoe UI", 12.0F, FontStyle.Bold)
                    Using iconTextBrush As New SolidBrush(accent)
                        Using iconFormat As New StringFormat() With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
                            g.DrawString("!", boldFont, iconTextBrush, iconRect, iconFormat)
                        End Using
                    End Using
                End Using
            End If
        End Using

        Dim textLeft = iconRect.Right + 12.0F
        Using titleFont As New Font("Segoe UI", 9.5F, FontStyle.Bold)
            Using subtitleFont As New Font("Segoe UI", 8.4F, FontStyle.Regular)
                Using titleBrush As New SolidBrush(Color.FromArgb(30, 41, 59))
                    Using subtitleBrush As New SolidBrush(Color.FromArgb(100, 116, 139))
                        Using countFont As New Font("Segoe UI", 12.0F, FontStyle.Bold)
                            Using countBrush As New SolidBrush(accent)
                                Using chevronBrush As New SolidBrush(Color.FromArgb(100, 116, 139))
                                    Using format As New StringFormat() With {.Alignment = StringAlignment.Far, .LineAlignment = StringAlignment.Center}
                                        ' The title and subtitle positions scale with the row
                                        ' height but have minimums. At 38.7 high the title sits at
                                        ' 7 and the subtitle at 25, because 52% would give only
                                        ' 20.
                                        g.DrawString(title, titleFont, titleBrush, textLeft, rect.Top + Math.Max(5.0F, rect.Height * 0.18F))
                                        g.DrawString(subtitle, subtitleFont, subtitleBrush, textLeft, rect.Top + Math.Max(25.0F, rect.Height * 0.52F))
                                        ' The count is right-aligned in a 40-wide box that ends 26
                                        ' pixels from the right edge, leaving room for the
                                        ' chevron. The invariant culture keeps it as plain digits.
                                        g.DrawString(count.ToString(CultureInfo.InvariantCulture), countFont, countBrush, New RectangleF(rect.Right - 66.0F, rect.Top, 40.0F, rect.Height), format)
                                        ' The chevron is placed 22 pixels from the right edge and
                                        ' roughly centred vertically.
                                        g.DrawString("›", countFont, chevronBrush, rect.Right - 22.0F, rect.Top + rect.Height / 2.0F - 12.0F)
                                    End Using
                                End Using
                            End Using
                        End Using
                    End Using
                End Using
            End Using
        End Using

    End Sub

    ''' <summary>
    ''' Only left-button releases count. The first row whose recorded rectangle contains the point
    ''' is reported, and a click in the 7-pixel gaps between rows reports nothing.
    ''' </summary>
    Protected Overrides Sub OnMouseUp(e As MouseEventArgs)

        MyBase.OnMouseUp(e)
        If e.Button <> MouseButtons.Left Then Return
        For index As Integer = 0 To _rowRects.Length - 1
            If _rowRects(index).Contains(e.X, e.Y) Then
                RaiseEvent AlertSelected(CType(index, DashboardStockAlertKind))
                Exit For
            End If
        Next

    End Sub

End Class
