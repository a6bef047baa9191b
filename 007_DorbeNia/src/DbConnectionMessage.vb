Option Strict On
Option Explicit On

Imports System.Runtime.InteropServices
Imports System.Drawing.Drawing2D

''' <summary>
''' Borderless, always-on-top dialog with a rounded outline. The constructor builds a two-column
''' layout with a drawn icon, title and body text and an optional OK button. Left-button presses on
''' the background or labels drag the window by simulating a caption click.
''' </summary>
Public Class DbConnectionMessage
    Inherits Form

    Private ReadOnly _iconBox As PictureBox
    Private ReadOnly _lblTitle As Label
    Private ReadOnly _lblBody As Label
    Private ReadOnly _btnOk As Button
    Private ReadOnly _contentPanel As Panel

    ''' <summary>
    ''' kind picks the icon and showOk only shows or hides the button. When showOk is False nothing
    ''' in this class closes the form, so the caller must.
    ''' </summary>
    Public Sub New(title As String, body As String, showOk As Boolean, kind As IconKind)

        FormBorderStyle = FormBorderStyle.None
        StartPosition = FormStartPosition.CenterScreen
        BackColor = Color.FromArgb(245, 245, 245)
        Size = New Size(820, 380)
        TopMost = True
        ShowInTaskbar = False

        DoubleBuffered = True
        ' The region is cut once from the size set above, so it must come after Size. Corners are
        ' rounded with a 22 px ellipse, and nothing outside the region is drawn or receives the
        ' mouse.
        Dim hRgn = CreateRoundRectRgn(0, 0, Width, Height, 22, 22)
        Region = Region.FromHrgn(hRgn)
        DeleteObject(hRgn)

        _contentPanel = New Panel() With {
            .Dock = DockStyle.Fill,
            .BackColor = Color.White,
            .Padding = New Padding(30)
        }
        Controls.Add(_contentPanel)

        ' The panel covers the whole form, so the grey outline is drawn on the panel.
        AddHandler _contentPanel.Paint, Sub(s As Object, pe As PaintEventArgs)
            Using p As New Pen(Color.FromArgb(210, 210, 210), 2)
                pe.Graphics.SmoothingMode = SmoothingMode.AntiAlias
                DrawRoundedRect(pe.Graphics, p, New Rectangle(1, 1, _contentPanel.Width - 2, _contentPanel.Height - 2), 22)
            End Using
        End Sub

        ' The left column is a fixed 190 px for the icon and the right column takes the rest. The
        ' second row is a fixed 90 px strip for the button, spanning both columns.
        Dim tl = New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 2,
            .RowCount = 2,
            .BackColor = Color.Transparent
        }
        With tl
            .ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 190))
            .ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100))
            .RowStyles.Add(New RowStyle(SizeType.Percent, 100))
            .RowStyles.Add(New RowStyle(SizeType.Absolute, 90))
        End With
        _contentPanel.Controls.Add(tl)

        ' Any kind other than Warning gets the check icon. Both bitmaps are 120 px square and are
        ' centred unscaled in the cell.
        _iconBox = New PictureBox() With {
            .SizeMode = PictureBoxSizeMode.CenterImage,
            .Dock = DockStyle.Fill,
            .Image = If(kind <> IconKind.Warning, CreateOkIcon(120), CreateWarningIcon(120))
        }
        tl.Controls.Add(_iconBox, 0, 0)

        Dim right = New Panel() With {
            .Dock = DockStyle.Fill,
            .BackColor = Color.Transparent
        }
        tl.Controls.Add(right, 1, 0)

        _lblTitle = New Label() With {
            .Text = title,
            .ForeColor = Color.Black,
            .Font = New Font("Segoe UI", 34, FontStyle.Bold),
            .AutoSize = False,
            .Dock = DockStyle.Top,
            .Height = 90,
            .TextAlign = ContentAlignment.MiddleLeft
        }
        right.Controls.Add(_lblTitle)

        _lblBody = New Label() With {
            .Text = body,
            .ForeColor = Color.FromArgb(30, 30, 30),
            .Font = New Font("Segoe UI", 22, FontStyle.Regular),
            .AutoSize = False,
            .Dock = DockStyle.Fill,
            .TextAlign = ContentAlignment.TopLeft
        }
        right.Controls.Add(_lblBody)

        ' Visible follows showOk, and Click closes the form through CloseMe.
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
        AddHandler _btnOk.Click, AddressOf CloseMe

        Dim btnPanel = New Panel() With {
            .Dock = DockStyle.Fill,
            .BackColor = Color.Transparent
        }
        tl.Controls.Add(btnPanel, 0, 1)
        tl.SetColumnSpan(btnPanel, 2)

        ' Centres the button in whatever size the panel has now. The Resize handler below repeats
        ' this whenever the table resizes the panel, so a 90 px strip gives a top of (90 - 55) \ 2
        ' = 17.
        _btnOk.Left = (btnPanel.Width - _btnOk.Width) \ 2
        _btnOk.Top = (btnPanel.Height - _btnOk.Height) \ 2
        _btnOk.Anchor = AnchorStyles.None
        btnPanel.Controls.Add(_btnOk)

        AddHandler btnPanel.Resize, Sub()
            _btnOk.Left = (btnPanel.Width - _btnOk.Width) \ 2
            _btnOk.Top = (btnPanel.Height - _btnOk.Height) \ 2
        End Sub

        ' Dragging is wired to the form, the content panel, the right panel and both labels, but
        ' not to the icon, table or button, so pressing those does not move the window.
        AddHandler MouseDown, AddressOf DragMove
        AddHandler _contentPanel.MouseDown, AddressOf DragMove
        AddHandler right.MouseDown, AddressOf DragMove
        AddHandler _lblTitle.MouseDown, AddressOf DragMove
        AddHandler _lblBody.MouseDown, AddressOf DragMove
    End Sub

    Private Sub CloseMe(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        ' Draws the grey outline. The rectangle is inset 1 px so the 2 px pen stays inside the
        ' clipped window.
        Using p As New Pen(Color.FromArgb(210, 210, 210), 2)
            Dim rect As New Rectangle(1, 1, Width - 2, Height - 2)
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            DrawRoundedRect(e.Graphics, p, rect, 22)
        End Using
    End Sub

    ''' <summary>
    ''' Builds a closed path of four quarter arcs of diameter 2 × radius, clockwise from the
    ''' top-left corner. Consecutive arcs are joined by straight edges, and CloseFigure closes the
    ''' left side.
    ''' </summary>
    Private Shared Sub DrawRoundedRect(ByVal g As Graphics, ByVal p As Pen, ByVal r As Rectangle, ByVal radius As Integer)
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

    ''' <summary>
    ''' Returns a new bitmap the caller owns. For size 120 the triangle spans (60, 8.4), (111.6,
    ''' 108) and (8.4, 108), the white bar is 12 × 54 px at (54, 33.6), and the dot is 13.2 px wide
    ''' at y 92.4, ending at 105.6, above the 108 base.
    ''' </summary>
    Private Shared Function CreateWarningIcon(size As Integer) As Bitmap
        Dim bmp As New Bitmap(size, size)
        Using g As Graphics = Graphics.FromImage(bmp)
            g.SmoothingMode = SmoothingMode.AntiAlias
            ' Transparent background, so only the shape shows over the white panel.
            g.Clear(Color.Transparent)

            Dim s = CSng(size)
            Dim pts() As PointF = {
                New PointF(s * 0.5F, s * 0.07F),
                New PointF(s * 0.93F, s * 0.9F),
                New PointF(s * 0.07F, s * 0.9F)
            }

            Using fill As New SolidBrush(Color.FromArgb(230, 30, 30))
                g.FillPolygon(fill, pts)
            End Using

            Using w As New SolidBrush(Color.White)
                Dim barW = s * 0.1F
                Dim barH = s * 0.45F
                Dim bx = (s - barW) / 2
                Dim by = s * 0.28F
                g.FillRectangle(w, bx, by, barW, barH)

                Dim dotD = s * 0.11F
                Dim dx = (s - dotD) / 2
                Dim dy = s * 0.77F
                g.FillEllipse(w, dx, dy, dotD, dotD)
            End Using
        End Using
        Return bmp
    End Function

    ''' <summary>
    ''' Returns a new bitmap the caller owns: a filled circle with a white check mark through (33.6,
    ''' 66), (52.8, 84) and (90, 38.4) at size 120. The pen is size \ 14 px wide but at least 4, so
    ''' 8 px at size 120.
    ''' </summary>
    Private Shared Function CreateOkIcon(size As Integer) As Bitmap
        Dim bmp As New Bitmap(size, size)
        Using g As Graphics = Graphics.FromImage(bmp)
            g.SmoothingMode = SmoothingMode.AntiAlias
            g.Clear(Color.Transparent)

            Using fill As New SolidBrush(Color.FromArgb(0, 170, 90))
                g.FillEllipse(fill, 0, 0, size, size)
            End Using

            Using pen As New Pen(Color.White, CSng(Math.Max(4, size \ 14)))
                Dim p1 As New PointF(size * 0.28F, size * 0.55F)
                Dim p2 As New PointF(size * 0.44F, size * 0.7F)
                Dim p3 As New PointF(size * 0.75F, size * 0.32F)
                g.DrawLines(pen, {p1, p2, p3})
            End Using
        End Using
        Return bmp
    End Function

    Public Enum IconKind
        Warning
        Ok
    End Enum

    ''' <summary>
    ''' ReleaseCapture ends the mouse capture that the press gave the clicked control.
    ''' WM_NCLBUTTONDOWN with HTCAPTION then makes Windows treat the press as a title-bar click and
    ''' run its own move loop, which a borderless form otherwise lacks. Only the left button starts
    ''' a drag.
    ''' </summary>
    Private Sub DragMove(ByVal sender As Object, ByVal e As MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ReleaseCapture()
            SendMessage(Me.Handle, WM_NCLBUTTONDOWN, HTCAPTION, 0)
        End If
    End Sub

    ' ---------- helpers ----------
    <DllImport("Gdi32.dll", EntryPoint:="CreateRoundRectRgn")>
    Private Shared Function CreateRoundRectRgn(left As Integer, top As Integer, right As Integer, bottom As Integer, width As Integer, height As Integer) As IntPtr
    End Function

    <DllImport("Gdi32.dll", EntryPoint:="DeleteObject")>
    Private Shared Function DeleteObject(hObject As IntPtr) As Boolean
    End Function

    <DllImport("User32.dll")>
    Public Shared Function ReleaseCapture() As Boolean
    End Function

    <DllImport("User32.dll")>
    Public Shared Function SendMessage(hWnd As IntPtr, Msg As Integer, wParam As Integer, lParam As Integer) As Integer
    End Function

    ''' <summary>
    ''' The Win32 message and hit-test code that DragMove sends.
    ''' </summary>
    Public Const WM_NCLBUTTONDOWN As Integer = &HA1
    Public Const HTCAPTION As Integer = &H2
End Class
