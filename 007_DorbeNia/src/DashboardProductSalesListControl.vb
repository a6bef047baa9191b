Option Strict On
Option Explicit On

Imports System.Drawing
Imports System.Windows.Forms

''' <summary>
''' Paints a fixed five-row card in OnPaint with no child controls and reports any click or
''' Enter/Space press through DetailsRequested, leaving the action to the host.
''' </summary>
Friend Class DashboardProductSalesListControl
    Inherits Control

    ''' <summary>
    ''' Never Nothing, because the Items setter swaps Nothing for an empty list, so OnPaint reads
    ''' Count without a null check.
    ''' </summary>
    Private _items As List(Of DashboardProductSalesModel) = New List(Of DashboardProductSalesModel)()
    ''' <summary>
    ''' Formats every number in the rows, independent of the machine's regional settings.
    ''' </summary>
    Private ReadOnly _ci As Globalization.CultureInfo = Globalization.CultureInfo.GetCultureInfo("az-Latn-AZ")
    Private _hovered As Boolean

    Public Event DetailsRequested(sender As Object, e As EventArgs)

    Public Property TitleText As String = "Məhsullar"

    Public Property AccentColor As Color = Color.FromArgb(16, 185, 129)

    ''' <summary>
    ''' Returns the live list. Only assigning a list repaints, so changes made in place show on the
    ''' next paint.
    ''' </summary>
    Public Property Items As List(Of DashboardProductSalesModel)
        Get
            Return _items
        End Get
        Set(value As List(Of DashboardProductSalesModel))
            _items = If(value, New List(Of DashboardProductSalesModel)())
            Invalidate()
        End Set
    End Property

    Public Sub New()
        ' Double-buffered user painting avoids flicker. ResizeRedraw repaints everything on
        ' resize, which the layout needs because every position is computed from Width and Height.
        SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
        BackColor = Color.White
        Dock = DockStyle.Fill
        MinimumSize = New Size(260, 150)
        TabStop = True
        Cursor = Cursors.Hand
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        e.Graphics.TextRenderingHint = Drawing.Text.TextRenderingHint.ClearTypeGridFit

        Using titleFont = New Font("Segoe UI", 10.5F, FontStyle.Bold),
            rowFont = New Font("Segoe UI", 9.0F, FontStyle.Regular),
            amountFont = New Font("Segoe UI", 9.0F, FontStyle.Bold),
            titleBrush = New SolidBrush(Color.FromArgb(15, 23, 42)),
            textBrush = New SolidBrush(Color.FromArgb(51, 65, 85)),
            amountBrush = New SolidBrush(Color.FromArgb(30, 41, 59)),
            iconPen = New Pen(AccentColor, 2.0F)

            Using rightFormat = New StringFormat() With {
                    .Alignment = StringAlignment.Far,
                    .LineAlignment = StringAlignment.Center
                }, leftFormat = New StringFormat() With {
                    .Alignment = StringAlignment.Near,
                    .LineAlignment = StringAlignment.Center,
                    .Trimming = StringTrimming.EllipsisCharacter
                }, linkFont = New Font("Segoe UI", 8.5F, FontStyle.Bold),
                linkBrush = New SolidBrush(If(_hovered, Color.FromArgb(29, 78, 216), Color.FromArgb(37, 99, 235)))

                e.Graphics.DrawLine(iconPen, 17, 28, 23, 20)
                e.Graphics.DrawLine(iconPen, 23, 20, 28, 24)
                e.Graphics.DrawLine(iconPen, 28, 24, 35, 14)
                e.Graphics.DrawString(TitleText, titleFont, titleBrush, 44.0F, 12.0F)
                ' The link box starts 70 px from the right edge but never left of x 145.
                e.Graphics.DrawString("Aç  →", linkFont, linkBrush, New RectangleF(Math.Max(145, Width - 70), 12.0F, 56.0F, 24.0F), rightFormat)

                Dim topOffset As Single = 46.0F
                Dim bottomMargin As Single = 8.0F
                ' Rows share the space below the header, clamped to 22–30 px: height 200 gives
                ' (200 - 46 - 8) / 5 = 29.2, while at the 150 minimum 19.2 is raised to 22.
                Dim rowHeight As Single = Math.Max(22.0F, Math.Min(30.0F, (Height - topOffset - bottomMargin) / 5.0F))
                Dim qtyWidth As Single = If(Width < 340, 58.0F, 72.0F)
                Dim amountWidth As Single = If(Width < 340, 70.0F, 88.0F)
                ' Right edge of the name column: width 400 gives 400 - 72 - 88 - 18 = 222, and
                ' width 260 gives 114, raised to 118.
                Dim qtyRight As Single = Math.Max(118.0F, Width - qtyWidth - amountWidth - 18.0F)

                ' Always five rows: items past the fifth are ignored and missing ones show a dash.
                For index As Integer = 0 To 4
                    Dim y As Single = topOffset + index * rowHeight

                    If index < _items.Count Then
                        Dim item = _items(index)
                        Dim name = String.Format(_ci, "{0}.  {1}", index + 1, item.Mehsul)
                        ' Shows up to three decimals with trailing zeros dropped, so 3 prints
                        ' without decimals.
                        Dim quantity = String.Format(_ci, "{0:0.###} ad.", item.Quantity)
                        Dim amount = String.Format(_ci, "{0:N2} ₼", item.Amount)

                        e.Graphics.DrawString(name, rowFont, textBrush, New RectangleF(16, y, qtyRight - 18, rowHeight), leftFormat)
                        e.Graphics.DrawString(quantity, rowFont, textBrush, New RectangleF(qtyRight, y, qtyWidth - 6, rowHeight), rightFormat)
                        e.Graphics.DrawString(amount, amountFont, amountBrush, New RectangleF(Width - amountWidth - 12, y, amountWidth, rowHeight), rightFormat)
                    Else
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
    ''' A click anywhere on the card raises DetailsRequested, after the base Click handlers run.
    ''' </summary>
    Protected Overrides Sub OnClick(e As EventArgs)
        MyBase.OnClick(e)
        RaiseEvent DetailsRequested(Me, EventArgs.Empty)
    End Sub

    Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
        MyBase.OnKeyDown(e)

        ' Enter and Space match a click for keyboard users. TabStop lets Tab reach the card, and
        ' Handled stops further processing of the key.
        If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Space Then
            RaiseEvent DetailsRequested(Me, EventArgs.Empty)
            e.Handled = True
        End If
    End Sub
End Class
