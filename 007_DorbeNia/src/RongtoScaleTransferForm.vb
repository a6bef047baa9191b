Imports System.Threading
Imports DevExpress.XtraEditors

Friend NotInheritable Class RongtoScaleTransferForm
    Inherits XtraForm

    ''' <summary>
    ''' Snapshot of the caller's products, copied into a new list in the constructor so later
    ''' changes to the caller's collection never reach a running transfer. ExecuteTransfer reads it
    ''' from a pool thread, so it is never modified after construction.
    ''' </summary>
    Private ReadOnly _products As IReadOnlyList(Of RongtoScalePlu)
    Private ReadOnly _profileStore As RongtoScaleProfileStore
    Private ReadOnly _transferService As RongtoScaleTransferService

    Private ReadOnly _profilesCombo As New ComboBoxEdit()
    Private ReadOnly _profileNameEdit As New TextEdit()
    Private ReadOnly _ipAddressEdit As New TextEdit()
    Private ReadOnly _saveProfileButton As New SimpleButton()
    Private ReadOnly _sendButton As New SimpleButton()
    Private ReadOnly _stopButton As New SimpleButton()
    Private ReadOnly _progressBar As New ProgressBarControl()
    Private ReadOnly _statusLabel As New LabelControl()
    Private ReadOnly _countLabel As New LabelControl()
    Private ReadOnly _batchLabel As New LabelControl()
    Private ReadOnly _logEdit As New MemoEdit()

    ''' <summary>
    ''' Loaded once by LoadProfiles, or replaced by an empty instance when loading fails.
    ''' SaveCurrentProfile changes it through Upsert and writes the whole object back through
    ''' _profileStore.
    ''' </summary>
    Private _settings As RongtoScaleProfileSettings
    ''' <summary>
    ''' Exists only while a send is running. SendButtonClick creates it, and its Finally block
    ''' disposes it and sets it to Nothing. StopButtonClick and OnFormClosing therefore check for
    ''' Nothing before cancelling.
    ''' </summary>
    Private _cancellationSource As CancellationTokenSource
    ''' <summary>
    ''' True from SetBusy(True) until the Finally block of SendButtonClick. It blocks a second send,
    ''' turns the stop button into a cancel button and stops the form from closing.
    ''' </summary>
    Private _busy As Boolean
    ''' <summary>
    ''' Set while RefreshProfileList rebuilds the combo, so the SelectedIndexChanged handler ignores
    ''' the index changes the rebuild makes itself.
    ''' </summary>
    Private _loadingProfiles As Boolean
    ''' <summary>
    ''' Starts at -10 so that a first Sending report at 0% already passes the percent &gt;=
    ''' _lastLoggedPercent + 10 test (0 &gt;= 0) and gets logged.
    ''' </summary>
    Private _lastLoggedPercent As Integer = -10
    ''' <summary>
    ''' Starting stage that the first report of each run is compared against. SendButtonClick resets
    ''' it, so the previous run's last stage cannot hide the new run's first stage message.
    ''' </summary>
    Private _lastLoggedStage As RongtoTransferStage = CType(-1, RongtoTransferStage)
    ''' <summary>
    ''' Never reset, so the first log file failure is reported once per dialog, across all sends.
    ''' </summary>
    Private _logWriteFailureShown As Boolean

    ''' <summary>
    ''' The products are copied before the UI is built, because InitializeUi shows their count.
    ''' LoadProfiles needs the combo and edit boxes that InitializeUi creates, so it must run
    ''' second.
    ''' </summary>
    Public Sub New(products As IEnumerable(Of RongtoScalePlu))
        If products Is Nothing Then Throw New ArgumentNullException(NameOf(products))

        _products = New List(Of RongtoScalePlu)(products).AsReadOnly()
        _profileStore = New RongtoScaleProfileStore()
        _transferService = New RongtoScaleTransferService()

        InitializeUi()
        LoadProfiles()
    End Sub

    ''' <summary>
    ''' Builds the whole layout in code with fixed positions. Only the status group, the log box and
    ''' the two bottom buttons are anchored to follow a resize, although the dialog uses a fixed
    ''' border style.
    ''' </summary>
    Private Sub InitializeUi()
        Text = "Rongto tərəziyə birbaşa göndərmə"
        StartPosition = FormStartPosition.CenterParent
        FormBorderStyle = FormBorderStyle.FixedDialog
        MaximizeBox = False
        MinimizeBox = False
        ShowInTaskbar = False
        ClientSize = New Size(680, 530)
        IconOptions.ShowIcon = False

        Dim header As New PanelControl With {
            .BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder,
            .Dock = DockStyle.Top,
            .Height = 76
        }
        header.Appearance.BackColor = Color.FromArgb(30, 113, 184)
        header.Appearance.Options.UseBackColor = True

        Dim titleLabel As New LabelControl() With {
            .Location = New Point(22, 14),
            .Text = "Məhsulları birbaşa Rongto tərəziyə göndər"
        }
        titleLabel.Appearance.ForeColor = Color.White
        titleLabel.Appearance.Font = New Font("Segoe UI", 13.0F, FontStyle.Bold)
        titleLabel.Appearance.Options.UseForeColor = True
        titleLabel.Appearance.Options.UseFont = True

        Dim subtitleLabel As New LabelControl() With {
            .Location = New Point(23, 43),
            .Text = String.Format("{0} məhsul - bütün siyahı göndəriləcək, Excel fayllarına toxunulmur", _products.Count)
        }
        subtitleLabel.Appearance.ForeColor = Color.FromArgb(225, 239, 250)
        subtitleLabel.Appearance.Font = New Font("Segoe UI", 9.0F)
        subtitleLabel.Appearance.Options.UseForeColor = True
        subtitleLabel.Appearance.Options.UseFont = True

        header.Controls.Add(titleLabel)
        header.Controls.Add(subtitleLabel)

        Dim profileGroup As New GroupControl() With {
            .Text = "Tərəzi bağlantısı",
            .Location = New Point(16, 90),
            .Size = New Size(648, 135),
            .Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        }

        Dim profileLabel As New LabelControl() With {
            .Location = New Point(18, 32),
            .Text = "Yadda saxlanmış tərəzi:"
        }
        _profilesCombo.Location = New Point(155, 29)
        _profilesCombo.Size = New Size(469, 22)
        ' The user can only pick a saved profile here. New names and IPs are typed into the two
        ' edit boxes and stored with the save button.
        _profilesCombo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        ' This event also fires when code sets SelectedIndex, which is why the handler checks
        ' _loadingProfiles.
        AddHandler _profilesCombo.SelectedIndexChanged, AddressOf ProfilesComboSelectedIndexChanged

        Dim nameLabel As New LabelControl() With {
            .Location = New Point(18, 72),
            .Text = "Tərəzi adı:"
        }
        _profileNameEdit.Location = New Point(100, 69)
        _profileNameEdit.Size = New Size(178, 22)
        _profileNameEdit.Properties.NullValuePrompt = "Məsələn: Birinci tərəzi"

        Dim ipLabel As New LabelControl() With {
            .Location = New Point(295, 72),
            .Text = "IP ünvanı:"
        }
        _ipAddressEdit.Location = New Point(360, 69)
        _ipAddressEdit.Size = New Size(146, 22)
        _ipAddressEdit.Properties.NullValuePrompt = "192.168.1.25"

        _saveProfileButton.Location = New Point(514, 68)
        _saveProfileButton.Size = New Size(110, 24)
        _saveProfileButton.Text = "IP-ni yadda saxla"
        AddHandler _saveProfileButton.Click, AddressOf SaveProfileButtonClick

        Dim replaceInfoLabel As New LabelControl() With {
            .Location = New Point(18, 105),
            .Text = "Tam yeniləmə: əvvəl tərəzidəki PLU-lar silinir, sonra bütün siyahı göndərilir."
        }
        replaceInfoLabel.Appearance.ForeColor = Color.FromArgb(190, 92, 20)
        replaceInfoLabel.Appearance.Font = New Font("Segoe UI", 8.5F, FontStyle.Bold)
        replaceInfoLabel.Appearance.Options.UseForeColor = True
        replaceInfoLabel.Appearance.Options.UseFont = True

        profileGroup.Controls.Add(profileLabel)
        profileGroup.Controls.Add(_profilesCombo)
        profileGroup.Controls.Add(nameLabel)
        profileGroup.Controls.Add(_profileNameEdit)
        profileGroup.Controls.Add(ipLabel)
        profileGroup.Controls.Add(_ipAddressEdit)
        profileGroup.Controls.Add(_saveProfileButton)
        profileGroup.Controls.Add(replaceInfoLabel)

        Dim statusGroup As New GroupControl() With {
            .Text = "Göndərmə prosesi",
            .Location = New Point(16, 237),
            .Size = New Size(648, 220),
            .Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        }

        _statusLabel.Location = New Point(18, 31)
        _statusLabel.Text = "Göndərməyə hazırdır."
        _statusLabel.Appearance.Font = New Font("Segoe UI", 10.0F, FontStyle.Bold)
        _statusLabel.Appearance.Options.UseFont = True

        _countLabel.Location = New Point(18, 59)
        ' The total comes from the snapshot. UpdateProgress later replaces this text with the
        ' counts the service reports.
        _countLabel.Text = String.Format("Məhsul: 0 / {0}", _products.Count)

        _batchLabel.Location = New Point(500, 59)
        ' Sizes horizontally and aligns to the far edge, so the batch text stays on the right side
        ' of the group.
        _batchLabel.AutoSizeMode = LabelAutoSizeMode.Horizontal
        _batchLabel.Size = New Size(124, 18)
        _batchLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        _batchLabel.Text = "Paket: 0 / 0"

        _progressBar.Location = New Point(18, 82)
        _progressBar.Size = New Size(606, 25)
        _progressBar.Properties.Minimum = 0
        ' Range 0 to 100 matches the percentage that UpdateProgress computes and clamps.
        _progressBar.Properties.Maximum = 100
        _progressBar.Properties.ShowTitle = True
        _progressBar.Properties.PercentView = True
        _progressBar.EditValue = 0

        _logEdit.Location = New Point(18, 118)
        _logEdit.Size = New Size(606, 82)
        _logEdit.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        ' Read-only for the user. Only AppendUiLog writes here, either directly or through AddLog.
        _logEdit.Properties.ReadOnly = True
        _logEdit.Properties.ScrollBars = ScrollBars.Vertical
        _logEdit.Properties.Appearance.Font = New Font("Consolas", 8.5F)
        _logEdit.Properties.Appearance.Options.UseFont = True

        statusGroup.Controls.Add(_statusLabel)
        statusGroup.Controls.Add(_countLabel)
        statusGroup.Controls.Add(_batchLabel)
        statusGroup.Controls.Add(_progressBar)
        statusGroup.Controls.Add(_logEdit)

        _sendButton.Location = New Point(388, 477)
        _sendButton.Size = New Size(160, 35)
        _sendButton.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        _sendButton.Text = "Tərəziyə göndər"
        _sendButton.Appearance.BackColor = Color.FromArgb(30, 113, 184)
        _sendButton.Appearance.ForeColor = Color.White
        _sendButton.Appearance.Font = New Font("Segoe UI", 9.0F, FontStyle.Bold)
        _sendButton.Appearance.Options.UseBackColor = True
        _sendButton.Appearance.Options.UseForeColor = True
        _sendButton.Appearance.Options.UseFont = True
        AddHandler _sendButton.Click, AddressOf SendButtonClick

        _stopButton.Location = New Point(557, 477)
        _stopButton.Size = New Size(107, 35)
        _stopButton.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        ' The same button closes the dialog when idle and requests cancellation while busy.
        ' SetBusy swaps its caption.
        _stopButton.Text = "Bağla"
        AddHandler _stopButton.Click, AddressOf StopButtonClick

        Controls.Add(header)
        Controls.Add(profileGroup)
        Controls.Add(statusGroup)
        Controls.Add(_sendButton)
        Controls.Add(_stopButton)
        ' Enter triggers a send. SendButtonClick still returns early if a send is already running.
        AcceptButton = _sendButton
    End Sub

    ''' <summary>
    ''' Only a RongtoScaleTransferException from the store is absorbed. The dialog then starts with
    ''' empty settings after a warning, and any other exception leaves the constructor.
    ''' </summary>
    Private Sub LoadProfiles()
        Try
            _settings = _profileStore.Load()
        Catch ex As RongtoScaleTransferException
            _settings = New RongtoScaleProfileSettings()
            XtraMessageBox.Show(Me, ex.Message, "Rongto tərəzi", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

        ' Reselects the profile with the last used IP, or the first profile if none matches.
        RefreshProfileList(_settings.LastUsedIp)
    End Sub

    Private Sub RefreshProfileList(ipToSelect As String)
        _loadingProfiles = True
        Try
            _profilesCombo.Properties.Items.Clear()
            For Each profile As RongtoScaleProfile In _settings.Profiles
                _profilesCombo.Properties.Items.Add(profile)
            Next

            Dim indexToSelect As Integer = -1
            For index As Integer = 0 To _profilesCombo.Properties.Items.Count - 1
                Dim profile = TryCast(_profilesCombo.Properties.Items(index), RongtoScaleProfile)
                If profile IsNot Nothing AndAlso String.Equals(profile.IpAddress, ipToSelect, StringComparison.OrdinalIgnoreCase) Then
                    indexToSelect = index
                    Exit For
                End If
            Next

            If indexToSelect < 0 AndAlso _profilesCombo.Properties.Items.Count > 0 Then
                indexToSelect = 0
            End If

            ' The SelectedIndexChanged raised here is suppressed by _loadingProfiles, so the
            ' selected profile is copied into the edit boxes explicitly just below.
            _profilesCombo.SelectedIndex = indexToSelect
            If indexToSelect >= 0 Then
                ApplySelectedProfile()
            Else
                _profileNameEdit.Text = "Tərəzi 1"
                _ipAddressEdit.Text = String.Empty
            End If
        Finally
            ' Cleared in Finally so that an exception during the rebuild cannot leave the combo
            ' handler switched off for good.
            _loadingProfiles = False
        End Try
    End Sub

    Private Sub ProfilesComboSelectedIndexChanged(sender As Object, e As EventArgs)
        If _loadingProfiles Then Return
        ApplySelectedProfile()
    End Sub

    ''' <summary>
    ''' Copies the chosen profile's name and IP into the edit boxes. A selection that is empty or
    ''' not a profile leaves the boxes unchanged.
    ''' </summary>
    Private Sub ApplySelectedProfile()
        Dim profile = TryCast(_profilesCombo.SelectedItem, RongtoScaleProfile)
        If profile Is Nothing Then Return

        _profileNameEdit.Text = profile.Name
        _ipAddressEdit.Text = profile.IpAddress
    End Sub

    ''' <summary>
    ''' After saving, the list is rebuilt around the saved IP, so the new or updated entry becomes
    ''' the selected one.
    ''' </summary>
    Private Sub SaveProfileButtonClick(sender As Object, e As EventArgs)
        Try
            Dim savedProfile As RongtoScaleProfile = SaveCurrentProfile()
            RefreshProfileList(savedProfile.IpAddress)
            AddLog(savedProfile.Name & " yadda saxlandı: " & savedProfile.IpAddress)
            XtraMessageBox.Show(Me, "Tərəzi IP ünvanı lokal olaraq yadda saxlandı.", "Rongto tərəzi",
                                MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As RongtoScaleTransferException
            XtraMessageBox.Show(Me, ex.Message, "Rongto tərəzi", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    ''' <summary>
    ''' An empty name becomes "Tərəzi " plus the profile count plus one, so with two saved profiles
    ''' it becomes "Tərəzi 3". The name box is updated before the IP is normalised, so it keeps that
    ''' name even if a later step throws. Any RongtoScaleTransferException from normalising,
    ''' upserting or saving goes to the callers, which both catch that type.
    ''' </summary>
    Private Function SaveCurrentProfile() As RongtoScaleProfile
        Dim name As String = _profileNameEdit.Text.Trim
        If name.Length = 0 Then
            name = "Tərəzi " & (_settings.Profiles.Count + 1).ToString
            _profileNameEdit.Text = name
        End If

        Dim ipAddress As String = RongtoScaleAddress.Normalize(_ipAddressEdit.Text)
        Dim profile As RongtoScaleProfile = _settings.Upsert(name, ipAddress)
        _profileStore.Save(_settings)
        Return profile
    End Function

    ''' <summary>
    ''' The profile is saved and the products are validated before any busy state is set, so a
    ''' rejected send leaves the form untouched. The transfer then runs on a pool thread while
    ''' progress comes back through Progress(Of T). Its outcome returns as a RongtoTransferAttempt
    ''' and is handled on the UI thread.
    ''' </summary>
    Private Async Sub SendButtonClick(sender As Object, e As EventArgs)
        If _busy Then Return

        Dim profile As RongtoScaleProfile
        Try
            ' Every send first stores the current name and IP, so the address actually used is
            ' remembered as a profile.
            profile = SaveCurrentProfile()
            RefreshProfileList(profile.IpAddress)
            RongtoScaleTransferService.ValidateProducts(_products)
        Catch ex As RongtoScaleTransferException
            XtraMessageBox.Show(Me, ex.Message, "Göndərmə başlamadı", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End Try

        ' A fresh token source and fresh logging sentinels for each run. The log box is cleared,
        ' so it only shows the current run.
        _cancellationSource = New CancellationTokenSource()
        _lastLoggedPercent = -10
        _lastLoggedStage = CType(-1, RongtoTransferStage)
        _progressBar.EditValue = 0
        _logEdit.Text = String.Empty
        SetBusy(True)
        SetStatus("Göndərmə hazırlanır...", Color.FromArgb(30, 113, 184))
        BeginFileLog(profile)
        AddLog(profile.Name & " - " & profile.IpAddress & " üçün tam göndərmə başladı.")
        AddLog("Qayda: əvvəl tərəzidəki PLU-lar silinəcək, sonra siyahıdakı bütün " &
               _products.Count.ToString & " məhsul göndəriləcək.")

        ' Created on the UI thread, so Progress(Of T) posts each report back to that thread's
        ' context. UpdateProgress can therefore touch controls even though the service reports
        ' from a pool thread.
        Dim transferProgress As New Progress(Of RongtoTransferProgress)(AddressOf UpdateProgress)

        Try
            Dim cancellationToken As CancellationToken = _cancellationSource.Token
            ' ExecuteTransfer catches everything, so transfer failures arrive as attempt.Error
            ' instead of being thrown from this Await.
            Dim attempt As RongtoTransferAttempt =
                Await Task.Run(Function() ExecuteTransfer(profile.IpAddress, transferProgress, cancellationToken))

            If attempt.Error IsNot Nothing Then
                HandleTransferFailure(attempt.Error)
                Return
            End If

            Dim result As RongtoTransferResult = attempt.Result
            ' Set to 100 directly, because the last progress report may have been floored below
            ' 100.
            _progressBar.EditValue = 100
            SetStatus("Göndərmə uğurla tamamlandı.", Color.FromArgb(36, 145, 80))
            AddLog(String.Format("Hazırdır: tərəzi təmizləndi, {0} məhsul {1} paketlə göndərildi.", result.SentCount, result.TotalBatches))
            If result.TruncatedNameCount > 0 Then
                AddLog(result.TruncatedNameCount.ToString &
                       " uzun məhsul adı tərəzinin 36 simvol limitinə uyğun qısaldıldı.")
            End If
            XtraMessageBox.Show(Me, String.Format("{0} ünvanlı tərəzi təmizləndi və {1} məhsul uğurla göndərildi.", profile.IpAddress, result.SentCount),
                                "Göndərmə tamamlandı", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            ' Reached only by exceptions thrown on the UI thread after the await, since the
            ' transfer's own failures come back inside the attempt.
            ShowUnexpectedSdkError("Gözlənilməyən göndərmə xətası baş verdi.", ex)
        Finally
            ' Also runs after the early Return for failures. The UI is always unlocked, and the
            ' source is cleared so the stop and close handlers see no active run.
            SetBusy(False)
            If _cancellationSource IsNot Nothing Then
                _cancellationSource.Dispose()
                _cancellationSource = Nothing
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Runs on a pool thread. It touches no controls and wraps every outcome, including exceptions,
    ''' into an attempt for the UI thread.
    ''' </summary>
    Private Function ExecuteTransfer(ipAddress As String, transferProgress As IProgress(Of RongtoTransferProgress),
                                     cancellationToken As CancellationToken) As RongtoTransferAttempt
        Try
            Dim result As RongtoTransferResult =
                _transferService.Transfer(ipAddress, _products, transferProgress, cancellationToken)
            Return RongtoTransferAttempt.FromResult(result)
        Catch ex As Exception
            Return RongtoTransferAttempt.FromError(ex)
        End Try
    End Function

    ''' <summary>
    ''' Checks run in order and the first match wins. Both cancellation branches only set a status
    ''' and log a line, with no message box or error entry in the file log. A
    ''' RongtoScaleTransferException shows its own message, and the three loading exception types
    ''' get specific texts. Everything else falls through to the generic message.
    ''' </summary>
    Private Sub HandleTransferFailure(exception As Exception)
        Dim cancelException As RongtoScaleTransferCanceledException = TryCast(exception, RongtoScaleTransferCanceledException)
        If cancelException IsNot Nothing Then
            SetStatus("Göndərmə istifadəçi tərəfindən dayandırıldı.", Color.FromArgb(196, 124, 0))
            AddLog(cancelException.Message)
            Return
        End If

        If TypeOf exception Is OperationCanceledException Then
            SetStatus("Göndərmə istifadəçi tərəfindən dayandırıldı.", Color.FromArgb(196, 124, 0))
            AddLog("Göndərmə dayandırıldı. Tərəzidə heç bir dəyişiklik edilmədi.")
            Return
        End If

        Dim transferException As RongtoScaleTransferException = TryCast(exception, RongtoScaleTransferException)
        If transferException IsNot Nothing Then
            SetStatus("Göndərmə tamamlanmadı.", Color.FromArgb(190, 45, 45))
            ' AppendUiLog and TryWriteError are used here instead of AddLog, so the file gets an
            ' error entry that includes the exception rather than a plain line.
            AppendUiLog("XƏTA: " & transferException.Message)
            TryWriteError(transferException.Message, transferException)
            XtraMessageBox.Show(Me, transferException.Message, "Rongto göndərmə xətası", MessageBoxButtons.OK,
                                MessageBoxIcon.Error)
            Return
        End If

        If TypeOf exception Is DllNotFoundException Then
            ShowUnexpectedSdkError("Rongto SDK DLL faylı tapılmadı.", exception)
            Return
        End If

        If TypeOf exception Is BadImageFormatException Then
            ShowUnexpectedSdkError("Rongto SDK arxitekturası uyğun deyil. Proqram x86 rejimində işləməlidir.", exception)
            Return
        End If

        If TypeOf exception Is EntryPointNotFoundException Then
            ShowUnexpectedSdkError("Rongto SDK versiyasında tələb olunan funksiya tapılmadı.", exception)
            Return
        End If

        ShowUnexpectedSdkError("Gözlənilməyən göndərmə xətası baş verdi.", exception)
    End Sub

    ''' <summary>
    ''' The percent is floored and capped at 100. For example, 37 sent of 120 gives floor(30.83) =
    ''' 30, and a TotalCount of 0 gives 0. Labels and status update on every report, but the log
    ''' only takes a line when the stage changes, or during Sending when the percent has risen 10
    ''' points since the last logged value or the last product is sent. So with 30 last logged, 39
    ''' is skipped and 40 is written.
    ''' </summary>
    Private Sub UpdateProgress(info As RongtoTransferProgress)
        If info Is Nothing Then Return

        Dim percent As Integer = 0
        If info.TotalCount > 0 Then
            percent = Math.Min(100, CInt(Math.Floor(info.SentCount * 100.0 / info.TotalCount)))
        End If

        _progressBar.EditValue = percent
        _countLabel.Text = String.Format("Məhsul: {0} / {1}", info.SentCount, info.TotalCount)
        _batchLabel.Text = String.Format("Paket: {0} / {1}", info.BatchIndex, info.TotalBatches)
        SetStatus(info.Message, Color.FromArgb(30, 113, 184))

        ' Each new stage is logged once. _lastLoggedPercent moves only for Sending reports, so
        ' reports from other stages do not disturb the 10-point throttle.
        Dim stageChanged As Boolean = info.Stage <> _lastLoggedStage
        Dim sendingProgress As Boolean = info.Stage = RongtoTransferStage.Sending AndAlso
                                         (percent >= _lastLoggedPercent + 10 OrElse info.SentCount = info.TotalCount)
        If stageChanged OrElse sendingProgress Then
            AddLog(info.Message)
            _lastLoggedStage = info.Stage
            If info.Stage = RongtoTransferStage.Sending Then
                _lastLoggedPercent = percent
            End If
        End If
    End Sub

    ''' <summary>
    ''' When idle this closes the dialog. When busy, cancellation is requested once and the button
    ''' is disabled until SetBusy(False) enables it again at the end of the run.
    ''' </summary>
    Private Sub StopButtonClick(sender As Object, e As EventArgs)
        If Not _busy Then
            Close()
            Return
        End If

        If _cancellationSource IsNot Nothing AndAlso Not _cancellationSource.IsCancellationRequested Then
            _cancellationSource.Cancel()
            _stopButton.Enabled = False
            SetStatus("Dayandırma sorğusu Rongto SDK-ya göndərildi...", Color.FromArgb(196, 124, 0))
            AddLog("Dayandırma sorğusu SDK-ya göndərildi.")
        End If
    End Sub

    ''' <summary>
    ''' The stop button is always enabled here, which undoes the disabling done after a stop request
    ''' once the run finishes.
    ''' </summary>
    Private Sub SetBusy(value As Boolean)
        _busy = value
        _profilesCombo.Enabled = Not value
        _profileNameEdit.Enabled = Not value
        _ipAddressEdit.Enabled = Not value
        _saveProfileButton.Enabled = Not value
        _sendButton.Enabled = Not value
        _stopButton.Enabled = True
        _stopButton.Text = If(value, "Dayandır", "Bağla")
    End Sub

    Private Sub SetStatus(message As String, color As Color)
        _statusLabel.Text = message
        _statusLabel.Appearance.ForeColor = color
        _statusLabel.Appearance.Options.UseForeColor = True
    End Sub

    ''' <summary>
    ''' The line goes to the screen first. A failing file write never interrupts the caller; it only
    ''' produces the one-time warning.
    ''' </summary>
    Private Sub AddLog(message As String)
        AppendUiLog(message)

        Try
            RongtoScaleTransferLog.Write(message)
        Catch ex As Exception
            ShowLogWriteFailure(ex)
        End Try
    End Sub

    Private Sub AppendUiLog(message As String)
        ' Each line is prefixed with the local time of day, and the first line is written without
        ' a leading newline.
        Dim line As String = DateTime.Now.ToString("HH:mm:ss") & "  " & message
        If _logEdit.Text.Length = 0 Then
            _logEdit.Text = line
        Else
            _logEdit.Text &= Environment.NewLine & line
        End If
        ' Moves the caret to the end of the text after every append.
        _logEdit.SelectionStart = _logEdit.Text.Length
    End Sub

    ''' <summary>
    ''' Opens the file log entry for this run with the profile and product count. A failure here is
    ''' reported like any other log write failure and does not stop the send.
    ''' </summary>
    Private Sub BeginFileLog(profile As RongtoScaleProfile)
        Try
            RongtoScaleTransferLog.BeginTransfer(profile.Name, profile.IpAddress, _products.Count)
        Catch ex As Exception
            ShowLogWriteFailure(ex)
        End Try
    End Sub

    Private Sub TryWriteError(message As String, exception As Exception)
        Try
            RongtoScaleTransferLog.WriteError(message, exception)
        Catch logException As Exception
            ShowLogWriteFailure(logException)
        End Try
    End Sub

    ''' <summary>
    ''' Only the first failure is shown, and only in the on-screen log, because writing it to the
    ''' file would fail again.
    ''' </summary>
    Private Sub ShowLogWriteFailure(exception As Exception)
        If _logWriteFailureShown Then Return
        _logWriteFailureShown = True
        AppendUiLog("DİQQƏT: tətbiq qovluğunda TXT log faylı yazılmadı: " & exception.Message)
    End Sub

    ''' <summary>
    ''' Shared failure path: red status, a screen log line with both texts, a file error entry, then
    ''' a modal error box.
    ''' </summary>
    Private Sub ShowUnexpectedSdkError(message As String, exception As Exception)
        SetStatus("Göndərmə tamamlanmadı.", Color.FromArgb(190, 45, 45))
        AppendUiLog("XƏTA: " & message & " " & exception.Message)
        TryWriteError(message, exception)
        XtraMessageBox.Show(Me, message & Environment.NewLine & exception.Message, "Rongto göndərmə xətası",
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    ''' <summary>
    ''' While busy the close is cancelled and a cancellation is requested instead. The user must
    ''' close again after SendButtonClick's Finally clears _busy. Only an idle close reaches the
    ''' base handler.
    ''' </summary>
    Protected Overrides Sub OnFormClosing(e As FormClosingEventArgs)
        If _busy Then
            e.Cancel = True
            If _cancellationSource IsNot Nothing AndAlso Not _cancellationSource.IsCancellationRequested Then
                _cancellationSource.Cancel()
                _stopButton.Enabled = False
                SetStatus("Dayandırma sorğusu Rongto SDK-ya göndərildi...", Color.FromArgb(196, 124, 0))
            End If
            Return
        End If

        MyBase.OnFormClosing(e)
    End Sub

    ''' <summary>
    ''' Carries either a result or an exception from the pool thread back to the awaiting UI code.
    ''' The private constructor and the two factories ensure exactly one of the two is set.
    ''' </summary>
    Private NotInheritable Class RongtoTransferAttempt
        Private Sub New(result As RongtoTransferResult, [error] As Exception)
            Me.Result = result
            Me.Error = [error]
        End Sub

        Public ReadOnly Property Result As RongtoTransferResult
        Public ReadOnly Property [Error] As Exception

        Public Shared Function FromResult(result As RongtoTransferResult) As RongtoTransferAttempt
            Return New RongtoTransferAttempt(result, Nothing)
        End Function

        Public Shared Function FromError([error] As Exception) As RongtoTransferAttempt
            Return New RongtoTransferAttempt(Nothing, [error])
        End Function
    End Class
End Class
