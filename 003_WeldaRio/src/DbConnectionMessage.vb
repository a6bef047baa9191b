Imports System.Drawing.Drawing2D
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Runtime.InteropServices

''' <summary>
''' Borderless, always-on-top message window built entirely in code. A two-column table holds a
''' drawn icon on the left and the title and body on the right, with a full-width bottom row for the
''' OK button. A GDI region gives the window rounded corners, and dragging its surface moves it.
''' </summary>
Public Class DbConnectionMessage

    ''' <summary>
    ''' kind chooses the icon: Warning draws the red triangle and any other value draws the green
    ''' check. showOk only toggles the button's Visible flag, so with False the window shows no
    ''' close control of its own.
    ''' </summary>
    Public Sub New(title As String, body As String, showOk As Boolean, kind As IconKind)
        '──────── Ümumi form ─────────
        FormBorderStyle = FormBorderStyle.None
        StartPosition = FormStartPosition.CenterScreen
        BackColor = Color.FromArgb(245, 245, 245)   ' açıq boz
        Size = New Size(820, 380)
        TopMost = True
        ShowInTaskbar = False
        DoubleBuffered = True
        ' Size must already be set, because the region is cut from the current Width and Height; a
        ' later resize would not reshape the window.
        Dim hRgn As IntPtr = CreateRoundRectRgn(0, 0, Width, Height, 22, 22)
        Region = Region.FromHrgn(hRgn)
        DeleteObject(hRgn)

        '──────── Əsas ölçülü panel (ağ damka üçün) ─────────
        _contentPanel = New Panel() With {
            .Dock = DockStyle.Fill,
            .BackColor = Color.White,
            .Padding = New Padding(30)
        }
        ' The white panel fills the grey form, and its 30-px padding insets the table from every
        ' edge.
        Controls.Add(_contentPanel)

        '──────── TableLayoutPanel – sol ikon, sağ mətn ─────────
        Dim tbl As New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 2,
            .RowCount = 2,
            .BackColor = Color.Transparent
        }
        ' Column 0 is a fixed 190 px for the 120-px icon and column 1 takes the rest: 820 minus 60
        ' padding is 760, and 760 minus 190 leaves 570 px for the text.
        tbl.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 190))
        tbl.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100))
        ' Row 1 is a fixed 90 px for the button host, so row 0 gets 380 − 60 − 90 = 230 px.
        tbl.RowStyles.Add(New RowStyle(SizeType.Percent, 100))
        tbl.RowStyles.Add(New RowStyle(SizeType.Absolute, 90))
        _contentPanel.Controls.Add(tbl)

        '──────── Sol xana: System.Drawing ilə çəkilən ikon ─────────
        _iconBox = New PictureBox() With {
            .SizeMode = PictureBoxSizeMode.CenterImage,
            .Dock = DockStyle.Fill
        }
        ' Both icons are drawn at 120 px, and CenterImage shows them unscaled in the centre of the
        ' cell.
        _iconBox.Image = If(kind = IconKind.Warning, CreateWarningIcon(120), CreateOkIcon(120))
        tbl.Controls.Add(_iconBox, 0, 0)

        '──────── Sağ xana: başlıq + gövdə ─────────
        Dim pnlRight As New Panel() With {.Dock = DockStyle.Fill, .BackColor = Color.Transparent}
        tbl.Controls.Add(pnlRight, 1, 0)

        _lblTitle = New Label() With {
            .Text = title,
            .ForeColor = Color.Black,
            .Font = New Font("Segoe UI", 34, FontStyle.Bold),
            .AutoSize = False,
            .Dock = DockStyle.Top,
            .Height = 90,
            .TextAlign = ContentAlignment.MiddleLeft
        }
        ' The title keeps a fixed 90-px strip with AutoSize off, so long titles are clipped rather
        ' than growing the strip.
        pnlRight.Controls.Add(_lblTitle)

        ' With AutoSize off, the body label wraps words to its width and cuts off anything taller
        ' than the space left.
        _lblBody = New Label() With {
            .Text = body,
            .ForeColor = Color.FromArgb(30, 30, 30),
            .Font = New Font("Segoe UI", 22, FontStyle.Regular),
            .AutoSize = False,
            .Dock = DockStyle.Fill,
            .TextAlign = ContentAlignment.TopLeft
        }
        pnlRight.Controls.Add(_lblBody)

        '──────── OK düyməsi ─────────
        _btnOk = New Button() With {
            .Text = "OK",
            .Width = 200,
            .Height = 55,
            .BackColor = Color.FromArgb(240, 240, 240),
            .ForeColor = Color.Black,
            .FlatStyle = FlatStyle.Flat,
            .Visible = showOk
        }
        _btnOk.FlatAppearance.BorderColor = Color.FromArgb(200, 200, 200)
        _btnOk.FlatAppearance.BorderSize = 1
        ' CloseMe calls Close without setting DialogResult.
        AddHandler _btnOk.Click, AddressOf CloseMe
        Dim pnlButtonHost As New Panel() With {.Dock = DockStyle.Fill, .BackColor = Color.Transparent}
        tbl.Controls.Add(pnlButtonHost, 0, 1)
        ' Spanning both columns lets the button centre on the full table width rather than under
        ' the icon.
        tbl.SetColumnSpan(pnlButtonHost, 2)

        ' Centring uses integer division. For a host 760 × 90, Left = (760 − 200) \ 2 = 280 and
        ' Top = (90 − 55) \ 2 = 17.
        _btnOk.Left = (pnlButtonHost.Width - _btnOk.Width) \ 2
        _btnOk.Top = (pnlButtonHost.Height - _btnOk.Height) \ 2
        _btnOk.Anchor = AnchorStyles.None

        pnlButtonHost.Controls.Add(_btnOk)
        ' The host gets its real size only after the table lays it out, so the Resize handler
        ' re-centres the button each time the host's size changes.
        AddHandler pnlButtonHost.Resize,
            Sub()
                _btnOk.Left = (pnlButtonHost.Width - _btnOk.Width) \ 2
                _btnOk.Top = (pnlButtonHost.Height - _btnOk.Height) \ 2
            End Sub

        '──────── Drag hərəkəti üçün ─────────
        AddHandler MouseDown, AddressOf DragMove
        ' A MouseDown goes to the control under the cursor, not to the form, so each visible
        ' surface needs its own handler; the icon and the button are not wired and do not start a
        ' drag.
        AddHandler _contentPanel.MouseDown, AddressOf DragMove
        AddHandler pnlRight.MouseDown, AddressOf DragMove
        AddHandler _lblTitle.MouseDown, AddressOf DragMove
        AddHandler _lblBody.MouseDown, AddressOf DragMove

    End Sub

    Private Sub CloseMe(s As Object, e As EventArgs)
        Close()
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        Using pen As New Pen(Color.FromArgb(210, 210, 210), 2) ' Açıq boz sərhəd
            ' The rectangle is inset by 1 px so the 2-px pen is not half clipped at the window
            ' edge.
            Dim r As New Rectangle(1, 1, Width - 2, Height - 2)
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            DrawRoundedRect(e.Graphics, pen, r, 22)
        End Using
    End Sub

    ''' <summary>
    ''' Four quarter arcs go clockwise from the top-left, starting at 180, 270, 0 and 90 degrees and
    ''' each sweeping 90. Each arc's box is d = 2 × radius, so radius 22 gives 44-px squares, and r
    ''' must be at least d wide and high.
    ''' </summary>
    Private Shared Sub DrawRoundedRect(g As Graphics, p As Pen, r As Rectangle, radius As Integer)
        Dim d = radius * 2
        Using path As New GraphicsPath()
            path.AddArc(r.X, r.Y, d, d, 180, 90)
            path.AddArc(r.Right - d, r.Y, d, d, 270, 90)
            path.AddArc(r.Right - d, r.Bottom - d, d, d, 0, 90)
            path.AddArc(r.X, r.Bottom - d, d, d, 90, 90)
            path.CloseFigure()
            g.DrawPath(p, path)
        End Using
    End Sub

#Region "Helpers"
    Private Shared Function CreateWarningIcon(size As Integer) As Bitmap
        Dim bmp As New Bitmap(size, size)
        Using g = Graphics.FromImage(bmp)
            g.SmoothingMode = SmoothingMode.AntiAlias
            ' Clearing to Transparent leaves the area outside the triangle see-through on the
            ' panel.
            g.Clear(Color.Transparent)

            ' Qırmızı üçbucaq
            Dim w = CSng(size)
            ' Points are fractions of size. At 120 px the vertices are (60, 8.4), (111.6, 108) and
            ' (8.4, 108).
            Dim pts = New PointF() {
                New PointF(w * 0.5F, w * 0.07F),
                New PointF(w * 0.93F, w * 0.9F),
                New PointF(w * 0.07F, w * 0.9F)
            }
            Using br As New SolidBrush(Color.FromArgb(230, 30, 30))
                g.FillPolygon(br, pts)
            End Using

            ' Ağ '!' – daha qalın və uzun
            Using br As New SolidBrush(Color.White)
                ' Nöqtəli hissə
                Dim rectBarHeight = w * 0.45F   ' Uzunluq
                Dim rectBarWidth = w * 0.1F    ' Qalınlıq
                Dim barX = (w - rectBarWidth) / 2
                Dim barY = w * 0.28F            ' yuxarı
                ' At 120 px the bar is 12 wide at x = 54 and runs from y = 33.6 to 87.6.
                g.FillRectangle(br, barX, barY, rectBarWidth, rectBarHeight)

                ' Alt dairə
                Dim dotDiam = w * 0.11F
                Dim dotX = (w - dotDiam) / 2
                Dim dotY = w * 0.77F
                ' The dot is 13.2 px across at y = 92.4, so it ends at 105.6, just above the
                ' triangle base at 108.
                g.FillEllipse(br, dotX, dotY, dotDiam, dotDiam)
            End Using
        End Using
        Return bmp
    End Function
    Private Shared Function CreateOkIcon(size As Integer) As Bitmap
        Dim bmp As New Bitmap(size, size)
        Using g = Graphics.FromImage(bmp)
            g.SmoothingMode = SmoothingMode.AntiAlias
            g.Clear(Color.Transparent)

            ' Yaşıl dairə
            Using br As New SolidBrush(Color.FromArgb(0, 170, 90))
                ' The circle fills the whole bitmap, and the corners stay transparent.
                g.FillEllipse(br, 0, 0, size, size)
            End Using

            ' Ağ “✓”
            Using pen As New Pen(Color.White, Math.Max(4, size \ 14))
                Dim p1 = New PointF(size * 0.28F, size * 0.55F)
                Dim p2 = New PointF(size * 0.44F, size * 0.7F)
                Dim p3 = New PointF(size * 0.75F, size * 0.32F)
                ' The stroke width is Max(4, size \ 14), which is 8 at 120 px. The tick runs
                ' (33.6, 66) → (52.8, 84) → (90, 38.4).
                g.DrawLines(pen, {p1, p2, p3})
            End Using
        End Using
        Return bmp
    End Function

    ''' <summary>
    ''' ReleaseCapture frees the mouse capture the clicked control took. Sending WM_NCLBUTTONDOWN
    ''' with HTCAPTION then makes Windows treat the press as a title-bar press and run its own move
    ''' loop. Only the left button starts a drag.
    ''' </summary>
    Private Sub DragMove(sender As Object, e As MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ReleaseCapture()
            SendMessage(Handle, WM_NCLBUTTONDOWN, HTCAPTION, 0)
        End If
    End Sub

    ''' <summary>
    ''' The returned region handle is passed to Region.FromHrgn in the constructor.
    ''' </summary>
    <DllImport("Gdi32.dll")>
    Private Shared Function CreateRoundRectRgn(
            left As Integer, top As Integer, right As Integer, bottom As Integer, width As Integer, height As Integer
        ) As IntPtr
    End Function

    <DllImport("Gdi32.dll")>
    Private Shared Function DeleteObject(hObject As IntPtr) As Boolean
    End Function
#End Region

#Region "Enum + P/Invoke"
    Public Enum IconKind
        Warning
        Ok
    End Enum

    ''' <summary>
    ''' These are the Win32 non-client left-button-down message and the caption hit-test code.
    ''' </summary>
    Public Const WM_NCLBUTTONDOWN As Integer = &HA1
    Public Const HTCAPTION As Integer = &H2

    ''' <summary>
    ''' The hit-test code rides in wParam, and lParam is sent as 0.
    ''' </summary>
    <DllImport("User32.dll")>
    Public Shared Function SendMessage(hWnd As IntPtr,
                                       Msg As Integer,
                                       wParam As Integer,
                                       lParam As Integer) As Integer
    End Function

    <DllImport("User32.dll")>
    Public Shared Function ReleaseCapture() As Boolean
    End Function
#End Region

End Class
