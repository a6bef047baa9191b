Imports System.Runtime.InteropServices
Imports System.Net.Http

''' <summary>
''' CustomMessageError is a borderless, always-on-top modal box that sizes itself to its wrapped
''' message. It also holds the shared User32 imports that the two nested payment windows call to let
''' the user drag them.
''' </summary>
Public Class CustomMessageError

    ' Formu hərəkət etdirmək üçün API import
    Public Const WM_NCLBUTTONDOWN As Integer = &HA1
    ''' <summary>
    ''' Sending WM_NCLBUTTONDOWN with the HTCAPTION hit-test code makes Windows treat a press on the
    ''' client area as a press on a title bar, which starts the native window-move loop. All three
    ''' windows here rely on this because they have no border.
    ''' </summary>
    Public Const HTCAPTION As Integer = 2
    <DllImport("User32.dll")>
    Public Shared Function ReleaseCapture() As Boolean

    End Function
    <DllImport("User32.dll")>
    Public Shared Function SendMessage(hWnd As IntPtr, Msg As Integer, wParam As Integer, lParam As Integer) As Integer

    End Function

    ''' <summary>
    ''' The order of steps matters. The controls must exist, and the label must hold its text,
    ''' before any sizing is done. AutoSize with MaximumSize width 350 and height 0 wraps the text
    ''' and grows the label downward, and Bottom is read from that result. Example: a label ending
    ''' at Bottom 71 gives a client height of 71 + 20 + 40 + 20 = 151 and places OK at x (400 - 100)
    ''' \ 2 = 150, y 91.
    ''' </summary>
    Public Sub New(message As String)
        InitializeComponents()
        lblMessage.Text = message
        ' Form ölçüsü mətnə uyğun dəyişir
        Me.ClientSize = New Size(400, lblMessage.Bottom + 20 + btnOK.Height + 20)

        ' Button-ı mərkəzləyirik
        btnOK.Location = New Point((Me.ClientSize.Width - btnOK.Width) \ 2, lblMessage.Bottom + 20)
        ' The X button is re-anchored against the final client width so it stays 10 pixels from
        ' the right edge after the resize.
        btnClose.Location = New Point(Me.ClientSize.Width - btnClose.Width - 10, 10)
    End Sub

    Private Sub InitializeComponents()
        ' Sadə panel
        Me.Size = New Size(400, 200)
        Me.FormBorderStyle = FormBorderStyle.None
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.BackColor = Color.FromArgb(45, 45, 48)
        Me.ShowInTaskbar = False
        Me.TopMost = True
        ' Bağla düyməsi
        btnClose = New Button()
        btnClose.Size = New Size(30, 30)
        btnClose.Location = New Point(Me.Width - 40, 10) ' sağ üst
        btnClose.Text = "X"
        btnClose.ForeColor = Color.White
        btnClose.FlatStyle = FlatStyle.Flat
        btnClose.FlatAppearance.BorderSize = 0
        btnClose.BackColor = Color.FromArgb(45, 45, 48)
        AddHandler btnClose.Click, Sub() Me.Close()
        Me.Controls.Add(btnClose)

        ' Mesaj yazısı
        lblMessage = New Label()
        lblMessage.AutoSize = True
        lblMessage.MaximumSize = New Size(350, 0)
        lblMessage.Location = New Point(25, 50)
        lblMessage.ForeColor = Color.White
        lblMessage.Font = New Font("Segoe UI", 12, FontStyle.Regular)
        lblMessage.TextAlign = ContentAlignment.MiddleCenter
        Me.Controls.Add(lblMessage)

        ' OK button
        btnOK = New Button()
        btnOK.Size = New Size(100, 40)
        btnOK.Text = "Ok"
        btnOK.BackColor = Color.FromArgb(0, 122, 204)
        btnOK.ForeColor = Color.White
        btnOK.FlatStyle = FlatStyle.Flat
        btnOK.FlatAppearance.BorderSize = 0
        btnOK.Cursor = Cursors.Hand
        AddHandler btnOK.Click, Sub() Me.Close()
        Me.Controls.Add(btnOK)
        ' Panelin API ilə hərəkət etməsi
        AddHandler Me.MouseDown, AddressOf Form_MouseDown

    End Sub
    ''' <summary>
    ''' Only presses on the bare form surface arrive here, because clicks on the label or buttons go
    ''' to those controls. ReleaseCapture drops the mouse capture the press took before SendMessage
    ''' starts the move loop.
    ''' </summary>
    Private Sub Form_MouseDown(sender As Object, e As MouseEventArgs)
        If e.Button = MouseButtons.Left Then
            ReleaseCapture()
            SendMessage(Me.Handle, WM_NCLBUTTONDOWN, HTCAPTION, 0)
        End If
    End Sub

    ''' <summary>
    ''' Blocks the caller until the box is closed by OK or X.
    ''' </summary>
    Public Shared Sub Show(message As String)
        Using frm As New CustomMessageError(message)
            frm.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' This class is nested inside CustomMessageError, so outside code reaches it through the outer
    ''' class name. It reuses the outer class's shared P/Invoke members for dragging.
    ''' </summary>
    Public Class CustomMessageExpired
        Inherits Form

        Private lblMsg As Label
        Private lblIcon As Label
        Private btnLink As Button
        Private btnQR As Button
        Private btnExit As Button
        Private btnClose As Button
        Private qrBox As PictureBox
        Private lblQrNote As Label

        ''' <summary>
        ''' The last two arguments are the width and height of the ellipse that rounds each corner.
        ''' </summary>
        <DllImport("Gdi32.dll")>
        Public Shared Function CreateRoundRectRgn(left As Integer, top As Integer, right As Integer, bottom As Integer, width As Integer, height As Integer) As IntPtr
        End Function

        <DllImport("Gdi32.dll")>
        Private Shared Function DeleteObject(hObject As IntPtr) As Boolean
        End Function

        Public Sub New(message As String)
            FormBorderStyle = Windows.Forms.FormBorderStyle.None
            StartPosition = FormStartPosition.CenterScreen
            BackColor = Color.FromArgb(40, 40, 40)
            Size = New Size(380, 350)
            TopMost = True
            ShowInTaskbar = False
            ' The region is cut from the 380 by 350 size set just above. A later size change would
            ' leave the window clipped to this shape.
            Dim hRgn As IntPtr = CreateRoundRectRgn(0, 0, Width, Height, 16, 16)
            Region = Region.FromHrgn(hRgn)
            DeleteObject(hRgn)

            Init(message)
        End Sub

        Private Sub Init(message As String)
            ' Close Button
            btnClose = New Button()
            btnClose.Size = New Size(28, 28)
            btnClose.Text = "✕"
            btnClose.ForeColor = Color.White
            btnClose.FlatStyle = FlatStyle.Flat
            btnClose.FlatAppearance.BorderSize = 0
            btnClose.BackColor = Color.FromArgb(40, 40, 40)
            btnClose.Location = New Point(Width - 35, 10)
            AddHandler btnClose.Click, Sub() Close()
            Controls.Add(btnClose)

            ' Warning icon
            lblIcon = New Label()
            lblIcon.Text = "⚠"
            lblIcon.Font = New Font("Segoe UI Emoji", 46, FontStyle.Bold)
            lblIcon.ForeColor = Color.Orange
            lblIcon.AutoSize = False
            ' Spanning the full form width with centered text keeps the icon centered horizontally
            ' whatever the glyph width.
            lblIcon.Size = New Size(Width, 70)
            lblIcon.Location = New Point(0, 40)
            lblIcon.TextAlign = ContentAlignment.MiddleCenter
            Controls.Add(lblIcon)

            ' Message
            lblMsg = New Label()
            lblMsg.Text = message
            lblMsg.Font = New Font("Segoe UI", 11)
            lblMsg.ForeColor = Color.White
            lblMsg.AutoSize = False
            lblMsg.Size = New Size(Width - 40, 60)
            lblMsg.Location = New Point(20, 110)
            lblMsg.TextAlign = ContentAlignment.MiddleCenter
            Controls.Add(lblMsg)

            ' QR kod üçün PictureBox - əvvəlcə gizli
            qrBox = New PictureBox()
            qrBox.Size = New Size(200, 200)
            qrBox.SizeMode = PictureBoxSizeMode.Zoom
            qrBox.Visible = False
            qrBox.Location = New Point((Width - qrBox.Width) \ 2, 110)
            Controls.Add(qrBox)

            ' QR kod qeydi
            lblQrNote = New Label()
            lblQrNote.Text = "Ödəniş üçün QR kodu oxudun"
            lblQrNote.Font = New Font("Segoe UI", 10, FontStyle.Bold)
            lblQrNote.ForeColor = Color.Gold
            lblQrNote.AutoSize = False
            lblQrNote.Size = New Size(Width - 40, 30)
            lblQrNote.TextAlign = ContentAlignment.MiddleCenter
            lblQrNote.Location = New Point(20, qrBox.Bottom + 5)
            lblQrNote.Visible = False
            Controls.Add(lblQrNote)

            ' Link Pay Button
            btnLink = New Button()
            btnLink.Text = "🔗 Link ilə ödəniş"
            btnLink.Font = New Font("Segoe UI", 10)
            btnLink.BackColor = Color.FromArgb(0, 160, 90)
            btnLink.FlatStyle = FlatStyle.Flat
            btnLink.ForeColor = Color.White
            btnLink.Size = New Size(Width - 40, 40)
            btnLink.Location = New Point(20, 180)
            ' Lambdas wrap the payment handlers because those handlers take no sender or event
            ' arguments. LinkPay is Async Sub, so the click returns at once and the rest runs when
            ' the connectivity check finishes.
            AddHandler btnLink.Click, Sub() LinkPay()
            Controls.Add(btnLink)

            ' QR Pay Button
            btnQR = New Button()
            btnQR.Text = "📱 QR ilə ödəniş"
            btnQR.Font = New Font("Segoe UI", 10)
            btnQR.BackColor = Color.FromArgb(0, 120, 220)
            btnQR.FlatStyle = FlatStyle.Flat
            btnQR.ForeColor = Color.White
            btnQR.Size = New Size(Width - 40, 40)
            btnQR.Location = New Point(20, 225)
            AddHandler btnQR.Click, Sub() QRPay()
            Controls.Add(btnQR)

            ' Exit Button
            btnExit = New Button()
            btnExit.Text = "❌ Çıxış"
            btnExit.Font = New Font("Segoe UI", 10)
            btnExit.BackColor = Color.FromArgb(200, 0, 0)
            btnExit.FlatStyle = FlatStyle.Flat
            btnExit.ForeColor = Color.White
            btnExit.Size = New Size(Width - 40, 40)
            btnExit.Location = New Point(20, 295)
            AddHandler btnExit.Click, Sub() Close()
            Controls.Add(btnExit)

            ' Only the form background starts a drag, since child controls handle their own
            ' presses.
            AddHandler Me.MouseDown, AddressOf DragMove
        End Sub


        ''' <summary>
        ''' QRPay reads Note2 from the snapshot and accepts it only as an absolute http or https
        ''' URL. The null-conditional chain yields Nothing when the snapshot or Policy is missing,
        ''' and that fails the blank check.
        ''' </summary>
        Private Sub QRPay()
            Dim runtime = Foundation.Runtime.NodeVault.LoadSnapshot()
            Dim rawQr As String = runtime?.Policy?.Note2

            Dim parsedUri As Uri = Nothing
            ' AndAlso short-circuits, so Scheme is read only after TryCreate has filled parsedUri.
            ' For example, a value with scheme https passes, one with scheme ftp parses but fails
            ' the scheme test, and a relative path fails TryCreate.
            Dim hasValidQr =
                    Not String.IsNullOrWhiteSpace(rawQr) AndAlso
                    Uri.TryCreate(rawQr, UriKind.Absolute, parsedUri) AndAlso
                    (parsedUri.Scheme = Uri.UriSchemeHttp OrElse parsedUri.Scheme = Uri.UriSchemeHttps)

            If Not hasValidQr Then
                MessageBox.Show("QR məlumatı tapılmadı.", "Xəta", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If

            ' Close is requested before ShowQr, which opens its own modal window and does not
            ' return until that window is closed.
            Me.Close()
            QrPaymentForm.ShowQr(rawQr)
        End Sub

        ''' <summary>
        ''' Uses the same drag technique as CustomMessageError.Form_MouseDown, calling its shared
        ''' imports with this form's handle.
        ''' </summary>
        Private Sub DragMove(sender As Object, e As MouseEventArgs)
            If e.Button = MouseButtons.Left Then
                CustomMessageError.ReleaseCapture()
                CustomMessageError.SendMessage(Handle, CustomMessageError.WM_NCLBUTTONDOWN, CustomMessageError.HTCAPTION, 0)
            End If
        End Sub

        ''' <summary>
        ''' The notice is modal, so this returns only after it closes through a payment path, Exit
        ''' or the X button.
        ''' </summary>
        Public Shared Sub ShowExpired(message As String)
            Using f As New CustomMessageExpired(message)
                f.ShowDialog()
            End Using
        End Sub

        ''' <summary>
        ''' Awaiting inside a WinForms handler resumes on the UI thread, so the later Close and
        ''' message boxes run on the thread that owns the form. The connectivity check comes first,
        ''' then the same Note2 validation that QRPay uses.
        ''' </summary>
        Private Async Sub LinkPay()
            Dim hasInternet = Await CheckInternetConnectionAsync()

            If Not hasInternet Then
                CustomMessageError.Show("İnternet yoxdur")
                Return
            End If

            Dim runtime = Foundation.Runtime.NodeVault.LoadSnapshot()
            Dim rawUrl As String = runtime?.Policy?.Note2

            Dim parsedUri As Uri = Nothing
            Dim hasValidUrl =
                    Not String.IsNullOrWhiteSpace(rawUrl) AndAlso
                    Uri.TryCreate(rawUrl, UriKind.Absolute, parsedUri) AndAlso
                    (parsedUri.Scheme = Uri.UriSchemeHttp OrElse parsedUri.Scheme = Uri.UriSchemeHttps)

            If hasValidUrl Then
                Try
                    ' Process.Start with a URL on .NET Framework uses the shell to open the
                    ' default handler. Close runs only if Process.Start did not throw, so a failed
                    ' launch leaves the notice open and shows an error box instead.
                    Process.Start(rawUrl)
                    Close()
                Catch
                    CustomMessageError.Show("Link açıla bilmədi")
                End Try
            Else
                CustomMessageError.Show("Link tapılmadı")
            End If
        End Sub

        ''' <summary>
        ''' Any exception, including the timeout after 3 seconds or a DNS failure, becomes False. A
        ''' non-success status code also counts as no connection. Using disposes the client on every
        ''' path.
        ''' </summary>
        Private Async Function CheckInternetConnectionAsync() As Task(Of Boolean)
            Try
                Using client = New HttpClient()
                    client.Timeout = TimeSpan.FromSeconds(3)

                    Dim response = Await client.GetAsync("https://www.google.com")
                    Return response.IsSuccessStatusCode
                End Using
            Catch
                Return False
            End Try
        End Function

    End Class

    ''' <summary>
    ''' QrPaymentForm builds its whole layout in the constructor and renders the given text into the
    ''' picture box once, keeping no other state.
    ''' </summary>
    Public Class QrPaymentForm
        Inherits Form

        Private qrBox As PictureBox
        Private lblText As Label
        Private btnClose As Button

        <DllImport("Gdi32.dll")>
        Public Shared Function CreateRoundRectRgn(left As Integer, top As Integer, right As Integer, bottom As Integer, w As Integer, h As Integer) As IntPtr
        End Function

        <DllImport("Gdi32.dll")>
        Private Shared Function DeleteObject(hObject As IntPtr) As Boolean
        End Function

        Public Sub New(qrUrl As String)
            FormBorderStyle = Windows.Forms.FormBorderStyle.None
            StartPosition = FormStartPosition.CenterScreen
            BackColor = Color.FromArgb(40, 40, 40)
            Size = New Size(380, 430)
            TopMost = True
            ShowInTaskbar = False
            Dim hRgn As IntPtr = CreateRoundRectRgn(0, 0, Width, Height, 16, 16)
            Region = Region.FromHrgn(hRgn)
            DeleteObject(hRgn)

            btnClose = New Button()
            btnClose.Size = New Size(28, 28)
            btnClose.Text = "✕"
            btnClose.ForeColor = Color.White
            btnClose.FlatStyle = FlatStyle.Flat
            btnClose.BackColor = Color.FromArgb(40, 40, 40)
            btnClose.FlatAppearance.BorderSize = 0
            btnClose.Location = New Point(Width - 35, 10)
            AddHandler btnClose.Click, Sub() Close()
            Controls.Add(btnClose)

            qrBox = New PictureBox()
            qrBox.Size = New Size(250, 250)
            qrBox.SizeMode = PictureBoxSizeMode.Zoom
            ' The picture box is centered horizontally at (380 - 250) \ 2 = 65.
            qrBox.Location = New Point((Width - qrBox.Width) \ 2, 60)
            Controls.Add(qrBox)

            lblText = New Label()
            lblText.Text = "📌 Telefonunuzun kamerası ilə QR kodu oxuyaraq ödənişi tamamlayın."
            lblText.ForeColor = Color.Gold
            lblText.Font = New Font("Segoe UI", 12, FontStyle.Bold)
            lblText.AutoSize = False
            lblText.Size = New Size(Width - 40, 70)
            lblText.TextAlign = ContentAlignment.MiddleCenter
            lblText.Location = New Point(20, qrBox.Bottom + 10)
            Controls.Add(lblText)

            ' The DataTooLongException catch must stay before the general Catch, or it would never
            ' be reached. In both cases the window still opens, with an empty picture box.
            Try
                qrBox.Image = QrCodeBitmapRenderer.RenderText(qrUrl, qrBox.Width, 4)

            Catch ex As Global.Net.Codecrete.QrCodeGenerator.DataTooLongException
                MessageBox.Show("QR məlumatı çox uzundur.", "Xəta", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Catch
                MessageBox.Show("QR kod yaradılmadı.", "Xəta", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try


            AddHandler Me.MouseDown, AddressOf DragMove
        End Sub

        Private Sub DragMove(s As Object, e As MouseEventArgs)
            If e.Button = MouseButtons.Left Then
                CustomMessageError.ReleaseCapture()
                CustomMessageError.SendMessage(Handle, CustomMessageError.WM_NCLBUTTONDOWN, CustomMessageError.HTCAPTION, 0)
            End If
        End Sub

        ''' <summary>
        ''' Blocks the caller until the QR window is closed.
        ''' </summary>
        Public Shared Sub ShowQr(url As String)
            Using f As New QrPaymentForm(url)
                f.ShowDialog()
            End Using
        End Sub
    End Class

End Class
