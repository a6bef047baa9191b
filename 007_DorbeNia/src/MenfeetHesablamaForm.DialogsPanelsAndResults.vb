Imports System.Drawing.Drawing2D

''' <summary>
''' Adds only a constructor, so every behaviour comes from MenfeetHesablamaForm; the single
''' difference is that the base is constructed with True, and what that flag changes is decided
''' inside the base class.
''' </summary>
Public Class CariMenfeetHesablamaForm
    Inherits MenfeetHesablamaForm

    Public Sub New()
        MyBase.New(True)
    End Sub

End Class

''' <summary>
''' Entry point for modal messages: each method builds a ModernMenfeetDialog, shows it over the
''' owner, and disposes it when the Using block ends, so callers never hold a dialog reference.
''' </summary>
Friend NotInheritable Class ModernMenfeetMessageBox

    ''' <summary>
    ''' The private constructor keeps the class from being instantiated, so only its Shared methods
    ''' can be used.
    ''' </summary>
    Private Sub New()

    End Sub

    ''' <summary>
    ''' Returns True only when the dialog closes with DialogResult.Yes, which only the primary
    ''' button sets; the secondary button, Escape or any other way of closing gives False.
    ''' </summary>
    Public Shared Function ShowConfirm(owner As IWin32Window, title As String, message As String, yesText As String, noText As String) As Boolean
        Using dialog As New ModernMenfeetDialog(title, message, yesText, noText, True, False)
            Return dialog.ShowDialog(owner) = DialogResult.Yes
        End Using
    End Function

    Public Shared Sub ShowInfo(owner As IWin32Window, title As String, message As String)
        ' With isConfirm False the secondary button is never created, so the empty secondary text
        ' is never shown and "Oldu" is the only button.
        Using dialog As New ModernMenfeetDialog(title, message, "Oldu", "", False, False)
            dialog.ShowDialog(owner)
        End Using
    End Sub

    Public Shared Sub ShowError(owner As IWin32Window, title As String, message As String)
        ' Differs from ShowInfo only in isError True, which turns the accent strip and the primary
        ' button red.
        Using dialog As New ModernMenfeetDialog(title, message, "Oldu", "", False, True)
            dialog.ShowDialog(owner)
        End Using
    End Sub

End Class

Friend Class ModernMenfeetDialog
    Inherits Form

    Private ReadOnly accentColor As Color

    Public Sub New(title As String, message As String, primaryText As String, secondaryText As String, isConfirm As Boolean, isError As Boolean)
        ' Must be set before BuildLayout runs, because the top strip and the primary button both
        ' read it, so the two always share one colour.
        accentColor = If(isError, Color.FromArgb(220, 53, 69), Color.FromArgb(20, 103, 210))

        FormBorderStyle = FormBorderStyle.None
        StartPosition = FormStartPosition.CenterParent
        ShowInTaskbar = False
        Size = New Size(500, 260)
        BackColor = Color.White
        Font = New Font("Segoe UI", 10)
        DoubleBuffered = True

        BuildLayout(title, message, primaryText, secondaryText, isConfirm)
    End Sub

    Private Sub BuildLayout(title As String, message As String, primaryText As String, secondaryText As String, isConfirm As Boolean)
        ' Rows from top to bottom are accent strip, title, message and buttons; with the 260-pixel
        ' borderless height and 18 pixels of padding above and below, the message row gets 260 -
        ' 36 - 8 - 42 - 54 = 120 pixels.
        Dim layoutPanel As New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 1,
            .RowCount = 4,
            .Padding = New Padding(24, 18, 24, 18),
            .BackColor = Color.White
        }
        layoutPanel.RowStyles.Add(New RowStyle(SizeType.Absolute, 8))
        layoutPanel.RowStyles.Add(New RowStyle(SizeType.Absolute, 42))
        layoutPanel.RowStyles.Add(New RowStyle(SizeType.Percent, 100))
        layoutPanel.RowStyles.Add(New RowStyle(SizeType.Absolute, 54))
        Controls.Add(layoutPanel)

        Dim topAccent As New Panel() With {
            .Dock = DockStyle.Fill,
            .BackColor = accentColor,
            .Margin = New Padding(0)
        }
        layoutPanel.Controls.Add(topAccent, 0, 0)

        Dim titleLabel As New Label() With {
            .Dock = DockStyle.Fill,
            .Text = title,
            .Font = New Font("Segoe UI", 15, FontStyle.Bold),
            .ForeColor = Color.FromArgb(32, 39, 46),
            .TextAlign = ContentAlignment.MiddleLeft
        }
        layoutPanel.Controls.Add(titleLabel, 0, 1)

        Dim messageLabel As New Label() With {
            .Dock = DockStyle.Fill,
            .Text = message,
            .Font = New Font("Segoe UI", 10.75F, FontStyle.Regular),
            .ForeColor = Color.FromArgb(66, 77, 87),
            .TextAlign = ContentAlignment.TopLeft,
            .Padding = New Padding(0, 10, 0, 0)
        }
        layoutPanel.Controls.Add(messageLabel, 0, 2)

        ' A right-to-left flow puts the first control added at the right edge, so the primary
        ' button is rightmost and the secondary button sits to its left.
        Dim buttons As New FlowLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .FlowDirection = FlowDirection.RightToLeft,
            .WrapContents = False,
            .BackColor = Color.White,
            .Padding = New Padding(0, 10, 0, 0)
        }
        layoutPanel.Controls.Add(buttons, 0, 3)

        Dim primaryButton As New Button() With {
            .Text = primaryText,
            .DialogResult = If(isConfirm, DialogResult.Yes, DialogResult.OK)
        }
        StyleButton(primaryButton, accentColor, Color.White)
        buttons.Controls.Add(primaryButton)
        ' Enter always triggers the primary button.
        AcceptButton = primaryButton

        If isConfirm Then
            Dim secondaryButton As New Button() With {
                .Text = secondaryText,
                .DialogResult = DialogResult.No
            }
            StyleButton(secondaryButton, Color.FromArgb(232, 236, 240), Color.FromArgb(48, 57, 66))
            buttons.Controls.Add(secondaryButton)
            ' In a confirm dialog Escape maps to No, which matches what the secondary button
            ' returns.
            CancelButton = secondaryButton
        Else
            ' A message dialog has only one button, so Escape and Enter both close it through the
            ' primary button.
            CancelButton = primaryButton
        End If
    End Sub

    ''' <summary>
    ''' The left margin of 8 spaces neighbouring buttons in the right-to-left flow; all buttons get
    ''' the same fixed 104 x 36 size.
    ''' </summary>
    Private Shared Sub StyleButton(button As Button, buttonBackColor As Color, buttonForeColor As Color)
        button.Width = 104
        button.Height = 36
        button.Margin = New Padding(8, 0, 0, 0)
        button.FlatStyle = FlatStyle.Flat
        button.FlatAppearance.BorderSize = 0
        button.BackColor = buttonBackColor
        button.ForeColor = buttonForeColor
        button.Font = New Font("Segoe UI", 9.75F, FontStyle.Bold)
        button.Cursor = Cursors.Hand
    End Sub

    Protected Overrides Sub OnResize(e As EventArgs)
        MyBase.OnResize(e)
        ' The window region is rebuilt on every resize so the rounded clipping follows the new
        ' size; a radius of 14 means each corner arc is cut from a 28-pixel square.
        Using path As GraphicsPath = CreateRoundedPath(New Rectangle(0, 0, Width, Height), 14)
            Region = New Region(path)
        End Using
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
        ' The rectangle is shrunk by one pixel so that the pen's right and bottom edges fall
        ' inside the clipped region and stay visible.
        Using path As GraphicsPath = CreateRoundedPath(New Rectangle(0, 0, Width - 1, Height - 1), 14)
            Using pen As New Pen(Color.FromArgb(210, 218, 226))
                e.Graphics.DrawPath(pen, path)
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Adds four 90-degree arcs clockwise from the top-left corner (start angle 180); CloseFigure
    ''' joins them with straight edges. For a 500 x 260 form the top-right arc box starts at x = 500
    ''' - 28 = 472. The rectangle should be at least one diameter wide and tall.
    ''' </summary>
    Private Shared Function CreateRoundedPath(rectangle As Rectangle, radius As Integer) As GraphicsPath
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

Friend Class GradientPanel
    Inherits Panel

    ''' <summary>
    ''' These are plain auto-properties and do not invalidate the panel, so a change made after it
    ''' is shown appears only on the next repaint.
    ''' </summary>
    Public Property StartColor As Color = Color.FromArgb(25, 118, 210)
    Public Property EndColor As Color = Color.FromArgb(0, 150, 136)

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        ' The gradient is painted before the base OnPaint, so anything the base draws ends up on
        ' top of the fill.
        Using brush As New LinearGradientBrush(ClientRectangle, StartColor, EndColor, LinearGradientMode.Horizontal)
            e.Graphics.FillRectangle(brush, ClientRectangle)
        End Using
        MyBase.OnPaint(e)
    End Sub

End Class

''' <summary>
''' A metric tile: a small title, a large value, a 4-pixel accent bar on the left and a thin divider
''' on the right.
''' </summary>
Friend Class MetricStripItem
    Inherits Panel

    Private ReadOnly accentColor As Color
    Private ReadOnly titleLabel As New Label()
    Private ReadOnly valueLabel As New Label()

    Public Sub New(title As String, accentColor As Color)
        ' The parameter shadows the field, which is why Me is needed here.
        Me.accentColor = accentColor
        Dock = DockStyle.Fill
        BackColor = Color.White
        Margin = New Padding(0)

        titleLabel.Text = title
        titleLabel.Font = New Font("Segoe UI", 9, FontStyle.Bold)
        titleLabel.ForeColor = Color.FromArgb(84, 99, 112)
        titleLabel.AutoSize = False

        ' Shows "0" until SetValue is called.
        valueLabel.Text = "0"
        valueLabel.Font = New Font("Segoe UI", 17, FontStyle.Bold)
        valueLabel.ForeColor = Color.FromArgb(32, 39, 46)
        valueLabel.AutoSize = False
        ' AutoEllipsis shortens long values with an ellipsis inside the fixed label width instead
        ' of clipping them silently.
        valueLabel.AutoEllipsis = True

        Controls.Add(titleLabel)
        Controls.Add(valueLabel)
        LayoutLabels()
    End Sub

    Public Sub SetValue(value As String)
        valueLabel.Text = value
    End Sub

    Protected Overrides Sub OnResize(e As EventArgs)
        MyBase.OnResize(e)
        LayoutLabels()
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        Using brush As New SolidBrush(accentColor)
            e.Graphics.FillRectangle(brush, 0, 0, 4, Height)
        End Using
        Using pen As New Pen(Color.FromArgb(230, 235, 240))
            ' The divider is inset 12 pixels from the top and bottom and drawn at the last pixel
            ' column.
            e.Graphics.DrawLine(pen, Width - 1, 12, Width - 1, Height - 12)
        End Using
    End Sub

    ''' <summary>
    ''' Positions the labels by hand and runs from both the constructor and OnResize. For a
    ''' 200-pixel-wide tile the labels span x 16 to 192, which is clear of the 4-pixel bar and the
    ''' divider at x 199. The width never drops below 40.
    ''' </summary>
    Private Sub LayoutLabels()
        Dim labelLeft As Integer = 16
        Dim labelWidth As Integer = Math.Max(40, Me.Width - 24)
        titleLabel.SetBounds(labelLeft, 12, labelWidth, 20)
        valueLabel.SetBounds(labelLeft, 34, labelWidth, 30)
    End Sub

End Class

Public Class MenfeetHesablamaResult
    Public Property Rows As DataTable
    Public Property SalesTotal As Decimal
    Public Property PurchaseTotal As Decimal
    Public Property ProfitTotal As Decimal
    Public Property ProfitPercent As Decimal
    Public Property SoldQuantity As Decimal
    Public Property RowCount As Integer
    ''' <summary>
    ''' Not initialised here, so it stays Nothing unless the code filling the result assigns a list.
    ''' </summary>
    Public Property PriceWarnings As List(Of MenfeetPriceWarning)
    Public Property WarningImpactTotal As Decimal
    Public Property WarningImpactPercent As Decimal
    Public Property TopProfitProductCount As Integer
    Public Property WeakProfitProductCount As Integer
    Public Property ReturnRowCount As Integer
    Public Property ReturnTotal As Decimal
End Class

Public Class MenfeetPriceWarning
    Public Property Tarix As Date
    Public Property IdMal As Integer
    Public Property IdQaimetipi As Integer
    Public Property Mehsul As String
    Public Property Barkod As String
    Public Property SatisQiymeti As Decimal
    Public Property AlisQiymeti As Decimal
    Public Property StokAlisQiymeti As Decimal
    Public Property Miqdar As Decimal
    Public Property TesirMeblegi As Decimal
    Public Property Status As String
End Class

''' <summary>
''' Counts from one purchase-price update, which Message turns into user-facing text.
''' </summary>
Public Class MenfeetPriceUpdateResult
    Public Property UpdatedRows As Integer
    Public Property ChangedProducts As Integer
    Public Property UnchangedProducts As Integer
    Public Property NotFoundRows As Integer

    Public ReadOnly Property Message As String
        Get
            ' Only the case of zero updates with at least one unchanged product gets the dedicated
            ' text; every other combination uses the counts. For example, 0 updated with 0
            ' unchanged still produces the formatted sentence with zeros.
            If UpdatedRows = 0 AndAlso UnchangedProducts > 0 Then
                Return "Yenilənəcək sətir tapılmadı. " &
                       "Stok kartında alış qiyməti eyni olan məhsullar dəyişmədi."
            End If

            ' The placeholders {0} to {3} take UpdatedRows, ChangedProducts, UnchangedProducts and
            ' NotFoundRows, in that order.
            Return String.Format(
                "{0} satış sətri yeniləndi. {1} məhsul dəyişdi, {2} məhsul dəyişmədi. Uyğun satış sətri tapılmayan qeyd: {3}.",
                UpdatedRows,
                ChangedProducts,
                UnchangedProducts,
                NotFoundRows)
        End Get
    End Property
End Class
