Imports System.Net
''' <summary>
''' Shows a borderless payment window whose header text and auto-check setting both come from the
''' message passed to the constructor, and whose QR image comes from a saved snapshot. If
''' auto-checking is on, the Shown handler waits 15 seconds, runs one check, then starts a 15-second
''' timer. Each check tests internet access, re-runs the licence check with saved credentials and
''' closes the form once Esasform.kecerli is true. All checks stop for good after MAX_CHECK_MINUTES,
''' measured from when the form is first shown, or when the form starts closing. The checks share
''' the autoCheckStopped and isAutoChecking flags, so checks never overlap and none continue after
''' closing.
''' </summary>
Public Class odemeforum

    ''' <summary>
    ''' Shared across all instances and set to True only when the user closes the window; an
    ''' automatic close after a valid licence leaves it unchanged, so callers can tell the two
    ''' apart. Nothing in this class resets it.
    ''' </summary>
    Public Shared UserClosed As Boolean = False

    ''' <summary>
    ''' Used in the constructor to clip the form to a rounded rectangle, because a form with no
    ''' border has no rounded frame of its own.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("Gdi32.dll", EntryPoint:="CreateRoundRectRgn")>
    Public Shared Function CreateRoundRectRgn(
        ByVal left As Integer,
        ByVal top As Integer,
        ByVal right As Integer,
        ByVal bottom As Integer,
        ByVal width As Integer,
        ByVal height As Integer) As IntPtr
    End Function

    <System.Runtime.InteropServices.DllImport("Gdi32.dll", EntryPoint:="DeleteObject")>
    Private Shared Function DeleteObject(ByVal hObject As IntPtr) As Boolean
    End Function

    Private ReadOnly _message As String
    ''' <summary>
    ''' Fixed at construction from the raw message; when False, no check is ever scheduled and only
    ''' the user can close the window.
    ''' </summary>
    Private ReadOnly _enableAutoCheck As Boolean
    Private blinkTimer As Timer
    Private blinkState As Boolean = False
    Private autoCheckTimer As Timer

    ''' <summary>
    ''' Once True, every pending or future check exits at its next guard. Only code paths that end
    ''' checking for good set it.
    ''' </summary>
    Private autoCheckStopped As Boolean = False
    ''' <summary>
    ''' Set while a check is running so that a timer tick during a slow network call does not start
    ''' a second check.
    ''' </summary>
    Private isAutoChecking As Boolean = False
    ''' <summary>
    ''' Set once in the Shown handler, before the first 15-second delay, so that delay counts toward
    ''' the 20-minute limit.
    ''' </summary>
    Private checkStartUtc As DateTime

    Private Const MAX_CHECK_MINUTES As Integer = 20

    Public Sub New(Optional message As String = Nothing)
        FormBorderStyle = FormBorderStyle.None
        StartPosition = FormStartPosition.CenterScreen
        BackColor = Color.FromArgb(241, 245, 249)
        Size = New Size(620, 410)
        ShowInTaskbar = False
        KeyPreview = True
        ' Size must be set before this line because the region is built from the current Width and
        ' Height (620×410); the 24×24 corner ellipse gives corners of about 12 pixels radius.
        Dim hRgn As IntPtr = CreateRoundRectRgn(0, 0, Width, Height, 24, 24)
        Region = System.Drawing.Region.FromHrgn(hRgn)
        DeleteObject(hRgn)

        Dim raw = (If(message, "")).Trim()
        ' Both decisions use the trimmed raw text, so a null message acts like an empty one:
        ' auto-check on and the default text.
        _enableAutoCheck = ShouldAutoCheck(raw)
        _message = BuildHeaderMessage(raw)

        Init()
    End Sub

    ''' <summary>
    ''' Empty text enables checking; otherwise the text must contain one of the fixed phrases,
    ''' compared in lower case.
    ''' </summary>
    Private Function ShouldAutoCheck(raw As String) As Boolean
        Dim s = (If(raw, "")).ToLowerInvariant()

        If String.IsNullOrWhiteSpace(s) Then Return True
        If s.Contains("passivdir") Then Return True
        If s.Contains("borca görə bağlanıb") Then Return True
        If s.Contains("müddəti") AndAlso s.Contains("bit") Then Return True
        If s.Contains("bitmişdir") Then Return True
        If s.Contains("abunəlik müddəti bit") Then Return True

        Return False
    End Function


    ''' <summary>
    ''' Trace for an empty message: it becomes the default text, which contains "bitmişdir", so
    ''' requirePayment is true and the result is the fixed locked-system sentence plus the QR
    ''' instruction line.
    ''' </summary>
    Private Function BuildHeaderMessage(raw As String) As String
        Dim msg As String = (If(raw, "")).Trim()

        If String.IsNullOrWhiteSpace(msg) Then
            msg = "Abunəlik müddəti bitmişdir."
        End If

        Dim lower = msg.ToLowerInvariant()

        Dim dateStr As String = Nothing
        Try
            ' Only the first yyyy-mm-dd pattern is kept; it is copied as written, not parsed or
            ' validated as a calendar date.
            Dim mDate = System.Text.RegularExpressions.Regex.Match(msg, "\b\d{4}-\d{2}-\d{2}\b")
            If mDate.Success Then dateStr = mDate.Value
        Catch
        End Try

        ' Same phrases as ShouldAutoCheck except "passivdir", so text containing both an expiry
        ' phrase and "passivdir" takes this branch and has its wording replaced.
        Dim requirePayment As Boolean =
            lower.Contains("borca görə bağlanıb") OrElse
            lower.Contains("abunəlik müddəti bit") OrElse
            lower.Contains("bitmişdir") OrElse
            (lower.Contains("müddəti") AndAlso lower.Contains("bit"))

        If requirePayment Then

            Dim txt As String = "Sisteminiz borca görə bağlanıb."

            If Not String.IsNullOrWhiteSpace(dateStr) Then
                txt &= vbCrLf & "Tarix: " & dateStr
            End If

            Return AppendQrLine(txt)
        End If

        ' Text marked "passivdir" is returned as given, with no QR instruction added.
        If lower.Contains("passivdir") Then
            Return msg
        End If

        Return AppendQrLine(msg)
    End Function


    Private Function AppendQrLine(s As String) As String
        Dim lower As String = s.ToLowerInvariant()
        ' Adding nothing when the text already mentions the QR code or scanning keeps the
        ' instruction from appearing twice. This is a plain substring test, so any word containing
        ' "qr" also counts.
        If lower.Contains("qr") OrElse lower.Contains("oxudun") Then Return s
        Return s & vbCrLf & "Ödəniş üçün lütfən QR kodu oxudun."
    End Function

    Private Sub Init()


        ' Controls added later sit lower in the z-order and are docked first. topBar therefore
        ' takes the top 4 pixels, header sits under it and main fills the rest; changing the Add
        ' order changes the stacking.
        Dim main As New Panel With {
            .BackColor = Color.FromArgb(241, 245, 249),
            .Dock = DockStyle.Fill
        }
        Controls.Add(main)

        Dim header As New Panel With {
            .BackColor = Color.FromArgb(15, 23, 42),
            .Dock = DockStyle.Top,
            .Height = 82
        }
        Controls.Add(header)

        Dim topBar As New Panel With {
            .BackColor = Color.FromArgb(245, 158, 11),
            .Dock = DockStyle.Top,
            .Height = 4
        }
        Controls.Add(topBar)

        Dim headerLine As New Panel With {
            .BackColor = Color.FromArgb(226, 232, 240),
            .Dock = DockStyle.Bottom,
            .Height = 1
        }
        header.Controls.Add(headerLine)

        Dim lblTitle As New Label With {
            .AutoSize = False,
            .BackColor = Color.Transparent,
            .Font = New Font("Segoe UI", 16, FontStyle.Bold),
            .ForeColor = Color.White,
            .Location = New Point(28, 15),
            .Size = New Size(430, 30),
            .Text = "Abunəlik ödənişi",
            .TextAlign = ContentAlignment.MiddleLeft
        }
        header.Controls.Add(lblTitle)

        Dim lblSubTitle As New Label With {
            .AutoSize = False,
            .BackColor = Color.Transparent,
            .Font = New Font("Segoe UI", 9.5F, FontStyle.Regular),
            .ForeColor = Color.FromArgb(203, 213, 225),
            .Location = New Point(30, 48),
            .Size = New Size(460, 22),
            .Text = "Ödənişi tamamlayın, sonra tətbiqi yenidən açın.",
            .TextAlign = ContentAlignment.MiddleLeft
        }
        header.Controls.Add(lblSubTitle)

        btnClose = New Button()
        btnClose.Size = New Size(32, 32)
        btnClose.Text = "×"
        btnClose.Font = New Font("Segoe UI", 13, FontStyle.Regular)
        btnClose.ForeColor = Color.White
        btnClose.FlatStyle = FlatStyle.Flat
        btnClose.FlatAppearance.BorderSize = 0
        btnClose.BackColor = Color.FromArgb(15, 23, 42)
        ' 620 − 46 puts the 32-pixel button at x 574 to 606, leaving 14 pixels to the right edge.
        btnClose.Location = New Point(Width - 46, 16)
        AddHandler btnClose.Click, AddressOf CloseByUser
        header.Controls.Add(btnClose)


        Dim qrPanel As New Panel With {
            .BackColor = Color.White,
            .BorderStyle = BorderStyle.FixedSingle,
            .Location = New Point(34, 30),
            .Size = New Size(246, 246),
            .Padding = New Padding(12)
        }
        main.Controls.Add(qrPanel)

        ' The picture box is placed at 12,12 by hand, so the panel's Padding does not position it;
        ' Zoom keeps the QR square inside 220×220.
        qrBox = New PictureBox()
        qrBox.Size = New Size(220, 220)
        qrBox.SizeMode = PictureBoxSizeMode.Zoom
        qrBox.BackColor = Color.White
        qrBox.Location = New Point(12, 12)
        qrPanel.Controls.Add(qrBox)

        Dim lblQrInfo As New Label With {
            .AutoSize = False,
            .BackColor = Color.Transparent,
            .Font = New Font("Segoe UI", 9, FontStyle.Regular),
            .ForeColor = Color.FromArgb(100, 116, 139),
            .Location = New Point(34, 282),
            .Size = New Size(246, 22),
            .Text = "QR kodu bank tətbiqi ilə oxudun.",
            .TextAlign = ContentAlignment.MiddleCenter
        }
        main.Controls.Add(lblQrInfo)

        Dim lblInfoTitle As New Label With {
            .AutoSize = False,
            .BackColor = Color.Transparent,
            .Font = New Font("Segoe UI", 10.5F, FontStyle.Bold),
            .ForeColor = Color.FromArgb(15, 23, 42),
            .Location = New Point(308, 32),
            .Size = New Size(270, 24),
            .Text = "Ödəniş məlumatı",
            .TextAlign = ContentAlignment.MiddleLeft
        }
        main.Controls.Add(lblInfoTitle)


        Dim msgBox As New Panel With {
            .BackColor = Color.FromArgb(255, 251, 235),
            .BorderStyle = BorderStyle.FixedSingle,
            .Location = New Point(306, 62),
            .Size = New Size(280, 116)
        }
        main.Controls.Add(msgBox)

        lblMsg = New Label()
        lblMsg.Text = _message

        lblMsg.Font = New Font("Segoe UI", 9.75F, FontStyle.Bold)
        lblMsg.ForeColor = Color.FromArgb(146, 64, 14)
        lblMsg.AutoSize = False
        lblMsg.Dock = DockStyle.Fill
        lblMsg.TextAlign = ContentAlignment.MiddleLeft
        lblMsg.BackColor = Color.Transparent
        lblMsg.Padding = New Padding(14, 8, 14, 8)
        msgBox.Controls.Add(lblMsg)

        lblInfo = New Label()
        lblInfo.Text = "Ödənişdən sonra tətbiqi yenidən açın. Sistem statusu avtomatik yenidən yoxlayacaq."
        lblInfo.Font = New Font("Segoe UI", 9.25F, FontStyle.Regular)
        lblInfo.ForeColor = Color.FromArgb(71, 85, 105)
        lblInfo.BackColor = Color.Transparent
        lblInfo.AutoSize = False
        lblInfo.Size = New Size(280, 54)
        lblInfo.TextAlign = ContentAlignment.TopLeft
        lblInfo.Location = New Point(308, 194)
        main.Controls.Add(lblInfo)

        btnExit = New Button()
        btnExit.Text = "Pəncərəni bağla"
        btnExit.Font = New Font("Segoe UI", 10.5F, FontStyle.Bold)
        btnExit.BackColor = Color.FromArgb(37, 99, 235)
        btnExit.FlatStyle = FlatStyle.Flat
        btnExit.FlatAppearance.BorderSize = 0
        btnExit.ForeColor = Color.White
        btnExit.Size = New Size(280, 42)
        btnExit.Location = New Point(306, 262)
        AddHandler btnExit.Click, AddressOf CloseByUser
        main.Controls.Add(btnExit)


        ' The timer is only created here. The Shown handler starts it after the first check, and
        ' each check stops it and restarts it when it finishes.
        autoCheckTimer = New Timer()
        autoCheckTimer.Interval = 15000
        AddHandler autoCheckTimer.Tick, AddressOf AutoCheckTimer_Tick

        AddHandler Me.MouseDown, AddressOf DragMove
        AddHandler main.MouseDown, AddressOf DragMove
        AddHandler header.MouseDown, AddressOf DragMove
        AddHandler topBar.MouseDown, AddressOf DragMove
        ' Closing for any reason, whether by the user, Escape or a valid licence, goes through
        ' StopAll.
        AddHandler Me.FormClosing, AddressOf StopAll

        AddHandler Me.Shown, AddressOf Odemeforum_Shown
        AddHandler Me.KeyDown, AddressOf Odemeforum_KeyDown

        ' Runs last, after qrBox exists, because LoadQr writes into it.
        LoadQr()
    End Sub

    Private Sub CloseByUser(sender As Object, e As EventArgs)
        UserClosed = True
        Close()
    End Sub


    ''' <summary>
    ''' Uses UTC, so a change to the local clock or time zone does not move the 20-minute limit.
    ''' </summary>
    Private Function IsCheckWindowExpired() As Boolean
        Return (DateTime.UtcNow - checkStartUtc) >= TimeSpan.FromMinutes(MAX_CHECK_MINUTES)
    End Function

    ''' <summary>
    ''' Stops checking but leaves the form open and the timer undisposed; the user must still close
    ''' the window.
    ''' </summary>
    Private Sub StopAutoCheckOnly()

        autoCheckStopped = True
        Try
            If autoCheckTimer IsNot Nothing Then autoCheckTimer.Stop()
        Catch
        End Try
    End Sub


    ''' <summary>
    ''' The flag is set first so that any check resuming after an await exits at its guard. Nulling
    ''' the timer is what the null checks in DoAutoCheckAsync rely on.
    ''' </summary>
    Private Sub StopAll(sender As Object, e As FormClosingEventArgs)
        autoCheckStopped = True

        Try
            If autoCheckTimer IsNot Nothing Then
                autoCheckTimer.Stop()
                autoCheckTimer.Dispose()
                autoCheckTimer = Nothing
            End If
        Catch
        End Try

        Try
            If blinkTimer IsNot Nothing Then
                blinkTimer.Stop()
                blinkTimer.Dispose()
                blinkTimer = Nothing
            End If
        Catch
        End Try

        Try
            If qrBox IsNot Nothing AndAlso qrBox.Image IsNot Nothing Then
                qrBox.Image.Dispose()
                qrBox.Image = Nothing
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Only the left button drags. Capture is released first, then the native message is sent to
    ''' this form's handle through CustomMessageError's helpers.
    ''' </summary>
    Private Sub DragMove(sender As Object, e As MouseEventArgs)
        If e.Button = MouseButtons.Left Then
            CustomMessageError.ReleaseCapture()
            CustomMessageError.SendMessage(Handle, &HA1, 2, 0)
        End If
    End Sub

    ''' <summary>
    ''' If the snapshot has no Note2 text, the box stays empty; any failure while reading or
    ''' rendering is swallowed and the form still opens.
    ''' </summary>
    Private Sub LoadQr()
        Try
            Dim pkt = Foundation.Runtime.NodeVault.LoadSnapshot()
            Dim messageText = pkt?.Policy?.Note2
            If String.IsNullOrWhiteSpace(messageText) Then Return
            ' The previous bitmap is disposed before it is replaced, so reloading does not leak
            ' GDI handles.
            If qrBox.Image IsNot Nothing Then qrBox.Image.Dispose()
            qrBox.Image = QrCodeBitmapRenderer.RenderText(messageText, qrBox.Width, 4)
        Catch
        End Try
    End Sub

    Private Sub Odemeforum_KeyDown(sender As Object, e As KeyEventArgs)
        If e.KeyCode = Keys.Escape Then
            e.Handled = True
            CloseByUser(sender, EventArgs.Empty)
        End If
    End Sub
    ''' <summary>
    ''' Removes itself first, so showing the form again does not restart the schedule.
    ''' </summary>
    Private Async Sub Odemeforum_Shown(sender As Object, e As EventArgs)
        RemoveHandler Me.Shown, AddressOf Odemeforum_Shown


        If _enableAutoCheck Then
            checkStartUtc = DateTime.UtcNow
            Try
                Await Task.Delay(15000)
                ' Each await can finish after the form has closed, so both flags are re-checked
                ' after it.
                If autoCheckStopped OrElse Me.IsDisposed Then Exit Sub

                If IsCheckWindowExpired() Then
                    StopAutoCheckOnly()
                    Exit Sub
                End If

                Await DoAutoCheckAsync()

                If autoCheckStopped OrElse Me.IsDisposed Then Exit Sub

                If IsCheckWindowExpired() Then
                    StopAutoCheckOnly()
                    Exit Sub
                End If

                ' Example: shown at 0:00, first check at 0:15, and each later check starts 15
                ' seconds after the previous one finishes, until 20:00.
                autoCheckTimer.Start()
            Catch
            End Try
        End If
    End Sub

    Private Async Sub AutoCheckTimer_Tick(sender As Object, e As EventArgs)
        ' DoAutoCheckAsync catches its own errors, so this Async Sub does not raise into the
        ' message loop.
        Await DoAutoCheckAsync()
    End Sub


    ''' <summary>
    ''' Runs on the UI thread, since both the timer's ticks and the continuations after each Await
    ''' return there. That is why a plain Boolean is enough to stop overlapping checks.
    ''' </summary>
    Private Async Function DoAutoCheckAsync() As Task
        If Not _enableAutoCheck Then Exit Function
        If autoCheckStopped OrElse isAutoChecking OrElse Me.IsDisposed Then Exit Function

        If IsCheckWindowExpired() Then
            StopAutoCheckOnly()
            Exit Function
        End If

        isAutoChecking = True

        Try
            ' Stopped for the length of the check so that ticks do not pile up; the Finally block
            ' decides whether to restart it.
            If autoCheckTimer IsNot Nothing Then autoCheckTimer.Stop()

            Dim hasInternet As Boolean = Await HasInternetAsync()

            If autoCheckStopped OrElse Me.IsDisposed Then Exit Function
            ' Leaving here still runs Finally, which restarts the timer, so having no internet
            ' just means trying again 15 seconds later.
            If Not hasInternet Then Exit Function

            Await InitializeAsync()

            If autoCheckStopped OrElse Me.IsDisposed Then Exit Function

            ' Read after InitializeAsync has run the licence re-check. Setting the flag before
            ' Close keeps Finally from restarting the timer.
            If Esasform.kecerli Then
                autoCheckStopped = True
                If autoCheckTimer IsNot Nothing Then autoCheckTimer.Stop()
                If Not Me.IsDisposed Then Me.Close()
                Exit Function
            End If

            If IsCheckWindowExpired() Then
                StopAutoCheckOnly()
                Exit Function
            End If

        Catch
        Finally
            isAutoChecking = False

            ' Restarts only while checking is still allowed and time remains. Otherwise, if time
            ' has run out, checking is stopped for good.
            If Not autoCheckStopped AndAlso Not Me.IsDisposed AndAlso autoCheckTimer IsNot Nothing AndAlso Not IsCheckWindowExpired() Then
                autoCheckTimer.Start()
            ElseIf IsCheckWindowExpired() Then
                StopAutoCheckOnly()
            End If
        End Try
    End Function

    Private Async Function HasInternetAsync() As Task(Of Boolean)
        Return Await Task.Run(Function()
                                  Try
                                      ' Only success counts: a status from 200 to 399 means
                                      ' online. Error statuses throw from GetResponse and, like a
                                      ' timeout, land in the Catch and return False.
                                      Dim req As HttpWebRequest = CType(WebRequest.Create("https://www.google.com/generate_204"), HttpWebRequest)
                                      req.Method = "GET"
                                      ' The 2-second limits keep each probe short on a thread-pool
                                      ' thread, so the UI stays responsive.
                                      req.Timeout = 2000
                                      req.ReadWriteTimeout = 2000
                                      req.AllowAutoRedirect = True

                                      Using resp As HttpWebResponse = CType(req.GetResponse(), HttpWebResponse)
                                          Dim code = CInt(resp.StatusCode)
                                          Return (code >= 200 AndAlso code < 400)
                                      End Using
                                  Catch
                                      Return False
                                  End Try
                              End Function)
    End Function


    Private Async Function InitializeAsync() As Task
        Try
            Dim cachedUser As String = Nothing
            Dim cachedPass As String = Nothing

            ' Without saved credentials, nothing is re-checked and Esasform.kecerli keeps its
            ' current value for the caller to read.
            If Not ConfigHelper.TryGetCredentials(cachedUser, cachedPass) Then Exit Function

            Dim req As New Foundation.Runtime.ConnectRequest With {
                .UserName = cachedUser,
                .Password = cachedPass
            }

            ' The blocking register.yoxlasave call runs off the UI thread. The next line resumes
            ' on the UI thread, so Esasform.lisenziyakontrolayliq runs there.
            Await Task.Run(Sub() register.yoxlasave(req))

            Esasform.lisenziyakontrolayliq(True)

        Catch
        End Try
    End Function

End Class
