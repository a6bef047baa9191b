Imports System.Data.SqlClient
Imports System.IO.Ports
Imports System.Net
Imports System.Management
Imports System.Net.Http
Imports System.Text
Imports Newtonsoft.Json
Imports System.Text.Json
Partial Public Class PerakendeAyarControl
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Loads the saved sale interaction settings into the sale-security tab. Any failure is written
    ''' to the sales log and shown in the status label, so the screen still opens with whatever the
    ''' controls held before.
    ''' </summary>
    Private Sub SatisTehlukesizlikAyarlariYukle()
        Try
            ' The tab is ensured first, because the settings are then pushed into that tab's
            ' combos and labels.
            EnsureSatisTehlukesizlikTab()
            ApplySatisTehlukesizlikSettingsToUi(PerakendeSatisInteractionSettingsService.Load())
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "Satış qısayol ayarları yüklənmədi.")
            LabelControlSatisTehlukesizlikStatus.Text = "Ayarlar yüklənmədi: " & ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when saving and logging both finish, and False after any exception. The
    ''' optional flag defaults to True and is passed to Save unchanged.
    ''' </summary>
    Private Function SatisTehlukesizlikAyarlariSaxla(Optional saveSettings As Boolean = True) As Boolean
        Try
            ' This is read before Save, so the log entry below records the settings that this save
            ' replaces rather than the new ones twice.
            Dim previousSettings = PerakendeSatisInteractionSettingsService.Load()
            Dim settings = ReadSatisTehlukesizlikSettingsFromUi()

            PerakendeSatisInteractionSettingsService.Save(settings, saveSettings)

            Dim previous = PerakendeSatisInteractionSettingsService.Describe(previousSettings)
            Dim current = PerakendeSatisInteractionSettingsService.Describe(settings)
            ' Changed is True only when the two descriptions differ in an ordinal, case-sensitive
            ' compare. The entry is written even when nothing changed, for example when Save is
            ' pressed twice with the same selections (Changed=False).
            PerakendeSatisLogger.Info("SALE_INTERACTION_SETTINGS_SAVED", "Changed=" & (Not String.Equals(previous, current, StringComparison.Ordinal)).ToString() & Environment.NewLine & "Previous: " & previous & Environment.NewLine & "Current: " & current)

            ' The status text tells the user the values are kept on this machine only and do not
            ' spread to other computers.
            LabelControlSatisTehlukesizlikStatus.Text = "Lokalda saxlanıldı, bütün kompüterlərə şamil olunmur."
            Return True
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "Satış qısayol ayarları saxlanmadı.")
            LabelControlSatisTehlukesizlikStatus.Text = "Ayarlar saxlanmadı: " & ex.Message
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Rebuilds the hint from the combos as they stand now, not from saved settings, so the user
    ''' sees the effect of a choice before pressing Save.
    ''' </summary>
    Private Sub SatisTehlukesizlikKontrolleriniYenile()
        ' Skips the refresh while the policy combo or the hint label is still Nothing.
        If ComboReceiptlessPolicy Is Nothing OrElse LabelControlSatisTehlukesizlikHint Is Nothing Then Return

        Dim settings = ReadSatisTehlukesizlikSettingsFromUi()
        Dim receiptlessDisabled = PerakendeSatisInteractionSettingsService.IsReceiptlessDisabled(settings)
        ' The receiptless shortcut can't be chosen while the policy disables receiptless sales.
        ' The note below says both the button and the shortcut are closed in that case.
        ComboReceiptlessShortcut.Enabled = Not receiptlessDisabled

        Dim notes As New List(Of String)
        ' The compare ignores case, so "f12" also adds the warning that F12 stops opening the
        ' quick menu.
        If String.Equals(settings.CashPaymentShortcut, "F12", StringComparison.OrdinalIgnoreCase) Then
            notes.Add("F12 nağd ödəniş üçün seçilərsə, satış ekranında F12 artıq Cəld Menyunu açmayacaq; Cəld Menyu düyməsi işləməyə davam edəcək.")
        End If

        ' Exactly one of three notes is chosen, and the disabled case is tested first. The colour
        ' runs green, orange, then red as receiptless sales become less guarded: closed, confirmed
        ' with amount and item count, or completed without asking.
        If receiptlessDisabled Then
            notes.Add("Qəbzsiz satış düyməsi və qısayolu tam bağlanacaq.")
            LabelControlSatisTehlukesizlikHint.Appearance.ForeColor = Color.DarkGreen
        ElseIf PerakendeSatisInteractionSettingsService.RequiresReceiptlessConfirmation(settings) Then
            notes.Add("Qəbzsiz satışdan əvvəl məbləğ və məhsul sayı göstərilərək ayrıca təsdiq soruşulacaq.")
            LabelControlSatisTehlukesizlikHint.Appearance.ForeColor = Color.DarkOrange
        Else
            notes.Add("Qəbzsiz satış hazırkı kimi təsdiq soruşmadan tamamlanacaq.")
            LabelControlSatisTehlukesizlikHint.Appearance.ForeColor = Color.Firebrick
        End If
        ' This note is always added, because an active fiscal register keeps receiptless sales
        ' closed whatever policy is chosen.
        notes.Add("Fiskal kassa aktivdirsə qəbzsiz satış bu parametrdən asılı olmayaraq bağlı qalır.")
        ' DevExpress applies Appearance.ForeColor only when UseForeColor is set, so without this
        ' line the colours chosen above would not show.
        LabelControlSatisTehlukesizlikHint.Appearance.Options.UseForeColor = True
        ' Each note becomes one line. For example, F12 as the cash shortcut with the confirmation
        ' policy gives three lines: the F12 warning, the confirmation note and the fiscal note.
        LabelControlSatisTehlukesizlikHint.Text = String.Join(Environment.NewLine, notes.ToArray())
    End Sub

    ''' <summary>
    ''' One handler serves all four combos, so any change to a shortcut or policy redraws the hint
    ''' and the enabled state of the shortcut combo.
    ''' </summary>
    Private Sub ComboSatisTehlukesizlik_SelectedIndexChanged(sender As Object, e As EventArgs) Handles _
    ComboReceiptlessPolicy.SelectedIndexChanged, _
    ComboReceiptlessShortcut.SelectedIndexChanged, _
    ComboReceiptPaymentShortcut.SelectedIndexChanged, _
    ComboCashPaymentShortcut.SelectedIndexChanged
        SatisTehlukesizlikKontrolleriniYenile()
    End Sub

    Private Sub SimpleButtonSatisTehlukesizlikSave_Click(sender As Object, e As EventArgs) Handles SimpleButtonSatisTehlukesizlikSave.Click
        ' The Boolean result is not needed here, because the save method writes the success or
        ' failure text to the status label itself.
        SatisTehlukesizlikAyarlariSaxla()
    End Sub

    Private Sub SimpleButtonSatisTehlukesizlikDefaults_Click(sender As Object, e As EventArgs) Handles SimpleButtonSatisTehlukesizlikDefaults.Click
        ' Only the controls are filled with the legacy defaults; nothing is stored until the user
        ' presses Save, as the status text says.
        ApplySatisTehlukesizlikSettingsToUi(PerakendeSatisInteractionSettingsService.LegacyDefaults())
        LabelControlSatisTehlukesizlikStatus.Text = "Mövcud proqram qaydaları seçildi. Tətbiq etmək üçün Saxla düyməsinə basın."
    End Sub

    Private Sub SimpleButtonSatisTehlukesizlikClose_Click(sender As Object, e As EventArgs) Handles SimpleButtonSatisTehlukesizlikClose.Click
        RequestClose()
    End Sub

    ''' <summary>
    ''' Builds the log settings tab in code the first time it is called. Later calls return at once
    ''' because the tab field is already set, so the controls are never duplicated.
    ''' </summary>
    Private Sub EnsureLogAyarTab()
        If TabPageLogAyar IsNot Nothing Then Return

        TabPageLogAyar = New TabPage()
        TabPageLogAyar.Location = New Point(4, 22)
        TabPageLogAyar.Name = "TabPageLogAyar"
        TabPageLogAyar.Padding = New Padding(3)
        TabPageLogAyar.Size = New Size(728, 496)
        TabPageLogAyar.TabIndex = 3
        TabPageLogAyar.Text = "Log Ayari"
        TabPageLogAyar.UseVisualStyleBackColor = True

        CheckEditLogEnabled = New DevExpress.XtraEditors.CheckEdit()
        CheckEditLogEnabled.Location = New Point(25, 30)
        CheckEditLogEnabled.Name = "CheckEditLogEnabled"
        CheckEditLogEnabled.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        CheckEditLogEnabled.Properties.Caption = "Perakende satis logu saxlanilsin"
        CheckEditLogEnabled.Size = New Size(260, 20)
        CheckEditLogEnabled.TabIndex = 1

        CheckEditLogEmailEnabled = New DevExpress.XtraEditors.CheckEdit()
        CheckEditLogEmailEnabled.Location = New Point(25, 65)
        CheckEditLogEmailEnabled.Name = "CheckEditLogEmailEnabled"
        CheckEditLogEmailEnabled.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        CheckEditLogEmailEnabled.Properties.Caption = "Log emaile avtomatik gonderilsin"
        CheckEditLogEmailEnabled.Size = New Size(260, 20)
        CheckEditLogEmailEnabled.TabIndex = 2

        LabelControlLogEmail = New DevExpress.XtraEditors.LabelControl()
        LabelControlLogEmail.Location = New Point(25, 111)
        LabelControlLogEmail.Name = "LabelControlLogEmail"
        LabelControlLogEmail.Size = New Size(64, 13)
        LabelControlLogEmail.Text = "Email adresi:"

        TextEditLogEmail = New DevExpress.XtraEditors.TextEdit()
        TextEditLogEmail.Location = New Point(125, 106)
        TextEditLogEmail.Name = "TextEditLogEmail"
        TextEditLogEmail.Size = New Size(360, 22)
        TextEditLogEmail.TabIndex = 3

        LabelControlLogInterval = New DevExpress.XtraEditors.LabelControl()
        LabelControlLogInterval.Location = New Point(25, 150)
        LabelControlLogInterval.Name = "LabelControlLogInterval"
        LabelControlLogInterval.Size = New Size(93, 13)
        LabelControlLogInterval.Text = "Gonderme araligi:"

        SpinEditLogIntervalHours = New DevExpress.XtraEditors.SpinEdit()
        ' The four-integer Decimal constructor takes low, middle and high bits plus flags, so this
        ' is the value 5, the default number of hours between log e-mails.
        SpinEditLogIntervalHours.EditValue = New Decimal(New Integer() {5, 0, 0, 0})
        SpinEditLogIntervalHours.Location = New Point(125, 145)
        SpinEditLogIntervalHours.Name = "SpinEditLogIntervalHours"
        SpinEditLogIntervalHours.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        SpinEditLogIntervalHours.Properties.IsFloatValue = False
        SpinEditLogIntervalHours.Properties.Mask.EditMask = "n0"
        ' The interval is limited to whole hours from 1 to 168, that is, up to one week.
        SpinEditLogIntervalHours.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        SpinEditLogIntervalHours.Properties.MaxValue = New Decimal(New Integer() {168, 0, 0, 0})
        SpinEditLogIntervalHours.Size = New Size(80, 22)
        SpinEditLogIntervalHours.TabIndex = 4

        LabelControlLogFolder = New DevExpress.XtraEditors.LabelControl()
        LabelControlLogFolder.Location = New Point(25, 222)
        LabelControlLogFolder.Name = "LabelControlLogFolder"
        LabelControlLogFolder.Size = New Size(230, 13)
        ' The folder path is shown at build time and shown again each time the settings are
        ' loaded.
        LabelControlLogFolder.Text = "Log papkasi: " & PerakendeSatisLogger.LogFolderPath

        LabelControlLogRetention = New DevExpress.XtraEditors.LabelControl()
        LabelControlLogRetention.Location = New Point(25, 188)
        LabelControlLogRetention.Name = "LabelControlLogRetention"
        LabelControlLogRetention.Size = New Size(88, 13)
        LabelControlLogRetention.Text = "Log saxlanma:"

        SpinEditLogRetentionDays = New DevExpress.XtraEditors.SpinEdit()
        ' The retention default is 3 days, and the allowed range below is 1 to 365 whole days.
        SpinEditLogRetentionDays.EditValue = New Decimal(New Integer() {3, 0, 0, 0})
        SpinEditLogRetentionDays.Location = New Point(125, 183)
        SpinEditLogRetentionDays.Name = "SpinEditLogRetentionDays"
        SpinEditLogRetentionDays.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        SpinEditLogRetentionDays.Properties.IsFloatValue = False
        SpinEditLogRetentionDays.Properties.Mask.EditMask = "n0"
        SpinEditLogRetentionDays.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        SpinEditLogRetentionDays.Properties.MaxValue = New Decimal(New Integer() {365, 0, 0, 0})
        SpinEditLogRetentionDays.Size = New Size(80, 22)
        SpinEditLogRetentionDays.TabIndex = 5

        ' The suffix label is kept only in a local variable, so after this method it can be
        ' reached only through the tab's Controls collection.
        Dim labelControlLogRetentionSuffix = New DevExpress.XtraEditors.LabelControl()
        labelControlLogRetentionSuffix.Location = New Point(220, 188)
        labelControlLogRetentionSuffix.Name = "LabelControlLogRetentionSuffix"
        labelControlLogRetentionSuffix.Size = New Size(210, 13)
        labelControlLogRetentionSuffix.Text = "gunden sonra avtomatik silinsin"

        SimpleButtonLogSave = New DevExpress.XtraEditors.SimpleButton()
        SimpleButtonLogSave.Location = New Point(25, 260)
        SimpleButtonLogSave.Name = "SimpleButtonLogSave"
        SimpleButtonLogSave.Size = New Size(86, 28)
        SimpleButtonLogSave.TabIndex = 6
        SimpleButtonLogSave.Text = "Saxla"

        SimpleButtonLogTest = New DevExpress.XtraEditors.SimpleButton()
        SimpleButtonLogTest.Location = New Point(125, 260)
        SimpleButtonLogTest.Name = "SimpleButtonLogTest"
        SimpleButtonLogTest.Size = New Size(100, 28)
        SimpleButtonLogTest.TabIndex = 7
        SimpleButtonLogTest.Text = "Test Email"

        SimpleButtonLogClose = New DevExpress.XtraEditors.SimpleButton()
        SimpleButtonLogClose.Location = New Point(240, 260)
        SimpleButtonLogClose.Name = "SimpleButtonLogClose"
        SimpleButtonLogClose.Size = New Size(86, 28)
        SimpleButtonLogClose.TabIndex = 8
        SimpleButtonLogClose.Text = "Cixis"

        ' The status label shows the result of log saves and e-mail tests. Its navy colour takes
        ' effect only because UseForeColor is set.
        LabelControlLogStatus = New DevExpress.XtraEditors.LabelControl()
        LabelControlLogStatus.Appearance.ForeColor = Color.Navy
        LabelControlLogStatus.Appearance.Options.UseForeColor = True
        LabelControlLogStatus.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        LabelControlLogStatus.Location = New Point(25, 310)
        LabelControlLogStatus.Name = "LabelControlLogStatus"
        LabelControlLogStatus.Size = New Size(630, 40)
        LabelControlLogStatus.Text = ""

        ' All controls are added to the page first, and the finished page is added to TabControl1
        ' last.
        TabPageLogAyar.Controls.Add(CheckEditLogEnabled)
        TabPageLogAyar.Controls.Add(CheckEditLogEmailEnabled)
        TabPageLogAyar.Controls.Add(LabelControlLogEmail)
        TabPageLogAyar.Controls.Add(TextEditLogEmail)
        TabPageLogAyar.Controls.Add(LabelControlLogInterval)
        TabPageLogAyar.Controls.Add(SpinEditLogIntervalHours)
        TabPageLogAyar.Controls.Add(LabelControlLogRetention)
        TabPageLogAyar.Controls.Add(SpinEditLogRetentionDays)
        TabPageLogAyar.Controls.Add(labelControlLogRetentionSuffix)
        TabPageLogAyar.Controls.Add(LabelControlLogFolder)
        TabPageLogAyar.Controls.Add(SimpleButtonLogSave)
        TabPageLogAyar.Controls.Add(SimpleButtonLogTest)
        TabPageLogAyar.Controls.Add(SimpleButtonLogClose)
        TabPageLogAyar.Controls.Add(LabelControlLogStatus)
        TabControl1.Controls.Add(TabPageLogAyar)
    End Sub

    ''' <summary>
    ''' Copies the stored log settings into the log tab, creating the tab first if needed. A failure
    ''' is only logged; the status label is not changed.
    ''' </summary>
    Private Sub LogAyarlariYukle()
        Try
            EnsureLogAyarTab()
            CheckEditLogEnabled.Checked = My.Settings.perakendeLogEnabled
            CheckEditLogEmailEnabled.Checked = My.Settings.perakendeLogEmailEnabled
            TextEditLogEmail.Text = My.Settings.perakendeLogEmailTo
            Dim intervalHours = My.Settings.perakendeLogEmailIntervalHours
            ' A stored interval below 1 falls back to the spin editor's default of 5, so a stored
            ' 0 is shown as 5.
            If intervalHours < 1 Then intervalHours = 5
            SpinEditLogIntervalHours.Value = intervalHours
            Dim retentionDays = My.Settings.perakendeLogRetentionDays
            ' In the same way, a stored retention below 1 is shown as the default of 3 days.
            If retentionDays < 1 Then retentionDays = 3
            SpinEditLogRetentionDays.Value = retentionDays
            LabelControlLogFolder.Text = "Log papkasi: " & PerakendeSatisLogger.LogFolderPath
            ' Enabled states are refreshed after the checkboxes are loaded, so they match the
            ' stored values and not the build-time defaults.
            LogAyarKontrolleriniYenile()
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "Log ayarları yüklənmədi.")
        End Try
    End Sub

    ''' <summary>
    ''' Copies the log tab into My.Settings and persists it only when saveSettings is True. It then
    ''' restarts the e-mail service and, when checkEmailNow is True, runs an immediate check. It
    ''' returns False and fills the status label on any exception.
    ''' </summary>
    Private Function LogAyarlariSaxla(Optional saveSettings As Boolean = True, Optional checkEmailNow As Boolean = True) As Boolean
        Try
            My.Settings.perakendeLogEnabled = CheckEditLogEnabled.Checked
            My.Settings.perakendeLogEmailEnabled = CheckEditLogEmailEnabled.Checked
            My.Settings.perakendeLogEmailTo = TextEditLogEmail.Text.Trim()
            ' Math.Max keeps at least 1 even if the spin editor yields 0; for example 0 becomes 1.
            ' The retention line below follows the same rule.
            My.Settings.perakendeLogEmailIntervalHours = Math.Max(1, Convert.ToInt32(SpinEditLogIntervalHours.Value))
            My.Settings.perakendeLogRetentionDays = Math.Max(1, Convert.ToInt32(SpinEditLogRetentionDays.Value))
            If saveSettings Then
                My.Settings.Save()
            End If
            ' Start is called on every save, whether or not e-mailing is checked.
            PerakendeLogEmailService.Start()
            If checkEmailNow Then
                PerakendeLogEmailService.CheckNow()
            End If
            Return True
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "Log ayarları saxlanmadı.")
            LabelControlLogStatus.Text = "Log ayarları saxlanmadı: " & ex.Message
            Return False
        End Try
    End Function

    ''' <summary>
    ''' E-mail controls need both checkboxes to be ticked, while retention and the folder label need
    ''' only logging to be on. For example, with logging off and e-mail ticked, every e-mail control
    ''' is disabled, but the e-mail checkbox keeps its value and is saved as it is.
    ''' </summary>
    Private Sub LogAyarKontrolleriniYenile()
        Dim loggingEnabled = CheckEditLogEnabled.Checked
        Dim emailEnabled = loggingEnabled AndAlso CheckEditLogEmailEnabled.Checked

        CheckEditLogEmailEnabled.Enabled = loggingEnabled
        LabelControlLogEmail.Enabled = emailEnabled
        TextEditLogEmail.Enabled = emailEnabled
        LabelControlLogInterval.Enabled = emailEnabled
        SpinEditLogIntervalHours.Enabled = emailEnabled
        SimpleButtonLogTest.Enabled = emailEnabled
        LabelControlLogRetention.Enabled = loggingEnabled
        SpinEditLogRetentionDays.Enabled = loggingEnabled
        LabelControlLogFolder.Enabled = loggingEnabled
    End Sub

    Private Sub CheckEditLogEnabled_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEditLogEnabled.CheckedChanged
        LogAyarKontrolleriniYenile()
    End Sub

    Private Sub CheckEditLogEmailEnabled_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEditLogEmailEnabled.CheckedChanged
        LogAyarKontrolleriniYenile()
    End Sub

    Private Sub SimpleButtonLogSave_Click(sender As Object, e As EventArgs) Handles SimpleButtonLogSave.Click
        ' The success text is set only on True; on failure the save method has already written the
        ' error text.
        If LogAyarlariSaxla() Then
            LabelControlLogStatus.Text = "Log ayarları saxlanıldı."
        End If
    End Sub

    Private Sub SimpleButtonLogClose_Click(sender As Object, e As EventArgs) Handles SimpleButtonLogClose.Click
        RequestClose()
    End Sub
    ''' <summary>
    ''' Closes the screen, and any exception from closing is ignored.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            RequestClose()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Opens the kassasiyahi dialog modally, owned by the containing form, with this control as its
    ''' SettingsTarget. The Using block disposes the dialog when it closes.
    ''' </summary>
    Private Sub TextEdit1_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles TextEdit1.ButtonClick
        Try
            Using f As New kassasiyahi()
                f.SettingsTarget = Me
                f.ShowDialog(FindForm())
            End Using
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' No Handles clause is attached here; SimpleButton5.Click is handled by SimpleButton5_Click_1.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs)
        RequestClose()
    End Sub

    ''' <summary>
    ''' CheckEdit4 is a prerequisite for CheckEdit2 and CheckEdit3. Ticking either of them ticks
    ''' CheckEdit4, and the _applyingGeneralSettings flag stops this rule while settings are being
    ''' written into the boxes.
    ''' </summary>
    Private Sub CheckEdit2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit2.CheckedChanged
        If _applyingGeneralSettings Then Return

        Try
            If CheckEdit2.Checked Then
                If CheckEdit4.Checked = False Then
                    ' Setting CheckEdit4 to True raises its own handler, which acts only on False,
                    ' so the change doesn't bounce back.
                    CheckEdit4.Checked = True
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CheckEdit3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit3.CheckedChanged
        If _applyingGeneralSettings Then Return

        Try
            If CheckEdit3.Checked Then
                If CheckEdit4.Checked = False Then
                    CheckEdit4.Checked = True
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Clearing CheckEdit4 clears CheckEdit2 and CheckEdit3. Their handlers act only when ticked,
    ''' so clearing them raises no further changes.
    ''' </summary>
    Private Sub CheckEdit4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit4.CheckedChanged
        If _applyingGeneralSettings Then Return

        Try
            If CheckEdit4.Checked = False Then
                If CheckEdit2.Checked Then
                    CheckEdit2.Checked = False
                End If
                If CheckEdit3.Checked Then
                    CheckEdit3.Checked = False
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Builds the register object from the endpoint text, the port and the userpin column of the
    ''' current nbaayar row. A non-numeric port makes Integer.Parse throw, and the error is shown in
    ''' a message box.
    ''' </summary>
    Private Sub InitializeCashRegister()
        Try
            Dim ipAddress As String = TextBoxEndpoint.Text
            Dim portNumber As Integer = Integer.Parse(TextBoxPort.Text)
            Dim PinCode As String = NbaayarBindingSource.Current("userpin").ToString()
            ' wizarpos_cashregister sınıfından nesneyi başlat
            cashRegister = wizarpos_cashregister.GetInstance(ipAddress, portNumber, PinCode)
        Catch ex As Exception
            MessageBox.Show($"InitializeCashRegister sırasında bir hata oluştu: {ex.Message}", "Hata", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Saves the fiscal settings. Nothing is written unless validation passes, and the profile of
    ''' the selected provider is remembered before that provider becomes the active one.
    ''' </summary>
    Private Sub SimpleButton5_Click_1(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Try
            If Not ValidateFiscalSettings() Then
                Return
            End If

            Dim selectedProvider = SelectedFiscalProvider()
            RememberCurrentFiscalProviderProfile(selectedProvider)
            _activeFiscalProvider = selectedProvider
            ' Validate commits the focused editor and EndEdit commits the binding to the current
            ' row. Both must run before Update, or the last edits are not written to the nbaayar
            ' table.
            Me.Validate()
            Me.NbaayarBindingSource.EndEdit()
            Me.NbaayarTableAdapter.Update(Me.TerminalDataSet.nbaayar)
            ' The provider is stored in settings only after the database update succeeds; if
            ' Update throws, the provider choice is not persisted and the message box shows the
            ' error.
            FiscalRegisterSettings.SetCurrentProvider(selectedProvider, False)
            My.Settings.Save()
            LabelControl10.Text = "Ayarlar saxlanıldı: " & FiscalRegisterSettings.ProviderName(selectedProvider)
            LabelControl10.ForeColor = System.Drawing.Color.Green

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens a console that pings the endpoint until it is closed. Empty or malformed input only
    ''' brings up a warning, so only dotted-decimal text is ever joined into the command line.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Try
            Dim ipAddress As String = TextBoxEndpoint.Text
            If String.IsNullOrEmpty(ipAddress) Then
                MessageBox.Show("IP adresi daxil edilməyib. Zəhmət olmasa IP ünvanı daxil edin.", "Xəta", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                If IsValidIpAddress(ipAddress) Then
                    Try
                        Dim p = New Process()
                        p.StartInfo.FileName = "cmd.exe"
                        ' /K keeps the console open after the command, and -t makes ping repeat
                        ' until the user stops it. The process is started and not waited on.
                        p.StartInfo.Arguments = "/K ping " & ipAddress & " -t"
                        p.StartInfo.UseShellExecute = False
                        p.StartInfo.RedirectStandardInput = False
                        p.StartInfo.RedirectStandardOutput = False
                        p.StartInfo.CreateNoWindow = False
                        p.Start()
                    Catch ex As Exception
                        MessageBox.Show("Bir xəta baş verdi: " & ex.Message, "Xəta", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                Else
                    MessageBox.Show("Daxil edilən IP ünvanı yanlışdır. Zəhmət olmasa düzgün IP ünvanı daxil edin.", "Xəta", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Function IsValidIpAddress(ByVal ipAddress As String) As Boolean
        Dim regex As New System.Text.RegularExpressions.Regex("^([0-9]{1,3}\.){3}[0-9]{1,3}$")
        If regex.IsMatch(ipAddress) Then
            Dim parts() As String = ipAddress.Split("."c)
            For Each part As String In parts
                Dim partValue As Integer
                If Integer.TryParse(part, partValue) Then
                    If partValue < 0 Or partValue > 255 Then
                        Return False
                    End If
                Else
                    Return False
                End If
            Next
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Keeps the fiscal providers mutually exclusive when CheckEdit10 changes. Nothing happens
    ''' while providers are being loaded or switched.
    ''' </summary>
    Private Sub CheckEdit10_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit10.CheckedChanged
        Try
            If _loadingFiscalProvider OrElse _switchingFiscalProvider Then
                Return
            End If

            ' The switching flag stays up while the other provider boxes are cleared, so a handler
            ' that checks it ignores those changes.
            _switchingFiscalProvider = True
            If CheckEdit10.Checked Then
                CheckEdit11.Checked = False
                ' Some provider checkboxes may be Nothing, so each is cleared only if it exists.
                If CheckEditDataPay IsNot Nothing Then CheckEditDataPay.Checked = False
                If CheckEditOmnitech IsNot Nothing Then CheckEditOmnitech.Checked = False
                If CheckEditNba IsNot Nothing Then CheckEditNba.Checked = False
            End If
            _switchingFiscalProvider = False

            ' This runs after the flag is cleared, and also when CheckEdit10 was unticked.
            SwitchFiscalProviderFromUi()
        Catch ex As Exception
            ' The flag is reset on failure, so one exception can't leave every later provider
            ' change ignored.
            _switchingFiscalProvider = False
            PerakendeSatisLogger.Write(ex, "CashPOS Sunmi provayder seçimi dəyişdirilə bilmədi.", "CheckEdit10_CheckedChanged")
        End Try
    End Sub

End Class
