Imports System.Data.SqlClient
Imports System.Diagnostics
Imports System.Drawing.Drawing2D
Imports System.Globalization
Imports System.IO
Imports DevExpress.Utils
Imports DevExpress.Utils.Frames
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraBars.FluentDesignSystem
Imports Guna.UI2.WinForms

Partial Public Class giris
    Inherits FluentDesignForm

    Dim conStringBuilder As New SqlConnectionStringBuilder
    ''' <summary>
    ''' Fixed absolute path on the C: drive. Unlike the updater lookup further down, it does not
    ''' depend on the install folder.
    ''' </summary>
    Private ConnectionStringFilePath As String = "C:\Miterodb\miterodata.txt"
    Private LastUpdateStatusCheckUtc As DateTime = DateTime.MinValue

    ''' <summary>
    ''' InitializeComponent must run first, because everything after it uses designer controls such
    ''' as PictureBox1, PanelControl1, the footer labels and FluentDesignFormControl1. The culture
    ''' is switched after the branding and footer are built but before baglanti, terminalyukle and
    ''' the remaining setup run. ConfigureUpdateStatusIndicator has to come before anything calls
    ''' SetUpdateStatus, which does nothing while the indicator is Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        InitializeLoginBranding()
        InitializeFooterWebsiteLink()
        ' The formatting culture is the specific culture built from the neutral name "az", while
        ' the UI culture keeps the neutral one.
        Dim azCulture As CultureInfo = CultureInfo.CreateSpecificCulture("az")
        Threading.Thread.CurrentThread.CurrentUICulture = New CultureInfo("az")
        Threading.Thread.CurrentThread.CurrentCulture = azCulture
        ' The DevExpress localizer is recreated only after both thread cultures have been set.
        Localizer.Active = Localizer.CreateDefaultLocalizer()
        baglanti()
        terminalyukle()
        ' Tab headers are hidden, so the user never picks the pin page or the menu page directly;
        ' the switch between them has to be made in code.
        XtraTabControl1.ShowTabHeader = DefaultBoolean.False
        BarStaticItem4.Caption = My.Settings.versiya
        ConfigureUpdateStatusIndicator()
        BarButtonItem1.Visibility = BarItemVisibility.Never
        BarButtonItem5.Visibility = BarItemVisibility.Never
        FocusOnPinTextBox()
        ' InitializeUI runs after InitializeFooterWebsiteLink, so hiding PanelControl1 also hides
        ' the footer layout that was just filled.
        InitializeUI()
        ApplyMainMenuVisualStyle()
        ' When the backupsettings flag is off, backupManager stays Nothing, so any code that uses
        ' it has to check for Nothing first.
        If My.Settings.backupsettings Then
            backupManager = New BackupManager()
        Else
            backupManager = Nothing
        End If
    End Sub

    ''' <summary>
    ''' The textbox styling, the hidden title items and the footer error label are all set inside
    ''' one Try. An exception at any step skips every step after it.
    ''' </summary>
    Private Sub InitializeUI()
        Try
            ' Placeholder text'i dəyiş
            Guna2TextBox1.PlaceholderText = "Pin Kodu Daxil Edin"

            ' Placeholder text'ini bir az daha görünür et rəng bilan
            Dim innerTextBox As TextBox = TryCast(Guna2TextBox1.Controls(0), TextBox)
            If innerTextBox IsNot Nothing Then
                ' Placeholder font rəngini açıq yaxud boz tona dəyiş
                innerTextBox.Font = New Font("Segoe UI", 12, FontStyle.Bold)
                innerTextBox.ForeColor = Color.Gray  ' Seçdiyiniz rəng
            End If

            ' Yaxud Guna2TextBox üçün qismən boşluqların tətbiqi (TableLayoutPanel ilə)
            TableLayoutAdjustments()

            ' These title items start hidden. ApplyMainMenuVisualStyle still styles
            ' lisensebarctaticitem and BarStaticItem2, so they are ready whenever they are made
            ' visible.
            lisensebarctaticitem.Visibility = BarItemVisibility.Never
            BarStaticItem2.Visibility = BarItemVisibility.Never
            BarStaticItem3.Visibility = BarItemVisibility.Never
            BarStaticItem1.Visibility = BarItemVisibility.Never

            PanelControl1.Hide()
            ' A Nothing, empty or whitespace-only error message falls back to the fixed
            ' Azerbaijani text.
            LabelControl1.Text = If(String.IsNullOrWhiteSpace(_databaseInitializationErrorMessage), "Məlumat bazası ilə əlaqə yoxdur - Bizə yazın", _databaseInitializationErrorMessage)
            LabelControl1.Cursor = Cursors.Hand
            ' The underlined bold font and the hand cursor make the error label look clickable.
            LabelControl1.Appearance.Font = New Font("Segoe UI", 11.25!, FontStyle.Underline Or FontStyle.Bold)
            LabelControl1.Appearance.Options.UseFont = True

        Catch ex As Exception
            ' Xəta halında gizli tut
        End Try
    End Sub

    ''' <summary>
    ''' The Nothing guard makes a second call a no-op, so the item and its handler are never added
    ''' twice. Both 16-pixel glyphs are drawn once here, then reused by SetUpdateStatus and by every
    ''' pulse tick.
    ''' </summary>
    Private Sub ConfigureUpdateStatusIndicator()
        If UpdateStatusItem IsNot Nothing Then Return

        UpdateStatusNormalGlyph = CreateUpdateStatusGlyph(16, False)
        UpdateStatusAlertGlyph = CreateUpdateStatusGlyph(16, True)

        UpdateStatusItem = New BarButtonItem()
        UpdateStatusItem.Name = "UpdateStatusItem"
        UpdateStatusItem.Caption = "Yeniləmə yoxlanılır"
        UpdateStatusItem.Hint = "wyUpdate ilə versiya yoxlanılır"
        UpdateStatusItem.Alignment = BarItemLinkAlignment.Right
        UpdateStatusItem.PaintStyle = BarItemPaintStyle.CaptionGlyph
        UpdateStatusItem.ImageOptions.Image = UpdateStatusNormalGlyph
        UpdateStatusItem.ItemAppearance.Normal.Font = New Font("Segoe UI", 9, FontStyle.Bold)
        UpdateStatusItem.ItemAppearance.Normal.ForeColor = Color.FromArgb(75, 85, 99)
        UpdateStatusItem.ItemAppearance.Normal.Options.UseFont = True
        UpdateStatusItem.ItemAppearance.Normal.Options.UseForeColor = True
        UpdateStatusItem.ItemAppearance.Hovered.Font = New Font("Segoe UI", 9, FontStyle.Bold)
        UpdateStatusItem.ItemAppearance.Hovered.ForeColor = Color.FromArgb(37, 99, 235)
        UpdateStatusItem.ItemAppearance.Hovered.Options.UseFont = True
        UpdateStatusItem.ItemAppearance.Hovered.Options.UseForeColor = True
        AddHandler UpdateStatusItem.ItemClick, AddressOf UpdateStatusItem_ItemClick
        ' The item is added to Items and also linked into TitleItemLinks, which puts it in the
        ' form's title bar on the right-hand side.
        FluentDesignFormControl1.Items.Add(UpdateStatusItem)
        FluentDesignFormControl1.TitleItemLinks.Add(UpdateStatusItem)
        ' The caption contains neither "son versiya" nor "yoxlanmadı"/"xəta", and no update is
        ' flagged. So the item gets the neutral grey look and no pulse starts.
        SetUpdateStatus("Yeniləmə yoxlanılır", "wyUpdate ilə versiya yoxlanılır.", False)
    End Sub

    ''' <summary>
    ''' PictureBox1 is hidden, and a brand control takes its exact location, size and anchor on the
    ''' first tab page.
    ''' </summary>
    Private Sub InitializeLoginBranding()
        PictureBox1.Visible = False

        Dim useLogoImage As Boolean = False
        _loginBrandControl = New SelviRoLoginBrandControl() With {
            .Name = "SelviRoLoginBrand",
            .Location = PictureBox1.Location,
            .Size = PictureBox1.Size,
            .Anchor = PictureBox1.Anchor
        }
        XtraTabPage1.Controls.Add(_loginBrandControl)
        ' BringToFront keeps the brand control above the other controls already on the tab page.
        _loginBrandControl.BringToFront()
    End Sub


    ''' <summary>
    ''' The Nothing guard prevents a second layout and a second click handler. Three percentage
    ''' columns share whatever width remains after the fixed 160-pixel link column. For a 1000-pixel
    ''' panel, 840 pixels remain, split 45/32/23 into about 378, 269 and 193 pixels.
    ''' </summary>
    Private Sub InitializeFooterWebsiteLink()
        If _footerWebsiteLink IsNot Nothing Then Return

        _footerStatusLayout = New TableLayoutPanel() With {
            .Name = "FooterStatusLayout",
            .Dock = DockStyle.Fill,
            .BackColor = Color.Transparent,
            .ColumnCount = 4,
            .RowCount = 1,
            .Margin = Padding.Empty,
            .Padding = Padding.Empty
        }
        _footerStatusLayout.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 45.0F))
        _footerStatusLayout.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 32.0F))
        _footerStatusLayout.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 23.0F))
        _footerStatusLayout.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 160.0F))
        _footerStatusLayout.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F))

        ' The labels are configured before they are moved into the layout cells, and Dock Fill
        ' then makes each label fill its cell.
        ConfigureFooterLabel(lisencelabel, HorzAlignment.Near)
        ConfigureFooterLabel(backuplabel, HorzAlignment.Center)
        ConfigureFooterLabel(application_version, HorzAlignment.Center)

        _footerWebsiteLink = New LinkLabel() With {
            .Name = "SelviRoWebsiteLink",
            .Text = "pos-vendor.example  ↗",
            .AutoSize = False,
            .Dock = DockStyle.Fill,
            .Margin = New Padding(4, 2, 8, 2),
            .TextAlign = ContentAlignment.MiddleCenter,
            .Font = New Font("Segoe UI Semibold", 9.25!, FontStyle.Regular),
            .LinkColor = SelviRoVisualStyle.Blue,
            .ActiveLinkColor = Color.FromArgb(29, 78, 216),
            .VisitedLinkColor = SelviRoVisualStyle.Blue,
            .LinkBehavior = LinkBehavior.HoverUnderline,
            .Cursor = Cursors.Hand,
            .BackColor = Color.Transparent,
            .TabStop = False
        }
        ' The default link covering the whole text is cleared, then one link is added over the
        ' full text with the site address as its link data. The click handler ignores that data
        ' and opens the shared address instead.
        _footerWebsiteLink.Links.Clear()
        _footerWebsiteLink.Links.Add(0, _footerWebsiteLink.Text.Length, SelviRoWebsiteUrl)
        AddHandler _footerWebsiteLink.LinkClicked, AddressOf FooterWebsiteLink_LinkClicked

        _footerStatusLayout.Controls.Add(lisencelabel, 0, 0)
        _footerStatusLayout.Controls.Add(backuplabel, 1, 0)
        _footerStatusLayout.Controls.Add(application_version, 2, 0)
        _footerStatusLayout.Controls.Add(_footerWebsiteLink, 3, 0)
        ' Adding the designer labels to the new layout moves them out of their previous parent, so
        ' the layout becomes the only container that positions them.
        PanelControl1.Controls.Add(_footerStatusLayout)
        _footerStatusLayout.BringToFront()
    End Sub

    ''' <summary>
    ''' Nothing is silently ignored, so a missing designer label does not stop the footer from being
    ''' built.
    ''' </summary>
    Private Shared Sub ConfigureFooterLabel(ByVal label As LabelControl, ByVal horizontalAlignment As HorzAlignment)
        If label Is Nothing Then Return

        ' Auto-size is turned off, so the cell decides the label's size. Long text then wraps, and
        ' whatever still does not fit ends with an ellipsis.
        label.AutoSizeMode = LabelAutoSizeMode.None
        label.Dock = DockStyle.Fill
        label.Margin = New Padding(10, 2, 6, 2)
        label.Appearance.Options.UseTextOptions = True
        label.Appearance.TextOptions.HAlignment = horizontalAlignment
        label.Appearance.TextOptions.VAlignment = VertAlignment.Center
        label.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        label.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.EllipsisCharacter
    End Sub

    Private Sub FooterWebsiteLink_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs)
        OpenSelviRoWebsite()
    End Sub

    ''' <summary>
    ''' Shell execution hands the address to the system's default handler. Any failure shows an
    ''' information box rather than propagating to the click event.
    ''' </summary>
    Private Shared Sub OpenSelviRoWebsite()
        Try
            Process.Start(New ProcessStartInfo(SelviRoWebsiteUrl) With {.UseShellExecute = True})
        Catch ex As Exception
            MessageBox.Show("Sayt açıla bilmədi.", "SelviRo", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub ApplyMainMenuVisualStyle()
        SelviRoVisualStyle.ApplyMenuButton(btntarixce, SelviRoMenuIcon.History)
        SelviRoVisualStyle.ApplyMenuButton(btnhesabat, SelviRoMenuIcon.Report)
        SelviRoVisualStyle.ApplyMenuButton(btnsatis, SelviRoMenuIcon.Sale)
        SelviRoVisualStyle.ApplyMenuButton(btnparametr, SelviRoMenuIcon.Settings)
        SelviRoVisualStyle.ApplyMenuButton(btnlogout, SelviRoMenuIcon.Login)
        SelviRoVisualStyle.ApplyMenuButton(btnclose, SelviRoMenuIcon.ExitApplication)

        XtraTabPage2.Appearance.PageClient.BackColor = Color.FromArgb(248, 250, 252)
        XtraTabPage2.Appearance.PageClient.Options.UseBackColor = True
        TableLayoutPanel1.BackColor = Color.Transparent

        ' One 22-pixel brand image is assigned to both Glyph and ImageOptions.Image, so whichever
        ' property the bar reads shows the same picture.
        Dim brandMark As Image = SelviRoVisualStyle.CreateBrandMark(22)
        BarHeaderItem1.AllowHtmlText = DefaultBoolean.True
        ' The caption's bold and color tags render only because AllowHtmlText is set to True just
        ' before it.
        BarHeaderItem1.Caption = "<b>Comfort</b><color=#F59E0B><b>POS</b></color>"
        BarHeaderItem1.Glyph = brandMark
        BarHeaderItem1.ImageOptions.Image = brandMark
        BarHeaderItem1.PaintStyle = BarItemPaintStyle.CaptionGlyph
        BarHeaderItem1.ImageToTextAlignment = BarItemImageToTextAlignment.BeforeText
        BarHeaderItem1.ShowImageInToolbar = True
        BarHeaderItem1.LeftIndent = 6
        BarHeaderItem1.RightIndent = 12
        BarHeaderItem1.Appearance.Font = New Font("Segoe UI", 11.25!, FontStyle.Regular)
        BarHeaderItem1.Appearance.ForeColor = SelviRoVisualStyle.Navy
        BarHeaderItem1.Appearance.Options.UseFont = True
        BarHeaderItem1.Appearance.Options.UseForeColor = True
        ' The Normal item appearance copies the font and colour of Appearance, so both appearance
        ' paths draw the header the same way.
        BarHeaderItem1.ItemAppearance.Normal.Font = BarHeaderItem1.Appearance.Font
        BarHeaderItem1.ItemAppearance.Normal.ForeColor = SelviRoVisualStyle.Navy
        BarHeaderItem1.ItemAppearance.Normal.Options.UseFont = True
        BarHeaderItem1.ItemAppearance.Normal.Options.UseForeColor = True

        SelviRoVisualStyle.ApplyTitleInfoItem(lisensebarctaticitem, SelviRoMenuIcon.License, SelviRoVisualStyle.Blue)
        SelviRoVisualStyle.ApplyTitleInfoItem(BarStaticItem2, SelviRoMenuIcon.Customer, Color.FromArgb(124, 58, 237))
    End Sub

    ''' <summary>
    ''' Candidates are tried in a fixed order: the startup folder with both wyUpdate.exe and
    ''' client.wyc, then the wyUpdate subfolder with both, then either executable on its own.
    ''' Nothing is returned when none exists. For example, if the root has only the exe but the
    ''' subfolder has both files, the subfolder wins. The working directory is always the folder
    ''' holding the chosen exe.
    ''' </summary>
    Private Function ResolveWyUpdateProbe() As WyUpdateProbe
        Dim rootExecutable As String = Path.Combine(Application.StartupPath, "wyUpdate.exe")
        Dim rootClient As String = Path.Combine(Application.StartupPath, "client.wyc")
        If File.Exists(rootExecutable) AndAlso File.Exists(rootClient) Then
            Return New WyUpdateProbe() With {.ExecutablePath = rootExecutable, .WorkingDirectory = Application.StartupPath, .DisplayPath = "wyUpdate.exe"}
        End If

        Dim subDirectory As String = Path.Combine(Application.StartupPath, "wyUpdate")
        Dim subExecutable As String = Path.Combine(subDirectory, "wyUpdate.exe")
        Dim subClient As String = Path.Combine(subDirectory, "client.wyc")
        If File.Exists(subExecutable) AndAlso File.Exists(subClient) Then
            Return New WyUpdateProbe() With {.ExecutablePath = subExecutable, .WorkingDirectory = subDirectory, .DisplayPath = Path.Combine("wyUpdate", "wyUpdate.exe")}
        End If

        If File.Exists(rootExecutable) Then
            Return New WyUpdateProbe() With {.ExecutablePath = rootExecutable, .WorkingDirectory = Application.StartupPath, .DisplayPath = "wyUpdate.exe"}
        End If

        If File.Exists(subExecutable) Then
            Return New WyUpdateProbe() With {.ExecutablePath = subExecutable, .WorkingDirectory = subDirectory, .DisplayPath = Path.Combine("wyUpdate", "wyUpdate.exe")}
        End If

        Return Nothing
    End Function

    ''' <summary>
    ''' The result codes are: -1 when no executable is found, the process cannot start, or anything
    ''' throws; -2 after a 60-second timeout; otherwise the updater's own exit code. The message is
    ''' the trimmed console output, or a text containing the exit code when there was no output.
    ''' </summary>
    Private Function RunWyUpdateQuickCheck(ByVal probe As WyUpdateProbe) As WyUpdateProbeResult
        ' The probe is checked again here, since the file may have been removed after it was
        ' resolved.
        If probe Is Nothing OrElse String.IsNullOrWhiteSpace(probe.ExecutablePath) OrElse Not File.Exists(probe.ExecutablePath) Then
            Return New WyUpdateProbeResult() With {.ExitCode = -1, .Message = "wyUpdate.exe tapılmadı."}
        End If

        Try
            ' Redirecting output requires UseShellExecute to be False. CreateNoWindow keeps the
            ' check invisible to staff.
            Dim startInfo As New ProcessStartInfo(probe.ExecutablePath, "/quickcheck /justcheck /noerr") With {
                .WorkingDirectory = probe.WorkingDirectory,
                .UseShellExecute = False,
                .CreateNoWindow = True,
                .RedirectStandardError = True,
                .RedirectStandardOutput = True
            }
            ' The calling thread is blocked for as long as the check runs, up to the 60-second
            ' limit.
            Using updateProcess As Process = Process.Start(startInfo)
                If updateProcess Is Nothing Then
                    Return New WyUpdateProbeResult() With {.ExitCode = -1, .Message = "wyUpdate prosesi başladıla bilmədi."}
                End If

                Dim outputTask As Threading.Tasks.Task(Of String) = updateProcess.StandardOutput.ReadToEndAsync()
                Dim errorTask As Threading.Tasks.Task(Of String) = updateProcess.StandardError.ReadToEndAsync()
                If Not updateProcess.WaitForExit(60000) Then
                    ' A failure while killing is swallowed, because the process may exit on its
                    ' own between the timeout and the Kill call. The timeout result is returned
                    ' either way.
                    Try
                        updateProcess.Kill()
                    Catch killEx As Exception
                    End Try
                    Return New WyUpdateProbeResult() With {.ExitCode = -2, .Message = "Yeniləmə yoxlaması vaxtında cavab vermədi."}
                End If

                Dim standardOutput As String = outputTask.Result
                Dim standardError As String = errorTask.Result
                ' The two outputs are joined with a space and then trimmed. Empty stdout plus
                ' "err" on stderr gives " err", which trims to "err". Two empty outputs give an
                ' empty string and trigger the exit-code fallback below.
                Dim message As String = String.Join(" ", New String() {standardOutput, standardError}).Trim()
                If String.IsNullOrWhiteSpace(message) Then message = "wyUpdate çıxış kodu: " & CStr(updateProcess.ExitCode)
                Return New WyUpdateProbeResult() With {.ExitCode = updateProcess.ExitCode, .Message = message}
            End Using
        Catch ex As Exception
            Return New WyUpdateProbeResult() With {.ExitCode = -1, .Message = ex.Message}
        End Try
    End Function

    ''' <summary>
    ''' SetUpdateStatus can be called from any thread: off the UI thread it queues itself through
    ''' BeginInvoke and returns at once. The available-update flag set here is what both the click
    ''' handler and the pulse timer read.
    ''' </summary>
    Private Sub SetUpdateStatus(ByVal caption As String, ByVal hint As String, ByVal hasAvailableUpdate As Boolean)
        If InvokeRequired Then
            BeginInvoke(New MethodInvoker(Sub() SetUpdateStatus(caption, hint, hasAvailableUpdate)))
        Else
            If UpdateStatusItem Is Nothing Then Return
            UpdateStatusHasAvailableUpdate = hasAvailableUpdate
            UpdateStatusItem.Caption = caption
            UpdateStatusItem.Hint = hint
            ' The alert glyph is shown right away, and while an update is available the pulse then
            ' alternates it with the normal glyph.
            UpdateStatusItem.ImageOptions.Image = If(hasAvailableUpdate, UpdateStatusAlertGlyph, UpdateStatusNormalGlyph)
            ApplyUpdateStatusAppearance(caption, hasAvailableUpdate)
            If hasAvailableUpdate Then
                StartUpdateStatusPulse()
            Else
                StopUpdateStatusPulse()
            End If
            ' The title bar is refreshed explicitly so the new caption, glyph and colours appear
            ' straight away.
            FluentDesignFormControl1.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' The colour is chosen by searching the caption text, ignoring case. An available update
    ''' always wins, with white text on red. Otherwise "son versiya" gives green, "yoxlanmadı" or
    ''' "xəta" gives dark red, and anything else gives grey. Callers must keep these words in their
    ''' captions for the colours to match.
    ''' </summary>
    Private Sub ApplyUpdateStatusAppearance(ByVal caption As String, ByVal hasAvailableUpdate As Boolean)
        If UpdateStatusItem Is Nothing Then Return
        Dim isLatest As Boolean = caption.IndexOf("son versiya", StringComparison.OrdinalIgnoreCase) >= 0
        Dim isError As Boolean = caption.IndexOf("yoxlanmadı", StringComparison.OrdinalIgnoreCase) >= 0 OrElse caption.IndexOf("xəta", StringComparison.OrdinalIgnoreCase) >= 0

        With UpdateStatusItem.ItemAppearance.Normal
            .Font = New Font("Segoe UI", 9, FontStyle.Bold)
            .Options.UseFont = True
            .Options.UseForeColor = True
            If hasAvailableUpdate Then
                .ForeColor = Color.White
                .BackColor = Color.FromArgb(220, 38, 38)
                .Options.UseBackColor = True
            ElseIf isLatest Then
                .ForeColor = Color.FromArgb(22, 163, 74)
                .BackColor = Color.Transparent
                .Options.UseBackColor = False
            ElseIf isError Then
                .ForeColor = Color.FromArgb(185, 28, 28)
                .BackColor = Color.Transparent
                .Options.UseBackColor = False
            Else
                .ForeColor = Color.FromArgb(75, 85, 99)
                .BackColor = Color.Transparent
                .Options.UseBackColor = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' With an update flagged, the click launches the updater and exits; otherwise the click starts
    ''' a new status check.
    ''' </summary>
    Private Sub UpdateStatusItem_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs)
        If UpdateStatusHasAvailableUpdate Then
            StartWyUpdateAndExit()
        Else
            BeginWyUpdateStatusCheck(True)
        End If
    End Sub

    ''' <summary>
    ''' An executable path stored in UpdateStatusWyUpdatePath is preferred over a fresh probe. The
    ''' exit request is made only after Process.Start returns without throwing. If the launch fails,
    ''' a warning is shown and the program keeps running.
    ''' </summary>
    Private Sub StartWyUpdateAndExit()
        Try
            Dim probe As WyUpdateProbe = ResolveWyUpdateProbe()
            Dim executablePath As String = If(Not String.IsNullOrWhiteSpace(UpdateStatusWyUpdatePath), UpdateStatusWyUpdatePath, If(probe Is Nothing, Nothing, probe.ExecutablePath))
            If String.IsNullOrWhiteSpace(executablePath) OrElse Not File.Exists(executablePath) Then
                XtraMessageBox.Show("wyUpdate.exe tapılmadı.", "Yeniləmə", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If

            ' The working directory comes from the chosen executable's own folder, not from the
            ' probe, so the stored path works even when the probe finds nothing.
            Dim startInfo As New ProcessStartInfo(executablePath, "/skipinfo") With {
                .WorkingDirectory = Path.GetDirectoryName(executablePath),
                .UseShellExecute = True
            }
            Process.Start(startInfo)
            ApplicationShutdownCoordinator.RequestExit("giris.StartWyUpdateAndExit")
        Catch ex As Exception
            XtraMessageBox.Show("Yeniləmə başladıla bilmədi: " & ex.Message, "Yeniləmə", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    ''' <summary>
    ''' The timer is created and its handler attached only once, on the first pulse. Later calls
    ''' just restart it at the 900-millisecond interval.
    ''' </summary>
    Private Sub StartUpdateStatusPulse()
        If UpdateStatusPulseTimer Is Nothing Then
            UpdateStatusPulseTimer = New System.Windows.Forms.Timer()
            UpdateStatusPulseTimer.Interval = 900
            AddHandler UpdateStatusPulseTimer.Tick, AddressOf UpdateStatusPulseTimer_Tick
        End If
        UpdateStatusPulseTimer.Start()
    End Sub

    ''' <summary>
    ''' Resetting the phase flag makes the next pulse's first tick flip it to True, so blinking
    ''' always starts on the red alert frame.
    ''' </summary>
    Private Sub StopUpdateStatusPulse()
        If UpdateStatusPulseTimer Is Nothing Then Return
        UpdateStatusPulseTimer.Stop()
        UpdateStatusPulseOn = False
    End Sub

    ''' <summary>
    ''' The tick stops its own timer once the indicator is gone or the update flag is cleared.
    ''' Otherwise it alternates between the alert glyph on red and the normal glyph on orange, so
    ''' one full blink takes 1800 milliseconds.
    ''' </summary>
    Private Sub UpdateStatusPulseTimer_Tick(ByVal sender As Object, ByVal e As EventArgs)
        If UpdateStatusItem Is Nothing OrElse Not UpdateStatusHasAvailableUpdate Then
            StopUpdateStatusPulse()
        Else
            UpdateStatusPulseOn = Not UpdateStatusPulseOn
            UpdateStatusItem.ImageOptions.Image = If(UpdateStatusPulseOn, UpdateStatusAlertGlyph, UpdateStatusNormalGlyph)
            UpdateStatusItem.ItemAppearance.Normal.BackColor = If(UpdateStatusPulseOn, Color.FromArgb(220, 38, 38), Color.FromArgb(245, 124, 0))
            UpdateStatusItem.ItemAppearance.Normal.ForeColor = Color.White
            UpdateStatusItem.ItemAppearance.Normal.Options.UseBackColor = True
            UpdateStatusItem.ItemAppearance.Normal.Options.UseForeColor = True
            FluentDesignFormControl1.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Drawing uses a 22-unit design grid scaled to the requested size. For size 16, the scale is
    ''' about 0.727 and the 18-unit rounded box becomes about 13.1 pixels. The alert badge is 7
    ''' units (about 5.1 pixels, starting near x = 10.2) and the normal badge is 5.5 units (4
    ''' pixels, starting near x = 11.3). The returned bitmap is not disposed here and stays in use
    ''' as the item image.
    ''' </summary>
    Private Function CreateUpdateStatusGlyph(ByVal size As Integer, ByVal alertOn As Boolean) As Image
        Dim glyph As New Bitmap(size, size)
        Using graphics As Graphics = Graphics.FromImage(glyph)
            graphics.SmoothingMode = SmoothingMode.AntiAlias
            graphics.Clear(Color.Transparent)
            Dim scale As Single = size / 22.0F
            Dim bounds As New RectangleF(1.0F * scale, 2.0F * scale, 18.0F * scale, 18.0F * scale)
            Dim badgeSize As Single
            Dim badgeBounds As RectangleF
            ' The rounded box gets a vertical amber-to-orange gradient and a thin pale border, and
            ' its path is disposed once both are drawn.
            Using roundedPath As GraphicsPath = CreateRoundedRectanglePath(bounds, 5.0F * scale)
                Using fillBrush As New LinearGradientBrush(bounds, Color.FromArgb(255, 193, 7), Color.FromArgb(245, 124, 0), LinearGradientMode.Vertical)
                    graphics.FillPath(fillBrush, roundedPath)
                End Using
                Using borderPen As New Pen(Color.FromArgb(255, 248, 225), 1.0F * scale)
                    graphics.DrawPath(borderPen, roundedPath)
                End Using
            End Using
            Using arrowPen As New Pen(Color.White, 2.0F * scale)
                arrowPen.StartCap = LineCap.Round
                arrowPen.EndCap = LineCap.Round
                ' The arrow is a vertical shaft at x = 10 from y = 5 to 12, with two head strokes
                ' meeting at (10, 13). A separate base stroke at y = 15.6 sits underneath.
                graphics.DrawLine(arrowPen, 10.0F * scale, 5.0F * scale, 10.0F * scale, 12.0F * scale)
                graphics.DrawLine(arrowPen, 6.5F * scale, 9.5F * scale, 10.0F * scale, 13.0F * scale)
                graphics.DrawLine(arrowPen, 13.5F * scale, 9.5F * scale, 10.0F * scale, 13.0F * scale)
            End Using
            Using basePen As New Pen(Color.White, 1.8F * scale)
                basePen.StartCap = LineCap.Round
                basePen.EndCap = LineCap.Round
                graphics.DrawLine(basePen, 5.8F * scale, 15.6F * scale, 14.2F * scale, 15.6F * scale)
            End Using
            ' The badge is placed in the top-right corner one scaled unit in from the edge, and it
            ' is larger and red when the alert version is drawn.
            badgeSize = If(alertOn, 7.0F, 5.5F) * scale
            badgeBounds = New RectangleF(size - badgeSize - 1.0F * scale, 0.5F * scale, badgeSize, badgeSize)
            Using badgeBrush As New SolidBrush(If(alertOn, Color.FromArgb(239, 68, 68), Color.FromArgb(255, 245, 157)))
                graphics.FillEllipse(badgeBrush, badgeBounds)
            End Using
            Using badgePen As New Pen(Color.White, 1.0F * scale)
                graphics.DrawEllipse(badgePen, badgeBounds)
            End Using
        End Using
        Return glyph
    End Function

    ''' <summary>
    ''' Four quarter arcs are added clockwise from the top-left corner at 180, 270, 0 and 90
    ''' degrees, and CloseFigure adds the last straight edge. The radius has to fit inside the
    ''' rectangle; in the glyph, the 18-unit box with radius 5 uses a 10-unit diameter. The caller
    ''' owns the path and disposes it.
    ''' </summary>
    Private Function CreateRoundedRectanglePath(ByVal rect As RectangleF, ByVal radius As Single) As GraphicsPath
        Dim roundedPath As New GraphicsPath()
        Dim diameter As Single = radius * 2.0F
        roundedPath.AddArc(rect.X, rect.Y, diameter, diameter, 180.0F, 90.0F)
        roundedPath.AddArc(rect.Right - diameter, rect.Y, diameter, diameter, 270.0F, 90.0F)
        roundedPath.AddArc(rect.Right - diameter, rect.Bottom - diameter, diameter, diameter, 0.0F, 90.0F)
        roundedPath.AddArc(rect.X, rect.Bottom - diameter, diameter, diameter, 90.0F, 90.0F)
        roundedPath.CloseFigure()
        Return roundedPath
    End Function

End Class
