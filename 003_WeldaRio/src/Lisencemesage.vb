Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Net.Http
Imports System.Windows.Forms
Imports Foundation.Runtime

''' <summary>
''' Builds a borderless, always-on-top licence warning dialog entirely in code and keeps it in step
''' with the licence state. The constructor lays out the message, an optional payment QR code taken
''' from the stored snapshot, and two buttons; ShowPaymentQrIfAvailable redoes that vertical layout
''' whenever the QR may change. Two UI-thread timers drive it: one blinks the check button, the
''' other starts a few seconds after Load and repeatedly tests connectivity, runs InitializeAsync
''' and closes the form once giris.kecerli is true. The check button runs the same path by hand, and
''' OnFormClosing sets autoCheckStopped so pending async steps stop restarting the timer.
''' </summary>
Public Class Lisencemesage
    Inherits Form

    Private lblTitle As Label
    Private lblMessage As Label
    Private btnCixis As Button
    Private btnClose As Button
    Private btnLisenziyaYoxla As Button

    ' ========== Highlight animasiya ==========
    Private WithEvents highlightTimer As Timer
    ''' <summary>
    ''' Blink phase of the check button; flipped on every highlightTimer tick.
    ''' </summary>
    Private currentHighlight As Boolean = False
    Private qrBox As PictureBox
    Private lblQrNote As Label
    ' ========== Auto lisenzia yoxla ==========
    Private WithEvents autoCheckTimer As Timer
    ''' <summary>
    ''' Set the first time an automatic check finds no connection, so that warning is shown only
    ''' once.
    ''' </summary>
    Private autoInternetWarned As Boolean = False
    ''' <summary>
    ''' Once True, the automatic check never restarts; it is set by OnFormClosing and by the first
    ''' offline result.
    ''' </summary>
    Private autoCheckStopped As Boolean = False
    ''' <summary>
    ''' Reentry guard so that only one automatic check runs at a time.
    ''' </summary>
    Private isAutoChecking As Boolean = False
    ''' <summary>
    ''' Shared width of the message and QR note labels; with the 500-pixel client width, each
    ''' label's left edge is (500 - 460) \ 2 = 20.
    ''' </summary>
    Private Const CONTENT_WIDTH As Integer = 460

    ' Formun hərəkət etməsini təmin et
    Public Declare Function ReleaseCapture Lib "User32.dll" () As Boolean
    ''' <summary>
    ''' Used with the two constants below to let the captionless form be dragged by its body.
    ''' </summary>
    Public Declare Function SendMessage Lib "User32.dll" (ByVal hWnd As IntPtr, ByVal Msg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    Public Const WM_NCLBUTTONDOWN As Integer = &HA1
    Public Const HTCAPTION As Integer = 2

    ''' <summary>
    ''' InitializeComponents must run first because it creates lblMessage; the label has a fixed
    ''' height of 90, so setting the text later does not affect the layout.
    ''' </summary>
    Public Sub New(ByVal message As String)
        ' Formun əsas komponentləri
        InitializeComponents()
        lblMessage.Text = message
    End Sub

    Private Sub InitializeComponents()
        ' Formun ölçüsü və görünüşü
        Me.Size = New Size(500, 540) ' Ehtiyatlı ölçü
        Me.FormBorderStyle = FormBorderStyle.None
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.BackColor = Color.FromArgb(45, 45, 48) ' Arxa fon rəngi
        Me.ShowInTaskbar = False
        Me.TopMost = True

        ' Üst hissə (Başlıq)
        lblTitle = New Label() With {
            .AutoSize = False,
            .Text = "Lisenziya Xəbərdarlığı",
            .ForeColor = Color.White,
            .Font = New Font("Segoe UI", 14, FontStyle.Bold),
            .TextAlign = ContentAlignment.MiddleCenter,
            .Dock = DockStyle.Top,
            .Height = 50
        }
        Me.Controls.Add(lblTitle)

        btnClose = New Button() With {.Size = New Size(40, 40), .Text = "X", .ForeColor = Color.White, .FlatStyle = FlatStyle.Flat, .BackColor = Color.FromArgb(45, 45, 48)}
        btnClose.FlatAppearance.BorderSize = 0
        btnClose.Location = New Point(Me.Width - btnClose.Width - 10, 5)
        btnClose.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        AddHandler btnClose.Click, Sub(s, e2) Me.Close()
        Me.Controls.Add(btnClose)

        ' Mesaj hissəsi
        lblMessage = New Label() With {
            .AutoSize = False,
            .MaximumSize = New Size(CONTENT_WIDTH, 0),
            .Width = CONTENT_WIDTH,
            .Height = 90,
            .ForeColor = Color.White,
            .Font = New Font("Segoe UI", 12, FontStyle.Regular),
            .TextAlign = ContentAlignment.MiddleCenter
            }
        lblMessage.Location = New Point((Me.ClientSize.Width - lblMessage.Width) \ 2, 70)
        Me.Controls.Add(lblMessage)


        qrBox = New PictureBox() With {
            .SizeMode = PictureBoxSizeMode.Zoom,
            .Visible = False,
            .Width = 220,
            .Height = 220,
            .BackColor = Color.FromArgb(35, 35, 38)
        }
        qrBox.Location = New Point((Me.ClientSize.Width - qrBox.Width) \ 2, lblMessage.Bottom + 10)
        Me.Controls.Add(qrBox)

        lblQrNote = New Label() With {
            .AutoSize = False,
            .Width = CONTENT_WIDTH,
            .Height = 40,
            .TextAlign = ContentAlignment.MiddleCenter,
            .ForeColor = Color.Gold,
            .Font = New Font("Segoe UI", 11, FontStyle.Bold),
            .Visible = False,
            .Text = "Ödəniş üçün QR kodu oxudun"
        }
        lblQrNote.Location = New Point((Me.ClientSize.Width - lblQrNote.Width) \ 2, qrBox.Bottom + 8)
        Me.Controls.Add(lblQrNote)

        ' Əlavə et: çıxış düyməsi
        btnCixis = New Button() With {
            .Size = New Size(150, 40),
            .Text = "Çıxış",
            .BackColor = Color.FromArgb(180, 60, 60),
            .ForeColor = Color.White,
            .FlatStyle = FlatStyle.Flat,
            .Cursor = Cursors.Hand,
            .Font = New Font("Segoe UI", 12, FontStyle.Bold)
        }
        btnCixis.FlatAppearance.BorderSize = 0
        AddHandler btnCixis.Click, Sub(s, e2) Me.Close()
        Me.Controls.Add(btnCixis)

        btnLisenziyaYoxla = New Button() With {
            .Size = New Size(150, 40),
            .Text = "Lisenziya Yoxla",
            .BackColor = Color.FromArgb(28, 150, 85),
            .ForeColor = Color.White,
            .FlatStyle = FlatStyle.Flat,
            .Cursor = Cursors.Hand,
            .Font = New Font("Segoe UI", 12, FontStyle.Bold)
        }
        btnLisenziyaYoxla.FlatAppearance.BorderSize = 0
        AddHandler btnLisenziyaYoxla.Click, AddressOf btnLisenziyaYoxla_Click
        Me.Controls.Add(btnLisenziyaYoxla)

        ' ------------------ Pozisiyalar (Qeyd: əlavə elementləri də daxil edək) ------------------
        ' düymələri mərkəzə yönəlt — amma QR görünübsə, düymələr qrafikdən aşağıda olsun
        Dim totalBtnW As Integer = btnCixis.Width + btnLisenziyaYoxla.Width + 20 ' gap = 20
        Dim leftBtn As Integer = (Me.ClientSize.Width - totalBtnW) \ 2
        Dim btnsTop As Integer = lblQrNote.Bottom + 20 ' ilkin təxmin
        btnCixis.Location = New Point(leftBtn, btnsTop)
        btnLisenziyaYoxla.Location = New Point(btnCixis.Right + 20, btnsTop)

        ' ------------------ Timer-lər və event-lər ------------------
        highlightTimer = New Timer() With {.Interval = 500}
        highlightTimer.Start()
        autoCheckTimer = New Timer() With {.Interval = 4000, .Enabled = False}

        AddHandler Me.MouseDown, AddressOf Form_MouseDown
        AddHandler Me.Resize, AddressOf Form_Resize
        AddHandler Me.Load, AddressOf Lisencemesage_Load

        ' QR-i göstər/gizlət (metod formun açılışında qrafiku tənzimləyəcək)
        ShowPaymentQrIfAvailable()
    End Sub

    ' ---------- helpers ----------
    Private Sub SetStatus(ByVal m As String, Optional err As Boolean = False)
        ' Every call without err resets the colour to white, so an earlier red error does not stay
        ' red.
        lblMessage.Text = m
        lblMessage.ForeColor = If(err, Color.FromArgb(220, 70, 70), Color.White)
    End Sub

    ''' <summary>
    ''' Recentres only horizontally; vertical positions come from InitializeComponents and
    ''' ShowPaymentQrIfAvailable.
    ''' </summary>
    Private Sub Form_Resize(ByVal sender As Object, ByVal e As EventArgs)
        ' Lablə yenidən mərkəz et
        lblMessage.Left = (Me.ClientSize.Width - lblMessage.Width) \ 2

        ' Düymə yerləşdirmə - əgər QR görünürsə düymələr qrafikdən aşağı, yoxsa lblMessage-in altına
        If qrBox IsNot Nothing Then qrBox.Left = (Me.ClientSize.Width - qrBox.Width) \ 2
        If lblQrNote IsNot Nothing Then lblQrNote.Left = (Me.ClientSize.Width - lblQrNote.Width) \ 2

        ' Two 150-pixel buttons plus a 20-pixel gap: 320, so at a width of 500 the left button
        ' sits at 90 and the right one at 90 + 150 + 20 = 260.
        Dim totalBtnW As Integer = btnCixis.Width + btnLisenziyaYoxla.Width + 20
        Dim leftBtn As Integer = (Me.ClientSize.Width - totalBtnW) \ 2
        btnCixis.Left = leftBtn
        btnLisenziyaYoxla.Left = btnCixis.Right + 20
    End Sub

    ''' <summary>
    ''' Fires every 500 ms, so the button alternates between the two greens once per second until
    ''' btnLisenziyaYoxla_Click stops it.
    ''' </summary>
    Private Sub highlightTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles highlightTimer.Tick
        If currentHighlight Then
            btnLisenziyaYoxla.BackColor = Color.FromArgb(28, 150, 85)
        Else
            btnLisenziyaYoxla.BackColor = Color.FromArgb(20, 100, 40)
        End If
        currentHighlight = Not currentHighlight
    End Sub
    Private Sub ShowPaymentQrIfAvailable()
        Try
            Dim snap = NodeVault.LoadSnapshot()
            ' Note2 from the stored snapshot is the payment link; a missing snapshot or policy
            ' gives Nothing and hides the QR.
            Dim linkText = snap?.Policy?.Note2

            Dim parsedUri As Uri = Nothing
            ' Only an absolute http or https address is accepted; any other text shows no QR.
            Dim isUrl =
            Not String.IsNullOrWhiteSpace(linkText) AndAlso
            Uri.TryCreate(linkText, UriKind.Absolute, parsedUri) AndAlso
            (parsedUri.Scheme = Uri.UriSchemeHttp OrElse parsedUri.Scheme = Uri.UriSchemeHttps)

            If isUrl Then
                Try
                    Using gen As New QRCoder.QRCodeGenerator()
                        Dim data = gen.CreateQrCode(linkText, QRCoder.QRCodeGenerator.ECCLevel.Q)
                        Using qr As New QRCoder.QRCode(data)
                            ' 20 pixels per module; the Zoom size mode then scales the bitmap down
                            ' to fit the 220 by 220 box.
                            Dim bmp = qr.GetGraphic(20)
                            qrBox.Image = bmp
                        End Using
                    End Using
                    ' Visibility is set only after the image has been built, so any failure in QR
                    ' generation leaves both controls hidden.
                    qrBox.Visible = True
                    lblQrNote.Visible = True
                Catch
                    qrBox.Visible = False
                    lblQrNote.Visible = False
                End Try
            Else
                qrBox.Visible = False
                lblQrNote.Visible = False
            End If

            ' Yenilə: butonların pozision xiyaracı (QR varsa onun altına, yoxsa lblMessage-in altına)
            Dim totalBtnW As Integer = btnCixis.Width + btnLisenziyaYoxla.Width + 20
            Dim leftBtn As Integer = (Me.ClientSize.Width - totalBtnW) \ 2
            ' With the QR shown, the buttons go below the note: lblMessage ends at 160, the QR
            ' spans 170 to 390, the note 398 to 438, so the top is 458; without it they sit at 160
            ' + 20 = 180.
            Dim btnsTop As Integer = If(qrBox.Visible, lblQrNote.Bottom + 20, lblMessage.Bottom + 20)
            btnCixis.Location = New Point(leftBtn, btnsTop)
            btnLisenziyaYoxla.Location = New Point(btnCixis.Right + 20, btnsTop)
        Catch
            ' An exception here also skips the button repositioning, so the buttons stay where
            ' they were.
            qrBox.Visible = False
            lblQrNote.Visible = False
        End Try
    End Sub

    Protected Overrides Sub OnFormClosing(e As System.Windows.Forms.FormClosingEventArgs)
        ' Set before the timers stop so that awaits still pending in Load or a tick see it and do
        ' not restart autoCheckTimer.
        autoCheckStopped = True
        If highlightTimer IsNot Nothing Then highlightTimer.Stop()
        If autoCheckTimer IsNot Nothing Then autoCheckTimer.Stop()
        MyBase.OnFormClosing(e)
    End Sub

    Private Sub Form_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        If e.Button = MouseButtons.Left Then
            ' Releasing capture and sending a caption hit on the left button makes Windows start a
            ' normal window move.
            ReleaseCapture()
            SendMessage(Me.Handle, WM_NCLBUTTONDOWN, HTCAPTION, 0)
        End If
    End Sub

    ''' <summary>
    ''' Opens the dialog modally, so the caller is blocked until the form closes.
    ''' </summary>
    Public Shared Sub Show(ByVal message As String)
        Dim frm As New Lisencemesage(message)
        frm.ShowDialog()
    End Sub

    Private Async Sub Lisencemesage_Load(sender As Object, e As EventArgs)
        ' Open olduqda yoxla, sonra hər 4000ms yoxla (unlimited)
        ShowPaymentQrIfAvailable()
        ' The timer interval is also 4000 ms, so the first automatic check runs about 8 seconds
        ' after Load.
        Await Task.Delay(4000)
        If Not autoCheckStopped Then autoCheckTimer.Start()
    End Sub

    Private Async Sub autoCheckTimer_Tick(sender As Object, e As EventArgs) Handles autoCheckTimer.Tick
        If isAutoChecking Or autoCheckStopped Then Return
        isAutoChecking = True
        ' Stopped during the awaits so that ticks do not pile up; Finally restarts it.
        autoCheckTimer.Stop()
        Try
            Dim onlineOk As Boolean = Await CheckInternetConnectionWithoutTimeoutAsync()
            If Not onlineOk Then
                ' internet çatışmır — kullanıcıya bir dəfə xəbərdarlıq et və auto-checki dayandır
                If Not autoInternetWarned Then
                    autoInternetWarned = True
                    ' Going offline ends automatic checking for good; the check button still
                    ' works.
                    autoCheckStopped = True
                    SetStatus("İnternet yoxdur. Lütfən internetə qoşulun.", True)
                End If
                ' Return still runs Finally, which skips the restart because autoCheckStopped is
                ' now set.
                Return
            End If

            ' Artıq internet VAR — özü lisenziyanı doğrula
            Await InitializeAsync()

            ' Əgər uğurlu yoxlandısa — mesaj göstər və formu bağla
            If (giris.kecerli) Then
                SetStatus("Lisenziya aktiv olundu. Təbriklər! Ana sistemə yönləndirilirsiniz, lütfən gözləyin...")
                Await Task.Delay(4000)
                Me.Close()
            End If
        Finally
            ' The form may have closed during the awaits; the flag set in OnFormClosing and the
            ' IsDisposed test keep the timer from starting again.
            If Not autoCheckStopped AndAlso Not Me.IsDisposed Then
                autoCheckTimer.Start()
            End If
            isAutoChecking = False
        End Try
    End Sub

    Private Async Function CheckInternetConnectionWithoutTimeoutAsync() As Task(Of Boolean)
        Try
            Using client As New HttpClient()
                client.Timeout = TimeSpan.FromSeconds(2)
                ' Any non-success status counts as offline, and so does a timeout after 2 seconds
                ' or any other exception, through the Catch.
                Dim resp As HttpResponseMessage = Await client.GetAsync("https://www.google.com")
                Return resp.IsSuccessStatusCode
            End Using
        Catch
            Return False
        End Try
    End Function

    Private Async Sub btnLisenziyaYoxla_Click(sender As Object, e As EventArgs)
        ' The blinking stops for good once the user clicks, and the button is left in its bright
        ' green.
        highlightTimer.Stop()
        btnLisenziyaYoxla.BackColor = Color.FromArgb(28, 150, 85)

        ' Burada internet yoxlamasını özün et (InitializeAsync əvəzinə)
        Try
            SetStatus("İnternet bağlantınız yoxlanılır...")
            Dim onlineOk As Boolean = Await CheckInternetConnectionWithoutTimeoutAsync()
            If Not onlineOk Then
                SetStatus("İnternet yoxdur.", True)
                Exit Sub
            End If

            ' Artıq bilirik ki, internet var — indi lisenziya yoxlama çağırışı et
            SetStatus("İnternet bağlantınız uğurludur. Lisenziya yoxlanılır...")
            Await InitializeAsync()

            ShowPaymentQrIfAvailable() ' burada da QR göstər/gizlət və düymələri yenilə

            ' This must match exactly the text that InitializeAsync sets when no credentials
            ' exist; if either text changes, the other must change too, or that message is
            ' overwritten.
            If Not String.Equals(lblMessage.Text, "Lisenziya qeydiniz yoxdur. Dəstək ilə əlaqə saxlayın.") Then
                If (giris.kecerli) Then
                    SetStatus("Lisenziya aktiv olundu. Təbriklər! Ana sistemə yönləndirilirsiniz, lütfən gözləyin...")
                    Await Task.Delay(4000)
                    Me.Close() ' Formu bağla

                Else
                    ' Kecerli deyilsə lisencelabel-dəki mesajı göstər
                    SetStatus(giris.lisencelabel.Text)
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' There is no Await in this function, so it runs to completion before the caller resumes, and
    ''' every exception is swallowed, leaving the last status on screen.
    ''' </summary>
    Private Async Function InitializeAsync() As Task
        Try
            Dim cfgLogin As String = Nothing, cfgPwd As String = Nothing
            If Not ConfigHelper.TryGetCredentials(cfgLogin, cfgPwd) Then
                SetStatus("Lisenziya qeydiniz yoxdur. Dəstək ilə əlaqə saxlayın.", True)
                Exit Function
            End If

            Dim cr = New ConnectRequest With {
                .UserName = cfgLogin,
                .Password = cfgPwd
            }

            ' The QR and layout are refreshed after these two calls, so the snapshot is read again
            ' once they have run.
            register.yoxlasave(cr)
            giris.lisenziyakontrolayliq()
            ShowPaymentQrIfAvailable()
        Catch

        End Try
    End Function
End Class
