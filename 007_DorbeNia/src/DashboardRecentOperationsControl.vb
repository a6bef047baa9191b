Option Strict On
Option Explicit On

Imports System.Drawing
Imports System.Windows.Forms

''' <summary>
''' Paints the five latest money operations as date, description and signed amount rows in OnPaint.
''' Below 430 px it switches to a narrower date format and narrower columns, and it raises
''' DetailsRequested on click, Enter or Space.
''' </summary>
Friend Class DashboardRecentOperationsControl
    Inherits Control

    ''' <summary>
    ''' Never Nothing: the Items setter replaces Nothing with an empty list, which paints five dash
    ''' rows.
    ''' </summary>
    Private _items As List(Of DashboardRecentOperationModel) = New List(Of DashboardRecentOperationModel)()
    Private ReadOnly _ci As Globalization.CultureInfo = Globalization.CultureInfo.GetCultureInfo("az-Latn-AZ")
    Private _hovered As Boolean

    Public Event DetailsRequested(sender As Object, e As EventArgs)

    ''' <summary>
    ''' Only assignment repaints, so edits to the returned list appear on the next paint.
    ''' </summary>
    Public Property Items As List(Of DashboardRecentOperationModel)
        Get
            Return _items
        End Get
        Set(value As List(Of DashboardRecentOperationModel))
            _items = If(value, New List(Of DashboardRecentOperationModel)())
            Invalidate()
        End Set
    End Property

    Public Sub New()
        ' Double-buffered user painting. ResizeRedraw is needed because column widths and the date
        ' format depend on Width.
        SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
        BackColor = Color.White
        Dock = DockStyle.Fill
        MinimumSize = New Size(300, 150)
        TabStop = True
        Cursor = Cursors.Hand
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        e.Graphics.TextRenderingHint = Drawing.Text.TextRenderingHint.ClearTypeGridFit

        Using titleFont = New Font("Segoe UI", 10.5F, FontStyle.Bold),
            rowFont = New Font("Segoe UI", 8.8F, FontStyle.Regular),
            amountFont = New Font("Segoe UI", 9.0F, FontStyle.Bold),
            titleBrush = New SolidBrush(Color.FromArgb(15, 23, 42)),
            textBrush = New SolidBrush(Color.FromArgb(51, 65, 85)),
            iconPen = New Pen(Color.FromArgb(37, 99, 235), 2.0F)

            ' NoWrap with ellipsis trimming keeps each field on one line inside its row box.
            Using leftFormat = New StringFormat() With {
                    .Alignment = StringAlignment.Near,
                    .LineAlignment = StringAlignment.Center,
                    .Trimming = StringTrimming.EllipsisCharacter,
                    .FormatFlags = StringFormatFlags.NoWrap
                }, rightFormat = New StringFormat() With {
                    .Alignment = StringAlignment.Far,
                    .LineAlignment = StringAlignment.Center,
                    .Trimming = StringTrimming.EllipsisCharacter,
                    .FormatFlags = StringFormatFlags.NoWrap
                }, linkFont = New Font("Segoe UI", 8.5F, FontStyle.Bold),
                linkBrush = New SolidBrush(If(_hovered, Color.FromArgb(29, 78, 216), Color.FromArgb(37, 99, 235)))

                ' A circle with two hands, drawn as a clock icon beside the title.
                e.Graphics.DrawEllipse(iconPen, 17, 14, 20, 20)
                e.Graphics.DrawLine(iconPen, 27, 18, 27, 25)
                e.Graphics.DrawLine(iconPen, 27, 25, 32, 28)
                e.Graphics.DrawString("Son əməliyyatlar", titleFont, titleBrush, 46.0F, 12.0F)
                e.Graphics.DrawString("Aç  →", linkFont, linkBrush, New RectangleF(Math.Max(150, Width - 70), 12.0F, 56.0F, 24.0F), rightFormat)

                Dim topOffset As Single = 46.0F
                Dim bottomMargin As Single = 8.0F
                ' Five rows of (Height - 54) / 5 each, clamped to 22–30 px, as in the sales card.
                Dim rowHeight As Single = Math.Max(22.0F, Math.Min(30.0F, (Height - topOffset - bottomMargin) / 5.0F))
                ' Below 430 px the year is dropped from dates and the date and amount columns
                ' shrink.
                Dim compact As Boolean = Width < 430
                Dim dateFormat As String = If(compact, "dd.MM  HH:mm", "dd.MM.yyyy  HH:mm")
                Dim dateWidth As Single = If(compact, 82.0F, 126.0F)
                Dim amountWidth As Single = If(compact, 100.0F, 112.0F)
                Dim gap As Single = 6.0F
                ' Columns run left to right with 6 px gaps. At width 500 the description starts at
                ' 16 + 126 + 6 = 148 and is max(42, 500 - 148 - 112 - 6 - 14) = 220 wide, and the
                ' amount starts at 500 - 112 - 14 = 374, exactly 148 + 220 + 6. At width 300
                ' (compact) the same steps give 104, 76 and 186.
                Dim descriptionX As Single = 16.0F + dateWidth + gap
                Dim descriptionWidth As Single = Math.Max(42.0F, Width - descriptionX - amountWidth - gap - 14.0F)
                Dim amountX As Single = Width - amountWidth - 14.0F

                For index As Integer = 0 To 4
                    Dim y As Single = topOffset + index * rowHeight

                    If index < _items.Count Then
                        Dim item = _items(index)
                        ' Colour and sign come only from IsPositive, and the amount is shown as
                        ' its absolute value, so a negative Amount with IsPositive True still
                        ' prints with a plus.
                        Dim amountColor = If(item.IsPositive, Color.FromArgb(5, 150, 105), Color.FromArgb(220, 38, 38))
                        Dim sign = If(item.IsPositive, "+", "-")

                        ' Created per row because its colour depends on the item, and disposed
                        ' before the next row.
                        Using amountBrush = New SolidBrush(amountColor)
                            e.Graphics.DrawString(item.OccurredAt.ToString(dateFormat, _ci), rowFont, textBrush, New RectangleF(16, y, dateWidth, rowHeight), leftFormat)
                            e.Graphics.DrawString(item.Description, rowFont, textBrush, New RectangleF(descriptionX, y, descriptionWidth, rowHeight), leftFormat)
                            ' N2 always shows two decimals with digit grouping from the fixed
                            ' culture.
                            e.Graphics.DrawString(String.Format(_ci, "{0}{1:N2} ₼", sign, Math.Abs(item.Amount)), amountFont, amountBrush, New RectangleF(amountX, y, amountWidth, rowHeight), rightFormat)
                        End Using
                    Else
                        ' Placeholder rows span the full width, so the card keeps its five-row
                        ' shape with fewer items.
                        e.Graphics.DrawString("—", rowFont, textBrush, New RectangleF(16, y, Width - 28, rowHeight), leftFormat)
                    End If
                Next
            End Using
        End Using
    End Sub

    Protected Overrides Sub OnMouseEnter(e As EventArgs)
        MyBase.OnMouseEnter(e)
        _hovered = True
        Invalidate()
    End Sub

    Protected Overrides Sub OnMouseLeave(e As EventArgs)
        MyBase.OnMouseLeave(e)
        _hovered = False
        Invalidate()
    End Sub

    ''' <summary>
    ''' A click anywhere on the card raises DetailsRequested, after the base Click handlers.
    ''' </summary>
    Protected Overrides Sub OnClick(e As EventArgs)
        MyBase.OnClick(e)
        RaiseEvent DetailsRequested(Me, EventArgs.Empty)
    End Sub

    Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
        MyBase.OnKeyDown(e)

        ' Enter and Space act like a click, and Handled stops further processing of the key.
        If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Space Then
            RaiseEvent DetailsRequested(Me, EventArgs.Empty)
            e.Handled = True
        End If
    End Sub
End Class
