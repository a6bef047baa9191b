''' <summary>
''' Shows a fixed-size modal dialog that runs an AutomaticApiUpdateOperation as soon as it appears,
''' streams its progress text into a status label and then switches to a success, failure or
''' cancelled screen before closing itself. ShowUpdateDialog builds the form and returns the result
''' it stores; HandleShown drives the operation and decides which terminal screen to show. One
''' button serves two purposes: while the update runs it requests cancellation once, and after a
''' terminal screen is shown it closes the dialog. The flags _isRunning, _cancellationRequested and
''' _terminalReady are shared by the button handler, the closing guard and HandleShown, and they
''' decide which action is allowed.
''' </summary>
Public NotInheritable Class AutomaticApiUpdateProgressForm
    Inherits Form

    Private ReadOnly _operation As AutomaticApiUpdateOperation
    Private ReadOnly _activityIndicator As ApiUpdateActivityIndicator
    Private ReadOnly _titleLabel As Label
    Private ReadOnly _subtitleLabel As Label
    Private ReadOnly _statusPanel As Panel
    Private ReadOnly _statusLabel As Label
    Private ReadOnly _progressBar As ProgressBar
    Private ReadOnly _actionButton As Button
    ''' <summary>
    ''' Set only in HandleShown, either from ExecuteAsync or as a Failed result built from a caught
    ''' exception; it stays Nothing if the form closes before that point.
    ''' </summary>
    Private _result As AutomaticApiUpdateResult
    ''' <summary>
    ''' Starts True so that OnFormClosing refuses user closes from the moment the form exists until
    ''' an explicit close path clears it.
    ''' </summary>
    Private _isRunning As Boolean = True
    Private _cancellationRequested As Boolean
    ''' <summary>
    ''' Set at the start of each terminal-state method, which switches the action button from
    ''' cancelling to closing.
    ''' </summary>
    Private _terminalReady As Boolean

    Private Sub New(operation As AutomaticApiUpdateOperation)
        If operation Is Nothing Then Throw New ArgumentNullException("operation")
        Me._operation = operation

        Me.Text = "Mobil tətbiq yenilənir"
        Me.ShowInTaskbar = False
        Me.ShowIcon = False
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterParent
        Me.MinimizeBox = False
        Me.MaximizeBox = False
        ' With the control box hidden there is no title-bar close button; OnFormClosing still
        ' blocks Alt+F4 while the update runs.
        Me.ControlBox = False
        Me.AutoScaleMode = AutoScaleMode.Dpi
        Me.ClientSize = New Size(650, 400)
        ' Pinning both minimum and maximum to the current size makes the window non-resizable even
        ' with a fixed dialog border.
        Me.MinimumSize = Me.Size
        Me.MaximumSize = Me.Size
        Me.BackColor = Color.White
        Me.Font = New Font("Segoe UI", 10.0F, FontStyle.Regular)
        Me.UseWaitCursor = False
        Me.DoubleBuffered = True

        Dim header As New Panel() With {
            .Dock = DockStyle.Top,
            .Height = 112,
            .BackColor = Color.FromArgb(15, 23, 42),
            .Padding = New Padding(28, 20, 28, 18)
        }
        Me.Controls.Add(header)

        Dim headerLayout As New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .BackColor = Color.FromArgb(15, 23, 42),
            .ColumnCount = 2,
            .RowCount = 1,
            .Margin = Padding.Empty
        }
        headerLayout.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 76.0F))
        headerLayout.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0F))
        header.Controls.Add(headerLayout)

        _activityIndicator = New ApiUpdateActivityIndicator() With {
            .Size = New Size(60, 60),
            .Anchor = AnchorStyles.Top Or AnchorStyles.Left,
            .Margin = New Padding(0, 5, 14, 0)
        }
        headerLayout.Controls.Add(_activityIndicator, 0, 0)

        Dim headerText As New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .BackColor = Color.FromArgb(15, 23, 42),
            .ColumnCount = 1,
            .RowCount = 2,
            .Margin = Padding.Empty
        }
        headerText.RowStyles.Add(New RowStyle(SizeType.Percent, 58.0F))
        headerText.RowStyles.Add(New RowStyle(SizeType.Percent, 42.0F))
        headerLayout.Controls.Add(headerText, 1, 0)

        _titleLabel = New Label() With {
            .AutoSize = False,
            .Dock = DockStyle.Fill,
            .Text = "Zəhmət olmasa gözləyin",
            .ForeColor = Color.White,
            .Font = New Font("Segoe UI Semibold", 18.0F, FontStyle.Bold),
            .TextAlign = ContentAlignment.BottomLeft
        }
        headerText.Controls.Add(_titleLabel, 0, 0)

        _subtitleLabel = New Label() With {
            .AutoSize = False,
            .Dock = DockStyle.Fill,
            .Text = "Mobil bağlantınız təhlükəsiz şəkildə hazırlanır",
            .ForeColor = Color.FromArgb(165, 243, 232),
            .Font = New Font("Segoe UI", 10.0F, FontStyle.Regular),
            .TextAlign = ContentAlignment.TopLeft
        }
        headerText.Controls.Add(_subtitleLabel, 0, 1)

        Dim bodyLayout As New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .BackColor = Color.White,
            .Padding = New Padding(30, 22, 30, 18),
            .ColumnCount = 1,
            .RowCount = 5
        }
        bodyLayout.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0F))
        bodyLayout.RowStyles.Add(New RowStyle(SizeType.Absolute, 54.0F))
        bodyLayout.RowStyles.Add(New RowStyle(SizeType.Absolute, 58.0F))
        bodyLayout.RowStyles.Add(New RowStyle(SizeType.Absolute, 25.0F))
        bodyLayout.RowStyles.Add(New RowStyle(SizeType.Absolute, 44.0F))
        bodyLayout.RowStyles.Add(New RowStyle(SizeType.Absolute, 55.0F))
        Me.Controls.Add(bodyLayout)
        ' The header is docked Top and the body is docked Fill; bringing the body to the front
        ' makes it dock last, so it fills only the space left below the header.
        bodyLayout.BringToFront()

        Dim infoLabel As New Label() With {
            .AutoSize = False,
            .Dock = DockStyle.Fill,
            .Text = "Hosting xidməti qısa müddətə dayandırılır, API faylları yenilənir və xidmət avtomatik yenidən başladılır.",
            .ForeColor = Color.FromArgb(51, 65, 85),
            .Font = New Font("Segoe UI", 10.5F, FontStyle.Regular),
            .TextAlign = ContentAlignment.MiddleLeft
        }
        bodyLayout.Controls.Add(infoLabel, 0, 0)

        _statusPanel = New Panel() With {
            .Dock = DockStyle.Fill,
            .BackColor = Color.FromArgb(240, 253, 250),
            .Padding = New Padding(16, 8, 16, 8),
            .Margin = New Padding(0, 2, 0, 7)
        }
        bodyLayout.Controls.Add(_statusPanel, 0, 1)

        _statusLabel = New Label() With {
            .AutoSize = False,
            .AutoEllipsis = True,
            .Dock = DockStyle.Fill,
            .Text = "API yeniləməsi başladılır...",
            .ForeColor = Color.FromArgb(13, 148, 136),
            .Font = New Font("Segoe UI Semibold", 10.0F, FontStyle.Bold),
            .TextAlign = ContentAlignment.MiddleLeft
        }
        _statusPanel.Controls.Add(_statusLabel)

        _progressBar = New ProgressBar() With {
            .Dock = DockStyle.Fill,
            .Style = ProgressBarStyle.Marquee,
            .MarqueeAnimationSpeed = 24,
            .Margin = New Padding(0, 4, 0, 4)
        }
        bodyLayout.Controls.Add(_progressBar, 0, 2)

        Dim hintLabel As New Label() With {
            .AutoSize = False,
            .Dock = DockStyle.Fill,
            .Text = "Problem olarsa yeniləməni təhlükəsiz dayandırıb daha sonra manual başladın.",
            .ForeColor = Color.FromArgb(100, 116, 139),
            .Font = New Font("Segoe UI", 9.25F, FontStyle.Regular),
            .TextAlign = ContentAlignment.MiddleLeft
        }
        bodyLayout.Controls.Add(hintLabel, 0, 3)

        Dim buttonFlow As New FlowLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .FlowDirection = FlowDirection.RightToLeft,
            .WrapContents = False,
            .BackColor = Color.White,
            .Padding = New Padding(0, 7, 0, 0),
            .Margin = Padding.Empty
        }
        bodyLayout.Controls.Add(buttonFlow, 0, 4)

        _actionButton = New Button() With {
            .Text = "Yeniləməni dayandır",
            .AutoSize = False,
            .Size = New Size(218, 40),
            .BackColor = Color.White,
            .ForeColor = Color.FromArgb(185, 28, 28),
            .FlatStyle = FlatStyle.Flat,
            .Font = New Font("Segoe UI Semibold", 9.75F, FontStyle.Bold),
            .Cursor = Cursors.Hand,
            .Margin = Padding.Empty,
            .TabStop = True,
            .AccessibleName = "API yeniləməsini təhlükəsiz dayandır"
        }
        _actionButton.FlatAppearance.BorderColor = Color.FromArgb(254, 202, 202)
        _actionButton.FlatAppearance.BorderSize = 1
        _actionButton.FlatAppearance.MouseOverBackColor = Color.FromArgb(254, 242, 242)
        AddHandler _actionButton.Click, AddressOf ActionButton_Click
        buttonFlow.Controls.Add(_actionButton)
        ' The update is started from Shown rather than the constructor, so the dialog is visible
        ' before any work begins.
        AddHandler Me.Shown, AddressOf HandleShown
    End Sub

    ''' <summary>
    ''' Owns the operation only until it starts: if the form cannot be created or shown and the
    ''' operation never started, it is disposed here and the exception is rethrown. Otherwise the
    ''' caller receives whatever result HandleShown stored, which may be Nothing.
    ''' </summary>
    Public Shared Function ShowUpdateDialog(owner As IWin32Window, operation As AutomaticApiUpdateOperation) As AutomaticApiUpdateResult
        Try
            Using form = New AutomaticApiUpdateProgressForm(operation)
                form.ShowDialog(owner)
                Return form._result
            End Using
        Catch
            If Not operation.HasStarted Then
                operation.Dispose()
            End If
            Throw
        End Try
    End Function

    ''' <summary>
    ''' When a terminal screen is showing, the click closes the dialog. Otherwise it asks the
    ''' operation to cancel, at most once per run.
    ''' </summary>
    Private Sub ActionButton_Click(sender As Object, e As EventArgs)
        If Me._terminalReady Then
            ' Form.Close reports CloseReason.UserClosing, so _isRunning must be cleared first or
            ' OnFormClosing would cancel this close.
            Me._isRunning = False
            Me.DialogResult = DialogResult.OK
            Me.Close()
            Return
        End If

        ' Ignores repeated clicks, and clicks after the run has ended but before a terminal screen
        ' is ready.
        If Not Me._isRunning OrElse Me._cancellationRequested Then Return
        Me._cancellationRequested = True
        Me._actionButton.Enabled = False
        Me._actionButton.Text = "Təhlükəsiz dayandırılır..."
        Me._statusLabel.Text = "Yeniləmə dayandırılır. Köhnə API və hosting bərpa edilir..."
        Me._operation.RequestCancellation()
    End Sub

    ''' <summary>
    ''' Runs through Progress(Of String), which posts each report to the UI thread that created it;
    ''' reports can still arrive after the form is disposed, hence the guard. Blank messages are
    ''' dropped, so the previous status stays visible.
    ''' </summary>
    Private Sub UpdateStatus(message As String)
        If Me.IsDisposed OrElse Me.Disposing OrElse String.IsNullOrWhiteSpace(message) Then Return
        Me._statusLabel.Text = message.Trim()
    End Sub

    Protected Overrides Sub OnFormClosing(e As FormClosingEventArgs)
        ' Only user closes are blocked while running; other close reasons, such as a system
        ' shutdown, go through.
        If Me._isRunning AndAlso e.CloseReason = CloseReason.UserClosing Then
            ' The mandatory runtime update must not be closed from the title bar;
            ' terminal actions are exposed explicitly by the update process itself.
            e.Cancel = True
            Return
        End If

        MyBase.OnFormClosing(e)
    End Sub

    Private Async Sub HandleShown(sender As Object, e As EventArgs)
        ' Bring the runtime updater above the main startup/login shell before any blocking work.
        Me.BringToFront()
        ' Yielding after the refresh lets the form finish painting before ExecuteAsync is called.
        Me.Activate()
        Me.Refresh()
        Await Task.Yield()

        ' Created here on the UI thread, so status callbacks marshal back to this form.
        Dim progressReporter As New Progress(Of String)(AddressOf Me.UpdateStatus)
        Try
            Me._result = Await Me._operation.ExecuteAsync(progressReporter)
        Catch ex As Exception
            ' An exception thrown by ExecuteAsync is turned into a Failed result with an empty log
            ' path, so the failure screen is still shown instead of the exception escaping the
            ' Async Sub.
            If Not Me._operation.HasStarted Then
                Me._operation.Dispose()
            End If
            Trace.WriteLine("Automatic API update execution window failed: " & ex.ToString())
            Me._result = New AutomaticApiUpdateResult(AutomaticApiUpdateOutcome.Failed, ex.Message, "")
        End Try

        Try
            ' Checked in order: updated, then Failed, then cancelled. A Nothing result, or one
            ' that matches none of these, shows no terminal screen and falls straight through to
            ' the close in Finally.
            If Me._result IsNot Nothing AndAlso Me._result.WasUpdated Then
                Await Me.ShowSuccessStateAsync()
            ElseIf Me._result IsNot Nothing AndAlso Me._result.Outcome = AutomaticApiUpdateOutcome.Failed Then
                Await Me.ShowFailureStateAsync(Me._result)
            ElseIf Me._result IsNot Nothing AndAlso Me._result.WasCancelled Then
                Await Me.ShowCancelledStateAsync(Me._result)
            End If
        Finally
            ' Every path ends here: after the terminal screen's delay the dialog closes itself
            ' even if the user never clicked. If the user already closed it, ShowUpdateDialog's
            ' Using has disposed the form, and the disposal check prevents a second Close.
            Me._isRunning = False
            If Not Me.IsDisposed AndAlso Not Me.Disposing Then
                Me.DialogResult = DialogResult.OK
                Me.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' _terminalReady is set first so a click during the delay closes the dialog at once.
    ''' </summary>
    Private Async Function ShowSuccessStateAsync() As Task
        ' Success state
        Me._terminalReady = True
        Me._activityIndicator.MarkCompleted()
        Me._titleLabel.Text = "API uğurla güncəlləndi"
        Me._subtitleLabel.Text = "Mobil bağlantınız hazırdır"
        Me._statusPanel.BackColor = Color.FromArgb(236, 253, 245)
        Me._statusLabel.ForeColor = Color.FromArgb(21, 128, 61)
        Me._statusLabel.Text = "✓ Hosting yenidən başladıldı və mobil API istifadəyə hazırdır."
        Me._progressBar.Style = ProgressBarStyle.Continuous
        ' Marquee animation is stopped and the range is set explicitly before Value = 100, so the
        ' bar shows as full rather than animating.
        Me._progressBar.MarqueeAnimationSpeed = 0
        Me._progressBar.Minimum = 0
        Me._progressBar.Maximum = 100
        Me._progressBar.Value = 100
        Me._actionButton.Text = "Bağla"
        Me._actionButton.Enabled = True
        Me._actionButton.ForeColor = Color.FromArgb(21, 128, 61)
        Me._actionButton.FlatAppearance.BorderColor = Color.FromArgb(134, 239, 172)
        Me._actionButton.FlatAppearance.MouseOverBackColor = Color.FromArgb(240, 253, 244)
        Me.Refresh()
        ' Auto-closes after 2.2 seconds unless Close is clicked earlier.
        Await Task.Delay(2200)
    End Function

    Private Async Function ShowFailureStateAsync(result As AutomaticApiUpdateResult) As Task
        ' Failure state
        Me._terminalReady = True
        Me._titleLabel.Text = "API güncəllənmədi"
        Me._subtitleLabel.Text = "Köhnə API qorundu; yeniləmə sonrakı açılışda yenidən sınanacaq"
        Me._statusPanel.BackColor = Color.FromArgb(254, 242, 242)
        Me._statusLabel.ForeColor = Color.FromArgb(185, 28, 28)
        ' Falls back to a fixed message when the error text is missing or blank; otherwise the
        ' trimmed error text is used. A non-blank log path is added on a new line, for example
        ' "timeout" plus the log path gives two lines in the status label.
        Dim errorMessage As String = If(result IsNot Nothing AndAlso Not String.IsNullOrWhiteSpace(result.ErrorMessage), result.ErrorMessage.Trim(), "Keçici bir xəta baş verdi.")
        If result IsNot Nothing AndAlso Not String.IsNullOrWhiteSpace(result.LogPath) Then
            errorMessage &= Environment.NewLine & "Jurnal: " & result.LogPath
        End If
        Me._statusLabel.Text = errorMessage
        Me._progressBar.Style = ProgressBarStyle.Continuous
        Me._progressBar.MarqueeAnimationSpeed = 0
        ' The range is not reset here, so this relies on the bar's default 0 to 100 range, which
        ' gives an empty bar.
        Me._progressBar.Value = 0
        Me._actionButton.Text = "Bağla"
        Me._actionButton.Enabled = True
        Me._actionButton.ForeColor = Color.FromArgb(185, 28, 28)
        Me.Refresh()
        ' The failure screen stays open longest, for 5 seconds, before the Finally block in
        ' HandleShown closes it.
        Await Task.Delay(5000)
    End Function

    Private Async Function ShowCancelledStateAsync(result As AutomaticApiUpdateResult) As Task
        ' Cancelled state
        Me._terminalReady = True
        Me._titleLabel.Text = "API yeniləməsi dayandırıldı"
        Me._subtitleLabel.Text = "Köhnə API təhlükəsiz şəkildə bərpa edildi"
        Me._statusPanel.BackColor = Color.FromArgb(255, 247, 237)
        Me._statusLabel.ForeColor = Color.FromArgb(154, 52, 18)
        ' The cancelled screen shows ErrorMessage without trimming or a fallback; a Nothing or
        ' empty message leaves the status label blank.
        Me._statusLabel.Text = If(result Is Nothing, "", result.ErrorMessage)
        Me._progressBar.Style = ProgressBarStyle.Continuous
        Me._progressBar.MarqueeAnimationSpeed = 0
        Me._progressBar.Value = 0
        Me._actionButton.Text = "Bağla"
        Me._actionButton.Enabled = True
        Me.Refresh()
        ' Auto-closes after 2.5 seconds unless the user clicks Close first.
        Await Task.Delay(2500)
    End Function
End Class
