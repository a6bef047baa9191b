Partial Public NotInheritable Class PrintAgentInstallProgressForm
    Inherits Form


    ''' <summary>
    ''' Service that does the install, check and manual start; the dialog only shows its progress
    ''' and outcome.
    ''' </summary>
    Private ReadOnly _service As PrintAgentInstallationService
    ''' <summary>
    ''' Row style of the fallback row in the content table, kept so ShowManualFallback can raise its
    ''' height from 0 to reveal the panel.
    ''' </summary>
    Private ReadOnly _fallbackRowStyle As RowStyle
    ''' <summary>
    ''' Outcome handed back by ShowInstallDialog; it stays Nothing until an operation either
    ''' succeeds or fails.
    ''' </summary>
    Private _result As PrintAgentInstallResult
    ''' <summary>
    ''' Starts True so the dialog cannot be closed by the user before the first operation has ended;
    ''' HandleShown clears it in its Finally block.
    ''' </summary>
    Private _isRunning As Boolean = True
    ''' <summary>
    ''' Client sizes before and after the fallback panel appears; only the height differs, 350
    ''' versus 440.
    ''' </summary>
    Private Shared ReadOnly NormalClientSize As New Size(650, 350)
    Private Shared ReadOnly FailureClientSize As New Size(650, 440)

    ''' <summary>
    ''' Private so the dialog can only be opened through ShowInstallDialog; the constructor builds
    ''' the layout in code and starts no work itself.
    ''' </summary>
    Private Sub New()
        _service = New PrintAgentInstallationService()

        Text = "SelviRo Print Agent"
        ShowInTaskbar = False
        ShowIcon = False
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterParent
        MinimizeBox = False
        MaximizeBox = False
        ' With no control box, the user has no title-bar close button; OnFormClosing also blocks
        ' other user closes while work runs.
        ControlBox = False
        AutoScaleMode = AutoScaleMode.Dpi
        ClientSize = NormalClientSize
        ' Size is the outer window size worked out from ClientSize; pinning both limits to it
        ' keeps the dialog from being resized.
        MinimumSize = Size
        MaximumSize = Size
        BackColor = Color.White
        Font = New Font("Segoe UI", 10.0F)

        Dim header As New Panel With {
            .Dock = DockStyle.Top,
            .Height = 104,
            .BackColor = Color.FromArgb(15, 23, 42),
            .Padding = New Padding(28, 18, 28, 16)
        }
        Controls.Add(header)

        _titleLabel = New Label With {
            .Dock = DockStyle.Fill,
            .Text = "Print Agent hazırlanır",
            .ForeColor = Color.White,
            .Font = New Font("Segoe UI Semibold", 18.0F, FontStyle.Bold),
            .TextAlign = ContentAlignment.MiddleLeft
        }
        header.Controls.Add(_titleLabel)

        Dim content As New TableLayoutPanel With {
            .Dock = DockStyle.Fill,
            .BackColor = Color.White,
            .Padding = New Padding(30, 22, 30, 18),
            .ColumnCount = 1,
            .RowCount = 6
        }
        content.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0F))
        content.RowStyles.Add(New RowStyle(SizeType.Absolute, 46.0F))
        content.RowStyles.Add(New RowStyle(SizeType.Absolute, 64.0F))
        content.RowStyles.Add(New RowStyle(SizeType.Absolute, 28.0F))
        content.RowStyles.Add(New RowStyle(SizeType.Absolute, 44.0F))
        ' Height 0 keeps the hidden fallback row from taking any space until a failure leaves
        ' manual start available.
        _fallbackRowStyle = New RowStyle(SizeType.Absolute, 0.0F)
        content.RowStyles.Add(_fallbackRowStyle)
        content.RowStyles.Add(New RowStyle(SizeType.Absolute, 50.0F))
        Controls.Add(content)
        ' Docking is laid out from the back of the z-order, so bringing the fill table to the
        ' front makes it fill only the space left under the top-docked header.
        content.BringToFront()

        Dim description As New Label With {
            .Dock = DockStyle.Fill,
            .Text = "Agent birbaşa endiriləcək, yoxlanacaq və Windows ilə avtomatik başlayacaq.",
            .ForeColor = Color.FromArgb(51, 65, 85),
            .Font = New Font("Segoe UI", 10.25F),
            .TextAlign = ContentAlignment.MiddleLeft
        }
        content.Controls.Add(description, 0, 0)

        _statusPanel = New Panel With {
            .Dock = DockStyle.Fill,
            .BackColor = Color.FromArgb(239, 246, 255),
            .Padding = New Padding(16, 8, 16, 8),
            .Margin = New Padding(0, 2, 0, 7)
        }
        content.Controls.Add(_statusPanel, 0, 1)

        _statusLabel = New Label With {
            .Dock = DockStyle.Fill,
            .AutoEllipsis = True,
            .Text = "Kompüterdə Print Agent yoxlanılır...",
            .ForeColor = Color.FromArgb(29, 78, 216),
            .Font = New Font("Segoe UI Semibold", 10.0F, FontStyle.Bold),
            .TextAlign = ContentAlignment.MiddleLeft
        }
        _statusPanel.Controls.Add(_statusLabel)

        ' Marquee style is used until the service reports a percentage, because the length of the
        ' work is not known at first.
        _progressBar = New ProgressBar With {
            .Dock = DockStyle.Fill,
            .Style = ProgressBarStyle.Marquee,
            .MarqueeAnimationSpeed = 24,
            .Margin = New Padding(0, 4, 0, 4)
        }
        content.Controls.Add(_progressBar, 0, 2)

        Dim note As New Label With {
            .Dock = DockStyle.Fill,
            .Text = "Quraşdırma zamanı bir dəfə Windows administrator icazəsi soruşula bilər.",
            .ForeColor = Color.FromArgb(100, 116, 139),
            .Font = New Font("Segoe UI", 9.25F),
            .TextAlign = ContentAlignment.MiddleLeft
        }
        content.Controls.Add(note, 0, 3)

        _fallbackPanel = New TableLayoutPanel With {
            .Dock = DockStyle.Fill,
            .BackColor = Color.FromArgb(248, 250, 252),
            .Padding = New Padding(12, 8, 12, 7),
            .Margin = New Padding(0, 2, 0, 5),
            .ColumnCount = 2,
            .RowCount = 2,
            .Visible = False
        }
        _fallbackPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0F))
        ' The manual-start button gets a fixed 250-pixel column and the open-folder button takes
        ' the rest of the width.
        _fallbackPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 250.0F))
        _fallbackPanel.RowStyles.Add(New RowStyle(SizeType.Absolute, 34.0F))
        _fallbackPanel.RowStyles.Add(New RowStyle(SizeType.Absolute, 36.0F))
        content.Controls.Add(_fallbackPanel, 0, 4)

        _fallbackPathLabel = New Label With {
            .Dock = DockStyle.Fill,
            .AutoEllipsis = True,
            .Text = "",
            .ForeColor = Color.FromArgb(51, 65, 85),
            .Font = New Font("Segoe UI", 9.0F, FontStyle.Bold),
            .TextAlign = ContentAlignment.MiddleLeft
        }
        ' The install-path label spans both columns of the first fallback row, above the two
        ' buttons.
        _fallbackPanel.SetColumnSpan(_fallbackPathLabel, 2)
        _fallbackPanel.Controls.Add(_fallbackPathLabel, 0, 0)

        _openFolderButton = CreateFallbackButton("Qovluğu aç")
        AddHandler _openFolderButton.Click, AddressOf HandleOpenFolder
        _fallbackPanel.Controls.Add(_openFolderButton, 0, 1)

        _manualStartButton = CreateFallbackButton("Əl ilə başlat")
        _manualStartButton.BackColor = Color.FromArgb(37, 99, 235)
        _manualStartButton.ForeColor = Color.White
        _manualStartButton.FlatAppearance.BorderColor = Color.FromArgb(37, 99, 235)
        AddHandler _manualStartButton.Click, AddressOf HandleManualStart
        _fallbackPanel.Controls.Add(_manualStartButton, 1, 1)

        Dim buttonPanel As New FlowLayoutPanel With {
            .Dock = DockStyle.Fill,
            .FlowDirection = FlowDirection.RightToLeft,
            .WrapContents = False,
            .Padding = New Padding(0, 7, 0, 0)
        }
        content.Controls.Add(buttonPanel, 0, 5)

        ' The close button stays hidden until a failure, so a successful run can only end by
        ' closing on its own.
        _closeButton = New Button With {
            .Text = "Bağla",
            .Size = New Size(120, 38),
            .BackColor = Color.White,
            .ForeColor = Color.FromArgb(51, 65, 85),
            .FlatStyle = FlatStyle.Flat,
            .Font = New Font("Segoe UI Semibold", 9.5F, FontStyle.Bold),
            .Cursor = Cursors.Hand,
            .Visible = False
        }
        _closeButton.FlatAppearance.BorderColor = Color.FromArgb(148, 163, 184)
        AddHandler _closeButton.Click, Sub()
                                           DialogResult = DialogResult.OK
                                           Close()
                                       End Sub
        buttonPanel.Controls.Add(_closeButton)

        ' Work starts on Shown and not in the constructor, so the window is already on screen
        ' before the install begins.
        AddHandler Shown, AddressOf HandleShown
    End Sub

    Public Shared Function ShowInstallDialog(owner As IWin32Window) As PrintAgentInstallResult
        Using form As New PrintAgentInstallProgressForm()
            form.ShowDialog(owner)
            ' If the dialog closes without any operation having set _result, the caller still
            ' receives a failed result rather than Nothing.
            Return If(form._result, PrintAgentInstallResult.Failed("Print Agent əməliyyatı tamamlanmadı."))
        End Using
    End Function

    ''' <summary>
    ''' Runs on the UI thread, because the Progress object is created in HandleShown on that thread
    ''' and posts reports back to it.
    ''' </summary>
    Private Sub UpdateProgress(info As HostingOperationProgress)
        ' Reports can still arrive after the form has closed; these are dropped so disposed
        ' controls are not touched.
        If info Is Nothing OrElse IsDisposed OrElse Disposing Then
            Return
        End If

        _statusLabel.Text = info.Message
        If info.HasPercentage Then
            _progressBar.Style = ProgressBarStyle.Continuous
            _progressBar.MarqueeAnimationSpeed = 0
            _progressBar.Minimum = 0
            _progressBar.Maximum = 100
            ' Percentage must lie within 0 to 100, or setting Value throws.
            _progressBar.Value = info.Percentage
        ElseIf info.Stage = HostingOperationStage.Completed Then
            _progressBar.Style = ProgressBarStyle.Continuous
            _progressBar.MarqueeAnimationSpeed = 0
            _progressBar.Value = 100
        Else
            _progressBar.Style = ProgressBarStyle.Marquee
            _progressBar.MarqueeAnimationSpeed = 24
        End If
    End Sub

    Private Sub ShowSuccess(message As String)
        _titleLabel.Text = "Print Agent hazırdır"
        _statusPanel.BackColor = Color.FromArgb(236, 253, 245)
        _statusLabel.ForeColor = Color.FromArgb(21, 128, 61)
        _statusLabel.Text = "✓ " & message
        _progressBar.Style = ProgressBarStyle.Continuous
        _progressBar.MarqueeAnimationSpeed = 0
        _progressBar.Minimum = 0
        _progressBar.Maximum = 100
        _progressBar.Value = 100
        ' Refresh paints the green state at once, before the caller waits a short time and then
        ' closes.
        Refresh()
    End Sub

    Private Sub ShowFailure(message As String)
        _titleLabel.Text = "Print Agent quraşdırılmadı"
        _statusPanel.BackColor = Color.FromArgb(254, 242, 242)
        _statusLabel.ForeColor = Color.FromArgb(185, 28, 28)
        _statusLabel.Text = message
        _progressBar.Style = ProgressBarStyle.Continuous
        _progressBar.MarqueeAnimationSpeed = 0
        _progressBar.Value = 0

        ' The fallback section only appears if the service says the installed executable can be
        ' started by hand; otherwise only the close button is offered.
        ShowManualFallback()
        _closeButton.Visible = True
        _closeButton.Focus()
    End Sub

    Private Sub ShowManualFallback()
        ' When manual start is not possible, the window keeps its normal 350-pixel height.
        If Not _service.CanStartInstalledExecutableManually Then
            Return
        End If

        _fallbackPathLabel.Text = "Quraşdırıldığı yer: " & _service.InstalledExecutablePath
        _fallbackPanel.Visible = True
        _fallbackRowStyle.Height = 82.0F
        ' The window grows from 650 by 350 to 650 by 440, making room for the 82-pixel fallback
        ' row.
        SetFixedClientSize(FailureClientSize)
    End Sub

    ''' <summary>
    ''' Errors opening the folder are shown in a message box and leave the dialog and _result
    ''' unchanged.
    ''' </summary>
    Private Sub HandleOpenFolder(sender As Object, e As EventArgs)
        Try
            _service.OpenInstalledExecutableLocation()
        Catch ex As Exception
            MessageBox.Show(ToUserMessage(ex), "SelviRo Print Agent", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Shared Function CreateFallbackButton(text As String) As Button
        Dim button As New Button With {
            .Text = text,
            .Dock = DockStyle.Fill,
            .BackColor = Color.White,
            .ForeColor = Color.FromArgb(51, 65, 85),
            .FlatStyle = FlatStyle.Flat,
            .Font = New Font("Segoe UI Semibold", 9.0F, FontStyle.Bold),
            .Cursor = Cursors.Hand,
            .Margin = New Padding(2, 1, 6, 1)
        }
        button.FlatAppearance.BorderColor = Color.FromArgb(148, 163, 184)
        Return button
    End Function

    Private Sub SetFixedClientSize(value As Size)
        ' The limits are cleared first because they still pin the old size and would hold
        ' ClientSize where it is; afterwards they are pinned to the new outer size.
        MinimumSize = Size.Empty
        MaximumSize = Size.Empty
        ClientSize = value
        MinimumSize = Size
        MaximumSize = Size
    End Sub

    ''' <summary>
    ''' Turns an exception into the one line shown in the status label and stored in the failed
    ''' result.
    ''' </summary>
    Private Shared Function ToUserMessage(exception As Exception) As String
        If exception Is Nothing Then
            Return "Naməlum xəta baş verdi."
        End If

        If TypeOf exception Is AggregateException Then
            ' Flatten unwraps nested aggregates and the first inner exception is used; an
            ' aggregate with no inner exceptions gives Nothing here, so the general fallback
            ' message is returned.
            exception = DirectCast(exception, AggregateException).Flatten().InnerExceptions.FirstOrDefault()
        End If

        Return If(exception?.Message, "Print Agent əməliyyatı tamamlanmadı.")
    End Function

    Protected Overrides Sub OnFormClosing(e As FormClosingEventArgs)
        ' Only user-initiated closes are blocked, and only while an operation is running; other
        ' close reasons always pass through.
        If _isRunning AndAlso e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Return
        End If

        MyBase.OnFormClosing(e)
    End Sub

    ''' <summary>
    ''' Async Sub event handler: every exception from the service is caught here, since nothing
    ''' above it could observe one.
    ''' </summary>
    Private Async Sub HandleShown(sender As Object, e As EventArgs)
        BringToFront()
        Activate()
        Refresh()
        ' Yield lets the Shown event return and the message loop run, so the dialog is fully drawn
        ' before the service call starts.
        Await Task.Yield()

        Dim progress As New Progress(Of HostingOperationProgress)(AddressOf UpdateProgress)

        Try
            ' Progress reports call UpdateProgress while this await is pending; a thrown exception
            ' goes to the Catch branch as a failure.
            _result = Await _service.EnsureInstalledAndRunningAsync(progress)
            ShowSuccess(_result.Message)
            ' The success state stays visible for 1.8 seconds before the dialog closes.
            Await Task.Delay(1800)
            _isRunning = False
            DialogResult = DialogResult.OK
            Close()
        Catch ex As Exception
            _result = PrintAgentInstallResult.Failed(ToUserMessage(ex))
            ShowFailure(_result.Message)
        Finally
            ' Cleared on both paths; after a failure this lets the close button and manual start
            ' work.
            _isRunning = False
        End Try
    End Sub

    Private Async Sub HandleManualStart(sender As Object, e As EventArgs)
        ' Blocks a second start while the first install or a manual start is still running.
        If _isRunning Then
            Return
        End If

        ' Setting the flag again also blocks user closes for the time of the manual start, and all
        ' three buttons are disabled to match.
        _isRunning = True
        _manualStartButton.Enabled = False
        _openFolderButton.Enabled = False
        _closeButton.Enabled = False
        _statusLabel.Text = "Quraşdırılmış Print Agent əl ilə başladılır və cavabı yoxlanılır..."
        _progressBar.Style = ProgressBarStyle.Marquee
        _progressBar.MarqueeAnimationSpeed = 24

        Try
            _result = Await _service.StartInstalledExecutableManuallyAsync()
            ShowSuccess(_result.Message)
            ' Manual success stays on screen for 1.4 seconds before closing.
            Await Task.Delay(1400)
            _isRunning = False
            DialogResult = DialogResult.OK
            Close()
        Catch ex As Exception
            _result = PrintAgentInstallResult.Failed(ToUserMessage(ex))
            ' ShowFailure runs the fallback and sizing again; with the panel already visible this
            ' leaves the layout as it was.
            ShowFailure(_result.Message)
            ' The buttons are enabled again only on failure, so the user can retry, open the
            ' folder or close.
            _manualStartButton.Enabled = True
            _openFolderButton.Enabled = True
            _closeButton.Enabled = True
        Finally
            _isRunning = False
        End Try
    End Sub
End Class
